<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class crop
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
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.btncrop = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.Label3 = New System.Windows.Forms.Label
        Me.SavePic = New System.Windows.Forms.SaveFileDialog
        Me.p = New System.Windows.Forms.PictureBox
        Me.pbcrop = New System.Windows.Forms.PictureBox
        CType(Me.p, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbcrop, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(50, 15)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Original"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(513, 9)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(50, 15)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Preview"
        '
        'btncrop
        '
        Me.btncrop.BackColor = System.Drawing.Color.Maroon
        Me.btncrop.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btncrop.ForeColor = System.Drawing.Color.White
        Me.btncrop.Location = New System.Drawing.Point(516, 364)
        Me.btncrop.Name = "btncrop"
        Me.btncrop.Size = New System.Drawing.Size(137, 23)
        Me.btncrop.TabIndex = 4
        Me.btncrop.Text = "Update Preview"
        Me.btncrop.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Maroon
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Location = New System.Drawing.Point(516, 422)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(137, 23)
        Me.Button1.TabIndex = 4
        Me.Button1.Text = "Finish"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.Maroon
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.ForeColor = System.Drawing.Color.White
        Me.Button3.Location = New System.Drawing.Point(516, 393)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(137, 23)
        Me.Button3.TabIndex = 6
        Me.Button3.Text = "Save As..."
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(62, 183)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(186, 95)
        Me.Label3.TabIndex = 7
        '
        'SavePic
        '
        Me.SavePic.Filter = "PNG|*.png|JPEG|*.jpeg|JPG|*.jpg|GIF|*.gif|BMP|*.bmp|EMF|*.emf|WMF|*.wmf"
        '
        'p
        '
        Me.p.Location = New System.Drawing.Point(15, 27)
        Me.p.Name = "p"
        Me.p.Size = New System.Drawing.Size(495, 418)
        Me.p.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.p.TabIndex = 2
        Me.p.TabStop = False
        '
        'pbcrop
        '
        Me.pbcrop.Location = New System.Drawing.Point(516, 27)
        Me.pbcrop.Name = "pbcrop"
        Me.pbcrop.Size = New System.Drawing.Size(137, 135)
        Me.pbcrop.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pbcrop.TabIndex = 0
        Me.pbcrop.TabStop = False
        '
        'crop
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.DimGray
        Me.ClientSize = New System.Drawing.Size(665, 459)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.btncrop)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.p)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.pbcrop)
        Me.Controls.Add(Me.Label3)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "crop"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Crop Image"
        Me.TopMost = True
        CType(Me.p, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbcrop, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents pbcrop As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents p As System.Windows.Forms.PictureBox
    Friend WithEvents btncrop As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents SavePic As System.Windows.Forms.SaveFileDialog
End Class
