' Stand-in for the maker's DigitalTacho library (not to be had): an HTML page summing up a download file (its
' file data, identification, vehicles used, events and faults), with the style keys the program restyles.
Imports DigitalTacho.FileTGD.Dictionary
Imports Ixtavex.Common.PageHTML

Namespace DigitalTacho.FileTGD

    Public Class ViewFileAnalisis

        Public Shared Function GetPageHTML(ByVal _language As Ixtavex.Common.Idioma.eLanguage, ByVal _pathFileName As String) As Document
            Dim es As Boolean = (_language = Ixtavex.Common.Idioma.eLanguage.Spanish OrElse _language = Ixtavex.Common.Idioma.eLanguage.Catala)
            Dim T As Func(Of String, String, String) = Function(spanish, english) If(es, spanish, english)
            Dim info As IFileInfo = Factory.CreateNewInstance(_pathFileName)
            Dim doc As New Document

            Dim fileInfo As Table = NewTable(doc, "fileinfo", Nothing)
            AddRow(fileInfo, "fileinfo", T("Fichero", "File"), IO.Path.GetFileName(_pathFileName))
            AddRow(fileInfo, "fileinfo", T("Fecha descarga", "Download date"), info.CreationDate.ToString("dd/MM/yyyy HH:mm"))
            fileInfo.GetNewRow(String.Empty).GetNewCell(T("Firmas y certificados no verificados", "Signatures and certificates not verified"), eAlign.Left, "warningred").ColSpan = 2

            If info.EquipmentType = eEquipmentType.Card Then
                Dim card As FileCard = info.ContentDC
                AddRow(fileInfo, "fileinfo", T("Tipo", "Type"), T("Tarjeta de conductor", "Driver card") & " (" & card.Generation.ToString & ")")
                Dim ident As Table = NewTable(doc, "identification", T("Identificación", "Identification"))
                If card.Identification IsNot Nothing Then
                    With card.Identification
                        AddRow(ident, "identification", T("Tarjeta", "Card"), "[" & .FullCardNumber.CardNumber.IssuingMemberState.AlphaCode & "] " & .FullCardNumber.CardNumber.Number16)
                        AddRow(ident, "identification", T("Titular", "Holder"), .Holder.LargeName)
                        AddRow(ident, "identification", T("Fecha de nacimiento", "Birth date"), .Holder.BirthDate.ToString("dd/MM/yyyy"))
                        AddRow(ident, "identification", T("Autoridad", "Authority"), .IssuingAuthorityName)
                        AddRow(ident, "identification", T("Validez", "Validity"), .ValidityBegin.ToString("dd/MM/yyyy") & " - " & .ExpireDate.ToString("dd/MM/yyyy"))
                    End With
                End If
                If card.DrivingLicenseInfo IsNot Nothing Then
                    AddRow(ident, "identification", T("Permiso de conducir", "Driving licence"), card.DrivingLicenseInfo.Number)
                End If
                Dim vehicles As Table = NewTable(doc, "vehiclesused", T("Vehículos utilizados", "Vehicles used"))
                For Each v As CardVehicleRecord In card.GetVehiclesUsed()
                    AddRow(vehicles, "vehiclesused", v.VehicleRegistration.ToString, v.BeginTime.ToString("dd/MM/yyyy HH:mm") & " - " & v.EndTime.ToString("dd/MM/yyyy HH:mm"))
                Next
                Dim events As Table = NewTable(doc, "eventsfaults", T("Eventos y fallos", "Events and faults"))
                For Each e As EventFaultRecord In card.GetEvents()
                    AddRow(events, "eventsfaults", e.TypeDescription, e.BeginTime.ToString("dd/MM/yyyy HH:mm") & " - " & e.EndTime.ToString("dd/MM/yyyy HH:mm"))
                Next
            Else
                Dim header As vuResumHeader = info.ContentVU.vuResumHeader
                AddRow(fileInfo, "fileinfo", T("Tipo", "Type"), T("Unidad de vehículo", "Vehicle unit") & " (" & info.ContentVU.Generation.ToString & ")")
                Dim ident As Table = NewTable(doc, "identification", T("Identificación", "Identification"))
                If header IsNot Nothing Then
                    AddRow(ident, "identification", T("Matrícula", "Registration"), header.VehicleRegistration.ToString)
                    AddRow(ident, "identification", T("Bastidor", "VIN"), header.VehicleIdentificationNumber)
                End If
            End If
            Return doc
        End Function

        ''' <summary>A table styled "key_table", with a title row "key_title" when a title is given.</summary>
        Private Shared Function NewTable(ByVal _doc As Document, ByVal _key As String, ByVal _title As String) As Table
            Dim table As New Table(_key & "_table")
            If _title IsNot Nothing Then table.GetNewRow(String.Empty).GetNewCell(_title, eAlign.Left, _key & "_title").ColSpan = 2
            _doc.Tables.Add(table)
            Return table
        End Function

        Private Shared Sub AddRow(ByVal _table As Table, ByVal _key As String, ByVal _label As String, ByVal _value As String)
            Dim row As Row = _table.GetNewRow(String.Empty)
            row.GetNewCell(_label, eAlign.Left, _key & "_labels")
            row.GetNewCell(If(_value, String.Empty), eAlign.Left, _key & "_values")
        End Sub

    End Class

End Namespace
