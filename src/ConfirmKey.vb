''' <summary>
''' Dialog for capturing one keyboard binding. Each time it is shown, TB_Key is loaded with
''' My.Settings.Keybind. ProcessCmdKey then replaces that text with the name of each recognised key
''' the user presses. OK closes with the text as captured, while Cancel restores the saved binding
''' first, so TB_Key holds the chosen name when the dialog closes.
''' </summary>
Public Class ConfirmKey

    ''' <summary>
    ''' Each time the dialog opens it shows the binding the caller kept in My.Settings.Keybind.
    ''' </summary>
    Private Sub ConfirmKey_VisibleChanged(sender As Object, e As EventArgs) Handles Me.VisibleChanged
        ' VisibleChanged also fires when the dialog hides after OK, so this test keeps the
        ' captured key from being overwritten by the stored one.
        If Visible Then
            TB_Key.Text = My.Settings.Keybind
        End If
    End Sub

    ''' <summary>
    ''' Every key is taken here, before the dialog can use it (TAB, ENTER, ESC and the arrows are
    ''' bindings too), and shown under the name Keyboardinfo gives it. Only the mouse closes the
    ''' dialog.
    ''' </summary>
    Protected Overrides Function ProcessCmdKey(ByRef msg As Message, ByVal keyData As Keys) As Boolean
        Dim keyName As String = ""
        ' Masking with Keys.KeyCode strips the modifier bits, so Shift+A gives A. Pressing Ctrl
        ' alone arrives as ControlKey plus the Control flag and reduces to ControlKey.
        Select Case keyData And Keys.KeyCode
            Case Keys.A To Keys.Z, Keys.F1 To Keys.F12
                keyName = (keyData And Keys.KeyCode).ToString
            Case Keys.D0 To Keys.D9
                ' Digit keys print as "D0" to "D9", so Substring(1) drops the leading D. For
                ' example, D7 becomes "7".
                keyName = (keyData And Keys.KeyCode).ToString.Substring(1)
            Case Keys.Escape
                keyName = "ESC"
            Case Keys.OemMinus
                keyName = "-"
            Case Keys.Oemplus
                keyName = "="
            Case Keys.Back
                keyName = "BACKSPACE"
            Case Keys.Tab
                keyName = "TAB"
            Case Keys.OemOpenBrackets
                keyName = "["
            Case Keys.OemCloseBrackets
                keyName = "]"
            Case Keys.Enter
                keyName = "ENTER"
            ' The generic ControlKey, ShiftKey and Menu codes are shown under the left-hand name.
            Case Keys.ControlKey, Keys.LControlKey
                keyName = "LCTRL"
            Case Keys.RControlKey
                keyName = "RCTRL"
            Case Keys.ShiftKey, Keys.LShiftKey
                keyName = "LSHIFT"
            Case Keys.RShiftKey
                keyName = "RSHIFT"
            Case Keys.Menu, Keys.LMenu
                keyName = "LALT"
            Case Keys.RMenu
                keyName = "RALT"
            Case Keys.OemSemicolon
                keyName = ";"
            Case Keys.OemQuotes
                keyName = "'"
            Case Keys.OemPipe, Keys.OemBackslash
                keyName = "\"
            Case Keys.Oemcomma
                keyName = ","
            Case Keys.OemPeriod
                keyName = "."
            Case Keys.OemQuestion
                keyName = "/"
            Case Keys.Multiply
                keyName = "*"
            Case Keys.Add
                keyName = "+"
            Case Keys.Divide
                keyName = "DIVIDE"
            Case Keys.Space
                keyName = "SPACE"
            Case Keys.CapsLock
                keyName = "CAPLOCK"
            Case Keys.NumLock
                keyName = "NUMLOCK"
            Case Keys.Scroll
                keyName = "SLOCK"
            Case Keys.PrintScreen
                keyName = "PRINT"
            Case Keys.Up
                keyName = "UP"
            Case Keys.Down
                keyName = "DOWN"
            Case Keys.Left
                keyName = "LEFT"
            Case Keys.Right
                keyName = "RIGHT"
            Case Keys.LWin
                keyName = "LWIN"
            Case Keys.RWin
                keyName = "RWIN"
            Case Keys.Apps
                keyName = "APPMENU"
        End Select
        ' Keys with no case here, such as Home or the numpad digits, leave keyName empty. The box
        ' then keeps its previous name, but the key is still consumed by the Return below.
        If keyName <> "" Then
            TB_Key.Text = keyName
        End If
        Return True
    End Function

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    ''' <summary>
    ''' Cancel puts the old binding back, so the caller's box keeps it.
    ''' </summary>
    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        TB_Key.Text = My.Settings.Keybind
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

End Class
