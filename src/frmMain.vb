Public Class frmMain

#Region "Menü"

    Private Sub mnuURL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuURL.Click
        frmURL.Show()
    End Sub

    Private Sub mnuClipInfo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuClipInfo.Click
        frmClipInfo.Show()
    End Sub

    ''' <summary>
    ''' Modal, so closing the dialog hides it and the default instance keeps its language texts.
    ''' </summary>
    Private Sub mnuPreferences_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuPreferences.Click
        frmPreferences.ShowDialog(Me)
    End Sub

    Private Sub mnuTranslation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuTranslation.Click
        frmTranslation.Show()
    End Sub

    Private Sub mnuHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuHelp.Click
        frmHelp.Show()
    End Sub

    Private Sub mnuAbout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuAbout.Click
        frmAbout.Show()
    End Sub

#End Region

End Class
