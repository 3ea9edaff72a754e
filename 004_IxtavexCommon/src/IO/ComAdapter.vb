' Lists the machine's network adapters through the Windows IP Helper GetAdaptersInfo call and
' wraps each one as a read-only adapter object. The adapters collection fills itself in its
' constructor: it asks for the native adapter list, walks the linked records it gets back, and
' copies the fields it needs into new adapter objects. An optional type filter keeps only adapters
' of one interface type. Any exception while reading leaves the collection empty instead of
' failing the constructor.
Imports System.Runtime.InteropServices
Imports System.Convert

Namespace IO

    Friend Class ComAdapter

        Friend m_AdapterType As String = String.Empty
        Friend m_AdapterTypeID As eAdapterTypeId = eAdapterTypeId.Undefined
        Friend m_Description As String = String.Empty
        Friend m_Name As String = String.Empty
        Friend m_Manufacturer As String = String.Empty
        Friend m_StrAddress As String = String.Empty
        ''' <summary>
        ''' Raw hardware address as copied from the native record; only the first m_LenAdr bytes are
        ''' meaningful.
        ''' </summary>
        Friend m_Address() As Byte

        Friend m_LenAdr As Integer = 0
        Friend m_Type As TypeMIB = TypeMIB.Undefined

        Public Enum eAdapterTypeId As Integer
            Undefined = -1
            Ethernet = 0
        End Enum

        ''' <summary>
        ''' Numeric interface types as reported in the native record's Type field; any other
        ''' reported number is still kept after the cast, just without a name here.
        ''' </summary>
        Public Enum TypeMIB
            Undefined = 0
            Other = 1
            Ethernet = 6
            TokenRing = 9
            FDDI = 15
            PPP = 23
            Loopback = 24
            Slip = 28
        End Enum

        Public ReadOnly Property Description() As String
            Get
                Return m_Description
            End Get
        End Property

        Public ReadOnly Property Name() As String
            Get
                Return m_Name
            End Get
        End Property

        ''' <summary>
        ''' Builds two-digit uppercase hex per byte joined by the delimiter, e.g. bytes 0A 1B with
        ''' ":" give "0A:1B"; an adapter with zero length gives an empty string.
        ''' </summary>
        Default Public ReadOnly Property AddressHex( _
            ByVal sDelimiter As String) As String
            Get
                Dim i As Integer
                Dim sAux As String
                Dim sAdr As String = String.Empty

                If m_LenAdr > 0 Then
                    For i = 0 To m_LenAdr - 1
                        sAux = Hex(m_Address(i))
                        ' Hex drops leading zeros, so single-digit values are padded to keep every
                        ' byte two characters wide.
                        If (Len(sAux) < 2) Then
                            sAux = "0" & sAux
                        End If
                        sAdr = sAdr & sAux & sDelimiter
                    Next
                    ' Every byte was followed by the delimiter, so the trailing one is cut off
                    ' here.
                    If sDelimiter.Length > 0 Then
                        sAdr = sAdr.Substring(0, sAdr.Length - sDelimiter.Length)
                    End If
                End If

                Return sAdr
            End Get
        End Property

        Public ReadOnly Property Type() As TypeMIB
            Get
                Return m_Type
            End Get
        End Property

    End Class

    Friend Class ComAdapters

        Private m_MaxItems As Integer
        ''' <summary>
        ''' Grown one slot at a time while reading; with no adapters it still holds one empty slot,
        ''' so Count, not the array length, is the real size.
        ''' </summary>
        Private m_Items() As ComAdapter

        Private Const MAX_ADAPTER_NAME_LENGTH As Long = 256
        Private Const MAX_ADAPTER_DESCRIPTION_LENGTH As Long = 128
        Private Const MAX_ADAPTER_ADDRESS_LENGTH As Long = 8
        Private Const ERROR_BUFFER_OVERFLOW As Long = 111

        Public ReadOnly Property Count() As Integer
            Get
                Return m_MaxItems
            End Get
        End Property

        Default Public ReadOnly Property Item( _
                ByVal _Index As Integer) As ComAdapter
            Get
                ' An out-of-range index yields a fresh empty adapter instead of throwing.
                If (_Index >= 0 And _Index < m_MaxItems) Then
                    Return m_Items(_Index)
                Else
                    Return New ComAdapter
                End If
            End Get
        End Property

        Private Class IPhlpApiDLL

            ''' <summary>
            ''' Ansi marshalling matches the single-byte strings in the native adapter record.
            ''' </summary>
            Friend Declare Ansi Function GetAdaptersInfo _
                Lib "iphlpapi.dll" ( _
                    ByVal pAdapterInfo As IntPtr, _
                    ByRef pOutBufLen As ULong _
                    ) As Integer

        End Class

        <StructLayout(LayoutKind.Sequential)> _
        Private Structure IP_ADDRESS_STRING
            <MarshalAs(UnmanagedType.ByValTStr, _
                SizeConst:=16)> _
            Public value As String
        End Structure

        <StructLayout(LayoutKind.Sequential)> _
        Private Structure IP_ADDR_STRING
            Public [Next] As IntPtr
            Public IpAddress As IP_ADDRESS_STRING
            Public Mask As IP_ADDRESS_STRING
            Public Context As Integer
        End Structure

        ''' <summary>
        ''' Field order and fixed sizes mirror the native record so PtrToStructure can read it; the
        ''' name and description buffers are four bytes longer than the length constants.
        ''' </summary>
        <StructLayout(LayoutKind.Sequential)> _
        Private Structure IP_ADAPTER_INFO

            Public [Next] As IntPtr
            Public ComboIndex As Integer
            <MarshalAs(UnmanagedType.ByValTStr, _
                SizeConst:=MAX_ADAPTER_NAME_LENGTH + 4)> _
            Public AdapterName As String
            <MarshalAs(UnmanagedType.ByValTStr, _
                SizeConst:=MAX_ADAPTER_DESCRIPTION_LENGTH + 4)> _
            Public AdapterDescription As String
            Public AddressLength As Integer
            <MarshalAs(UnmanagedType.ByValArray, _
                SizeConst:=MAX_ADAPTER_ADDRESS_LENGTH)> _
            Public Address() As Byte
            Public Index As Integer
            Public Type As Integer
            Public DhcpEnabled As Integer
            Public CurrentIpAddress As Integer
            Public IpAddressList As IP_ADDR_STRING
            Public GatewayList As IP_ADDR_STRING
            Public DhcpServer As IP_ADDR_STRING
            Public HaveWins As Integer
            Public PrimaryWinsServer As IP_ADDR_STRING
            Public SecondaryWinsServer As IP_ADDR_STRING
            Public LeaseObtained As Integer
            Public LeaseExpires As Integer

        End Structure

        Public Sub New()

            m_MaxItems = 0
            ' Undefined as the filter means every adapter is kept.
            wf_New(ComAdapter.TypeMIB.Undefined)

        End Sub
        Public Sub New(ByVal _Type As ComAdapter.TypeMIB)

            m_MaxItems = 0
            wf_New(_Type)

        End Sub

        Public Sub wf_New(ByVal _Type As ComAdapter.TypeMIB)
            ' Any failure while reading resets the collection to empty, so callers only see Count
            ' as 0.
            Try
                wf_DoReadAll(_Type)
            Catch ex As Exception
                m_MaxItems = 0
                ReDim m_Items(0)
            End Try
        End Sub

        Private Sub wf_DoReadAll(ByVal _Type As ComAdapter.TypeMIB)

            Dim wAdapterInfo As IP_ADAPTER_INFO
            Dim pA As IntPtr
            Dim pAdapter As IntPtr
            Dim outBufLen As ULong
            Dim CR As Integer
            Dim ci As ComAdapter
            Dim lSize As Integer

            m_MaxItems = 0
            ReDim m_Items(0)

            ' The first call offers room for a single record; with more adapters the API reports
            ' overflow and the needed size.
            lSize = Marshal.SizeOf(GetType(IP_ADAPTER_INFO))
            pA = Marshal.AllocHGlobal(lSize)

            outBufLen = ToUInt64(lSize)

            CR = IPhlpApiDLL.GetAdaptersInfo(pA, _
                outBufLen)

            If CR = ERROR_BUFFER_OVERFLOW Then

                ' The buffer is enlarged to the size the first call wrote into outBufLen, then the
                ' call is retried once.
                pA = Marshal.ReAllocHGlobal(pA, _
                    New IntPtr(ToInt64(outBufLen)))

                CR = IPhlpApiDLL.GetAdaptersInfo(pA, _
                    outBufLen)

            End If

            ' Zero means success; any other code leaves the collection empty.
            If (CR = 0) Then

                pAdapter = pA

                Do

                    ' Each record is copied out of unmanaged memory, so the copies stay valid
                    ' after the buffer is freed below.
                    wAdapterInfo = _
                        CType(Marshal.PtrToStructure(pAdapter, _
                            GetType(IP_ADAPTER_INFO)),  _
                                IP_ADAPTER_INFO)

                    ci = New ComAdapter

                    ci.m_Description = wAdapterInfo.AdapterDescription
                    ci.m_Name = wAdapterInfo.AdapterName
                    ci.m_Address = wAdapterInfo.Address
                    ci.m_LenAdr = wAdapterInfo.AddressLength
                    ci.m_Type = CType(wAdapterInfo.Type, ComAdapter.TypeMIB)

                    ' Keeps the adapter when no filter was given or its type matches the requested
                    ' one.
                    If _Type = ComAdapter.TypeMIB.Undefined _
                        Or _Type = ci.Type Then

                        ReDim Preserve m_Items(m_MaxItems)
                        m_Items(m_MaxItems) = ci
                        m_MaxItems += 1

                    End If

                    ' Records are chained through Next pointers inside the same buffer; a null
                    ' pointer ends the list.
                    pAdapter = wAdapterInfo.Next

                Loop Until pAdapter = IntPtr.Zero

            End If

            ' A single free releases every record, since all of them live in the one buffer.
            Marshal.FreeHGlobal(pA)

        End Sub

    End Class

End Namespace
