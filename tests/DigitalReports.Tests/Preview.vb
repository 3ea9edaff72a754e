Imports System.Windows.Forms
Imports DevExpress.XtraPrinting.Control

' The previews are WinForms windows with their own message loops: the tests must not run beside each other.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>Runs a call that opens a report preview, reads the document the preview shows and closes it.</summary>
Friend Module Preview

    ''' <summary>The text of the preview that the call opened (a modal RibbonFormReport); Nothing when none opened.
    ''' Every form shown meanwhile is closed, so a message box cannot hold the test.</summary>
    Friend Function Shown(ByVal open As Action) As String
        Dim text As String = Nothing
        Using timer As New Timer With {.Interval = 50}
            AddHandler timer.Tick, Sub()
                                       For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                           Dim view As PrintControl = AllControls(f).OfType(Of PrintControl).FirstOrDefault()
                                           If view IsNot Nothing Then text = view.PrintingSystem.Text
                                           f.Close()
                                       Next
                                   End Sub
            timer.Start()
            open()
        End Using
        Return text
    End Function

    Private Function AllControls(ByVal parent As Control) As IEnumerable(Of Control)
        Return parent.Controls.Cast(Of Control).SelectMany(Function(c) {c}.Concat(AllControls(c)))
    End Function

End Module
