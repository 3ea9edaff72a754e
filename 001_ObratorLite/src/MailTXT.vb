' Keeps outgoing e-mails as small XML files in the temporary mail folder. DoWriteMail copies the
' attachments there and then writes a Mail document whose to, cc, subject, attach1, attach2 and
' body elements point at the copies. The constructor reads such a file back, IsValidate checks it,
' and DoDelete removes the file with the attachments it names. Reader and writer share element
' names through the f constants, so these must stay matched.
Imports System.Xml

Public Class MailTXT
    Friend [To] As String = String.Empty
    Friend CC As String = String.Empty
    Friend Subject As String = String.Empty
    Friend BodyHTML As String = String.Empty
    Friend Attach1 As String = String.Empty
    Friend Attach2 As String = String.Empty
    Private m_FileName As String = String.Empty

    Private Const fVersion As String = "version='1.0'"
    Private Const fRootName As String = "Mail"
    Private Const fMailTo As String = "to"
    Private Const fMailCC As String = "cc"
    Private Const fMailSubject As String = "subject"
    Private Const fMailBody As String = "body"
    Private Const fMailAttach1 As String = "attach1"
    Private Const fMailAttach2 As String = "attach2"

    ''' <summary>
    ''' Any read failure, such as a missing file or malformed XML, resets every field to empty so
    ''' IsValidate fails. m_FileName is still kept so DoDelete can remove the file.
    ''' </summary>
    Friend Sub New(ByVal _Filename As String)
        m_FileName = _Filename
        Try
            pDoReadXML(_Filename)
        Catch ex As Exception
            [To] = String.Empty
            CC = String.Empty
            BodyHTML = String.Empty
            Subject = String.Empty
            Attach1 = String.Empty
            Attach2 = String.Empty
        End Try
    End Sub

    ReadOnly Property IsValidate() As Boolean
        Get
            ' A valid mail needs a recipient, subject and body and an existing first attachment. A
            ' second attachment is checked only when one is named.
            If [To].Length = 0 OrElse BodyHTML.Length = 0 OrElse Subject.Length = 0 Then
                Return False
            End If

            If Ixtavex.Common.IO.File.Exists(Attach1) = False Then
                Return False
            End If

            If Attach2.Length > 0 AndAlso Ixtavex.Common.IO.File.Exists(Attach2) = False Then
                Return False
            End If

            Return True
        End Get
    End Property

#Region " Funciones que pintan el XML de petición de llamada "
    Private Function pDoReadXML(ByVal _FileName As String) As Boolean
        Dim oDoc As New XmlDocument
        Dim oNode As XmlNode
        Dim Root As XmlElement = Nothing

        ' With no resolver, loading cannot pull in external DTDs or entities.
        oDoc.XmlResolver = Nothing
        oNode = Nothing
        oDoc.Load(_FileName)
        Root = oDoc.DocumentElement
        ' A root other than Mail is skipped silently, leaving all fields empty. Unknown elements
        ' and non-element nodes are ignored, and a repeated element keeps its last value.
        If Root.Name = fRootName Then
            For Each oNode In Root.ChildNodes
                If oNode.NodeType = XmlNodeType.Element Then
                    Select Case oNode.Name
                        Case MailTXT.fMailTo
                            Me.To = oNode.InnerText

                        Case MailTXT.fMailCC
                            Me.CC = oNode.InnerText

                        Case MailTXT.fMailSubject
                            Me.Subject = oNode.InnerText

                        Case MailTXT.fMailBody
                            Me.BodyHTML = oNode.InnerText

                        Case MailTXT.fMailAttach1
                            Me.Attach1 = oNode.InnerText

                        Case MailTXT.fMailAttach2
                            Me.Attach2 = oNode.InnerText

                    End Select
                End If
            Next
        End If
    End Function

    ''' <summary>
    ''' Delete this element used for send a mail
    ''' </summary>
    Public Sub DoDelete()
        ' Deletes the attachment paths held in the descriptor, then the descriptor itself. For
        ' files written by DoWriteMail those paths are the copies in the temporary folder.
        If Me.Attach1.Length > 0 Then
            Ixtavex.Common.IO.File.Delete(Me.Attach1)
        End If
        If Me.Attach2.Length > 0 Then
            Ixtavex.Common.IO.File.Delete(Me.Attach2)
        End If
        Ixtavex.Common.IO.File.Delete(m_FileName)
    End Sub

    ''' <summary>
    ''' Crea el fichero XML que contiene los parámetros del e-mail y copia los ficheros a enviar a la carpeta temporal
    ''' </summary>
    Public Shared Function DoWriteMail(ByVal _To As String, ByVal _CC As String, ByVal _Subject As String, _
                                       ByVal _BodyHTML As String, ByVal _AttachOriginal1 As String, _
                                       ByVal _AttachOriginal2 As String) As Boolean
        ' Any exception from copying or saving becomes False. Messages are shown only for the
        ' folder and copy failures that pDoWrite detects itself.
        Try
            Return MailTXT.pDoWrite(_To, _CC, _Subject, _BodyHTML, _AttachOriginal1, _AttachOriginal2)
        Catch ex As Exception
            Return False
        End Try
    End Function

    Private Shared Function pDoWrite(ByVal _To As String, ByVal _CC As String, ByVal _Subject As String, _
                                     ByVal _BodyHTML As String, ByVal _AttachOriginal1 As String, _
                                     ByVal _AttachOriginal2 As String) As Boolean
        Dim oConfig As Config = Config.GetInstance()
        Dim carpetaTemporal As String = Config.GetTemporalFolderMail
        Dim strAttach1 As String
        Dim strAttach2 As String

        ' Nothing is written unless the temporary mail folder is available. A False here is
        ' reported to the user as the folder not being creatable.
        If Ixtavex.Common.IO.Directory.Exists(carpetaTemporal, True) = False Then
            Dim strError As String = oConfig.GetIDI("ERROR:", "ERROR:") & " "
            strError &= oConfig.GetIDI("No se puede crear carpeta temporal: '{0}'", _
                                       "No es pot crear la carpeta temporal: '{0}'")
            MsgBox(String.Format(strError, carpetaTemporal), MsgBoxStyle.Critical)
            Return False
        End If

        ' Attachment one is always copied under its short name. Attachment two is copied only when
        ' a path was given.
        strAttach1 = Config.GetTemporalFolderMail & "\" & Ixtavex.Common.IO.File.GetShortFileName(_AttachOriginal1)
        If pCopyToTMP(oConfig, _AttachOriginal1, strAttach1) = False Then
            Return False
        End If

        If _AttachOriginal2.Length > 0 Then
            strAttach2 = Config.GetTemporalFolderMail & "\" & Ixtavex.Common.IO.File.GetShortFileName(_AttachOriginal2)
            If pCopyToTMP(oConfig, _AttachOriginal2, strAttach2) = False Then
                Return False
            End If
        Else
            strAttach2 = String.Empty
        End If

        ' The descriptor is written last, so a failed copy leaves no XML for the collection to
        ' pick up.
        pDoWriteXML(oConfig, _To, _CC, _Subject, _BodyHTML, strAttach1, strAttach2)
        Return True
    End Function

    Private Shared Function pCopyToTMP(ByVal _Config As Config, ByVal _OriginalFile As String, ByVal _NewFile As String) As Boolean
        ' The source is already the target in the temporary folder, so there is nothing to copy.
        If _OriginalFile.ToLower.Trim = _NewFile.ToLower.Trim Then
            Return True
        End If

        ' An existing file of the same name is not replaced, and the write fails with no message.
        ' An example is two attachments both called report.pdf, or a copy left by an earlier mail.
        If Ixtavex.Common.IO.File.Exists(_NewFile) Then
            Return False
        End If

        If Ixtavex.Common.IO.File.Copy(_OriginalFile, _NewFile) = False Then
            Dim strError As String = _Config.GetIDI("ERROR:", "ERROR:") & " "
            strError &= _Config.GetIDI("El fichero no se puede copiar en la carpeta temporal de correo-e.", _
                                       "El fitxer no es pot copiar a la carpeta temporal de correu-e.")
            MsgBox(strError, MsgBoxStyle.Critical)
            Return False
        End If
        Return True
    End Function

    Private Shared Sub pDoWriteXML(ByVal _Config As Config, ByVal _To As String, ByVal _CC As String, _
                                   ByVal _Subject As String, ByVal _Body As String, ByVal _Attach1 As String, _
                                   ByVal _Attach2 As String)
        ' Set up the Xml doc with its prolog and root element
        Dim xDoc As New XmlDocument
        Dim xNode As XmlNode = Nothing
        Dim xProlog As XmlProcessingInstruction = xDoc.CreateProcessingInstruction("xml", MailTXT.fVersion)
        xDoc.AppendChild(xProlog)
        Dim xRoot As XmlElement = xDoc.CreateElement(MailTXT.fRootName)
        xDoc.AppendChild(xRoot)

        ' Blank values are left out by pCreateU, so an empty cc or attach2 produces no element and
        ' reads back as an empty string.
        pCreateU(xDoc, xRoot, MailTXT.fMailTo, _To)
        pCreateU(xDoc, xRoot, MailTXT.fMailCC, _CC)
        pCreateU(xDoc, xRoot, MailTXT.fMailSubject, _Subject)
        pCreateU(xDoc, xRoot, MailTXT.fMailAttach1, _Attach1)
        pCreateU(xDoc, xRoot, MailTXT.fMailAttach2, _Attach2)
        pCreateU(xDoc, xRoot, MailTXT.fMailBody, _Body)

        Dim strFileName As String = String.Empty
        Dim i As Integer = 0
        ' Uses the first unused number: with mail-0001.xml and mail-0002.xml present, the file
        ' becomes mail-0003.xml, which matches the mail*.xml pattern the collection reads.
        Do
            i += 1
            strFileName = Config.GetTemporalFolderMail & "\" & "mail-" & String.Format("{0:0000}", i) & ".xml"
        Loop While Ixtavex.Common.IO.File.Exists(strFileName)
        xDoc.Save(strFileName)
    End Sub
    Private Shared Sub pCreateU(ByVal _Doc As XmlDocument, ByVal _Node1 As XmlNode, _
                                ByVal _FieldName As String, ByVal _Value As String)
        ' Whitespace-only values count as blank. Other values become element text through
        ' InnerText, which escapes markup characters.
        If _Value.Trim <> String.Empty Then
            Dim xNode As XmlNode = Nothing
            xNode = _Doc.CreateNode(XmlNodeType.Element, _FieldName, String.Empty)
            xNode.InnerText = _Value
            _Node1.AppendChild(xNode)
        End If
    End Sub
#End Region

End Class
