' Holds the application's single configuration and licence state, kept as an encrypted XML
' document in a byte-array user setting and written back there. GetInstance builds the one
' instance, whose constructor runs DoReadFile. DoReadFile resets defaults and has pLoadFromXML
' decode and parse the document; when the stored blob is empty, pLoadFromXML first migrates an
' older version's settings and pending mail or FTP files. pCheckData then validates the hardware
' ID, may obtain or recreate a licence, and derives IsAcceptedRun and the licence tag. The fSet_*
' setters change memory only, and nothing persists until DoSaveFile rebuilds the XML with
' pCreateXML, writes it if it changed and pushes it to the server.
Imports Ixtavex.Common
Imports System.Xml

Public Class Config
    ''' <summary>
    ''' Passed to every hardware ID call, so a stored ID only validates for the same application ID;
    ''' it also appears in the error reference text built by pDoCreateNewFile.
    ''' </summary>
    Public Const AppId As String = "DTL"

    ''' <summary>
    ''' Days before licence expiry below which VerifyLicenseStatus reports AboutToExpire instead of
    ''' Active.
    ''' </summary>
    Private Const WARNING_DAYS_EXPIRATION As Integer = 16
    ''' <summary>
    ''' First argument of every ArrayReadText and ArrayWriteText call on the settings byte array,
    ''' including GetHardwareId's reading of other blobs; a different value would make existing
    ''' stored configurations unreadable.
    ''' </summary>
    Private Const fMagicWordFile As String = "9zuLU"
    ''' <summary>
    ''' Key for Base64_Encrypt and Base64_Decrypt of the intro, advanced-options, mail and FTP
    ''' passwords; with a different value, passwords already stored could not be decrypted.
    ''' </summary>
    Private Const fPrivateKey As String = "gUaY!"

    ''' <summary>
    ''' Set only at the end of pCheckData from the licence's validity and reset by pClearNew, so a
    ''' start that exits early leaves it False.
    ''' </summary>
    Private m_IsAcceptedRun As Boolean = False
    ''' <summary>
    ''' Starts as LicenseNotFound and is only recomputed by VerifyLicenseStatus.
    ''' </summary>
    Private m_StatusAPP As eStatusAppEnum = eStatusAppEnum.LicenseNotFound

    Private m_ActualLanguage As Idioma.eLanguage = Idioma.eLanguage.CAS
    ''' <summary>
    ''' Filled by pClearNew; pVerifyLanguagesFile and pSetActualLanguage read it, so it must be
    ''' loaded before any configuration section is parsed.
    ''' </summary>
    Private m_LanguageFilesInComputer As Idioma.FileTranslateCollection = Nothing
    ''' <summary>
    ''' Set only when pSetActualLanguage switches to a language other than CAS or CAT; GetIDI
    ''' translates through it.
    ''' </summary>
    Private m_LanguageFileTranslate As Idioma.FileTranslate = Nothing

    Private m_FileHardwareID As String = String.Empty
    Private m_FileLicense As String = String.Empty
    ''' <summary>
    ''' Stamped with Now by fSet_License whenever the hardware ID or licence number changes; loading
    ''' assigns the stored value directly.
    ''' </summary>
    Private m_CreateDate As Date = Ixtavex.Common.Constants.DateNull

    ''' <summary>
    ''' Built in pCheckData, or in pAutoGeneraLlicencia, from the stored hardware ID and licence
    ''' number; stays Nothing if pCheckData exits early.
    ''' </summary>
    Private m_License As Ixtavex.Security.License

    ' Paths
    Private m_PathXof As String = String.Empty
    Private m_PathVeh As String = String.Empty
    Private m_PathCustodia As String = String.Empty
    Private m_PathProfessional As String = String.Empty
    Private m_PathLastImport As String = String.Empty

    ' Checking
    Private m_NextCheckDate As Date = Ixtavex.Common.Constants.DateNull
    ''' <summary>
    ''' Any non-empty text received from the server; while set, VerifyLicenseStatus reports
    ''' DeactivatedByServer. Only an empty server reply clears it.
    ''' </summary>
    Private m_MessageFromServer As String = String.Empty

    ' Seguretat
    Private m_LangSelected As LanguageCollection
    Private m_DefaultLanguage As Idioma.eLanguage = Idioma.eLanguage.CAS
    ''' <summary>
    ''' Both passwords are held as plain text in memory and encrypted only inside the XML built by
    ''' pCreateXML_Configuration.
    ''' </summary>
    Private m_PasswordIntro As String = String.Empty
    Private m_PasswordOptionsAdv As String = String.Empty

    ' Mail
    Private m_MailActive As Boolean = False
    Private m_MailInmediate As Boolean = False
    Private m_MailTypeTO As eMailAccountType = eMailAccountType.Nothing
    Private m_MailTO As String = String.Empty
    Private m_MailTypeCC As eMailAccountType = eMailAccountType.Nothing
    Private m_MailCC As String = String.Empty
    Private m_MailHostName As String = String.Empty
    ''' <summary>
    ''' 25 is also the port pClearNew restores.
    ''' </summary>
    Private m_MailPortNumber As Integer = 25
    Private m_MailFrom As String = String.Empty
    Private m_MailUserName As String = String.Empty
    Private m_MailPassword As String = String.Empty
    Private m_MailEnableSSL As Boolean = False
    Private m_FTPActive As Boolean = False
    Private m_FTPHostName As String = String.Empty
    Private m_FTPUserName As String = String.Empty
    Private m_FTPPassword As String = String.Empty

    ' Others
    Private m_MaximizedMain As Boolean = False
    Private m_ResumAfterTransferCard As Boolean = False
    Private m_LogoPathFileName As String = String.Empty
    ''' <summary>
    ''' Starts as the enum member with value 0; pClearNew replaces it with TGD before any file is
    ''' read.
    ''' </summary>
    Private m_CountryDefine As DigitalTacho.FileTGD.IFileInfo.eFormats = CType(0, DigitalTacho.FileTGD.IFileInfo.eFormats)
    Private m_AdvancedMode As Boolean = False
    Private m_AutomaticReading As Boolean = False
    ''' <summary>
    ''' Built from the licence's Tag only when the licence validates; Nothing makes LimitCards 0 and
    ''' CustomerType Undefined, and makes both card-limit checks report True.
    ''' </summary>
    Private m_LicenseTag4 As LicenseTag4 = Nothing
    ''' <summary>
    ''' Persisted under the AccelerationMS element; pClearNew's default is 7.
    ''' </summary>
    Private m_AccelerationKHxS As Byte = 0
    Private m_CountryCodeCompany As String = "ES"
    Private m_IslaInferior2300M2 As Boolean = False
    Private m_OmplirDiesDescansManual As Boolean = False
    Private m_OmetreSegmentsICCiICdelBlocG2 As Boolean = False

    ' Tarjetas
    Private m_AcceptCards As AcceptCardCollection = Nothing
    ''' <summary>
    ''' Both card collections are replaced wholesale by pClearNew, and again by their loaders when
    ''' their section is present.
    ''' </summary>
    Private m_TransferCards As TransferCardCollection = Nothing

    Private Const fXML As String = "xml"
    Private Const fVersion As String = "version='1.0'"
    ''' <summary>
    ''' Written as an XML comment after the prolog; loading ignores it.
    ''' </summary>
    Private Const fCopyright As String = "Eutisoftware Product Config File - Version 1.00"
    ''' <summary>
    ''' Loading ignores every section when the root element has another name.
    ''' </summary>
    Private Const fRootName As String = "Obrator"
    Private Const fCards As String = "Cards"

    Private Const fLicenseInfoID As String = "LicenseInfo"
    Private Const fProductID As String = "ProductID"
    Private Const fCreateDate As String = "CreateDate"
    Private Const fLicenseNumber As String = "LicenseNumber"

    Private Const fConfigurationID As String = "Configuration"
    Private Const fPasswordIntro As String = "PasswordIntro"
    Private Const fPasswordOptionsAdv As String = "PasswordAdv"
    Private Const fLanguagesSelected As String = "LanguagesSelected"
    Private Const fDefaultLanguage As String = "DefaultLanguage"

    Private Const fMaximizedMain As String = "MaximizedMain"
    Private Const fIslaInferior2300M2 As String = "IslaInferior2300M2"
    Private Const fOmplirDiesDescansManual As String = "OmplirDiesDescansManual"
    Private Const fOmetreSegmentsICCiICdelBlocG2 As String = "OmetreSegmentsICCiICdelBlocG2"
    Private Const fStartAdvancedMode As String = "StartInAdvancedMode"
    Private Const fAutomaticReading As String = "AutomaticReading"
    Private Const fResumAfterTransferCard As String = "ResumAfterTransferCard"
    Private Const fLogoPathFileName As String = "LogoPathFileName"
    Private Const fCountryDefine As String = "CountryDefine"
    ''' <summary>
    ''' Element names differ from field names: PathDrivers holds m_PathXof, PathVehicles holds
    ''' m_PathVeh and PathTemporal holds m_PathProfessional.
    ''' </summary>
    Private Const fPathXOF As String = "PathDrivers"
    Private Const fPathVEH As String = "PathVehicles"
    Private Const fPathTemporal As String = "PathTemporal"
    Private Const fPathLastImport As String = "PathLastImport"

    ''' <summary>
    ''' This element stores m_NextCheckDate, the date up to which the server is not asked again.
    ''' </summary>
    Private Const fLastCheckDate As String = "LastCheckDate"
    Private Const fLastMessageFromServer As String = "LastMessage"

    ''' <summary>
    ''' Holds m_AccelerationKHxS.
    ''' </summary>
    Private Const fAccelerationMS As String = "AccelerationMS"
    Private Const fCountryCodeCompany As String = "CountryCodeCompany"

    Private Const fMailID As String = "Mail"
    Private Const fMailActive As String = "Active"
    Private Const fMailInmediate As String = "Inmediate"
    Private Const fMailTypeTO As String = "TypeTO"
    Private Const fMailTO As String = "MailTO"
    Private Const fMailTypeCC As String = "TypeCC"
    Private Const fMailCC As String = "MailCC"
    Private Const fMailHostName As String = "HostName"
    Private Const fMailPortNumber As String = "PortNumber"
    Private Const fMailFrom As String = "From"
    Private Const fMailUserName As String = "UserName"
    Private Const fMailEnableSSL As String = "EnableSSL"
    Private Const fMailPassword As String = "Password"

    Private Const fFTPID As String = "FTP"
    Private Const fFTPActive As String = "FTPActive"
    Private Const fFTPHostName As String = "FTPHostName"
    Private Const fFTPUserName As String = "FTPUserName"
    Private Const fFTPPassword As String = "FTPPassword"

    Private Const fAcceptCardsID As String = "AcceptCards"
    ''' <summary>
    ''' Transfer cards are stored under this element name.
    ''' </summary>
    Private Const fTransferCardsID As String = "PendingCards"
    Private Const fCardID As String = "Card"
    Private Const fCardCountry As String = "Country"
    Private Const fCardNumber As String = "Number"
    Private Const fCardHolderName As String = "HolderName"
    ''' <summary>
    ''' Shares the text "Mail" with the mail section name without colliding, because card children
    ''' are read only inside a Card element.
    ''' </summary>
    Private Const fCardMail As String = "Mail"
    Private Const fCardLastDate As String = "LastDate"
    Private Const fCardFileName As String = "FileName"

    ''' <summary>
    ''' Created lazily by GetInstance; VerifyLicenseStatus reads the licence and writes the status
    ''' through this field.
    ''' </summary>
    Private Shared m_Config As Config = Nothing

#Region " CONSTRUCT "

    ''' <summary>
    ''' Private, so GetInstance is the only way to construct; construction runs the full read and
    ''' licence check, which may show dialogs and contact the server.
    ''' </summary>
    Private Sub New()
        DoReadFile()
    End Sub

    ''' <summary>
    ''' The first call does all start-up work; later calls return the same object without rereading,
    ''' so DoReadFile must be called explicitly to reload.
    ''' </summary>
    Friend Shared Function GetInstance() As Config
        If m_Config Is Nothing Then
            m_Config = New Config
        End If
        Return m_Config
    End Function

#End Region

#Region " FITXER DE CONFIGURACIO "

    ''' <summary>
    ''' Resets to defaults first, so any section missing from the stored document keeps its default
    ''' instead of a value from an earlier read.
    ''' </summary>
    Public Sub DoReadFile()
        Call pClearNew()
        Dim bFileExists As Boolean = False
        Try
            If pLoadFromXML() Then
                bFileExists = True
            End If
        Catch ex As Exception
            ' A failed parse may already have filled some fields, so defaults are restored again
            ' before the check.
            Call pClearNew()
            Dim cHarwareID As String = String.Empty
            ' The empty ID is what gets reported to the server here; pCheckData then treats the
            ' run as having no file and binds it to this computer's ID.
            Call fSet_License(cHarwareID, String.Empty)
            WebComm.SendMessage(cHarwareID, "Obrir fitxer config '" & ex.Message & "'")
            MsgBox("No se ha encontrado el fichero de configuración, se procederá a crear uno nuevo." & vbCrLf & "Detalle del error: " & ex.Message, MsgBoxStyle.Information)
        End Try
        ' Runs whether or not loading succeeded; False makes it skip the corrupt-record test and
        ' go straight to the hardware check.
        Call pCheckData(bFileExists)
    End Sub

    ''' <summary>
    ''' The result reflects only the local write, and a failing server update is swallowed. When
    ''' nothing changed, pSaveToXML returns True without writing, but the server update still runs.
    ''' </summary>
    Public Function DoSaveFile() As Boolean
        If (pSaveToXML()) Then
            Try
                WebComm.UpdateServerSettingsContent()
            Catch ex As Exception
            End Try

            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Returns full paths of directories matching _pattern directly in _path and, recursively, in
    ''' every subdirectory. A directory that cannot be listed is skipped silently, so an unreadable
    ''' branch yields fewer results rather than an error.
    ''' </summary>
    Private Function pFindFolders(ByVal _path As String, ByVal _pattern As String) As List(Of String)
        Dim oOriginal As New System.IO.DirectoryInfo(_path)
        Dim folders As New List(Of String)

        Try
            folders.AddRange(System.IO.Directory.GetDirectories(_path, _pattern, System.IO.SearchOption.TopDirectoryOnly))
        Catch ex As Exception
        End Try

        Try
            For Each dir As System.IO.DirectoryInfo In oOriginal.GetDirectories()
                ' A child is skipped when its name equals the last segment of _path: in C:\a\b, a
                ' child named b is not visited. The comparison is case-sensitive.
                If _path.EndsWith("\" & dir.Name) Then
                    Continue For
                End If

                Try
                    folders.AddRange(pFindFolders(dir.FullName, _pattern))
                Catch ex As Exception
                End Try
            Next
        Catch ex As Exception
        End Try

        Return folders
    End Function

    ''' <summary>
    ''' Same traversal as pFindFolders but collects files; pTransferFileConfig and
    ''' pAutoGeneraLlicencia use it to find every user.config under the profile.
    ''' </summary>
    Private Function pFindFiles(ByVal _path As String, ByVal _pattern As String) As List(Of String)
        Dim oOriginal As New System.IO.DirectoryInfo(_path)
        Dim folders As New List(Of String)

        Try
            folders.AddRange(System.IO.Directory.GetFiles(_path, _pattern, System.IO.SearchOption.TopDirectoryOnly))
        Catch ex As Exception
        End Try

        Try
            For Each dir As System.IO.DirectoryInfo In oOriginal.GetDirectories()
                If _path.EndsWith("\" & dir.Name) Then
                    Continue For
                End If

                Try
                    folders.AddRange(pFindFiles(dir.FullName, _pattern))
                Catch ex As Exception
                End Try
            Next
        Catch ex As Exception
        End Try

        Return folders
    End Function

    ''' <summary>
    ''' Runs when the stored blob is empty. It looks for the newest settings file of another
    ''' application version under the user profile and, if that file is newer than the server's
    ''' copy, copies it over this version's file. It then refreshes local settings from the server
    ''' and moves pending mail and FTP files into this installation's folders. Every failure is
    ''' swallowed so start-up continues, and the eight-step progress window is closed in Finally.
    ''' </summary>
    Private Sub pTransferFileConfig()
        Dim cFolderUserProfile As String = Environment.GetEnvironmentVariable("UserProfile")
        Dim dDateServer As Date = Date.MinValue
        Dim dateLastFileVersion As Date = Date.MinValue
        Dim bIsOk As Boolean
        Dim oProgressBar As frmProgressBar
        oProgressBar = New frmProgressBar(Me.GetIDI("Actualización de versión.", "Actualització de versió"), 8)
        Try
            bIsOk = True
            oProgressBar.Show()
            oProgressBar.ChangeText(String.Format(Me.GetIDI("Buscando ficheros configuración en {0}", "Buscant fitxers de configuració a {0}"), cFolderUserProfile))
            oProgressBar.MoveToStep(1)
            Dim allFiles As String()
            ' With no profile folder the search is skipped, but the server refresh and
            ' pending-file steps below still run.
            If System.IO.Directory.Exists(cFolderUserProfile) Then
                allFiles = pFindFiles(cFolderUserProfile, "user.config").ToArray()
            Else
                allFiles = Nothing
            End If

            If Not allFiles Is Nothing AndAlso allFiles.Length > 0 Then
                Dim lastVersion As String() = New String() {"0", "0", "0", "0"}
                oProgressBar.ChangeText(Me.GetIDI("Recuperando el último fichero de configuración", "Recuperant l'últim fitxer de configuració"))
                oProgressBar.MoveToStep(2)

                Dim indexLastFileVersion As Integer = -1
                Dim cXMLConfig As String = String.Empty

                Dim lastFileVersion As String = String.Empty
                ' Settings files sit in a folder named after the full four-part version, so the
                ' current version is built from the same four parts for comparison.
                Dim currentVersion As String() = New String() {My.Application.Info.Version.Major.ToString, My.Application.Info.Version.Minor.ToString, My.Application.Info.Version.Build.ToString, My.Application.Info.Version.Revision.ToString}
                Dim parts As String()
                Dim partsVersion As String()
                For i As Integer = 0 To allFiles.Length - 1
                    Try
                        parts = allFiles(i).Split("\"c)
                        partsVersion = parts(parts.Length - 2).Split("."c)
                        ' Only files newer than the best source so far are considered; a version
                        ' folder that is not numeric makes EsMesGran return False, and that file
                        ' is skipped.
                        If Not EsMesGran(partsVersion, lastVersion) Then
                            Continue For
                        End If

                        ' The current version's own file is never a source; its path becomes the
                        ' copy target.
                        If EsIgual(currentVersion, partsVersion) Then
                            ' Es la versió actual, confogurem el nom del fitxer de destí
                            lastFileVersion = allFiles(i)
                            Continue For
                        End If

                        cXMLConfig = System.IO.File.ReadAllText(allFiles(i))
                        ' Only files that contain this application's settings section with a
                        ' base64 blob qualify as a source.
                        If cXMLConfig.IndexOf("<ObratorLite.My.MySettings>") > -1 Then
                            ' Obtenir la configuració
                            Dim ini As Integer
                            Dim fin As Integer

                            ini = cXMLConfig.IndexOf("<base64Binary>")
                            fin = cXMLConfig.IndexOf("</base64Binary>")
                            If (ini > -1 AndAlso fin > -1 AndAlso ini < fin) Then
                                ' Mid is 1-based. With "<base64Binary>" (14 characters) at 0-based
                                ' index ini and the closing tag at fin, the content starts at
                                ' 1-based ini+15 and is fin-ini-14 characters long. For ini=10 and
                                ' fin=40, that is 16 characters starting at 0-based index 24.
                                cXMLConfig = Mid(cXMLConfig, ini + 15, fin - ini - 14)
                                ' A source is recorded only when its blob is non-empty.
                                If (cXMLConfig.Length > 0) Then
                                    lastVersion = partsVersion
                                    indexLastFileVersion = i
                                End If
                            End If
                        End If
                    Catch ex As Exception

                    End Try
                Next

                ' Copying needs both a source with a blob and an existing settings file for the
                ' current version; otherwise only the server refresh and the pending-file moves
                ' below run.
                If (indexLastFileVersion > -1 AndAlso Not String.IsNullOrEmpty(lastFileVersion)) Then
                    oProgressBar.MoveToStep(3)
                    oProgressBar.ChangeText(Me.GetIDI("Recuperando la fecha último fichero configuración del servidor", "Recuperant la data de l'ultim fitxer de configuració del servidor"))
                    dDateServer = WebComm.GetLastFileSettingsDate()
                    dateLastFileVersion = System.IO.File.GetLastWriteTime(allFiles(indexLastFileVersion))
                    ' The local source is used only when its last write is later than the server's
                    ' stored settings date; otherwise the server copy, pulled below, is what
                    ' remains.
                    If (dateLastFileVersion > dDateServer) Then
                        oProgressBar.MoveToStep(4)
                        oProgressBar.ChangeText(Me.GetIDI("Actualizando la configuración", "Actualitzant la configuració"))
                        ' Overwrites this version's settings file completely.
                        System.IO.File.Copy(allFiles(indexLastFileVersion), lastFileVersion, True)
                        ' Reload makes My.Settings.Info reflect the copied file, so the reread in
                        ' pLoadFromXML after this method sees the migrated blob.
                        My.Settings.Reload()

                        Try
                            WebComm.UpdateServerSettingsContent()
                        Catch ex As Exception
                            ' A failed upload skips UpdateLocalSettingsContent, so the just-copied
                            ' local settings are not overwritten from the server.
                            bIsOk = False
                        End Try
                    End If
                End If
            End If

            oProgressBar.MoveToStep(5)
            oProgressBar.ChangeText(Me.GetIDI("Actualizando la configuración", "Actualitzant la configuració"))
            If (bIsOk) Then
                ' pLoadFromXML rereads My.Settings.Info right after this method returns, so
                ' whatever this writes becomes the loaded configuration.
                WebComm.UpdateLocalSettingsContent()
            End If

            oProgressBar.MoveToStep(6)
            oProgressBar.ChangeText(Me.GetIDI("Recuperando correos-e pendientes", "Recuperant correus-e pendents"))
            Call pRecuperaMailsPendents()

            oProgressBar.MoveToStep(7)
            oProgressBar.ChangeText(Me.GetIDI("Recuperando envíos por ftp pendientes", "Recuperant enviaments per ftp pendents"))
            Call pRecuperaFtpsPendents()
        Catch ex As Exception

        Finally
            If Not oProgressBar Is Nothing Then
                oProgressBar.MoveToStep(8)
                oProgressBar.Close()
                oProgressBar.Dispose()
            End If
        End Try


    End Sub

    ''' <summary>
    ''' Moves every file from any FTPTemp folder found under the user profile into this
    ''' installation's FTPTemp folder. A file moves only when no file of that name exists in the
    ''' target, so nothing is overwritten and a second run moves nothing twice. If the target folder
    ''' itself lies under the profile, its files stay put for the same reason.
    ''' </summary>
    Private Sub pRecuperaFtpsPendents()
        Dim cFolderUserProfile As String = Environment.GetEnvironmentVariable("UserProfile")
        If Not System.IO.Directory.Exists(cFolderUserProfile) Then
            Exit Sub
        End If

        Dim folders As String() = pFindFolders(cFolderUserProfile, "FTPTemp").ToArray()
        If folders Is Nothing OrElse folders.Length = 0 Then
            Exit Sub
        End If

        Dim cTargetFolder As String = GetTemporalFolderFTP
        If Not System.IO.Directory.Exists(cTargetFolder) Then
            Try
                ' If creation fails, each Move below throws and is swallowed, leaving the files
                ' where they were.
                System.IO.Directory.CreateDirectory(cTargetFolder)
            Catch ex As Exception

            End Try

        End If

        Dim files As String()
        Dim targetFileName As String
        Dim fileName As String
        For Each cFolder As String In folders
            ' This listing is outside any Try, so a folder that cannot be listed throws out of the
            ' method; pTransferFileConfig catches it.
            files = System.IO.Directory.GetFiles(cFolder, "*.*", System.IO.SearchOption.TopDirectoryOnly)
            For Each fileName In files
                targetFileName = System.IO.Path.Combine(cTargetFolder, System.IO.Path.GetFileName(fileName))

                Try
                    If (Not System.IO.File.Exists(targetFileName)) Then System.IO.File.Move(fileName, targetFileName)
                Catch ex As Exception

                End Try
            Next
        Next

    End Sub

    ''' <summary>
    ''' Same procedure as pRecuperaFtpsPendents for MailTemp folders, except that only .xml files
    ''' are moved.
    ''' </summary>
    Private Sub pRecuperaMailsPendents()
        Dim cFolderUserProfile As String = Environment.GetEnvironmentVariable("UserProfile")
        If Not System.IO.Directory.Exists(cFolderUserProfile) Then
            Exit Sub
        End If

        Dim folders As String() = pFindFolders(cFolderUserProfile, "MailTemp").ToArray()
        If folders Is Nothing OrElse folders.Length = 0 Then
            Exit Sub
        End If

        Dim cTargetFolder As String = GetTemporalFolderMail
        If Not System.IO.Directory.Exists(cTargetFolder) Then
            Try
                System.IO.Directory.CreateDirectory(cTargetFolder)
            Catch ex As Exception

            End Try

        End If

        Dim files As String()
        Dim targetFileName As String
        Dim fileName As String
        For Each cFolder As String In folders
            files = System.IO.Directory.GetFiles(cFolder, "*.xml", System.IO.SearchOption.TopDirectoryOnly)
            For Each fileName In files
                targetFileName = System.IO.Path.Combine(cTargetFolder, System.IO.Path.GetFileName(fileName))

                Try
                    If (Not System.IO.File.Exists(targetFileName)) Then System.IO.File.Move(fileName, targetFileName)
                Catch ex As Exception

                End Try
            Next
        Next
    End Sub

    ''' <summary>
    ''' Compares versions part by part as strings. Arrays of different lengths run past the shorter
    ''' one, and the resulting exception gives False. Text must match exactly, so "01" and "1"
    ''' differ.
    ''' </summary>
    Private Function EsIgual(ByVal _version1 As String(), ByVal _version2 As String()) As Boolean
        Try
            For i As Integer = 0 To Math.Max(_version1.Length - 1, _version2.Length - 1)
                If (_version1(i) <> _version2(i)) Then
                    Return False
                End If
            Next

            Return True
        Catch ex As Exception
            Return False
        End Try

    End Function

    ''' <summary>
    ''' True when _version1 is strictly newer. Parts are compared as integers from the left, up to
    ''' the shorter length, and the first difference decides: {"2","0"} against {"1","9"} gives
    ''' True. Equal prefixes, or any non-numeric part, give False.
    ''' </summary>
    Private Function EsMesGran(ByVal _version1 As String(), ByVal _version2 As String()) As Boolean
        Try
            For i As Integer = 0 To Math.Min(_version1.Length - 1, _version2.Length - 1)
                If (Integer.Parse(_version1(i)) > Integer.Parse(_version2(i))) Then
                    Return True
                End If

                If (Integer.Parse(_version1(i)) < Integer.Parse(_version2(i))) Then
                    Return False
                End If
            Next

            Return False
        Catch ex As Exception
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Writes the document into My.Settings.Info only when its XML text differs from what is
    ''' stored, so repeated saves of unchanged settings do not rewrite. Returns True when the text
    ''' was unchanged or written, and False when writing fails or any step throws.
    ''' </summary>
    Private Function pSaveToXML() As Boolean
        Dim bResult As Boolean = False
        Try
            Dim xmlDoc As XmlDocument = pCreateXML()
            Dim xmlOriginal As String = Ixtavex.Security.Encryption.ArrayReadText(fMagicWordFile, My.Settings.Info)
            If xmlOriginal <> xmlDoc.InnerXml Then
                ' A False result from the write jumps past bResult = True, so a failed write
                ' returns False.
                If Not Ixtavex.Security.Encryption.ArrayWriteText(fMagicWordFile, My.Settings.Info, xmlDoc.InnerXml) Then Exit Try
                bResult = True
            Else
                Return True
            End If

        Catch ex As Exception
            bResult = False
        End Try
        Return bResult
    End Function

    ''' <summary>
    ''' Starts a fresh licence record for this computer by storing its hardware ID with no licence
    ''' number and saving. An empty hardware ID or a failed save shows a bilingual error with a
    ''' reference code and reports it to the server. Returns True only when the save succeeded.
    ''' </summary>
    Private Function pDoCreateNewFile() As Boolean
        Dim cError As String
        Dim cHarwareID As String = Ixtavex.Security.HardwareID.GetComputerID(AppId)
        If cHarwareID = String.Empty Then
            cError = "HardwareID.Empty"
        Else
            Call Me.fSet_License(cHarwareID, String.Empty)
            If Not Me.DoSaveFile Then
                cError = ("SaveToXML")
            Else
                cError = String.Empty
            End If
        End If

        If (cError <> String.Empty) Then
            Dim CopyError As String = "ERROR: "
            CopyError &= "No se puede realizar la instalación de este producto. "
            CopyError &= "Debería contactar con su distribuidor para solucionar este problema."
            CopyError &= Ixtavex.Common.Constants.CrLf
            CopyError &= "Referencia: " & cError & " (DTL)"
            CopyError &= Ixtavex.Common.Constants.CrLf
            CopyError &= Ixtavex.Common.Constants.CrLf
            CopyError &= "ERROR: "
            CopyError &= "Is not possible to install this product."
            CopyError &= "You must to contact with your partner to resolve this issue."
            CopyError &= Ixtavex.Common.Constants.CrLf
            CopyError &= "Reference: " & cError & " (DTL)"
            CopyError &= Ixtavex.Common.Constants.CrLf
            MsgBox(CopyError, MsgBoxStyle.Critical)

            ' Send Mail to Ixtavex to inform about any problem.
            WebComm.SendMessage(cHarwareID, "Nova instal.lació error '" & cError & "'")
        End If

        Return (cError = String.Empty)
    End Function

    ''' <summary>
    ''' Translation files are looked up in an "idiomas" folder beside the application.
    ''' </summary>
    Private Function pPathIdioma() As String
        Return Utilities.GetAppPath() & "\idiomas"
    End Function

    ''' <summary>
    ''' Puts every field back to its initial value, replaces the accept and transfer card
    ''' collections with empty ones, and clears acceptance and the licence tag. It also rescans the
    ''' translation files, which the language checks during loading need. Clearing the licence
    ''' stamps m_CreateDate only if the ID or number was not already empty.
    ''' </summary>
    Private Sub pClearNew()
        Call Me.fSet_License(String.Empty, String.Empty)
        Call Me.fSet_Security(String.Empty, String.Empty)
        Call Me.fSet_Paths(String.Empty, String.Empty, String.Empty, String.Empty)
        Call Me.fSet_Mail(False, False, eMailAccountType.Nothing, String.Empty, eMailAccountType.Nothing, String.Empty)
        Call Me.fSet_FTP(False, String.Empty, String.Empty, String.Empty)
        Call Me.fSet_MailCfg(String.Empty, 25, String.Empty, String.Empty, String.Empty, False)
        ' Arguments in order: not maximised, no resume after transfer, no logo, TGD format, not
        ' advanced, no automatic reading, acceleration 7, the three special options off, and
        ' company country "ES".
        Call Me.fSet_Others(False, False, String.Empty, (DigitalTacho.FileTGD.IFileInfo.eFormats.TGD), False, False, 7, False, False, False, "ES")
        Dim oLang As New LanguageCollection
        oLang.Add(Idioma.eLanguage.CAS)
        Call Me.fSet_Language(oLang, Idioma.eLanguage.CAS)
        m_AcceptCards = New AcceptCardCollection
        m_TransferCards = New TransferCardCollection

        m_IsAcceptedRun = False
        m_LanguageFilesInComputer = Idioma.FileTranslateCollection.GetAllFiles(pPathIdioma, AppId)
        m_LicenseTag4 = Nothing
    End Sub

    ''' <summary>
    ''' ATENCION: Solo utilizado para tirar hacia atrás
    ''' </summary>
    ''' <param name="_PathFile">Ruta del fichero</param>
    ''' <returns>El valor del Hardware</returns>
    ''' <remarks></remarks>
    Private Shared Function PROFXXXpGetHardwareOfFile(ByVal _PathFile As String) As String
        Try
            Dim eResult As String = String.Empty
            ' Returns the text of the last "setting" element whose name attribute is "HardwareId";
            ' a missing file gives an empty string, as does any load error through the Catch.
            If Not System.IO.File.Exists(_PathFile) Then Return eResult

            ' Cargo dicho fichero y recupero el HardwareID
            Dim hXmlDoc As New XmlDocument
            hXmlDoc.Load(_PathFile)
            Dim hXmlNodeList As XmlNodeList = hXmlDoc.GetElementsByTagName("setting")
            For Each xmlNode As XmlNode In hXmlNodeList
                Dim xmlAttValue As XmlAttribute = xmlNode.Attributes.Item("name")
                If Not (xmlAttValue Is Nothing) Then
                    If xmlNode.Attributes.Item("name").Value = "HardwareId" Then
                        eResult = xmlNode.InnerText
                    End If
                End If
            Next
            Return eResult
        Catch ex As Exception
            Return String.Empty
        End Try

    End Function

#Region "TRIEM AUTOMATICAMENT LA LLICENCIA"

    ''' <summary>
    ''' Tries to carry a licence over from a previous installation of the same version. It collects
    ''' the distinct hardware IDs stored in every current-version settings blob under the profile,
    ''' leaving out this computer's ID. Only when exactly one other ID is found is the server asked
    ''' for a licence linking it to this computer. Zero or several IDs, an empty reply, an invalid
    ''' licence or a failed save all give False.
    ''' </summary>
    Private Function pAutoGeneraLlicencia() As Boolean
        Dim aUsuarios As New List(Of String)
        Dim UltimoCambioFecha As Date = Date.MinValue
        Dim ltCambio As Date = Date.MinValue
        Dim aHardwareID As List(Of String) = Nothing

        ' Recupero todos los ficheros de configuración
        Dim oWindow As frmProgressBar = New frmProgressBar(Me.GetIDI("Analizando instalación anterior de la aplicación (este proceso puede tardar unos minutos)", "Analizando instalación anterior de la aplicación (este proceso puede tardar unos minutos)"), 4)
        Dim bValidate As Boolean = True

        Try
            bValidate = True

            Dim cFolderUserProfile As String = Environment.GetEnvironmentVariable("UserProfile")
            oWindow.Show()
            oWindow.MoveToStep(1)
            oWindow.ChangeText(Me.GetIDI("Realizando búsqueda ...", "Realizant cerca ..."))

            If System.IO.Directory.Exists(cFolderUserProfile) Then
                aUsuarios.AddRange(pFindFiles(cFolderUserProfile, "user.config"))
            End If

            oWindow.MoveToStep(2)
            oWindow.ChangeText(Me.GetIDI("Procesando resultado ...", "Procesant resultat ..."))

            ' Recuperamos el último fichero de configuración en el lírico del usuario independientemente de la versión.
            Dim parts As String()
            Dim cXMLConfig As String = String.Empty

            Dim currentFileIsThisVersion As String() = Nothing
            Dim lastVersion As String() = New String() {"0", "0", "0", "0"}
            Dim currentVersion As String() = New String() {My.Application.Info.Version.Major.ToString, My.Application.Info.Version.Minor.ToString, My.Application.Info.Version.Build.ToString, My.Application.Info.Version.Revision.ToString}
            Dim partsVersion As String()
            Dim indexLastFileVersion As Integer = -1

            aHardwareID = New List(Of String)
            For i As Integer = 0 To aUsuarios.Count - 1
                Try
                    parts = aUsuarios(i).Split("\"c)
                    partsVersion = parts(parts.Length - 2).Split("."c)

                    ' Unlike pTransferFileConfig, only files of the current version are inspected
                    ' here.
                    If EsIgual(currentVersion, partsVersion) Then
                        cXMLConfig = System.IO.File.ReadAllText(aUsuarios(i))
                        If cXMLConfig.IndexOf("<ObratorLite.My.MySettings>") > -1 Then
                            ' Obtenir la configuracio
                            Dim ini As Integer
                            Dim fin As Integer

                            ini = cXMLConfig.IndexOf("<base64Binary>")
                            fin = cXMLConfig.IndexOf("</base64Binary>")
                            If (ini > -1 AndAlso fin > -1 AndAlso ini < fin) Then
                                cXMLConfig = Mid(cXMLConfig, ini + 15, fin - ini - 14)
                                If (cXMLConfig.Length > 0) Then
                                    Try
                                        ' Each blob is base64-decoded and then read by
                                        ' GetHardwareId, which returns an empty string for
                                        ' anything it cannot read; bad base64 throws here and only
                                        ' skips that file.
                                        Dim cContent As Byte() = Convert.FromBase64String(cXMLConfig)
                                        Dim cHarwareIDLast As String = GetHardwareId(cContent)
                                        ' pCheckData has just set m_FileHardwareID to this
                                        ' computer's ID, so this installation's own blob is
                                        ' excluded, and an ID found in several files counts once.
                                        If Not String.IsNullOrEmpty(cHarwareIDLast) AndAlso m_FileHardwareID <> cHarwareIDLast AndAlso Not aHardwareID.Contains(cHarwareIDLast) Then aHardwareID.Add(cHarwareIDLast)

                                    Catch ex As Exception

                                    End Try

                                End If
                            End If
                        End If

                    End If
                Catch ex As Exception

                End Try
            Next

            oWindow.MoveToStep(3)
            oWindow.ChangeText(Me.GetIDI("Asignando estado de inicio de la aplicación ...", "Assignant estat d'inici de la aplicació ..."))
            Dim bValue As Boolean = False
            ' Several different previous IDs leave the source ambiguous, so no request is made.
            If aHardwareID.Count = 1 Then
                Dim cLicensia As String

                ' Sends the previous ID and this computer's ID; a non-empty reply is taken as the
                ' licence number for this computer.
                cLicensia = WebComm.GetLicenseNumberAuto(aHardwareID.Item(0), m_FileHardwareID)
                If (Not String.IsNullOrEmpty(cLicensia)) Then
                    m_License = New Ixtavex.Security.License(m_FileHardwareID, cLicensia)
                    If (m_License.IsValidate) Then
                        Call Me.fSet_License(m_FileHardwareID, m_License.LicenseNumber)

                        ' The licence is kept only if it can be persisted; otherwise the number is
                        ' dropped and m_License is rebuilt from the empty number, so memory
                        ' matches the stored state.
                        If Me.DoSaveFile Then
                            bValue = True
                        Else
                            Call Me.fSet_License(m_FileHardwareID, String.Empty)
                            m_License = New Ixtavex.Security.License(m_FileHardwareID, m_FileLicense)
                        End If

                    End If
                End If

                oWindow.MoveToStep(4)
                oWindow.ChangeText("Proceso finalizado")
                oWindow.Close()
                oWindow.Dispose()
                Return bValue
            End If

            oWindow.MoveToStep(4)
            oWindow.ChangeText("Proceso finalizado")
            oWindow.Close()
            oWindow.Dispose()
            Return bValue
        Catch ex As Exception

        Finally
            ' Reached on every path, including after the Returns above; an exception in the body
            ' ends the function with the default False.
            If Not oWindow Is Nothing Then
                oWindow.MoveToStep(4)
                oWindow.Close()
                oWindow.Dispose()
            End If
        End Try

    End Function

#End Region

    ''' <summary>
    ''' Decides whether this run may proceed, and the order matters. First, a record that loaded
    ''' empty is replaced. Next, a record whose hardware ID does not validate on this computer is
    ''' rebound here, by auto licence or by a new empty record. Only then are the licence object,
    ''' its tag and IsAcceptedRun derived from the final ID and number. If creating a new record
    ''' fails, it exits early and IsAcceptedRun stays False.
    ''' </summary>
    Private Sub pCheckData(ByVal fileExists As Boolean)
        If fileExists Then
            ' A file that loaded but has neither hardware ID nor licence counts as corrupt. This
            ' also covers a root element other than Obrator, because pLoadFromXML then returns
            ' True with only defaults.
            If m_FileHardwareID.Length = 0 AndAlso m_FileLicense.Length = 0 Then
                ' SI FICHERO APLICACION EXISTE, PERO ESTA VACIO, 
                ' RECOUPERO HardwareID y NO EXISTE FICHERO DE CONFIGURACION (VACIO) ENTONCES CREO UNO
                Dim cHarwareID As String = Ixtavex.Security.HardwareID.GetComputerID(AppId)
                WebComm.SendMessage(cHarwareID, "Fichero corrupto.")
                MsgBox("ERROR: Fichero corrupto.", MsgBoxStyle.Critical)
                If Not pDoCreateNewFile() Then Exit Sub
            End If
        End If

        ' Also covers the no-file case, since the ID is empty then.
        If Not Ixtavex.Security.HardwareID.IsValidateInThisComputer(AppId, m_FileHardwareID) Then
            ' SI FICHERO NO ENCONTRADO, AVISO DE QUE SE HA INSTALADO PARA TOTAL ORDENADOR 
            ' SI FICHERO EXISTE PERO ERA PARA OTRO ORDENADOR, AVISO DE QUE SE UTILIZA LA MISMA INSTANCIA EN OTRO ORDENADOR
            Call Me.fSet_License(Ixtavex.Security.HardwareID.GetComputerID(AppId), String.Empty)
            ' Success needs no further step, hence the empty branch; failure falls back to a new
            ' empty record.
            If Me.pAutoGeneraLlicencia Then
            Else
                If Not pDoCreateNewFile() Then Exit Sub
            End If
        End If

        ' Even after an auto licence, the object is rebuilt from the stored fields, so m_License
        ' always matches what was saved.
        m_License = New Ixtavex.Security.License(m_FileHardwareID, m_FileLicense)
        If Not m_License.IsValidate Then
            m_LicenseTag4 = Nothing
        Else
            m_LicenseTag4 = New LicenseTag4(m_License.Tag)
        End If

        m_IsAcceptedRun = m_License.IsValidate
    End Sub

    ''' <summary>
    ''' The creation date changes only when a value actually changes, so setting the same values
    ''' again leaves the document identical and pSaveToXML skips the write. For example,
    ''' fSet_License(id, "") after loading the same ID with an empty licence changes nothing.
    ''' </summary>
    Friend Sub fSet_License(ByVal _HardwareID As String, ByVal _License As String)
        If m_FileHardwareID <> _HardwareID Then
            m_FileHardwareID = _HardwareID
            m_CreateDate = Now
        End If
        If m_FileLicense <> _License Then
            m_FileLicense = _License
            m_CreateDate = Now
        End If
    End Sub

    ''' <summary>
    ''' Stores paths as given; a trailing backslash is removed only when pSetPath writes them.
    ''' </summary>
    Friend Sub fSet_Paths(ByVal _PathXOF As String, ByVal _PathVEH As String, ByVal pathProfessional As String, ByVal _PathLastImport As String)
        m_PathXof = _PathXOF
        m_PathVeh = _PathVEH
        m_PathProfessional = pathProfessional
        m_PathLastImport = _PathLastImport
    End Sub

    ''' <summary>
    ''' No validation happens here. pVerifyLanguagesFile, which drops unavailable languages and
    ''' fixes the default, runs only when the configuration section is loaded.
    ''' </summary>
    Friend Sub fSet_Language(ByVal languageCollection As LanguageCollection, ByVal defaultLanguage As Idioma.eLanguage)
        m_LangSelected = languageCollection
        m_DefaultLanguage = defaultLanguage
    End Sub

    ''' <summary>
    ''' Takes effect in storage only on the next DoSaveFile, where non-empty passwords are encrypted
    ''' and empty ones are omitted.
    ''' </summary>
    Friend Sub fSet_Security(ByVal passwordIntro As String, ByVal passwordOptionsAdv As String)
        m_PasswordIntro = passwordIntro
        m_PasswordOptionsAdv = passwordOptionsAdv
    End Sub

    ''' <summary>
    ''' Like the other fSet_ setters, this changes memory only; DoSaveFile must be called to
    ''' persist.
    ''' </summary>
    Friend Sub fSet_Mail(ByVal _Active As Boolean, ByVal _Inmediate As Boolean,
           ByVal _TypeTO As eMailAccountType, ByVal _MailTO As String, ByVal _TypeCC As eMailAccountType, _
           ByVal _MailCC As String)
        m_MailActive = _Active
        m_MailInmediate = _Inmediate
        m_MailTypeTO = _TypeTO
        m_MailTO = _MailTO
        m_MailTypeCC = _TypeCC
        m_MailCC = _MailCC
    End Sub

    Friend Sub fSet_FTP(ByVal active As Boolean, ByVal ftpHostName As String, ByVal ftpUserName As String, ByVal ftpPassword As String)
        m_FTPActive = active
        m_FTPHostName = ftpHostName
        m_FTPUserName = ftpUserName
        m_FTPPassword = ftpPassword
    End Sub
    Friend Sub fSet_MailCfg(ByVal _HostName As String, ByVal _PortNumber As Integer,
               ByVal _From As String, ByVal _UserName As String,
               ByVal _Password As String, ByVal _EnableSSL As Boolean)
        m_MailHostName = _HostName
        m_MailPortNumber = _PortNumber
        m_MailFrom = _From
        m_MailUserName = _UserName
        m_MailPassword = _Password
        m_MailEnableSSL = _EnableSSL
    End Sub

    ''' <summary>
    ''' Parameters map one-to-one, in order, onto the fields below; nothing is saved until
    ''' DoSaveFile.
    ''' </summary>
    Friend Sub fSet_Others(ByVal _MaximizedMain As Boolean,
               ByVal _ResumAfterTransferCard As Boolean,
               ByVal _LogoPathFileName As String,
               ByVal _CountryDefine As DigitalTacho.FileTGD.IFileInfo.eFormats,
               ByVal _AdvancedMode As Boolean,
               ByVal _AutomaticReading As Boolean,
               ByVal _AccelerationKHxS As Byte,
               ByVal _IslaInferior2300M2 As Boolean,
               ByVal _OmplirDiesDescansManual As Boolean,
               ByVal _OmetreSegmentsICCiICdelBlocG2 As Boolean,
               ByVal _CountryCodeCompany As String)
        m_MaximizedMain = _MaximizedMain
        m_ResumAfterTransferCard = _ResumAfterTransferCard
        m_LogoPathFileName = _LogoPathFileName
        m_CountryDefine = _CountryDefine
        m_AdvancedMode = _AdvancedMode
        m_AutomaticReading = _AutomaticReading
        m_AccelerationKHxS = _AccelerationKHxS
        m_IslaInferior2300M2 = _IslaInferior2300M2
        m_OmplirDiesDescansManual = _OmplirDiesDescansManual
        m_OmetreSegmentsICCiICdelBlocG2 = _OmetreSegmentsICCiICdelBlocG2
        m_CountryCodeCompany = _CountryCodeCompany
    End Sub

    Public ReadOnly Property IsAcceptedRun() As Boolean
        Get
            Return m_IsAcceptedRun
        End Get
    End Property

    Public ReadOnly Property LanguageFilesInComputer() As Idioma.FileTranslateCollection
        Get
            Return m_LanguageFilesInComputer
        End Get
    End Property

    Public ReadOnly Property FileHardwareID() As String
        Get
            Return m_FileHardwareID
        End Get
    End Property

    Public ReadOnly Property FileLicense() As String
        Get
            Return m_FileLicense
        End Get
    End Property

#End Region

#Region " VERIFICACIONS "

    ''' <summary>
    ''' Clearing the next-check date makes pDoCheckingHardware ask the server now instead of waiting
    ''' for the stored date.
    ''' </summary>
    Public Sub ForceVerifyLicenseStatus()
        m_NextCheckDate = Ixtavex.Common.Constants.DateNull
        Call Me.VerifyLicenseStatus()
    End Sub

    ''' <summary>
    ''' A server message outranks everything, then a missing licence number, then expiry against the
    ''' server's current date. After those, a near-expiry value below 16 gives AboutToExpire (10
    ''' does, 16 gives Active). It reads through the shared m_Config and dereferences License, so
    ''' pCheckData must have reached its end first.
    ''' </summary>
    Public Sub VerifyLicenseStatus()

        ' Important, faig un check primer perquè
        ' el servidor sempre obliga a estar en una comerssa amb el Hardware validat
        Call pDoCheckingHardware()

        ' Aquí verificar el bloqueig o desbloqueig del sistema
        If m_MessageFromServer <> String.Empty Then
            m_StatusAPP = eStatusAppEnum.DeactivatedByServer
        ElseIf m_Config.License.LicenseNumber = String.Empty Then
            m_StatusAPP = eStatusAppEnum.LicenseNotFound
        ElseIf m_Config.License.IsExpiredToday(WebComm.GetCurrentDate) Then
            m_Config.StatusApp = eStatusAppEnum.Expired
        Else
            Dim iDias As Integer = m_Config.License.GetNearExpire(WebComm.GetCurrentDate)
            If iDias < WARNING_DAYS_EXPIRATION Then
                m_Config.StatusApp = eStatusAppEnum.AboutToExpire
            Else
                m_StatusAPP = eStatusAppEnum.Active
            End If
        End If
    End Sub

    ''' <summary>
    ''' Asks the server at most once per stored interval: the check is skipped while today is on or
    ''' before m_NextCheckDate, unless that date is more than 100 days ahead. A "$COMMERR$" reply
    ''' retries tomorrow and keeps any old message. An empty reply schedules the next check in 15
    ''' days and clears the message. Any other text is kept as the block message.
    ''' </summary>
    Private Sub pDoCheckingHardware()
        ' DateNull means no check has been scheduled yet, so the server is asked.
        If m_NextCheckDate <> Ixtavex.Common.Constants.DateNull Then
            If Now.Date <= m_NextCheckDate Then
                If Not ((m_NextCheckDate - Now.Date).TotalDays > 100) Then Exit Sub
            End If
        End If
        Dim cMessage As String = WebComm.GetActiveHardware
        Select Case cMessage
            Case "$COMMERR$"
                m_NextCheckDate = Now.Date.AddDays(1) ' Demani
            Case String.Empty
                m_NextCheckDate = Now.Date.AddDays(15) ' D'aqui 15 dies
                m_MessageFromServer = String.Empty
            Case Else
                ' The next-check date is left as it was, so once it has passed, every call asks
                ' the server again.
                m_MessageFromServer = cMessage
        End Select
        ' Persists the schedule and message so they survive restarts; when both are unchanged,
        ' pSaveToXML skips the write but DoSaveFile still updates the server.
        Call DoSaveFile()
    End Sub

#End Region

#Region " CONTROLS DE CONFIGURACIÓ "

    Friend Property StatusApp() As eStatusAppEnum
        Get
            Return m_StatusAPP
        End Get
        Set(ByVal Value As eStatusAppEnum)
            m_StatusAPP = Value
        End Set
    End Property

    Friend ReadOnly Property MessageFromServer() As String
        Get
            Return m_MessageFromServer
        End Get
    End Property

    Public ReadOnly Property License() As Ixtavex.Security.License
        Get
            Return m_License
        End Get
    End Property

#Region " CONTROLS COMERCIALS DEL PRODUCTE "

    ''' <summary>
    ''' Zero without a validated licence.
    ''' </summary>
    Public ReadOnly Property LimitCards() As Integer
        Get
            If (m_LicenseTag4 Is Nothing) Then
                Return 0
            Else
                Return m_LicenseTag4.LimitCards
            End If
        End Get
    End Property

    Public ReadOnly Property CustomerType() As eCustomerType
        Get
            If (m_LicenseTag4 Is Nothing) Then
                Return eCustomerType.Undefined
            Else
                Return m_LicenseTag4.CustomerType
            End If
        End Get
    End Property

    ''' <summary>
    ''' True for every customer type other than Undefined and Customer; such licences bypass both
    ''' card-limit checks below.
    ''' </summary>
    Public ReadOnly Property CommunicateTransferToIxtavex() As Boolean
        Get
            If (m_LicenseTag4 Is Nothing) Then
                Return False
            Else
                Select Case (m_LicenseTag4.CustomerType)
                    Case eCustomerType.Undefined, eCustomerType.Customer
                        Return False
                    Case Else
                        Return True
                End Select
            End If
        End Get
    End Property

    ''' <summary>
    ''' A fixed threshold of 20 pending transfer cards, independent of the licence.
    ''' </summary>
    Public ReadOnly Property IsTransferCardsSupera() As Boolean
        Get
            Return (m_TransferCards.Count >= 20)
        End Get
    End Property

    Public ReadOnly Property TransferCards() As TransferCardCollection
        Get
            Return m_TransferCards
        End Get
    End Property

    ''' <summary>
    ''' True with no validated licence and False for customer types that report transfers. Otherwise
    ''' it is True once accepted cards exceed the licence limit: 51 cards against a limit of 50.
    ''' </summary>
    Public ReadOnly Property IsLicenseCardsOver() As Boolean
        Get
            If m_LicenseTag4 Is Nothing Then
                Return True
            Else
                If (Me.CommunicateTransferToIxtavex()) Then
                    Return False
                Else
                    Return (Me.m_AcceptCards.Count > m_LicenseTag4.LimitCards)
                End If
            End If
        End Get
    End Property

    Public ReadOnly Property IsLicenseCardsLocked() As Boolean
        Get
            If (m_LicenseTag4 Is Nothing) Then
                Return True
            Else
                If (Me.CommunicateTransferToIxtavex()) Then
                    Return False
                Else
                    ' The tolerance is the limit plus one plus ten percent, rounded by CInt to
                    ' even on .5. A limit of 50 gives 56, and a limit of 25 gives 28.5, rounded to
                    ' 28. Cards lock when the count exceeds that value.
                    Dim iCards As Integer = CInt(m_LicenseTag4.LimitCards + 1 + m_LicenseTag4.LimitCards * 0.1)
                    Return (Me.m_AcceptCards.Count > iCards)
                End If
            End If
        End Get
    End Property

    Public ReadOnly Property AcceptCards() As AcceptCardCollection
        Get
            Return m_AcceptCards
        End Get
    End Property

#End Region

#Region " SEGURETAT "

    Public ReadOnly Property PasswordIntro() As String
        Get
            Return m_PasswordIntro
        End Get
    End Property
    Public ReadOnly Property PasswordOptionsAdv() As String
        Get
            Return m_PasswordOptionsAdv
        End Get
    End Property
    Public ReadOnly Property Languages() As LanguageCollection
        Get
            Return m_LangSelected
        End Get
    End Property

    Public ReadOnly Property DefaultLanguage() As Idioma.eLanguage
        Get
            Return m_DefaultLanguage
        End Get
    End Property
#End Region

#Region " OTRES CONFIGURACIONS "

    Public ReadOnly Property CountryDefine() As DigitalTacho.FileTGD.IFileInfo.eFormats
        Get
            Return m_CountryDefine
        End Get
    End Property

    Public ReadOnly Property SearchPattern_DriverFile() As String
        Get
            ' Pattern for driver files in the stored download format; the overloads below take the
            ' format explicitly.
            Return DigitalTacho.FileTGD.Tools.GetSearchPattern(m_CountryDefine, DigitalTacho.FileTGD.Dictionary.eEquipmentType.Driver)
        End Get
    End Property
    Public ReadOnly Property SearchPattern_DriverFile(ByVal _format As DigitalTacho.FileTGD.IFileInfo.eFormats) As String
        Get
            Return DigitalTacho.FileTGD.Tools.GetSearchPattern(_format, DigitalTacho.FileTGD.Dictionary.eEquipmentType.Driver)
        End Get
    End Property
    Public ReadOnly Property SearchPattern_VehicleFile() As String
        Get
            Return DigitalTacho.FileTGD.Tools.GetSearchPattern(m_CountryDefine, DigitalTacho.FileTGD.Dictionary.eEquipmentType.Vehicle)
        End Get
    End Property
    Public ReadOnly Property SearchPattern_VehicleFile(ByVal _format As DigitalTacho.FileTGD.IFileInfo.eFormats) As String
        Get
            Return DigitalTacho.FileTGD.Tools.GetSearchPattern(_format, DigitalTacho.FileTGD.Dictionary.eEquipmentType.Vehicle)
        End Get
    End Property

    Public ReadOnly Property PathXOF() As String
        Get
            Return m_PathXof
        End Get
    End Property
    Public ReadOnly Property PathVEH() As String
        Get
            Return m_PathVeh
        End Get
    End Property
    Public ReadOnly Property PathProfessional() As String
        Get
            Return m_PathProfessional
        End Get
    End Property
    Public ReadOnly Property PathCustodia() As String
        Get
            Return m_PathCustodia
        End Get
    End Property


    ''' <summary>
    ''' True when both download folders match after trimming and ignoring case, and the driver and
    ''' vehicle patterns for the stored format also match ignoring case.
    ''' </summary>
    Public ReadOnly Property IsSameFolderPatternXOFVEH() As Boolean
        Get
            If m_PathXof.Trim.ToLower = m_PathVeh.Trim.ToLower Then
                If Me.SearchPattern_DriverFile.ToUpper = Me.SearchPattern_VehicleFile.ToUpper Then
                    Return True
                End If
            End If
            Return False
        End Get
    End Property

    Public ReadOnly Property OmplirDiesDescansManual() As Boolean
        Get
            Return m_OmplirDiesDescansManual
        End Get
    End Property

    Public ReadOnly Property OmetreSegmentsICCiICdelBlocG2() As Boolean
        Get
            Return m_OmetreSegmentsICCiICdelBlocG2
        End Get
    End Property

    Public ReadOnly Property IslaInferior2300M2() As Boolean
        Get
            Return m_IslaInferior2300M2
        End Get
    End Property

    Public ReadOnly Property MaximizedMain() As Boolean
        Get
            Return m_MaximizedMain
        End Get
    End Property

    Public ReadOnly Property AdvancedMode() As Boolean
        Get
            Return m_AdvancedMode
        End Get
    End Property

    Public ReadOnly Property AutomaticReading() As Boolean
        Get
            Return m_AutomaticReading
        End Get
    End Property

    Public ReadOnly Property AccelerationKHxS() As Byte
        Get
            Return m_AccelerationKHxS
        End Get
    End Property

    Public ReadOnly Property CountryCodeCompany() As String
        Get
            Return m_CountryCodeCompany
        End Get
    End Property

    Public ReadOnly Property ResumAfterTransferCard() As Boolean
        Get
            Return m_ResumAfterTransferCard
        End Get
    End Property

    Public ReadOnly Property PathLastImport() As String
        Get
            Return m_PathLastImport
        End Get
    End Property
    Public ReadOnly Property MailActive() As Boolean
        Get
            Return m_MailActive
        End Get
    End Property
    Public ReadOnly Property MailInmediate() As Boolean
        Get
            Return m_MailInmediate
        End Get
    End Property
    Public ReadOnly Property MailTypeTO() As eMailAccountType
        Get
            Return m_MailTypeTO
        End Get
    End Property

    Public ReadOnly Property MailTO() As String
        Get
            Return m_MailTO
        End Get
    End Property

    Public ReadOnly Property MailTypeCC() As eMailAccountType
        Get
            Return m_MailTypeCC
        End Get
    End Property
    Public ReadOnly Property MailCC() As String
        Get
            Return m_MailCC
        End Get
    End Property
    Public ReadOnly Property MailHostName() As String
        Get
            Return m_MailHostName
        End Get
    End Property
    Public ReadOnly Property MailPortNumber() As Integer
        Get
            Return m_MailPortNumber
        End Get
    End Property
    Public ReadOnly Property MailFrom() As String
        Get
            Return m_MailFrom
        End Get
    End Property
    Public ReadOnly Property MailUserName() As String
        Get
            Return m_MailUserName
        End Get
    End Property
    Public ReadOnly Property MailPassword() As String
        Get
            Return m_MailPassword
        End Get
    End Property
    Public ReadOnly Property MailEnableSSL() As Boolean
        Get
            Return m_MailEnableSSL
        End Get
    End Property
    Public ReadOnly Property FTPActive() As Boolean
        Get
            Return m_FTPActive
        End Get
    End Property

    Public ReadOnly Property FTPHostName() As String
        Get
            Return m_FTPHostName
        End Get
    End Property

    Public ReadOnly Property FTPUserName() As String
        Get
            Return m_FTPUserName
        End Get
    End Property

    Public ReadOnly Property FTPPassword() As String
        Get
            Return m_FTPPassword
        End Get
    End Property

#End Region

#End Region

    ''' <summary>
    ''' Setting goes through pSetActualLanguage, so an unavailable language is ignored and the
    ''' getter keeps the old value.
    ''' </summary>
    Public Property ActualLanguage() As Idioma.eLanguage
        Get
            Return m_ActualLanguage
        End Get
        Set(ByVal Value As Idioma.eLanguage)
            Call pSetActualLanguage(Value)
        End Set
    End Property

    ''' <summary>
    ''' CAS and CAT are built in. Any other language is applied only when a translation file from
    ''' CAS to it exists, and that file is kept for GetIDI; without one, nothing changes.
    ''' </summary>
    Private Sub pSetActualLanguage(ByVal NewValue As Idioma.eLanguage)
        Select Case NewValue
            Case Idioma.eLanguage.CAS, Idioma.eLanguage.CAT
                Call SetUILanguage(NewValue)
            Case Else
                If (m_LanguageFilesInComputer.Exist(Idioma.eLanguage.CAS, NewValue)) Then
                    m_LanguageFileTranslate = m_LanguageFilesInComputer.Item(Idioma.eLanguage.CAS, NewValue)
                    Call SetUILanguage(NewValue)
                End If
        End Select

    End Sub

    ''' <summary>
    ''' Persists the choice in My.Settings at once and sets both the UI and the formatting culture
    ''' of the current thread. Config dates are stored round-trip, so they survive this change. A
    ''' culture that CultureInfo rejects is ignored after the language has already been recorded.
    ''' </summary>
    Private Sub SetUILanguage(ByVal cult As Idioma.eLanguage)
        m_ActualLanguage = cult
        My.Settings.ActualLanguage = cult
        My.Settings.Save()
        Try
            Dim _cult As String = Idioma.Languages.GetCompleteStringId(cult)
            ' The language ID "en-en" is mapped to the neutral "en" culture.
            If _cult.ToLower = "en-en" Then _cult = "en"
            System.Threading.Thread.CurrentThread.CurrentUICulture = New Globalization.CultureInfo(_cult)
            System.Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo(_cult)
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Returns the Spanish or Catalan text directly. For other languages it translates the Spanish
    ''' text through the loaded file. No file or an empty translation gives the Spanish text wrapped
    ''' as a marker: "Hola" becomes "*[Hola]*".
    ''' </summary>
    Public Function GetIDI(ByVal _MessageCAS As String, ByVal _MessageCAT As String) As String
        Dim result As String

        Select Case m_ActualLanguage
            Case Idioma.eLanguage.CAS
                result = _MessageCAS
            Case Idioma.eLanguage.CAT
                result = _MessageCAT
            Case Else
                If m_LanguageFileTranslate Is Nothing Then
                    result = String.Empty
                Else
                    result = m_LanguageFileTranslate.TranslateText(_MessageCAS)
                End If

                If result.Length = 0 Then result = "*[" & _MessageCAS & "]*"
            End Select

        Return result
    End Function

#Region " XML i FICHEROS CONFIGURACION "

    ''' <summary>
    ''' An empty list becomes CAS alone, with CAS as default. Languages other than CAS and CAT are
    ''' removed when no translation file exists for them; if that empties the list, CAS is added. If
    ''' the default is no longer in the list, the first entry becomes the default.
    ''' </summary>
    Private Sub pVerifyLanguagesFile()
        'Recojo el nombre del idioma a cargar
        If m_LangSelected.Count = 0 Then
            ' Selecciono el Castellano
            m_DefaultLanguage = Idioma.eLanguage.CAS
            m_LangSelected.Add(Idioma.eLanguage.CAS)
            Exit Sub
        End If

        ' Verificar si los idiomas seleccionados existen
        Dim bCambio As Boolean = True
        ' The scan restarts after any removal, since removing shifts the remaining entries; it
        ' ends after a full pass removes nothing.
        While bCambio
            bCambio = False
            For i As Integer = 0 To m_LangSelected.Count - 1
                Select Case m_LangSelected(i)
                    Case Idioma.eLanguage.CAS, Idioma.eLanguage.CAT
                    Case Else
                        If (Not m_LanguageFilesInComputer.Exist(m_LangSelected(i))) Then
                            ' Elimino el idioma
                            m_LangSelected.Clear(m_LangSelected(i))
                            bCambio = True
                        End If
                End Select
            Next
        End While
        If m_LangSelected.Count = 0 Then m_LangSelected.Add(Idioma.eLanguage.CAS)

        For i As Integer = 0 To m_LangSelected.Count - 1
            If m_LangSelected(i) = m_DefaultLanguage Then Exit Sub
        Next

        m_DefaultLanguage = m_LangSelected(0)
    End Sub

    ''' <summary>
    ''' Returns False only when no stored document exists even after migration. It returns True
    ''' whenever a document was parsed, including one with another root. XML that fails to parse
    ''' throws back to DoReadFile. Each known section goes to its loader, and unknown elements are
    ''' ignored.
    ''' </summary>
    Private Function pLoadFromXML() As Boolean
        ' Cargo un XML si existe el fichero correcto
        Dim cXMLContent As String = Ixtavex.Security.Encryption.ArrayReadText(fMagicWordFile, My.Settings.Info)

        ' Si la configuración es cxontant 0
        Dim bEmpty As Boolean = False
        ' Three zero bytes are the marker written below for "no configuration yet".
        If Not My.Settings.Info Is Nothing AndAlso My.Settings.Info.Length = 3 Then
            If My.Settings.Info(0) = 0 AndAlso My.Settings.Info(1) = 0 AndAlso My.Settings.Info(2) = 0 Then
                bEmpty = True
            End If
        End If

        ' Empty decoded text is treated the same as the zero marker.
        If (cXMLContent.Length = 0) Then bEmpty = True
        ' An empty store triggers migration: the marker is saved, pTransferFileConfig may replace
        ' My.Settings.Info, and the blob is read again.
        If bEmpty Then
            My.Settings.Info = New Byte() {0, 0, 0}
            My.Settings.Save()
            Me.pTransferFileConfig()
            cXMLContent = Ixtavex.Security.Encryption.ArrayReadText(fMagicWordFile, My.Settings.Info)
            If cXMLContent.Length = 0 Then Return False
        End If

        Dim xmlDoc As XmlDocument = New XmlDocument
        Dim xmlSection As XmlElement = Nothing
        Dim xmlNode As XmlNode = Nothing

        ' Unparseable XML throws here, out of this function.
        xmlDoc.InnerXml = cXMLContent
        xmlSection = xmlDoc.DocumentElement
        If xmlSection.Name = fRootName Then
            For Each xmlNode In xmlSection.ChildNodes
                If xmlNode.NodeType = XmlNodeType.Element Then
                    Select Case xmlNode.Name
                        Case fLicenseInfoID
                            Call pLoadXML_LicenseInfo(xmlNode)
                        Case fConfigurationID
                            Call pLoadXML_Configuration(xmlNode)
                        Case fMailID
                            Call pLoadXML_Mail(xmlNode)
                        Case fFTPID
                            Call pLoadXML_FTP(xmlNode)
                        Case fAcceptCardsID
                            Call pLoadXML_AcceptCards(xmlNode)
                        Case fTransferCardsID
                            Call pLoadXML_TransferCards(xmlNode)
                    End Select
                End If
            Next
        End If
        Return True
    End Function

    ''' <summary>
    ''' Extracts the ProductID from another settings blob using the same decoding as pLoadFromXML.
    ''' Any failure gives an empty string, which pAutoGeneraLlicencia treats as no ID.
    ''' </summary>
    Private Shared Function GetHardwareId(ByVal _Content As Byte()) As String
        Dim cHarwareID As String = String.Empty
        Try
            Dim cXMLContent As String = String.Empty
            cXMLContent = Ixtavex.Security.Encryption.ArrayReadText(fMagicWordFile, _Content)

            Dim xmlDoc As XmlDocument = New XmlDocument
            Dim xmlSection As XmlElement = Nothing
            Dim xmlNode As XmlNode = Nothing

            xmlDoc.InnerXml = cXMLContent
            xmlSection = xmlDoc.DocumentElement
            If xmlSection.Name = fRootName Then
                For Each xmlNode In xmlSection.ChildNodes
                    If xmlNode.NodeType = XmlNodeType.Element Then
                        Select Case xmlNode.Name
                            Case fLicenseInfoID
                                Dim xmlNodeField As XmlNode = Nothing
                                For Each xmlNodeField In xmlNode.ChildNodes
                                    If xmlNodeField.NodeType = XmlNodeType.Element Then
                                        Select Case xmlNodeField.Name
                                            Case fProductID
                                                cHarwareID = xmlNodeField.InnerText
                                                ' Surto de los dos bucles
                                                Exit For
                                        End Select

                                    End If
                                Next

                                ' Without this second exit, the outer loop would go on to later
                                ' sections after the ID was found.
                                If Not String.IsNullOrEmpty(cHarwareID) Then
                                    ' Surto de los dos bucles
                                    Exit For
                                End If

                        End Select
                    End If
                Next
            End If

        Catch ex As Exception

        End Try

        Return cHarwareID

    End Function

    ''' <summary>
    ''' Assigns fields directly instead of through fSet_License, so the stored creation date is kept
    ''' rather than restamped.
    ''' </summary>
    Private Sub pLoadXML_LicenseInfo(ByVal oSection As XmlNode)
        Dim xmlNode As XmlNode = Nothing

        For Each xmlNode In oSection.ChildNodes
            If xmlNode.NodeType = XmlNodeType.Element Then
                Select Case xmlNode.Name
                    Case fProductID
                        Me.m_FileHardwareID = xmlNode.InnerText
                    Case fLicenseNumber
                        Me.m_FileLicense = xmlNode.InnerText
                    Case fCreateDate
                        Me.m_CreateDate = pReadDate(xmlNode.InnerText.ToString)
                End Select
            End If
        Next

    End Sub

    ''' <summary>
    ''' Sections are always written in the same order, so identical settings give identical XML
    ''' text, which pSaveToXML relies on to skip writes.
    ''' </summary>
    Private Function pCreateXML() As XmlDocument
        Dim xmlDoc As New XmlDocument
        ' SI NO TIENEN DATOS SE DEVOLVERÁ UN DOCUMENTO VACÍO
        ' ENCABEZADO DEL DOCUMENTO (prólogo)
        Dim xmlPrologo As XmlProcessingInstruction = xmlDoc.CreateProcessingInstruction(fXML, fVersion)
        xmlDoc.AppendChild(xmlPrologo)

        Dim xmlComentario As XmlComment = xmlDoc.CreateComment(fCopyright)
        xmlDoc.AppendChild(xmlComentario)

        Dim xmlCuerpo As XmlElement = xmlDoc.CreateElement(fRootName)
        xmlDoc.AppendChild(xmlCuerpo)

        xmlCuerpo.AppendChild(pCreateXML_LicenseInfo(xmlDoc))
        xmlCuerpo.AppendChild(pCreateXML_Configuration(xmlDoc))
        xmlCuerpo.AppendChild(pCreateXML_Mail(xmlDoc))
        xmlCuerpo.AppendChild(pCreateXML_FTP(xmlDoc))
        ' Card sections are written only when non-empty; on load, a missing section leaves the
        ' empty collections from pClearNew.
        If Me.m_AcceptCards.Count > 0 Then xmlCuerpo.AppendChild(pCreateXML_AcceptCards(xmlDoc))
        If Me.m_TransferCards.Count > 0 Then xmlCuerpo.AppendChild(pCreateXML_TransferCards(xmlDoc))

        Return xmlDoc
    End Function

    ''' <summary>
    ''' The password element appears only for a non-empty password; on load, its absence leaves the
    ''' default empty value.
    ''' </summary>
    Private Function pCreateXML_FTP(ByVal oDoc As XmlDocument) As XmlNode
        Dim xmlNode As XmlNode = Nothing

        ' XML
        ' <' & fFTPID & '>'
        xmlNode = oDoc.CreateNode(XmlNodeType.Element, fFTPID, String.Empty)
        Call pCreateU(oDoc, xmlNode, fFTPActive, pSetYN(Me.m_FTPActive))
        Call pCreateU(oDoc, xmlNode, fFTPHostName, Me.m_FTPHostName)
        Call pCreateU(oDoc, xmlNode, fFTPUserName, Me.m_FTPUserName)

        If Not (Me.m_FTPPassword = String.Empty) Then
            ' Encrypted with the same key pLoadXML_FTP decrypts with.
            Call pCreateU(oDoc, xmlNode, fFTPPassword, Ixtavex.Security.Encryption.Base64_Encrypt(fPrivateKey, Me.m_FTPPassword))
        End If
        ' XML
        ' '</' & fFTPID & '>'

        Return xmlNode
    End Function

    Private Function pCreateXML_LicenseInfo(ByVal oDoc As XmlDocument) As XmlNode
        Dim xmlNode As XmlNode = Nothing

        ' XML
        ' <' & fLicenseInfoID & '>'
        xmlNode = oDoc.CreateNode(XmlNodeType.Element, fLicenseInfoID, String.Empty)
        Call pCreateU(oDoc, xmlNode, fProductID, m_FileHardwareID)
        Call pCreateU(oDoc, xmlNode, fLicenseNumber, m_FileLicense)
        ' Round-trip format, read back by pReadDate in any culture.
        Call pCreateU(oDoc, xmlNode, fCreateDate, m_CreateDate.ToString("o"))
        ' XML
        ' '</' & fLicenseInfoID & '>'
        Return xmlNode
    End Function

    ''' <summary>
    ''' Elements missing from the section keep the values from pClearNew. A malformed
    ''' AccelerationMS, non-numeric or above 255, makes CByte throw and aborts the whole load into
    ''' the Catch in DoReadFile.
    ''' </summary>
    Private Sub pLoadXML_Configuration(ByVal oSection As XmlNode)
        Dim xmlNode As XmlNode = Nothing

        For Each xmlNode In oSection.ChildNodes
            If xmlNode.NodeType = XmlNodeType.Element Then
                Select Case xmlNode.Name
                    Case fPasswordIntro
                        ' Decrypted with the key pCreateXML_Configuration encrypts with; empty
                        ' passwords are never written, so empty text here leaves the default.
                        If xmlNode.InnerText <> String.Empty Then m_PasswordIntro = Ixtavex.Security.Encryption.Base64_Decrypt(fPrivateKey, xmlNode.InnerText)
                    Case fPasswordOptionsAdv
                        If xmlNode.InnerText <> String.Empty Then m_PasswordOptionsAdv = Ixtavex.Security.Encryption.Base64_Decrypt(fPrivateKey, xmlNode.InnerText)
                    Case fLanguagesSelected
                        ' The selected languages are stored as one string produced by
                        ' GetStringLanguages and parsed back by the LanguageCollection
                        ' constructor.
                        If xmlNode.InnerText <> String.Empty Then m_LangSelected = New LanguageCollection(xmlNode.InnerText)
                    Case fDefaultLanguage
                        If xmlNode.InnerText <> String.Empty Then m_DefaultLanguage = Idioma.Languages.GetLanguage(xmlNode.InnerText)
                    Case fMaximizedMain
                        m_MaximizedMain = pGetYNfromString(xmlNode.InnerText)
                    Case fIslaInferior2300M2
                        m_IslaInferior2300M2 = pGetYNfromString(xmlNode.InnerText)
                    Case fOmplirDiesDescansManual
                        m_OmplirDiesDescansManual = pGetYNfromString(xmlNode.InnerText)
                    Case fOmetreSegmentsICCiICdelBlocG2
                        m_OmetreSegmentsICCiICdelBlocG2 = pGetYNfromString(xmlNode.InnerText)
                    Case fStartAdvancedMode
                        m_AdvancedMode = pGetYNfromString(xmlNode.InnerText)
                    Case fAutomaticReading
                        m_AutomaticReading = pGetYNfromString(xmlNode.InnerText)
                    Case fResumAfterTransferCard
                        m_ResumAfterTransferCard = pGetYNfromString(xmlNode.InnerText)
                    Case fAccelerationMS
                        m_AccelerationKHxS = CByte(xmlNode.InnerText)
                    Case fCountryCodeCompany
                        m_CountryCodeCompany = xmlNode.InnerText
                    Case fLogoPathFileName
                        m_LogoPathFileName = xmlNode.InnerText
                    Case fCountryDefine
                        m_CountryDefine = pGetCountryDefine(xmlNode.InnerText)
                    Case fPathXOF
                        m_PathXof = xmlNode.InnerText
                    Case fPathVEH
                        m_PathVeh = xmlNode.InnerText
                    Case fPathTemporal
                        ' PathTemporal feeds the professional path, not a temporary folder field.
                        m_PathProfessional = xmlNode.InnerText
                    Case fPathLastImport
                        m_PathLastImport = xmlNode.InnerText
                    Case fLastCheckDate
                        ' Restores the next-check date used by pDoCheckingHardware.
                        m_NextCheckDate = pReadDate(xmlNode.InnerText.ToString)
                    Case fLastMessageFromServer
                        m_MessageFromServer = xmlNode.InnerText
                End Select
            End If
        Next

        ' Runs after all fields are read, so the selected languages and the default are checked
        ' together whatever their order in the file.
        Call pVerifyLanguagesFile()
    End Sub


    ''' <summary>
    ''' pCreateU drops empty values, so an empty path, logo, server message or country code is not
    ''' written and reads back as its default.
    ''' </summary>
    Private Function pCreateXML_Configuration(ByVal doc As XmlDocument) As XmlNode
        Dim xmlNode As XmlNode = Nothing

        ' XML
        ' <' & fConfigurationID & '>'
        xmlNode = doc.CreateNode(XmlNodeType.Element, fConfigurationID, String.Empty)

        If m_PasswordIntro <> String.Empty Then Call pCreateU(doc, xmlNode, fPasswordIntro, Ixtavex.Security.Encryption.Base64_Encrypt(fPrivateKey, m_PasswordIntro))
        If m_PasswordOptionsAdv <> String.Empty Then Call pCreateU(doc, xmlNode, fPasswordOptionsAdv, Ixtavex.Security.Encryption.Base64_Encrypt(fPrivateKey, m_PasswordOptionsAdv))
        Call pCreateU(doc, xmlNode, fLanguagesSelected, m_LangSelected.GetStringLanguages)
        Call pCreateU(doc, xmlNode, fDefaultLanguage, Idioma.Languages.GetStringId(m_DefaultLanguage))
        Call pCreateU(doc, xmlNode, fMaximizedMain, pSetYN(m_MaximizedMain))
        Call pCreateU(doc, xmlNode, fResumAfterTransferCard, pSetYN(m_ResumAfterTransferCard))
        Call pCreateU(doc, xmlNode, fLogoPathFileName, m_LogoPathFileName)
        Call pCreateU(doc, xmlNode, fCountryDefine, pSetCountryDefine(m_CountryDefine))
        Call pCreateU(doc, xmlNode, fPathXOF, pSetPath(m_PathXof))
        Call pCreateU(doc, xmlNode, fPathVEH, pSetPath(m_PathVeh))
        Call pCreateU(doc, xmlNode, fPathTemporal, pSetPath(m_PathProfessional))
        Call pCreateU(doc, xmlNode, fPathLastImport, pSetPath(m_PathLastImport))
        Call pCreateU(doc, xmlNode, fLastCheckDate, m_NextCheckDate.ToString("o"))
        Call pCreateU(doc, xmlNode, fLastMessageFromServer, m_MessageFromServer)
        Call pCreateU(doc, xmlNode, fStartAdvancedMode, pSetYN(m_AdvancedMode))
        Call pCreateU(doc, xmlNode, fAutomaticReading, pSetYN(m_AutomaticReading))
        ' CStr of a byte is never empty, so acceleration is always written, including 0.
        Call pCreateU(doc, xmlNode, fAccelerationMS, CStr(m_AccelerationKHxS))
        Call pCreateU(doc, xmlNode, fIslaInferior2300M2, pSetYN(m_IslaInferior2300M2))
        Call pCreateU(doc, xmlNode, fOmplirDiesDescansManual, pSetYN(m_OmplirDiesDescansManual))
        Call pCreateU(doc, xmlNode, fOmetreSegmentsICCiICdelBlocG2, pSetYN(m_OmetreSegmentsICCiICdelBlocG2))
        Call pCreateU(doc, xmlNode, fCountryCodeCompany, m_CountryCodeCompany)
        ' XML
        ' '</' & fConfigurationID & '>'
        Return xmlNode
    End Function

    ''' <summary>
    ''' Booleans here are yes/no, except EnableSSL, which Boolean.ToString writes as True/False and
    ''' CBool reads back; the port is read with CInt. Text those conversions reject throws out of
    ''' the load.
    ''' </summary>
    Private Sub pLoadXML_Mail(ByVal oSection As XmlNode)
        Dim xmlNode As XmlNode = Nothing

        For Each xmlNode In oSection.ChildNodes
            If xmlNode.NodeType = XmlNodeType.Element Then
                Select Case xmlNode.Name
                    Case fMailActive
                        m_MailActive = pGetYNfromString(xmlNode.InnerText)
                    Case fMailInmediate
                        m_MailInmediate = pGetYNfromString(xmlNode.InnerText)
                    Case fMailTypeTO
                        m_MailTypeTO = pGetTypeMailfromString(xmlNode.InnerText.ToString)
                    Case fMailTO
                        m_MailTO = xmlNode.InnerText.Trim
                    Case fMailTypeCC
                        m_MailTypeCC = pGetTypeMailfromString(xmlNode.InnerText.ToString)
                    Case fMailCC
                        m_MailCC = xmlNode.InnerText.Trim
                    Case fMailHostName
                        m_MailHostName = xmlNode.InnerText.Trim
                    Case fMailPortNumber
                        m_MailPortNumber = CInt(xmlNode.InnerText.Trim)
                    Case fMailFrom
                        m_MailFrom = xmlNode.InnerText.Trim
                    Case fMailUserName
                        m_MailUserName = xmlNode.InnerText.Trim
                    Case fMailEnableSSL
                        m_MailEnableSSL = CBool(xmlNode.InnerText.Trim)
                    Case fMailPassword
                        If xmlNode.InnerText <> String.Empty Then
                            m_MailPassword = Ixtavex.Security.Encryption.Base64_Decrypt(fPrivateKey, xmlNode.InnerText)
                        End If
                End Select
            End If
        Next
    End Sub

    Private Sub pLoadXML_FTP(ByVal oSection As XmlNode)
        Dim xmlNode As XmlNode = Nothing

        For Each xmlNode In oSection.ChildNodes
            If xmlNode.NodeType = XmlNodeType.Element Then
                Select Case xmlNode.Name
                    Case fFTPActive
                        m_FTPActive = pGetYNfromString(xmlNode.InnerText)
                    Case fFTPHostName
                        m_FTPHostName = xmlNode.InnerText.Trim
                    Case fFTPUserName
                        m_FTPUserName = xmlNode.InnerText.Trim
                    Case fFTPPassword
                        If (xmlNode.InnerText <> String.Empty) Then m_FTPPassword = Ixtavex.Security.Encryption.Base64_Decrypt(fPrivateKey, xmlNode.InnerText)
                End Select
            End If
        Next
    End Sub

    Private Function pCreateXML_Mail(ByVal oDoc As XmlDocument) As XmlNode
        Dim xmlNode As XmlNode = Nothing

        ' XML
        ' <' & fMailID & '>'
        xmlNode = oDoc.CreateNode(XmlNodeType.Element, fMailID, String.Empty)
        Call pCreateU(oDoc, xmlNode, fMailActive, pSetYN(m_MailActive))
        Call pCreateU(oDoc, xmlNode, fMailHostName, m_MailHostName)
        Call pCreateU(oDoc, xmlNode, fMailPortNumber, m_MailPortNumber.ToString)
        Call pCreateU(oDoc, xmlNode, fMailFrom, m_MailFrom)
        Call pCreateU(oDoc, xmlNode, fMailUserName, m_MailUserName)
        Call pCreateU(oDoc, xmlNode, fMailEnableSSL, m_MailEnableSSL.ToString)
        If Not (m_MailPassword = String.Empty) Then
            Call pCreateU(oDoc, xmlNode, fMailPassword, Ixtavex.Security.Encryption.Base64_Encrypt(fPrivateKey, m_MailPassword))
        End If
        Call pCreateU(oDoc, xmlNode, fMailInmediate, pSetYN(m_MailInmediate))
        Call pCreateU(oDoc, xmlNode, fMailTypeTO, pSetTypeMail(m_MailTypeTO))
        Call pCreateU(oDoc, xmlNode, fMailTO, m_MailTO)
        Call pCreateU(oDoc, xmlNode, fMailTypeCC, pSetTypeMail(m_MailTypeCC))
        Call pCreateU(oDoc, xmlNode, fMailCC, m_MailCC)
        ' XML
        ' '</' & fMailID & '>'
        Return xmlNode
    End Function

    ''' <summary>
    ''' A new collection replaces the one pClearNew made. Each Card element becomes one entry, with
    ''' missing children defaulting to empty text or DateNull.
    ''' </summary>
    Private Sub pLoadXML_AcceptCards(ByVal oSection As XmlNode)
        Dim xmlNode As XmlNode = Nothing
        Dim xmlCard As XmlNode = Nothing

        m_AcceptCards = New AcceptCardCollection
        For Each xmlNode In oSection.ChildNodes
            If xmlNode.NodeType = XmlNodeType.Element Then
                Select Case xmlNode.Name
                    Case fCardID
                        Dim cCountry As String = String.Empty
                        Dim cCard14 As String = String.Empty
                        Dim cMail As String = String.Empty
                        Dim dLastDate As Date = Ixtavex.Common.Constants.DateNull
                        For Each xmlCard In xmlNode.ChildNodes
                            If xmlCard.NodeType = XmlNodeType.Element Then
                                Select Case xmlCard.Name
                                    Case fCardCountry
                                        cCountry = xmlCard.InnerText
                                    Case fCardNumber
                                        cCard14 = xmlCard.InnerText
                                    Case fCardMail
                                        cMail = xmlCard.InnerText
                                    Case fCardLastDate
                                        dLastDate = pReadDate(xmlCard.InnerText.ToString)
                                End Select
                            End If
                        Next
                        m_AcceptCards.Add(cCountry, cCard14, cMail, dLastDate)
                End Select
            End If
        Next
    End Sub

    Private Function pCreateXML_AcceptCards(ByVal oDoc As XmlDocument) As XmlNode
        Dim xmlNode As XmlNode = Nothing
        Dim xmlCard As XmlNode = Nothing

        ' XML
        ' <' & fAcceptCardsID & '>'
        xmlNode = oDoc.CreateNode(XmlNodeType.Element, fAcceptCardsID, String.Empty)
        For i As Integer = 0 To m_AcceptCards.Count - 1
            xmlCard = oDoc.CreateNode(XmlNodeType.Element, fCardID, String.Empty)
            ' XML
            Call pCreateU(oDoc, xmlCard, fCardCountry, m_AcceptCards.Country(i))
            Call pCreateU(oDoc, xmlCard, fCardNumber, m_AcceptCards.Card14(i))
            Call pCreateU(oDoc, xmlCard, fCardMail, m_AcceptCards.Mail(i))
            ' Round-trip format, read back by pReadDate.
            Call pCreateU(oDoc, xmlCard, fCardLastDate, m_AcceptCards.LastDate(i).ToString("o"))

            ' Nodo
            ' '<' & fCardID & '>'
            xmlNode.AppendChild(xmlCard)
            ' Fin Nodo
            ' '</' & fCard & '>'
        Next
        ' XML
        ' '</' & fAcceptCardsID & '>'
        Return xmlNode
    End Function

    ''' <summary>
    ''' A new collection replaces the one pClearNew made, with one entry per Card element.
    ''' </summary>
    Private Sub pLoadXML_TransferCards(ByVal oSection As XmlNode)
        Dim xmlNode As XmlNode = Nothing
        Dim xmlCard As XmlNode = Nothing

        m_TransferCards = New TransferCardCollection
        Dim cCountry As String
        Dim cCard14 As String
        Dim cHolderName As String
        Dim cFileName As String


        For Each xmlNode In oSection.ChildNodes
            If xmlNode.NodeType = XmlNodeType.Element Then
                Select Case xmlNode.Name
                    Case fCardID
                        ' Reset for each card, so a missing child does not inherit the previous
                        ' card's value.
                        cCountry = String.Empty : cCard14 = String.Empty : cHolderName = String.Empty : cFileName = String.Empty
                        For Each xmlCard In xmlNode.ChildNodes

                            If xmlCard.NodeType = XmlNodeType.Element Then
                                Select Case xmlCard.Name
                                    Case fCardCountry
                                        cCountry = xmlCard.InnerText
                                    Case fCardNumber
                                        cCard14 = xmlCard.InnerText
                                    Case fCardHolderName
                                        cHolderName = xmlCard.InnerText
                                    Case fCardFileName
                                        cFileName = xmlCard.InnerText
                                End Select
                            End If
                        Next
                        m_TransferCards.Add(cCountry, cCard14, cHolderName, cFileName)
                End Select
            End If
        Next
    End Sub


    Private Function pCreateXML_TransferCards(ByVal oDoc As XmlDocument) As XmlNode
        Dim xmlNode As XmlNode = Nothing
        Dim xmlCard As XmlNode = Nothing

        ' XML
        ' <' & fTransferCardsID & '>'
        xmlNode = oDoc.CreateNode(XmlNodeType.Element, fTransferCardsID, String.Empty)
        For i As Integer = 0 To m_TransferCards.Count - 1
            xmlCard = oDoc.CreateNode(XmlNodeType.Element, fCardID, String.Empty)
            ' XML
            Call pCreateU(oDoc, xmlCard, fCardCountry, m_TransferCards(i))
            Call pCreateU(oDoc, xmlCard, fCardNumber, m_TransferCards.Card14(i))
            Call pCreateU(oDoc, xmlCard, fCardHolderName, m_TransferCards.HolderName(i))
            Call pCreateU(oDoc, xmlCard, fCardFileName, m_TransferCards.FileName(i))

            ' Nodo
            ' '<' & fCardID & '>'
            Call xmlNode.AppendChild(xmlCard)
            ' Fin Nodo
            ' '</' & fCard & '>'
        Next
        ' XML
        ' '</' & fTransferCardsID & '>'
        Return xmlNode
    End Function

    ''' <summary>
    ''' The dates are written in the round-trip format, which reads back in any culture (SetUILanguage
    ''' changes the culture between a start's read and its saves). A date an earlier version wrote in
    ''' the culture of its time is read in the current culture.
    ''' </summary>
    Private Shared Function pReadDate(ByVal _Text As String) As Date
        Dim _Date As Date
        If Date.TryParseExact(_Text, "o", Globalization.CultureInfo.InvariantCulture, Globalization.DateTimeStyles.RoundtripKind, _Date) Then Return _Date
        ' Fallback for text not in round-trip form; text that parses neither way throws, which
        ' aborts loading the whole document.
        Return Convert.ToDateTime(_Text)
    End Function

    ''' <summary>
    ''' Empty or whitespace-only values produce no element, so a field set to "" reads back as its
    ''' default rather than as an explicit empty value. Non-empty values are stored untrimmed.
    ''' </summary>
    Private Sub pCreateU(ByVal _Doc As XmlDocument, ByVal _Node1 As XmlNode, ByVal _FieldName As String, ByVal _Value As String)
        If _Value.Trim = String.Empty Then Exit Sub
        Dim xmlNode As XmlNode = Nothing
        xmlNode = _Doc.CreateNode(XmlNodeType.Element, _FieldName, String.Empty)
        xmlNode.InnerText = _Value
        _Node1.AppendChild(xmlNode)
    End Sub

    ''' <summary>
    ''' Trims and removes one trailing backslash: "C:\Data\ " becomes "C:\Data", and "C:\Data\\"
    ''' becomes "C:\Data\". Empty or whitespace input gives an empty string.
    ''' </summary>
    Private Function pSetPath(ByVal _Path As String) As String
        _Path = _Path.Trim
        If _Path <> String.Empty Then
            If _Path.Substring(_Path.Length - 1, 1) = "\" Then
                Return _Path.Substring(0, _Path.Length - 1)
            Else
                Return _Path
            End If
        End If
        Return String.Empty
    End Function

    ''' <summary>
    ''' Only the exact lowercase "yes" is true; "Yes", "true" or empty text are false.
    ''' </summary>
    Private Function pGetYNfromString(ByVal _String As String) As Boolean
        If _String = "yes" Then
            Return True
        End If
        Return False
    End Function
    Private Function pSetYN(ByVal _Value As Boolean) As String
        If _Value Then
            Return "yes"
        End If
        Return "no"
    End Function

    ''' <summary>
    ''' Case-insensitive; unknown text, including the "nothing" that pSetTypeMail writes, maps to
    ''' eMailAccountType.Nothing.
    ''' </summary>
    Private Function pGetTypeMailfromString(ByVal _String As String) As eMailAccountType
        Select Case _String.ToLower
            Case "fixe"
                Return eMailAccountType.Fixe
            Case "variable"
                Return eMailAccountType.Variable
        End Select
        Return eMailAccountType.Nothing
    End Function

    Private Function pSetTypeMail(ByVal _Value As eMailAccountType) As String
        Select Case _Value
            Case eMailAccountType.Fixe
                Return "fixe"
            Case eMailAccountType.Variable
                Return "variable"
        End Select
        Return "nothing"
    End Function

    Private Function pSetCountryDefine(ByVal _Value As DigitalTacho.FileTGD.IFileInfo.eFormats) As String
        Return Utilities.GetStrCountryDefine(_Value)
    End Function

    Private Function pGetCountryDefine(ByVal _String As String) As DigitalTacho.FileTGD.IFileInfo.eFormats
        Return Utilities.GetCodeCountryDefine(_String)
    End Function

#End Region

    Public ReadOnly Property GetLargeVersion() As String
        Get
            Return "Lite v" & GetSmallVersion
        End Get
    End Property

    Public ReadOnly Property GetSmallVersion() As String
        Get
            Return Utilities.GetAppVersion
        End Get
    End Property
    Public ReadOnly Property GetAppName() As String
        Get
            Return My.Application.Info.ProductName
        End Get
    End Property

    Public ReadOnly Property GetCopyright() As String
        Get
            Return My.Application.Info.Copyright.Replace("{yearnow}", Now.Year.ToString)
        End Get
    End Property

    ''' <summary>
    ''' pRecuperaMailsPendents moves .xml files from every MailTemp folder under the profile into
    ''' this folder.
    ''' </summary>
    Public Shared ReadOnly Property GetTemporalFolderMail() As String
        Get
            Return Utilities.GetAppPath() & "\MailTemp"
        End Get
    End Property

    Public Shared ReadOnly Property GetTemporalFolderFTP() As String
        Get
            Return Utilities.GetAppPath() & "\FTPTemp"
        End Get
    End Property

    Public Shared ReadOnly Property GetFTPLogFileName() As String
        Get
            Return Config.GetTemporalFolderFTP & "\log.txt"
        End Get
    End Property

    ''' <summary>
    ''' Does nothing when mail is disabled; otherwise it shows the pending-mail dialog modally and
    ''' passes on whether the call is automatic.
    ''' </summary>
    Public Sub SendMailPendings(automatic As Boolean)
        If Not m_MailActive Then Exit Sub

        Dim oFrmPendings As New FrmSendMailPdts
        oFrmPendings.Share_Automatic = automatic
        oFrmPendings.ShowDialog()
        oFrmPendings.Dispose()
    End Sub

    Public Function GetDestinationPathXOF(ByVal _CreateDate As Date, ByVal _DriverCard14 As String) As String
        Return pGetDestinationPath(m_PathXof, _CreateDate, _DriverCard14, String.Empty)
    End Function

    Public Function GetDestinationPathVEH(ByVal _CreateDate As Date, ByVal _Matricula As String) As String
        Return pGetDestinationPath(m_PathVeh, _CreateDate, String.Empty, _Matricula)
    End Function

    ''' <summary>
    ''' The whole template is lowercased before replacement, so placeholders match in any case, but
    ''' the result is lowercase except for the inserted card number and plate.
    ''' "D:\Tgd\%YEAR%\%Vehicle%" with plate 1234ABC gives "d:\tgd\&lt;year&gt;\1234ABC". Month is
    ''' not zero-padded, so March gives 3, not 03. An empty template gives an empty string.
    ''' </summary>
    Private Function pGetDestinationPath(ByVal _Path As String, ByVal _CreateDate As Date, ByVal _DriverCard As String,
                                         ByVal _Matricula As String) As String
        _Path = _Path.Trim.ToLower
        If Not (_Path = String.Empty) Then
            _Path = _Path.Replace("%year%", _CreateDate.Year.ToString)
            _Path = _Path.Replace("%month%", _CreateDate.Month.ToString)
            _Path = _Path.Replace("%drivercard%", _DriverCard.Trim)
            _Path = _Path.Replace("%vehicle%", _Matricula.Trim)
        End If

        Return _Path.Trim()
    End Function

End Class
