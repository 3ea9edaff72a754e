Partial Public Class repContenidoFicheroVehiculo
    Inherits DevExpress.XtraReports.UI.XtraReport

End Class
