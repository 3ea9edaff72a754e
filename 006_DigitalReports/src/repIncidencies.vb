' Before each label prints, the two speed labels are recoloured according to the row's
' description, and the report opens its preview through the ribbon interface.
Imports DevExpress.XtraReports.UI

Partial Public Class repIncidencies
    Inherits DevExpress.XtraReports.UI.XtraReport
    Implements IPreviewRibbon

    Private Sub Velocitat_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles lblVelocitatMaxima.BeforePrint, lblVelocitatMitje.BeforePrint
        Dim lbl As XRLabel = sender
        ' The description is matched against both the typed resource property and a direct lookup
        ' of the same key, and either match counts as a speed excess.
        If Me.lblDescripcio.Text = My.Resources.DataReports.ExcesoVelocidad OrElse Me.lblDescripcio.Text = My.Resources.DataReports.ResourceManager.GetString("ExcesoVelocidad") Then
            ' The control is identified by its Name string, so renaming the label disables the
            ' highlight.
            If lbl.Name = "lblVelocitatMaxima" Then
                lbl.ForeColor = Color.FromArgb(167, 0, 67)
            Else
                lbl.ForeColor = Color.Black
            End If
        Else
            ' For other incidents, both speed values are painted white.
            lbl.ForeColor = Color.White
        End If
    End Sub

#Region " IPreviewRibbon Members "

    Public Sub ShowPreviewRibbon() Implements IPreviewRibbon.ShowPreviewRibbon
        Util.PreviewReport(Me)
    End Sub

#End Region
End Class
