<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTranslation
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
        Me.gridTranslation = New System.Windows.Forms.DataGridView
        Me.colControl = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colValue = New System.Windows.Forms.DataGridViewTextBoxColumn
        CType(Me.gridTranslation, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'gridTranslation
        '
        Me.gridTranslation.AllowUserToAddRows = False
        Me.gridTranslation.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.gridTranslation.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colControl, Me.colValue})
        Me.gridTranslation.Location = New System.Drawing.Point(79, 68)
        Me.gridTranslation.Name = "gridTranslation"
        Me.gridTranslation.Size = New System.Drawing.Size(506, 353)
        Me.gridTranslation.TabIndex = 0
        '
        'colControl
        '
        Me.colControl.HeaderText = "Control"
        Me.colControl.Name = "colControl"
        Me.colControl.ReadOnly = True
        '
        'colValue
        '
        Me.colValue.HeaderText = "Value"
        Me.colValue.Name = "colValue"
        '
        'frmTranslation
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(672, 495)
        Me.Controls.Add(Me.gridTranslation)
        Me.Name = "frmTranslation"
        Me.Text = "frmTranslation"
        CType(Me.gridTranslation, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents gridTranslation As System.Windows.Forms.DataGridView
    Friend WithEvents colControl As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colValue As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
