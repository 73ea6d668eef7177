''' <summary>
''' Supplies per-language interface text: constructing cls_En or cls_Ger writes that language's
''' captions directly into the frmPreferences and frmHelp forms. Neither class keeps the strings
''' afterwards, so captions change only when an instance is constructed, and the instance built last
''' sets the text.
''' </summary>
Public Class cls_En
    Public Author As String = "CymeFen"

    Sub New()
        With frmPreferences
            .Text = "Options"
            .lblSoundOutputDriver.Text = "Sound outpout driver"
            .lblsoundOutputDevice.Text = "DirectSound output device"
            .lblPostprocessing.Text = "Postprocessing"
            .lblRatio.Text = "Aspect Ratio"
            .lblDeinterlacing.Text = "Deinterlacing"
            .lblLanguage.Text = "Language"
        End With

        With frmMain
        End With

        With frmHelp
            .Text = "Help"
        End With

    End Sub

End Class

''' <summary>
''' Sets the same controls in the same order as cls_En. A caption added to only one of the two
''' classes keeps the previous language's text after switching to the other.
''' </summary>
Public Class cls_Ger
    Public Author As String = "CymeFen"

    Sub New()
        With frmPreferences
            .Text = "Optionen"
            .lblSoundOutputDriver.Text = "Soundausgabetreiber"
            .lblsoundOutputDevice.Text = "DirectSound Ausgabegerät"
            .lblPostprocessing.Text = "Postprocessing"
            .lblRatio.Text = "Seitenverhältniss"
            .lblDeinterlacing.Text = "Deinterlacing"
            .lblLanguage.Text = "Sprache"
        End With

        With frmMain
        End With

        With frmHelp
            .Text = "Hilfe"
        End With
    End Sub

End Class
