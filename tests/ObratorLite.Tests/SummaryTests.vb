Imports System.Reflection
Imports System.Windows.Forms
Imports ObratorLite

''' <summary>The summary window (frmInforme): its lists, the reports of 006 it opens, the HTML view, the export copy
''' and the mail item, with a driver file and a vehicle file under the configured paths (run with MONO_IOMAP=all, as the
''' program is). The central service grants no licence: the tests of the actions begin behind the gate, their own call
''' setting the status a granted licence gives (Config's StatusApp), and put it back after.</summary>
Public Class SummaryTests

    ' The window lists the driver under its card number and the vehicle under its plate, and a driver's files. Without
    ' a licence a selected file gives no action: every action stays off.
    <Fact>
    Public Sub ListsDriverAndVehicleAndKeepsTheActionsBehindTheLicence()
        WithSummary(eStatusAppEnum.LicenseNotFound,
            Sub(form)
                Assert.Equal({CARD_NUMBER_14}, form.lvDrivers.Items.Cast(Of ListViewItem).Select(Function(i) i.Text))
                Assert.Equal({"AB-123-CD"}, form.lvVehicles.Items.Cast(Of ListViewItem).Select(Function(i) i.Text))
                form.lvDrivers.Items(0).Selected = True
                Assert.Single(form.lvFilesDriver.Items.Cast(Of ListViewItem), Function(i) i.Text.EndsWith("C_E123456789012301_JG_20240305_1026.TGD"))
                Assert.False(form.btnCompleto.Enabled OrElse form.btnContenido.Enabled OrElse form.btnExportar.Enabled OrElse form.btnInfracciones.Enabled)
            End Sub)
    End Sub

    ' The full analysis of the selected driver previews a document with the card number.
    <Fact>
    Public Sub DriverAnalysisPreviewsTheCard()
        WithSummary(eStatusAppEnum.Active,
            Sub(form)
                form.lvDrivers.Items(0).Selected = True
                Assert.Contains(CARD_NUMBER_14, Previewing(Sub() Assert.Empty(Click(form.btnCompleto, DialogResult.OK))))
            End Sub)
    End Sub

    ' The right-click menu's first item writes the file's summary page (then asks the shell to open it).
    <Fact>
    Public Sub HtmlViewWritesAPageWithTheHolder()
        WithSummary(eStatusAppEnum.Active,
            Sub(form)
                form.lvDrivers.Items(0).Selected = True
                Dim before As String() = IO.Directory.GetFiles(IO.Path.GetTempPath(), "*.html")
                GetType(frmInforme).GetMethod("MenuRight", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(form, Nothing)
                form.ContextMenu.MenuItems(0).PerformClick()
                Assert.Contains(IO.Directory.GetFiles(IO.Path.GetTempPath(), "*.html").Except(before),
                                Function(page) IO.File.ReadAllText(page).Contains("GARCIA JUAN"))
            End Sub)
    End Sub

    ' On the vehicles tab the third button gives the detailed speeds; with no acceleration set, the configuration
    ' window opens first and the report runs once it has stored one.
    <Fact>
    Public Sub VehicleSpeedsAskForTheAccelerationFirst()
        WithSummary(eStatusAppEnum.Active,
            Sub(form)
                Dim c As Config = Config.GetInstance(), old As Byte = c.AccelerationKHxS
                Dim setAcceleration As Action(Of Byte) = Sub(value) c.fSet_Others(c.MaximizedMain, c.ResumAfterTransferCard, String.Empty, c.CountryDefine, c.AdvancedMode, c.AutomaticReading, value, c.IslaInferior2300M2, c.OmplirDiesDescansManual, c.OmetreSegmentsICCiICdelBlocG2, c.CountryCodeCompany)
                setAcceleration(0)
                form.tabGeneral.SelectedTab = form.tabVehicles
                form.lvVehicles.Items(0).Selected = True
                Try
                    Using timer As New Timer With {.Interval = 50}
                        AddHandler timer.Tick, Sub()
                                                   For Each config As FrmConfig In Application.OpenForms.OfType(Of FrmConfig).Where(Function(f) f.Visible).ToList
                                                       config.btnOk.PerformClick()
                                                   Next
                                               End Sub
                        timer.Start()
                        Assert.Contains("AB-123-CD", Previewing(Sub() Assert.Empty(Click(form.btnInfracciones, DialogResult.OK))))
                    End Using
                    Assert.NotEqual(0, CInt(c.AccelerationKHxS))
                Finally
                    setAcceleration(old)
                End Try
            End Sub)
    End Sub

    ' The export asks for a target in the save dialog and copies the selected file there.
    <Fact>
    Public Sub ExportWritesTheCopy()
        WithSummary(eStatusAppEnum.Active,
            Sub(form)
                form.tabGeneral.SelectedTab = form.tabVehicles
                form.lvVehicles.Items(0).Selected = True
                Dim target As String = IO.Path.Combine(NewFolder(), "copy.DDD")
                Dim dialog As Type = GetType(FileDialog), field As BindingFlags = BindingFlags.NonPublic Or BindingFlags.Instance
                Using timer As New Timer With {.Interval = 50}
                    ' Mono's save dialog: type the name and press its Save button, as a user does.
                    AddHandler timer.Tick, Sub()
                                               If Not Application.OpenForms.Cast(Of Form).Any(Function(f) f.GetType.Name = "DialogForm" AndAlso f.Visible) Then Return
                                               CType(dialog.GetField("fileNameComboBox", field).GetValue(form.ExportarFicheroDialog), Control).Text = target
                                               CType(dialog.GetField("openSaveButton", field).GetValue(form.ExportarFicheroDialog), Button).PerformClick()
                                           End Sub
                    timer.Start()
                    Assert.Empty(Click(form.btnExportar, DialogResult.OK))
                End Using
                Assert.Equal(VehicleUnitFile(&H11, "AB-123-CD", "VF1ABCDEFGH123456"), IO.File.ReadAllBytes(target))
            End Sub)
    End Sub

    ' The menu's mail item asks for the address (FrmInputMail) and queues a register to it with the file attached;
    ' the automatic send that follows finds no server on 127.0.0.1:1 and leaves it queued.
    <Fact>
    Public Sub MailQueuesARegisterToTheAddressGiven()
        WithSummary(eStatusAppEnum.Active,
            Sub(form)
                form.lvDrivers.Items(0).Selected = True
                Dim c As Config = Config.GetInstance()
                Dim old As Object() = {c.MailActive, c.MailInmediate, c.MailTypeTO, c.MailTO, c.MailTypeCC, c.MailCC, c.MailHostName, c.MailPortNumber, c.MailFrom}
                c.fSet_Mail(True, False, eMailAccountType.Variable, "office@example.com", eMailAccountType.Nothing, String.Empty)
                c.fSet_MailCfg("127.0.0.1", 1, "office@example.com", String.Empty, String.Empty, False)
                Dim queue As String = Config.GetTemporalFolderMail
                Dim before As String() = If(IO.Directory.Exists(queue), IO.Directory.GetFiles(queue), {})
                Dim made As String() = {}
                Try
                    GetType(frmInforme).GetMethod("MenuRight", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(form, Nothing)
                    Using timer As New Timer With {.Interval = 50}
                        AddHandler timer.Tick, Sub()
                                                   For Each input As FrmInputMail In Application.OpenForms.OfType(Of FrmInputMail).Where(Function(f) f.Visible).ToList
                                                       input.txtMailTo.Text = "advisor@example.com"
                                                       input.btnOk.PerformClick()
                                                   Next
                                                   For Each pending As FrmSendMailPdts In Application.OpenForms.OfType(Of FrmSendMailPdts).Where(Function(f) f.Visible).ToList
                                                       pending.Close()
                                                   Next
                                               End Sub
                        timer.Start()
                        Answering(DialogResult.OK, AddressOf form.ContextMenu.MenuItems(1).PerformClick)
                    End Using
                    made = IO.Directory.GetFiles(queue).Except(before).ToArray
                    Assert.Contains(made, Function(f) f.EndsWith("C_E123456789012301_JG_20240305_1026.TGD"))
                    Assert.Contains(made, Function(f) f.EndsWith(".xml") AndAlso IO.File.ReadAllText(f).Contains("advisor@example.com"))
                Finally
                    Array.ForEach(made, AddressOf IO.File.Delete)
                    c.fSet_Mail(CBool(old(0)), CBool(old(1)), CType(old(2), eMailAccountType), CStr(old(3)), CType(old(4), eMailAccountType), CStr(old(5)))
                    c.fSet_MailCfg(CStr(old(6)), CInt(old(7)), CStr(old(8)), c.MailUserName, c.MailPassword, c.MailEnableSSL)
                End Try
            End Sub)
    End Sub

    ''' <summary>Shows the window over a driver file and a vehicle file in the configured paths, with the licence status
    ''' given; puts the status back after.</summary>
    Private Shared Sub WithSummary(ByVal status As eStatusAppEnum, ByVal test As Action(Of frmInforme))
        Dim root As String = NewFolder()
        IO.Directory.CreateDirectory(IO.Path.Combine(root, "veh"))
        IO.File.WriteAllBytes(IO.Path.Combine(root, "C_E123456789012301_JG_20240305_1026.TGD"), DriverCardFile("GARCIA", "JUAN"))
        IO.File.WriteAllBytes(IO.Path.Combine(root, "veh", "V_20240305_1026_F_AB-123-CD_VF1ABCDEFGH123456.DDD"), VehicleUnitFile(&H11, "AB-123-CD", "VF1ABCDEFGH123456"))
        Dim c As Config = Config.GetInstance(), old As eStatusAppEnum = c.StatusApp
        c.StatusApp = status
        Try
            WithPaths(root & "\%drivercard%", root & "\veh\%vehicle%", String.Empty, String.Empty,
                Sub()
                    Using form As New frmInforme
                        form.Show()
                        test(form)
                    End Using
                End Sub)
        Finally
            c.StatusApp = old
        End Try
    End Sub

    ''' <summary>Runs the action, closes the report preview it opens, and gives the previewed document's text.</summary>
    Private Shared Function Previewing(ByVal action As Action) As String
        Dim text As String = Nothing
        Using timer As New Timer With {.Interval = 50}
            AddHandler timer.Tick, Sub()
                                       For Each preview As Form In Application.OpenForms.Cast(Of Form).Where(Function(f) f.Name = "RibbonFormReport" AndAlso f.Visible).ToList
                                           text = preview.Controls.Find("PrintControl1", True).Single.Text
                                           preview.Close()
                                       Next
                                   End Sub
            timer.Start()
            action()
        End Using
        Return text
    End Function

End Class
