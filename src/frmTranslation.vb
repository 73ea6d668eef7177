''' <summary>
''' Lets the user edit frmMain's title through a grid. Loading adds one row naming that caption, and
''' finishing an edit copies the second column of the edited row into frmMain.Text.
''' </summary>
Public Class frmTranslation

    Private Sub frmTranslation_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        gridTranslation.Rows.Add("frmMain.Text")
        gridTranslation.Rows(gridTranslation.Rows.Count - 1).Tag = "frmMain.text"
    End Sub

    Private Sub gridTranslation_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles gridTranslation.CellContentClick

    End Sub

    Private Sub gridTranslation_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles gridTranslation.CellEndEdit
        ' Cells(1) is the second column, and the edited column isn't checked, so ending an edit in
        ' any column reassigns the title from column 1.
        frmMain.Text = CStr(gridTranslation.Rows(e.RowIndex).Cells(1).Value)
    End Sub
End Class
