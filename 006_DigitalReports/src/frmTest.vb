''' <summary>
''' A test form whose button loads sample notice data, has factoryReport build the report for it and
''' opens a preview.
''' </summary>
Public Class frmTest

    Private reportConductor As HandlerFicheroConductor
    Private reportVehiculo As HandlerFicheroVehiculo

    Private Sub pLoad()
        Me.Close()
    End Sub

    Private Sub SimpleButton1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton1.Click

        Dim itemReportAvisosProximasDescargasAvisos As AvisosProximasRevisionesDescargas.IReport

        Try
            itemReportAvisosProximasDescargasAvisos = SampleData.itemReportAvisosProximasDescargasAvisos.GetData

            factoryReport.getReport(itemReportAvisosProximasDescargasAvisos).DisplayPreview()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub
End Class
