Imports Xunit

''' <summary>
''' The Options dialog, opened from the main window's menu, and the settings it stores.
''' </summary>
Public Class OptionsTests

    ''' <summary>
    ''' Opens Options from the menu and runs the action while the modal dialog is shown.
    ''' </summary>
    Private Shared Sub InOptions(ByVal action As Action(Of Global.MuiPlay.frmPreferences))
        ' The timer is queued before the click because ShowDialog blocks until the dialog closes.
        ' The action then runs inside the modal loop and must close the dialog, by OK or by Close,
        ' or InOptions never returns.
        UiThread.Later(Sub() action(Forms.frmPreferences))
        ' PerformClick goes through mnuPreferences_Click, so the dialog opens as a user opens it,
        ' modal over the main window.
        Forms.frmMain.mnuPreferences.PerformClick()
    End Sub

    <Fact>
    Public Sub Options_OkStoresChoicesAndShowsThemAgain()
        UiThread.Run(Sub()
                         InOptions(Sub(f)
                                       ' The values are set on the open dialog's controls, so they
                                       ' reach My.Settings only through cmdOK_Click, not by the
                                       ' test writing them directly.
                                       f.cboSoundOutputDriver.SelectedIndex = 1
                                       f.txtSoundOutputDevice.Text = "Lautsprecher"
                                       f.cboPostprocessing.SelectedIndex = 1
                                       f.cboRatio.SelectedIndex = 2
                                       f.cboDeinterlacing.SelectedIndex = 1
                                       f.cmdOK.PerformClick()
                                   End Sub)
                         ' These asserts run after InOptions returns, that is after the modal loop
                         ' has ended.
                         Assert.Equal(1UI, Settings.SoundDriver)
                         Assert.Equal("Lautsprecher", Settings.SoundOutput)
                         Assert.Equal(1UI, Settings.Postprocessing)
                         Assert.Equal(2UI, Settings.Ratio)
                         Assert.Equal(1UI, Settings.Deinterlacing)

                         ' The timer action fills this variable, and it is read after ShowDialog
                         ' returns. Both run on the same thread, so no locking is needed.
                         Dim shown As String = Nothing
                         InOptions(Sub(f)
                                       shown = String.Join(",", f.cboSoundOutputDriver.Text, f.txtSoundOutputDevice.Text,
                                                           f.cboPostprocessing.Text, f.cboRatio.Text, f.cboDeinterlacing.Text)
                                       ' The Ratio change is made and then dropped by Close
                                       ' without OK. The later check that Ratio is still 2 shows
                                       ' that only OK writes settings.
                                       f.cboRatio.SelectedIndex = 0
                                       f.Close()
                                   End Sub)
                         ' Each text is the combo item at the stored index. For example, Ratio
                         ' index 2 shows as 16:9 and driver index 1 as WaveOut.
                         Assert.Equal("WaveOut,Lautsprecher,Ein,16:9,Ein", shown)
                         Assert.Equal(2UI, Settings.Ratio)
                     End Sub)
    End Sub

    <Fact>
    Public Sub Language_SwitchesOptionsAndHelpTextsBothWays()
        UiThread.Run(Sub()
                         InOptions(Sub(f)
                                       ' Index 1 selects German in LoadLanguage. The texts are
                                       ' then checked on the default instances, which keep them
                                       ' because the modal dialog is only hidden.
                                       f.cboLanguage.SelectedIndex = 1
                                       f.cmdOK.PerformClick()
                                   End Sub)
                         Assert.Equal("Optionen", Forms.frmPreferences.Text)
                         Assert.Equal("DirectSound Ausgabegerät", Forms.frmPreferences.lblsoundOutputDevice.Text)
                         Assert.Equal("Hilfe", Forms.frmHelp.Text)

                         ' Switching back to 0 checks that English texts replace German ones on
                         ' the same instances, not only on freshly built forms.
                         InOptions(Sub(f)
                                       f.cboLanguage.SelectedIndex = 0
                                       f.cmdOK.PerformClick()
                                   End Sub)
                         Assert.Equal("Options", Forms.frmPreferences.Text)
                         Assert.Equal("Language", Forms.frmPreferences.lblLanguage.Text)
                         Assert.Equal("Help", Forms.frmHelp.Text)
                     End Sub)
    End Sub

    <Fact>
    Public Sub Settings_GiveDefaultsAndKeepStoredValuesWhenReadAnew()
        UiThread.Run(Sub()
                         ' Reset restores the defaults from the settings definition, so the test
                         ' starts from known values whatever earlier tests stored.
                         Settings.Reset()
                         Assert.Equal(100UI, Settings.LastVolume)
                         Assert.Equal("", Settings.SoundOutput)
                         Assert.Equal(0UI, Settings.Ratio)

                         InOptions(Sub(f)
                                       f.cboRatio.SelectedIndex = 1
                                       f.txtSoundOutputDevice.Text = ""
                                       f.cmdOK.PerformClick()
                                   End Sub)
                         ' Save followed by Reload reads the values back from storage. The asserts
                         ' thereby show that index 1 and an empty string survive the round trip,
                         ' not just in memory.
                         Settings.Save()
                         Settings.Reload()
                         Assert.Equal(1UI, Settings.Ratio)
                         Assert.Equal("", Settings.SoundOutput)
                     End Sub)
    End Sub

End Class
