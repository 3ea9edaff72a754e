' Prints one row per driver activity, showing its duration from minutes and tinting its panel and
' labels by activity type with the public colors. The group header shows a counted title and
' connector line only when rows exist.
Imports DigitalRules

Public Class repAnalisisFicheroConductorInfraccionesDetalle
    ''' <summary>
    ''' A color left unassigned is the default structure, with all components zero.
    ''' </summary>
    Public color_Drive As System.Drawing.Color
    Public color_Available As System.Drawing.Color
    Public color_Pause As System.Drawing.Color
    Public color_Work As System.Drawing.Color

    Private Sub Detail_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles Detail.BeforePrint
        Dim colorActividad As System.Drawing.Color = Drawing.Color.Black
        Try
            Dim ActivityRow As DigitalTacho.Dictionary.TimeActivity = CType(Me.GetCurrentRow(), DigitalTacho.Dictionary.TimeActivity)
            ' Minutes become a TimeSpan first, e.g. 90 gives one hour thirty minutes.
            lblDuracion.Text = DigitalRules.Util.FormatTimeSpan(New System.TimeSpan(0, ActivityRow.MinutesActivity, 0))
            ' Activities outside these four cases stay black.
            Select Case ActivityRow.Activity
                Case DigitalTacho.FileTGD.Dictionary.eActivitatInfo.Conduccio : colorActividad = Me.color_Drive
                Case DigitalTacho.FileTGD.Dictionary.eActivitatInfo.Disponibilitat : colorActividad = Me.color_Available
                Case DigitalTacho.FileTGD.Dictionary.eActivitatInfo.Pausa : colorActividad = Me.color_Pause
                Case DigitalTacho.FileTGD.Dictionary.eActivitatInfo.TreballDeLaFeina : colorActividad = Me.color_Work
            End Select
            ' Alpha 15 of 255 turns the activity color into a faint background tint.
            Dim colorFondo As System.Drawing.Color = Drawing.Color.FromArgb(15, colorActividad.R, colorActividad.G, colorActividad.B)
            panelActividad.BackColor = colorFondo
            labelNombreActividad.ForeColor = colorActividad
            labelNombreActividad.BackColor = colorFondo
            labelDateStart.BackColor = colorFondo
            lblDuracion.BackColor = colorFondo
        Catch ex As Exception
            colorActividad = Drawing.Color.Black
        End Try
    End Sub


    Private Sub GroupHeader1_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles GroupHeader1.BeforePrint
        Dim nActividades As Integer = Me.BindingSource1.Count
        ' With no rows, the title and connector are hidden, so an empty group prints no heading.
        If nActividades > 0 Then
            Me.labelTitulo.Visible = True
            Me.liniaConectora.Visible = True
            Me.labelTitulo.Text = My.Resources.DigitalReports.ActividadesRelacionadas & " (" & My.Resources.DigitalReports.Total & ": " & Me.BindingSource1.Count & ")"
        Else
            Me.labelTitulo.Visible = False
            Me.liniaConectora.Visible = False
        End If
    End Sub
End Class
