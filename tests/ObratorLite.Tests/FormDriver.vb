Imports System.Windows.Forms
Imports ObratorLite

' The forms and Config (one instance for the process) are shared: these tests must not run beside others.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>What the form tests share: answering Mono's message boxes, temporary folders and Config's paths.</summary>
Friend Module FormDriver

    ''' <summary>Clicks the button of a shown form, answers each message box it opens, and gives their texts.</summary>
    Friend Function Click(ByVal button As Button, ByVal answer As DialogResult) As List(Of String)
        Return Answering(answer, AddressOf button.PerformClick)
    End Function

    ''' <summary>Runs the action, answers each message box it opens, and gives their texts.</summary>
    Friend Function Answering(ByVal answer As DialogResult, ByVal action As Action) As List(Of String)
        Dim texts As New List(Of String)
        Using timer As New Timer With {.Interval = 50}
            AddHandler timer.Tick, Sub()
                                       For Each box As Form In Application.OpenForms.Cast(Of Form).Where(Function(f) f.GetType.Name = "MessageBoxForm").ToList
                                           texts.Add(CStr(box.GetType.GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(box)))
                                           box.DialogResult = answer
                                       Next
                                   End Sub
            timer.Start()
            action()
        End Using
        Return texts
    End Function

    Friend Function NewFolder() As String
        Dim folder As String = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString("N"))
        IO.Directory.CreateDirectory(folder)
        Return folder
    End Function

    ''' <summary>Runs the test with the paths given in Config, and puts the old ones back after.</summary>
    Friend Sub WithPaths(ByVal xof As String, ByVal veh As String, ByVal pro As String, ByVal import As String, ByVal test As Action)
        Assert.True(IO.Path.AltDirectorySeparatorChar = "\"c, "Run with MONO_IOMAP=all: the program's paths are joined with ""\"".")
        Dim c As Config = Config.GetInstance()
        Dim old As String() = {c.PathXOF, c.PathVEH, c.PathProfessional, c.PathLastImport}
        c.fSet_Paths(xof, veh, pro, import)
        Try
            test()
        Finally
            c.fSet_Paths(old(0), old(1), old(2), old(3))
        End Try
    End Sub

    ''' <summary>Runs the action with the proxy pointed at a central service stand-in keeping its files in the folder given;
    ''' with no folder, at a port where nothing answers.</summary>
    Friend Sub WithCentralService(ByVal folder As String, ByVal action As Action)
        Dim listener As New System.Net.Sockets.TcpListener(System.Net.IPAddress.Loopback, 0)
        listener.Start()
        Dim port As Integer = CType(listener.LocalEndpoint, System.Net.IPEndPoint).Port
        listener.Stop()
        Dim server As CentralService.Server = If(folder Is Nothing, Nothing, New CentralService.Server(port, folder))
        If server IsNot Nothing Then server.Start()
        Dim settings As ObratorLite.My.MySettings = ObratorLite.My.MySettings.Default
        Dim oldUrl As Object = settings("ObratorLite_net_tacografo_digital_dt_DTService")
        settings("ObratorLite_net_tacografo_digital_dt_DTService") = "http://127.0.0.1:" & port & "/dt/obratorService.asmx"
        Try
            action()
        Finally
            settings("ObratorLite_net_tacografo_digital_dt_DTService") = oldUrl
            If server IsNot Nothing Then server.Stop()
        End Try
    End Sub

End Module
