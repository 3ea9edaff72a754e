' Lets the user pick a folder and lists the tachograph driver and vehicle data files found under
' it in a checked list, then imports each checked file into a destination folder chosen from the
' file's own content. The folder last scanned is kept in m_FolderImport, and the import button
' works on that folder rather than on whatever the text box holds at the time. Before the files
' are moved, checked files are optionally queued for FTP upload (sent by a background worker) and
' registered for e-mail. After the import, the folder is rescanned and the new path is saved to
' the configuration.
Imports DigitalTacho
Imports Ixtavex.Common

Public Class FrmImportFiles

    ''' <summary>
    ''' Shared configuration instance supplying the texts in two languages, the search patterns, the
    ''' destination paths and the FTP and mail settings; the import path is also written back
    ''' through it.
    ''' </summary>
    Private m_Config As Config = Config.GetInstance
    ''' <summary>
    ''' Set only by DisplayFilesInFolder, trimmed and without a trailing backslash. btnImport_Click
    ''' reads it to compare against the temporary path and to store as the last import path.
    ''' </summary>
    Private m_FolderImport As String = String.Empty
    ''' <summary>
    ''' Runs the FTP upload of queued files off the UI thread; see bgrWorker_DoWork.
    ''' </summary>
    Friend WithEvents bgrWorker As New System.ComponentModel.BackgroundWorker

    ''' <summary>
    ''' pDefineScreen must run first because it fills txtOrigin with the last import path, which
    ''' DisplayFilesInFolder then scans with every file checked.
    ''' </summary>
    Private Sub FrmImportFiles_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        pDefineScreen()
        DisplayFilesInFolder(True)
    End Sub

#Region "Funciones privadas"
    ''' <summary>
    ''' Each GetIDI call receives the same text in two languages, and the configuration returns the
    ''' one to show.
    ''' </summary>
    Private Sub pDefineScreen()
        Me.Text = m_Config.GetIDI("Importación de ficheros", "Importació de fitxers")

        linkHelp.Text = m_Config.GetIDI("Ayuda", "Ajuda")

        grpImportFiles.Text = m_Config.GetIDI("Ficheros seleccionados", "Fitxers selecionats") & ": "
        grpImportFolder.Text = m_Config.GetIDI("Importar los siguientes ficheros", "Importar els següents fitxers") & ":"

        btnBrowse.Text = m_Config.GetIDI("Examinar", "Examinar")
        btnImport.Text = m_Config.GetIDI("Importar", "Importa")
        btnSelect.Text = m_Config.GetIDI("Seleccionar/deseleccionar", "Sel·lecciona/desel·lecciona")
        btnCancel.Text = m_Config.GetIDI("&Cancelar", "&Cancel.la")

        lblOrigin.Text = m_Config.GetIDI("Indique la carpeta donde residen los ficheros de datos", "Indica la carpeta on estan desats els fitxers de dades") & ":"
        txtOrigin.Text = m_Config.PathLastImport
    End Sub

    ''' <summary>
    ''' Returns sOriginalFolder unchanged if the dialog is cancelled, so the caller can assign the
    ''' result back to the text box without a cancel check. A chosen folder is returned in lower
    ''' case.
    ''' </summary>
    Private Function pSelectBrowse(ByVal sTitol As String, ByVal sOriginalFolder As String) As String
        FolderBrowserFile.Description = sTitol
        FolderBrowserFile.SelectedPath = sOriginalFolder

        Dim strPath As String = sOriginalFolder
        If FolderBrowserFile.ShowDialog() = Windows.Forms.DialogResult.OK Then
            If FolderBrowserFile.SelectedPath IsNot String.Empty Then
                strPath = FolderBrowserFile.SelectedPath.ToLower
            End If
        End If

        Return strPath
    End Function
#End Region

#Region "Funciones para visualizar los ficheros "
    ''' <summary>
    ''' The label text is used as the dialog description. The list is rescanned with every file
    ''' checked, even when the folder did not change.
    ''' </summary>
    Private Sub btnBrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrowse.Click
        txtOrigin.Text = pSelectBrowse(lblOrigin.Text, txtOrigin.Text)
        DisplayFilesInFolder(True)
    End Sub

    ''' <summary>
    ''' Muestra los ficheros origen a importar
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub DisplayFilesInFolder(ByVal _isChecked As Boolean)
        ' Empty or blank text leaves the list and the count as they were and returns early.
        m_FolderImport = txtOrigin.Text.Trim()

        If String.IsNullOrEmpty(m_FolderImport) Then Exit Sub

        ' Strips one trailing backslash unless it belongs to a drive root, e.g. "D:\data\" becomes
        ' "D:\data" while "D:\" stays as it is. This keeps the later case-insensitive path
        ' comparisons consistent.
        If m_FolderImport.Substring(m_FolderImport.Length - 1, 1) = "\" AndAlso Not m_FolderImport.EndsWith(":\") Then
            m_FolderImport = m_FolderImport.Substring(0, m_FolderImport.Length - 1)
        End If

        ' Collects, recursively, the driver and vehicle patterns for the XOF, M1 and V1 formats in
        ' that order. A file matched by more than one pattern appears only once.
        Dim _collectedFiles As New fileCollection
        _collectedFiles.add(Ixtavex.Common.IO.Directory.GetFiles(m_FolderImport, m_Config.SearchPattern_DriverFile(DigitalTacho.FileTGD.IFileInfo.eFormats.XOF), System.IO.SearchOption.AllDirectories))
        _collectedFiles.add(Ixtavex.Common.IO.Directory.GetFiles(m_FolderImport, m_Config.SearchPattern_VehicleFile(DigitalTacho.FileTGD.IFileInfo.eFormats.XOF), System.IO.SearchOption.AllDirectories))
        _collectedFiles.add(Ixtavex.Common.IO.Directory.GetFiles(m_FolderImport, m_Config.SearchPattern_DriverFile(DigitalTacho.FileTGD.IFileInfo.eFormats.M1), System.IO.SearchOption.AllDirectories))
        _collectedFiles.add(Ixtavex.Common.IO.Directory.GetFiles(m_FolderImport, m_Config.SearchPattern_VehicleFile(DigitalTacho.FileTGD.IFileInfo.eFormats.M1), System.IO.SearchOption.AllDirectories))
        _collectedFiles.add(Ixtavex.Common.IO.Directory.GetFiles(m_FolderImport, m_Config.SearchPattern_DriverFile(DigitalTacho.FileTGD.IFileInfo.eFormats.V1), System.IO.SearchOption.AllDirectories))
        _collectedFiles.add(Ixtavex.Common.IO.Directory.GetFiles(m_FolderImport, m_Config.SearchPattern_VehicleFile(DigitalTacho.FileTGD.IFileInfo.eFormats.V1), System.IO.SearchOption.AllDirectories))
        ' Replaces the whole list, so earlier check states are lost.
        _collectedFiles.fill(ckLlistaFitxers, _isChecked)
        DisplayNumberOfCheckedItems()
    End Sub

    ''' <summary>
    ''' Works on the checked items, counts the successful imports, saves the folder as the last
    ''' import path, reports the count and rescans the folder.
    ''' </summary>
    Private Sub btnImport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImport.Click
        'Desde aquí hay que ver si la carpeta de importación
        'es la misma que se ha de utilizar como Carpeta de Descarga
        'si fuese así hay que dejar de mover los ficheros de esta carpeta
        'que se han copiado a la carpeta temporal.
        Dim sPathTMP As String = m_Config.PathProfessional
        Dim sMsg As String
        Dim sCountDownload As Integer = 0

        ' When the import folder is the professional path itself (ignoring case and surrounding
        ' spaces), the temporary path is cleared, so ImportFile makes no extra copy of files that
        ' already sit in that folder.
        If sPathTMP.Trim.ToLower = m_FolderImport.Trim.ToLower Then
            sPathTMP = String.Empty
        End If

        'Hay que enviar por Ftp
        SendFilesByFTP()
        Dim sFileName As String
        ' FTP queuing has already gone through these same checked paths, before any of the files
        ' are moved by ImportFile.
        For Each sFileName In ckLlistaFitxers.CheckedItems
            Dim sAux As String = sFileName

            If sFileName <> sAux Then
                If System.IO.File.Exists(sAux) = False Then
                    If System.IO.File.Exists(sFileName) Then
                        System.IO.File.Move(sFileName, sAux)
                    End If
                End If
                sFileName = sAux
            End If

            ' The mail register receives the original path, before ImportFile moves the file away.
            SendFileByEmail(sFileName)
            ' Only files for which ImportFile returns True are counted; every failure has already
            ' shown its own message box.
            If ImportFile(sFileName, sPathTMP) Then
                sCountDownload += 1
            End If
        Next

        'Almacenar la nueva ruta
        If m_FolderImport.Length > 0 AndAlso m_FolderImport.Trim.ToLower <> m_Config.PathLastImport.Trim.ToLower Then
            ' Only the last import path changes; the three other paths are passed back unchanged
            ' before the configuration is saved to file.
            m_Config.fSet_Paths(m_Config.PathXOF, m_Config.PathVEH, m_Config.PathProfessional, m_FolderImport)
            m_Config.DoSaveFile()
        End If

        'Mostrar los ficheros que se han copiado
        sMsg = m_Config.GetIDI("Se han importado correctamente {0} fichero(s)", "S'han importat correctament {0} fitxer(s)")
        ' A run in which every file failed still shows this message, with a count of 0.
        MsgBox(String.Format(sMsg, sCountDownload), MsgBoxStyle.Information)
        ' Rescanned with the items unchecked, so files left in the folder (the ones that failed or
        ' were not selected) are not reselected by default.
        DisplayFilesInFolder(False)
    End Sub
#End Region

#Region "Enviar ficheros por FTP opcionalmente"
    Private Sub SendFilesByFTP()
        ' Does nothing unless FTP is enabled and both host name and user name are set.
        If m_Config.FTPActive AndAlso Not m_Config.FTPHostName = String.Empty AndAlso Not m_Config.FTPUserName = String.Empty Then
            Dim ftp As New FTPServer(m_Config.FTPHostName, m_Config.FTPUserName, m_Config.FTPPassword)
            Dim sFileToSend As String
            For Each sFileToSend In ckLlistaFitxers.CheckedItems
                Dim bResult As Boolean
                Dim sMsg As String
                ' Each checked file is saved for later sending. A failure only warns about that
                ' file; the others are still queued.
                bResult = ftp.SaveFTPTemp(sFileToSend)
                If bResult = False Then
                    sMsg = m_Config.GetIDI("Error durante la preparación del envio FTP del fichero: {0}. Este fichero no se podrá enviar.", "Error durant la preparació de l'enviament FTP del fitxer: {0}. Aquest fitxer no es podrà enviar")
                    MsgBox(String.Format(sMsg, sFileToSend))
                End If
            Next
            ' The worker is started only if it is not already running.
            If Not bgrWorker.IsBusy Then
                bgrWorker.RunWorkerAsync()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Runs on a worker thread and builds its own FTPServer from the current settings, then sends
    ''' whatever is pending in the temporary FTP folder.
    ''' </summary>
    Private Sub bgrWorker_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles bgrWorker.DoWork
        Dim ftp As New FTPServer(m_Config.FTPHostName, m_Config.FTPUserName, m_Config.FTPPassword)
        ftp.SendPendingFiles(Config.GetTemporalFolderFTP)
    End Sub
#End Region

#Region "Enviar ficheros por E-Mail opcionalmente"
    Private Sub SendFileByEmail(ByVal myFile As String)
        Try
            ' Only a fixed recipient account with a non-empty MailTO leads to a register entry. CC
            ' addresses are appended after a semicolon, e.g. "a@x;b@y".
            If (m_Config.MailTypeTO = eMailAccountType.Fixe) Then
                If m_Config.MailTO <> String.Empty Then
                    Dim _searchFor As String = m_Config.MailTO
                    If m_Config.MailCC <> String.Empty Then
                        _searchFor &= ";" & m_Config.MailCC
                    End If

                    ' With the immediate option on, the sending form opens modally for each
                    ' imported file, right after its register entry is created. Any exception here
                    ' is swallowed so that mail problems never stop the import.
                    Utilities.CreateMailRegister(_searchFor, myFile, False)
                    If m_Config.MailInmediate Then
                        Using _mailSend As New FrmSendMailPdts
                            _mailSend.Share_Automatic = True
                            _mailSend.ShowDialog()
                        End Using
                    End If
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub
#End Region

#Region "Importar ficheros y visualizar resultado"
    ''' <summary>
    ''' Importar un fichero
    ''' </summary>
    ''' <param name="_pathFileName">Nombre y ruta del fichero</param>
    ''' <returns>Indica si pudo importar el fichero</returns>
    ''' <remarks></remarks>
    Private Function ImportFile(ByVal _pathFileName As String, ByVal _sPathTMP As String) As Boolean
        ' Validates the name, loads the file, works out its destination from the content,
        ' optionally copies it to the temporary path and finally moves it. Returns False after
        ' showing a message at the first step that fails.
        Dim fileName As String = _pathFileName
        Dim searchPattern As String = String.Empty

        ' The name is checked before the file is opened, so files that are not recognised are
        ' rejected without being read.
        If Not FileTGD.Factory.IsValidFileName(System.IO.Path.GetFileName(fileName), searchPattern) Then
            Dim sMsg As String = m_Config.GetIDI("ERROR:", "ERROR:") & " "
            sMsg &= m_Config.GetIDI("La fecha es incorrecta o el formato de fichero no est reconocido: '{0}'", "La data s incorrecta o el format de fitxer no est reconegut: '{0}'")
            MsgBox(String.Format(sMsg, fileName))
            Return False
        End If

        'Carrega i guarda el fichero per al seu procressament
        Dim xoFile As FileTGD.IFileInfo = Nothing
        Try
            ' A file that cannot be parsed is reported with the exception message and is not
            ' moved.
            xoFile = FileTGD.Factory.CreateNewInstance(fileName)
        Catch ex As Exception
            Dim sMsg As String = m_Config.GetIDI("ERROR:", "ERROR:") & " "
            sMsg &= ex.Message
            MsgBox(String.Format(sMsg, fileName))
            Return False
        End Try

        Dim sDestination As String
        'filtrar por las fechas a partir del 2006
        If xoFile.CreationDate.Year > 2005 Then
            ' Only files created after 2005 get a destination. Driver-card files are placed by
            ' creation date and card number, vehicle-unit files by the header date and the
            ' registration; any other type ends up with an empty destination.
            Select Case xoFile.EquipmentType
                Case FileTGD.Dictionary.eEquipmentType.XOF_DC
                    sDestination = m_Config.GetDestinationPathXOF(xoFile.ContentDC.CreationDate, xoFile.ContentDC.Identification.FullCardNumber.CardNumber.Number14)
                    ' Si se ha habilitado la opción de transferencia de ficheros
                    ' se almacenan los Identificadores de tarjeta para su posterior tratamiento.
                    If m_Config.CommunicateTransferToIxtavex Then
                        ' Each field is read inside its own Try so that one missing part of the
                        ' card content leaves only that field empty instead of stopping the
                        ' import.
                        Dim countryCode As String = String.Empty
                        Dim cardNumber As String = String.Empty
                        Dim fileName2 As String = String.Empty
                        Dim holderSurname As String = String.Empty
                        Try
                            countryCode = xoFile.ContentDC.DrivingLicenseInfo.IssuingAuthorityNation.Code2
                        Catch error_variable As Exception
                        End Try
                        Try
                            cardNumber = xoFile.ContentDC.Identification.FullCardNumber.CardNumber.Number14
                        Catch error_variable As Exception
                        End Try
                        Try
                            holderSurname = xoFile.ContentDC.Identification.Holder.LargeName
                        Catch error_variable As Exception
                        End Try
                        ' Uses the file name in its original format when available, and otherwise
                        ' the plain file name of the path being imported.
                        Try
                            fileName2 = xoFile.FileNameOfOriginalFormat
                        Catch error_variable As Exception
                            fileName2 = System.IO.Path.GetFileName(fileName)
                        End Try
                        ' The entry is added and sent before the file is moved, so it is recorded
                        ' even if the later copy or move fails.
                        m_Config.TransferCards.Add(countryCode, cardNumber, holderSurname, fileName2)
                        Utilities.TransferCardsToCentral()
                    End If
                Case FileTGD.Dictionary.eEquipmentType.VEHICLE_VU
                    sDestination = m_Config.GetDestinationPathVEH(xoFile.ContentVU.vuResumHeader.CurrentDateTime, xoFile.ContentVU.vuResumHeader.VehicleRegistration.Matricula)
                    ' Si se ha habilitado la opción de transferencia de ficheros
                    ' se almacenan los Identificadores de tarjeta para su posterior tratamiento.
                    If m_Config.CommunicateTransferToIxtavex Then
                        ' Same pattern as for cards: the country, plate and VIN are each read
                        ' separately and default to empty.
                        Dim countryCode As String = String.Empty
                        Dim licensePlate As String = String.Empty
                        Dim fileName2 As String = String.Empty
                        Dim vin As String = String.Empty
                        Try
                            countryCode = xoFile.ContentVU.vuResumHeader.VehicleRegistration.Nation.Code2
                        Catch error_variable As Exception
                        End Try
                        Try
                            licensePlate = xoFile.ContentVU.vuResumHeader.VehicleRegistration.Matricula
                        Catch error_variable As Exception
                        End Try
                        Try
                            vin = xoFile.ContentVU.vuResumHeader.VehicleIdentificationNumber
                        Catch error_variable As Exception
                        End Try
                        Try
                            fileName2 = xoFile.FileNameOfOriginalFormat
                        Catch error_variable As Exception
                            fileName2 = System.IO.Path.GetFileName(fileName)
                        End Try
                        ' The plate and VIN take the second and third positions of the same Add
                        ' call used for cards.
                        m_Config.TransferCards.Add(countryCode, licensePlate, vin, fileName2)
                        Utilities.TransferCardsToCentral()
                    End If
                ' Unknown and any other types give an empty destination, which the check below
                ' reports as an unrecognised format.
                Case FileTGD.Dictionary.eEquipmentType.Unknown
                    sDestination = String.Empty
                Case Else
                    sDestination = String.Empty
            End Select
        Else
            sDestination = String.Empty
        End If

        ' An empty destination covers old dates, unknown types and unrecognised formats, all with
        ' the same message.
        If sDestination.Length = 0 Then
            Dim sMsg As String = m_Config.GetIDI("ERROR:", "ERROR:") & " "
            sMsg &= m_Config.GetIDI("La fecha es incorrecta o el formato de fichero no est reconocido: '{0}'", "La data s incorrecta o el format de fitxer no est reconegut: '{0}'")
            MsgBox(String.Format(sMsg, fileName))
            Return False
        ElseIf Not Ixtavex.Common.IO.Directory.Exists(sDestination, True) Then
            Dim sMsg As String = m_Config.GetIDI("ERROR:", "ERROR:") & " "
            sMsg &= m_Config.GetIDI("Carpeta de destino incorrecta: '{0}'", "Carpeta de descrrega incorrecta: '{0}'")
            MsgBox(String.Format(sMsg, sDestination))
            Return False
        End If

        Dim sFileNameTmp As String = String.Empty
        ' The destination keeps the source file name, so a file with the same name in another
        ' subfolder goes to the same target.
        Dim sFileNameDest As String = sDestination & "\" & System.IO.Path.GetFileName(_pathFileName)

        'Si se debe mover el fichero a la carpeta compartida, primero se intenta hacerlo.
        'Si se ha podido mover, se realiza la copia a la carpeta temporal
        If _sPathTMP <> String.Empty Then
            ' The copy to the temporary path is done before the move, and overwrites an existing
            ' file. If it fails, the file is left where it was.
            sFileNameTmp = _sPathTMP & "\" & System.IO.Path.GetFileName(_pathFileName)
            If System.IO.File.Exists(fileName) Then
                If Not Ixtavex.Common.IO.File.Copy(fileName, sFileNameTmp, True) Then
                    Dim sMsg As String = m_Config.GetIDI("ERROR:", "ERROR:") & " "
                    sMsg &= m_Config.GetIDI("No se pudo copiar el fichero '{0}' en la carpeta temporal", "No s'ha pogut copiar el fitxer '{0}' a la carpeta temporal")
                    MsgBox(String.Format(sMsg, fileName))
                    Return False
                End If
            End If
        End If

        'Hay veces que el equipo no devuelve la raíz del fichero. Y esto se interpreta erroneamente como un
        'fichero con error. El caso más usual es el de los tacógrafos digitales de los autobuses.
        'Para evitar este error se debe pregutar si las rutas son iguales. Si bueno, hay dos casos:
        'Caso 1) El usuario ha importado del equipo; al no estar a la raíz, el sistema asume que la carpeta de
        'origen es la del disco duro y no la del tacógrafo.
        'Caso 2) El usuario ha importado de la misma carpeta
        'En ambos casos le decimos que no se puede mover el fichero porque las rutas son iguales
        'En cuanto al Caso 1, con seguridad el usuario lo deseaba, pues si desea importar del equipo tendrúa que utilizar la tecla
        'que indica que hay que importar del equipo. En la parte visual de la aplicación.
        If sFileNameDest <> String.Empty Then
            ' The comparison is exact and case-sensitive. When source and target are the same path
            ' the import counts as failed and the file stays put.
            If fileName = sFileNameDest Then
                Dim sMsg As String = m_Config.GetIDI("ERROR:", "ERROR:") & " "
                sMsg &= m_Config.GetIDI("No se pudo mover el fichero '{0}'. Las carpetas de orgen y destino son las mismas.", "No s'ha pogut moure el fitxer '{0}'. Les carpetes d'orgen i dest son les mateixes.")
                MsgBox(String.Format(sMsg, fileName))
                Return False
            ElseIf System.IO.File.Exists(fileName) Then
                ' If the move fails, the temporary copy made above is deleted so that it does not
                ' stay behind for a file that was not imported.
                If Not Ixtavex.Common.IO.File.Move(fileName, sFileNameDest, True) Then
                    If sFileNameTmp <> String.Empty Then
                        Ixtavex.Common.IO.File.Delete(sFileNameTmp)
                    End If
                    Dim sMsg As String = m_Config.GetIDI("ERROR:", "ERROR:") & " "
                    sMsg &= m_Config.GetIDI("No se pudo mover el fichero '{0}'", "No s'ha pogut moure el fitxer '{0}'")
                    MsgBox(String.Format(sMsg, fileName))
                    Return False
                End If
            End If
        End If
        ' Also reached when the source file no longer exists at this point; in that case nothing
        ' is copied or moved.
        Return True
    End Function
#End Region

#Region "Seleccionar/deseleccionar todos"
    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click
        ' If anything is checked, everything is unchecked; only an empty selection checks all
        ' items. For example, with 3 of 5 checked, all 5 become unchecked.
        Dim _newState As Boolean = ckLlistaFitxers.CheckedItems.Count = 0
        For i As Integer = 0 To ckLlistaFitxers.Items.Count - 1
            ckLlistaFitxers.SetItemChecked(i, _newState)
        Next
        DisplayNumberOfCheckedItems()
    End Sub

    Private Sub DisplayNumberOfCheckedItems()
        grpImportFiles.Text = m_Config.GetIDI("Ficheros seleccionados", "Fitxers selecionats") & ": " & ckLlistaFitxers.CheckedItems.Count
    End Sub

    Private Sub ckLlistaFitxers_ItemCheck(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckLlistaFitxers.ItemCheck
        ' ItemCheck is raised before the check state changes, so the count is posted to run
        ' afterwards, once CheckedItems includes the change.
        Me.BeginInvoke(New MethodInvoker(AddressOf DisplayNumberOfCheckedItems))
    End Sub
#End Region

    Private Sub linkHelp_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles linkHelp.LinkClicked
        ' Opens a modal, fixed-size help window with the file-format description.
        Dim _frm As New frmHelp
        _frm.HtmlContent = FileTGD.Tools.HtmlFileFormatDescription()
        _frm.Size = New System.Drawing.Size(600, 550)
        _frm.ShowDialog()
    End Sub

#Region "inner classes"
    ''' <summary>
    ''' An ordered list of paths without duplicates, filled by DisplayFilesInFolder and then copied
    ''' into the checked list box.
    ''' </summary>
    Private Class fileCollection
        Private m_items As New List(Of String)

        Public Sub add(ByVal _pathFileName As String)
            ' -------------------------------------------------------------------------------------------------
            ' Añadir a la lista obviando los elementos repetidos.
            ' -------------------------------------------------------------------------------------------------
            If String.IsNullOrEmpty(_pathFileName) = True Then Exit Sub

            ' The duplicate test is an exact, case-sensitive match on the full path, and it is a
            ' linear search for each added path.
            If m_items.Contains(_pathFileName) = False Then
                m_items.Add(_pathFileName)
            End If

        End Sub
        ''' <summary>
        ''' A Nothing array is ignored, and empty entries are skipped by the single-path overload.
        ''' </summary>
        Public Sub add(ByVal _pathFileNames() As String)
            ' -------------------------------------------------------------------------------------------------
            ' Añadir a la lista obviando los elementos repetidos.
            ' -------------------------------------------------------------------------------------------------
            If _pathFileNames Is Nothing = True Then Exit Sub

            For Each _pathFileName As String In _pathFileNames
                add(_pathFileName)
            Next
        End Sub
        ''' <summary>
        ''' Clears the control and adds the paths in insertion order, all checked or all unchecked
        ''' according to _isChecked.
        ''' </summary>
        Public Sub fill(ByRef _ctrl As CheckedListBox, ByVal _isChecked As Boolean)
            _ctrl.Items.Clear()
            For Each _itm As String In m_items
                _ctrl.Items.Add(_itm, _isChecked)
            Next
        End Sub
    End Class
#End Region

End Class
