<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_Main_Program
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_Main_Program))
        Me.lbl_Copyright_Notice = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.btn_Back_ColorDialog = New System.Windows.Forms.Button()
        Me.trkbar_Back_B = New System.Windows.Forms.TrackBar()
        Me.trkbar_Back_G = New System.Windows.Forms.TrackBar()
        Me.trkbar_Back_R = New System.Windows.Forms.TrackBar()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txt_Back_B_Value = New System.Windows.Forms.TextBox()
        Me.txt_Back_G_Value = New System.Windows.Forms.TextBox()
        Me.txt_Back_R_Value = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.trkbar_Fore_B = New System.Windows.Forms.TrackBar()
        Me.btn_Fore_ColorDialog = New System.Windows.Forms.Button()
        Me.trkbar_Fore_G = New System.Windows.Forms.TrackBar()
        Me.trkbar_Fore_R = New System.Windows.Forms.TrackBar()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txt_Fore_B_Value = New System.Windows.Forms.TextBox()
        Me.txt_Fore_G_Value = New System.Windows.Forms.TextBox()
        Me.txt_Fore_R_Value = New System.Windows.Forms.TextBox()
        Me.txt_Color_Sample = New System.Windows.Forms.TextBox()
        Me.btn_Help = New System.Windows.Forms.Button()
        Me.btn_About = New System.Windows.Forms.Button()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.ColorDialog = New System.Windows.Forms.ColorDialog()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.pnl_BackColor = New System.Windows.Forms.Panel()
        Me.pnl_ForeColor = New System.Windows.Forms.Panel()
        Me.lbl_Swap_ForeBack = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.GroupBox1.SuspendLayout()
        CType(Me.trkbar_Back_B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.trkbar_Back_G, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.trkbar_Back_R, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.trkbar_Fore_B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.trkbar_Fore_G, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.trkbar_Fore_R, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnl_BackColor.SuspendLayout()
        Me.SuspendLayout()
        '
        'lbl_Copyright_Notice
        '
        Me.lbl_Copyright_Notice.AutoSize = True
        Me.lbl_Copyright_Notice.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Copyright_Notice.Location = New System.Drawing.Point(461, 383)
        Me.lbl_Copyright_Notice.Name = "lbl_Copyright_Notice"
        Me.lbl_Copyright_Notice.Size = New System.Drawing.Size(152, 20)
        Me.lbl_Copyright_Notice.TabIndex = 7
        Me.lbl_Copyright_Notice.Text = "All Rights Reserved."
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.GroupBox1.Controls.Add(Me.btn_Back_ColorDialog)
        Me.GroupBox1.Controls.Add(Me.trkbar_Back_B)
        Me.GroupBox1.Controls.Add(Me.trkbar_Back_G)
        Me.GroupBox1.Controls.Add(Me.trkbar_Back_R)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.txt_Back_B_Value)
        Me.GroupBox1.Controls.Add(Me.txt_Back_G_Value)
        Me.GroupBox1.Controls.Add(Me.txt_Back_R_Value)
        Me.GroupBox1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(8, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox1.Size = New System.Drawing.Size(334, 242)
        Me.GroupBox1.TabIndex = 10
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "BACKGROUND COLOR Values (RGB)"
        '
        'btn_Back_ColorDialog
        '
        Me.btn_Back_ColorDialog.Location = New System.Drawing.Point(73, 197)
        Me.btn_Back_ColorDialog.Name = "btn_Back_ColorDialog"
        Me.btn_Back_ColorDialog.Size = New System.Drawing.Size(188, 32)
        Me.btn_Back_ColorDialog.TabIndex = 17
        Me.btn_Back_ColorDialog.Text = "Color Dialog"
        Me.btn_Back_ColorDialog.UseVisualStyleBackColor = True
        '
        'trkbar_Back_B
        '
        Me.trkbar_Back_B.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.trkbar_Back_B.Location = New System.Drawing.Point(73, 139)
        Me.trkbar_Back_B.Maximum = 255
        Me.trkbar_Back_B.Name = "trkbar_Back_B"
        Me.trkbar_Back_B.Size = New System.Drawing.Size(254, 45)
        Me.trkbar_Back_B.TabIndex = 26
        Me.trkbar_Back_B.Value = 255
        '
        'trkbar_Back_G
        '
        Me.trkbar_Back_G.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.trkbar_Back_G.Location = New System.Drawing.Point(73, 84)
        Me.trkbar_Back_G.Maximum = 255
        Me.trkbar_Back_G.Name = "trkbar_Back_G"
        Me.trkbar_Back_G.Size = New System.Drawing.Size(254, 45)
        Me.trkbar_Back_G.TabIndex = 26
        Me.trkbar_Back_G.Value = 255
        '
        'trkbar_Back_R
        '
        Me.trkbar_Back_R.BackColor = System.Drawing.Color.Red
        Me.trkbar_Back_R.Location = New System.Drawing.Point(73, 30)
        Me.trkbar_Back_R.Maximum = 255
        Me.trkbar_Back_R.Name = "trkbar_Back_R"
        Me.trkbar_Back_R.Size = New System.Drawing.Size(254, 45)
        Me.trkbar_Back_R.TabIndex = 25
        Me.trkbar_Back_R.Value = 255
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Gainsboro
        Me.Label6.Location = New System.Drawing.Point(16, 138)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(41, 18)
        Me.Label6.TabIndex = 21
        Me.Label6.Text = "Blue"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Gainsboro
        Me.Label4.Location = New System.Drawing.Point(19, 30)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(38, 18)
        Me.Label4.TabIndex = 18
        Me.Label4.Text = "Red"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Gainsboro
        Me.Label5.Location = New System.Drawing.Point(10, 84)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(54, 18)
        Me.Label5.TabIndex = 19
        Me.Label5.Text = "Green"
        '
        'txt_Back_B_Value
        '
        Me.txt_Back_B_Value.Location = New System.Drawing.Point(6, 160)
        Me.txt_Back_B_Value.Name = "txt_Back_B_Value"
        Me.txt_Back_B_Value.ReadOnly = True
        Me.txt_Back_B_Value.Size = New System.Drawing.Size(61, 24)
        Me.txt_Back_B_Value.TabIndex = 19
        Me.txt_Back_B_Value.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Back_G_Value
        '
        Me.txt_Back_G_Value.Location = New System.Drawing.Point(6, 104)
        Me.txt_Back_G_Value.Name = "txt_Back_G_Value"
        Me.txt_Back_G_Value.ReadOnly = True
        Me.txt_Back_G_Value.Size = New System.Drawing.Size(61, 24)
        Me.txt_Back_G_Value.TabIndex = 19
        Me.txt_Back_G_Value.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Back_R_Value
        '
        Me.txt_Back_R_Value.Location = New System.Drawing.Point(6, 50)
        Me.txt_Back_R_Value.Name = "txt_Back_R_Value"
        Me.txt_Back_R_Value.ReadOnly = True
        Me.txt_Back_R_Value.Size = New System.Drawing.Size(61, 24)
        Me.txt_Back_R_Value.TabIndex = 18
        Me.txt_Back_R_Value.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox2.Controls.Add(Me.trkbar_Fore_B)
        Me.GroupBox2.Controls.Add(Me.btn_Fore_ColorDialog)
        Me.GroupBox2.Controls.Add(Me.trkbar_Fore_G)
        Me.GroupBox2.Controls.Add(Me.trkbar_Fore_R)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.txt_Fore_B_Value)
        Me.GroupBox2.Controls.Add(Me.txt_Fore_G_Value)
        Me.GroupBox2.Controls.Add(Me.txt_Fore_R_Value)
        Me.GroupBox2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(357, 12)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(334, 242)
        Me.GroupBox2.TabIndex = 11
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "FOREGROUND COLOR Values (RGB)"
        '
        'trkbar_Fore_B
        '
        Me.trkbar_Fore_B.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.trkbar_Fore_B.Location = New System.Drawing.Point(70, 139)
        Me.trkbar_Fore_B.Maximum = 255
        Me.trkbar_Fore_B.Name = "trkbar_Fore_B"
        Me.trkbar_Fore_B.Size = New System.Drawing.Size(254, 45)
        Me.trkbar_Fore_B.TabIndex = 25
        '
        'btn_Fore_ColorDialog
        '
        Me.btn_Fore_ColorDialog.Location = New System.Drawing.Point(70, 197)
        Me.btn_Fore_ColorDialog.Name = "btn_Fore_ColorDialog"
        Me.btn_Fore_ColorDialog.Size = New System.Drawing.Size(188, 32)
        Me.btn_Fore_ColorDialog.TabIndex = 27
        Me.btn_Fore_ColorDialog.Text = "Color Dialog"
        Me.btn_Fore_ColorDialog.UseVisualStyleBackColor = True
        '
        'trkbar_Fore_G
        '
        Me.trkbar_Fore_G.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.trkbar_Fore_G.Location = New System.Drawing.Point(70, 83)
        Me.trkbar_Fore_G.Maximum = 255
        Me.trkbar_Fore_G.Name = "trkbar_Fore_G"
        Me.trkbar_Fore_G.Size = New System.Drawing.Size(254, 45)
        Me.trkbar_Fore_G.TabIndex = 25
        '
        'trkbar_Fore_R
        '
        Me.trkbar_Fore_R.BackColor = System.Drawing.Color.Red
        Me.trkbar_Fore_R.Location = New System.Drawing.Point(70, 29)
        Me.trkbar_Fore_R.Maximum = 255
        Me.trkbar_Fore_R.Name = "trkbar_Fore_R"
        Me.trkbar_Fore_R.Size = New System.Drawing.Size(254, 45)
        Me.trkbar_Fore_R.TabIndex = 24
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Gainsboro
        Me.Label9.Location = New System.Drawing.Point(19, 30)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(38, 18)
        Me.Label9.TabIndex = 22
        Me.Label9.Text = "Red"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Gainsboro
        Me.Label7.Location = New System.Drawing.Point(14, 139)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(41, 18)
        Me.Label7.TabIndex = 24
        Me.Label7.Text = "Blue"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Gainsboro
        Me.Label8.Location = New System.Drawing.Point(10, 84)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(54, 18)
        Me.Label8.TabIndex = 23
        Me.Label8.Text = "Green"
        '
        'txt_Fore_B_Value
        '
        Me.txt_Fore_B_Value.Location = New System.Drawing.Point(6, 160)
        Me.txt_Fore_B_Value.Name = "txt_Fore_B_Value"
        Me.txt_Fore_B_Value.ReadOnly = True
        Me.txt_Fore_B_Value.Size = New System.Drawing.Size(61, 24)
        Me.txt_Fore_B_Value.TabIndex = 21
        Me.txt_Fore_B_Value.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Fore_G_Value
        '
        Me.txt_Fore_G_Value.Location = New System.Drawing.Point(6, 103)
        Me.txt_Fore_G_Value.Name = "txt_Fore_G_Value"
        Me.txt_Fore_G_Value.ReadOnly = True
        Me.txt_Fore_G_Value.Size = New System.Drawing.Size(61, 24)
        Me.txt_Fore_G_Value.TabIndex = 22
        Me.txt_Fore_G_Value.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Fore_R_Value
        '
        Me.txt_Fore_R_Value.Location = New System.Drawing.Point(6, 50)
        Me.txt_Fore_R_Value.Name = "txt_Fore_R_Value"
        Me.txt_Fore_R_Value.ReadOnly = True
        Me.txt_Fore_R_Value.Size = New System.Drawing.Size(61, 24)
        Me.txt_Fore_R_Value.TabIndex = 20
        Me.txt_Fore_R_Value.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Color_Sample
        '
        Me.txt_Color_Sample.BackColor = System.Drawing.Color.White
        Me.txt_Color_Sample.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Color_Sample.ForeColor = System.Drawing.Color.Black
        Me.txt_Color_Sample.Location = New System.Drawing.Point(8, 260)
        Me.txt_Color_Sample.Name = "txt_Color_Sample"
        Me.txt_Color_Sample.Size = New System.Drawing.Size(683, 38)
        Me.txt_Color_Sample.TabIndex = 14
        Me.txt_Color_Sample.TabStop = False
        Me.txt_Color_Sample.Text = "The Quick Brown Fox Jumps Over The Lazy Dog"
        Me.txt_Color_Sample.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'btn_Help
        '
        Me.btn_Help.Location = New System.Drawing.Point(357, 311)
        Me.btn_Help.Name = "btn_Help"
        Me.btn_Help.Size = New System.Drawing.Size(85, 46)
        Me.btn_Help.TabIndex = 15
        Me.btn_Help.Text = "Help"
        Me.btn_Help.UseVisualStyleBackColor = True
        '
        'btn_About
        '
        Me.btn_About.Location = New System.Drawing.Point(456, 313)
        Me.btn_About.Name = "btn_About"
        Me.btn_About.Size = New System.Drawing.Size(85, 43)
        Me.btn_About.TabIndex = 16
        Me.btn_About.Text = "About"
        Me.btn_About.UseVisualStyleBackColor = True
        '
        'TextBox8
        '
        Me.TextBox8.BackColor = System.Drawing.Color.Silver
        Me.TextBox8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox8.Location = New System.Drawing.Point(547, 341)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(150, 13)
        Me.TextBox8.TabIndex = 20
        Me.TextBox8.Text = "www.bluepine.example"
        Me.TextBox8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.HelpToolStripMenuItem.Text = "Help"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(52, 20)
        Me.AboutToolStripMenuItem.Text = "About"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = Global.myColorSelector2.My.Resources.Resources.Prinodor_Logo_150x38
        Me.PictureBox1.Location = New System.Drawing.Point(547, 304)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(147, 34)
        Me.PictureBox1.TabIndex = 22
        Me.PictureBox1.TabStop = False
        '
        'ColorDialog
        '
        Me.ColorDialog.AnyColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(410, 363)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(245, 20)
        Me.Label1.TabIndex = 25
        Me.Label1.Text = "Copyright (c) 2007-2011, Bluepine."
        '
        'pnl_BackColor
        '
        Me.pnl_BackColor.BackColor = System.Drawing.Color.White
        Me.pnl_BackColor.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnl_BackColor.Controls.Add(Me.pnl_ForeColor)
        Me.pnl_BackColor.ForeColor = System.Drawing.Color.Transparent
        Me.pnl_BackColor.Location = New System.Drawing.Point(8, 315)
        Me.pnl_BackColor.Name = "pnl_BackColor"
        Me.pnl_BackColor.Size = New System.Drawing.Size(334, 84)
        Me.pnl_BackColor.TabIndex = 26
        '
        'pnl_ForeColor
        '
        Me.pnl_ForeColor.BackColor = System.Drawing.Color.Black
        Me.pnl_ForeColor.ForeColor = System.Drawing.Color.Transparent
        Me.pnl_ForeColor.Location = New System.Drawing.Point(22, 22)
        Me.pnl_ForeColor.Name = "pnl_ForeColor"
        Me.pnl_ForeColor.Size = New System.Drawing.Size(287, 41)
        Me.pnl_ForeColor.TabIndex = 0
        '
        'lbl_Swap_ForeBack
        '
        Me.lbl_Swap_ForeBack.AutoSize = True
        Me.lbl_Swap_ForeBack.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Swap_ForeBack.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lbl_Swap_ForeBack.Font = New System.Drawing.Font("Wingdings 3", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.lbl_Swap_ForeBack.Location = New System.Drawing.Point(312, 203)
        Me.lbl_Swap_ForeBack.Name = "lbl_Swap_ForeBack"
        Me.lbl_Swap_ForeBack.Size = New System.Drawing.Size(77, 37)
        Me.lbl_Swap_ForeBack.TabIndex = 28
        Me.lbl_Swap_ForeBack.Text = "`a"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(307, 233)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(87, 13)
        Me.Label2.TabIndex = 29
        Me.Label2.Text = "Exchange Colors"
        '
        'frm_Main_Program
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Silver
        Me.ClientSize = New System.Drawing.Size(703, 409)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lbl_Swap_ForeBack)
        Me.Controls.Add(Me.pnl_BackColor)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.TextBox8)
        Me.Controls.Add(Me.lbl_Copyright_Notice)
        Me.Controls.Add(Me.btn_About)
        Me.Controls.Add(Me.btn_Help)
        Me.Controls.Add(Me.txt_Color_Sample)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frm_Main_Program"
        Me.Text = "myColor Selector v2.1"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.trkbar_Back_B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.trkbar_Back_G, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.trkbar_Back_R, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.trkbar_Fore_B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.trkbar_Fore_G, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.trkbar_Fore_R, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnl_BackColor.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lbl_Copyright_Notice As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents txt_Color_Sample As System.Windows.Forms.TextBox
    Friend WithEvents btn_Help As System.Windows.Forms.Button
    Friend WithEvents btn_About As System.Windows.Forms.Button
    Friend WithEvents txt_Back_B_Value As System.Windows.Forms.TextBox
    Friend WithEvents txt_Back_G_Value As System.Windows.Forms.TextBox
    Friend WithEvents txt_Back_R_Value As System.Windows.Forms.TextBox
    Friend WithEvents txt_Fore_B_Value As System.Windows.Forms.TextBox
    Friend WithEvents txt_Fore_G_Value As System.Windows.Forms.TextBox
    Friend WithEvents txt_Fore_R_Value As System.Windows.Forms.TextBox
    Friend WithEvents btn_Back_ColorDialog As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents trkbar_Fore_R As System.Windows.Forms.TrackBar
    Friend WithEvents trkbar_Fore_B As System.Windows.Forms.TrackBar
    Friend WithEvents trkbar_Fore_G As System.Windows.Forms.TrackBar
    Friend WithEvents trkbar_Back_B As System.Windows.Forms.TrackBar
    Friend WithEvents trkbar_Back_G As System.Windows.Forms.TrackBar
    Friend WithEvents trkbar_Back_R As System.Windows.Forms.TrackBar
    Friend WithEvents ColorDialog As System.Windows.Forms.ColorDialog
    Friend WithEvents btn_Fore_ColorDialog As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents pnl_BackColor As System.Windows.Forms.Panel
    Friend WithEvents pnl_ForeColor As System.Windows.Forms.Panel
    Friend WithEvents lbl_Swap_ForeBack As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label

End Class
