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
        Me.KbitsLbl = New System.Windows.Forms.Label
        Me.MbitsLbl = New System.Windows.Forms.Label
        Me.GbitsLbl = New System.Windows.Forms.Label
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
        'KbitsLbl
        '
        Me.KbitsLbl.AutoSize = True
        Me.KbitsLbl.Location = New System.Drawing.Point(129, 68)
        Me.KbitsLbl.Name = "KbitsLbl"
        Me.KbitsLbl.Size = New System.Drawing.Size(39, 13)
        Me.KbitsLbl.TabIndex = 3
        Me.KbitsLbl.Text = "Label4"
        '
        'MbitsLbl
        '
        Me.MbitsLbl.AutoSize = True
        Me.MbitsLbl.Location = New System.Drawing.Point(129, 91)
        Me.MbitsLbl.Name = "MbitsLbl"
        Me.MbitsLbl.Size = New System.Drawing.Size(39, 13)
        Me.MbitsLbl.TabIndex = 4
        Me.MbitsLbl.Text = "Label5"
        '
        'GbitsLbl
        '
        Me.GbitsLbl.AutoSize = True
        Me.GbitsLbl.Location = New System.Drawing.Point(129, 113)
        Me.GbitsLbl.Name = "GbitsLbl"
        Me.GbitsLbl.Size = New System.Drawing.Size(39, 13)
        Me.GbitsLbl.TabIndex = 5
        Me.GbitsLbl.Text = "Label6"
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
        Me.Controls.Add(Me.GbitsLbl)
        Me.Controls.Add(Me.MbitsLbl)
        Me.Controls.Add(Me.KbitsLbl)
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
    Friend WithEvents KbitsLbl As System.Windows.Forms.Label
    Friend WithEvents MbitsLbl As System.Windows.Forms.Label
    Friend WithEvents GbitsLbl As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
End Class
