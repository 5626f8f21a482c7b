' Updates single settings in two plain-text config files: a profile file under the user's
' Documents folder and user.cfg under Program Files. Each public method first reads the whole file
' into one string. It then finds the setting with a regex built from the key name followed by
' whitespace and a number, and turns the caller's UI text into the value to store. String.Replace
' swaps the matched text for the new pair, and the whole string is written back over the file.
' Keyboard and mouse bindings get the written code from the kbInfo and mbInfo helpers; when a
' binding is missing, they first append default blocks taken from My.Settings. The public fields
' hold only the most recent call's key, value and resulting text, because every method overwrites
' them. Some methods swallow exceptions in an empty Catch, others let them reach the caller, and
' WriterAInfo rethrows them.
Imports System.IO
Imports System.Text.RegularExpressions

''' <summary>
''' Callers pass a key name and the text shown in the UI. Each method holds its own table from text
''' to the stored number, so adding a UI option means adding a branch in the matching method.
''' </summary>
Public Class Writer


#Region "Input Grabber"
    ''' <summary>
    ''' Shared across calls. Each keyboard write sets its wKeyIn, calls WriteKeyboardInfo, then
    ''' reads its wkeyOut as the code to store after the key.
    ''' </summary>
    Dim kbInfo As New Keyboardinfo
    ''' <summary>
    ''' Used the same way as kbInfo, through WriteMouseInfo, by WriterMBInfo only.
    ''' </summary>
    Dim mbInfo As New MouseInfo
    ''' <summary>
    ''' Public state written by the methods below. Every Writer* method overwrites wKeyIn and
    ''' wtextin on entry, so reading them after a call shows only the most recent call's arguments.
    ''' </summary>
    Public rKeyIn As String
    Public wtextin As String
    Public rtextin As String
    Public rKeyOut As String
    Public wKeyIn As String
    ''' <summary>
    ''' After a profile write this holds the full rewritten file text, not just the one key.
    ''' WriterKBInfo resets it to an empty string once the write is done.
    ''' </summary>
    Public wkeyOut As String
    Public wcbOut As String
    ''' <summary>
    ''' Holds the full new user.cfg text after WriterAInfo replaces a value. It is not set when the
    ''' pair is appended instead.
    ''' </summary>
    Public rUser As String
    ''' <summary>
    ''' WriterKBInfo stores its Axs, Ngt and typ arguments in these three fields; no other method
    ''' here sets them.
    ''' </summary>
    Public Axis As String
    Public Negate As String
    Public [Type] As String
#End Region

#Region "Input Declarations"
    ''' <summary>
    ''' Every Writer* method except WriterAInfo reads and rewrites this file as a whole on each
    ''' call.
    ''' </summary>
    Dim ConfigFile As String = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\Battlefield 3\settings\PROF_SAVE_profile"
    Dim GameStartx64 As String = Environment.GetFolderPath(Environment.SpecialFolder.ProgramFilesX86) + "\Origin Games\Battlefield 3\bf3.exe"
    Dim GameStart As String = Environment.GetFolderPath(Environment.SpecialFolder.ProgramFiles) + "\Origin Games\Battlefield 3\bf3.exe"
    Dim ConfigFileBackup As String = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\Battlefield 3\settings\PROF_SAVE_profile_Backup"
    ''' <summary>
    ''' Read and written only by WriterAInfo. Its summary covers the access errors that writing
    ''' under Program Files can raise.
    ''' </summary>
    Dim UserConfig As String = Environment.GetFolderPath(Environment.SpecialFolder.ProgramFiles) + "\Origin Games\Battlefield 3\user.cfg"
#End Region

#Region "Declarations"
    ''' <summary>
    ''' Suffixes appended to a binding name. The keyboard and mouse writers search for the name plus
    ''' _Button, for example a name followed by ".button" and its number.
    ''' </summary>
    Dim _Axis As String = ".axis"
    Dim _Button As String = ".button"
    Dim _Negate As String = ".negate"
    Dim _Type As String = ".type"
#End Region

#Region "WriteTextBox Info"
    ''' <summary>
    ''' Writes the caller's text as the new value with no mapping. The pattern takes the whole
    ''' current digit run, so a stored "60" becomes the given "75" in full. If the file is missing
    ''' or the key is not found, an exception ends the method inside the empty Catch and the file is
    ''' left unchanged.
    ''' </summary>
    Public Sub WriterInfo(ByVal wkyin As String, ByVal rtxtin As String)
        Try
            wKeyIn = wkyin
            wtextin = rtxtin

            Dim myInfo As String
            ' The reader is closed before a StreamWriter opens the same path. The writer truncates
            ' the file, so the full text read here, with one change, is what gets written back.
            Dim ConfigReader As New StreamReader(ConfigFile)
            myInfo = ConfigReader.ReadToEnd
            ConfigReader.Close()

            Dim foundKey As String
            ' The key name goes into the pattern as is, so regex characters in it act as syntax; a
            ' '.' in the name matches any character. No match gives an empty Value, and
            ' String.Replace rejects an empty oldValue with an ArgumentException.
            foundKey = Regex.Match(myInfo, wKeyIn & "\s\d+").Value
            ' String.Replace rewrites every occurrence of the matched text in the file, not only
            ' the position the regex found.
            wkeyOut = myInfo.Replace(foundKey, wKeyIn & " " & wtextin)
            Dim ConfigWriter As New StreamWriter(ConfigFile)
            ConfigWriter.Write(wkeyOut)
            ConfigWriter.Close()
        Catch ex As Exception
        End Try
    End Sub
#End Region

#Region "WriteCheckBox Info"
    ''' <summary>
    ''' Stores 1 when the text equals the number 1 and 0 for any other number. Non-numeric text
    ''' cannot be compared with 1 and throws, which the empty Catch absorbs, so nothing is written.
    ''' </summary>
    Public Sub WriterCBInfo(ByVal wkyin As String, ByVal rtxtin As String)
        Try
            wKeyIn = wkyin
            wtextin = rtxtin

            Dim myInfo As String
            Dim ConfigReader As New StreamReader(ConfigFile)
            myInfo = ConfigReader.ReadToEnd
            ConfigReader.Close()

            ' A String compared with an Integer is converted to a number first, so "1" and "1.0"
            ' both take this branch.
            If wtextin = 1 Then
                Dim wcrdkey As String = wKeyIn & " 1"
                ' \d matches one digit only, so this pattern replaces the key, a whitespace
                ' character and the first digit after it.
                Dim wildcardkey As String = wKeyIn & "\s\d"
                Dim config2key As String = Regex.Match(myInfo, wildcardkey).Value
                wkeyOut = myInfo.Replace(config2key, wcrdkey)
                Dim ConfigWriter As New StreamWriter(ConfigFile)
                ConfigWriter.Write(wkeyOut)
                ConfigWriter.Close()
                Return
            End If

            ' Reached for every numeric value other than 1, for example "0" or "2", and writes 0.
            Dim offKey As String = wKeyIn & " 0"
            Dim offPattern As String = wKeyIn & "\s\d"
            Dim offMatch As String = Regex.Match(myInfo, offPattern).Value
            wkeyOut = myInfo.Replace(offMatch, offKey)
            Dim sConfigWriter As New StreamWriter(ConfigFile)
            sConfigWriter.Write(wkeyOut)
            sConfigWriter.Close()
        Catch ex As Exception
        End Try
    End Sub
#End Region

#Region "WriteSoundCard Info"
    ''' <summary>
    ''' Maps the selected output mode to a number: "TV" 1, "HIFI" 2, "Home Cinema" 3, "Head Phones"
    ''' 4, "War Tapes" 0. Any other text reads the file but writes nothing. Failures end silently in
    ''' the empty Catch.
    ''' </summary>
    Public Sub WriterSSInfo(ByVal wkyin As String, ByVal rtxtin As String)
        Try
            wKeyIn = wkyin
            wtextin = rtxtin

            Dim myInfo As String
            Dim ConfigReader As New StreamReader(ConfigFile)
            myInfo = ConfigReader.ReadToEnd
            ConfigReader.Close()

            ' This branch returns after writing, so the If/ElseIf chain below runs only for the
            ' other texts.
            If wtextin = "TV" Then
                Dim wcrdkey As String = wKeyIn & " 1"
                Dim wildcardkey As String = wkyin & "\s\d"
                Dim config2key As String = Regex.Match(myInfo, wildcardkey).Value
                wkeyOut = myInfo.Replace(config2key, wcrdkey)
                Dim ConfigWriter As New StreamWriter(ConfigFile)
                ConfigWriter.Write(wkeyOut)
                ConfigWriter.Close()
                Return
            End If
            If wtextin = "HIFI" Then
                Dim wcrdkey As String = wKeyIn & " 2"
                Dim wildcardkey As String = wKeyIn & "\s\d"
                Dim config2key As String = Regex.Match(myInfo, wildcardkey).Value
                wkeyOut = myInfo.Replace(config2key, wcrdkey)
                Dim ConfigWriter As New StreamWriter(ConfigFile)
                ConfigWriter.Write(wkeyOut)
                ConfigWriter.Close()
            ElseIf wtextin = "Home Cinema" Then
                Dim wcrdkey As String = wKeyIn & " 3"
                Dim wildcardkey As String = wKeyIn & "\s\d"
                Dim config2key As String = Regex.Match(myInfo, wildcardkey).Value
                wkeyOut = myInfo.Replace(config2key, wcrdkey)
                Dim ConfigWriter As New StreamWriter(ConfigFile)
                ConfigWriter.Write(wkeyOut)
                ConfigWriter.Close()
            ElseIf wtextin = "Head Phones" Then
                Dim wcrdkey As String = wKeyIn & " 4"
                Dim wildcardkey As String = wKeyIn & "\s\d"
                Dim config2key As String = Regex.Match(myInfo, wildcardkey).Value
                wkeyOut = myInfo.Replace(config2key, wcrdkey)
                Dim ConfigWriter As New StreamWriter(ConfigFile)
                ConfigWriter.Write(wkeyOut)
                ConfigWriter.Close()
            ElseIf wtextin = "War Tapes" Then
                Dim wcrdkey As String = wKeyIn & " 0"
                Dim wildcardkey As String = wKeyIn & "\s\d"
                Dim config2key As String = Regex.Match(myInfo, wildcardkey).Value
                wkeyOut = myInfo.Replace(config2key, wcrdkey)
                Dim ConfigWriter As New StreamWriter(ConfigFile)
                ConfigWriter.Write(wkeyOut)
                ConfigWriter.Close()
            End If
        Catch ex As Exception
        End Try
    End Sub
#End Region

#Region "WriteComboBox Info"
    ''' <summary>
    ''' Maps quality names: "Ultra" 3, "high" 2, "medium" 1, and every other text, including an
    ''' empty selection, falls through to 0. Unlike the neighbouring mappers, this one therefore
    ''' always writes when the key is found.
    ''' </summary>
    Public Sub WriterCMBInfo(ByVal wkyin As String, ByVal rtxtin As String)
        Try
            wKeyIn = wkyin
            wtextin = rtxtin

            Dim myInfo As String
            Dim ConfigReader As New StreamReader(ConfigFile)
            myInfo = ConfigReader.ReadToEnd
            ConfigReader.Close()

            If wtextin = "Ultra" Then
                Dim wcrdkey As String = wKeyIn & " 3"
                Dim wildcardkey As String = wKeyIn & "\s\d"
                Dim config2key As String = Regex.Match(myInfo, wildcardkey).Value
                wkeyOut = myInfo.Replace(config2key, wcrdkey)
                Dim ConfigWriter As New StreamWriter(ConfigFile)
                ConfigWriter.Write(wkeyOut)
                ConfigWriter.Close()
                Return
            End If

            If wtextin = "high" Then
                Dim wcrdkey As String = wKeyIn & " 2"
                Dim wildcardkey As String = wKeyIn & "\s\d"
                Dim config2key As String = Regex.Match(myInfo, wildcardkey).Value
                wkeyOut = myInfo.Replace(config2key, wcrdkey)
                Dim ConfigWriter As New StreamWriter(ConfigFile)
                ConfigWriter.Write(wkeyOut)
                ConfigWriter.Close()
            ElseIf wtextin = "medium" Then
                Dim wcrdkey As String = wKeyIn & " 1"
                Dim wildcardkey As String = wKeyIn & "\s\d"
                Dim config2key As String = Regex.Match(myInfo, wildcardkey).Value
                wkeyOut = myInfo.Replace(config2key, wcrdkey)
                Dim ConfigWriter As New StreamWriter(ConfigFile)
                ConfigWriter.Write(wkeyOut)
                ConfigWriter.Close()
            Else
                ' Records "low" in the public field for any text not matched above, so wtextin no
                ' longer holds the caller's argument after this branch.
                wtextin = "low"
                Dim wcrdkey As String = wKeyIn & " 0"
                Dim wildcardkey As String = wKeyIn & "\s\d"
                Dim config2key As String = Regex.Match(myInfo, wildcardkey).Value
                wkeyOut = myInfo.Replace(config2key, wcrdkey)
                Dim ConfigWriter As New StreamWriter(ConfigFile)
                ConfigWriter.Write(wkeyOut)
                ConfigWriter.Close()
            End If

        Catch ex As Exception
        End Try
    End Sub
#End Region

#Region "Write Anti-Aliasing-Deferred Info"
    ''' <summary>
    ''' Maps "Off" 0, "2x MSAA" 1, "4x MSAA" 2, "8x MSAA" 3, "16x MSAA" 4. Other text leaves the
    ''' file unchanged, and errors end silently in the empty Catch.
    ''' </summary>
    Public Sub WriterAADInfo(ByVal wkyin As String, ByVal rtxtin As String)
        Try
            wKeyIn = wkyin
            wtextin = rtxtin

            Dim myInfo As String
            Dim ConfigReader As New StreamReader(ConfigFile)
            myInfo = ConfigReader.ReadToEnd
            ConfigReader.Close()

            If wtextin = "Off" Then
                Dim wcrdkey As String = wKeyIn & " 0"
                Dim wildcardkey As String = wKeyIn & "\s\d"
                Dim config2key As String = Regex.Match(myInfo, wildcardkey).Value
                wkeyOut = myInfo.Replace(config2key, wcrdkey)
                Dim ConfigWriter As New StreamWriter(ConfigFile)
                ConfigWriter.Write(wkeyOut)
                ConfigWriter.Close()
                Return
            End If

            If wtextin = "2x MSAA" Then
                Dim wcrdkey As String = wKeyIn & " 1"
                Dim wildcardkey As String = wKeyIn & "\s\d"
                Dim config2key As String = Regex.Match(myInfo, wildcardkey).Value
                wkeyOut = myInfo.Replace(config2key, wcrdkey)
                Dim ConfigWriter As New StreamWriter(ConfigFile)
                ConfigWriter.Write(wkeyOut)
                ConfigWriter.Close()
            ElseIf wtextin = "4x MSAA" Then
                Dim wcrdkey As String = wKeyIn & " 2"
                Dim wildcardkey As String = wKeyIn & "\s\d"
                Dim config2key As String = Regex.Match(myInfo, wildcardkey).Value
                wkeyOut = myInfo.Replace(config2key, wcrdkey)
                Dim ConfigWriter As New StreamWriter(ConfigFile)
                ConfigWriter.Write(wkeyOut)
                ConfigWriter.Close()
            ElseIf wtextin = "8x MSAA" Then
                Dim wcrdkey As String = wKeyIn & " 3"
                Dim wildcardkey As String = wKeyIn & "\s\d"
                Dim config2key As String = Regex.Match(myInfo, wildcardkey).Value
                wkeyOut = myInfo.Replace(config2key, wcrdkey)
                Dim ConfigWriter As New StreamWriter(ConfigFile)
                ConfigWriter.Write(wkeyOut)
                ConfigWriter.Close()
            ElseIf wtextin = "16x MSAA" Then
                Dim wcrdkey As String = wKeyIn & " 4"
                Dim wildcardkey As String = wKeyIn & "\s\d"
                Dim config2key As String = Regex.Match(myInfo, wildcardkey).Value
                wkeyOut = myInfo.Replace(config2key, wcrdkey)
                Dim ConfigWriter As New StreamWriter(ConfigFile)
                ConfigWriter.Write(wkeyOut)
                ConfigWriter.Close()
            End If
        Catch ex As Exception
        End Try
    End Sub
#End Region

#Region "Write Anti-Aliasing Post Info"
    ''' <summary>
    ''' Maps "Off" 0, "Low" 1, "Medium" 2, "High" 3. There is no Try here, so a missing file, a
    ''' missing key (the ArgumentException from Replace) or a write failure reaches the caller.
    ''' </summary>
    Public Sub WriterAAPInfo(ByVal wkyin As String, ByVal rtxtin As String)
        wKeyIn = wkyin
        wtextin = rtxtin
        Dim myInfo As String
        Dim ConfigReader As New StreamReader(ConfigFile)
        myInfo = ConfigReader.ReadToEnd
        ConfigReader.Close()

        If wtextin = "Off" Then
            Dim wcrdkey As String = wKeyIn & " 0"
            Dim wildcardkey As String = wKeyIn & "\s\d"
            Dim config2key As String = Regex.Match(myInfo, wildcardkey).Value
            wkeyOut = myInfo.Replace(config2key, wcrdkey)
            Dim ConfigWriter As New StreamWriter(ConfigFile)
            ConfigWriter.Write(wkeyOut)
            ConfigWriter.Close()
        ElseIf wtextin = "Low" Then
            Dim wcrdkey As String = wKeyIn & " 1"
            Dim wildcardkey As String = wKeyIn & "\s\d"
            Dim config2key As String = Regex.Match(myInfo, wildcardkey).Value
            wkeyOut = myInfo.Replace(config2key, wcrdkey)
            Dim ConfigWriter As New StreamWriter(ConfigFile)
            ConfigWriter.Write(wkeyOut)
            ConfigWriter.Close()
        ElseIf wtextin = "Medium" Then
            Dim wcrdkey As String = wKeyIn & " 2"
            Dim wildcardkey As String = wKeyIn & "\s\d"
            Dim config2key As String = Regex.Match(myInfo, wildcardkey).Value
            wkeyOut = myInfo.Replace(config2key, wcrdkey)
            Dim ConfigWriter As New StreamWriter(ConfigFile)
            ConfigWriter.Write(wkeyOut)
            ConfigWriter.Close()
        ElseIf wtextin = "High" Then
            Dim wcrdkey As String = wKeyIn & " 3"
            Dim wildcardkey As String = wKeyIn & "\s\d"
            Dim config2key As String = Regex.Match(myInfo, wildcardkey).Value
            wkeyOut = myInfo.Replace(config2key, wcrdkey)
            Dim ConfigWriter As New StreamWriter(ConfigFile)
            ConfigWriter.Write(wkeyOut)
            ConfigWriter.Close()
        End If

    End Sub
#End Region

#Region "Write Anisotropic Filtering Info"
    ''' <summary>
    ''' Stores the power of two of the factor: "1x" 0, "2x" 1, "4x" 2, "8x" 3, "16x" 4, so for 8x,
    ''' 2^3 = 8 gives 3. Errors reach the caller because there is no Try.
    ''' </summary>
    Public Sub WriterAFInfo(ByVal wkyin As String, ByVal rtxtin As String)
        wKeyIn = wkyin
        wtextin = rtxtin
        Dim myInfo As String
        Dim ConfigReader As New StreamReader(ConfigFile)
        myInfo = ConfigReader.ReadToEnd
        ConfigReader.Close()

        If wtextin = "1x" Then
            Dim wcrdkey As String = wKeyIn & " 0"
            Dim wildcardkey As String = wKeyIn & "\s\d"
            Dim config2key As String = Regex.Match(myInfo, wildcardkey).Value
            wkeyOut = myInfo.Replace(config2key, wcrdkey)
            Dim ConfigWriter As New StreamWriter(ConfigFile)
            ConfigWriter.Write(wkeyOut)
            ConfigWriter.Close()
        ElseIf wtextin = "2x" Then
            Dim wcrdkey As String = wKeyIn & " 1"
            Dim wildcardkey As String = wKeyIn & "\s\d"
            Dim config2key As String = Regex.Match(myInfo, wildcardkey).Value
            wkeyOut = myInfo.Replace(config2key, wcrdkey)
            Dim ConfigWriter As New StreamWriter(ConfigFile)
            ConfigWriter.Write(wkeyOut)
            ConfigWriter.Close()
        ElseIf wtextin = "4x" Then
            Dim wcrdkey As String = wKeyIn & " 2"
            Dim wildcardkey As String = wKeyIn & "\s\d"
            Dim config2key As String = Regex.Match(myInfo, wildcardkey).Value
            wkeyOut = myInfo.Replace(config2key, wcrdkey)
            Dim ConfigWriter As New StreamWriter(ConfigFile)
            ConfigWriter.Write(wkeyOut)
            ConfigWriter.Close()
        ElseIf wtextin = "8x" Then
            Dim wcrdkey As String = wKeyIn & " 3"
            Dim wildcardkey As String = wKeyIn & "\s\d"
            Dim config2key As String = Regex.Match(myInfo, wildcardkey).Value
            wkeyOut = myInfo.Replace(config2key, wcrdkey)
            Dim ConfigWriter As New StreamWriter(ConfigFile)
            ConfigWriter.Write(wkeyOut)
            ConfigWriter.Close()
        ElseIf wtextin = "16x" Then
            Dim wcrdkey As String = wKeyIn & " 4"
            Dim wildcardkey As String = wKeyIn & "\s\d"
            Dim config2key As String = Regex.Match(myInfo, wildcardkey).Value
            wkeyOut = myInfo.Replace(config2key, wcrdkey)
            Dim ConfigWriter As New StreamWriter(ConfigFile)
            ConfigWriter.Write(wkeyOut)
            ConfigWriter.Close()
        End If

    End Sub
#End Region

#Region "Write Ambient-Occlusion Info"
    ''' <summary>
    ''' Maps "Off" 0, "SSAO" 1, "HBAO" 2. Other text writes nothing, and errors reach the caller.
    ''' </summary>
    Public Sub WriterAOInfo(ByVal wkyin As String, ByVal rtxtin As String)
        wKeyIn = wkyin
        wtextin = rtxtin
        Dim myInfo As String
        Dim ConfigReader As New StreamReader(ConfigFile)
        myInfo = ConfigReader.ReadToEnd
        ConfigReader.Close()

        If wtextin = "Off" Then
            Dim wcrdkey As String = wKeyIn & " 0"
            Dim wildcardkey As String = wKeyIn & "\s\d"
            Dim config2key As String = Regex.Match(myInfo, wildcardkey).Value
            wkeyOut = myInfo.Replace(config2key, wcrdkey)
            Dim ConfigWriter As New StreamWriter(ConfigFile)
            ConfigWriter.Write(wkeyOut)
            ConfigWriter.Close()
        ElseIf wtextin = "SSAO" Then
            Dim wcrdkey As String = wKeyIn & " 1"
            Dim wildcardkey As String = wKeyIn & "\s\d"
            Dim config2key As String = Regex.Match(myInfo, wildcardkey).Value
            wkeyOut = myInfo.Replace(config2key, wcrdkey)
            Dim ConfigWriter As New StreamWriter(ConfigFile)
            ConfigWriter.Write(wkeyOut)
            ConfigWriter.Close()
        ElseIf wtextin = "HBAO" Then
            Dim wcrdkey As String = wKeyIn & " 2"
            Dim wildcardkey As String = wKeyIn & "\s\d"
            Dim config2key As String = Regex.Match(myInfo, wildcardkey).Value
            wkeyOut = myInfo.Replace(config2key, wcrdkey)
            Dim ConfigWriter As New StreamWriter(ConfigFile)
            ConfigWriter.Write(wkeyOut)
            ConfigWriter.Close()
        End If

    End Sub
#End Region

#Region "Write Overall-Graphics-Quality Info"
    ''' <summary>
    ''' Maps "Auto" 0, "Low" 1, "Medium" 2, "High" 3, "Ultra" 4, "Custom" 5. Any other text leaves
    ''' the file as read.
    ''' </summary>
    Public Sub WriterOGQInfo(ByVal wkyin As String, ByVal rtxtin As String)
        wKeyIn = wkyin
        wtextin = rtxtin
        Dim myInfo As String
        Dim ConfigReader As New StreamReader(ConfigFile)
        myInfo = ConfigReader.ReadToEnd
        ConfigReader.Close()

        If wtextin = "Auto" Then
            Dim wcrdkey As String = wKeyIn & " 0"
            Dim wildcardkey As String = wKeyIn & "\s\d"
            Dim config2key As String = Regex.Match(myInfo, wildcardkey).Value
            wkeyOut = myInfo.Replace(config2key, wcrdkey)
            Dim ConfigWriter As New StreamWriter(ConfigFile)
            ConfigWriter.Write(wkeyOut)
            ConfigWriter.Close()
        ElseIf wtextin = "Low" Then
            Dim wcrdkey As String = wKeyIn & " 1"
            Dim wildcardkey As String = wKeyIn & "\s\d"
            Dim config2key As String = Regex.Match(myInfo, wildcardkey).Value
            wkeyOut = myInfo.Replace(config2key, wcrdkey)
            Dim ConfigWriter As New StreamWriter(ConfigFile)
            ConfigWriter.Write(wkeyOut)
            ConfigWriter.Close()
        ElseIf wtextin = "Medium" Then
            Dim wcrdkey As String = wKeyIn & " 2"
            Dim wildcardkey As String = wKeyIn & "\s\d"
            Dim config2key As String = Regex.Match(myInfo, wildcardkey).Value
            wkeyOut = myInfo.Replace(config2key, wcrdkey)
            Dim ConfigWriter As New StreamWriter(ConfigFile)
            ConfigWriter.Write(wkeyOut)
            ConfigWriter.Close()
        ElseIf wtextin = "High" Then
            Dim wcrdkey As String = wKeyIn & " 3"
            Dim wildcardkey As String = wKeyIn & "\s\d"
            Dim config2key As String = Regex.Match(myInfo, wildcardkey).Value
            wkeyOut = myInfo.Replace(config2key, wcrdkey)
            Dim ConfigWriter As New StreamWriter(ConfigFile)
            ConfigWriter.Write(wkeyOut)
            ConfigWriter.Close()
        ElseIf wtextin = "Ultra" Then
            Dim wcrdkey As String = wKeyIn & " 4"
            Dim wildcardkey As String = wKeyIn & "\s\d"
            Dim config2key As String = Regex.Match(myInfo, wildcardkey).Value
            wkeyOut = myInfo.Replace(config2key, wcrdkey)
            Dim ConfigWriter As New StreamWriter(ConfigFile)
            ConfigWriter.Write(wkeyOut)
            ConfigWriter.Close()
        ElseIf wtextin = "Custom" Then
            Dim wcrdkey As String = wKeyIn & " 5"
            Dim wildcardkey As String = wKeyIn & "\s\d"
            Dim config2key As String = Regex.Match(myInfo, wildcardkey).Value
            wkeyOut = myInfo.Replace(config2key, wcrdkey)
            Dim ConfigWriter As New StreamWriter(ConfigFile)
            ConfigWriter.Write(wkeyOut)
            ConfigWriter.Close()
        End If
    End Sub
#End Region

#Region "Write TrackBar Info"
    ''' <summary>
    ''' Writes a slider position as a fixed six-decimal value. Non-numeric text fails the implicit
    ''' conversion to Double, and with no Try that error reaches the caller.
    ''' </summary>
    Public Sub WriterTBarInfo(ByVal wkyin As String, ByVal rtxtin As String)
        wKeyIn = wkyin
        wtextin = rtxtin
        Dim myInfo As String
        Dim ConfigReader As New StreamReader(ConfigFile)
        Dim fInfo As String
        myInfo = ConfigReader.ReadToEnd
        ConfigReader.Close()

        Dim foundKey As String
        ' wtextin is converted to a Double and the product back to text with a dot, whatever the
        ' culture. For example, slider 750000 gives 0.75, 1000000 gives 1 and 0 gives 0, so slider
        ' positions map to 0 through 1 in millionths.
        fInfo = (wtextin * 0.000001).ToString(Globalization.CultureInfo.InvariantCulture)

        ' Pads the text to the eight-character form d.dddddd that the pattern below expects.
        ' "0.75" has length 4 and gains "0000", giving "0.750000"; "1" gains ".000000". Text of
        ' length 2 or of eight or more characters is left as it is.
        If fInfo.Length = 1 Then
            fInfo = (fInfo & ".000000")
        ElseIf fInfo.Length = 3 Then
            fInfo = (fInfo & "00000")
        ElseIf fInfo.Length = 4 Then
            fInfo = (fInfo & "0000")
        ElseIf fInfo.Length = 5 Then
            fInfo = (fInfo & "000")
        ElseIf fInfo.Length = 6 Then
            fInfo = (fInfo & "00")
        ElseIf fInfo.Length = 7 Then
            fInfo = (fInfo & "0")
        End If
        Dim newKey As String = (wKeyIn & " " & fInfo)
        ' Matches one digit, any character (the '.' is unescaped), then exactly six digits. The
        ' stored value must already be in that form, or Match returns empty, Replace throws an
        ' ArgumentException and the caller receives it.
        foundKey = Regex.Match(myInfo, wKeyIn & "\s\d.\d\d\d\d\d\d").Value

        wkeyOut = myInfo.Replace(foundKey, newKey)
        Dim ConfigWriter As New StreamWriter(ConfigFile)
        ConfigWriter.Write(wkeyOut)
        ConfigWriter.Close()
    End Sub
#End Region

#Region "Write TrackBar2 Info"
    ''' <summary>
    ''' Performs the same conversion, padding, matching and write as WriterTBarInfo, for a second
    ''' slider key.
    ''' </summary>
    Public Sub WriterTBar2Info(ByVal wkyin As String, ByVal rtxtin As String)
        wKeyIn = wkyin
        wtextin = rtxtin
        Dim myInfo As String
        Dim ConfigReader As New StreamReader(ConfigFile)
        Dim fInfo As String
        myInfo = ConfigReader.ReadToEnd
        ConfigReader.Close()

        Dim foundKey As String
        fInfo = (wtextin * 0.000001).ToString(Globalization.CultureInfo.InvariantCulture)

        If fInfo.Length = 1 Then
            fInfo = (fInfo & ".000000")
        ElseIf fInfo.Length = 3 Then
            fInfo = (fInfo & "00000")
        ElseIf fInfo.Length = 4 Then
            fInfo = (fInfo & "0000")
        ElseIf fInfo.Length = 5 Then
            fInfo = (fInfo & "000")
        ElseIf fInfo.Length = 6 Then
            fInfo = (fInfo & "00")
        ElseIf fInfo.Length = 7 Then
            fInfo = (fInfo & "0")
        End If
        Dim newKey As String = (wKeyIn & " " & fInfo)
        foundKey = Regex.Match(myInfo, wKeyIn & "\s\d.\d\d\d\d\d\d").Value

        wkeyOut = myInfo.Replace(foundKey, newKey)
        Dim ConfigWriter As New StreamWriter(ConfigFile)
        ConfigWriter.Write(wkeyOut)
        ConfigWriter.Close()
    End Sub
#End Region

#Region "WriteKeyboard Info"
    ''' <summary>
    ''' Rebinds a keyboard control. The code stored after "&lt;key&gt;.button" is whatever
    ''' kbInfo.wkeyOut holds once WriteKeyboardInfo has run with the caller's text. Neither branch
    ''' has a Try, so a binding that is still missing after the defaults are added makes Replace
    ''' throw to the caller.
    ''' </summary>
    Public Sub WriterKBInfo(ByVal wkyin As String, ByVal rtxtin As String, ByVal Axs As String, ByVal Ngt As String, ByVal typ As String)
        wKeyIn = wkyin
        wtextin = rtxtin
        Axis = Axs
        Negate = Ngt
        [Type] = typ
        Dim myInfo As String
        Dim ConfigReader As New StreamReader(ConfigFile)
        Dim ifindkey As String
        myInfo = ConfigReader.ReadToEnd
        ConfigReader.Close()

        ifindkey = myInfo
        Dim foundKey As String
        Dim yfindkey As String

        ' Contains checks only the name plus suffix. The replacement below still needs that name
        ' followed by whitespace and digits; otherwise Match is empty and Replace throws.
        If myInfo.Contains(wKeyIn & _Button) = True Then
            kbInfo.wKeyIn = wtextin
            ' Must run before the new line is built, because the line uses kbInfo.wkeyOut as it
            ' stands after this call. rKeyOut then copies kbInfo.wKeyIn.
            kbInfo.WriteKeyboardInfo(kbInfo.wKeyIn)
            rKeyOut = kbInfo.wKeyIn
            Dim wildcardkey As String
            Dim wcrdkey As String
            ' \d+ takes the whole existing number, so a multi-digit code is replaced entirely by
            ' the new one.
            wildcardkey = Regex.Match(myInfo, wKeyIn & _Button & "\s\d+").Value
            foundKey = wildcardkey
            wcrdkey = wKeyIn & _Button & "\s\d+"
            yfindkey = Regex.Match(foundKey, wcrdkey).ToString()
            ' The new line joins the key, the suffix, one space and the code from kbInfo.
            ifindkey = (wKeyIn & _Button & " " & kbInfo.wkeyOut)
            wkeyOut = myInfo.Replace(wildcardkey, ifindkey)
            Dim ConfigWriter As New StreamWriter(ConfigFile)
            ConfigWriter.Write(wkeyOut)
            ConfigWriter.Close()

            ' Both fields are reset after the write, so after this method they are empty rather
            ' than holding the last call's values.
            wkeyOut = ("")
            wKeyIn = ("")
        Else
            ' Fallback when the binding is absent: the user is told, the default blocks are
            ' appended, the file is read again, and the same replacement as above is applied to
            ' the enlarged text.
            MessageBox.Show("Control settings not found. Applying default control settings to config file.")
            kbInfo.wKeyIn = wtextin
            kbInfo.WriteKeyboardInfo(kbInfo.wKeyIn)

            Dim tw As TextWriter
            tw = File.AppendText(ConfigFile)
            ' The five default blocks are appended in the order COMMON, INHELI, ONFOOT, INJET,
            ' VEHICLE. Write adds no line break after them, unlike the WriteLine in WriterMBInfo.
            tw.Write(My.Settings.COMMON + My.Settings.INHELI + My.Settings.ONFOOT + My.Settings.INJET + My.Settings.VEHICLE)
            tw.Flush()
            tw.Close()

            ' The file is read again after the append so that myInfo contains the default blocks;
            ' the earlier text does not include them.
            Dim ReloadReader As New StreamReader(ConfigFile)
            myInfo = ReloadReader.ReadToEnd
            ReloadReader.Close()

            MessageBox.Show("Control settings loaded, Press ok to continue with Save.")
            ' kbInfo receives the same text a second time before its wkeyOut is used. The message
            ' box before this blocks until the user confirms.
            kbInfo.wKeyIn = wtextin
            kbInfo.WriteKeyboardInfo(kbInfo.wKeyIn)
            rKeyOut = kbInfo.wKeyIn
            Dim wcrdkey As String
            Dim wildcardkey As String
            ' Same pattern and replacement as the first branch, now applied to the text that
            ' includes the appended defaults.
            wcrdkey = wKeyIn & _Button & "\s\d+"
            wildcardkey = Regex.Match(myInfo, wcrdkey).Value
            foundKey = wildcardkey
            yfindkey = wKeyIn & _Button & "\s\d+"
            Dim KbInfo2 As String = Regex.Match(foundKey, wcrdkey).ToString()
            ifindkey = (wKeyIn & _Button & " " & kbInfo.wkeyOut)
            wkeyOut = myInfo.Replace(wildcardkey, ifindkey)
            Dim ConfigWriter As New StreamWriter(ConfigFile)
            ConfigWriter.Write(wkeyOut)
            ConfigWriter.Close()

            wkeyOut = ("")
            wKeyIn = ("")
        End If
    End Sub

#End Region

#Region "Write Mouse Info"
    ''' <summary>
    ''' Rebinds a mouse control with the same read, match, replace and write flow as WriterKBInfo,
    ''' using mbInfo.wkeyOut as the stored code. Unlike WriterKBInfo, it shows no messages and does
    ''' not reset wkeyOut or wKeyIn afterwards.
    ''' </summary>
    Public Sub WriterMBInfo(ByVal wkyin As String, ByVal rtxtin As String, ByVal Axs As String, ByVal Ngt As String, ByVal typ As String)
        wKeyIn = wkyin
        wtextin = rtxtin
        Dim myInfo As String
        Dim ConfigReader As New StreamReader(ConfigFile)
        Dim ifindkey As String
        myInfo = ConfigReader.ReadToEnd
        ConfigReader.Close()

        ifindkey = myInfo
        Dim foundKey As String
        Dim yfindkey As String

        ' The same rule applies as in WriterKBInfo: the name must be followed by whitespace and
        ' digits for the replacement to find it.
        If myInfo.Contains(wKeyIn & _Button) Then
            mbInfo.wKeyIn = wtextin
            mbInfo.WriteMouseInfo(mbInfo.wKeyIn)
            Dim wildcardkey As String
            Dim wcrdkey As String
            wildcardkey = Regex.Match(myInfo, wKeyIn & _Button & "\s\d+").Value
            foundKey = wildcardkey
            wcrdkey = wKeyIn & _Button & "\s\d+"
            yfindkey = Regex.Match(foundKey, wcrdkey).ToString()
            ifindkey = (wKeyIn & _Button & " " & mbInfo.wkeyOut)
            ' yfindkey applies the same pattern again to the text it already matched, so it equals
            ' wildcardkey.
            wkeyOut = myInfo.Replace(yfindkey, ifindkey)
            Dim ConfigWriter As New StreamWriter(ConfigFile)
            ConfigWriter.Write(wkeyOut)
            ConfigWriter.Close()


        Else
            mbInfo.wKeyIn = wtextin
            mbInfo.WriteMouseInfo(mbInfo.wKeyIn)
            Dim tw As TextWriter
            tw = File.AppendText(ConfigFile)
            ' WriteLine ends the appended defaults with a line break, and the re-read below then
            ' picks them up.
            tw.WriteLine(My.Settings.COMMON + My.Settings.INHELI + My.Settings.ONFOOT + My.Settings.INJET + My.Settings.VEHICLE)
            tw.Flush()
            tw.Close()

            Dim ReloadReader As New StreamReader(ConfigFile)
            myInfo = ReloadReader.ReadToEnd
            ReloadReader.Close()

            Dim wildcardkey As String
            Dim wcrdkey As String
            wildcardkey = Regex.Match(myInfo, wKeyIn & _Button & "\s\d+").Value
            foundKey = wildcardkey
            wcrdkey = wKeyIn & _Button & "\s\d+"
            yfindkey = Regex.Match(foundKey, wcrdkey).ToString()
            ifindkey = (wKeyIn & _Button & " " & mbInfo.wkeyOut)
            wkeyOut = myInfo.Replace(yfindkey, ifindkey)
            Dim ConfigWriter As New StreamWriter(ConfigFile)
            ConfigWriter.Write(wkeyOut)
            ConfigWriter.Close()
        End If

    End Sub
#End Region

#Region "Write User.cfg File"

    ''' <summary>
    ''' Sets key wkyin in user.cfg to 1 when rtxtin is 1 and to 0 otherwise. When the key is absent,
    ''' it appends the pair as a new line. Every exception, including access errors under Program
    ''' Files, is passed on to the caller, which reports it.
    ''' </summary>
    Public Sub WriterAInfo(ByVal wkyin As String, ByVal rtxtin As String)
        wKeyIn = wkyin
        wtextin = rtxtin

        Try

            ' An existing file is edited in place. A missing file is first created empty, and the
            ' same replace-or-append decision is then made on the text read back.
            If File.Exists(UserConfig) Then

                Dim gConfigRead As New StreamReader(UserConfig)

                Dim myInfo As String

                myInfo = gConfigRead.ReadToEnd
                gConfigRead.Close()
                ' The key counts as present only where the pattern below finds it with its value,
                ' not inside a longer name.
                If Regex.IsMatch(myInfo, wKeyIn & "\s\d") = True Then

                    ' Uses the same numeric comparison as WriterCBInfo, so non-numeric text throws
                    ' and the Catch passes it on.
                    If wtextin = 1 Then

                        ' Built only after the IsMatch test above, so Match finds text here and
                        ' Replace gets a non-empty oldValue.
                        Dim wcrdkey As String = wKeyIn & " 1"
                        Dim wildcardkey As String

                        Dim config2key As String
                        wildcardkey = wKeyIn & "\s\d"
                        config2key = Regex.Match(myInfo, wildcardkey).Value
                        ' The whole new file text is kept in rUser and then written over user.cfg.
                        ' Replace changes every identical occurrence of the matched pair.
                        rUser = (myInfo.Replace(config2key, wcrdkey))
                        Dim cConfigWriter As New StreamWriter(UserConfig)
                        cConfigWriter.Write(rUser)
                        cConfigWriter.Close()

                        Return

                    Else

                        Dim wcrdkey As String = wKeyIn & " 0"
                        Dim wildcardkey As String

                        Dim config2key As String
                        wildcardkey = wKeyIn & "\s\d"
                        config2key = Regex.Match(myInfo, wildcardkey).Value
                        rUser = (myInfo.Replace(config2key, wcrdkey))
                        Dim cConfigWriter As New StreamWriter(UserConfig)
                        cConfigWriter.Write(rUser)
                        cConfigWriter.Close()
                        Return
                    End If

                Else

                    If wtextin = 1 Then

                        ' For an absent key, kbInfo is given the value first, then the pair is
                        ' appended as its own line ending in a line break.
                        kbInfo.wKeyIn = wtextin
                        kbInfo.WriteKeyboardInfo(kbInfo.wKeyIn)
                        Dim tw As TextWriter
                        tw = File.AppendText(UserConfig)
                        tw.WriteLine(wKeyIn & " 1")
                        tw.Flush()
                        tw.Close()
                    Else
                        kbInfo.wKeyIn = wtextin
                        kbInfo.WriteKeyboardInfo(kbInfo.wKeyIn)
                        Dim tw As TextWriter
                        tw = File.AppendText(UserConfig)
                        tw.WriteLine(wKeyIn & " 0")
                        tw.Flush()
                        tw.Close()

                    End If
                End If

                Return
            Else

                ' A StreamWriter on a missing path creates the file; writing nothing leaves it
                ' empty before it is read back.
                Dim sConfigWriter As New StreamWriter(UserConfig)
                sConfigWriter.Write("")
                sConfigWriter.Close()

                Dim fConfigRead As New StreamReader(UserConfig)

                Dim myInfo As String

                myInfo = fConfigRead.ReadToEnd

                fConfigRead.Close()


                ' This branch tests with Contains rather than the regex used for an existing file.
                ' The replace and append steps that follow match those above.
                If myInfo.Contains(wKeyIn) = True Then
                    If wtextin = 1 Then
                        Dim wcrdkey As String = wKeyIn & " 1"
                        Dim wildcardkey As String

                        Dim config2key As String
                        wildcardkey = wKeyIn & "\s\d"
                        config2key = Regex.Match(myInfo, wildcardkey).Value
                        rUser = (myInfo.Replace(config2key, wcrdkey))
                        Dim cConfigWriter As New StreamWriter(UserConfig)
                        cConfigWriter.Write(rUser)
                        cConfigWriter.Close()

                    Else

                        Dim wcrdkey As String = wKeyIn & " 0"
                        Dim wildcardkey As String

                        Dim config2key As String
                        wildcardkey = wKeyIn & "\s\d"
                        config2key = Regex.Match(myInfo, wildcardkey).Value
                        rUser = (myInfo.Replace(config2key, wcrdkey))
                        Dim cConfigWriter As New StreamWriter(UserConfig)
                        cConfigWriter.Write(rUser)
                        cConfigWriter.Close()

                    End If
                Else

                    If wtextin = 1 Then

                        kbInfo.wKeyIn = wtextin
                        kbInfo.WriteKeyboardInfo(kbInfo.wKeyIn)
                        Dim tw As TextWriter
                        tw = File.AppendText(UserConfig)
                        tw.WriteLine(wKeyIn & " 1")
                        tw.Flush()
                        tw.Close()
                    Else
                        kbInfo.wKeyIn = wtextin
                        kbInfo.WriteKeyboardInfo(kbInfo.wKeyIn)
                        Dim tw As TextWriter
                        tw = File.AppendText(UserConfig)
                        tw.WriteLine(wKeyIn & " 0")
                        tw.Flush()
                        tw.Close()

                    End If
                End If

            End If
        Catch SaveEx As Exception
            ' A bare Throw rethrows the same exception with its stack trace intact, so the caller
            ' sees the original failure from any step above.
            Throw
        End Try
    End Sub
#End Region

End Class
