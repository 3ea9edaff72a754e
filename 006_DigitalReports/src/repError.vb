Imports DevExpress.XtraReports.UI

''' <summary>
''' The report shown for a file that cannot be read (handlerFileError): a title and the error message in lblError.
''' </summary>
Public Class repError
    Inherits DevExpress.XtraReports.UI.XtraReport

    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents lblTitulo As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblError As DevExpress.XtraReports.UI.XRLabel

    Public Sub New()
        MyBase.New()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand
        Me.lblTitulo = New DevExpress.XtraReports.UI.XRLabel
        Me.lblError = New DevExpress.XtraReports.UI.XRLabel
        Me.lblTitulo.Name = "lblTitulo"
        Me.lblTitulo.Text = My.Resources.DigitalReports.ErrorFile
        Me.lblTitulo.Font = commonStyle.font.titol
        Me.lblTitulo.Size = New System.Drawing.Size(1800, 80)
        Me.lblError.Name = "lblError"
        ' Multiline and CanGrow let a long message wrap and stretch the label past its 60-unit
        ' height instead of being cut off.
        Me.lblError.Multiline = True
        Me.lblError.CanGrow = True
        ' The message starts at y 100, 20 units below the title's 80-unit height, so the two
        ' labels never overlap.
        Me.lblError.Location = New System.Drawing.Point(0, 100)
        Me.lblError.Size = New System.Drawing.Size(1800, 60)
        Me.Detail.Name = "Detail"
        ' Both labels print only because they are children of the one Detail band, which is then
        ' added to Bands below.
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblTitulo, Me.lblError})
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail})
    End Sub

End Class
