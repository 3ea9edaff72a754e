Imports System.Windows.Forms
Imports ObratorLite

''' <summary>The summary window (frmInforme, J6) with a driver file and a vehicle file under the configured paths (run
''' with MONO_IOMAP=all, as the program is). The tests begin behind the licence gate: the central service grants none.</summary>
Public Class SummaryTests

    ' The window lists the driver under its card number and the vehicle under its plate, and a driver's files. Behind
    ' the licence gate a selected file gives no action: the selected name stays empty and every action stays off.
    <Fact>
    Public Sub ListsDriverAndVehicleAndKeepsTheActionsBehindTheLicence()
        Dim root As String = NewFolder()
        IO.Directory.CreateDirectory(IO.Path.Combine(root, "veh"))
        IO.File.WriteAllBytes(IO.Path.Combine(root, "C_E123456789012301_JG_20240305_1026.TGD"), DriverCardFile("GARCIA", "JUAN"))
        IO.File.WriteAllBytes(IO.Path.Combine(root, "veh", "V_20240305_1026_F_AB-123-CD_VF1ABCDEFGH123456.DDD"), VehicleUnitFile(&H11, "AB-123-CD", "VF1ABCDEFGH123456"))
        WithPaths(root & "\%drivercard%", root & "\veh\%vehicle%", String.Empty, String.Empty,
            Sub()
                Using form As New frmInforme
                    form.Show()
                    Assert.Equal({CARD_NUMBER_14}, form.lvDrivers.Items.Cast(Of ListViewItem).Select(Function(i) i.Text))
                    Assert.Equal({"AB-123-CD"}, form.lvVehicles.Items.Cast(Of ListViewItem).Select(Function(i) i.Text))
                    form.lvDrivers.Items(0).Selected = True
                    Assert.Single(form.lvFilesDriver.Items.Cast(Of ListViewItem), Function(i) i.Text.EndsWith("C_E123456789012301_JG_20240305_1026.TGD"))
                    Assert.False(form.btnCompleto.Enabled OrElse form.btnContenido.Enabled OrElse form.btnExportar.Enabled OrElse form.btnInfracciones.Enabled)
                End Using
            End Sub)
    End Sub

End Class
