Public Class RibbonFormReport


    ''' <summary>
    ''' Blocks until the window closes; rep must not be Nothing.
    ''' </summary>
    Public Sub ShowPreviewDialog(ByVal rep As DevExpress.XtraReports.UI.XtraReport)
        'Preparamos el reporte para que hubiera podido ser mostrado usando rep.ShowPreviewDialog();
        If rep.Pages.Count = 0 Then
            ' Builds only when there are no pages, so a report that is already generated is shown
            ' as it is.
            rep.CreateDocument()
        End If

        'Asignamos el reporte al PrintControl del formulario. El sistema de impresión se obtiene del reporte.
        PrintControl1.PrintingSystem = rep.PrintingSystem
        Me.Text = My.Resources.DigitalReports.VistaPreliminar
        'Maximizamos la ventana
        Me.WindowState = FormWindowState.Maximized
        'Mostramos el formularios
        Me.ShowDialog()
    End Sub

End Class
