' Builds an in-memory index of tachograph files found under two configured folders and lets the
' user pick one file for reports, export, HTML view or mail. Each file is grouped by equipment
' type (driver card or vehicle) and key (card number or registration) into m_GRP. The left-hand
' tabs list the groups. Choosing one fills the matching right-hand list with that group's files,
' whose item names have the form "group-file". SelectFileName turns that name back into a path in
' m_SelectedFileName. That field, together with isDriverFile, decides which buttons are enabled,
' which menu entries appear and which report handler runs. The constructor sets up the screen,
' scans the folders, fills the lists and then clears the selection, in that order.
Imports DigitalTacho.FileTGD.Factory
Imports DigitalTacho.FileTGD.VU
Imports DigitalTacho.FileTGD.VU.Components
Imports Ixtavex.Common

Partial Public Class frmInforme

#Region " Vars Estructuras de datos "
    ''' <summary>
    ''' One file inside a group: its full path and the date taken from the file's info object when
    ''' it was loaded.
    ''' </summary>
    Private Structure tFileType
        Dim Filename As String
        Dim DateCreate As Date
    End Structure
    ''' <summary>
    ''' One group of files sharing EquipmentType and Key. MaxFiles counts the valid entries in
    ''' vFiles. A new group starts with one spare slot and MaxFiles 0. Each later addition resizes
    ''' vFiles so its length equals MaxFiles again.
    ''' </summary>
    Private Structure tValuesType
        Dim EquipmentType As DigitalTacho.FileTGD.Dictionary.eEquipmentType
        Dim Key As String
        Dim Description As String
        Dim vFiles() As tFileType
        Dim MaxFiles As Integer
    End Structure
#End Region

#Region " VARIABLES PROTEGIDAS "
    Private m_DimColor As Color = Color.LightGray
    Private m_Config As Config = Config.GetInstance
    ''' <summary>
    ''' A single sorter state (column index and direction) shared by all four list views. Clicking
    ''' column 0 in the drivers list and then column 0 in the vehicles list toggles the direction
    ''' rather than starting fresh.
    ''' </summary>
    Private lvwColumnSorter As ObratorLite.UI.ListView.SortColumn
    ''' <summary>
    ''' Set by clicks on the file lists and by pCargaListViewArxiu. It decides which file list
    ''' SelectFileName reads and whether the buttons and menu call the driver or the vehicle
    ''' handlers.
    ''' </summary>
    Private isDriverFile As Boolean
#End Region

#Region " VARIABLES PRIVADAS "
    ''' <summary>
    ''' Only indices 0 to m_MaxGRP - 1 hold groups. Slots beyond the count are overwritten when the
    ''' next group is created.
    ''' </summary>
    Private m_GRP() As tValuesType
    Private m_MaxGRP As Integer = 0
    Private m_MenuCaption1 As String = String.Empty
    Private m_MenuCaption2 As String = String.Empty
    Private m_MenuCaption3 As String = String.Empty
    Private m_MenuCaption4 As String = String.Empty
    Private m_MenuCaption5 As String = String.Empty
    Private m_MenuCaption6 As String = String.Empty
    Private m_MenuCaption7 As String = String.Empty
    ''' <summary>
    ''' Empty means no file is selected. Every action checks this before doing anything.
    ''' </summary>
    Private m_SelectedFileName As String = String.Empty
    Private m_loading As Boolean = True
#End Region

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
        pInit()

    End Sub 'New

    ''' <summary>
    ''' Turns sorting off on all lists so items keep insertion order while they are filled. Only the
    ''' drivers list is sorted afterwards, in pCargaListViews.
    ''' </summary>
    Private Sub pInit()
        lvwColumnSorter = New ObratorLite.UI.ListView.SortColumn
        Me.lvDrivers.Sorting = SortOrder.None
        Me.lvFilesDriver.Sorting = SortOrder.None
        Me.lvFilesVehicle.Sorting = SortOrder.None
        Me.lvVehicles.Sorting = SortOrder.None
        pDefineScreen()

        ' Resets the group index to empty before the scan. The single element created here becomes
        ' the first group's slot.
        m_MaxGRP = 0
        ReDim m_GRP(0)
        ' SetCursor returns the previous cursor, which is restored once the scan and the list fill
        ' are done.
        Dim oldCursor As System.Windows.Forms.Cursor = Utilities.SetCursor(Cursors.WaitCursor)
        pCarregarFitxers()
        pCargaListViews()
        Utilities.SetCursor(oldCursor)

        ' Run last so the buttons start disabled and the hint text is shown until a file is
        ' chosen.
        ClearSelectedFile()

    End Sub

    ''' <summary>
    ''' Sizes the columns so each list fills its client width. The date columns are fixed at 105
    ''' pixels and the file columns take the rest, e.g. a 400-pixel list gives a 295-pixel file
    ''' column. All captions are passed to GetIDI in two languages.
    ''' </summary>
    Private Sub pDefineScreen()
        lvFilesDriver.View = View.Details
        lvFilesDriver.Groups.Clear()
        lvFilesVehicle.View = View.Details
        lvFilesVehicle.Groups.Clear()

        colName.Width = lvDrivers.ClientRectangle.Width - colCard.Width
        colVehicle.Width = lvVehicles.ClientRectangle.Width
        colDate1.Width = 105
        colDate2.Width = 105
        colFile1.Width = lvFilesDriver.ClientRectangle.Width - colDate1.Width
        colFile2.Width = lvFilesVehicle.ClientRectangle.Width - colDate2.Width

        Me.Text = m_Config.GetIDI("Resumen de datos", "Resum de dades")
        tabDrivers.Text = m_Config.GetIDI("Conductores", "Conductors")
        tabVehicles.Text = m_Config.GetIDI("Vehículos", "Vehicles")
        colCard.Text = m_Config.GetIDI("Nº tarjeta", "Nº targeta")
        colName.Text = m_Config.GetIDI("Nombre conductor", "Nom conductor")
        colVehicle.Text = m_Config.GetIDI("Vehículo", "Vehicle")
        colFile1.Text = m_Config.GetIDI("Fichero", "Fitxer")
        colFile2.Text = colFile1.Text
        colDate1.Text = m_Config.GetIDI("Fecha", "Data")
        colDate2.Text = colDate1.Text

        ' Menu captions are built once here and reused by every MenuRight call. Caption 3 is
        ' caption 2 plus a suffix. Caption 6 also labels the vehicle speed report.
        m_MenuCaption1 = m_Config.GetIDI("Ver resumen como archivo HTML", "Veure resum com arxiu HTML") & "..."
        m_MenuCaption2 = m_Config.GetIDI("Enviar por correo electrónico", "Enviar per correu electrònic")
        m_MenuCaption3 = m_Config.GetIDI("Enviar por correo electrónico", "Enviar per correu electrònic")
        m_MenuCaption3 &= " (" & m_Config.GetIDI("resumen HTML", "resum HTML") & ")"
        m_MenuCaption4 = m_Config.GetIDI("Ver análisis completo del fichero", "Veure anàlisi complet del fitxer")
        m_MenuCaption5 = m_Config.GetIDI("Ver contenido del fichero", "Veure contingut del fitxer")
        m_MenuCaption6 = m_Config.GetIDI("Ver sólo infracciones del fichero", "Veure només infraccions del fitxer")
        m_MenuCaption7 = m_Config.GetIDI("Exportar fichero", "Exportar fitxer")

        btnExportar.Text = m_Config.GetIDI("Exportar fichero", "Exportar fitxer")
        btnContenido.Text = m_Config.GetIDI("Contenido fichero", "Contingut")
        btnCompleto.Text = m_Config.GetIDI("Análisis completo", "Anàlisi complet")
        btnInfracciones.Text = m_Config.GetIDI("Sólo infracciones", "Només infraccions")

    End Sub

#Region " CODIGO REFERENTE AL MODEL DE DADES VISTES "

    ''' <summary>
    ''' Each configured path is cut at its first "%", so "C:\tgd\%x" becomes "C:\tgd\". Nothing is
    ''' loaded, and both lists stay empty, unless both trimmed paths are non-empty and both folders
    ''' exist.
    ''' </summary>
    Private Sub pCarregarFitxers()
        Dim lastpos As Integer
        Dim reald1 As String = m_Config.PathXOF
        Dim realv1 As String = m_Config.PathVEH


        lastpos = reald1.IndexOf("%")
        If lastpos > -1 Then
            reald1 = reald1.Substring(0, lastpos)
        End If

        lastpos = realv1.IndexOf("%")
        If lastpos > -1 Then
            realv1 = realv1.Substring(0, lastpos)
        End If


        If Not String.IsNullOrEmpty(reald1) Then
            If String.IsNullOrEmpty(realv1) Then Exit Sub
            If Not System.IO.Directory.Exists(reald1) Then Exit Sub
            If Not System.IO.Directory.Exists(realv1) Then Exit Sub

            CargarFicheros(reald1, realv1)
        End If

    End Sub


    ''' <summary>
    ''' Gathers every file under both folders recursively, drops duplicate paths, then feeds each
    ''' remaining file to pCarregarFitxersX while a progress window counts through them.
    ''' </summary>
    Private Sub CargarFicheros(ByVal realPath1 As String, ByVal realPath2 As String)
        Dim i As Integer
        Dim j As Integer
        Dim found As Boolean
        Dim SaveData As String

        Dim allFiles As New List(Of String)
        allFiles.AddRange(Ixtavex.Common.IO.Directory.GetFiles(realPath1, "*.*", System.IO.SearchOption.AllDirectories))
        allFiles.AddRange(Ixtavex.Common.IO.Directory.GetFiles(realPath2, "*.*", System.IO.SearchOption.AllDirectories))

        ' Removes an entry whenever the same path appears later, so the last copy survives. For
        ' example, [a, b, a] becomes [b, a]. Paths are compared exactly, including case, which
        ' matters when both folders overlap or are the same.
        i = 0
        While i < allFiles.Count
            found = False
            For j = i + 1 To allFiles.Count - 1
                If allFiles(j) = allFiles(i) Then
                    found = True
                    Exit For
                End If
            Next
            If found Then
                allFiles.RemoveAt(i)
            Else
                i = i + 1
            End If
        End While

        SaveData = String.Empty

        ' The bar is sized to the file count, and each step is j + 1, so the final step equals the
        ' total. DoEvents lets the window repaint during the loop.
        Using frmBar As frmProgressBar = New frmProgressBar("Visualizando ficheros", allFiles.ToArray().Length)
            frmBar.Show()
            Dim ElMax As Integer
            ElMax = allFiles.Count
            For j = 0 To ElMax - 1
                frmBar.ChangeText("Fichero " & CStr(j + 1) & " de " & CStr(ElMax))
                frmBar.MoveToStep(j + 1)
                Application.DoEvents()
                ' Files under PathProfessional are skipped. When that setting is empty, StartsWith
                ' returns True, and the blank-length test then lets every file through.
                If Not allFiles(j).StartsWith(m_Config.PathProfessional) OrElse m_Config.PathProfessional.Trim.Length = 0 Then
                    Try
                        ' A failure on one file is swallowed so the scan continues with the next.
                        pCarregarFitxersX(allFiles(j))
                    Catch ex As System.Exception
                    End Try
                End If
            Next
            frmBar.DoClose()
            frmBar.Dispose()
        End Using
    End Sub

    ''' <summary>
    ''' Reads one file's summary through the cache info classes and appends the file to its group,
    ''' creating the group on first sight. The type comes from the file name alone.
    ''' </summary>
    Private Sub pCarregarFitxersX(ByVal _pathFileName As String)

        Try
            Dim DataFitxer As Date
            Dim Ti As DigitalTacho.FileTGD.Dictionary.eEquipmentType
            Dim Index1 As Integer
            Dim Index2 As Integer
            Dim sKey As String
            Dim sDescripcio As String

            sKey = String.Empty
            sDescripcio = String.Empty
            DataFitxer = Date.MinValue
            Ti = DigitalTacho.FileTGD.Dictionary.eEquipmentType.DriverCard

            ' A type other than driver card or vehicle matches no case. The file is then recorded
            ' with the defaults set above: DriverCard type, empty key and description, and date
            ' MinValue.
            Select Case DigitalTacho.FileTGD.Tools.GetEquipmentTypeFromFile(System.IO.Path.GetFileName(_pathFileName))
                Case DigitalTacho.FileTGD.Dictionary.eEquipmentType.DriverCard
                    Dim oDCI As New Cache.DriverFileInfo(_pathFileName)
                    sKey = oDCI.FileDriver.CardNumber
                    sDescripcio = oDCI.FileDriver.Name
                    DataFitxer = oDCI.FileDate
                    Ti = DigitalTacho.FileTGD.Dictionary.eEquipmentType.DriverCard
                Case DigitalTacho.FileTGD.Dictionary.eEquipmentType.Vehicle
                    Dim oVUI As New Cache.VehicleFileInfo(_pathFileName)
                    sKey = oVUI.FileMatricula
                    sDescripcio = oVUI.FileMatricula
                    DataFitxer = oVUI.FileDate
                    Ti = DigitalTacho.FileTGD.Dictionary.eEquipmentType.Vehicle
            End Select

            ' Linear search for an existing group with the same type and key. The key comparison
            ' is case-sensitive, and equal keys under different types form separate groups.
            Index1 = -1
            For Index2 = 0 To (m_MaxGRP - 1)
                If Ti = m_GRP(Index2).EquipmentType AndAlso m_GRP(Index2).Key = sKey Then
                    Index1 = Index2
                    Exit For
                End If
            Next

            ' New group: ReDim Preserve raises the upper bound to m_MaxGRP, adding one slot. The
            ' description is taken from the first file seen for that key only.
            If Index1 = -1 Then
                Index1 = m_MaxGRP
                ReDim Preserve m_GRP(m_MaxGRP)
                m_GRP(m_MaxGRP).EquipmentType = Ti
                m_GRP(m_MaxGRP).Key = sKey
                m_GRP(m_MaxGRP).Description = sDescripcio
                ReDim m_GRP(m_MaxGRP).vFiles(0)
                m_GRP(m_MaxGRP).MaxFiles = 0
                m_MaxGRP += 1
            End If

            ' Appends the file. For a group that already holds 2 files, Index2 is 2, vFiles is
            ' resized to bounds 0..2, the file goes in slot 2 and MaxFiles becomes 3.
            Index2 = m_GRP(Index1).MaxFiles
            ReDim Preserve m_GRP(Index1).vFiles(Index2)
            m_GRP(Index1).vFiles(Index2).Filename = _pathFileName
            m_GRP(Index1).vFiles(Index2).DateCreate = DataFitxer
            m_GRP(Index1).MaxFiles += 1

        Catch ex As System.Exception
        End Try

    End Sub

    ''' <summary>
    ''' Same grouping as pCarregarFitxersX, but fed from an already parsed file. A driver key is the
    ''' card's Number14 and its description is the holder's LargeName. A vehicle uses its
    ''' registration for both. The date comes from CreationDate.
    ''' </summary>
    Private Sub x2pCarregarFitxersX(ByVal oFileInfo As DigitalTacho.FileTGD.IFileInfo)
        Dim sFileName As String
        Dim Index1 As Integer
        Dim Index2 As Integer
        Dim sKey As String
        Dim X As Integer
        Dim sDescripcio As String

        Try

            If oFileInfo.EquipmentType = DigitalTacho.FileTGD.Dictionary.eEquipmentType.DriverCard Then
                sKey = oFileInfo.ContentDC.Identification.FullCardNumber.CardNumber.Number14
                sFileName = oFileInfo.ContentDC.PathFileName
            Else
                sKey = oFileInfo.ContentVU.getResumHeader.VehicleRegistration.Matricula
                sFileName = oFileInfo.ContentVU.PathFileName
            End If

            Index1 = -1
            For X = 0 To (m_MaxGRP - 1)
                If oFileInfo.EquipmentType = m_GRP(X).EquipmentType AndAlso m_GRP(X).Key = sKey Then
                    Index1 = X
                    Exit For
                End If
            Next

            If Index1 = -1 Then
                Index1 = m_MaxGRP

                If oFileInfo.EquipmentType = DigitalTacho.FileTGD.Dictionary.eEquipmentType.DriverCard Then
                    sDescripcio = oFileInfo.ContentDC.Identification.Holder.LargeName
                Else
                    sDescripcio = oFileInfo.ContentVU.getResumHeader.VehicleRegistration.Matricula
                End If

                ReDim Preserve m_GRP(m_MaxGRP)
                m_GRP(m_MaxGRP).EquipmentType = oFileInfo.EquipmentType
                m_GRP(m_MaxGRP).Key = sKey
                m_GRP(m_MaxGRP).Description = sDescripcio
                ReDim m_GRP(m_MaxGRP).vFiles(0)
                m_GRP(m_MaxGRP).MaxFiles = 0
                m_MaxGRP += 1

            End If
            Index2 = m_GRP(Index1).MaxFiles
            ReDim Preserve m_GRP(Index1).vFiles(Index2)
            m_GRP(Index1).vFiles(Index2).Filename = sFileName
            m_GRP(Index1).vFiles(Index2).DateCreate = oFileInfo.CreationDate
            m_GRP(Index1).MaxFiles += 1

        Catch ex As System.Exception
        End Try
    End Sub

    ''' <summary>
    ''' Same grouping with the type, key, date and path supplied by the caller. Only when a new
    ''' driver group is created is the card file opened to build the description.
    ''' </summary>
    Private Sub xpCarregarFitxersX(ByVal EquipmentType As DigitalTacho.FileTGD.Dictionary.eEquipmentType, ByVal sKey As String, ByVal nData As Date, ByVal sFileName As String)
        Dim Index1 As Integer
        Dim Index2 As Integer
        Dim X As Integer
        Dim sDescripcio As String
        Try

            Index1 = -1
            For X = 0 To (m_MaxGRP - 1)
                If EquipmentType = m_GRP(X).EquipmentType AndAlso m_GRP(X).Key = sKey Then
                    Index1 = X
                    Exit For
                End If
            Next
            If Index1 = -1 Then
                Index1 = m_MaxGRP

                If EquipmentType = DigitalTacho.FileTGD.Dictionary.eEquipmentType.DriverCard Then
                    sDescripcio = pGetHolderName(sFileName)
                Else
                    sDescripcio = sKey
                End If

                ReDim Preserve m_GRP(m_MaxGRP)
                m_GRP(m_MaxGRP).EquipmentType = EquipmentType
                m_GRP(m_MaxGRP).Key = sKey
                m_GRP(m_MaxGRP).Description = sDescripcio
                ReDim m_GRP(m_MaxGRP).vFiles(0)
                m_GRP(m_MaxGRP).MaxFiles = 0
                m_MaxGRP += 1
            End If
            Index2 = m_GRP(Index1).MaxFiles
            ReDim Preserve m_GRP(Index1).vFiles(Index2)
            m_GRP(Index1).vFiles(Index2).Filename = sFileName
            m_GRP(Index1).vFiles(Index2).DateCreate = nData
            m_GRP(Index1).MaxFiles += 1
        Catch ex As System.Exception
        End Try

    End Sub

    ''' <summary>
    ''' Reads the whole card file and returns "Surname, FirstNames". It returns an empty string when
    ''' the card has no identification block.
    ''' </summary>
    Private Function pGetHolderName(ByVal sFileName As String) As String
        Dim oDC As New DigitalTacho.FileTGD.FileCard
        oDC.DoRead(sFileName)
        If oDC.Identification Is Nothing Then
            pGetHolderName = String.Empty
        Else
            pGetHolderName = oDC.Identification.Holder.Surname & ", " & oDC.Identification.Holder.FirstNames
        End If
    End Function

#End Region

    ''' <summary>
    ''' For vehicles, the infractions button runs the speed report, so it is relabelled. The
    ''' selection is cleared because the previous file belongs to the other tab's list. isDriverFile
    ''' is left unchanged until a file list is clicked or reloaded.
    ''' </summary>
    Private Sub tabGeneral_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tabGeneral.SelectedIndexChanged
        If tabGeneral.SelectedTab Is tabDrivers Then
            btnInfracciones.Text = m_Config.GetIDI("Sólo infracciones", "Només infraccions")
            If lvDrivers.Items.Count > 0 Then lvDrivers.Focus()
        Else
            btnInfracciones.Text = m_Config.GetIDI("Velocidades", "Velocitats")
            If lvVehicles.Items.Count > 0 Then lvVehicles.Focus()
        End If


        m_SelectedFileName = String.Empty
        enableButtons_SelectedFile()
    End Sub

    ''' <summary>
    ''' All four action buttons follow whether a file is selected. The status line shows only the
    ''' file-name part of the path.
    ''' </summary>
    Private Sub enableButtons_SelectedFile()
        Dim Enabled As Boolean = (m_SelectedFileName <> String.Empty)
        btnCompleto.Enabled = Enabled
        btnContenido.Enabled = Enabled
        btnExportar.Enabled = Enabled
        btnInfracciones.Enabled = Enabled
        If Enabled Then
            txtSelectedFileName.Text = m_Config.GetIDI("Fichero seleccionado", "Fitxer seleccionat") & ": " & System.IO.Path.GetFileName(m_SelectedFileName)
            txtSelectedFileName.BackColor = System.Drawing.Color.Ivory
        Else
            txtSelectedFileName.Text = m_Config.GetIDI("Seleccione un conductor o vehículo del panel de la izquierda y un nombre de fichero del panel de la derecha", "Seleccioneu un conductor o vehícle del panell de l'esquerra i un nom de fitxer del panell de la dreta")
            txtSelectedFileName.BackColor = System.Drawing.Color.LavenderBlush
        End If

    End Sub
#Region " Driver "

    ''' <summary>
    ''' Clears the current file first, then reloads the driver's files. pCargaListViewArxiu already
    ''' selects the first file. Items(0) exists because every group receives its first file in the
    ''' same call that creates it. When the selection becomes empty, the file list is left as it
    ''' was.
    ''' </summary>
    Private Sub lvDrivers_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvDrivers.SelectedIndexChanged
        ClearSelectedFile()
        If lvDrivers.SelectedItems.Count > 0 Then
            lvFilesDriver.Items.Clear()
            ' The item's own Name, which pCargaListViews set to the group key (Mono keeps it apart from SubItems(0).Name).
            Dim sKey As String = lvDrivers.SelectedItems(0).Name
            pCargaListViewArxiu(DigitalTacho.FileTGD.Dictionary.eEquipmentType.DriverCard, sKey)
            lvFilesDriver.Items(0).Selected = True
        End If
    End Sub

#End Region

#Region " Vehicle "

    ''' <summary>
    ''' Sorting goes through the shared sorter state. See ListViewSort.
    ''' </summary>
    Private Sub lvVehicles_ColumnClick(ByVal sender As Object, ByVal e As System.Windows.Forms.ColumnClickEventArgs) Handles lvVehicles.ColumnClick
        ListViewSort(sender, e, lvVehicles)
    End Sub

    Private Sub ClearSelectedFile()
        m_SelectedFileName = String.Empty
        enableButtons_SelectedFile()
    End Sub

    ''' <summary>
    ''' Same sequence as the drivers list, applied to the vehicle groups.
    ''' </summary>
    Private Sub lvVehicles_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvVehicles.SelectedIndexChanged
        ClearSelectedFile()
        If lvVehicles.SelectedItems.Count > 0 Then
            lvFilesVehicle.Items.Clear()
            Dim sKey As String = lvVehicles.SelectedItems(0).Name
            pCargaListViewArxiu(DigitalTacho.FileTGD.Dictionary.eEquipmentType.Vehicle, sKey)
            lvFilesVehicle.Items(0).Selected = True

        End If
    End Sub

#End Region

    ''' <summary>
    ''' Rebuilds both left-hand lists from m_GRP. Each item's Name and Text are the group key.
    ''' Drivers also get a description column. Only the drivers list is then sorted ascending by its
    ''' text. Vehicles stay in the order they were discovered.
    ''' </summary>
    Private Sub pCargaListViews()
        Dim Index1 As Integer
        Dim nItem As System.Windows.Forms.ListViewItem

        lvDrivers.Items.Clear()
        For Index1 = 0 To m_MaxGRP - 1
            If m_GRP(Index1).EquipmentType = DigitalTacho.FileTGD.Dictionary.eEquipmentType.DriverCard Then
                nItem = New System.Windows.Forms.ListViewItem
                nItem.Name = m_GRP(Index1).Key
                nItem.Text = m_GRP(Index1).Key
                nItem.SubItems.Add(m_GRP(Index1).Description)
                lvDrivers.Items.Add(nItem)
            End If
        Next

        lvVehicles.Items.Clear()
        For Index1 = 0 To m_MaxGRP - 1
            If m_GRP(Index1).EquipmentType = DigitalTacho.FileTGD.Dictionary.eEquipmentType.Vehicle Then
                nItem = New System.Windows.Forms.ListViewItem
                nItem.Name = m_GRP(Index1).Key
                nItem.Text = m_GRP(Index1).Key
                lvVehicles.Items.Add(nItem)
            End If
        Next

        lvDrivers.Sorting = SortOrder.Ascending
        lvDrivers.Sort()
    End Sub

#Region " MENU RIGHT "

    ''' <summary>
    ''' Marks the driver list as the source before resolving the clicked item into a path.
    ''' </summary>
    Private Sub lvFilesDriver_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvFilesDriver.Click
        isDriverFile = True
        SelectFileName()
    End Sub

    Private Sub lvFilesDriver_ColumnClick(ByVal sender As Object, ByVal e As System.Windows.Forms.ColumnClickEventArgs) Handles lvFilesDriver.ColumnClick
        ListViewSort(sender, e, lvFilesDriver)
    End Sub

    ''' <summary>
    ''' Handles MouseUp. The menu is built only for a right button release while a file is already
    ''' selected.
    ''' </summary>
    Private Sub lvFilesDriver_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lvFilesDriver.MouseUp
        If m_SelectedFileName <> String.Empty AndAlso e.Button = MouseButtons.Right Then
            MenuRight()
        End If
    End Sub

    Private Sub lvFilesVehicle_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvFilesVehicle.Click
        isDriverFile = False
        SelectFileName()
    End Sub

    Private Sub lvFilesVehicle_ColumnClick(ByVal sender As Object, ByVal e As System.Windows.Forms.ColumnClickEventArgs) Handles lvFilesVehicle.ColumnClick
        ListViewSort(sender, e, lvFilesVehicle)
    End Sub

    Private Sub lvFilesVehicle_MenuRight(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lvFilesVehicle.MouseUp
        If m_SelectedFileName <> String.Empty AndAlso e.Button = MouseButtons.Right Then
            MenuRight()
        End If

    End Sub

    ''' <summary>
    ''' Builds a fresh menu each time and sets it as the form's ContextMenu. The mail entries appear
    ''' only when mail is active. The HTML-mail entry also needs ResumAfterTransferCard. Captions 4
    ''' to 7 are bound to driver or vehicle handlers according to isDriverFile.
    ''' </summary>
    Private Sub MenuRight()
        Dim m As New ContextMenu()
        m.MenuItems.Add(m_MenuCaption1, AddressOf Menu_ViewAsHTML)
        If m_Config.MailActive Then
            m.MenuItems.Add(m_MenuCaption2, AddressOf Menu_SendByMail1)
            If m_Config.ResumAfterTransferCard Then
                m.MenuItems.Add(m_MenuCaption3, AddressOf Menu_SendByMail2)
            End If
        End If
        If isDriverFile Then
            m.MenuItems.Add(m_MenuCaption4, AddressOf Menu_AnalisisFicheroConductor)
            m.MenuItems.Add(m_MenuCaption5, AddressOf Menu_ContenidoFicheroConductor)
            m.MenuItems.Add(m_MenuCaption6, AddressOf Menu_InfraccionesFicheroConductor)
            m.MenuItems.Add(m_MenuCaption7, AddressOf Menu_ExportarFichero)
        Else
            m.MenuItems.Add(m_MenuCaption4, AddressOf Menu_AnalisisFicheroVehiculo)
            m.MenuItems.Add(m_MenuCaption5, AddressOf Menu_ContenidoFicheroVehiculo)
            m.MenuItems.Add(m_MenuCaption6, AddressOf Menu_InfraccionesFicheroVehiculo)
            m.MenuItems.Add(m_MenuCaption7, AddressOf Menu_ExportarFichero)
        End If

        Me.ContextMenu = m

    End Sub
    ''' <summary>
    ''' The vehicle handler takes AccelerationKHxS. While that value is 0, the configuration dialog
    ''' is shown again and again, so the report cannot run until the value is set. Any exception is
    ''' reported in a message box.
    ''' </summary>
    Private Sub Menu_AnalisisFicheroVehiculo(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            If m_SelectedFileName <> String.Empty Then
                Me.Cursor = System.Windows.Forms.Cursors.WaitCursor

                Dim oReport As DigitalReports.HandlerFicheroVehiculo
                While m_Config.AccelerationKHxS = 0
                    Using cFConfig As New FrmConfig
                        cFConfig.ShowDialog()
                    End Using
                End While

                oReport = New DigitalReports.HandlerFicheroVehiculo(m_SelectedFileName, m_Config.AccelerationKHxS)
                oReport.RunReportAnalysis(DigitalRules.eBaremoSancionador.RD560, True, Config.GetInstance.IslaInferior2300M2, Config.GetInstance.OmplirDiesDescansManual, _
                                            DigitalTacho.FileTGD.Country.GetCountry(Config.GetInstance.CountryCodeCompany), Date.MinValue)
                Me.Cursor = System.Windows.Forms.Cursors.Default
            End If
        Catch ex As System.Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub
    ''' <summary>
    ''' Same acceleration check as the analysis, then the vehicle contents report.
    ''' </summary>
    Private Sub Menu_ContenidoFicheroVehiculo(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            If m_SelectedFileName <> String.Empty Then
                Me.Cursor = System.Windows.Forms.Cursors.WaitCursor

                Dim oReport As DigitalReports.HandlerFicheroVehiculo
                While m_Config.AccelerationKHxS = 0
                    Using cFConfig As New FrmConfig
                        cFConfig.ShowDialog()
                    End Using
                End While
                oReport = New DigitalReports.HandlerFicheroVehiculo(m_SelectedFileName, m_Config.AccelerationKHxS)
                oReport.RunReportContents()
                Me.Cursor = System.Windows.Forms.Cursors.Default
            End If
        Catch ex As System.Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try


    End Sub
    ''' <summary>
    ''' Detailed speed report for the selected vehicle file. It is reached through the vehicle
    ''' "infractions" button and menu entry.
    ''' </summary>
    Private Sub Menu_VelocidadesFicheroVehiculo(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            If m_SelectedFileName <> String.Empty Then
                Me.Cursor = System.Windows.Forms.Cursors.WaitCursor

                Dim oReport As DigitalReports.HandlerFicheroVehiculo
                While m_Config.AccelerationKHxS = 0
                    Using cFConfig As New FrmConfig
                        cFConfig.ShowDialog()
                    End Using
                End While
                oReport = New DigitalReports.HandlerFicheroVehiculo(m_SelectedFileName, m_Config.AccelerationKHxS)
                oReport.RunReportcontentsDetailedSpeed()
                Me.Cursor = System.Windows.Forms.Cursors.Default
            End If
        Catch ex As System.Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try


    End Sub
    ''' <summary>
    ''' The driver report handlers take no acceleration value, so no configuration loop is needed
    ''' here.
    ''' </summary>
    Private Sub Menu_AnalisisFicheroConductor(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            If m_SelectedFileName <> String.Empty Then
                Me.Cursor = System.Windows.Forms.Cursors.WaitCursor

                Dim oReport As DigitalReports.HandlerFicheroConductor

                oReport = New DigitalReports.HandlerFicheroConductor(False, m_SelectedFileName, True, True)
                oReport.RunReportAnalysis(DigitalRules.eBaremoSancionador.RD560, True, Config.GetInstance.IslaInferior2300M2, Config.GetInstance.OmplirDiesDescansManual, _
                       DigitalTacho.FileTGD.Country.GetCountry(Config.GetInstance.CountryCodeCompany), Date.MinValue)
                Me.Cursor = System.Windows.Forms.Cursors.Default
            End If
        Catch ex As System.Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try

    End Sub
    ''' <summary>
    ''' Contents report for the selected driver file. Its constructor flags differ from those used
    ''' for analysis and infractions.
    ''' </summary>
    Private Sub Menu_ContenidoFicheroConductor(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            If m_SelectedFileName <> String.Empty Then
                Me.Cursor = System.Windows.Forms.Cursors.WaitCursor

                Dim oReport As DigitalReports.HandlerFicheroConductor
                oReport = New DigitalReports.HandlerFicheroConductor(True, m_SelectedFileName, True, False)
                oReport.RunReportContents()
                Me.Cursor = System.Windows.Forms.Cursors.Default
            End If
        Catch ex As System.Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try


    End Sub
    ''' <summary>
    ''' Offers a save dialog prefilled with the file's name. The filter is built from its extension,
    ''' so "a.tgd" gives "Tacho Files|*.tgd". An existing target is deleted first because File.Copy
    ''' without overwrite fails on an existing file. Copy errors are swallowed.
    ''' </summary>
    Private Sub Menu_ExportarFichero(ByVal sender As Object, ByVal e As System.EventArgs)
        If m_SelectedFileName <> String.Empty Then

            ExportarFicheroDialog.Title = m_Config.GetIDI("Exportar fichero a la siguiente carpeta", "Exportar fitxer a la següent carpeta")
            ExportarFicheroDialog.FileName = System.IO.Path.GetFileName(m_SelectedFileName)
            ExportarFicheroDialog.DefaultExt = System.IO.Path.GetExtension(m_SelectedFileName)
            ExportarFicheroDialog.Filter = "Tacho Files|*" & System.IO.Path.GetExtension(m_SelectedFileName)
            If ExportarFicheroDialog.ShowDialog = DialogResult.OK Then
                Try
                    ' Copying a file onto itself is skipped; otherwise the delete below would
                    ' remove the source. Windows paths are compared without regard to case.
                    If Not String.Equals(m_SelectedFileName, ExportarFicheroDialog.FileName, StringComparison.OrdinalIgnoreCase) Then
                        If System.IO.File.Exists(ExportarFicheroDialog.FileName) Then System.IO.File.Delete(ExportarFicheroDialog.FileName)
                        System.IO.File.Copy(m_SelectedFileName, ExportarFicheroDialog.FileName)
                    End If
                Catch ex As System.Exception
                End Try
            End If
        End If
    End Sub
    ''' <summary>
    ''' Infractions report for the selected driver file, with the same rule set and company country
    ''' as the analysis.
    ''' </summary>
    Private Sub Menu_InfraccionesFicheroConductor(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            If m_SelectedFileName <> String.Empty Then
                Me.Cursor = System.Windows.Forms.Cursors.WaitCursor

                Dim oReport As DigitalReports.HandlerFicheroConductor

                oReport = New DigitalReports.HandlerFicheroConductor(False, m_SelectedFileName, True, True)
                oReport.RunReportInfractions(DigitalRules.eBaremoSancionador.RD560, True, Config.GetInstance.IslaInferior2300M2, DigitalTacho.FileTGD.Country.GetCountry(Config.GetInstance.CountryCodeCompany), Date.MinValue)
                Me.Cursor = System.Windows.Forms.Cursors.Default
            End If
        Catch ex As System.Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try


    End Sub
    ''' <summary>
    ''' The vehicle "infractions" action runs the speed report.
    ''' </summary>
    Private Sub Menu_InfraccionesFicheroVehiculo(ByVal sender As Object, ByVal e As System.EventArgs)
        Menu_VelocidadesFicheroVehiculo(sender, e)
    End Sub

#End Region

#Region " OTROS PROCESSOS "

    ''' <summary>
    ''' Hands the selected path to the HTML summary. The menu entry exists only while a file is
    ''' selected.
    ''' </summary>
    Private Sub Menu_ViewAsHTML(ByVal sender As Object, ByVal e As System.EventArgs)
        Utilities.DoInformeHTML(m_SelectedFileName)
    End Sub

    ''' <summary>
    ''' Plain mail of the file. Any error from parsing or sending is shown to the user.
    ''' </summary>
    Private Sub Menu_SendByMail1(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            Me.pSendByMail(False)
        Catch ex As System.Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Mail with the HTML summary attached.
    ''' </summary>
    Private Sub Menu_SendByMail2(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            Me.pSendByMail(True)
        Catch ex As System.Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Uploads the selected file only when FTP is active and both host and user name are set.
    ''' </summary>
    Private Sub SendByFTP()
        If m_Config.FTPActive Then
            If m_Config.FTPHostName <> String.Empty AndAlso m_Config.FTPUserName <> String.Empty Then
                Dim oFTPServer As New FTPServer(m_Config.FTPHostName, m_Config.FTPUserName, m_Config.FTPPassword)
                oFTPServer.SendFile(m_SelectedFileName)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Parses the file first, so an unreadable file throws before any dialog and is reported by the
    ''' calling menu handler. The dialog is prefilled with the configured recipient. On OK, a mail
    ''' register entry is created and pending mails are sent at once. The dialog is disposed either
    ''' way.
    ''' </summary>
    Private Sub pSendByMail(ByVal bResumHTML As Boolean)
        Dim oFI As DigitalTacho.FileTGD.IFileInfo
        oFI = DigitalTacho.FileTGD.Factory.CreateNewInstance(m_SelectedFileName)
        Dim CEMail As String
        Dim bUpdateEMail As Boolean
        Dim oFInput_Mail As FrmInputMail

        CEMail = String.Empty
        bUpdateEMail = False


        oFInput_Mail = New FrmInputMail
        oFInput_Mail.Shared_MailTo = m_Config.MailTO
        oFInput_Mail.ShowDialog()

        If oFInput_Mail.Shared_Ok Then

            If bUpdateEMail AndAlso CEMail.ToLower <> oFInput_Mail.Shared_MailTo.ToLower Then
                m_Config.AcceptCards.Add(oFI.ContentDC.DrivingLicenseInfo.IssuingAuthorityNation.Code2, oFI.ContentDC.Identification.FullCardNumber.CardNumber.Number14, oFInput_Mail.Shared_MailTo, Ixtavex.Common.Constants.DateNull)
                m_Config.DoSaveFile()
            End If

            Utilities.CreateMailRegister(oFInput_Mail.Shared_MailTo, m_SelectedFileName, bResumHTML)
            m_Config.SendMailPendings(True)

        End If

        oFInput_Mail.Dispose()

    End Sub
#End Region

    Private Sub lvDrivers_ColumnClick(ByVal sender As Object, ByVal e As System.Windows.Forms.ColumnClickEventArgs) Handles lvDrivers.ColumnClick
        ListViewSort(sender, e, lvDrivers)
    End Sub

    ''' <summary>
    ''' Clicking the sorted column again flips the direction. A new column starts descending. For
    ''' example, column 1 gives descending, column 1 again gives ascending, then column 0 gives
    ''' descending. The column's Tag names the comparison kind, defaulting to "string". Assigning
    ''' the comparer triggers the sort.
    ''' </summary>
    Private Sub ListViewSort(ByVal sender As Object, ByVal e As System.Windows.Forms.ColumnClickEventArgs, ByVal listV As ListView)
        If e.Column = lvwColumnSorter.ColumnIdx Then
            ' Reverse the current sort direction for this column.
            If (lvwColumnSorter.Order = SortOrder.Ascending) Then
                lvwColumnSorter.Order = SortOrder.Descending
            Else
                lvwColumnSorter.Order = SortOrder.Ascending
            End If
        Else
            ' Set the column number that is to be sorted; default to descending.
            lvwColumnSorter.ColumnIdx = e.Column
            lvwColumnSorter.Order = SortOrder.Descending
        End If

        Dim columnTag As Object = listV.Columns(e.Column).Tag
        If columnTag Is Nothing Then
            columnTag = "string"
        End If

        listV.ListViewItemSorter = New UI.ListView.ItemComparer(e.Column, columnTag.ToString, lvwColumnSorter.Order)

    End Sub

    Private Sub btnExportar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExportar.Click
        Menu_ExportarFichero(sender, e)
    End Sub

    ''' <summary>
    ''' The buttons dispatch on isDriverFile, which is the type of the file list last clicked or
    ''' loaded.
    ''' </summary>
    Private Sub btnContenido_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnContenido.Click
        If isDriverFile Then
            Menu_ContenidoFicheroConductor(sender, e)
        Else
            Menu_ContenidoFicheroVehiculo(sender, e)
        End If
    End Sub

    Private Sub btnCompleto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCompleto.Click
        If isDriverFile Then
            Menu_AnalisisFicheroConductor(sender, e)
        Else
            Menu_AnalisisFicheroVehiculo(sender, e)
        End If
    End Sub

    Private Sub btnInfracciones_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInfracciones.Click
        If isDriverFile Then
            Menu_InfraccionesFicheroConductor(sender, e)
        Else
            Menu_InfraccionesFicheroVehiculo(sender, e)
        End If
    End Sub

    ''' <summary>
    ''' Adds each file of the single matching group to the driver or vehicle file list. Item names
    ''' are "group-file", e.g. "3-0", so SelectFileName can find the path again. The caller clears
    ''' the list beforehand. The loop stops at the first match because a key is unique within a
    ''' type.
    ''' </summary>
    Private Sub pCargaListViewArxiu(ByVal equipmentType As DigitalTacho.FileTGD.Dictionary.eEquipmentType, ByVal key As String)
        Dim Index1 As Integer
        Dim Index2 As Integer
        Dim ListItem As System.Windows.Forms.ListViewItem

        m_loading = True
        lvFilesDriver.Sorting = SortOrder.None
        lvFilesVehicle.Sorting = SortOrder.None


        For Index1 = 0 To m_MaxGRP - 1
            If m_GRP(Index1).EquipmentType = equipmentType AndAlso m_GRP(Index1).Key = key Then
                For Index2 = 0 To m_GRP(Index1).MaxFiles - 1
                    ListItem = New System.Windows.Forms.ListViewItem
                    ListItem.Name = Index1 & "-" & Index2

                    ' The display text is the library's short form of the path prefixed with
                    ' "..\". The full path stays in m_GRP.
                    ListItem.Text = ".." & "\" & Ixtavex.Common.IO.File.GetShortFileName(m_GRP(Index1).vFiles(Index2).Filename)
                    ' The date column shows day/month/two-digit year followed by 24-hour time.
                    ListItem.SubItems.Add(String.Format("{0:dd/MM/yy HH:mm}", m_GRP(Index1).vFiles(Index2).DateCreate))
                    If equipmentType = DigitalTacho.FileTGD.Dictionary.eEquipmentType.DriverCard Then
                        isDriverFile = True
                        lvFilesDriver.Items.Add(ListItem)
                    Else
                        isDriverFile = False
                        lvFilesVehicle.Items.Add(ListItem)
                    End If

                Next
                Exit For
            End If
        Next

        ' Nothing is selected in the new list yet, so SelectFileName falls back to its first item.
        SelectFileName()
        m_loading = False

    End Sub

    ''' <summary>
    ''' Resolves the selected item of the active file list into a path. When
    ''' ControlLlicencia.AplicacioBloquejada is true, m_SelectedFileName stays empty, so the actions
    ''' do nothing.
    ''' </summary>
    Private Sub SelectFileName()
        m_SelectedFileName = String.Empty

        If Not ControlLlicencia.AplicacioBloquejada Then
            Dim key As String = String.Empty
            Try
                ' SelectedItems(0) throws when nothing is selected, and the first item is used
                ' instead. When the list is empty, both lookups throw, the outer Catch runs and no
                ' file is selected.
                If isDriverFile Then
                    Try
                        key = lvFilesDriver.SelectedItems(0).Name
                    Catch ex As System.Exception
                        key = lvFilesDriver.Items(0).Name
                    End Try
                Else
                    Try
                        key = lvFilesVehicle.SelectedItems(0).Name
                    Catch ex As System.Exception
                        key = lvFilesVehicle.Items(0).Name
                    End Try
                End If
                ' Splits the item name back into indices, so "3-0" gives group 3, file 0.
                Dim x() As String = key.Split("-"c)
                Dim Index1 As Integer = CInt(x(0))
                Dim Index2 As Integer = CInt(x(1))

                m_SelectedFileName = m_GRP(Index1).vFiles(Index2).Filename
                enableButtons_SelectedFile()

            Catch ex As System.Exception

            End Try
        End If
    End Sub

End Class
