Imports Xunit

''' <summary>
''' Each screen reached through the main window's menu, as a user reaches it.
''' </summary>
Public Class ScreenTests

    <Fact>
    Public Sub Start_OpensMainWindowAndSavesSettingsWhenItCloses()
        UiThread.Run(Sub()
                         ' Setting Language to 0 and clearing the default frmMain and
                         ' frmPreferences makes Run build fresh forms with English texts, whatever
                         ' earlier tests left.
                         Settings.Language = 0UI
                         Forms.frmMain = Nothing
                         Forms.frmPreferences = Nothing
                         ' 7 is saved first, so 42 can only come back after Reload if shutdown
                         ' saved the settings through SaveMySettingsOnExit.
                         Settings.LastVolume = 7UI
                         Settings.Save()
                         Settings.LastVolume = 42UI
                         Dim caption As String = Nothing
                         Dim optionsCaption As String = Nothing
                         ' Application.Run blocks in the main form's message loop. The queued
                         ' action reads the captions there and closes the main window, which ends
                         ' Run under AfterMainFormCloses.
                         UiThread.Later(Sub()
                                            caption = Forms.frmMain.Text
                                            optionsCaption = Forms.frmPreferences.Text
                                            Forms.frmMain.Close()
                                        End Sub)
                         ' An empty argument array starts the application as if launched without
                         ' command-line arguments.
                         Global.MuiPlay.My.MyProject.Application.Run(New String() {})

                         Assert.Equal("OneClick Player", caption)
                         Assert.Equal("Options", optionsCaption)
                         Settings.Reload()
                         Assert.Equal(42UI, Settings.LastVolume)
                     End Sub)
    End Sub

    <Fact>
    Public Sub Help_ShowsKeyListAndSchliessenHidesIt()
        UiThread.Run(Sub()
                         Forms.frmMain.mnuHelp.PerformClick()
                         Assert.True(Forms.frmHelp.Visible)
                         Assert.Contains("F        Vollbildmodus ein/aus", Forms.frmHelp.lblHelp.Text)

                         ' The second menu click must show the same default instance again after
                         ' cmdClose, so closing has to leave that instance reusable.
                         Forms.frmHelp.cmdClose.PerformClick()
                         Assert.False(Forms.frmHelp.Visible)
                         Forms.frmMain.mnuHelp.PerformClick()
                         Assert.True(Forms.frmHelp.Visible)
                         Forms.frmHelp.cmdClose.PerformClick()
                     End Sub)
    End Sub

    <Fact>
    Public Sub About_ShowsPlayerVersionAndInformationAndSchliessenHidesIt()
        UiThread.Run(Sub()
                         Forms.frmMain.mnuAbout.PerformClick()
                         With Forms.frmAbout
                             Assert.True(.Visible)
                             ' The label shows the file version read from the player program
                             ' beside the executable, so this value follows that file.
                             Assert.Equal("0.9.0.0", .lblMPlayer.Text)
                             Assert.Contains("OneClick Player", .txtInformation.Text)
                             Assert.NotNull(.PictureBox1.Image)
                             .cmdClose.PerformClick()
                             Assert.False(.Visible)
                         End With
                     End Sub)
    End Sub

    <Fact>
    Public Sub Translation_ValueBecomesMainWindowCaption()
        UiThread.Run(Sub()
                         Forms.frmMain.mnuTranslation.PerformClick()
                         With Forms.frmTranslation.gridTranslation
                             ' Row 0 names the property frmMain.Text. Editing cell 1 and ending
                             ' the edit must set that property on the live main window.
                             Assert.Equal("frmMain.Text", .Rows(0).Cells(0).Value)
                             .CurrentCell = .Rows(0).Cells(1)
                             ' BeginEdit(False) opens the editing control without selecting its
                             ' text. EditingControl exists only while editing, so its Text must be
                             ' set between BeginEdit and EndEdit.
                             .BeginEdit(False)
                             .EditingControl.Text = "Mein Player"
                             .EndEdit()
                         End With
                         Assert.Equal("Mein Player", Forms.frmMain.Text)
                         Forms.frmTranslation.Close()
                     End Sub)
    End Sub

    <Fact>
    Public Sub PlayUrl_Opens()
        UiThread.Run(Sub()
                         Forms.frmMain.mnuURL.PerformClick()
                         ' These forms are shown modeless with Show, so Visible is already true
                         ' right after the click and no timer is needed.
                         Assert.True(Forms.frmURL.Visible)
                         Assert.Equal("Url abspielen ...", Forms.frmURL.Text)
                         ' Closing the modeless form keeps it from staying open into later tests
                         ' on the same thread.
                         Forms.frmURL.Close()
                     End Sub)
    End Sub

    <Fact>
    Public Sub ClipInfo_Opens()
        UiThread.Run(Sub()
                         Forms.frmMain.mnuClipInfo.PerformClick()
                         Assert.True(Forms.frmClipInfo.Visible)
                         Forms.frmClipInfo.Close()
                     End Sub)
    End Sub

End Class
