<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TextPadInfo
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.tbDocInfo = New System.Windows.Forms.TabControl
        Me.tbpDirInfo = New System.Windows.Forms.TabPage
        Me.tbpDocInfo = New System.Windows.Forms.TabPage
        Me.tbpDocResults = New System.Windows.Forms.TabPage
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.ProgDirectoryBox = New System.Windows.Forms.TextBox
        Me.FileSizeLbl = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.SizeOfDiskLbl = New System.Windows.Forms.Label
        Me.FileNameBox = New System.Windows.Forms.TextBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.FileDirectoryBox = New System.Windows.Forms.TextBox
        Me.CompInfo = New System.Windows.Forms.RichTextBox
        Me.tbDocInfo.SuspendLayout()
        Me.tbpDirInfo.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'tbDocInfo
        '
        Me.tbDocInfo.Controls.Add(Me.tbpDirInfo)
        Me.tbDocInfo.Controls.Add(Me.tbpDocInfo)
        Me.tbDocInfo.Controls.Add(Me.tbpDocResults)
        Me.tbDocInfo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbDocInfo.Location = New System.Drawing.Point(0, 0)
        Me.tbDocInfo.Name = "tbDocInfo"
        Me.tbDocInfo.SelectedIndex = 0
        Me.tbDocInfo.Size = New System.Drawing.Size(545, 278)
        Me.tbDocInfo.TabIndex = 0
        '
        'tbpDirInfo
        '
        Me.tbpDirInfo.AutoScroll = True
        Me.tbpDirInfo.BackColor = System.Drawing.SystemColors.Control
        Me.tbpDirInfo.Controls.Add(Me.GroupBox2)
        Me.tbpDirInfo.Controls.Add(Me.GroupBox1)
        Me.tbpDirInfo.Location = New System.Drawing.Point(4, 22)
        Me.tbpDirInfo.Name = "tbpDirInfo"
        Me.tbpDirInfo.Padding = New System.Windows.Forms.Padding(3)
        Me.tbpDirInfo.Size = New System.Drawing.Size(537, 252)
        Me.tbpDirInfo.TabIndex = 0
        Me.tbpDirInfo.Text = "Directory Information"
        '
        'tbpDocInfo
        '
        Me.tbpDocInfo.BackColor = System.Drawing.SystemColors.Control
        Me.tbpDocInfo.Location = New System.Drawing.Point(4, 22)
        Me.tbpDocInfo.Name = "tbpDocInfo"
        Me.tbpDocInfo.Padding = New System.Windows.Forms.Padding(3)
        Me.tbpDocInfo.Size = New System.Drawing.Size(537, 252)
        Me.tbpDocInfo.TabIndex = 1
        Me.tbpDocInfo.Text = "Document Information"
        '
        'tbpDocResults
        '
        Me.tbpDocResults.BackColor = System.Drawing.SystemColors.Control
        Me.tbpDocResults.Location = New System.Drawing.Point(4, 22)
        Me.tbpDocResults.Name = "tbpDocResults"
        Me.tbpDocResults.Padding = New System.Windows.Forms.Padding(3)
        Me.tbpDocResults.Size = New System.Drawing.Size(537, 252)
        Me.tbpDocResults.TabIndex = 2
        Me.tbpDocResults.Text = "Results"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.CompInfo)
        Me.GroupBox2.Location = New System.Drawing.Point(295, 6)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(236, 238)
        Me.GroupBox2.TabIndex = 9
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "GroupBox2"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 106)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(49, 13)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "File Size:"
        '
        'ProgDirectoryBox
        '
        Me.ProgDirectoryBox.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.ProgDirectoryBox.Location = New System.Drawing.Point(107, 45)
        Me.ProgDirectoryBox.Name = "ProgDirectoryBox"
        Me.ProgDirectoryBox.ReadOnly = True
        Me.ProgDirectoryBox.Size = New System.Drawing.Size(161, 20)
        Me.ProgDirectoryBox.TabIndex = 3
        '
        'FileSizeLbl
        '
        Me.FileSizeLbl.AutoSize = True
        Me.FileSizeLbl.Location = New System.Drawing.Point(64, 106)
        Me.FileSizeLbl.Name = "FileSizeLbl"
        Me.FileSizeLbl.Size = New System.Drawing.Size(39, 13)
        Me.FileSizeLbl.TabIndex = 5
        Me.FileSizeLbl.Text = "Label4"
        '
        'Label2
        '
        Me.Label2.AutoEllipsis = True
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(1, 48)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(100, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "BatchItAll Directory:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 147)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(117, 13)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Percent of Disk Space:"
        '
        'Label1
        '
        Me.Label1.AutoEllipsis = True
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(1, 22)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(60, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "File Name: "
        '
        'SizeOfDiskLbl
        '
        Me.SizeOfDiskLbl.AutoSize = True
        Me.SizeOfDiskLbl.Location = New System.Drawing.Point(135, 147)
        Me.SizeOfDiskLbl.Name = "SizeOfDiskLbl"
        Me.SizeOfDiskLbl.Size = New System.Drawing.Size(39, 13)
        Me.SizeOfDiskLbl.TabIndex = 7
        Me.SizeOfDiskLbl.Text = "Label5"
        '
        'FileNameBox
        '
        Me.FileNameBox.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.FileNameBox.Location = New System.Drawing.Point(67, 19)
        Me.FileNameBox.Name = "FileNameBox"
        Me.FileNameBox.ReadOnly = True
        Me.FileNameBox.Size = New System.Drawing.Size(201, 20)
        Me.FileNameBox.TabIndex = 1
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.FileDirectoryBox)
        Me.GroupBox1.Controls.Add(Me.FileNameBox)
        Me.GroupBox1.Controls.Add(Me.SizeOfDiskLbl)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.FileSizeLbl)
        Me.GroupBox1.Controls.Add(Me.ProgDirectoryBox)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 6)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(281, 238)
        Me.GroupBox1.TabIndex = 8
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "GroupBox1"
        '
        'Label5
        '
        Me.Label5.AutoEllipsis = True
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(1, 70)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(71, 13)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "File Directory:"
        '
        'FileDirectoryBox
        '
        Me.FileDirectoryBox.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.FileDirectoryBox.Location = New System.Drawing.Point(107, 67)
        Me.FileDirectoryBox.Name = "FileDirectoryBox"
        Me.FileDirectoryBox.ReadOnly = True
        Me.FileDirectoryBox.Size = New System.Drawing.Size(161, 20)
        Me.FileDirectoryBox.TabIndex = 9
        '
        'CompInfo
        '
        Me.CompInfo.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.CompInfo.Font = New System.Drawing.Font("Lucida Console", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CompInfo.Location = New System.Drawing.Point(6, 19)
        Me.CompInfo.Name = "CompInfo"
        Me.CompInfo.ReadOnly = True
        Me.CompInfo.Size = New System.Drawing.Size(224, 100)
        Me.CompInfo.TabIndex = 0
        Me.CompInfo.Text = ""
        '
        'TextPadInfo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(545, 278)
        Me.Controls.Add(Me.tbDocInfo)
        Me.Name = "TextPadInfo"
        Me.Text = "Document Information"
        Me.tbDocInfo.ResumeLayout(False)
        Me.tbpDirInfo.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tbDocInfo As System.Windows.Forms.TabControl
    Friend WithEvents tbpDirInfo As System.Windows.Forms.TabPage
    Friend WithEvents tbpDocInfo As System.Windows.Forms.TabPage
    Friend WithEvents tbpDocResults As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents FileNameBox As System.Windows.Forms.TextBox
    Friend WithEvents SizeOfDiskLbl As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents FileSizeLbl As System.Windows.Forms.Label
    Friend WithEvents ProgDirectoryBox As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents FileDirectoryBox As System.Windows.Forms.TextBox
    Friend WithEvents CompInfo As System.Windows.Forms.RichTextBox
End Class
