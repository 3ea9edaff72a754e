Imports System.IO
Imports DigitalTacho.FileTGD

Public Class FileReportTests

    ' 001's summary window: a driver card file through FactoryFileReport gives its handler, whose contents report prints.
    <Fact>
    Public Sub DriverCardFileGivesAContentsDocument()
        Dim path As String = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".TGD")
        File.WriteAllBytes(path, CardFile.Build("12345678901234 0", "GARCIA LOPEZ", "JUAN", New Date(2024, 3, 4),
                                                {(360, 3), (630, 0), (675, 3), (900, 2), (960, 0)}))
        Try
            Dim handler As DigitalReports.IFileReport = DigitalReports.FactoryFileReport.getFileReport(path, Dictionary.eEquipmentType.Conductor, True, True, 0)
            Assert.IsType(Of DigitalReports.HandlerFicheroConductor)(handler)
            Dim report = handler.getReportContents()
            report.CreateDocument()
            Assert.Contains("GARCIA LOPEZ, JUAN", report.PrintingSystem.Text)
        Finally
            File.Delete(path)
        End Try
    End Sub

End Class
