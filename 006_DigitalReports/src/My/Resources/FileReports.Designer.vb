Option Strict On
Option Explicit On


Namespace My.Resources
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "2.0.0.0")>  _
    Friend Class FileReports
        
        Private Shared resourceMan As Global.System.Resources.ResourceManager
        
        Private Shared resourceCulture As Global.System.Globalization.CultureInfo
        
        Friend Sub New()
            MyBase.New
        End Sub
        
        '<summary>
        '  Returns the cached ResourceManager instance used by this class.
        '</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Shared ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("DigitalReports.FileReports", GetType(FileReports).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property
        
        '<summary>
        '  Overrides the current thread's CurrentUICulture property for all
        '  resource lookups using this strongly typed resource class.
        '</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Shared Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set(ByVal value As Global.System.Globalization.CultureInfo)
                resourceCulture = value
            End Set
        End Property
        
        Friend Shared ReadOnly Property AcceleracionNoAdmitida() As String
            Get
                Return ResourceManager.GetString("AcceleracionNoAdmitida", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property DescansoExtRecuFechaFormat() As String
            Get
                Return ResourceManager.GetString("DescansoExtRecuFechaFormat", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property DescansoRecuFechaFormat() As String
            Get
                Return ResourceManager.GetString("DescansoRecuFechaFormat", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property NombreOFormatoFicheroIncorrecto() As String
            Get
                Return ResourceManager.GetString("NombreOFormatoFicheroIncorrecto", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ProducidoSiguienteError() As String
            Get
                Return ResourceManager.GetString("ProducidoSiguienteError", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property TipoActividadEnEquipo() As String
            Get
                Return ResourceManager.GetString("TipoActividadEnEquipo", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property TipoActividadExtendida() As String
            Get
                Return ResourceManager.GetString("TipoActividadExtendida", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property TipoActividadFraccionado() As String
            Get
                Return ResourceManager.GetString("TipoActividadFraccionado", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property TipoActividadNormal() As String
            Get
                Return ResourceManager.GetString("TipoActividadNormal", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property TipoActividadReducido() As String
            Get
                Return ResourceManager.GetString("TipoActividadReducido", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property UnificacionDescansos() As String
            Get
                Return ResourceManager.GetString("UnificacionDescansos", resourceCulture)
            End Get
        End Property
    End Class
    
End Namespace
