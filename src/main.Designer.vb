<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class main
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
    Me.components = New System.ComponentModel.Container
    Me.TextBox1 = New System.Windows.Forms.TextBox
    Me.Button1 = New System.Windows.Forms.Button
    Me.TextBox2 = New System.Windows.Forms.TextBox
    Me.Button2 = New System.Windows.Forms.Button
    Me.Openexe = New System.Windows.Forms.OpenFileDialog
    Me.Opencfg = New System.Windows.Forms.OpenFileDialog
    Me.Button3 = New System.Windows.Forms.Button
    Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
    Me.ReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
    Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
    Me.AboutToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
    Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
    Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
    Me.qot = New System.Windows.Forms.TextBox
    Me.PictureBox15 = New System.Windows.Forms.PictureBox
    Me.PictureBox13 = New System.Windows.Forms.PictureBox
    Me.PictureBox12 = New System.Windows.Forms.PictureBox
    Me.PictureBox5 = New System.Windows.Forms.PictureBox
    Me.PictureBox4 = New System.Windows.Forms.PictureBox
    Me.PictureBox6 = New System.Windows.Forms.PictureBox
    Me.PictureBox9 = New System.Windows.Forms.PictureBox
    Me.PictureBox8 = New System.Windows.Forms.PictureBox
    Me.PictureBox7 = New System.Windows.Forms.PictureBox
    Me.PictureBox3 = New System.Windows.Forms.PictureBox
    Me.PictureBox1 = New System.Windows.Forms.PictureBox
    Me.PictureBox10 = New System.Windows.Forms.PictureBox
    Me.PictureBox11 = New System.Windows.Forms.PictureBox
    Me.PictureBox2 = New System.Windows.Forms.PictureBox
    Me.Button4 = New System.Windows.Forms.Button
    Me.ContextMenuStrip1.SuspendLayout()
    CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.SuspendLayout()
    '
    'TextBox1
    '
    Me.TextBox1.Location = New System.Drawing.Point(158, 89)
    Me.TextBox1.Name = "TextBox1"
    Me.TextBox1.Size = New System.Drawing.Size(290, 20)
    Me.TextBox1.TabIndex = 29
    '
    'Button1
    '
    Me.Button1.BackColor = System.Drawing.Color.White
    Me.Button1.ForeColor = System.Drawing.Color.Black
    Me.Button1.Location = New System.Drawing.Point(454, 86)
    Me.Button1.Name = "Button1"
    Me.Button1.Size = New System.Drawing.Size(25, 23)
    Me.Button1.TabIndex = 31
    Me.Button1.Text = "..."
    Me.Button1.UseVisualStyleBackColor = False
    '
    'TextBox2
    '
    Me.TextBox2.Location = New System.Drawing.Point(158, 116)
    Me.TextBox2.Name = "TextBox2"
    Me.TextBox2.Size = New System.Drawing.Size(290, 20)
    Me.TextBox2.TabIndex = 35
    '
    'Button2
    '
    Me.Button2.BackColor = System.Drawing.Color.White
    Me.Button2.ForeColor = System.Drawing.Color.Black
    Me.Button2.Location = New System.Drawing.Point(454, 113)
    Me.Button2.Name = "Button2"
    Me.Button2.Size = New System.Drawing.Size(25, 23)
    Me.Button2.TabIndex = 36
    Me.Button2.Text = "..."
    Me.Button2.UseVisualStyleBackColor = False
    '
    'Openexe
    '
    Me.Openexe.Filter = "Executable (*.exe) | *.exe"
    '
    'Opencfg
    '
    Me.Opencfg.Filter = "MoH Configuration Files (*.cfg) | *.cfg"
    '
    'Button3
    '
    Me.Button3.BackColor = System.Drawing.Color.Transparent
    Me.Button3.ForeColor = System.Drawing.Color.Black
    Me.Button3.Location = New System.Drawing.Point(239, 153)
    Me.Button3.Name = "Button3"
    Me.Button3.Size = New System.Drawing.Size(75, 23)
    Me.Button3.TabIndex = 37
    Me.Button3.Text = "Create"
    Me.Button3.UseVisualStyleBackColor = False
    '
    'ContextMenuStrip1
    '
    Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ReportToolStripMenuItem, Me.ToolStripSeparator2, Me.AboutToolStripMenuItem1, Me.ToolStripSeparator1, Me.ExitToolStripMenuItem})
    Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
    Me.ContextMenuStrip1.Size = New System.Drawing.Size(140, 82)
    '
    'ReportToolStripMenuItem
    '
    Me.ReportToolStripMenuItem.Name = "ReportToolStripMenuItem"
    Me.ReportToolStripMenuItem.Size = New System.Drawing.Size(139, 22)
    Me.ReportToolStripMenuItem.Text = "Report Bug"
    '
    'ToolStripSeparator2
    '
    Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
    Me.ToolStripSeparator2.Size = New System.Drawing.Size(136, 6)
    '
    'AboutToolStripMenuItem1
    '
    Me.AboutToolStripMenuItem1.Name = "AboutToolStripMenuItem1"
    Me.AboutToolStripMenuItem1.Size = New System.Drawing.Size(139, 22)
    Me.AboutToolStripMenuItem1.Text = "About"
    '
    'ToolStripSeparator1
    '
    Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
    Me.ToolStripSeparator1.Size = New System.Drawing.Size(136, 6)
    '
    'ExitToolStripMenuItem
    '
    Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
    Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(139, 22)
    Me.ExitToolStripMenuItem.Text = "Exit"
    '
    'qot
    '
    Me.qot.Location = New System.Drawing.Point(685, 102)
    Me.qot.Name = "qot"
    Me.qot.Size = New System.Drawing.Size(100, 20)
    Me.qot.TabIndex = 42
    Me.qot.Text = """"
    Me.qot.Visible = False
    '
    'PictureBox15
    '
    Me.PictureBox15.Image = My.Resources.Resources.text
    Me.PictureBox15.Location = New System.Drawing.Point(81, 182)
    Me.PictureBox15.Name = "PictureBox15"
    Me.PictureBox15.Size = New System.Drawing.Size(284, 47)
    Me.PictureBox15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
    Me.PictureBox15.TabIndex = 44
    Me.PictureBox15.TabStop = False
    '
    'PictureBox13
    '
    Me.PictureBox13.Image = My.Resources.Resources.menu1
    Me.PictureBox13.Location = New System.Drawing.Point(200, 244)
    Me.PictureBox13.Name = "PictureBox13"
    Me.PictureBox13.Size = New System.Drawing.Size(165, 30)
    Me.PictureBox13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
    Me.PictureBox13.TabIndex = 38
    Me.PictureBox13.TabStop = False
    '
    'PictureBox12
    '
    Me.PictureBox12.Image = My.Resources.Resources.config
    Me.PictureBox12.Location = New System.Drawing.Point(72, 118)
    Me.PictureBox12.Name = "PictureBox12"
    Me.PictureBox12.Size = New System.Drawing.Size(84, 16)
    Me.PictureBox12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
    Me.PictureBox12.TabIndex = 34
    Me.PictureBox12.TabStop = False
    '
    'PictureBox5
    '
    Me.PictureBox5.Image = My.Resources.Resources.game
    Me.PictureBox5.Location = New System.Drawing.Point(72, 85)
    Me.PictureBox5.Name = "PictureBox5"
    Me.PictureBox5.Size = New System.Drawing.Size(80, 28)
    Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
    Me.PictureBox5.TabIndex = 33
    Me.PictureBox5.TabStop = False
    '
    'PictureBox4
    '
    Me.PictureBox4.Image = My.Resources.Resources.ook
    Me.PictureBox4.Location = New System.Drawing.Point(222, 8)
    Me.PictureBox4.Name = "PictureBox4"
    Me.PictureBox4.Size = New System.Drawing.Size(101, 63)
    Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
    Me.PictureBox4.TabIndex = 32
    Me.PictureBox4.TabStop = False
    '
    'PictureBox6
    '
    Me.PictureBox6.Image = My.Resources.Resources.rm
    Me.PictureBox6.Location = New System.Drawing.Point(528, 80)
    Me.PictureBox6.Name = "PictureBox6"
    Me.PictureBox6.Size = New System.Drawing.Size(40, 200)
    Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
    Me.PictureBox6.TabIndex = 19
    Me.PictureBox6.TabStop = False
    '
    'PictureBox9
    '
    Me.PictureBox9.Image = My.Resources.Resources.bl
    Me.PictureBox9.Location = New System.Drawing.Point(1, 280)
    Me.PictureBox9.Name = "PictureBox9"
    Me.PictureBox9.Size = New System.Drawing.Size(80, 60)
    Me.PictureBox9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
    Me.PictureBox9.TabIndex = 22
    Me.PictureBox9.TabStop = False
    '
    'PictureBox8
    '
    Me.PictureBox8.Image = My.Resources.Resources.mm
    Me.PictureBox8.Location = New System.Drawing.Point(39, 80)
    Me.PictureBox8.Name = "PictureBox8"
    Me.PictureBox8.Size = New System.Drawing.Size(498, 200)
    Me.PictureBox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
    Me.PictureBox8.TabIndex = 21
    Me.PictureBox8.TabStop = False
    '
    'PictureBox7
    '
    Me.PictureBox7.Image = My.Resources.Resources.lm
    Me.PictureBox7.Location = New System.Drawing.Point(-1, 80)
    Me.PictureBox7.Name = "PictureBox7"
    Me.PictureBox7.Size = New System.Drawing.Size(40, 200)
    Me.PictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
    Me.PictureBox7.TabIndex = 20
    Me.PictureBox7.TabStop = False
    '
    'PictureBox3
    '
    Me.PictureBox3.Image = My.Resources.Resources.tr
    Me.PictureBox3.Location = New System.Drawing.Point(524, 0)
    Me.PictureBox3.Name = "PictureBox3"
    Me.PictureBox3.Size = New System.Drawing.Size(44, 80)
    Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
    Me.PictureBox3.TabIndex = 16
    Me.PictureBox3.TabStop = False
    '
    'PictureBox1
    '
    Me.PictureBox1.Image = My.Resources.Resources.tl
    Me.PictureBox1.Location = New System.Drawing.Point(-1, 0)
    Me.PictureBox1.Name = "PictureBox1"
    Me.PictureBox1.Size = New System.Drawing.Size(44, 80)
    Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
    Me.PictureBox1.TabIndex = 14
    Me.PictureBox1.TabStop = False
    '
    'PictureBox10
    '
    Me.PictureBox10.Image = My.Resources.Resources.br
    Me.PictureBox10.Location = New System.Drawing.Point(486, 280)
    Me.PictureBox10.Name = "PictureBox10"
    Me.PictureBox10.Size = New System.Drawing.Size(80, 60)
    Me.PictureBox10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
    Me.PictureBox10.TabIndex = 23
    Me.PictureBox10.TabStop = False
    '
    'PictureBox11
    '
    Me.PictureBox11.Image = My.Resources.Resources.bm
    Me.PictureBox11.Location = New System.Drawing.Point(77, 280)
    Me.PictureBox11.Name = "PictureBox11"
    Me.PictureBox11.Size = New System.Drawing.Size(460, 60)
    Me.PictureBox11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
    Me.PictureBox11.TabIndex = 24
    Me.PictureBox11.TabStop = False
    '
    'PictureBox2
    '
    Me.PictureBox2.Image = My.Resources.Resources.tm
    Me.PictureBox2.Location = New System.Drawing.Point(40, 0)
    Me.PictureBox2.Name = "PictureBox2"
    Me.PictureBox2.Size = New System.Drawing.Size(497, 80)
    Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
    Me.PictureBox2.TabIndex = 15
    Me.PictureBox2.TabStop = False
    '
    'Button4
    '
    Me.Button4.BackColor = System.Drawing.SystemColors.Window
    Me.Button4.ForeColor = System.Drawing.Color.Black
    Me.Button4.Location = New System.Drawing.Point(494, 249)
    Me.Button4.Name = "Button4"
    Me.Button4.Size = New System.Drawing.Size(28, 25)
    Me.Button4.TabIndex = 45
    Me.Button4.Text = "?"
    Me.Button4.UseVisualStyleBackColor = False
    '
    'main
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.BackColor = System.Drawing.Color.Red
    Me.ClientSize = New System.Drawing.Size(568, 338)
    Me.Controls.Add(Me.Button4)
    Me.Controls.Add(Me.qot)
    Me.Controls.Add(Me.PictureBox15)
    Me.Controls.Add(Me.PictureBox13)
    Me.Controls.Add(Me.Button3)
    Me.Controls.Add(Me.TextBox2)
    Me.Controls.Add(Me.Button2)
    Me.Controls.Add(Me.PictureBox12)
    Me.Controls.Add(Me.PictureBox5)
    Me.Controls.Add(Me.PictureBox4)
    Me.Controls.Add(Me.TextBox1)
    Me.Controls.Add(Me.Button1)
    Me.Controls.Add(Me.PictureBox6)
    Me.Controls.Add(Me.PictureBox9)
    Me.Controls.Add(Me.PictureBox8)
    Me.Controls.Add(Me.PictureBox7)
    Me.Controls.Add(Me.PictureBox3)
    Me.Controls.Add(Me.PictureBox1)
    Me.Controls.Add(Me.PictureBox10)
    Me.Controls.Add(Me.PictureBox11)
    Me.Controls.Add(Me.PictureBox2)
    Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
    Me.Name = "main"
    Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
    Me.Text = "main"
    Me.TransparencyKey = System.Drawing.Color.Red
    Me.ContextMenuStrip1.ResumeLayout(False)
    CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
    Me.ResumeLayout(False)
    Me.PerformLayout()

  End Sub
  Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
  Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
  Friend WithEvents PictureBox11 As System.Windows.Forms.PictureBox
  Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
  Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
  Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
  Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
  Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
  Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
  Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
  Friend WithEvents Button1 As System.Windows.Forms.Button
  Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
  Friend WithEvents PictureBox12 As System.Windows.Forms.PictureBox
  Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
  Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
  Friend WithEvents Button2 As System.Windows.Forms.Button
  Friend WithEvents Openexe As System.Windows.Forms.OpenFileDialog
  Friend WithEvents Opencfg As System.Windows.Forms.OpenFileDialog
  Friend WithEvents PictureBox13 As System.Windows.Forms.PictureBox
  Friend WithEvents Button3 As System.Windows.Forms.Button
  Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
  Friend WithEvents ReportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
  Friend WithEvents AboutToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
  Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents qot As System.Windows.Forms.TextBox
  Friend WithEvents PictureBox15 As System.Windows.Forms.PictureBox
  Friend WithEvents Button4 As System.Windows.Forms.Button
End Class
