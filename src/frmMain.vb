Public Class frmMain

    ''' <summary>
    ''' Sets the texts of Options and Help in the language stored in My.Settings: 0 English,
    ''' 1 German, the order of the classes in Translation.vb.
    ''' </summary>
    Public Sub LoadLanguage()
        If My.Settings.Language = 1 Then
            Dim Language As New cls_Ger
        Else
            Dim Language As New cls_En
        End If
    End Sub

    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LoadLanguage()
    End Sub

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
