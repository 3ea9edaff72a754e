' Holds two private WithEvents control fields for this report, so that Handles clauses elsewhere
' in the class can subscribe to their events.
Partial Class repInfracciones
    Inherits DevExpress.XtraReports.UI.XtraReport

    Private WithEvents RepFileDriverAnalysisInfracciones1 As DigitalReports.repAnalisisFicheroConductorInfraccionesMaster

    Private WithEvents colTotalDescanso2 As DevExpress.XtraGrid.Columns.GridColumn

End Class
