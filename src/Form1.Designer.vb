<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Update150 = New System.Windows.Forms.Button()
        Me.ExitBtn = New System.Windows.Forms.Button()
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser()
        Me.Update200 = New System.Windows.Forms.Button()
        Me.Update250 = New System.Windows.Forms.Button()
        Me.Update250KS = New System.Windows.Forms.Button()
        Me.UpdateMNGP = New System.Windows.Forms.Button()
        Me.CloseButton = New System.Windows.Forms.Button()
        Me.UpdateLog = New System.Windows.Forms.Label()
        Me.HowTo = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Troubleshooting = New System.Windows.Forms.Label()
        Me.LocalFolder = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.PictureBox10 = New System.Windows.Forms.PictureBox()
        Me.PictureBox11 = New System.Windows.Forms.PictureBox()
        Me.PictureBox12 = New System.Windows.Forms.PictureBox()
        Me.PictureBox13 = New System.Windows.Forms.PictureBox()
        Me.PictureBox14 = New System.Windows.Forms.PictureBox()
        Me.PictureBox15 = New System.Windows.Forms.PictureBox()
        Me.PictureBox16 = New System.Windows.Forms.PictureBox()
        Me.PictureBox17 = New System.Windows.Forms.PictureBox()
        Me.PictureBox18 = New System.Windows.Forms.PictureBox()
        Me.PictureBox19 = New System.Windows.Forms.PictureBox()
        Me.PictureBox20 = New System.Windows.Forms.PictureBox()
        Me.PictureBox22 = New System.Windows.Forms.PictureBox()
        Me.PictureBox24 = New System.Windows.Forms.PictureBox()
        Me.PictureBox21 = New System.Windows.Forms.PictureBox()
        Me.PictureBox23 = New System.Windows.Forms.PictureBox()
        Me.GroupBox1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox23, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Update150
        '
        Me.Update150.BackColor = System.Drawing.Color.Transparent
        Me.Update150.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Update150.Location = New System.Drawing.Point(15, 10)
        Me.Update150.Name = "Update150"
        Me.Update150.Size = New System.Drawing.Size(154, 50)
        Me.Update150.TabIndex = 0
        Me.Update150.Text = "Update Classic 150"
        Me.Update150.UseVisualStyleBackColor = False
        '
        'ExitBtn
        '
        Me.ExitBtn.Location = New System.Drawing.Point(474, 419)
        Me.ExitBtn.Name = "ExitBtn"
        Me.ExitBtn.Size = New System.Drawing.Size(134, 38)
        Me.ExitBtn.TabIndex = 4
        Me.ExitBtn.Text = "Exit"
        Me.ExitBtn.UseVisualStyleBackColor = True
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Location = New System.Drawing.Point(184, 11)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.Size = New System.Drawing.Size(437, 403)
        Me.WebBrowser1.TabIndex = 5
        Me.WebBrowser1.Url = New System.Uri("", System.UriKind.Relative)
        '
        'Update200
        '
        Me.Update200.BackColor = System.Drawing.Color.Transparent
        Me.Update200.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Update200.Location = New System.Drawing.Point(16, 74)
        Me.Update200.Name = "Update200"
        Me.Update200.Size = New System.Drawing.Size(153, 50)
        Me.Update200.TabIndex = 6
        Me.Update200.Text = "Update Classic 200"
        Me.Update200.UseVisualStyleBackColor = False
        '
        'Update250
        '
        Me.Update250.BackColor = System.Drawing.Color.Transparent
        Me.Update250.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Update250.Location = New System.Drawing.Point(16, 140)
        Me.Update250.Name = "Update250"
        Me.Update250.Size = New System.Drawing.Size(153, 50)
        Me.Update250.TabIndex = 7
        Me.Update250.Text = "Update Classic  250"
        Me.Update250.UseVisualStyleBackColor = False
        '
        'Update250KS
        '
        Me.Update250KS.BackColor = System.Drawing.Color.Transparent
        Me.Update250KS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Update250KS.Location = New System.Drawing.Point(15, 205)
        Me.Update250KS.Name = "Update250KS"
        Me.Update250KS.Size = New System.Drawing.Size(155, 50)
        Me.Update250KS.TabIndex = 8
        Me.Update250KS.Text = "Update Classic 250KS"
        Me.Update250KS.UseVisualStyleBackColor = False
        '
        'UpdateMNGP
        '
        Me.UpdateMNGP.BackColor = System.Drawing.Color.Transparent
        Me.UpdateMNGP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.UpdateMNGP.Location = New System.Drawing.Point(15, 271)
        Me.UpdateMNGP.Name = "UpdateMNGP"
        Me.UpdateMNGP.Size = New System.Drawing.Size(155, 50)
        Me.UpdateMNGP.TabIndex = 9
        Me.UpdateMNGP.Text = "Update Classic MNGP [Graphics Display]"
        Me.UpdateMNGP.UseVisualStyleBackColor = False
        '
        'CloseButton
        '
        Me.CloseButton.Location = New System.Drawing.Point(550, 410)
        Me.CloseButton.Name = "CloseButton"
        Me.CloseButton.Size = New System.Drawing.Size(130, 36)
        Me.CloseButton.TabIndex = 4
        Me.CloseButton.Text = "Exit"
        Me.CloseButton.UseVisualStyleBackColor = True
        '
        'UpdateLog
        '
        Me.UpdateLog.AutoSize = True
        Me.UpdateLog.BackColor = System.Drawing.Color.Transparent
        Me.UpdateLog.Cursor = System.Windows.Forms.Cursors.Hand
        Me.UpdateLog.Location = New System.Drawing.Point(6, 57)
        Me.UpdateLog.Name = "UpdateLog"
        Me.UpdateLog.Size = New System.Drawing.Size(93, 13)
        Me.UpdateLog.TabIndex = 11
        Me.UpdateLog.Text = "Firmware revisions"
        '
        'HowTo
        '
        Me.HowTo.AutoSize = True
        Me.HowTo.BackColor = System.Drawing.Color.Transparent
        Me.HowTo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.HowTo.Location = New System.Drawing.Point(6, 16)
        Me.HowTo.Name = "HowTo"
        Me.HowTo.Size = New System.Drawing.Size(83, 13)
        Me.HowTo.TabIndex = 12
        Me.HowTo.Text = "How To Update"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlLight
        Me.Label4.Location = New System.Drawing.Point(12, 436)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(285, 15)
        Me.Label4.TabIndex = 13
        Me.Label4.Text = "ElnoTra Classic USB Updater ©ElnoTra Solar 2014"
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.Troubleshooting)
        Me.GroupBox1.Controls.Add(Me.LocalFolder)
        Me.GroupBox1.Controls.Add(Me.UpdateLog)
        Me.GroupBox1.Controls.Add(Me.HowTo)
        Me.GroupBox1.ForeColor = System.Drawing.SystemColors.ControlLight
        Me.GroupBox1.Location = New System.Drawing.Point(35, 329)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(108, 99)
        Me.GroupBox1.TabIndex = 14
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Helpful Links"
        '
        'Troubleshooting
        '
        Me.Troubleshooting.AutoSize = True
        Me.Troubleshooting.BackColor = System.Drawing.Color.Transparent
        Me.Troubleshooting.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Troubleshooting.Location = New System.Drawing.Point(6, 36)
        Me.Troubleshooting.Name = "Troubleshooting"
        Me.Troubleshooting.Size = New System.Drawing.Size(83, 13)
        Me.Troubleshooting.TabIndex = 14
        Me.Troubleshooting.Text = "Troubleshooting"
        '
        'LocalFolder
        '
        Me.LocalFolder.AutoSize = True
        Me.LocalFolder.BackColor = System.Drawing.Color.Transparent
        Me.LocalFolder.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LocalFolder.Location = New System.Drawing.Point(6, 77)
        Me.LocalFolder.Name = "LocalFolder"
        Me.LocalFolder.Size = New System.Drawing.Size(78, 13)
        Me.LocalFolder.TabIndex = 13
        Me.LocalFolder.Text = "Program Folder"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.bar1
        Me.PictureBox1.Location = New System.Drawing.Point(12, 10)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(160, 4)
        Me.PictureBox1.TabIndex = 15
        Me.PictureBox1.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = My.Resources.Resources.bar1
        Me.PictureBox2.Location = New System.Drawing.Point(12, 56)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(160, 4)
        Me.PictureBox2.TabIndex = 16
        Me.PictureBox2.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = My.Resources.Resources.bar2
        Me.PictureBox3.Location = New System.Drawing.Point(12, 9)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(4, 47)
        Me.PictureBox3.TabIndex = 17
        Me.PictureBox3.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = My.Resources.Resources.bar2
        Me.PictureBox4.Location = New System.Drawing.Point(168, 11)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(4, 47)
        Me.PictureBox4.TabIndex = 18
        Me.PictureBox4.TabStop = False
        '
        'PictureBox5
        '
        Me.PictureBox5.Image = My.Resources.Resources.bar2
        Me.PictureBox5.Location = New System.Drawing.Point(168, 75)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(4, 47)
        Me.PictureBox5.TabIndex = 22
        Me.PictureBox5.TabStop = False
        '
        'PictureBox6
        '
        Me.PictureBox6.Image = My.Resources.Resources.bar2
        Me.PictureBox6.Location = New System.Drawing.Point(12, 73)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(4, 47)
        Me.PictureBox6.TabIndex = 21
        Me.PictureBox6.TabStop = False
        '
        'PictureBox7
        '
        Me.PictureBox7.Image = My.Resources.Resources.bar1
        Me.PictureBox7.Location = New System.Drawing.Point(12, 120)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(160, 4)
        Me.PictureBox7.TabIndex = 20
        Me.PictureBox7.TabStop = False
        '
        'PictureBox8
        '
        Me.PictureBox8.Image = My.Resources.Resources.bar1
        Me.PictureBox8.Location = New System.Drawing.Point(12, 74)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(160, 4)
        Me.PictureBox8.TabIndex = 19
        Me.PictureBox8.TabStop = False
        '
        'PictureBox9
        '
        Me.PictureBox9.Image = My.Resources.Resources.bar2
        Me.PictureBox9.Location = New System.Drawing.Point(168, 141)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(4, 47)
        Me.PictureBox9.TabIndex = 26
        Me.PictureBox9.TabStop = False
        '
        'PictureBox10
        '
        Me.PictureBox10.Image = My.Resources.Resources.bar2
        Me.PictureBox10.Location = New System.Drawing.Point(12, 139)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(4, 47)
        Me.PictureBox10.TabIndex = 25
        Me.PictureBox10.TabStop = False
        '
        'PictureBox11
        '
        Me.PictureBox11.Image = My.Resources.Resources.bar1
        Me.PictureBox11.Location = New System.Drawing.Point(12, 186)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(160, 4)
        Me.PictureBox11.TabIndex = 24
        Me.PictureBox11.TabStop = False
        '
        'PictureBox12
        '
        Me.PictureBox12.Image = My.Resources.Resources.bar1
        Me.PictureBox12.Location = New System.Drawing.Point(12, 140)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(160, 4)
        Me.PictureBox12.TabIndex = 23
        Me.PictureBox12.TabStop = False
        '
        'PictureBox13
        '
        Me.PictureBox13.Image = My.Resources.Resources.bar2
        Me.PictureBox13.Location = New System.Drawing.Point(168, 206)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(4, 47)
        Me.PictureBox13.TabIndex = 30
        Me.PictureBox13.TabStop = False
        '
        'PictureBox14
        '
        Me.PictureBox14.Image = My.Resources.Resources.bar2
        Me.PictureBox14.Location = New System.Drawing.Point(12, 204)
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.Size = New System.Drawing.Size(4, 47)
        Me.PictureBox14.TabIndex = 29
        Me.PictureBox14.TabStop = False
        '
        'PictureBox15
        '
        Me.PictureBox15.Image = My.Resources.Resources.bar1
        Me.PictureBox15.Location = New System.Drawing.Point(12, 251)
        Me.PictureBox15.Name = "PictureBox15"
        Me.PictureBox15.Size = New System.Drawing.Size(160, 4)
        Me.PictureBox15.TabIndex = 28
        Me.PictureBox15.TabStop = False
        '
        'PictureBox16
        '
        Me.PictureBox16.Image = My.Resources.Resources.bar1
        Me.PictureBox16.Location = New System.Drawing.Point(12, 205)
        Me.PictureBox16.Name = "PictureBox16"
        Me.PictureBox16.Size = New System.Drawing.Size(160, 4)
        Me.PictureBox16.TabIndex = 27
        Me.PictureBox16.TabStop = False
        '
        'PictureBox17
        '
        Me.PictureBox17.Image = My.Resources.Resources.bar2
        Me.PictureBox17.Location = New System.Drawing.Point(168, 272)
        Me.PictureBox17.Name = "PictureBox17"
        Me.PictureBox17.Size = New System.Drawing.Size(4, 47)
        Me.PictureBox17.TabIndex = 34
        Me.PictureBox17.TabStop = False
        '
        'PictureBox18
        '
        Me.PictureBox18.Image = My.Resources.Resources.bar2
        Me.PictureBox18.Location = New System.Drawing.Point(12, 270)
        Me.PictureBox18.Name = "PictureBox18"
        Me.PictureBox18.Size = New System.Drawing.Size(4, 47)
        Me.PictureBox18.TabIndex = 33
        Me.PictureBox18.TabStop = False
        '
        'PictureBox19
        '
        Me.PictureBox19.Image = My.Resources.Resources.bar1
        Me.PictureBox19.Location = New System.Drawing.Point(12, 317)
        Me.PictureBox19.Name = "PictureBox19"
        Me.PictureBox19.Size = New System.Drawing.Size(160, 4)
        Me.PictureBox19.TabIndex = 32
        Me.PictureBox19.TabStop = False
        '
        'PictureBox20
        '
        Me.PictureBox20.Image = My.Resources.Resources.bar1
        Me.PictureBox20.Location = New System.Drawing.Point(12, 271)
        Me.PictureBox20.Name = "PictureBox20"
        Me.PictureBox20.Size = New System.Drawing.Size(160, 4)
        Me.PictureBox20.TabIndex = 31
        Me.PictureBox20.TabStop = False
        '
        'PictureBox22
        '
        Me.PictureBox22.Image = My.Resources.Resources.bar2
        Me.PictureBox22.Location = New System.Drawing.Point(474, 417)
        Me.PictureBox22.Name = "PictureBox22"
        Me.PictureBox22.Size = New System.Drawing.Size(4, 37)
        Me.PictureBox22.TabIndex = 37
        Me.PictureBox22.TabStop = False
        '
        'PictureBox24
        '
        Me.PictureBox24.Image = My.Resources.Resources.bar1
        Me.PictureBox24.Location = New System.Drawing.Point(474, 416)
        Me.PictureBox24.Name = "PictureBox24"
        Me.PictureBox24.Size = New System.Drawing.Size(134, 4)
        Me.PictureBox24.TabIndex = 35
        Me.PictureBox24.TabStop = False
        '
        'PictureBox21
        '
        Me.PictureBox21.Image = My.Resources.Resources.bar1
        Me.PictureBox21.Location = New System.Drawing.Point(474, 453)
        Me.PictureBox21.Name = "PictureBox21"
        Me.PictureBox21.Size = New System.Drawing.Size(134, 4)
        Me.PictureBox21.TabIndex = 38
        Me.PictureBox21.TabStop = False
        '
        'PictureBox23
        '
        Me.PictureBox23.Image = My.Resources.Resources.bar2
        Me.PictureBox23.Location = New System.Drawing.Point(605, 417)
        Me.PictureBox23.Name = "PictureBox23"
        Me.PictureBox23.Size = New System.Drawing.Size(4, 37)
        Me.PictureBox23.TabIndex = 39
        Me.PictureBox23.TabStop = False
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.bg
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ClientSize = New System.Drawing.Size(628, 458)
        Me.Controls.Add(Me.PictureBox18)
        Me.Controls.Add(Me.PictureBox14)
        Me.Controls.Add(Me.PictureBox10)
        Me.Controls.Add(Me.PictureBox6)
        Me.Controls.Add(Me.PictureBox23)
        Me.Controls.Add(Me.PictureBox22)
        Me.Controls.Add(Me.PictureBox24)
        Me.Controls.Add(Me.PictureBox17)
        Me.Controls.Add(Me.PictureBox19)
        Me.Controls.Add(Me.PictureBox20)
        Me.Controls.Add(Me.PictureBox13)
        Me.Controls.Add(Me.PictureBox15)
        Me.Controls.Add(Me.PictureBox16)
        Me.Controls.Add(Me.PictureBox9)
        Me.Controls.Add(Me.PictureBox11)
        Me.Controls.Add(Me.PictureBox12)
        Me.Controls.Add(Me.PictureBox5)
        Me.Controls.Add(Me.PictureBox7)
        Me.Controls.Add(Me.PictureBox8)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.UpdateMNGP)
        Me.Controls.Add(Me.Update250KS)
        Me.Controls.Add(Me.Update250)
        Me.Controls.Add(Me.Update200)
        Me.Controls.Add(Me.Update150)
        Me.Controls.Add(Me.WebBrowser1)
        Me.Controls.Add(Me.PictureBox21)
        Me.Controls.Add(Me.ExitBtn)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(634, 486)
        Me.Name = "Form1"
        Me.Text = "ElnoTra Solar Classic USB Updater"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox23, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Update150 As System.Windows.Forms.Button
    Friend WithEvents ExitBtn As System.Windows.Forms.Button
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
    Friend WithEvents Update200 As System.Windows.Forms.Button
    Friend WithEvents Update250 As System.Windows.Forms.Button
    Friend WithEvents Update250KS As System.Windows.Forms.Button
    Friend WithEvents UpdateMNGP As System.Windows.Forms.Button
    Friend WithEvents CloseButton As System.Windows.Forms.Button
    Friend WithEvents UpdateLog As System.Windows.Forms.Label
    Friend WithEvents HowTo As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents LocalFolder As System.Windows.Forms.Label
    Friend WithEvents Troubleshooting As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox11 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox12 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox13 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox14 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox15 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox16 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox17 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox18 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox19 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox20 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox22 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox24 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox21 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox23 As System.Windows.Forms.PictureBox

End Class
