<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class latarku
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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
        Me.components = New System.ComponentModel.Container()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.Ikanku1 = New UAS_Game_2.ikanku()
        Me.Hatiku1 = New UAS_Game_2.hatiku()
        Me.Expku1 = New UAS_Game_2.expku()
        Me.Parameterku1 = New UAS_Game_2.parameterku()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Button2
        '
        Me.Button2.BackgroundImage = My.Resources.Resources.button
        Me.Button2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.Cyan
        Me.Button2.Location = New System.Drawing.Point(706, 4)
        Me.Button2.MaximumSize = New System.Drawing.Size(30, 30)
        Me.Button2.MinimumSize = New System.Drawing.Size(30, 30)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(30, 30)
        Me.Button2.TabIndex = 2
        Me.Button2.Text = "__"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.BackgroundImage = My.Resources.Resources.button
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.Cyan
        Me.Button1.Location = New System.Drawing.Point(742, 4)
        Me.Button1.MaximumSize = New System.Drawing.Size(30, 30)
        Me.Button1.MinimumSize = New System.Drawing.Size(30, 30)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(30, 30)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "X"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImage = My.Resources.Resources.bac4b61a_6edb_4dbd_9c82_254663ca51c5
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox1.MaximumSize = New System.Drawing.Size(800, 600)
        Me.PictureBox1.MinimumSize = New System.Drawing.Size(800, 600)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(800, 600)
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(5, 3)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(52, 17)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "Level:"
        Me.Label1.UseMnemonic = False
        '
        'Button3
        '
        Me.Button3.BackgroundImage = My.Resources.Resources.button
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Bold)
        Me.Button3.ForeColor = System.Drawing.Color.White
        Me.Button3.Location = New System.Drawing.Point(23, 469)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(145, 55)
        Me.Button3.TabIndex = 9
        Me.Button3.Text = "Feed"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(314, 54)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(21, 9)
        Me.Label2.TabIndex = 10
        Me.Label2.Text = "Exp"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label3.Location = New System.Drawing.Point(55, 3)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(17, 17)
        Me.Label3.TabIndex = 11
        Me.Label3.Text = "1"
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        '
        'Ikanku1
        '
        Me.Ikanku1.BackColor = System.Drawing.Color.Transparent
        Me.Ikanku1.Location = New System.Drawing.Point(256, 128)
        Me.Ikanku1.MaximumSize = New System.Drawing.Size(250, 250)
        Me.Ikanku1.MinimumSize = New System.Drawing.Size(250, 250)
        Me.Ikanku1.Name = "Ikanku1"
        Me.Ikanku1.Size = New System.Drawing.Size(250, 250)
        Me.Ikanku1.TabIndex = 12
        '
        'Hatiku1
        '
        Me.Hatiku1.Location = New System.Drawing.Point(314, 23)
        Me.Hatiku1.MaximumSize = New System.Drawing.Size(25, 25)
        Me.Hatiku1.MinimumSize = New System.Drawing.Size(25, 25)
        Me.Hatiku1.Name = "Hatiku1"
        Me.Hatiku1.Size = New System.Drawing.Size(25, 25)
        Me.Hatiku1.TabIndex = 8
        '
        'Expku1
        '
        Me.Expku1.Location = New System.Drawing.Point(8, 54)
        Me.Expku1.MaximumSize = New System.Drawing.Size(300, 10)
        Me.Expku1.MinimumSize = New System.Drawing.Size(300, 10)
        Me.Expku1.Name = "Expku1"
        Me.Expku1.Size = New System.Drawing.Size(300, 10)
        Me.Expku1.TabIndex = 7
        '
        'Parameterku1
        '
        Me.Parameterku1.Location = New System.Drawing.Point(8, 23)
        Me.Parameterku1.MaximumSize = New System.Drawing.Size(300, 25)
        Me.Parameterku1.MinimumSize = New System.Drawing.Size(300, 25)
        Me.Parameterku1.Name = "Parameterku1"
        Me.Parameterku1.Size = New System.Drawing.Size(300, 25)
        Me.Parameterku1.TabIndex = 4
        '
        'latarku
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Transparent
        Me.BackgroundImage = My.Resources.Resources.bac4b61a_6edb_4dbd_9c82_254663ca51c5
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Controls.Add(Me.Ikanku1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Hatiku1)
        Me.Controls.Add(Me.Expku1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Parameterku1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.PictureBox1)
        Me.MaximumSize = New System.Drawing.Size(800, 600)
        Me.MinimumSize = New System.Drawing.Size(800, 600)
        Me.Name = "latarku"
        Me.Size = New System.Drawing.Size(800, 600)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Parameterku1 As UAS_Game_2.parameterku
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Expku1 As UAS_Game_2.expku
    Friend WithEvents Hatiku1 As UAS_Game_2.hatiku
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Ikanku1 As UAS_Game_2.ikanku
    Friend WithEvents Timer2 As System.Windows.Forms.Timer

End Class
