Imports System.Windows.Forms
Imports ObratorLite

''' <summary>The card-reading wizard FrmScard driven through its buttons, opened as FrmMain opens it, with a reader the
''' test sets in place of the PC/SC one (TestCard's reader over the virtual card).</summary>
Public Class ReadCardJobsTests

    ''' <summary>Shows the wizard over the reader, clicks Next twice (welcome, then read and send) and gives the step it
    ''' ends on and the error it shows; the central service stand-in keeps its files in the folder given.</summary>
    Private Shared Function RunWizard(ByVal reader As Ixtavex.SmartCardAdapter.ISmartCardReader, ByVal service As String, ByRef errorText As String) As FrmScard.eStep
        Dim [step] As FrmScard.eStep, shown As String = Nothing
        WithCentralService(service,
            Sub()
                Using form As New FrmScard
                    GetType(FrmScard).GetField("m_ReaderCard", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).SetValue(form, reader)
                    form.Show()
                    Assert.Empty(Click(form.btnNext, DialogResult.OK))
                    Assert.Empty(Click(form.btnNext, DialogResult.OK))
                    shown = If(form.lblError.Visible, form.lblError.Text, Nothing)
                    [step] = form.ActualStep
                End Using
            End Sub)
        errorText = shown
        Return [step]
    End Function

    ' The card is read into the driver path (named with its number) and the professional path, kept among the
    ' accepted cards, the settings reach the central service, and the mail register waits in the mail folder. Behind the
    ' gate, the test's own call giving Config the tag of a granted workshop licence (not Customer), the transfer record
    ' reaches the central service (SaveReg) and leaves the queue.
    <Fact>
    Public Sub WizardReadsTheCardFilesItAndWritesTheMail()
        Dim archive As String = NewFolder(), pro As String = NewFolder(), service As String = NewFolder()
        Dim c As Config = Config.GetInstance()
        Dim oldMail As Object() = {c.MailActive, c.MailInmediate, c.MailTypeTO, c.MailTO, c.MailTypeCC, c.MailCC}
        c.fSet_Mail(True, False, eMailAccountType.Fixe, "office@example.com", eMailAccountType.Nothing, String.Empty)
        If IO.Directory.Exists(Config.GetTemporalFolderMail) Then IO.Directory.Delete(Config.GetTemporalFolderMail, True)
        Dim errorText As String = Nothing
        Dim tag As Reflection.FieldInfo = GetType(Config).GetField("m_LicenseTag4", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        tag.SetValue(c, New LicenseTag4("T10A"))
        Try
            WithPaths(archive & "\%drivercard%", archive, pro, String.Empty,
                Sub() Assert.Equal(FrmScard.eStep.Finish, RunWizard(New CardReader(AddressOf New VirtualTachoCard.TachoCard(CardImage()).Answer), service, errorText)))
        Finally
            tag.SetValue(c, Nothing)
            c.fSet_Mail(CBool(oldMail(0)), CBool(oldMail(1)), CType(oldMail(2), eMailAccountType), CStr(oldMail(3)), CType(oldMail(4), eMailAccountType), CStr(oldMail(5)))
        End Try
        Assert.Null(errorText)
        Dim written As String = IO.Directory.GetFiles(IO.Path.Combine(archive, CARD_NUMBER_14)).Single
        Assert.Contains(CARD_NUMBER_14, IO.Path.GetFileName(written))
        Assert.True(IO.File.Exists(IO.Path.Combine(pro, IO.Path.GetFileName(written))))
        Assert.True(c.AcceptCards.Exist("ES", CARD_NUMBER_14))
        Assert.Single(IO.Directory.GetFiles(IO.Path.Combine(service, "settings")))
        Assert.Contains(vbTab & "ES" & vbTab & CARD_NUMBER_14 & vbTab, IO.File.ReadAllText(IO.Path.Combine(service, "transfers.txt")))
        Assert.Equal(0, c.TransferCards.Count)
        Dim mails As String() = IO.Directory.GetFiles(Config.GetTemporalFolderMail, "mail*.xml")
        Assert.Contains("office@example.com", IO.File.ReadAllText(mails.Single))
        IO.Directory.Delete(Config.GetTemporalFolderMail, True)
    End Sub

    ' Automatic reading, with the card already in the reader as the wizard opens, keeps the limit of downloads not yet
    ' reported: with 20 queued and the central service away, it shows the limit and reads nothing (the virtual card sits
    ' in pcscd's vpcd reader, where the wizard looks for it).
    <Fact>
    Public Sub AutomaticReadingStopsAtTheOfflineLimit()
        Dim archive As String = NewFolder(), c As Config = Config.GetInstance(), errorText As String = Nothing
        Dim start As New ProcessStartInfo("mono", """" & GetType(VirtualTachoCard.TachoCard).Assembly.Location & """ """ & WriteTemp("card.bin", CardImage()) & """") With {.UseShellExecute = False}
        Dim automatic As Reflection.FieldInfo = GetType(Config).GetField("m_AutomaticReading", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        Dim tag As Reflection.FieldInfo = GetType(Config).GetField("m_LicenseTag4", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        Using card As Process = Process.Start(start)
            Try
                For i As Integer = 1 To 40
                    If New DigitalTacho.FileTGD.ReadTachoIC(New Ixtavex.SmartCardAdapter.Models.WinSmartCardReader).DoReaderIDE() Then Exit For
                    Threading.Thread.Sleep(250)
                Next
                tag.SetValue(c, New LicenseTag4("T10A"))
                automatic.SetValue(c, True)
                For i As Integer = 1 To 20
                    c.TransferCards.Add("ES", CARD_NUMBER_14, "GARCIA JUAN", "C_E123456789012301_JG_20240305_1026.TGD")
                Next
                WithPaths(archive & "\%drivercard%", archive, String.Empty, String.Empty, Sub() WithCentralService(Nothing,
                    Sub()
                        Using form As New FrmScard(True)
                            GetType(FrmScard).GetField("m_ReaderCard", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).SetValue(form, New CardReader(AddressOf New VirtualTachoCard.TachoCard(CardImage()).Answer))
                            Answering(DialogResult.OK, Sub()
                                                           form.Show()
                                                           While form.CardTimer.Enabled
                                                               Application.DoEvents()
                                                           End While
                                                       End Sub)
                            errorText = If(form.lblError.Visible, form.lblError.Text, Nothing)
                            Assert.Equal(FrmScard.eStep.DownWelcome, form.ActualStep)
                        End Using
                    End Sub))
            Finally
                card.Kill()
                tag.SetValue(c, Nothing)
                automatic.SetValue(c, False)
                While c.TransferCards.Count > 0
                    c.TransferCards.Delete(0)
                End While
            End Try
        End Using
        Assert.Contains("off-line", errorText)
        Assert.Empty(IO.Directory.GetFileSystemEntries(archive))
    End Sub

    ' A reader whose card has no tachograph application: the read step shows the wizard's error, stays there, and
    ' nothing is written.
    <Fact>
    Public Sub ReaderWithoutCardGivesTheErrorAndWritesNothing()
        Dim archive As String = NewFolder(), errorText As String = Nothing
        WithPaths(archive & "\%drivercard%", archive, String.Empty, String.Empty,
            Sub() Assert.Equal(FrmScard.eStep.GetInfo, RunWizard(New CardReader(Function(apdu) New Byte() {&H6A, &H82}), NewFolder(), errorText)))
        Assert.StartsWith("ERROR: No hay ninguna tarjeta", errorText)
        Assert.Empty(IO.Directory.GetFileSystemEntries(archive))
    End Sub

    ' The summary asked after a read goes into the mail folder with the file, also when that folder is not there yet.
    <Fact>
    Public Sub MailRegisterWithSummaryMakesTheMailFolder()
        If IO.Directory.Exists(Config.GetTemporalFolderMail) Then IO.Directory.Delete(Config.GetTemporalFolderMail, True)
        Dim card As String = WriteTemp("C_E123456789012301_JG_20240305_1026.TGD", CardImage())
        Assert.True(Utilities.CreateMailRegister("office@example.com", card, True))
        Assert.True(IO.File.Exists(IO.Path.Combine(Config.GetTemporalFolderMail, "C_E123456789012301_JG_20240305_1026.html")))
        IO.Directory.Delete(Config.GetTemporalFolderMail, True)
    End Sub

    ' A transfer record left queued reaches the central service and leaves the queue; with the service away it stays.
    <Fact>
    Public Sub QueuedTransferReachesTheServiceOrStaysQueued()
        Dim c As Config = Config.GetInstance(), service As String = NewFolder()
        Try
            c.TransferCards.Add("ES", CARD_NUMBER_14, "GARCIA JUAN", "C_E123456789012301_JG_20240305_1026.TGD")
            WithCentralService(service, AddressOf Utilities.TransferCardsToCentral)
            Assert.Equal(0, c.TransferCards.Count)
            Assert.Contains(vbTab & "ES" & vbTab & CARD_NUMBER_14 & vbTab & "GARCIA JUAN" & vbTab & "C_E123456789012301_JG_20240305_1026.TGD", IO.File.ReadAllText(IO.Path.Combine(service, "transfers.txt")))
            c.TransferCards.Add("ES", CARD_NUMBER_14, "GARCIA JUAN", "C_E123456789012301_JG_20240305_1026.TGD")
            WithCentralService(Nothing, AddressOf Utilities.TransferCardsToCentral)
            Assert.Equal(1, c.TransferCards.Count)
        Finally
            While c.TransferCards.Count > 0
                c.TransferCards.Delete(0)
            End While
        End Try
    End Sub

End Class
