' Written for this build: HardwareID.vb reads the hardware through these types and no file defined them.
' There is no WMI here; the machine is read from /sys/class/dmi/id (Primary) and the machine-id files (Secondary).
Imports System.IO
Imports System.Security.Cryptography
Imports System.Text

Friend Enum HardwareSource
    Primary
    Secondary
End Enum

''' <summary>
''' The hardware objects of one source: one object when the machine offers that source, none otherwise.
''' </summary>
Friend Class HardwareObjectCollection
    Private Shared ReadOnly m_DmiFiles As String() = {"sys_vendor", "product_name", "product_uuid", "board_vendor", "board_name", "board_serial"}
    Private Shared ReadOnly m_MachineIdFiles As String() = {"/etc/machine-id", "/var/lib/dbus/machine-id"}
    Private ReadOnly m_Items As New List(Of HardwareObject)

    Public Sub New(ByVal source As HardwareSource)
        Dim data As New StringBuilder()
        If source = HardwareSource.Primary Then
            For Each name As String In m_DmiFiles
                data.Append(ReadFirstLine(Path.Combine("/sys/class/dmi/id", name))).Append(ChrW(10))
            Next
            If data.ToString().Trim().Length = 0 Then data.Length = 0
        Else
            For Each name As String In m_MachineIdFiles
                data.Append(ReadFirstLine(name))
                If data.Length > 0 Then Exit For
            Next
        End If
        If data.Length > 0 Then m_Items.Add(New HardwareObject(source, data.ToString()))
    End Sub

    Public Function Count() As Integer
        Return m_Items.Count
    End Function

    Public Function Item(ByVal index As Integer) As HardwareObject
        Return m_Items(index)
    End Function

    Private Shared Function ReadFirstLine(ByVal fileName As String) As String
        ' Files that are missing or not readable (some DMI files are root's only) count as empty.
        Try
            If File.Exists(fileName) Then
                Using reader As New StreamReader(fileName)
                    Dim line As String = reader.ReadLine()
                    If line IsNot Nothing Then Return line.Trim()
                End Using
            End If
        Catch ex As Exception
        End Try
        Return String.Empty
    End Function
End Class

''' <summary>
''' One hardware object. Its properties are keyed by the names handed in, which it neither knows nor
''' decodes: each value is a digest of the name with the machine data, the same on every call.
''' </summary>
Friend Class HardwareObject
    Private ReadOnly m_Source As HardwareSource
    Private ReadOnly m_Data As String

    Friend Sub New(ByVal source As HardwareSource, ByVal data As String)
        m_Source = source
        m_Data = data
    End Sub

    Public Function GetValue(ByVal name As String) As String
        Dim hash As Byte()
        Using sha As SHA256 = SHA256.Create()
            hash = sha.ComputeHash(Encoding.UTF8.GetBytes(CInt(m_Source) & ChrW(0) & name & ChrW(0) & m_Data))
        End Using
        Return BitConverter.ToString(hash, 0, 8).Replace("-", "")
    End Function
End Class
