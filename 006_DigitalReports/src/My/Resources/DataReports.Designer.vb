Option Strict On
Option Explicit On


Namespace My.Resources
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "2.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Class DataReports
        
        Private Shared resourceMan As Global.System.Resources.ResourceManager
        
        Private Shared resourceCulture As Global.System.Globalization.CultureInfo
        
        Friend Sub New()
            MyBase.New
        End Sub
        
        '<summary>
        '  Returns the cached ResourceManager instance used by this class.
        '</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Shared ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("DigitalReports.DataReports", GetType(DataReports).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property
        
        '<summary>
        '  Overrides the current thread's CurrentUICulture property for all
        '  resource lookups using this strongly typed resource class.
        '</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Shared Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set(ByVal value As Global.System.Globalization.CultureInfo)
                resourceCulture = value
            End Set
        End Property
        
        Public Shared ReadOnly Property EmpresarioObligadoConservarResMensualesRegJornada4Años() As String
            Get
                Return ResourceManager.GetString("EmpresarioObligadoConservarResMensualesRegJornada4Años", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property ExcesoVelocidad() As String
            Get
                Return ResourceManager.GetString("ExcesoVelocidad", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RegistroRealizadoLetraHArt1RDLey16_2013_20dic_art12_5_TrabajadoresTiempoParcial() As String
            Get
                Return ResourceManager.GetString("RegistroRealizadoLetraHArt1RDLey16_2013_20dic_art12_5_TrabajadoresTiempoParcial", resourceCulture)
            End Get
        End Property
    End Class
End Namespace
