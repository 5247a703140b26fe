<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FileSize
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
        Me.Label1 = New System.Windows.Forms.Label
        Me.BitsLbl = New System.Windows.Forms.Label
        Me.BytesLbl = New System.Windows.Forms.Label
        Me.KbytesLbl = New System.Windows.Forms.Label
        Me.MbytesLbl = New System.Windows.Forms.Label
        Me.GbytesLbl = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(27, 68)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(49, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "File Size:"
        '
        'BitsLbl
        '
        Me.BitsLbl.AutoSize = True
        Me.BitsLbl.Location = New System.Drawing.Point(129, 23)
        Me.BitsLbl.Name = "BitsLbl"
        Me.BitsLbl.Size = New System.Drawing.Size(39, 13)
        Me.BitsLbl.TabIndex = 1
        Me.BitsLbl.Text = "Label2"
        '
        'BytesLbl
        '
        Me.BytesLbl.AutoSize = True
        Me.BytesLbl.Location = New System.Drawing.Point(129, 45)
        Me.BytesLbl.Name = "BytesLbl"
        Me.BytesLbl.Size = New System.Drawing.Size(39, 13)
        Me.BytesLbl.TabIndex = 2
        Me.BytesLbl.Text = "Label3"
        '
        'KbytesLbl
        '
        Me.KbytesLbl.AutoSize = True
        Me.KbytesLbl.Location = New System.Drawing.Point(129, 68)
        Me.KbytesLbl.Name = "KbytesLbl"
        Me.KbytesLbl.Size = New System.Drawing.Size(39, 13)
        Me.KbytesLbl.TabIndex = 3
        Me.KbytesLbl.Text = "Label4"
        '
        'MbytesLbl
        '
        Me.MbytesLbl.AutoSize = True
        Me.MbytesLbl.Location = New System.Drawing.Point(129, 91)
        Me.MbytesLbl.Name = "MbytesLbl"
        Me.MbytesLbl.Size = New System.Drawing.Size(39, 13)
        Me.MbytesLbl.TabIndex = 4
        Me.MbytesLbl.Text = "Label5"
        '
        'GbytesLbl
        '
        Me.GbytesLbl.AutoSize = True
        Me.GbytesLbl.Location = New System.Drawing.Point(129, 113)
        Me.GbytesLbl.Name = "GbytesLbl"
        Me.GbytesLbl.Size = New System.Drawing.Size(39, 13)
        Me.GbytesLbl.TabIndex = 5
        Me.GbytesLbl.Text = "Label6"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(204, 3)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(19, 23)
        Me.Button1.TabIndex = 6
        Me.Button1.Text = "X"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'FileSize
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(225, 140)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.GbytesLbl)
        Me.Controls.Add(Me.MbytesLbl)
        Me.Controls.Add(Me.KbytesLbl)
        Me.Controls.Add(Me.BytesLbl)
        Me.Controls.Add(Me.BitsLbl)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "FileSize"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "File Size"
        Me.TopMost = True
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents BitsLbl As System.Windows.Forms.Label
    Friend WithEvents BytesLbl As System.Windows.Forms.Label
    Friend WithEvents KbytesLbl As System.Windows.Forms.Label
    Friend WithEvents MbytesLbl As System.Windows.Forms.Label
    Friend WithEvents GbytesLbl As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
End Class
