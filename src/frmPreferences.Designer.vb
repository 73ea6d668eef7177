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
        Me.cboSoundOutputDriver = New System.Windows.Forms.ComboBox
        Me.txtSoundOutputDevice = New System.Windows.Forms.TextBox
        Me.cboPostprocessing = New System.Windows.Forms.ComboBox
        Me.cboRatio = New System.Windows.Forms.ComboBox
        Me.cboDeinterlacing = New System.Windows.Forms.ComboBox
        Me.cboLanguage = New System.Windows.Forms.ComboBox
        Me.cmdOK = New System.Windows.Forms.Button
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
        'cboSoundOutputDriver
        '
        Me.cboSoundOutputDriver.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboSoundOutputDriver.Items.AddRange(New Object() {"DirectSound", "WaveOut"})
        Me.cboSoundOutputDriver.Location = New System.Drawing.Point(200, 12)
        Me.cboSoundOutputDriver.Name = "cboSoundOutputDriver"
        Me.cboSoundOutputDriver.Size = New System.Drawing.Size(170, 21)
        Me.cboSoundOutputDriver.TabIndex = 1
        '
        'txtSoundOutputDevice
        '
        Me.txtSoundOutputDevice.Location = New System.Drawing.Point(200, 39)
        Me.txtSoundOutputDevice.Name = "txtSoundOutputDevice"
        Me.txtSoundOutputDevice.Size = New System.Drawing.Size(170, 21)
        Me.txtSoundOutputDevice.TabIndex = 3
        '
        'cboPostprocessing
        '
        Me.cboPostprocessing.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPostprocessing.Items.AddRange(New Object() {"Aus", "Ein"})
        Me.cboPostprocessing.Location = New System.Drawing.Point(200, 66)
        Me.cboPostprocessing.Name = "cboPostprocessing"
        Me.cboPostprocessing.Size = New System.Drawing.Size(170, 21)
        Me.cboPostprocessing.TabIndex = 5
        '
        'cboRatio
        '
        Me.cboRatio.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboRatio.Items.AddRange(New Object() {"Automatisch", "4:3", "16:9"})
        Me.cboRatio.Location = New System.Drawing.Point(200, 93)
        Me.cboRatio.Name = "cboRatio"
        Me.cboRatio.Size = New System.Drawing.Size(170, 21)
        Me.cboRatio.TabIndex = 7
        '
        'cboDeinterlacing
        '
        Me.cboDeinterlacing.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboDeinterlacing.Items.AddRange(New Object() {"Aus", "Ein"})
        Me.cboDeinterlacing.Location = New System.Drawing.Point(200, 120)
        Me.cboDeinterlacing.Name = "cboDeinterlacing"
        Me.cboDeinterlacing.Size = New System.Drawing.Size(170, 21)
        Me.cboDeinterlacing.TabIndex = 9
        '
        'cboLanguage
        '
        Me.cboLanguage.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboLanguage.Items.AddRange(New Object() {"English", "Deutsch"})
        Me.cboLanguage.Location = New System.Drawing.Point(200, 147)
        Me.cboLanguage.Name = "cboLanguage"
        Me.cboLanguage.Size = New System.Drawing.Size(170, 21)
        Me.cboLanguage.TabIndex = 11
        '
        'cmdOK
        '
        Me.cmdOK.Location = New System.Drawing.Point(282, 180)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.Size = New System.Drawing.Size(88, 26)
        Me.cmdOK.TabIndex = 12
        Me.cmdOK.Text = "OK"
        Me.cmdOK.UseVisualStyleBackColor = True
        '
        'frmPreferences
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AcceptButton = Me.cmdOK
        Me.ClientSize = New System.Drawing.Size(384, 214)
        Me.Controls.Add(Me.lblSoundOutputDriver)
        Me.Controls.Add(Me.lblsoundOutputDevice)
        Me.Controls.Add(Me.lblPostprocessing)
        Me.Controls.Add(Me.lblRatio)
        Me.Controls.Add(Me.lblDeinterlacing)
        Me.Controls.Add(Me.lblLanguage)
        Me.Controls.Add(Me.cboSoundOutputDriver)
        Me.Controls.Add(Me.txtSoundOutputDevice)
        Me.Controls.Add(Me.cboPostprocessing)
        Me.Controls.Add(Me.cboRatio)
        Me.Controls.Add(Me.cboDeinterlacing)
        Me.Controls.Add(Me.cboLanguage)
        Me.Controls.Add(Me.cmdOK)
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
    Friend WithEvents cboSoundOutputDriver As System.Windows.Forms.ComboBox
    Friend WithEvents txtSoundOutputDevice As System.Windows.Forms.TextBox
    Friend WithEvents cboPostprocessing As System.Windows.Forms.ComboBox
    Friend WithEvents cboRatio As System.Windows.Forms.ComboBox
    Friend WithEvents cboDeinterlacing As System.Windows.Forms.ComboBox
    Friend WithEvents cboLanguage As System.Windows.Forms.ComboBox
    Friend WithEvents cmdOK As System.Windows.Forms.Button
End Class
