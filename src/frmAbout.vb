' Displays the file version of the mplayer.exe that sits next to this program's assembly: the Load
' handler builds the path, and GetVersion writes the version into a label.
Option Explicit On

Imports System.Diagnostics


Public Class frmAbout

#Region "Enthaltene Formularfunktionen"

    ''' <summary>
    ''' GetVersionInfo throws if the file is missing; FileVersion is the version string stored in
    ''' the file's version resource.
    ''' </summary>
    Private Sub GetVersion(ByVal sFilePath As String)

        'Informationen zum MPLAYER auslesen
        lblMPlayer.Text = FileVersionInfo.GetVersionInfo(sFilePath).FileVersion

    End Sub

#End Region

#Region "Button Ereignisse"

#End Region

#Region "Formular  Ereignisse"


    Private Sub frmAbout_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        'Focus auf Button setzen - Aufruf/Anzeige erfolgt
        cmdClose.Focus()
    End Sub

    Private Sub frmAbout_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        GetVersion(System.IO.Path.Combine(System.IO.Path.GetDirectoryName(GetType(frmAbout).Assembly.Location), "mplayer.exe"))
    End Sub

    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        ' Hides the form instead of closing it, so the instance stays alive and can be shown
        ' again.
        Me.Visible = False
    End Sub

#End Region

End Class
