Imports DigitalTacho.FileTGD.Dictionary
Imports DevExpress.XtraGrid.Views
Imports DevExpress.XtraGrid.Views.Grid

Public Class repContenidoFicheroVehiculoVelocidades
    Public maxVelocidad As Integer 'variables públicas para configurar el informe
    Public accelerationMS As Byte
    Dim ultimaData, ultimaDataArrel, dataArrel As Date
    Dim ultimaVelocitat As Byte
    Dim segonActual As Integer
    Dim fechaAnterior As Date
    Dim color As Color
    Dim fuentePequena As New Font("Trebuchet MS", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)

    'obtenemos el segundo en y los diferenciamos con colores de fondo primero 'Gainsboro' y segundo 'NavajoWhite'
    'vamos avanzando con variable segonActual desde el inicio del dia
    Private Sub GridView1_RowCellStyle(ByVal sender As System.Object, ByVal e As DevExpress.XtraGrid.Views.Grid.RowCellStyleEventArgs) Handles GridView1.RowCellStyle
        Dim View As GridView = sender
        Dim nombreCelda, cadena As String
        Dim incremento, segonReal, velocidad As Byte 'incremento si superior a lo configurado en parametrización o bien en TRACER
        Dim dataReal As Date
        Dim difVelocitat As Integer

        nombreCelda = e.Column.Name
        If nombreCelda.StartsWith("colSpeed") Then
            ' The second is taken from the column's field name and the base time from the
            ' row's BeginTime: Speed_00 is BeginTime+0 s, Speed_59 is +59 s.
            segonActual = CInt(e.Column.FieldName.Substring(e.Column.FieldName.Length - 2)) 'segundo de la columna
            dataArrel = View.GetRowCellValue(e.RowHandle, "BeginTime")
            dataReal = dataArrel.AddSeconds(segonActual)

            ' The display text must parse as 0–255, or Convert.ToByte throws.
            velocidad = Convert.ToByte(View.GetRowCellDisplayText(e.RowHandle, e.Column.FieldName))

            If velocidad > maxVelocidad Then
                e.Appearance.BackColor = Color.LightPink
            End If
            If velocidad = 0 Then
                e.Appearance.BackColor = Color.WhiteSmoke
            End If
            ' Three-digit speeds drop to 6pt to fit the narrow columns.
            If velocidad > 99 Then
                e.Appearance.Font = fuentePequena
            End If
            'chequear aceleración
            difVelocitat = Math.Abs((CInt(ultimaVelocitat) - velocidad))

            ' ultimaVelocitat carries over rows, so Speed_00 is compared with the prior row's
            ' Speed_59; one minute apart that gap is 1 s (Red), longer gaps give OrangeRed.
            If difVelocitat > accelerationMS Then ' aquí hay un cambio de velocidad significativo
                'chequear si en el espacio de 2 segundos
                If Math.Abs((ultimaData - dataReal).TotalSeconds) < 2 Then
                    e.Appearance.ForeColor = Color.Red
                Else
                    e.Appearance.ForeColor = Color.OrangeRed
                End If
            End If

            'guardamos el valor última velocidad y última data
            ultimaVelocitat = velocidad
            ultimaData = dataReal


        ElseIf nombreCelda = "colBeginTime" Then
            segonActual = -1
            ultimaDataArrel = dataArrel
            dataArrel = View.GetRowCellValue(e.RowHandle, e.Column.FieldName)
            e.Appearance.BackColor = color

        End If

    End Sub

    Private Sub GridView1_RowStyle(ByVal sender As System.Object, ByVal e As DevExpress.XtraGrid.Views.Grid.RowStyleEventArgs) Handles GridView1.RowStyle
        Try
            Dim View As GridView = sender
            Dim nombreCelda, cadena As String
            Dim fecha As Date

            ' A parse failure is swallowed below, keeping the previous shade.
            fecha = CDate(View.GetRowCellDisplayText(e.RowHandle, "BeginTime")).Date
            If fecha <> fechaAnterior Then 'cada día
                ' fechaAnterior starts at Date's default, so the first row flips the unset colour
                ' to AliceBlue.
                If color = Color.AliceBlue Then
                    color = Color.White
                Else
                    color = Color.AliceBlue
                End If
            End If

            fechaAnterior = fecha
        Catch ex As Exception

        End Try

    End Sub
End Class
