' Builds a DevExpress report of vehicle odometer readings over a period. The constructor adds the
' date range to the title, binds the report to the content's Kilometraje rows, then lays out the
' columns in code. pDefineScreen places six header cells side by side and lines up each detail
' cell under its header. DisplayPreview passes the finished report to a shared preview helper.
Imports DevExpress.XtraReports.UI
Imports Ixtavex.Common.Util
Imports Ixtavex.Common
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.UI.XtraReport

Public Class repKmsInicioFinPeriodo
    Implements IReport


    Friend Sub New(ByVal content As KmsInicioFinPeriodo.IReport)

        InitializeComponent()
        lblTitol.Text += String.Format(" ({0:dd/MM/yyyy} - {1:dd/MM/yyyy})", content.FechaInicial, content.FechaFinal)
        bindReport.DataSource = content
        ' The rows are the vehicles' readings; the labels bind their fields (Matricula, KmsIniciales...).
        bindReport.DataMember = "Kilometraje"
        pDefineScreen()
    End Sub

    Private Sub pDefineScreen()

        Dim posX As Integer
        ' Used both as the header cells' top offset and as their height, so headers sit at y=64
        ' and are 64 tall.
        Const raoHeight As Integer = 64

        posX = 0

        ' posX accumulates widths, so the columns start at 0, 300, 650, 900, 1250 and 1500, for a
        ' total width of 1900.
        colMatricula.Location = New Point(posX, raoHeight)
        colMatricula.Size = New Size(300, raoHeight)
        posX += colMatricula.Width

        colFechaInicial.Location = New Point(posX, raoHeight)
        colFechaInicial.Size = New Size(350, raoHeight)
        posX += colFechaInicial.Width

        colKmsIniciales.Location = New Point(posX, raoHeight)
        colKmsIniciales.Size = New Size(250, raoHeight)
        posX += colKmsIniciales.Width

        colFechaFinal.Location = New Point(posX, raoHeight)
        colFechaFinal.Size = New Size(350, raoHeight)
        posX += colFechaFinal.Width

        colKmsFinales.Location = New Point(posX, raoHeight)
        colKmsFinales.Size = New Size(250, raoHeight)
        posX += colKmsFinales.Width

        colTotalRecorrido.Location = New Point(posX, raoHeight)
        colTotalRecorrido.Size = New Size(400, raoHeight)
        posX += colTotalRecorrido.Width

        ' Detail cells sit at the top of their band and copy each header's X and width, so values
        ' align under their headers while their height stays as designed.
        iMatricula.Location = New Point(colMatricula.Location.X, 0)
        iMatricula.Width = colMatricula.Width
        iFechaInicial.Location = New Point(colFechaInicial.Location.X, 0)
        iFechaInicial.Width = colFechaInicial.Width
        iKmsIniciales.Location = New Point(colKmsIniciales.Location.X, 0)
        iKmsIniciales.Width = colKmsIniciales.Width
        iFechaFinal.Location = New Point(colFechaFinal.Location.X, 0)
        iFechaFinal.Width = colFechaFinal.Width
        iKmsFinales.Location = New Point(colKmsFinales.Location.X, 0)
        iKmsFinales.Width = colKmsFinales.Width
        iTotalRecorrido.Location = New Point(colTotalRecorrido.Location.X, 0)
        iTotalRecorrido.Width = colTotalRecorrido.Width

        Dim tipoLetraNormal As New Font("Arial", 8, FontStyle.Regular, GraphicsUnit.Point, 1)
        Dim tipoLetraNegrita As New Font("Arial", 8, FontStyle.Bold, GraphicsUnit.Point, 1)

        iMatricula.Font = tipoLetraNormal
        iKmsIniciales.Font = tipoLetraNormal
        iKmsFinales.Font = tipoLetraNormal
        iFechaInicial.Font = tipoLetraNormal
        iFechaFinal.Font = tipoLetraNormal
        ' Only the total distance is bold, which sets it apart from the raw readings.
        iTotalRecorrido.Font = tipoLetraNegrita

    End Sub

    Public Sub DisplayPreview() Implements IReport.DisplayPreview
        Util.PreviewReport(Me)
    End Sub

End Class
