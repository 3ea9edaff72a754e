' Report class that builds its designer components and, through IPreviewRibbon, passes itself to
' Util.PreviewReport.
Imports DevExpress.XtraReports.UI

Imports DigitalTacho.BusinessLogic.Activities.Entities

Public Class repActividades
    Implements IPreviewRibbon

    Public Sub New()
        InitializeComponent()
    End Sub

    Public Sub ShowPreviewRibbon() Implements IPreviewRibbon.ShowPreviewRibbon
        Util.PreviewReport(Me)
    End Sub
End Class
