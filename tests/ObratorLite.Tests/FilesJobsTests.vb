Imports System.Windows.Forms
Imports ObratorLite

''' <summary>Import, change of name format and deletion of old files, each through its own form's buttons
''' (run with MONO_IOMAP=all, as the program is: its paths are built with "\").</summary>
Public Class FilesJobsTests

    ' The import lists the files of the configured name patterns, files each checked one by its content under
    ' the driver or vehicle template, copies it to the professional path, and refuses a name it cannot read.
    <Fact>
    Public Sub ImportFilesDriverAndVehicleFilesAndRefusesAnUnknownName()
        Dim source As String = NewFolder(), archive As String = NewFolder(), pro As String = NewFolder()
        IO.File.WriteAllBytes(IO.Path.Combine(source, "C_E123456789012301_JG_20240305_1026.TGD"), DriverCardFile("GARCIA", "JUAN"))
        IO.File.WriteAllBytes(IO.Path.Combine(source, "V_20240305_1026_F_AB-123-CD_VF1ABCDEFGH123456.DDD"), VehicleUnitFile(&H11, "AB-123-CD", "VF1ABCDEFGH123456"))
        IO.File.WriteAllBytes(IO.Path.Combine(source, "C_UNKNOWN.TGD"), DriverCardFile("GARCIA", "JUAN"))
        WithPaths(archive & "\%year%\%drivercard%", archive & "\veh\%vehicle%", pro, source,
            Sub()
                Using form As New FrmImportFiles
                    form.Show()
                    Assert.Equal(3, form.ckLlistaFitxers.CheckedItems.Count)
                    Dim texts As List(Of String) = Click(form.btnImport, DialogResult.OK)
                    Assert.Contains(texts, Function(t) t.StartsWith("ERROR:") AndAlso t.Contains("C_UNKNOWN.TGD"))
                    Assert.Contains(" 2 ", texts.Last)
                End Using
            End Sub)
        Assert.True(IO.File.Exists(IO.Path.Combine(archive, "2024", CARD_NUMBER_14, "C_E123456789012301_JG_20240305_1026.TGD")))
        Assert.True(IO.File.Exists(IO.Path.Combine(archive, "veh", "AB-123-CD", "V_20240305_1026_F_AB-123-CD_VF1ABCDEFGH123456.DDD")))
        Assert.True(IO.File.Exists(IO.Path.Combine(pro, "C_E123456789012301_JG_20240305_1026.TGD")))
        Assert.Equal({"C_UNKNOWN.TGD"}, IO.Directory.GetFiles(source).Select(Function(f) IO.Path.GetFileName(f)))
    End Sub

    ' Each checked file is copied under its name in the chosen convention; a name no convention reads is first
    ' read under the dummy name Builder makes. The originals stay.
    <Fact>
    Public Sub ChangeFormatCopiesUnderTheOtherConventionsName()
        Dim folder As String = NewFolder()
        IO.File.WriteAllBytes(IO.Path.Combine(folder, "C_E123456789012301_JG_20240305_1026.TGD"), DriverCardFile("GARCIA", "JUAN"))
        IO.File.WriteAllBytes(IO.Path.Combine(folder, "download.bin"), VehicleUnitFile(&H11, "AB-123-CD", "VF1ABCDEFGH123456"))
        Using form As New FrmFormatFiles
            form.Show()
            form.txtOrigin.Text = folder
            form.chkVerTodosLosFicheros.Checked = True
            form.chkVerTodosLosFicheros.Checked = False
            Assert.Equal(2, form.ckLlistaFitxers.Items.Count)
            form.btnSelect.PerformClick()
            form.cbFormats.SelectedItem = DigitalTacho.FileTGD.IFileInfo.eFormats.Tachograph_France
            Assert.Contains(" 2 ", Click(form.btnChangeFormat, DialogResult.OK).Single)
        End Using
        Assert.Equal({"C_20240305_1026_JG_E123456789012301.C1B", "C_E123456789012301_JG_20240305_1026.TGD",
                      "V_20240305_1026_AB-123-CD_VF1ABCDEFGH123456.V1B", "download.bin"},
                     IO.Directory.GetFiles(folder).Select(Function(f) IO.Path.GetFileName(f)).OrderBy(Function(f) f, StringComparer.Ordinal))
    End Sub

    ' The driver and vehicle files under the template roots whose content is older than the date given go.
    <Fact>
    Public Sub DeleteRemovesTheOldFileAndKeepsTheNewOne()
        Dim root As String = NewFolder()
        Dim oldFile As String = IO.Path.Combine(root, "2024", "old.TGD"), newFile As String = IO.Path.Combine(root, "veh", "new.TGD")
        IO.Directory.CreateDirectory(IO.Path.GetDirectoryName(oldFile))
        IO.Directory.CreateDirectory(IO.Path.GetDirectoryName(newFile))
        IO.File.WriteAllBytes(oldFile, DriverCardFile("GARCIA", "JUAN"))
        Dim vu As Byte() = VehicleUnitFile(&H11, "AB-123-CD", "VF1ABCDEFGH123456")
        Array.Copy(TimeReal(Date.Today.AddDays(-1)), 0, vu, 2 + 388 + 17 + 1 + 14, 4)
        IO.File.WriteAllBytes(newFile, vu)
        Dim culture As Globalization.CultureInfo = Threading.Thread.CurrentThread.CurrentCulture
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("es-ES")
        Try
            WithPaths(root & "\%year%", root & "\veh", String.Empty, String.Empty,
                Sub()
                    Using form As New FrmDeleteTGD
                        form.Show()
                        form.txtDataMax.Text = "01/01/25"
                        Assert.Contains(" 1 ", Click(form.btnOk, DialogResult.Yes).Last)
                    End Using
                End Sub)
        Finally
            Threading.Thread.CurrentThread.CurrentCulture = culture
        End Try
        Assert.False(IO.File.Exists(oldFile))
        Assert.True(IO.File.Exists(newFile))
    End Sub

End Class
