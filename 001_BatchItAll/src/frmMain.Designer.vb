<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.txtPad = New System.Windows.Forms.TextBox
        Me.ms = New System.Windows.Forms.MenuStrip
        Me.msMnuColorPicker = New System.Windows.Forms.ToolStripMenuItem
        Me.msMnuConverter = New System.Windows.Forms.ToolStripMenuItem
        Me.msMnuFileSize = New System.Windows.Forms.ToolStripMenuItem
        Me.msMnuDocumentInfo = New System.Windows.Forms.ToolStripMenuItem
        Me.msMnuDateTime = New System.Windows.Forms.ToolStripMenuItem
        Me.msMnuReplace = New System.Windows.Forms.ToolStripMenuItem
        Me.ms.SuspendLayout()
        Me.SuspendLayout()
        '
        'txtPad
        '
        Me.txtPad.AcceptsReturn = True
        Me.txtPad.AcceptsTab = True
        Me.txtPad.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtPad.Location = New System.Drawing.Point(0, 24)
        Me.txtPad.MaxLength = 1999999999
        Me.txtPad.Multiline = True
        Me.txtPad.Name = "txtPad"
        Me.txtPad.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txtPad.Size = New System.Drawing.Size(784, 538)
        Me.txtPad.TabIndex = 1
        '
        'ms
        '
        Me.ms.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.msMnuColorPicker, Me.msMnuConverter, Me.msMnuFileSize, Me.msMnuDocumentInfo, Me.msMnuDateTime, Me.msMnuReplace})
        Me.ms.Location = New System.Drawing.Point(0, 0)
        Me.ms.Name = "ms"
        Me.ms.Size = New System.Drawing.Size(784, 24)
        Me.ms.TabIndex = 0
        '
        'msMnuColorPicker
        '
        Me.msMnuColorPicker.Name = "msMnuColorPicker"
        Me.msMnuColorPicker.Text = "Color Picker"
        '
        'msMnuConverter
        '
        Me.msMnuConverter.Name = "msMnuConverter"
        Me.msMnuConverter.Text = "Converter"
        '
        'msMnuFileSize
        '
        Me.msMnuFileSize.Name = "msMnuFileSize"
        Me.msMnuFileSize.Text = "File Size"
        '
        'msMnuDocumentInfo
        '
        Me.msMnuDocumentInfo.Name = "msMnuDocumentInfo"
        Me.msMnuDocumentInfo.Text = "Document Information"
        '
        'msMnuDateTime
        '
        Me.msMnuDateTime.Name = "msMnuDateTime"
        Me.msMnuDateTime.Text = "Time/Date"
        '
        'msMnuReplace
        '
        Me.msMnuReplace.Name = "msMnuReplace"
        Me.msMnuReplace.Text = "Find/Replace"
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 562)
        Me.Controls.Add(Me.txtPad)
        Me.Controls.Add(Me.ms)
        Me.MainMenuStrip = Me.ms
        Me.Name = "frmMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "BatchItAll"
        Me.ms.ResumeLayout(False)
        Me.ms.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtPad As System.Windows.Forms.TextBox
    Friend WithEvents ms As System.Windows.Forms.MenuStrip
    Friend WithEvents msMnuColorPicker As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents msMnuConverter As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents msMnuFileSize As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents msMnuDocumentInfo As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents msMnuDateTime As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents msMnuReplace As System.Windows.Forms.ToolStripMenuItem
End Class
