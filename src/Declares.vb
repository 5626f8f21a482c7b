Option Strict On

''' <summary>
''' Translates keyboard bindings both ways between key names and the game's numeric codes. The
''' methods return nothing: write calls leave their result in wkeyOut and read calls in rKeyOut, so
''' the caller reads that field after each call.
''' </summary>
Public Class Keyboardinfo
    Public rKeyIn As String                        ' These are the strings that will be evaluated.
    Public wKeyIn As String                        ' Used by my instance of the class.
    Public rKeyOut As String                       ' rK or wK helps me keep things straight.
    Public wkeyOut As String

        ' These keys require no translation from their config.file textual representation to / from the game's codes.
        ' Numbers, symbols, letters, and some more.


    ' The first part will translate textual Input | Output for the user from and to Configfile.txt | BF3 | 'or C# Bindkey[] {} array -> INPUT | OUTPUT via the GUI control.
    Public Sub WriteKeyboardInfo(ByVal keyIn As String)
        ' Select Case takes only the first matching Case, so each name yields one code.
        Select Case keyIn
            Case "ESC"
                wkeyOut = "1"
            Case "1"
                wkeyOut = "2"
            Case "2"
                wkeyOut = "3"
            Case "3"
                wkeyOut = "4"
            Case "4"
                wkeyOut = "5"
            Case "5"
                wkeyOut = "6"
            Case "6"
                wkeyOut = "7"
            Case "7"
                wkeyOut = "8"
            Case "8"
                wkeyOut = "9"
            Case "9"
                wkeyOut = "10"
            Case "0"
                wkeyOut = "11"
            Case "-"
                wkeyOut = "12"
            Case "="
                wkeyOut = "13"
            Case "BACKSPACE"
                wkeyOut = "14"
            Case "TAB"
                wkeyOut = "15"
            Case "Q"
                wkeyOut = "16"
            Case "W"
                wkeyOut = "17"
            Case "E"
                wkeyOut = "18"
            Case "R"
                wkeyOut = "19"
            Case "T"
                wkeyOut = "20"
            Case "Y"
                wkeyOut = "21"
            Case "U"
                wkeyOut = "22"
            Case "I"
                wkeyOut = "23"
            Case "O"
                wkeyOut = "24"
            Case "P"
                wkeyOut = "25"
            Case "["
                wkeyOut = "26"
            Case "]"
                wkeyOut = "27"
            Case "ENTER"
                wkeyOut = "28"
            Case "LCTRL"
                wkeyOut = "29"
            Case "A"
                wkeyOut = "30"
            Case "S"
                wkeyOut = "31"
            Case "D"
                wkeyOut = "32"
            Case "F"
                wkeyOut = "33"
            Case "G"
                wkeyOut = "34"
            Case "H"
                wkeyOut = "35"
            Case "J"
                wkeyOut = "36"
            Case "K"
                wkeyOut = "37"
            Case "L"
                wkeyOut = "38"
            Case ";"
                wkeyOut = "39"
            Case "'"
                wkeyOut = "40"
            Case "LSHIFT"
                wkeyOut = "42"
            Case "\"
                wkeyOut = "43"
            Case "Z"
                wkeyOut = "44"
            Case "X"
                wkeyOut = "45"
            Case "C"
                wkeyOut = "46"
            Case "V"
                wkeyOut = "47"
            Case "B"
                wkeyOut = "48"
            Case "N"
                wkeyOut = "49"
            Case "M"
                wkeyOut = "50"
            Case ","
                wkeyOut = "51"
            Case "."
                wkeyOut = "52"
            Case "/"
                wkeyOut = "53"
            Case "RSHIFT"
                wkeyOut = "54"
            Case "*"                        ' Yes.?? | This is not the normal "*". It is ***in the NUMPAD*** So it is "multiplication sign".
                wkeyOut = "55"             ' Sometimes not reliable on the Keyboard
            Case "LALT"
                wkeyOut = "56"
            Case "SPACE"
                wkeyOut = "57"
            Case "CAPLOCK"
                wkeyOut = "58"
            Case "F1"
                wkeyOut = "59"
            Case "F2"
                wkeyOut = "60"
            Case "F3"
                wkeyOut = "61"
            Case "F4"
                wkeyOut = "62"
            Case "F5"
                wkeyOut = "63"
            Case "F6"
                wkeyOut = "64"
            Case "F7"
                wkeyOut = "65"
            Case "F8"
                wkeyOut = "66"
            Case "F9"
                wkeyOut = "67"
            Case "F10"
                wkeyOut = "68"
            Case "NUMLOCK"
                wkeyOut = "69"
            Case "SLOCK"
                wkeyOut = "70"
            Case "+"
                wkeyOut = "78"
            Case "F11"
                wkeyOut = "87"
            Case "F12"
                wkeyOut = "88"
            Case "DIVIDE"
                wkeyOut = "181"
            Case "PRINT"
                wkeyOut = "183"
            Case "RCTRL"
                wkeyOut = "157"
            Case "RALT"
                wkeyOut = "184"
            Case "UP"
                wkeyOut = "200"
            Case "LEFT"
                wkeyOut = "203"
            Case "RIGHT"
                wkeyOut = "205"
            Case "DOWN"
                wkeyOut = "208"
            Case "LWIN"
                wkeyOut = "219"
            Case "RWIN"
                wkeyOut = "220"
            Case "APPMENU"
                wkeyOut = "221"
            ' An empty name, or one not listed, stands for an unbound key. In Visual Basic a
            ' Nothing string compares equal to "", so Nothing also ends up here.
            Case Else
                wkeyOut = "255"
        End Select
    End Sub


    ' The second part will translate code Input | Output from BF3 | or via the C# Bindkey[] {} array -> via CnfgEditor.textbox fields.
    Public Sub ReadKeyBoardInfo(ByVal keyIn As String)
        ' As in the write direction, anything not listed means no key: rKeyOut is emptied before
        ' matching, so a code such as 41 or 71 to 77 reads back as no key.
        rKeyOut = ""
        rKeyIn = keyIn
        ' Both "0" and "255" read as an empty name, meaning unbound. Writing an empty name always
        ' gives "255", so a 0 read from the settings is saved back as 255.
        Select Case keyIn
            Case "0"
                rKeyOut = ""
            Case "1"
                rKeyOut = "ESC"
            Case "2"
                rKeyOut = "1"
            Case "3"
                rKeyOut = "2"
            Case "4"
                rKeyOut = "3"
            Case "5"
                rKeyOut = "4"
            Case "6"
                rKeyOut = "5"
            Case "7"
                rKeyOut = "6"
            Case "8"
                rKeyOut = "7"
            Case "9"
                rKeyOut = "8"
            Case "10"
                rKeyOut = "9"
            Case "11"
                rKeyOut = "0"
            Case "12"
                rKeyOut = "-"
            Case "13"
                rKeyOut = "="
            Case "14"
                rKeyOut = "BACKSPACE"
            Case "15"
                rKeyOut = "TAB"
            Case "16"
                rKeyOut = "Q"
            Case "17"
                rKeyOut = "W"
            Case "18"
                rKeyOut = "E"
            Case "19"
                rKeyOut = "R"
            Case "20"
                rKeyOut = "T"
            Case "21"
                rKeyOut = "Y"
            Case "22"
                rKeyOut = "U"
            Case "23"
                rKeyOut = "I"
            Case "24"
                rKeyOut = "O"
            Case "25"
                rKeyOut = "P"
            Case "26"
                rKeyOut = "["
            Case "27"
                rKeyOut = "]"
            Case "28"
                rKeyOut = "ENTER"
            Case "29"
                rKeyOut = "LCTRL"
            Case "30"
                rKeyOut = "A"
            Case "31"
                rKeyOut = "S"
            Case "32"
                rKeyOut = "D"
            Case "33"
                rKeyOut = "F"
            Case "34"
                rKeyOut = "G"
            Case "35"
                rKeyOut = "H"
            Case "36"
                rKeyOut = "J"
            Case "37"
                rKeyOut = "K"
            Case "38"
                rKeyOut = "L"
            Case "39"
                rKeyOut = ";"
            Case "40"
                rKeyOut = "'"
            Case "42"
                rKeyOut = "LSHIFT"
            Case "43"
                rKeyOut = "\"
            Case "44"
                rKeyOut = "Z"
            Case "45"
                rKeyOut = "X"
            Case "46"
                rKeyOut = "C"
            Case "47"
                rKeyOut = "V"
            Case "48"
                rKeyOut = "B"
            Case "49"
                rKeyOut = "N"
            Case "50"
                rKeyOut = "M"
            Case "51"
                rKeyOut = ","
            Case "52"
                rKeyOut = "."
            Case "53"
                rKeyOut = "/"
            Case "54"
                rKeyOut = "RSHIFT"
            Case "55"                      ' Yes.?? | This is not the normal "*". It is in the NUMPAD. So it is "multiplication sign".
                rKeyOut = "*"              ' Sometimes not reliable on the Keyboard
            Case "56"
                rKeyOut = "LALT"
            Case "57"
                rKeyOut = "SPACE"
            Case "58"
                rKeyOut = "CAPLOCK"
            Case "59"
                rKeyOut = "F1"
            Case "60"
                rKeyOut = "F2"
            Case "61"
                rKeyOut = "F3"
            Case "62"
                rKeyOut = "F4"
            Case "63"
                rKeyOut = "F5"
            Case "64"
                rKeyOut = "F6"
            Case "65"
                rKeyOut = "F7"
            Case "66"
                rKeyOut = "F8"
            Case "67"
                rKeyOut = "F9"
            Case "68"
                rKeyOut = "F10"
            Case "69"
                rKeyOut = "NUMLOCK"
            Case "70"
                rKeyOut = "SLOCK"
            Case "78"
                rKeyOut = "+"
            Case "87"
                rKeyOut = "F11"
            Case "88"
                rKeyOut = "F12"
            Case "181"
                rKeyOut = "DIVIDE"
            Case "183"
                rKeyOut = "PRINT"
            Case "157"
                rKeyOut = "RCTRL"
            Case "184"
                rKeyOut = "RALT"
            Case "200"
                rKeyOut = "UP"
            Case "203"
                rKeyOut = "LEFT"
            Case "205"
                rKeyOut = "RIGHT"
            Case "208"
                rKeyOut = "DOWN"
            Case "219"
                rKeyOut = "LWIN"
            Case "220"
                rKeyOut = "RWIN"
            Case "221"
                rKeyOut = "APPMENU"
            Case "255"
                rKeyOut = ""
        End Select
        ' rKeyIn holds the input only while the call runs; the result stays in rKeyOut until the
        ' next call changes it.
        rKeyIn = ""
    End Sub
End Class


''' <summary>
''' Translates mouse button and mouse wheel bindings between names and the game's codes. As in
''' Keyboardinfo, results are left in wkeyOut or rKeyOut for the caller to pick up.
''' </summary>
Public Class MouseInfo


    Public rKeyIn As String                        ' These are the strings that will be evaluated.
    Public wKeyIn As String                        ' Used by my instance of the class.
    Public rKeyOut As String                       ' rK or wK helps me keep things straight.
    Public wkeyOut As String


    ' The first part will translate textual Input | Output for the user from and to Configfile.txt | BF3 | 'or C# Bindkey[] {} array -> INPUT | OUTPUT via the GUI control.
    Public Sub WriteMouseInfo(ByVal keyIn As String)
        wKeyIn = keyIn
        ' Buttons are numbered from 0: LMB is 0, RMB is 1, and MOUSE2 to MOUSE7 keep their own
        ' digit. An empty name, or one not listed such as an axis, writes 8, the unbound code,
        ' which ReadMouseInfo turns back into an empty name.
        Select Case wKeyIn
            Case "LMB"
                wkeyOut = "0"
            Case "RMB"
                wkeyOut = "1"
            Case "MOUSE2"
                wkeyOut = "2"
            Case "MOUSE3"
                wkeyOut = "3"
            Case "MOUSE4"
                wkeyOut = "4"
            Case "MOUSE5"
                wkeyOut = "5"
            Case "MOUSE6"
                wkeyOut = "6"
            Case "MOUSE7"
                wkeyOut = "7"
            Case Else
                wkeyOut = "8"
        End Select
        ' wKeyIn is cleared so it holds input only during the call; the code stays in wkeyOut.
        wKeyIn = ""
    End Sub

    ' The second part will translate code Input | Output from BF3 | or via the C# Bindkey[] {} array -> via CnfgEditor.textbox fields.
    Public Sub ReadMouseInfo(ByVal keyIn As String)
        rKeyIn = keyIn
        ' Empty input is treated as "8", the unbound code, so it yields an empty name instead of
        ' leaving the last result in rKeyOut.
        If rKeyIn = "" Then ' Sanity fallback
            rKeyIn = "8"
        End If
        ' rKeyOut is not cleared first, so a code outside 0 to 8 leaves the previous name in
        ' rKeyOut.
        Select Case rKeyIn
            Case "0"
                rKeyOut = "LMB"
            Case "1"
                rKeyOut = "RMB"
            Case "2"
                rKeyOut = "MOUSE2"
            Case "3"
                rKeyOut = "MOUSE3"
            Case "4"
                rKeyOut = "MOUSE4"
            Case "5"
                rKeyOut = "MOUSE5"
            Case "6"
                rKeyOut = "MOUSE6"
            Case "7"
                rKeyOut = "MOUSE7"
            Case "8"
                rKeyOut = ""
        End Select
        rKeyIn = ""
    End Sub

    ''' <summary>
    ''' Reads a mouse wheel axis code into its display name. This is kept apart from ReadMouseInfo
    ''' because button codes and wheel codes are separate number ranges.
    ''' </summary>
    Public Sub ReadMouseWheelInfo(ByVal keyIn As String)
        rKeyIn = keyIn
        ' Only wheel code 13 is known. Any other code, including an empty one, leaves rKeyOut as
        ' it was.
        Select Case rKeyIn
            Case "13"
                rKeyOut = "AXIS 2 Y"               ' East-west mouse wheel control.
        End Select
        rKeyIn = ""
    End Sub

End Class
