Partial Public Class FormMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each RF unit handler sets exactly one of the shared unit flags and enables only the combo
    ''' box that unit needs.
    ''' </summary>
    Private Sub RadioButtonRFKm_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonRFKm.CheckedChanged

        If RadioButtonRFKm.Checked = True Then
            Km = True
            Miles = False
            Minutes = False
            Degrees = False
            Other = False
            ComboBoxRFLatitude.Enabled = False
            ComboBoxRFOther.Enabled = False
        End If

        ' This runs whether the button was checked or unchecked, so moving away from km also
        ' triggers a recalculation.
        ConvertToRF()

    End Sub

    Private Sub RadioButtonRFMiles_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonRFMiles.CheckedChanged

        If RadioButtonRFMiles.Checked = True Then
            Km = False
            Miles = True
            Minutes = False
            Degrees = False
            Other = False
            ComboBoxRFLatitude.Enabled = False
            ComboBoxRFOther.Enabled = False

            ' Unlike the km handler, this converts only when miles becomes checked.
            ConvertToRF()

        End If
    End Sub

    Private Sub RadioButtonRFDegrees_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonRFDegrees.CheckedChanged
        'sets degree to true and resets the other values
        If RadioButtonRFDegrees.Checked Then
            Km = False
            Miles = False
            Minutes = False
            Degrees = True
            Other = False
            ' Latitude is needed only for degree and minute units, so only these two handlers
            ' enable its combo box.
            ComboBoxRFLatitude.Enabled = True
            ComboBoxRFOther.Enabled = False

            'enable choosing latitude
            ComboBoxRFLatitude.Text = "0"

        End If

        ' Setting the latitude text above fires its TextChanged handler, so ConvertToRF usually
        ' runs once before this call, but not if the text was already "0".
        ConvertToRF()

    End Sub

    Private Sub RadioButtonRFMinutes_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonRFMinutes.CheckedChanged

        If RadioButtonRFMinutes.Checked Then
            Km = False
            Miles = False
            Minutes = True
            Degrees = False
            Other = False
            ' Each time minutes is chosen, latitude goes back to 0, and any earlier value is lost.
            ComboBoxRFLatitude.Enabled = True
            ComboBoxRFOther.Enabled = False

            'enable choosing latitude
            ComboBoxRFLatitude.Text = "0"

        End If
        ConvertToRF()

    End Sub

    Private Sub RadioButtonRFOther_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonRFOther.CheckedChanged
        'Processes the Other Units radio button check box
        If RadioButtonRFOther.Checked Then
            Km = False
            Miles = False
            Minutes = False
            Degrees = False
            Other = True
            ComboBoxRFLatitude.Enabled = False
            ComboBoxRFOther.Enabled = True
            ' Choosing Other always resets the unit to Alen (Danish) and discards any earlier
            ' choice.
            ComboBoxRFOther.Text = "Alen (Danish)"
        End If


        ConvertToRF()
    End Sub

    Private Sub ButtonCloseRF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCloseRF.Click
        Me.Close()
    End Sub

    Private Sub ComboBoxRFOther_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxRFOther.SelectedIndexChanged
        ConvertToRF()
    End Sub

    ''' <summary>
    ''' Every RF input recalculates at once, so the result always matches the current fields.
    ''' </summary>
    Private Sub TextBoxRFUnits_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxRFUnits.TextChanged
        ConvertToRF()
    End Sub

    Private Sub ButtonCopyShortRF_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ButtonCopyShortRF.KeyPress

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ConvertToRF()
    End Sub

    Private Sub TextBoxRFMapMeasurement_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxRFMapMeasurement.TextChanged
        ConvertToRF()
    End Sub

    Private Sub RadioButtonMeasureCm_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonMeasureCm.CheckedChanged
        ConvertToRF()
    End Sub

    Private Sub RadioButtonMeasuredIn_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonMeasuredIn.CheckedChanged
        ConvertToRF()
    End Sub

    Private Sub ButtonCopyShortRF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCopyShortRF.Click

        Dim TempString As String

        ' Mid counts from 1, so this drops the first two characters, turning "1:25000" into
        ' "25000". Text shorter than three characters gives an empty string.
        TempString = Mid(LabelRFScale.Text, 3)
        ' Passing True keeps the text on the clipboard after the program exits.
        Clipboard.SetDataObject(TempString, True)
    End Sub

    Private Sub ButtonCopyFullRF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCopyFullRF.Click
        Dim TempString As String = LabelRFScale.Text
        Clipboard.SetDataObject(TempString, True)
    End Sub

    Private Sub ComboBoxRFLatitude_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxRFLatitude.TextChanged
        ConvertToRF()
    End Sub

    Private Sub CheckBoxRoundRF_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxRoundRF.CheckedChanged
        ConvertToRF()
    End Sub

    Private Sub TextBoxLSRFscale_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBoxLSRFscale.KeyPress

    End Sub

    Private Sub TextBoxLSRFscale_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxLSRFscale.TextChanged
        ConvertToLS()
    End Sub

    Private Sub ButtonLSClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonLSClose.Click
        Me.Close()
    End Sub

    Private Sub RadioButtonLSOther_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonLSOther.CheckedChanged
        If RadioButtonLSOther.Checked Then
            ' Km, Miles and Other are shared with the RF tab, so this changes the flags
            ' ConvertToRF reads. Minutes and Degrees keep their old values.
            Km = False
            Miles = False
            Other = True
            ComboBoxLSOther.Enabled = True
            ' This sets the default unit, but the handler itself starts no conversion.
            ComboBoxLSOther.Text = "Alen (Danish)"
        End If
    End Sub

    Private Sub RadioButtonLSMiles_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonLSMiles.CheckedChanged
        ' Miles and cm each recalculate here, but the km button only updates the combo box.
        ComboBoxLSOther.Enabled = False
        ConvertToLS()
    End Sub

    Private Sub RadioButtonLSKm_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonLSKm.CheckedChanged
        ComboBoxLSOther.Enabled = False
    End Sub

    Private Sub ComboBoxLSOther_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxLSOther.SelectedIndexChanged
        ConvertToLS()
    End Sub

    Private Sub NumericUpDownLSRound_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDownLSRound.ValueChanged
        'only convert if Text Box is not empty
        If TextBoxLSRFscale.Text <> "" Then
            ConvertToLS()
        End If
    End Sub

    Private Sub RadioButtonLSCm_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonLSCm.CheckedChanged
        'only convert if Text Box is not empty
        If TextBoxLSRFscale.Text <> "" Then
            ConvertToLS()
        End If
    End Sub

    Private Sub RadioButtonLSIn_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonLSIn.CheckedChanged
        'only convert if Text Box is not empty
        If TextBoxLSRFscale.Text <> "" Then
            ConvertToLS()
        End If
    End Sub

    Private Sub ButtonCopyLS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCopyLS.Click
        Dim TempString As String = LabelLS.Text
        Clipboard.SetDataObject(TempString, True)
    End Sub


    Private Sub ButtonAbout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAbout.Click
        ' Shows the shared default AboutBox1 instance modally, and this form waits until it
        ' closes.
        My.Forms.AboutBox1.ShowDialog()

    End Sub

    Private Sub ButtonAboutRF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAboutRF.Click
        My.Forms.AboutBox1.ShowDialog()
    End Sub

    Private Sub ButtonhelpLS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonhelpLS.Click
        ' Both help buttons open whatever HelpProvider1.HelpNamespace points to.
        Help.ShowHelp(Me, HelpProvider1.HelpNamespace)
    End Sub

    Private Sub ButtonHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonHelp.Click
        Help.ShowHelp(Me, HelpProvider1.HelpNamespace)
    End Sub

End Class
