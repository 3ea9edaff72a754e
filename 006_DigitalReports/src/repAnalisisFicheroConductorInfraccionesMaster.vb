' Prepares each detail band of an infraction report before it prints. It reads the current row as
' an infraction, decides whether to show a nested activities subreport, and hides label and value
' pairs whose legal reference text is empty. The colours and includeDetails must be set before
' printing, because the BeforePrint handler copies the colours into the subreport each time it
' binds data. IncluirDetalleActividades filters by infraction type, and the handler checks it
' first.
Partial Public Class repAnalisisFicheroConductorInfraccionesMaster
    Public actividades As List(Of DigitalTacho.Dictionary.TimeActivity)
    ''' <summary>
    ''' Defaults to True. Setting it to False hides the activities subreport for every infraction,
    ''' whatever its type.
    ''' </summary>
    Public includeDetails As Boolean = True
    Public color_Drive As System.Drawing.Color
    Public color_Available As System.Drawing.Color
    Public color_Pause As System.Drawing.Color
    Public color_Work As System.Drawing.Color

    Private Sub Detail_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles Detail.BeforePrint
        ' When there is no current row, infraccion is Nothing and both blocks below are skipped,
        ' so the controls keep whatever visibility they already had.
        Dim infraccion As DigitalRules.Infraccion = Me.GetCurrentRow

        If Not infraccion Is Nothing Then
            ' The subreport is bound only when the type passes the filter and details are enabled.
            If IncluirDetalleActividades(infraccion.Tipo) AndAlso includeDetails Then
                CType(SubreportActividades.ReportSource, repAnalisisFicheroConductorInfraccionesDetalle).color_Drive = color_Drive
                CType(SubreportActividades.ReportSource, repAnalisisFicheroConductorInfraccionesDetalle).color_Available = color_Available
                CType(SubreportActividades.ReportSource, repAnalisisFicheroConductorInfraccionesDetalle).color_Pause = color_Pause
                CType(SubreportActividades.ReportSource, repAnalisisFicheroConductorInfraccionesDetalle).color_Work = color_Work

                CType(SubreportActividades.ReportSource, repAnalisisFicheroConductorInfraccionesDetalle).BindingSource1.DataSource = infraccion.ActividadesRelacionadas
                ' The subreport is shown only when the bound list yields at least one row, so an
                ' empty list hides it.
                SubreportActividades.Visible = CType(SubreportActividades.ReportSource, repAnalisisFicheroConductorInfraccionesDetalle).RowCount > 0
            Else
                ' Clearing the data source keeps the previous infraction's activities from staying
                ' bound to the subreport.
                CType(SubreportActividades.ReportSource, repAnalisisFicheroConductorInfraccionesDetalle).BindingSource1.DataSource = Nothing
                SubreportActividades.Visible = False
            End If
        End If

        If Not infraccion Is Nothing Then
            ' In Visual Basic, string equality treats Nothing as equal to String.Empty, so null
            ' text also hides a pair. For example, an infraction with an article but no
            ' sanctioning norm shows the detail pair and hides the norm pair.
            Me.iDetalle.Visible = (Not infraccion.ArticuloInfraccion = String.Empty)
            Me.labDetalle.Visible = (Not infraccion.ArticuloInfraccion = String.Empty)
            Me.iNorma.Visible = (Not infraccion.NormaSancionadora = String.Empty)
            Me.labNorma.Visible = (Not infraccion.NormaSancionadora = String.Empty)
            Me.iSancion.Visible = (Not infraccion.ArticuloSancionador = String.Empty)
            Me.labSancion.Visible = (Not infraccion.ArticuloSancionador = String.Empty)
        End If

    End Sub

    Private Function IncluirDetalleActividades(ByVal tipo As DigitalRules.Infraccion.TipoInfraccion) As Boolean
        If tipo = DigitalRules.Infraccion.TipoInfraccion.ActividadNoIdentificadaCIC OrElse _
            tipo = DigitalRules.Infraccion.TipoInfraccion.ActividadNoIdentificadaEmpresa OrElse _
            tipo = DigitalRules.Infraccion.TipoInfraccion.ActividadNoIdentificadaNuevoDia OrElse _
            tipo = DigitalRules.Infraccion.TipoInfraccion.ActividadSinTarjeta OrElse _
            tipo = DigitalRules.Infraccion.TipoInfraccion.ActividadSinTarjetaGen1 OrElse _
            tipo = DigitalRules.Infraccion.TipoInfraccion.ConducionContinuada OrElse _
            tipo = DigitalRules.Infraccion.TipoInfraccion.ConducionSinTarjeta OrElse _
            tipo = DigitalRules.Infraccion.TipoInfraccion.ConduccionIlegalSinTarjetaEmpresa OrElse _
            tipo = DigitalRules.Infraccion.TipoInfraccion.CondicionSinTarjetaGen1 OrElse _
            tipo = DigitalRules.Infraccion.TipoInfraccion.ExcesoHorasRealizadas Then
            ' Returns False for the ten listed types, so these never get the activities subreport.
            ' Every other type returns True.
            Return False
        End If
        Return True
    End Function
End Class
