''' <summary>
''' Keyboardinfo and MouseInfo: the names on screen and the game's codes, both ways.
''' </summary>
Public Class DeclaresTests

    <Fact>
    Public Sub KeyboardinfoTurnsNamesIntoCodesAndBack()
        Dim kb As New Keyboardinfo
        kb.wKeyIn = "W"
        kb.WriteKeyboardInfo(kb.wKeyIn)
        Assert.Equal("17", kb.wkeyOut)
        ' An empty name and an unknown name both write 255.
        kb.wKeyIn = ""
        kb.WriteKeyboardInfo(kb.wKeyIn)
        Assert.Equal("255", kb.wkeyOut)
        kb.WriteKeyboardInfo("RALT")
        Assert.Equal("184", kb.wkeyOut)
        kb.WriteKeyboardInfo("NOKEY")
        Assert.Equal("255", kb.wkeyOut)
        ' Reading goes the other way through rKeyOut: 184 is RALT and 42 is LSHIFT.
        kb.ReadKeyBoardInfo("184")
        Assert.Equal("RALT", kb.rKeyOut)
        kb.ReadKeyBoardInfo("42")
        Assert.Equal("LSHIFT", kb.rKeyOut)
        ' Both 255 and 0 read back as an empty name, so an unbound key shows a blank box.
        kb.ReadKeyBoardInfo("255")
        Assert.Equal("", kb.rKeyOut)
        kb.ReadKeyBoardInfo("0")
        Assert.Equal("", kb.rKeyOut)
    End Sub

    <Fact>
    Public Sub MouseInfoTurnsButtonsIntoCodesAndBack()
        Dim mb As New MouseInfo
        mb.WriteMouseInfo("RMB")
        Assert.Equal("1", mb.wkeyOut)
        ' An empty button writes 8, and so does an axis name given to the button writer, replacing
        ' the 1 left by RMB.
        mb.WriteMouseInfo("")
        Assert.Equal("8", mb.wkeyOut)
        mb.WriteMouseInfo("RMB")
        mb.WriteMouseInfo("AXIS 0 Y")
        Assert.Equal("8", mb.wkeyOut)
        mb.ReadMouseInfo("2")
        Assert.Equal("MOUSE2", mb.rKeyOut)
        mb.ReadMouseInfo("")
        Assert.Equal("", mb.rKeyOut)
        ' Wheel codes have their own reader: 13 reads as AXIS 2 Y.
        mb.ReadMouseWheelInfo("13")
        Assert.Equal("AXIS 2 Y", mb.rKeyOut)
    End Sub

End Class
