Imports System.IO
Imports System.Text.RegularExpressions

''' <summary>
''' The reading half of Writer: each public method finds one "key value" pair in the profile (or
''' user.cfg) with the same pattern Writer replaces, and turns the value back into what the
''' control shows. Results go into the public fields, which every call overwrites.
''' </summary>
Public Class Reader

#Region "Output"
    Dim kbInfo As New Keyboardinfo
    Dim mbInfo As New MouseInfo
    ''' <summary>
    ''' rKeyOut holds text or a number as text, rcbOut a check state (1 checked, 0 unchecked),
    ''' isThere whether the key was found.
    ''' </summary>
    Public rKeyOut As String
    Public rcbOut As Integer
    Public isThere As Boolean
#End Region

#Region "Input Declarations"
    Dim ConfigFile As String = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\Battlefield 3\settings\PROF_SAVE_profile"
    Dim UserConfig As String = Environment.GetFolderPath(Environment.SpecialFolder.ProgramFiles) + "\Origin Games\Battlefield 3\user.cfg"
#End Region

#Region "Find Value"
    ''' <summary>
    ''' Reads the whole file and returns the text after "key " that the pattern takes, or ""
    ''' when the key is not there (isThere False).
    ''' </summary>
    Private Function FindValue(ByVal file As String, ByVal rkyin As String, ByVal pattern As String) As String
        Dim ConfigReader As New StreamReader(file)
        Dim myInfo As String = ConfigReader.ReadToEnd
        ConfigReader.Close()

        Dim found As Match = Regex.Match(myInfo, rkyin & "\s(" & pattern & ")")
        isThere = found.Success
        Return found.Groups(1).Value
    End Function
#End Region

#Region "ReadTextBox Info"
    Public Sub ReaderInfo(ByVal rkyin As String)
        rKeyOut = FindValue(ConfigFile, rkyin, "\d+")
    End Sub
#End Region

#Region "ReadCheckBox Info"
    Public Sub ReadCBInfo(ByVal rkyin As String)
        rcbOut = If(FindValue(ConfigFile, rkyin, "\d") = "1", 1, 0)
    End Sub

    ''' <summary>
    ''' The same for a "key 0/1" line of user.cfg; a missing file or line reads as unchecked.
    ''' </summary>
    Public Sub ReadUserCBInfo(ByVal rkyin As String)
        rcbOut = 0
        isThere = False
        If File.Exists(UserConfig) AndAlso FindValue(UserConfig, rkyin, "\d") = "1" Then
            rcbOut = 1
        End If
    End Sub
#End Region

#Region "ReadComboBox Info"
    ''' <summary>
    ''' Each combo reader gives back the item whose digit its Writer writes.
    ''' </summary>
    Private Sub ReadItem(ByVal rkyin As String, ByVal items() As String)
        Dim value As String = FindValue(ConfigFile, rkyin, "\d")
        rKeyOut = ""
        If isThere AndAlso CInt(value) < items.Length Then
            rKeyOut = items(CInt(value))
        End If
    End Sub

    Public Sub ReaderSSInfo(ByVal rkyin As String)
        ReadItem(rkyin, {"War Tapes", "TV", "HIFI", "Home Cinema", "Head Phones"})
    End Sub

    Public Sub ReadCMBInfo(ByVal rkyin As String)
        ReadItem(rkyin, {"low", "medium", "high", "Ultra"})
    End Sub

    Public Sub ReadAADInfo(ByVal rkyin As String)
        ReadItem(rkyin, {"Off", "2x MSAA", "4x MSAA", "8x MSAA", "16x MSAA"})
    End Sub

    Public Sub ReaderAAPInfo(ByVal rkyin As String)
        ReadItem(rkyin, {"Off", "Low", "Medium", "High"})
    End Sub

    Public Sub ReaderAFInfo(ByVal rkyin As String)
        ReadItem(rkyin, {"1x", "2x", "4x", "8x", "16x"})
    End Sub

    Public Sub ReaderOCInfo(ByVal rkyin As String)
        ReadItem(rkyin, {"Off", "SSAO", "HBAO"})
    End Sub

    Public Sub ReaderOGQInfo(ByVal rkyin As String)
        ReadItem(rkyin, {"Auto", "Low", "Medium", "High", "Ultra", "Custom"})
    End Sub
#End Region

#Region "ReadTrackBar Info"
    ''' <summary>
    ''' "0.750000" back to the slider position 750000: dropping the point multiplies the six
    ''' decimals by 1,000,000.
    ''' </summary>
    Public Sub ReadTBarInfo(ByVal rkyin As String)
        rKeyOut = FindValue(ConfigFile, rkyin, "\d.\d\d\d\d\d\d")
        If isThere Then
            rKeyOut = CInt(rKeyOut.Remove(1, 1)).ToString
        End If
    End Sub

    Public Sub ReadTBar2Info(ByVal rkyin As String)
        ReadTBarInfo(rkyin)
    End Sub
#End Region

#Region "ReadKeyboard Info"
    ''' <summary>
    ''' The code in "key.button N" through Keyboardinfo; an absent key leaves rKeyOut empty.
    ''' </summary>
    Public Sub ReadKBInfo(ByVal rkyin As String)
        Dim code As String = FindValue(ConfigFile, rkyin & ".button", "\d+")
        rKeyOut = ""
        If isThere Then
            kbInfo.ReadKeyBoardInfo(code)
            rKeyOut = kbInfo.rKeyOut
        End If
    End Sub
#End Region

#Region "Read Mouse Info"
    ''' <summary>
    ''' A button binding "key.button N" through ReadMouseInfo, else a wheel binding "key.axis N"
    ''' through ReadMouseWheelInfo.
    ''' </summary>
    Public Sub ReadMBInfo(ByVal rkyin As String)
        Dim code As String = FindValue(ConfigFile, rkyin & ".button", "\d+")
        mbInfo.rKeyOut = ""
        If isThere Then
            mbInfo.ReadMouseInfo(code)
        Else
            code = FindValue(ConfigFile, rkyin & ".axis", "\d+")
            mbInfo.ReadMouseWheelInfo(code)
        End If
        rKeyOut = mbInfo.rKeyOut
    End Sub
#End Region

End Class
