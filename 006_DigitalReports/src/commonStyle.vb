' Shared font and colour settings used for report styling.
Imports Microsoft.VisualBasic

Public Class commonStyle

    Public Class font
        Public Shared ReadOnly titol As New System.Drawing.Font("Trebuchet MS", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(1, Byte))
    End Class

    Public Class backgroundColor
        ''' <summary>
        ''' These are Shared but not ReadOnly, so assigning either colour changes it for every later
        ''' reader in the process.
        ''' </summary>
        Public Shared titol As System.Drawing.Color = System.Drawing.Color.LightSteelBlue
        Public Shared columne As System.Drawing.Color = System.Drawing.Color.LightSteelBlue
    End Class
End Class
