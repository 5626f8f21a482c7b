' Handles three form events: loading the selected profile's settings file into a text box, showing
' the selected profile's name in a label, and rebuilding the sound-system choices when the 5.1 box
' is toggled. The two list-box handlers share only the ListBox selection and don't call each
' other. The 5.1 handler also ties the stereo box to the 5.1 state and saves that state to
' application settings.
Imports System.IO

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub ListBoxProfile_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBoxProfile.SelectedValueChanged
        Try
            Dim line As String
            ' For an item "Soldier" this reads "<My Documents>\Battlefield
            ' 3\settings\Soldier_Profiles". If nothing is selected, the name is just "_Profiles".
            ' Any error opening or reading the file empties the text box, so it shows no other
            ' profile's text.
            Dim File1 As String = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\Battlefield 3\settings\" & ListBoxProfile.SelectedItem & "_Profiles"
            Dim sr As StreamReader = New StreamReader(File1)
            line = sr.ReadToEnd
            sr.Close()
            tb_ProfileTextSettings.Text = line
        Catch ex As Exception
            tb_ProfileTextSettings.Text = ""
        End Try
    End Sub

    Private Sub ListBoxProfile_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBoxProfile.SelectedIndexChanged
        Try
            ' With no selection, SelectedItem is Nothing and ToString throws; the empty Catch
            ' swallows it, so the label keeps its previous text.
            lbl_Profile.Text = "Profile " & ListBoxProfile.SelectedItem.ToString
        Catch ex As Exception

        End Try
    End Sub

    Private Sub cb_FivePointOne_CheckStateChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb_FivePointOne.CheckStateChanged
        If cb_FivePointOne.CheckState = CheckState.Checked Then
            cb_StereoMode.Enabled = False
            cb_StereoMode.CheckState = CheckState.Unchecked
            ' The list is cleared and refilled in both branches, so 5.1 mode offers three entries
            ' and normal mode five.
            cmb_YourSoundSystem.Items.Clear()

            ' A stereo-only choice becomes HIFI because the 5.1 list built below has neither TV
            ' nor Head Phones.
            If cmb_YourSoundSystem.Text = "TV" Or cmb_YourSoundSystem.Text = "Head Phones" Then
                cmb_YourSoundSystem.Text = "HIFI"

            End If
            cmb_YourSoundSystem.Items.Add("HIFI")
            cmb_YourSoundSystem.Items.Add("Home Cinema")

            cmb_YourSoundSystem.Items.Add("War Tapes")

        Else
            cmb_YourSoundSystem.Items.Clear()
            ' Stereo mode becomes selectable again but stays unchecked, since checking 5.1 cleared
            ' it.
            cb_StereoMode.Enabled = True
            cmb_YourSoundSystem.Items.Add("TV")
            cmb_YourSoundSystem.Items.Add("HIFI")
            cmb_YourSoundSystem.Items.Add("Home Cinema")
            cmb_YourSoundSystem.Items.Add("Head Phones")

            cmb_YourSoundSystem.Items.Add("War Tapes")
        End If
        ' Runs on every toggle, in both branches, so the saved value always follows the box's
        ' current state.
        My.Settings.FivePointone = cb_FivePointOne.CheckState


    End Sub
End Class
