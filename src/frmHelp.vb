''' <summary>
''' Help form listing keyboard shortcuts: Load fills a label with fixed German lines joined by
''' vbCrLf, and the close button only hides the form.
''' </summary>
Public Class frmHelp

    ''' <summary>
    ''' The columns are aligned with spaces, so they line up only in a fixed-width font; the doubled
    ''' vbCrLf leaves a blank line between the navigation keys and the other keys.
    ''' </summary>
    Private Sub frmHelp_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lblHelp.Text = "Navigationstasten:" & vbCrLf & _
                      "Leertaste(Abspielen / Pause)" & vbCrLf & _
                      "Rechts   10 Sekunden vorwärts" & vbCrLf & _
                      "Links    10 Sekunden zurück" & vbCrLf & _
                      "Oben     1 Minute vorwärts" & vbCrLf & _
                      "Unten    1 Minute zurück" & vbCrLf & _
                      "BildAuf  10 Minuten vorwärts" & vbCrLf & _
                      "BildAb   10 Minuten zurück" & vbCrLf & vbCrLf & _
                      "Sonstige(Tasten):" & vbCrLf & _
                      "O        OSD umschalten" & vbCrLf & _
                      "F        Vollbildmodus ein/aus" & vbCrLf & _
                      "C        Kompakte Darstellung ein/aus" & vbCrLf & _
                      "T        Immer im Vordergrund ein/aus" & vbCrLf & _
                      "Q        Sofort beenden" & vbCrLf & _
                      "9/0      Lautstärke einstellen" & vbCrLf & _
                      "-/+      Bild/Ton-Synchronisation einstellen" & vbCrLf & _
                      "1/2      Helligkeit einstellen" & vbCrLf & _
                      "3/4      Kontrast einstellen" & vbCrLf & _
                      "5/6      Farbton einstellen" & vbCrLf & _
                      "7/8      Sättigung einstellen"
    End Sub

    ''' <summary>
    ''' Hiding keeps the same instance, so the label text already built in Load stays in place when
    ''' the form is shown again.
    ''' </summary>
    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Me.Visible = False
    End Sub
End Class
