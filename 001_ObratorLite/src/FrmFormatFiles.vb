' Lists the files under a chosen folder, lets the user check some, and copies each checked file
' into an output folder under a name in the selected tachograph format (Spain, France or rest of
' Europe). The list can be narrowed to the driver-file and vehicle-file search patterns that
' Config gives for the three formats. Files whose names Factory does not accept are first copied
' to the temp folder under a placeholder name built by Builder, so that Factory can read them and
' give their proper name. The output folder follows the input folder unless the user turns on the
' separate output choice. The FTP routine stages the checked files and then starts bgrWorker,
' which sends whatever is pending from the FTP temp folder.
Imports DigitalTacho.FileTGD
Imports System.IO

Public Class FrmFormatFiles

    ''' <summary>
    ''' Keeps a list of full file paths with no repeats, which several directory searches can feed
    ''' before it is shown.
    ''' </summary>
    Private Class fileCollection

        Private m_items As List(Of String)

        Public Sub New()
            m_items = New List(Of String)
        End Sub

        ''' <summary>
        ''' Ignores null or empty paths and skips a path already held; the match is exact and
        ''' case-sensitive, so the same file can appear twice if its spelling differs in case.
        ''' </summary>
        Public Sub add(ByVal _pathFileName As String)
            If String.IsNullOrEmpty(_pathFileName) Then Return
            If m_items.Contains(_pathFileName) Then
            Else
                m_items.Add(_pathFileName)
            End If
        End Sub
        ''' <summary>
        ''' A null array is ignored; each element goes through the single-path add, so empty entries
        ''' and repeats are dropped there.
        ''' </summary>
        Public Sub add(ByVal _pathFileNames() As String)
            If _pathFileNames Is Nothing Then Return
            Dim _file As String
            For Each _file In _pathFileNames
                add(_file)
            Next
        End Sub

        ''' <summary>
        ''' Clears the control first, then sorts the stored list in place, so every file shows in
        ''' path order and with the same check state.
        ''' </summary>
        Public Sub fill(ByRef _ctrl As CheckedListBox, ByVal _isChecked As Boolean)

            _ctrl.Items.Clear()
            m_items.Sort()

            Dim _file As String
            For Each _file In m_items
                _ctrl.Items.Add(_file, _isChecked)
            Next

        End Sub

    End Class

    ''' <summary>
    ''' Holds the three target formats in a combo box and reads the chosen one back.
    ''' </summary>
    Private Class formatCollection

        Sub New()
        End Sub

        Public Sub Fill(ByRef _ctrl As ComboBox)

            _ctrl.Items.Clear()

            ' The items are the enum values themselves, which is what lets GetSelectedFormat cast
            ' SelectedItem straight back to the enum.
            _ctrl.Items.Add(IFileInfo.eFormats.Tachograph_Spain)
            _ctrl.Items.Add(IFileInfo.eFormats.Tachograph_France)
            _ctrl.Items.Add(IFileInfo.eFormats.Tachograph_RestEurope)

            ' Index 0 makes Spain the default, so a format is selected before the first
            ' conversion.
            _ctrl.SelectedIndex = 0

        End Sub

        Public Function GetSelectedFormat(ByVal _ctrl As ComboBox) As IFileInfo.eFormats
            Return CType(_ctrl.SelectedItem, IFileInfo.eFormats)
        End Function

    End Class

    ''' <summary>
    ''' Shared settings object; every label text, search pattern, mail and FTP setting on this form
    ''' is read from it.
    ''' </summary>
    Dim m_Config As Config = Config.GetInstance()
    Dim m_FolderToFormat As String = String.Empty
    Dim m_formatCollection As New formatCollection
    Friend WithEvents bgrWorker As New System.ComponentModel.BackgroundWorker

    ''' <summary>
    ''' pDefineScreen empties txtOrigin, so on first load DisplayFilesInFolder returns at once and
    ''' the list stays empty until a folder is chosen.
    ''' </summary>
    Private Sub FrmImportFiles_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        pDefineScreen()
        DisplayFilesInFolder(False)
    End Sub

    Private Sub pDefineScreen()

        ' Each GetIDI call receives a Spanish text and a Catalan text for the same label.
        Me.Text = m_Config.GetIDI("Cambio del formato del nombre de los ficheros", "Canvi del format del nom dels fitxers")
        lblInfo.Text = m_Config.GetIDI("Este proceso no altera el contenido del fichero, " & _
                                       "únicamente cambia el nombre del fichero según el formato deseado.", _
                                       "Aquest procés no altera el contingut del fitxer, " & _
                                       "únicament canvia el nom del fitxer a un determinat format.")
        linkHelp.Text = m_Config.GetIDI("Ayuda", "Ajuda")
        grpFormatFolder.Text = m_Config.GetIDI("Carpeta de los ficheros", "Carpeta dels fitxers")
        grpFormatFiles.Text = m_Config.GetIDI("Selección de los ficheros a renombrar", "Selecció dels fitxers a renombrar")
        chkVerTodosLosFicheros.Text = m_Config.GetIDI("Ver sólo los ficheros del tacógrafo", "Veure només fitxers del tacògraf")
        chkChangeOutFolder.Text = m_Config.GetIDI("Quiero cambiar la ubicación donde se generarán los ficheros con el nuevo formato", "Vull canviar la ubicació on es generaran els fitxers amb el nou format")

        btnBrowseInput.Text = m_Config.GetIDI("Examinar", "Examinar")
        btnBrowseOutput.Text = m_Config.GetIDI("Examinar", "Examinar")
        btnChangeFormat.Text = m_Config.GetIDI("Importar", "Importa")
        btnSelect.Text = m_Config.GetIDI("Seleccionar/deseleccionar", "Sel·lecciona/desel·lecciona")
        btnChangeFormat.Text = m_Config.GetIDI("Cambiar el formato", "Canviar el format")
        lblOrigin.Text = m_Config.GetIDI("Indique la carpeta donde residen los ficheros de datos", "Indica la carpeta on estan desats els fitxers de dades") & ":"

        txtOrigin.Text = String.Empty

        m_formatCollection.Fill(cbFormats)

    End Sub

    ''' <summary>
    ''' Opens the folder dialog at the current folder and returns the pick in lower case; on Cancel
    ''' it returns the folder passed in, so the text box keeps its value.
    ''' </summary>
    Private Function pSelectBrowse(ByVal sTitol As String, ByVal sOriginalFolder As String) As String

        FolderBrowserFile.Description = sTitol
        FolderBrowserFile.SelectedPath = sOriginalFolder
        Dim sTempFolder As String = sOriginalFolder

        If FolderBrowserFile.ShowDialog() = Windows.Forms.DialogResult.OK Then
            If FolderBrowserFile.SelectedPath IsNot String.Empty Then
                sTempFolder = FolderBrowserFile.SelectedPath.ToLower
            End If
        End If

        Return sTempFolder

    End Function

    ''' <summary>
    ''' Errors are swallowed so a temp file that cannot be removed never stops the conversion loop.
    ''' </summary>
    Private Sub DeleteTempCopy(ByVal _path As String)
        Try
            If File.Exists(_path) Then File.Delete(_path)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub btnBrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrowseInput.Click
        txtOrigin.Text = pSelectBrowse(lblOrigin.Text, txtOrigin.Text)
        DisplayFilesInFolder(False)
    End Sub

    ''' <summary>
    ''' Rebuilds the file list from txtOrigin, checking or unchecking every item as asked, and
    ''' refreshes the count in the group header.
    ''' </summary>
    Private Sub DisplayFilesInFolder(ByVal _isChecked As Boolean)

        m_FolderToFormat = txtOrigin.Text.Trim
        If String.IsNullOrEmpty(m_FolderToFormat) Then Exit Sub

        ' Drops one trailing backslash except after a drive, e.g. "C:\data\" becomes "C:\data"
        ' while "C:\" is kept.
        If m_FolderToFormat.Substring(m_FolderToFormat.Length - 1, 1) = "\" AndAlso Not m_FolderToFormat.EndsWith(":\") Then
            m_FolderToFormat = m_FolderToFormat.Substring(0, m_FolderToFormat.Length - 1)
        End If

        Dim myFileList As New fileCollection()

        ' When the box is unchecked every file in every subfolder is listed; when it is checked
        ' only the six pattern searches below are run, two per format, and files found by more
        ' than one search are merged by fileCollection.
        If chkVerTodosLosFicheros.Checked = False Then

            myFileList.add(Ixtavex.Common.IO.Directory.GetFiles(m_FolderToFormat, "*", SearchOption.AllDirectories))

        Else

            '' ficheros de impresión
            myFileList.add(Ixtavex.Common.IO.Directory.GetFiles(m_FolderToFormat, _
                                             m_Config.SearchPattern_DriverFile(IFileInfo.eFormats.Tachograph_Spain), _
                                             SearchOption.AllDirectories))

            '' fichero de vehículo
            myFileList.add(Ixtavex.Common.IO.Directory.GetFiles(m_FolderToFormat, _
                                             m_Config.SearchPattern_VehicleFile(IFileInfo.eFormats.Tachograph_Spain), _
                                             SearchOption.AllDirectories))


            '' France
            '' ficheros de impresión
            myFileList.add(Ixtavex.Common.IO.Directory.GetFiles(m_FolderToFormat, _
                                             m_Config.SearchPattern_DriverFile(IFileInfo.eFormats.Tachograph_France), _
                                             SearchOption.AllDirectories))

            '' fichero de vehículo
            myFileList.add(Ixtavex.Common.IO.Directory.GetFiles(m_FolderToFormat, _
                                             m_Config.SearchPattern_VehicleFile(IFileInfo.eFormats.Tachograph_France), _
                                             SearchOption.AllDirectories))

            '' Rest of Europe
            '' ficheros de impresión
            myFileList.add(Ixtavex.Common.IO.Directory.GetFiles(m_FolderToFormat, _
                                             m_Config.SearchPattern_DriverFile(IFileInfo.eFormats.Tachograph_RestEurope), _
                                             SearchOption.AllDirectories))

            '' fichero de vehículo
            myFileList.add(Ixtavex.Common.IO.Directory.GetFiles(m_FolderToFormat, _
                                             m_Config.SearchPattern_VehicleFile(IFileInfo.eFormats.Tachograph_RestEurope), _
                                             SearchOption.AllDirectories))

        End If

        ' Every rebuild unchecks the whole list in practice, since each caller passes False.
        myFileList.fill(ckLlistaFitxers, _isChecked)
        DisplayNumberOfCheckedItems()

    End Sub

    ''' <summary>
    ''' For each checked file, works out the name in the chosen format and copies the file to the
    ''' output folder under it; the source file is left where it is.
    ''' </summary>
    Private Sub btnChangeFormat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChangeFormat.Click

        ' With the separate output option off, the output goes next to the originals.
        If chkChangeOutFolder.Checked = False Then
            iOutPath.Text = txtOrigin.Text
        End If

        If IO.Directory.Exists(iOutPath.Text) = False Then
            MsgBox(m_Config.GetIDI("No se ha definido una ruta donde dejar los ficheros con el nuevo formato", "No s'ha definit una ruta on deixar els fitxers amb el nou format"))
            Exit Sub
        End If

        Dim _newFormat As IFileInfo.eFormats = m_formatCollection.GetSelectedFormat(cbFormats)

        Dim sName As String
        Dim sMessage As String
        Dim sFileTemp As String
        Dim sFileName As String = String.Empty
        Dim iNumOfChangedfiles As Integer = 0
        Dim sFileOut As String

        For Each sFileTemp In ckLlistaFitxers.CheckedItems

            sName = String.Empty

            Try

                ' A name Factory does not recognise gets two attempts below, first as a driver
                ' file and then as a vehicle file; either attempt ends with Continue For, so such
                ' a file never reaches the name conversion further down.
                If Factory.IsValidFileName(IO.Path.GetFileName(sFileTemp), sFileName) = False Then
                    '' Intento de renombrar los ficheros procedentes de aplicaciones externas (no Easytacho) no funciona
                    '' si contienen datos de Francia o de Spania (si faltan datos necesarios en el nombre)

                    Dim sNameGot As String
                    ' A copy of the file is made in the temp folder under a placeholder name,
                    ' which gives Factory a name it accepts and lets it read the content.
                    Dim sTempPath As String = Path.GetTempPath()

                    '' crear un fichero de impresión dummy
                    sNameGot = Builder.CreateDC(_newFormat, "X", "FILECARDXXXXXX", "0", "0", "X", "X", _
                                            File.GetLastWriteTime(sFileTemp))
                    '' le ponemos de nombre temp
                    sFileOut = Path.Combine(sTempPath, sNameGot)
                    '' si existe lo borramos
                    If File.Exists(sFileOut) Then File.Delete(sFileOut)
                    '' lo copiamos
                    File.Copy(sFileTemp, sFileOut)
                    ' Kept apart from sFileOut because sFileOut is reused for the output path
                    ' before Finally deletes the temp copy.
                    Dim sTempCopy As String = sFileOut
                    '' lo creamos
                    Dim oFileTGD As IFileInfo

                    Try

                        oFileTGD = Factory.CreateNewInstance(sFileOut)
                        '' si podemos, le obtenemos el nombre adecuado
                        sFileOut = Path.Combine(iOutPath.Text, oFileTGD.FileNameOfOriginalFormat)
                        ' An existing target is skipped rather than overwritten, and is not
                        ' counted.
                        If File.Exists(sFileOut) Then
                            Continue For
                        End If
                        File.Copy(sFileTemp, sFileOut)
                        iNumOfChangedfiles += 1
                        ' Continue For inside the Try still runs Finally, so the temp copy is
                        ' removed on success and on skip alike.
                        Continue For

                    Catch ex As Exception

                    Finally
                        ' A failure in the driver-file attempt is swallowed here and control falls
                        ' through to the vehicle-file attempt.
                        DeleteTempCopy(sTempCopy)
                    End Try

                    '' crear un fichero de vehículo dummy
                    sNameGot = Builder.CreateVU(_newFormat, "C", "VRN", "VIN", File.GetCreationTime(sFileTemp))
                    '' le ponemos de nombre temp
                    sFileOut = Path.Combine(sTempPath, sNameGot)
                    '' si existe lo borramos
                    If File.Exists(sFileOut) Then File.Delete(sFileOut)
                    '' lo copiamos
                    File.Copy(sFileTemp, sFileOut)
                    sTempCopy = sFileOut
                    '' lo creamos
                    Dim oFileTGD_vu As IFileInfo

                    Try

                        oFileTGD_vu = Factory.CreateNewInstance(sFileOut)
                        '' si podemos, le obtenemos el nombre adecuado
                        sFileOut = Path.Combine(iOutPath.Text, oFileTGD_vu.FileNameOfOriginalFormat)
                        If File.Exists(sFileOut) Then
                            Continue For
                        End If
                        File.Copy(sFileTemp, sFileOut)
                        iNumOfChangedfiles += 1
                        Continue For

                    Catch ex As Exception

                        ' When the vehicle attempt also fails the file is given up and left out of
                        ' the count.
                        Continue For

                    Finally
                        DeleteTempCopy(sTempCopy)
                    End Try

                End If

                ' Reached only by names Factory accepted; an error here is caught by the outer Try
                ' and the file is skipped.
                Dim fileTacho As IFileInfo = Factory.CreateNewInstance(sFileTemp)

                '' lo cambiamos
                Try

                    ' convert to new format
                    Select Case _newFormat

                        Case IFileInfo.eFormats.Tachograph_France
                            sName = fileTacho.FileNameOfFranceFormat()

                        Case IFileInfo.eFormats.Tachograph_RestEurope
                            sName = fileTacho.FileNameOfRestOfEuropeFormat()

                        Case IFileInfo.eFormats.Tachograph_Spain
                            sName = fileTacho.FileNameOfSpainFormat()

                    End Select

                Catch ex As Exception
                    Continue For
                End Try

                ' The copy is made only when the new name's extension differs from the source's
                ' extension in lower case; e.g. a new name ending ".ddd" for a source ending
                ' ".DDD" is not copied.
                If String.IsNullOrEmpty(sName) = False AndAlso _
                    Path.GetExtension(sName) <> Path.GetExtension(sFileTemp).ToLower Then

                    Try
                        sFileOut = Path.Combine(iOutPath.Text, sName)
                        ' File.Copy does not overwrite, so an existing target throws, is swallowed
                        ' and is not counted.
                        IO.File.Copy(sFileTemp, sFileOut)
                        iNumOfChangedfiles += 1
                    Catch ex As Exception
                    End Try
                End If

            Catch ex As Exception
            End Try

        Next

        ' The count covers only copies that succeeded, from either the unknown-name or the
        ' known-name path.
        sMessage = m_Config.GetIDI("Se ha cambiado el formato correctamente de {0} fichero(s)", "S'ha canviat correctament el format de {0} fitxer(s)")
        MsgBox(String.Format(sMessage, iNumOfChangedfiles), MsgBoxStyle.Information)

        ' Reloads the folder so copies written into the scanned folder show up, with everything
        ' unchecked.
        DisplayFilesInFolder(False)


    End Sub

    ''' <summary>
    ''' Does nothing unless FTP is active and both host and user are set.
    ''' </summary>
    Private Sub SendFilesByFTP()

        If m_Config.FTPActive = False OrElse _
            m_Config.FTPHostName = String.Empty OrElse _
            m_Config.FTPUserName = String.Empty Then Exit Sub

        Dim oFTP As New FTPServer(m_Config.FTPHostName, m_Config.FTPUserName, m_Config.FTPPassword)
        Dim sFile As String, sMessage As String

        Dim sFilename As String
        For Each sFilename In ckLlistaFitxers.CheckedItems

            sFile = sFilename

            ' A file that cannot be staged is reported and skipped; the rest are still staged.
            If Not oFTP.SaveFTPTemp(sFile) Then
                sMessage = m_Config.GetIDI("Error durante la preparación del envio FTP del fichero: {0}. Este fichero no se podrá enviar.", "Error durant la preparació de l'enviament FTP del fitxer: {0}. Aquest fitxer no es podrà enviar")
                MsgBox(String.Format(sMessage, sFile))
            End If

        Next

        ' A worker still busy from an earlier call is left to finish; the files staged now wait in
        ' the folder for the next send.
        If Not bgrWorker.IsBusy Then bgrWorker.RunWorkerAsync()

    End Sub

    ''' <summary>
    ''' Runs on the worker thread with its own FTPServer, sending every file waiting in the FTP temp
    ''' folder, not only those staged by the last call.
    ''' </summary>
    Private Sub bgrWorker_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles bgrWorker.DoWork

        Dim _helper As New FTPServer(m_Config.FTPHostName, m_Config.FTPUserName, m_Config.FTPPassword)
        _helper.SendPendingFiles(Config.GetTemporalFolderFTP)

    End Sub

    ''' <summary>
    ''' Registers the file for mailing only when the recipient type is fixed and a TO address is
    ''' set; any error is ignored.
    ''' </summary>
    Private Sub SendFileByEmail(ByVal myFile As String)

        Try

            If m_Config.MailTypeTO = eMailAccountType.Fixe AndAlso _
                m_Config.MailTO <> String.Empty Then

                Dim sTO As String = m_Config.MailTO
                If m_Config.MailCC <> String.Empty Then
                    ' CC is appended after a semicolon, e.g. TO "A" with CC "B" gives "A;B".
                    sTO &= ";" & m_Config.MailCC
                End If

                Utilities.CreateMailRegister(sTO, myFile, False)

            End If

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Acts as a toggle: with nothing checked it checks every item, otherwise it unchecks every
    ''' item, e.g. 1 of 5 checked leads to all 5 unchecked.
    ''' </summary>
    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click

        Dim toSelect As Boolean = (ckLlistaFitxers.CheckedItems.Count = 0)

        Dim i As Integer
        For i = 0 To ckLlistaFitxers.Items.Count - 1
            ckLlistaFitxers.SetItemChecked(i, toSelect)
        Next

        DisplayNumberOfCheckedItems()

    End Sub

    ''' <summary>
    ''' Shows the checked count in the list's group header, replacing the title set in
    ''' pDefineScreen.
    ''' </summary>
    Private Sub DisplayNumberOfCheckedItems()
        grpFormatFiles.Text = m_Config.GetIDI("Ficheros seleccionados", "Fitxers selecionats") & ": " & ckLlistaFitxers.CheckedItems.Count
    End Sub

    Private Sub ckLlistaFitxers_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ckLlistaFitxers.SelectedValueChanged
        DisplayNumberOfCheckedItems()
    End Sub

    ''' <summary>
    ''' Changing the filter reloads the list and drops every check the user made.
    ''' </summary>
    Private Sub chkVerTodosLosFicheros_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkVerTodosLosFicheros.CheckedChanged
        DisplayFilesInFolder(False)
    End Sub

    Private Sub linkHelp_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles linkHelp.LinkClicked

        Dim _f As New frmHelp
        _f.HtmlContent = Tools.HtmlFileFormatDescription()
        _f.Size = New Size(600, 550)
        _f.ShowDialog()

    End Sub

    ''' <summary>
    ''' Keeps the output path mirroring the input path while the separate output option is off.
    ''' </summary>
    Private Sub txtOrigin_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtOrigin.TextChanged
        If chkChangeOutFolder.Checked = False Then
            iOutPath.Text = txtOrigin.Text
        End If
    End Sub

    ''' <summary>
    ''' Turning the option off resets the output path to the input folder, so an earlier manual pick
    ''' is lost.
    ''' </summary>
    Private Sub chkChangeOutFolder_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkChangeOutFolder.CheckedChanged
        iOutPath.Enabled = chkChangeOutFolder.Checked
        btnBrowseOutput.Enabled = chkChangeOutFolder.Checked
        If chkChangeOutFolder.Checked = False Then
            iOutPath.Text = txtOrigin.Text
        End If
    End Sub

    ''' <summary>
    ''' Uses the option's own caption as the dialog title.
    ''' </summary>
    Private Sub btnExaminarOutput_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrowseOutput.Click
        iOutPath.Text = pSelectBrowse(chkChangeOutFolder.Text, iOutPath.Text)
    End Sub


End Class
