''' <summary>
''' Shows caller-supplied HTML in a fixed-size dialog without maximize or minimize buttons.
''' HtmlContent must be set before the form loads, because only the Load handler passes it to the
''' browser control.
''' </summary>
Public Class frmHelp

    Private m_contentHTML As String
    Public Property HtmlContent() As String
        Get
            Return m_contentHTML
        End Get
        Set(ByVal Value As String)
            m_contentHTML = Value
        End Set
    End Property
    Private Sub frmHelp_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Runs once on Load, so setting HtmlContent afterwards does not change the page already
        ' shown.
        Me.webContent.DocumentText = m_contentHTML
    End Sub
    Public Sub New()
        MyBase.New()
        InitializeComponent()
        Me.StartPosition = Windows.Forms.FormStartPosition.CenterParent
        Me.FormBorderStyle = Windows.Forms.FormBorderStyle.FixedDialog
        Me.Size = New System.Drawing.Size(600, 550)

        Me.MaximizeBox = False
        Me.MinimizeBox = False

        ' The title comes from Config's GetIDI, which is given two alternative captions.
        Me.Text = Config.GetInstance().GetIDI("Ayuda", "Ajuda")
    End Sub
End Class
