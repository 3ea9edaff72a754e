''' <summary>
''' Progress window for long tasks (settings migration, the summary's file scan): a title, a text line and a
''' bar with one step per stage. Callers show it, move it step by step and close it.
''' </summary>
Partial Public Class frmProgressBar

    Public Sub New(ByVal _Title As String, ByVal _Steps As Integer)
        InitializeComponent()
        Me.Text = _Title
        lblTitle.Text = _Title
        pbSteps.Maximum = _Steps
    End Sub

    Public Sub ChangeText(ByVal _Text As String)
        lblText.Text = _Text
        Me.Refresh()
    End Sub

    Public Sub MoveToStep(ByVal _Step As Integer)
        pbSteps.Value = Math.Min(_Step, pbSteps.Maximum)
        Me.Refresh()
    End Sub

    Public Sub DoClose()
        Me.Close()
    End Sub

End Class
