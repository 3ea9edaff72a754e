' Stand-in for the maker's DigitalTacho library (not to be had): decoding of the data types of the public
' tachograph regulation (TimeReal, Datef, IA5String, Name, big-endian integers).
Namespace DigitalTacho.FileTGD

    Friend Module TachoData
        Private ReadOnly Epoch As New Date(1970, 1, 1, 0, 0, 0)

        Friend Function UInt16At(ByVal _data As Byte(), ByVal _offset As Integer) As Integer
            Return (CInt(_data(_offset)) << 8) Or _data(_offset + 1)
        End Function

        Friend Function UInt24At(ByVal _data As Byte(), ByVal _offset As Integer) As Integer
            Return (CInt(_data(_offset)) << 16) Or (CInt(_data(_offset + 1)) << 8) Or _data(_offset + 2)
        End Function

        Friend Function UInt32At(ByVal _data As Byte(), ByVal _offset As Integer) As Long
            Return (CLng(_data(_offset)) << 24) Or (CLng(_data(_offset + 1)) << 16) Or (CLng(_data(_offset + 2)) << 8) Or _data(_offset + 3)
        End Function

        ''' <summary>TimeReal: seconds since 1970-01-01 00:00 UTC. 0 and FFFFFFFF (not set) give Date.MinValue.</summary>
        Friend Function TimeRealAt(ByVal _data As Byte(), ByVal _offset As Integer) As Date
            Dim seconds As Long = UInt32At(_data, _offset)
            If seconds = 0 OrElse seconds = &HFFFFFFFFL Then Return Date.MinValue
            Return Epoch.AddSeconds(seconds)
        End Function

        Friend Function TimeRealBytes(ByVal _date As Date) As Byte()
            Dim seconds As Long = If(_date <= Epoch, 0L, CLng((_date - Epoch).TotalSeconds))
            Return {CByte((seconds >> 24) And &HFF), CByte((seconds >> 16) And &HFF), CByte((seconds >> 8) And &HFF), CByte(seconds And &HFF)}
        End Function

        ''' <summary>Datef: BCD yyyy mm dd; an invalid date gives Date.MinValue.</summary>
        Friend Function DatefAt(ByVal _data As Byte(), ByVal _offset As Integer) As Date
            Dim bcd As Func(Of Byte, Integer) = Function(b) (b >> 4) * 10 + (b And &HF)
            Try
                Return New Date(bcd(_data(_offset)) * 100 + bcd(_data(_offset + 1)), bcd(_data(_offset + 2)), bcd(_data(_offset + 3)))
            Catch ex As ArgumentOutOfRangeException
                Return Date.MinValue
            End Try
        End Function

        ''' <summary>IA5String: ASCII, padded with spaces or zero bytes, which are trimmed.</summary>
        Friend Function IA5At(ByVal _data As Byte(), ByVal _offset As Integer, ByVal _length As Integer) As String
            Return Text.Encoding.ASCII.GetString(_data, _offset, _length).Trim(" "c, ChrW(0))
        End Function

        ''' <summary>Name: a code page byte (the part of ISO/IEC 8859) and the text; an unknown code page reads as Latin-1.</summary>
        Friend Function NameAt(ByVal _data As Byte(), ByVal _offset As Integer, ByVal _length As Integer) As String
            Dim encoding As Text.Encoding
            Try
                encoding = Text.Encoding.GetEncoding("iso-8859-" & Math.Max(1, CInt(_data(_offset))))
            Catch ex As Exception
                encoding = Text.Encoding.GetEncoding(28591)
            End Try
            Return encoding.GetString(_data, _offset + 1, _length - 1).Trim(" "c, ChrW(0))
        End Function
    End Module

End Namespace
