<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPreferences
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblSoundOutputDriver = New System.Windows.Forms.Label
        Me.lblsoundOutputDevice = New System.Windows.Forms.Label
        Me.lblPostprocessing = New System.Windows.Forms.Label
        Me.lblRatio = New System.Windows.Forms.Label
        Me.lblDeinterlacing = New System.Windows.Forms.Label
        Me.lblLanguage = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'lblSoundOutputDriver
        '
        Me.lblSoundOutputDriver.AutoSize = True
        Me.lblSoundOutputDriver.Location = New System.Drawing.Point(12, 15)
        Me.lblSoundOutputDriver.Name = "lblSoundOutputDriver"
        Me.lblSoundOutputDriver.TabIndex = 0
        Me.lblSoundOutputDriver.Text = "Soundausgabetreiber"
        '
        'lblsoundOutputDevice
        '
        Me.lblsoundOutputDevice.AutoSize = True
        Me.lblsoundOutputDevice.Location = New System.Drawing.Point(12, 42)
        Me.lblsoundOutputDevice.Name = "lblsoundOutputDevice"
        Me.lblsoundOutputDevice.TabIndex = 2
        Me.lblsoundOutputDevice.Text = "DirectSound Ausgabegerät"
        '
        'lblPostprocessing
        '
        Me.lblPostprocessing.AutoSize = True
        Me.lblPostprocessing.Location = New System.Drawing.Point(12, 69)
        Me.lblPostprocessing.Name = "lblPostprocessing"
        Me.lblPostprocessing.TabIndex = 4
        Me.lblPostprocessing.Text = "Postprocessing"
        '
        'lblRatio
        '
        Me.lblRatio.AutoSize = True
        Me.lblRatio.Location = New System.Drawing.Point(12, 96)
        Me.lblRatio.Name = "lblRatio"
        Me.lblRatio.TabIndex = 6
        Me.lblRatio.Text = "Seitenverhältniss"
        '
        'lblDeinterlacing
        '
        Me.lblDeinterlacing.AutoSize = True
        Me.lblDeinterlacing.Location = New System.Drawing.Point(12, 123)
        Me.lblDeinterlacing.Name = "lblDeinterlacing"
        Me.lblDeinterlacing.TabIndex = 8
        Me.lblDeinterlacing.Text = "Deinterlacing"
        '
        'lblLanguage
        '
        Me.lblLanguage.AutoSize = True
        Me.lblLanguage.Location = New System.Drawing.Point(12, 150)
        Me.lblLanguage.Name = "lblLanguage"
        Me.lblLanguage.TabIndex = 10
        Me.lblLanguage.Text = "Sprache"
        '
        'frmPreferences
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(384, 214)
        Me.Controls.Add(Me.lblSoundOutputDriver)
        Me.Controls.Add(Me.lblsoundOutputDevice)
        Me.Controls.Add(Me.lblPostprocessing)
        Me.Controls.Add(Me.lblRatio)
        Me.Controls.Add(Me.lblDeinterlacing)
        Me.Controls.Add(Me.lblLanguage)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmPreferences"
        Me.Text = "Optionen"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblSoundOutputDriver As System.Windows.Forms.Label
    Friend WithEvents lblsoundOutputDevice As System.Windows.Forms.Label
    Friend WithEvents lblPostprocessing As System.Windows.Forms.Label
    Friend WithEvents lblRatio As System.Windows.Forms.Label
    Friend WithEvents lblDeinterlacing As System.Windows.Forms.Label
    Friend WithEvents lblLanguage As System.Windows.Forms.Label
End Class
