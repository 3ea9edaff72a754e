' Models e-mail addresses, recipient lists and outgoing messages, and holds connection settings
' for a shared SMTP client. Address parses and builds the text form of a quoted display name
' followed by an address. AddressCollection splits semicolon-separated text into Address items,
' drops duplicates that differ only in case, and joins the items back. Message owns one sender,
' three AddressCollections and an attachment list, and pClear rebuilds them before any constructor
' fills them. SMTP is reached only through GetInstance, and Connect must succeed before
' DeliveryMethod or TimeOut are used; DisConnect must run before Connect can be called again.
Namespace Mail
''' <summary>
''' No setters exist, and every constructor funnels through pNew, so both parts are stored trimmed
''' and stay fixed after construction.
''' </summary>
Public Class Address

    Private m_Address As String = String.Empty
    Private m_DisplayName As String = String.Empty

    ''' <summary>
    ''' Friend-only empty address; Message.pClear uses it as the placeholder sender.
    ''' </summary>
    Friend Sub New()
        pNew(String.Empty, String.Empty)
    End Sub

    ''' <summary>
    ''' Parses text that is either a bare address or a quoted display name followed by the address.
    ''' For input "Ab" rest, the closing quote is found at index 3. The display name is Substring(1,
    ''' 2) = Ab, the address is Substring(4) = " rest", and pNew trims that to "rest". Nothing as
    ''' input throws from Trim.
    ''' </summary>
    Public Sub New(ByVal _NameAndAddress As String)

        Dim m_DisNa As String = _NameAndAddress.Trim
        Dim m_Dis As String = String.Empty
        Dim m_Add As String = String.Empty

        ' A leading quote marks a display name; without one, the whole trimmed text is taken as
        ' the address and the display name is empty.
        If m_DisNa.Length > 0 AndAlso m_DisNa.Substring(0, 1) = """" Then
            Dim i As Integer = m_DisNa.IndexOf(""""c, 1)
            ' No closing quote: the whole text, opening quote included, becomes the display name
            ' and the address stays empty. Validate therefore rejects it on the quote check.
            If i = -1 Then
                m_Dis = m_DisNa
                m_Add = String.Empty
            Else
                m_Dis = m_DisNa.Substring(1, i - 1)
                m_Add = m_DisNa.Substring(i + 1)
            End If
        Else
            m_Add = m_DisNa
            m_Dis = String.Empty
        End If

        pNew(m_Add, m_Dis)
    End Sub

    ''' <summary>
    ''' Takes both parts as given, with no quote parsing. A display name containing a quote is
    ''' stored and later fails Validate.
    ''' </summary>
    Public Sub New(ByVal _Address As String, ByVal _DisplayName As String)
        pNew(_Address, _DisplayName)
    End Sub

    Private Sub pNew(ByVal _Address As String, ByVal _DisplayName As String)
        m_Address = _Address.Trim
        m_DisplayName = _DisplayName.Trim
    End Sub

    Public ReadOnly Property Address() As String
        Get
            Return m_Address
        End Get
    End Property

    Public ReadOnly Property DisplayName() As String
        Get
            Return m_DisplayName
        End Get
    End Property

    ''' <summary>
    ''' Produces the text the parsing constructor reads. Display Ab with address c gives "Ab" c
    ''' (quoted name, space, address), and an empty display name gives just the address. Parsing the
    ''' result gives back the same two parts.
    ''' </summary>
    Public ReadOnly Property NameAndAddress() As String
        Get
            Dim cRet As String = String.Empty

            If m_DisplayName <> String.Empty Then
                cRet = cRet & """" & m_DisplayName & """" & " "
            End If
            cRet = cRet & m_Address
            Return cRet
        End Get
    End Property

    ''' <summary>
    ''' Checks characters only. The address must contain '@' and '.' and must not contain ';', the
    ''' separator AddressCollection splits and joins on. A display name must not contain a quote,
    ''' because NameAndAddress wraps it in quotes and the parser would stop at the inner one. An
    ''' empty address fails the '@' check.
    ''' </summary>
    Public Function Validate() As Boolean
        If m_DisplayName <> String.Empty AndAlso m_DisplayName.IndexOf(""""c) >= 0 Then Return False
        If m_Address.IndexOf("@") = -1 Then Return False
        If m_Address.IndexOf(".") = -1 Then Return False
        If m_Address.IndexOf(";") >= 0 Then Return False

        Return True
    End Function

    ''' <summary>
    ''' Runs the text through the one-argument parsing constructor and validates the result. Nothing
    ''' input throws from Trim rather than returning False.
    ''' </summary>
    Public Shared Function IsValidate(ByVal _NameAndAddress As String) As Boolean
        Dim adr As New Address(_NameAndAddress)
        Return adr.Validate()
    End Function
End Class

''' <summary>
''' Growable array of Address plus a separate count. The array is Nothing until the first Add or
''' Clear, and Count, not the array length, gives the number of valid items.
''' </summary>
Public Class AddressCollection

    Private m_items As Address()
    Private m_MaxItems As Integer = 0

    Public ReadOnly Property Count() As Integer
        Get
            Return m_MaxItems
        End Get
    End Property

    Public Sub New()

    End Sub

    Public Sub New(ByVal _StringAddresses As String)
        pSetStringAddresses(_StringAddresses)
    End Sub

    ''' <summary>
    ''' Leaves a one-slot array whose slot is unused; the next Add writes index 0 because only
    ''' m_MaxItems decides the write position.
    ''' </summary>
    Public Sub Clear()
        ReDim m_items(0)
        m_MaxItems = 0
    End Sub

    ''' <summary>
    ''' Valid indexes run from 0 to Count - 1.
    ''' </summary>
    Default Public ReadOnly Property Item(ByVal nInd As Integer) As Address
        Get
            Return m_items(nInd)
        End Get
    End Property

    ''' <summary>
    ''' Addresses are compared lower-cased, so a later entry differing only in case is dropped
    ''' silently and the first entry's display name is kept. Each accepted item grows the array by
    ''' exactly one slot through ReDim Preserve.
    ''' </summary>
    Public Sub Add(ByVal _MailAddress As Address)

        For nInd As Integer = 0 To m_MaxItems - 1
            If m_items(nInd).Address.ToLower = _MailAddress.Address.ToLower Then Exit Sub
        Next

        ReDim Preserve m_items(m_MaxItems)
        m_items(m_MaxItems) = _MailAddress
        m_MaxItems += 1
    End Sub

    Public Sub Add(ByVal _Address As String, ByVal _DisplayName As String)
        Add(New Address(_Address, _DisplayName))
    End Sub

    Public Sub Add(ByVal _NameAndAddress As String)
        Add(New Address(_NameAndAddress))
    End Sub

    Public Sub SetNameAndAddresses(ByVal _StringAddresses As String)
        pSetStringAddresses(_StringAddresses)
    End Sub

    ''' <summary>
    ''' Replaces the whole list: it clears first, then scans character by character and ends an item
    ''' at each semicolon. The appended ';' flushes the last item, and empty items are skipped. For
    ''' example, a;;b becomes a;;b; and yields items a and b. Each item is parsed by Address(String)
    ''' and deduplicated by Add.
    ''' </summary>
    Private Sub pSetStringAddresses(ByVal _StringAdd As String)

        Dim m_Add As String
        Dim m_Item As String = String.Empty
        Dim m_Comi As String = Chr(34)
        Dim m_cuentaComi As Boolean = False

        Me.Clear()

        _StringAdd = _StringAdd.Trim() & ";"

        For nInd As Integer = 0 To _StringAdd.Length - 1
            m_Add = _StringAdd.Substring(nInd, 1)
            If m_Add = ";" And Not m_cuentaComi Then
                If m_Item <> String.Empty Then
                    Add(m_Item)
                End If
                m_Item = String.Empty
            Else
                m_Item = m_Item + m_Add
            End If
        Next
    End Sub

    ''' <summary>
    ''' Joins each item's NameAndAddress with ';' and cuts the trailing separator, so two items give
    ''' X;Y and an empty list gives an empty string. Passing the result to SetNameAndAddresses
    ''' rebuilds the same list as long as no display name contains a semicolon.
    ''' </summary>
    Public Function GetStringNameAndAddresses() As String
        Dim cRet As String = String.Empty

        If m_MaxItems > 0 Then
            For nInd As Integer = 0 To m_MaxItems - 1
                cRet = cRet & m_items(nInd).NameAndAddress & ";"
            Next
            cRet = cRet.Substring(0, cRet.Length - 1)
        End If

        Return cRet
    End Function

    ''' <summary>
    ''' An empty list counts as invalid; otherwise every item must pass Address.Validate.
    ''' </summary>
    Public Function Validate() As Boolean
        If m_MaxItems = 0 Then Return False

        For nInd As Integer = 0 To m_MaxItems - 1
            If Not m_items(nInd).Validate Then Return False
        Next

        Return True
    End Function

    Public Shared Function IsValidate(ByVal _StringNameAndAddresses As String) As Boolean
        Dim col As New AddressCollection(_StringNameAndAddresses)
        Return col.Validate
    End Function
End Class

Public Class Message

#Region "enumerations"
    ''' <summary>
    ''' Values 1 to 3 select the list AddressAdd writes to; AddressAdd ignores any other value.
    ''' </summary>
    Public Enum eAddressType
        [To] = 1
        CC = 2
        [BCC] = 3
    End Enum
    Public Enum ePriorityType
        Normal = 0
        Low = 1
        High = 2
    End Enum
#End Region

#Region "private properties"
    Private m_From As Address = Nothing
    Private m_To As AddressCollection = Nothing
    Private m_CC As AddressCollection = Nothing
    Private m_BCC As AddressCollection = Nothing
    Private m_Priority As ePriorityType = ePriorityType.Normal
    Private m_Subject As String = String.Empty
    Private m_BodyHTML As String = String.Empty
    ''' <summary>
    ''' Defaults to True. pClear does not reset this field, Subject or BodyHTML; they keep their
    ''' field initializers.
    ''' </summary>
    Private m_ConfidentialText As Boolean = True
#End Region

#Region "public sub/function"
    Public Sub New()
        pClear()
    End Sub

    ''' <summary>
    ''' pClear must run first because it creates m_To, which is Nothing until then, so the Add below
    ''' would throw. Both address strings go through the quoted-name parser. Subject and body are
    ''' trimmed, so Nothing for either throws.
    ''' </summary>
    Public Sub New(ByVal _FromAddress As String, ByVal _ToAddress As String, ByVal _Subject As String, ByVal _Body As String)
        pClear()
        m_From = New Address(_FromAddress)
        m_To.Add(New Address(_ToAddress))
        m_Subject = _Subject.Trim
        m_BodyHTML = _Body.Trim
    End Sub

    ''' <summary>
    ''' Keeps the caller's Address instances themselves, so later changes the caller makes through
    ''' those references are shared.
    ''' </summary>
    Public Sub New(ByVal _From As Address, ByVal _To As Address, ByVal _Subject As String, ByVal _Body As String)
        pClear()
        m_From = _From
        m_To.Add(_To)
        m_Subject = _Subject.Trim
        m_BodyHTML = _Body.Trim
    End Sub
#End Region

    ''' <summary>
    ''' Gives each constructor a placeholder sender, three new empty recipient lists, Normal
    ''' priority and an empty attachment list.
    ''' </summary>
    Private Sub pClear()
        m_From = New Address
        m_To = New AddressCollection
        m_CC = New AddressCollection
        m_BCC = New AddressCollection
        m_Priority = ePriorityType.Normal
        pClearAttach()
    End Sub

    Public Property From() As Address
        Get
            Return m_From
        End Get
        Set(ByVal Value As Address)
            m_From = Value
        End Set
    End Property

    ''' <summary>
    ''' Returns the live list, so callers add recipients through it directly; only the reference
    ''' itself cannot be replaced.
    ''' </summary>
    Public ReadOnly Property [To]() As AddressCollection
        Get
            Return m_To
        End Get
    End Property

    Public ReadOnly Property CC() As AddressCollection
        Get
            Return m_CC
        End Get
    End Property

    Public ReadOnly Property [BCC]() As AddressCollection
        Get
            Return m_BCC
        End Get
    End Property

    Public Property Priority() As ePriorityType
        Get
            Return m_Priority
        End Get
        Set(ByVal ValuePriority As ePriorityType)
            m_Priority = ValuePriority
        End Set
    End Property

    Public Property ConfidentialText() As Boolean
        Get
            Return m_ConfidentialText
        End Get
        Set(ByVal Value As Boolean)
            m_ConfidentialText = Value
        End Set
    End Property

    '----------------------------------------------------------
    ' Function/Sub : add address
    '----------------------------------------------------------
    Public Sub AddressAdd(ByVal _Type As eAddressType, ByVal _Address As String, ByVal _DisplayName As String)
        AddressAdd(_Type, New Address(_Address, _DisplayName))
    End Sub

    ''' <summary>
    ''' The duplicate check runs per list, so one address can sit in both To and CC.
    ''' </summary>
    Public Sub AddressAdd(ByVal _Type As eAddressType, ByVal _MailAddress As Address)
        Select Case _Type
            Case eAddressType.To
                m_To.Add(_MailAddress)
            Case eAddressType.CC
                m_CC.Add(_MailAddress)
            Case eAddressType.BCC
                m_BCC.Add(_MailAddress)
        End Select
    End Sub

    Public Property Subject() As String
        Get
            Return m_Subject
        End Get
        Set(ByVal value As String)
            m_Subject = value.Trim
        End Set
    End Property

    Public Property BodyHTML() As String
        Get
            Return m_BodyHTML
        End Get
        Set(ByVal value As String)
            m_BodyHTML = value.Trim
        End Set
    End Property

#Region "Attach"
    ''' <summary>
    ''' Count of stored attachment paths. After clearing, m_Attach keeps one spare slot, so its
    ''' length is not the count.
    ''' </summary>
    Private m_MaxAttach As Integer
    Private m_Attach As String()

    Private Sub pClearAttach()
        m_MaxAttach = 0
        ReDim m_Attach(0)
    End Sub

    Public Sub AttachClear()
        pClearAttach()
    End Sub

    ''' <summary>
    ''' Blank paths are ignored. Duplicates are matched exactly, case included, unlike the address
    ''' check, so the same path written with different case is stored twice.
    ''' </summary>
    Public Sub AttachAdd(ByVal _PathFileName As String)

        _PathFileName = _PathFileName.Trim()

        If _PathFileName <> String.Empty Then
            For nInd As Integer = 0 To m_MaxAttach - 1
                If _PathFileName = m_Attach(nInd) Then Exit Sub
            Next

            ReDim Preserve m_Attach(m_MaxAttach)
            m_Attach(m_MaxAttach) = _PathFileName
            m_MaxAttach += 1
        End If
    End Sub

    Public ReadOnly Property MaxAttach() As Integer
        Get
            Return m_MaxAttach
        End Get
    End Property

    ''' <summary>
    ''' The index must be below MaxAttach.
    ''' </summary>
    Default Public ReadOnly Property AttachFileName(ByVal _Index As Integer) As String
        Get
            Return m_Attach(_Index)
        End Get
    End Property
#End Region

End Class


Partial Public Class SMTP

#Region "private properties"
    Private m_HostName As String = String.Empty
    ''' <summary>
    ''' Standard SMTP port, used only until Connect stores the caller's port.
    ''' </summary>
    Private m_PortNumber As Integer = 25
    ''' <summary>
    ''' Stays True until Connect receives a non-blank user name or password.
    ''' </summary>
    Private m_UseDefaultCredentials As Boolean = True
    Private m_EnableSsl As Boolean = False
    Private m_UserName As String = String.Empty
    Private m_Password As String = String.Empty
    Private m_LastErrorString As String = String.Empty
    Private m_StatusSend As Integer = 0
    Private m_HasSendAsync As Boolean = False
#End Region

#Region "Singleton"
    ' Instancia Singleton 
    Private Shared m_SMTP As SMTP = Nothing

    ' Constructor privado 
    Private Sub New()
        m_IsConnected = False
    End Sub

    ' Permite crear o acceder a la instancia unica 
    Public Shared Function GetInstance() As SMTP
        If m_SMTP Is Nothing Then
            m_SMTP = New SMTP()
        End If

        Return m_SMTP
    End Function
#End Region

    ''' <summary>
    ''' Passes straight through to the SmtpClient, which exists only from a successful Connect until
    ''' DisConnect. Outside that window m_SmtpClientW is Nothing and this throws
    ''' NullReferenceException. A value set here is lost when DisConnect drops the client.
    ''' </summary>
    Public Property DeliveryMethod() As Net.Mail.SmtpDeliveryMethod
        Get
            Return m_SmtpClientW.DeliveryMethod
        End Get
        Set(ByVal value As Net.Mail.SmtpDeliveryMethod)
            m_SmtpClientW.DeliveryMethod = value
        End Set
    End Property

    ''' <summary>
    ''' Same lifetime rule as DeliveryMethod; SmtpClient.Timeout is measured in milliseconds.
    ''' </summary>
    Public Property TimeOut() As Integer
        Get
            Return m_SmtpClientW.Timeout
        End Get
        Set(ByVal value As Integer)
            m_SmtpClientW.Timeout = value
        End Set
    End Property

    ' Propiedades de solo lectura 
    Public ReadOnly Property HostName() As String
        Get
            Return m_HostName
        End Get
    End Property

    Public ReadOnly Property PortNumber() As Integer
        Get
            Return m_PortNumber
        End Get
    End Property

    Public ReadOnly Property UseDefaultCredentials() As Boolean
        Get
            Return m_UseDefaultCredentials
        End Get
    End Property

    Public ReadOnly Property UserName() As String
        Get
            Return m_UserName
        End Get
    End Property

    Public ReadOnly Property Password() As String
        Get
            Return m_Password
        End Get
    End Property

    Public ReadOnly Property EnableSSL() As Boolean
        Get
            Return m_EnableSsl
        End Get
    End Property

    ''' <summary>
    ''' Connect clears this at its start, and each failed connection step writes its own message
    ''' here.
    ''' </summary>
    Public ReadOnly Property LastErrorString() As String
        Get
            Return m_LastErrorString
        End Get
    End Property

    Public ReadOnly Property StatusSend() As Integer
        Get
            Return m_StatusSend
        End Get
    End Property

    Public ReadOnly Property HasSendAsync() As Boolean
        Get
            Return m_HasSendAsync
        End Get
    End Property

    Private m_SmtpClientW As Net.Mail.SmtpClient
    Private m_IsConnected As Boolean = False
    Public ReadOnly Property IsConnected() As Boolean
        Get
            Return m_IsConnected
        End Get
    End Property

    ''' <summary>
    ''' Connects without async sending.
    ''' </summary>
    Public Function Connect(ByVal hostName As String, ByVal portNumber As Integer, ByVal userName As String, ByVal password As String, ByVal enableSSL As Boolean) As Boolean
        Return Connect(hostName, portNumber, userName, password, enableSSL, False)
    End Function

    Public Function Connect(ByVal hostName As String, ByVal portNumber As Integer, ByVal userName As String, ByVal password As String, ByVal enableSSL As Boolean, ByVal sendAsync As Boolean) As Boolean
        Return pConnect(hostName, portNumber, userName, password, enableSSL, sendAsync)
    End Function

    ''' <summary>
    ''' Refuses to run while connected. Otherwise it stores trimmed settings before building the
    ''' client, so the read-only properties show the last attempt even when that attempt fails.
    ''' Default credentials are chosen only when both the trimmed user name and password are empty;
    ''' an empty user name with password x still uses explicit credentials.
    ''' </summary>
    Private Function pConnect(ByVal hostName As String, ByVal portNumber As Integer, ByVal userName As String, ByVal password As String, ByVal enableSSL As Boolean, ByVal sendAsync As Boolean) As Boolean
        m_LastErrorString = String.Empty

        If m_IsConnected Then
            m_LastErrorString = "Already connected."
            Return False
        End If

        m_HostName = hostName.Trim
        m_PortNumber = portNumber
        m_UserName = userName.Trim
        m_Password = password.Trim
        m_EnableSsl = enableSSL
        m_HasSendAsync = sendAsync

        If m_UserName = String.Empty And m_Password = String.Empty Then
            m_UseDefaultCredentials = True
        Else
            m_UseDefaultCredentials = False
        End If

        pConnect()

        ' A False result here means one of pConnect's early exits ran and LastErrorString holds
        ' its message.
        pConnect = m_IsConnected
    End Function

    ''' <summary>
    ''' Disposes and drops the client. The stored host and credentials stay readable.
    ''' </summary>
    Public Sub DisConnect()
        ' Does nothing when not connected. Clearing m_IsConnected is what lets Connect run again.
        If m_IsConnected Then
            m_SmtpClientW.Dispose()
            m_SmtpClientW = Nothing
            m_IsConnected = False
        End If
    End Sub

    ''' <summary>
    ''' Builds the client step by step and sets m_IsConnected only after every step succeeds. Each
    ''' caught failure records a message and returns early, leaving the flag False.
    ''' </summary>
    Private Sub pConnect()
        Try
            m_SmtpClientW = New Net.Mail.SmtpClient(m_HostName, m_PortNumber)
        Catch ex As Exception
            m_LastErrorString = String.Format("Creación 'stmpClient({0},{1})'", m_HostName, m_PortNumber)
            Exit Sub
        End Try

        If m_UseDefaultCredentials Then
            ' Mono has no default (Windows) credentials and throws here; the client then stays
            ' anonymous, which is what default credentials give a server that asks for none.
            Try
                m_SmtpClientW.UseDefaultCredentials = True
            Catch ex As NotImplementedException
            End Try
            m_SmtpClientW.EnableSsl = m_EnableSsl
        Else
            m_SmtpClientW.UseDefaultCredentials = False
            Try
                m_SmtpClientW.Credentials = New Net.NetworkCredential(m_UserName, m_Password)
                m_SmtpClientW.EnableSsl = m_EnableSsl
            Catch ex As Exception
                ' Asterisks replace the password, so it never reaches LastErrorString.
                m_LastErrorString = String.Format("Creación 'credential({0},{1},{2})'", m_UserName, "******", IIf(Me.EnableSSL, "SSL", ""))
                Exit Sub
            End Try
        End If

        m_IsConnected = True
    End Sub

    ''' <summary>
    ''' Sends with UTF-8 as the encoding.
    ''' </summary>
    Public Function Send(ByVal _Message As Message) As Boolean
        Return Send(_Message, System.Text.Encoding.UTF8)
    End Function

    ''' <summary>
    ''' Builds a fixed HTML table: a spacer row, a one-pixel black rule, then the confidentiality
    ''' notice in Spanish and the same notice in English, each in its own row at font size 1. It
    ''' reads no instance state, so every call returns the same string.
    ''' </summary>
    Private Shared Function pGetStrConfidencialHTML() As String
        Dim cRet As String
        cRet = "<TABLE STYLE='font-family: Arial,Tahoma'>"
        cRet = cRet + "<tr><td>&nbsp;</td></tr>"
        cRet = cRet + "<tr><td HEIGHT=1 BGCOLOR=BLACK COLSPAN=3></td></tr>"
        cRet = cRet + "<tr><td><font size=1>"
        cRet = cRet + "<B>" & "AVISO DE CONFIDENCIALIDAD: " & "</B>"
        cRet = cRet + "Este mensaje y, en su caso, cualquier fichero anexo al mismo, contiene información de carácter "
        cRet = cRet + "confidencial o protegida legalmente, y está dirigida exclusivamente a su(s) destinatario(s). "
        cRet = cRet + "Queda prohibida su divulgación, copia o distribución a terceros sin la previa autorización del "
        cRet = cRet + "emisor, en virtud de la legislación vigente. En el caso de haber recibido este correo electrónico por "
        cRet = cRet + "error, se ruega notificar inmediatamente esta circunstancia mediante reenvío a la dirección electrónica "
        cRet = cRet + "del remitente y la destrucción del mismo."
        cRet = cRet + "</td></tr>"

        cRet = cRet + "<tr><td><font size=1>"
        cRet = cRet + "<B>" & "CONFIDENTIALITY NOTICE: " & "</B>"
        cRet = cRet + "This message and any attachments may contain legally privileged, confidential or proprietary information, protected by law. "
        cRet = cRet + "If this message is confidential, forwarding it to individuals, other than those with a need to know, "
        cRet = cRet + "without the permission of the sender, is prohibited. "
        cRet = cRet + "This message is also intended for a specific individual. If you are not the intended recipient(s), "
        cRet = cRet + "notified that any disclosure, copying, or distribution of this message or taking of any action "
        cRet = cRet + "based upon it, is strictly prohibited."
        cRet = cRet + "</td></tr>"

        cRet = cRet + "</TABLE>"

        Return cRet
    End Function


End Class
End Namespace
