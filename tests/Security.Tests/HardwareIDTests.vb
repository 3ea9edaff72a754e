''' <summary>
''' Checks HardwareID's computer ID. With the three-character key "DTL" the ID is 20 characters long
''' and the same on each call. Both IsValidate and IsValidateInThisComputer accept it under that
''' key, and GetVisualHardwareID shows it as four groups of five joined by dashes. The two keys of
''' other lengths tried here give an empty ID. A changed last character, or an ID made under another
''' key, is refused.
''' </summary>
Public Class HardwareIDTests
    ' Config stores GetComputerID("DTL") and checks it again on the next start; FrmLicense shows it in 4 groups of 5.
    <Fact>
    Public Sub ComputerIdIsStableValidAndShownInFourGroups()
        Dim id As String = HardwareID.GetComputerID("DTL")
        Assert.Equal(20, id.Length)
        Assert.Equal(id, HardwareID.GetComputerID("DTL"))
        Assert.True(HardwareID.IsValidate(id))
        Assert.True(HardwareID.IsValidateInThisComputer("DTL", id))
        Dim groups As String() = HardwareID.GetVisualHardwareID(id).Split("-"c)
        Assert.Equal(4, groups.Length)
        Assert.All(groups, Sub(g) Assert.Equal(5, g.Length))
        Assert.Equal(id, String.Concat(groups))
    End Sub

    <Fact>
    Public Sub KeyOfWrongLengthGivesNoId()
        Assert.Equal("", HardwareID.GetComputerID("DT"))
        Assert.Equal("", HardwareID.GetComputerID("DTLX"))
    End Sub

    <Fact>
    Public Sub ChangedChecksumOrOtherAppKeyIsRefused()
        Dim id As String = HardwareID.GetComputerID("DTL")
        ' Only the last character changes, and always to a different digit, so the length stays 20
        ' and only the content differs.
        Dim last As Char = If(id(19) = "0"c, "1"c, "0"c)
        Dim changed As String = id.Substring(0, 19) & last
        Assert.False(HardwareID.IsValidate(changed))
        Assert.False(HardwareID.IsValidateInThisComputer("DTL", changed))
        Assert.False(HardwareID.IsValidateInThisComputer("DTL", HardwareID.GetComputerID("ABC")))
        ' The visual form is empty for this refused ID rather than showing its groups.
        Assert.Equal("", HardwareID.GetVisualHardwareID(changed))
    End Sub
End Class
