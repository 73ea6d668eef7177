''' <summary>
''' Loads the stored settings into the combo boxes and the text field each time the dialog becomes
''' visible. On OK it writes each selected index back into My.Settings as an unsigned number and
''' reapplies the language texts through frmMain.LoadLanguage. It then sets DialogResult to OK,
''' which closes the modal dialog. Combo-box item order must therefore match the stored numbers.
''' Closing without OK leaves the settings untouched, and the next opening shows them again.
''' </summary>
Public Class frmPreferences

    ''' <summary>
    ''' Shows the stored values whenever the dialog opens, so choices left without OK are dropped.
    ''' </summary>
    Private Sub frmPreferences_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Not Me.Visible Then Exit Sub
        With My.Settings
            cboSoundOutputDriver.SelectedIndex = CInt(.SoundDriver)
            txtSoundOutputDevice.Text = .SoundOutput
            cboPostprocessing.SelectedIndex = CInt(.Postprocessing)
            cboRatio.SelectedIndex = CInt(.Ratio)
            cboDeinterlacing.SelectedIndex = CInt(.Deinterlacing)
            cboLanguage.SelectedIndex = CInt(.Language)
        End With
    End Sub

    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        With My.Settings
            .SoundDriver = CUInt(cboSoundOutputDriver.SelectedIndex)
            .SoundOutput = txtSoundOutputDevice.Text
            .Postprocessing = CUInt(cboPostprocessing.SelectedIndex)
            .Ratio = CUInt(cboRatio.SelectedIndex)
            .Deinterlacing = CUInt(cboDeinterlacing.SelectedIndex)
            .Language = CUInt(cboLanguage.SelectedIndex)
        End With
        frmMain.LoadLanguage()
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub

End Class
