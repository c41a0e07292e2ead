Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Dim TreeNode1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Terrain Classification")
        Dim TreeNode2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Design Speeds for Urban Roads")
        Dim TreeNode3 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Design Speeds for Rural Roads")
        Dim TreeNode4 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Stopping Sight Distance")
        Dim TreeNode5 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Overtaking Sight Distance")
        Dim TreeNode6 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Intermediate Sight Distance")
        Dim TreeNode7 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Headlight Sight Distance")
        Dim TreeNode8 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Sight Distance", New System.Windows.Forms.TreeNode() {TreeNode4, TreeNode5, TreeNode6, TreeNode7})
        Dim TreeNode9 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Super Elevation")
        Dim TreeNode10 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Extra Widening")
        Dim TreeNode11 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Transition Curve")
        Dim TreeNode12 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Summit Curve")
        Dim TreeNode13 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Valley Curve")
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage8 = New System.Windows.Forms.TabPage()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.kmph_text = New System.Windows.Forms.TextBox()
        Me.mps_text = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.VELCALC_TEXT = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.RAINFALL_U_COMBO = New System.Windows.Forms.ComboBox()
        Me.RAINFALL_R_COMBO = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TERRAIN_U_COMBO = New System.Windows.Forms.ComboBox()
        Me.TERRAIN_R_COMBO = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TYPE_U_COMBO = New System.Windows.Forms.ComboBox()
        Me.TYPE_R_COMBO = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.UNDIVIDED_CARRIAGEWAY_BUTTON = New System.Windows.Forms.RadioButton()
        Me.DIVIDED_CARRIAGEWAY_BUTTON = New System.Windows.Forms.RadioButton()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.FRICTION_TEXT = New System.Windows.Forms.TextBox()
        Me.REACTION2_TEXT = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.VEL2_TEXT = New System.Windows.Forms.TextBox()
        Me.VEL1_TEXT = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.SSD_ANS_TEXT = New System.Windows.Forms.TextBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.REACTION1_TEXT = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.GRADIENT_TEXT = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.MAX_OSD_ANS = New System.Windows.Forms.TextBox()
        Me.MINOSD_TEXT_ANS = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.OSD_ANS_TEXT = New System.Windows.Forms.TextBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.ACCN_OSD_TEXT = New System.Windows.Forms.TextBox()
        Me.REACTION_OSD_TEXT = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.LANESNO_TEXT = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.RadioButton6 = New System.Windows.Forms.RadioButton()
        Me.RadioButton5 = New System.Windows.Forms.RadioButton()
        Me.VEL3_OSD_TEXT = New System.Windows.Forms.TextBox()
        Me.VEL2_OSD_TEXT = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.VEL1_OSD_TEXT = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.VEL_E_ANS_TEXT = New System.Windows.Forms.TextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.CALCULATE_E_BUTTON = New System.Windows.Forms.Button()
        Me.RADIUS_E_TEXT = New System.Windows.Forms.TextBox()
        Me.VELOCITY_E_TEXT = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.SUPERELE_TR_TEXT = New System.Windows.Forms.TextBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.TextBox13 = New System.Windows.Forms.TextBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.TERRAIN_TR_COMBO = New System.Windows.Forms.ComboBox()
        Me.WHEELBASE_TR_TEXT = New System.Windows.Forms.TextBox()
        Me.LANESNO_TR_TEXT = New System.Windows.Forms.TextBox()
        Me.GRADIENT_TR_TEXT = New System.Windows.Forms.TextBox()
        Me.RADIUS_TR_TEXT = New System.Windows.Forms.TextBox()
        Me.VEL_TR_TEXT = New System.Windows.Forms.TextBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.ISD_SC_TEXT = New System.Windows.Forms.TextBox()
        Me.OSD_SC_TEXT = New System.Windows.Forms.TextBox()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.OSD_BUTTON_SC = New System.Windows.Forms.RadioButton()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.ISD__BUTTON_SC = New System.Windows.Forms.RadioButton()
        Me.SSD_BUTTON_SC = New System.Windows.Forms.RadioButton()
        Me.LENGTH_SC_ANS_TEXT = New System.Windows.Forms.TextBox()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.h_SC_TEXT = New System.Windows.Forms.TextBox()
        Me.HEIGHT_SC_TEXT = New System.Windows.Forms.TextBox()
        Me.SSD_SC_TEXT = New System.Windows.Forms.TextBox()
        Me.DA_SC_TEXT = New System.Windows.Forms.TextBox()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.C_VC_TEXT = New System.Windows.Forms.TextBox()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.HSD_BUTTON_VC = New System.Windows.Forms.RadioButton()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.COMF_COND_BUTTON_VC = New System.Windows.Forms.RadioButton()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.LENGTH_VC_ANS_TEXT = New System.Windows.Forms.TextBox()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.DESIGN_VEL_VC_TEXT = New System.Windows.Forms.TextBox()
        Me.SD_VC_TEXT = New System.Windows.Forms.TextBox()
        Me.DA_VC_TEXT = New System.Windows.Forms.TextBox()
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.TreeView1 = New System.Windows.Forms.TreeView()
        Me.TabPage9 = New System.Windows.Forms.TabPage()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TabControl1.SuspendLayout()
        Me.TabPage8.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.TabPage9.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Appearance = System.Windows.Forms.TabAppearance.Buttons
        Me.TabControl1.Controls.Add(Me.TabPage8)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Controls.Add(Me.TabPage7)
        Me.TabControl1.Controls.Add(Me.TabPage9)
        Me.TabControl1.Cursor = System.Windows.Forms.Cursors.Default
        Me.TabControl1.Font = New System.Drawing.Font("Bookman Old Style", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl1.Location = New System.Drawing.Point(4, 6)
        Me.TabControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(932, 613)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage8
        '
        Me.TabPage8.BackColor = System.Drawing.Color.AliceBlue
        Me.TabPage8.Controls.Add(Me.Panel4)
        Me.TabPage8.Controls.Add(Me.Panel1)
        Me.TabPage8.Location = New System.Drawing.Point(4, 28)
        Me.TabPage8.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TabPage8.Size = New System.Drawing.Size(924, 581)
        Me.TabPage8.TabIndex = 7
        Me.TabPage8.Text = "VELOCITY"
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.Button12)
        Me.Panel4.Controls.Add(Me.Button11)
        Me.Panel4.Controls.Add(Me.kmph_text)
        Me.Panel4.Controls.Add(Me.mps_text)
        Me.Panel4.Controls.Add(Me.Label22)
        Me.Panel4.Controls.Add(Me.Label21)
        Me.Panel4.Controls.Add(Me.Label20)
        Me.Panel4.Location = New System.Drawing.Point(215, 405)
        Me.Panel4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(555, 168)
        Me.Panel4.TabIndex = 3
        '
        'Button12
        '
        Me.Button12.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Button12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button12.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button12.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button12.Location = New System.Drawing.Point(227, 120)
        Me.Button12.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(111, 32)
        Me.Button12.TabIndex = 3
        Me.Button12.Text = "<----"
        Me.Button12.UseVisualStyleBackColor = False
        '
        'Button11
        '
        Me.Button11.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Button11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button11.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button11.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button11.Location = New System.Drawing.Point(227, 70)
        Me.Button11.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(111, 32)
        Me.Button11.TabIndex = 1
        Me.Button11.Text = "--->"
        Me.Button11.UseVisualStyleBackColor = False
        '
        'kmph_text
        '
        Me.kmph_text.Font = New System.Drawing.Font("Adobe Garamond Pro", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.kmph_text.Location = New System.Drawing.Point(368, 90)
        Me.kmph_text.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.kmph_text.Name = "kmph_text"
        Me.kmph_text.Size = New System.Drawing.Size(148, 33)
        Me.kmph_text.TabIndex = 2
        '
        'mps_text
        '
        Me.mps_text.Font = New System.Drawing.Font("Adobe Garamond Pro", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mps_text.Location = New System.Drawing.Point(46, 90)
        Me.mps_text.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.mps_text.Name = "mps_text"
        Me.mps_text.Size = New System.Drawing.Size(148, 33)
        Me.mps_text.TabIndex = 0
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("High Tower Text", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(95, 45)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(52, 28)
        Me.Label22.TabIndex = 2
        Me.Label22.Text = "m/s"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("High Tower Text", 13.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(411, 47)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(72, 26)
        Me.Label21.TabIndex = 1
        Me.Label21.Text = "km/hr"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Bookman Old Style", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(239, 17)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(99, 20)
        Me.Label20.TabIndex = 0
        Me.Label20.Text = "CONVERT"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Label23)
        Me.Panel1.Controls.Add(Me.VELCALC_TEXT)
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Controls.Add(Me.RAINFALL_U_COMBO)
        Me.Panel1.Controls.Add(Me.RAINFALL_R_COMBO)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.TERRAIN_U_COMBO)
        Me.Panel1.Controls.Add(Me.TERRAIN_R_COMBO)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.TYPE_U_COMBO)
        Me.Panel1.Controls.Add(Me.TYPE_R_COMBO)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.RadioButton2)
        Me.Panel1.Controls.Add(Me.RadioButton1)
        Me.Panel1.Location = New System.Drawing.Point(6, 39)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(912, 326)
        Me.Panel1.TabIndex = 0
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Bookman Old Style", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(549, 215)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(103, 40)
        Me.Label23.TabIndex = 13
        Me.Label23.Text = "VELOCITY" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  (kmph)"
        '
        'VELCALC_TEXT
        '
        Me.VELCALC_TEXT.Font = New System.Drawing.Font("Adobe Garamond Pro", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VELCALC_TEXT.Location = New System.Drawing.Point(539, 274)
        Me.VELCALC_TEXT.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.VELCALC_TEXT.Name = "VELCALC_TEXT"
        Me.VELCALC_TEXT.ReadOnly = True
        Me.VELCALC_TEXT.Size = New System.Drawing.Size(103, 33)
        Me.VELCALC_TEXT.TabIndex = 9
        Me.VELCALC_TEXT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button1.Font = New System.Drawing.Font("Bookman Old Style", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(282, 225)
        Me.Button1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(187, 71)
        Me.Button1.TabIndex = 8
        Me.Button1.Text = "FIND VELOCITY" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Km/hr)"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'RAINFALL_U_COMBO
        '
        Me.RAINFALL_U_COMBO.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.RAINFALL_U_COMBO.Font = New System.Drawing.Font("Bookman Old Style", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RAINFALL_U_COMBO.FormattingEnabled = True
        Me.RAINFALL_U_COMBO.Items.AddRange(New Object() {"Heavy", "Low"})
        Me.RAINFALL_U_COMBO.Location = New System.Drawing.Point(724, 115)
        Me.RAINFALL_U_COMBO.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.RAINFALL_U_COMBO.Name = "RAINFALL_U_COMBO"
        Me.RAINFALL_U_COMBO.Size = New System.Drawing.Size(163, 29)
        Me.RAINFALL_U_COMBO.TabIndex = 7
        '
        'RAINFALL_R_COMBO
        '
        Me.RAINFALL_R_COMBO.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.RAINFALL_R_COMBO.Font = New System.Drawing.Font("Bookman Old Style", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RAINFALL_R_COMBO.FormattingEnabled = True
        Me.RAINFALL_R_COMBO.Items.AddRange(New Object() {"Heavy ", "Low"})
        Me.RAINFALL_R_COMBO.Location = New System.Drawing.Point(724, 63)
        Me.RAINFALL_R_COMBO.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.RAINFALL_R_COMBO.Name = "RAINFALL_R_COMBO"
        Me.RAINFALL_R_COMBO.Size = New System.Drawing.Size(163, 29)
        Me.RAINFALL_R_COMBO.TabIndex = 4
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Bookman Old Style", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(751, 10)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(118, 40)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "  RAINFALL " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "CONDITION"
        '
        'TERRAIN_U_COMBO
        '
        Me.TERRAIN_U_COMBO.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TERRAIN_U_COMBO.Font = New System.Drawing.Font("Bookman Old Style", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TERRAIN_U_COMBO.FormattingEnabled = True
        Me.TERRAIN_U_COMBO.Items.AddRange(New Object() {"Plain", "Rolling", "Mountainous", "Steep"})
        Me.TERRAIN_U_COMBO.Location = New System.Drawing.Point(519, 115)
        Me.TERRAIN_U_COMBO.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TERRAIN_U_COMBO.Name = "TERRAIN_U_COMBO"
        Me.TERRAIN_U_COMBO.Size = New System.Drawing.Size(173, 29)
        Me.TERRAIN_U_COMBO.TabIndex = 6
        '
        'TERRAIN_R_COMBO
        '
        Me.TERRAIN_R_COMBO.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TERRAIN_R_COMBO.Font = New System.Drawing.Font("Bookman Old Style", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TERRAIN_R_COMBO.FormattingEnabled = True
        Me.TERRAIN_R_COMBO.Items.AddRange(New Object() {"Plain", "Rolling", "Mountainous", "Steep"})
        Me.TERRAIN_R_COMBO.Location = New System.Drawing.Point(519, 63)
        Me.TERRAIN_R_COMBO.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TERRAIN_R_COMBO.Name = "TERRAIN_R_COMBO"
        Me.TERRAIN_R_COMBO.Size = New System.Drawing.Size(173, 29)
        Me.TERRAIN_R_COMBO.TabIndex = 3
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Bookman Old Style", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(563, 21)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(91, 20)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "TERRAIN"
        '
        'TYPE_U_COMBO
        '
        Me.TYPE_U_COMBO.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TYPE_U_COMBO.Font = New System.Drawing.Font("Bookman Old Style", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TYPE_U_COMBO.FormattingEnabled = True
        Me.TYPE_U_COMBO.Items.AddRange(New Object() {"Arterial", "Sub arterial", "Collector Street", "Local Street"})
        Me.TYPE_U_COMBO.Location = New System.Drawing.Point(209, 115)
        Me.TYPE_U_COMBO.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TYPE_U_COMBO.Name = "TYPE_U_COMBO"
        Me.TYPE_U_COMBO.Size = New System.Drawing.Size(277, 29)
        Me.TYPE_U_COMBO.TabIndex = 5
        '
        'TYPE_R_COMBO
        '
        Me.TYPE_R_COMBO.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TYPE_R_COMBO.Font = New System.Drawing.Font("Bookman Old Style", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TYPE_R_COMBO.FormattingEnabled = True
        Me.TYPE_R_COMBO.Items.AddRange(New Object() {"National and State Highways", "Major District Roads", "Other District Roads", "Village Roads"})
        Me.TYPE_R_COMBO.Location = New System.Drawing.Point(209, 63)
        Me.TYPE_R_COMBO.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TYPE_R_COMBO.Name = "TYPE_R_COMBO"
        Me.TYPE_R_COMBO.Size = New System.Drawing.Size(277, 29)
        Me.TYPE_R_COMBO.TabIndex = 2
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Bookman Old Style", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(320, 21)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(56, 20)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "TYPE"
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Font = New System.Drawing.Font("Bookman Old Style", 10.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton2.Location = New System.Drawing.Point(20, 115)
        Me.RadioButton2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(169, 26)
        Me.RadioButton2.TabIndex = 1
        Me.RadioButton2.Text = "URBAN ROAD"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Checked = True
        Me.RadioButton1.Font = New System.Drawing.Font("Bookman Old Style", 10.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton1.Location = New System.Drawing.Point(20, 63)
        Me.RadioButton1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(170, 26)
        Me.RadioButton1.TabIndex = 0
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "RURAL ROAD"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.AliceBlue
        Me.TabPage1.Controls.Add(Me.Label8)
        Me.TabPage1.Controls.Add(Me.Panel2)
        Me.TabPage1.Controls.Add(Me.Label11)
        Me.TabPage1.Controls.Add(Me.FRICTION_TEXT)
        Me.TabPage1.Controls.Add(Me.REACTION2_TEXT)
        Me.TabPage1.Controls.Add(Me.Label10)
        Me.TabPage1.Controls.Add(Me.VEL2_TEXT)
        Me.TabPage1.Controls.Add(Me.VEL1_TEXT)
        Me.TabPage1.Controls.Add(Me.Label7)
        Me.TabPage1.Controls.Add(Me.Label6)
        Me.TabPage1.Controls.Add(Me.SSD_ANS_TEXT)
        Me.TabPage1.Controls.Add(Me.Button2)
        Me.TabPage1.Controls.Add(Me.REACTION1_TEXT)
        Me.TabPage1.Controls.Add(Me.Label5)
        Me.TabPage1.Controls.Add(Me.GRADIENT_TEXT)
        Me.TabPage1.Controls.Add(Me.Label4)
        Me.TabPage1.Location = New System.Drawing.Point(4, 28)
        Me.TabPage1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TabPage1.Size = New System.Drawing.Size(924, 581)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "SSD"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Adobe Hebrew", 13.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(218, 531)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(356, 28)
        Me.Label8.TabIndex = 30
        Me.Label8.Text = "STOPPING SIGHT DISTANCE (m) :"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.UNDIVIDED_CARRIAGEWAY_BUTTON)
        Me.Panel2.Controls.Add(Me.DIVIDED_CARRIAGEWAY_BUTTON)
        Me.Panel2.Location = New System.Drawing.Point(324, 37)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(423, 122)
        Me.Panel2.TabIndex = 0
        '
        'UNDIVIDED_CARRIAGEWAY_BUTTON
        '
        Me.UNDIVIDED_CARRIAGEWAY_BUTTON.AutoSize = True
        Me.UNDIVIDED_CARRIAGEWAY_BUTTON.Checked = True
        Me.UNDIVIDED_CARRIAGEWAY_BUTTON.Font = New System.Drawing.Font("Bookman Old Style", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UNDIVIDED_CARRIAGEWAY_BUTTON.Location = New System.Drawing.Point(34, 53)
        Me.UNDIVIDED_CARRIAGEWAY_BUTTON.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.UNDIVIDED_CARRIAGEWAY_BUTTON.Name = "UNDIVIDED_CARRIAGEWAY_BUTTON"
        Me.UNDIVIDED_CARRIAGEWAY_BUTTON.Size = New System.Drawing.Size(276, 24)
        Me.UNDIVIDED_CARRIAGEWAY_BUTTON.TabIndex = 1
        Me.UNDIVIDED_CARRIAGEWAY_BUTTON.TabStop = True
        Me.UNDIVIDED_CARRIAGEWAY_BUTTON.Text = "UNDIVIDED CARRIAGEWAY"
        Me.UNDIVIDED_CARRIAGEWAY_BUTTON.UseVisualStyleBackColor = True
        '
        'DIVIDED_CARRIAGEWAY_BUTTON
        '
        Me.DIVIDED_CARRIAGEWAY_BUTTON.AutoSize = True
        Me.DIVIDED_CARRIAGEWAY_BUTTON.Font = New System.Drawing.Font("Bookman Old Style", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DIVIDED_CARRIAGEWAY_BUTTON.Location = New System.Drawing.Point(34, 13)
        Me.DIVIDED_CARRIAGEWAY_BUTTON.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DIVIDED_CARRIAGEWAY_BUTTON.Name = "DIVIDED_CARRIAGEWAY_BUTTON"
        Me.DIVIDED_CARRIAGEWAY_BUTTON.Size = New System.Drawing.Size(250, 24)
        Me.DIVIDED_CARRIAGEWAY_BUTTON.TabIndex = 0
        Me.DIVIDED_CARRIAGEWAY_BUTTON.Text = "DIVIDED CARRIAGEWAY"
        Me.DIVIDED_CARRIAGEWAY_BUTTON.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Adobe Hebrew", 13.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(35, 349)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(207, 28)
        Me.Label11.TabIndex = 27
        Me.Label11.Text = "FRICTION FACTOR"
        '
        'FRICTION_TEXT
        '
        Me.FRICTION_TEXT.Font = New System.Drawing.Font("Adobe Garamond Pro", 13.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FRICTION_TEXT.Location = New System.Drawing.Point(371, 345)
        Me.FRICTION_TEXT.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.FRICTION_TEXT.Name = "FRICTION_TEXT"
        Me.FRICTION_TEXT.Size = New System.Drawing.Size(85, 35)
        Me.FRICTION_TEXT.TabIndex = 5
        Me.FRICTION_TEXT.Text = "0.36"
        '
        'REACTION2_TEXT
        '
        Me.REACTION2_TEXT.Font = New System.Drawing.Font("Adobe Garamond Pro", 13.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.REACTION2_TEXT.Location = New System.Drawing.Point(780, 262)
        Me.REACTION2_TEXT.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.REACTION2_TEXT.Name = "REACTION2_TEXT"
        Me.REACTION2_TEXT.Size = New System.Drawing.Size(79, 35)
        Me.REACTION2_TEXT.TabIndex = 4
        Me.REACTION2_TEXT.Text = "2.5"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Adobe Hebrew", 13.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(502, 264)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(315, 28)
        Me.Label10.TabIndex = 24
        Me.Label10.Text = "REACTION TIME(VEH-2) (sec)"
        '
        'VEL2_TEXT
        '
        Me.VEL2_TEXT.Font = New System.Drawing.Font("Adobe Garamond Pro", 13.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VEL2_TEXT.Location = New System.Drawing.Point(371, 267)
        Me.VEL2_TEXT.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.VEL2_TEXT.Name = "VEL2_TEXT"
        Me.VEL2_TEXT.Size = New System.Drawing.Size(85, 35)
        Me.VEL2_TEXT.TabIndex = 3
        Me.VEL2_TEXT.Text = "22.22"
        '
        'VEL1_TEXT
        '
        Me.VEL1_TEXT.Font = New System.Drawing.Font("Adobe Garamond Pro", 13.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VEL1_TEXT.Location = New System.Drawing.Point(371, 195)
        Me.VEL1_TEXT.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.VEL1_TEXT.Name = "VEL1_TEXT"
        Me.VEL1_TEXT.Size = New System.Drawing.Size(85, 35)
        Me.VEL1_TEXT.TabIndex = 1
        Me.VEL1_TEXT.Text = "22.22"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Adobe Hebrew", 13.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(35, 274)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(370, 28)
        Me.Label7.TabIndex = 19
        Me.Label7.Text = "VELOCITY OF 2nd VEHICLE (m/sec)"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Adobe Hebrew", 13.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(35, 202)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(361, 28)
        Me.Label6.TabIndex = 18
        Me.Label6.Text = "VELOCITY OF 1st VEHICLE (m/sec)"
        '
        'SSD_ANS_TEXT
        '
        Me.SSD_ANS_TEXT.Font = New System.Drawing.Font("Adobe Garamond Pro", 13.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SSD_ANS_TEXT.Location = New System.Drawing.Point(550, 529)
        Me.SSD_ANS_TEXT.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.SSD_ANS_TEXT.Name = "SSD_ANS_TEXT"
        Me.SSD_ANS_TEXT.ReadOnly = True
        Me.SSD_ANS_TEXT.Size = New System.Drawing.Size(148, 35)
        Me.SSD_ANS_TEXT.TabIndex = 8
        Me.SSD_ANS_TEXT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Button2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button2.Font = New System.Drawing.Font("Bookman Old Style", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Location = New System.Drawing.Point(378, 435)
        Me.Button2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(192, 57)
        Me.Button2.TabIndex = 7
        Me.Button2.Text = "CALCULATE SSD"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'REACTION1_TEXT
        '
        Me.REACTION1_TEXT.Font = New System.Drawing.Font("Adobe Garamond Pro", 13.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.REACTION1_TEXT.Location = New System.Drawing.Point(780, 191)
        Me.REACTION1_TEXT.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.REACTION1_TEXT.Name = "REACTION1_TEXT"
        Me.REACTION1_TEXT.Size = New System.Drawing.Size(79, 35)
        Me.REACTION1_TEXT.TabIndex = 2
        Me.REACTION1_TEXT.Text = "2.5"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Adobe Hebrew", 13.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(502, 198)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(315, 28)
        Me.Label5.TabIndex = 14
        Me.Label5.Text = "REACTION TIME(VEH-1) (sec)"
        '
        'GRADIENT_TEXT
        '
        Me.GRADIENT_TEXT.Font = New System.Drawing.Font("Adobe Garamond Pro", 13.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GRADIENT_TEXT.Location = New System.Drawing.Point(780, 334)
        Me.GRADIENT_TEXT.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GRADIENT_TEXT.Name = "GRADIENT_TEXT"
        Me.GRADIENT_TEXT.Size = New System.Drawing.Size(79, 35)
        Me.GRADIENT_TEXT.TabIndex = 6
        Me.GRADIENT_TEXT.Text = "0"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Adobe Hebrew", 13.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(502, 336)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(159, 28)
        Me.Label4.TabIndex = 9
        Me.Label4.Text = "GRADIENT(%)"
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.AliceBlue
        Me.TabPage2.Controls.Add(Me.Label9)
        Me.TabPage2.Controls.Add(Me.MAX_OSD_ANS)
        Me.TabPage2.Controls.Add(Me.MINOSD_TEXT_ANS)
        Me.TabPage2.Controls.Add(Me.Label19)
        Me.TabPage2.Controls.Add(Me.Label18)
        Me.TabPage2.Controls.Add(Me.OSD_ANS_TEXT)
        Me.TabPage2.Controls.Add(Me.Button3)
        Me.TabPage2.Controls.Add(Me.ACCN_OSD_TEXT)
        Me.TabPage2.Controls.Add(Me.REACTION_OSD_TEXT)
        Me.TabPage2.Controls.Add(Me.Label17)
        Me.TabPage2.Controls.Add(Me.Label16)
        Me.TabPage2.Controls.Add(Me.LANESNO_TEXT)
        Me.TabPage2.Controls.Add(Me.Label15)
        Me.TabPage2.Controls.Add(Me.Panel3)
        Me.TabPage2.Controls.Add(Me.VEL3_OSD_TEXT)
        Me.TabPage2.Controls.Add(Me.VEL2_OSD_TEXT)
        Me.TabPage2.Controls.Add(Me.Label14)
        Me.TabPage2.Controls.Add(Me.Label13)
        Me.TabPage2.Controls.Add(Me.VEL1_OSD_TEXT)
        Me.TabPage2.Controls.Add(Me.Label12)
        Me.TabPage2.Location = New System.Drawing.Point(4, 28)
        Me.TabPage2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TabPage2.Size = New System.Drawing.Size(924, 581)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "OSD"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Adobe Hebrew", 13.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(143, 439)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(390, 28)
        Me.Label9.TabIndex = 19
        Me.Label9.Text = "OVERTAKING SIGHT DISTANCE (m) :"
        '
        'MAX_OSD_ANS
        '
        Me.MAX_OSD_ANS.Font = New System.Drawing.Font("Adobe Garamond Pro", 13.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MAX_OSD_ANS.Location = New System.Drawing.Point(640, 538)
        Me.MAX_OSD_ANS.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MAX_OSD_ANS.Name = "MAX_OSD_ANS"
        Me.MAX_OSD_ANS.ReadOnly = True
        Me.MAX_OSD_ANS.Size = New System.Drawing.Size(148, 35)
        Me.MAX_OSD_ANS.TabIndex = 10
        Me.MAX_OSD_ANS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MINOSD_TEXT_ANS
        '
        Me.MINOSD_TEXT_ANS.Font = New System.Drawing.Font("Adobe Garamond Pro", 13.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MINOSD_TEXT_ANS.Location = New System.Drawing.Point(640, 488)
        Me.MINOSD_TEXT_ANS.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MINOSD_TEXT_ANS.Name = "MINOSD_TEXT_ANS"
        Me.MINOSD_TEXT_ANS.ReadOnly = True
        Me.MINOSD_TEXT_ANS.Size = New System.Drawing.Size(148, 35)
        Me.MINOSD_TEXT_ANS.TabIndex = 9
        Me.MINOSD_TEXT_ANS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Adobe Hebrew", 13.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(143, 540)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(455, 28)
        Me.Label19.TabIndex = 16
        Me.Label19.Text = "MAX LENGTH OF OVERTAKING ZONE (m) :"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Adobe Hebrew", 13.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(143, 490)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(449, 28)
        Me.Label18.TabIndex = 15
        Me.Label18.Text = "MIN LENGTH OF OVERTAKING ZONE (m) :"
        '
        'OSD_ANS_TEXT
        '
        Me.OSD_ANS_TEXT.Font = New System.Drawing.Font("Adobe Garamond Pro", 13.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OSD_ANS_TEXT.Location = New System.Drawing.Point(640, 437)
        Me.OSD_ANS_TEXT.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.OSD_ANS_TEXT.Name = "OSD_ANS_TEXT"
        Me.OSD_ANS_TEXT.ReadOnly = True
        Me.OSD_ANS_TEXT.Size = New System.Drawing.Size(148, 35)
        Me.OSD_ANS_TEXT.TabIndex = 8
        Me.OSD_ANS_TEXT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Button3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button3.Font = New System.Drawing.Font("Bookman Old Style", 10.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.Location = New System.Drawing.Point(441, 361)
        Me.Button3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(107, 39)
        Me.Button3.TabIndex = 7
        Me.Button3.Text = "  FIND "
        Me.Button3.UseVisualStyleBackColor = False
        '
        'ACCN_OSD_TEXT
        '
        Me.ACCN_OSD_TEXT.Font = New System.Drawing.Font("Adobe Garamond Pro", 13.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ACCN_OSD_TEXT.Location = New System.Drawing.Point(316, 294)
        Me.ACCN_OSD_TEXT.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ACCN_OSD_TEXT.Name = "ACCN_OSD_TEXT"
        Me.ACCN_OSD_TEXT.Size = New System.Drawing.Size(109, 35)
        Me.ACCN_OSD_TEXT.TabIndex = 4
        Me.ACCN_OSD_TEXT.Text = "1"
        '
        'REACTION_OSD_TEXT
        '
        Me.REACTION_OSD_TEXT.Font = New System.Drawing.Font("Adobe Garamond Pro", 13.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.REACTION_OSD_TEXT.Location = New System.Drawing.Point(316, 225)
        Me.REACTION_OSD_TEXT.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.REACTION_OSD_TEXT.Name = "REACTION_OSD_TEXT"
        Me.REACTION_OSD_TEXT.Size = New System.Drawing.Size(109, 35)
        Me.REACTION_OSD_TEXT.TabIndex = 3
        Me.REACTION_OSD_TEXT.Text = "2.5"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Adobe Hebrew", 13.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(68, 296)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(254, 28)
        Me.Label17.TabIndex = 10
        Me.Label17.Text = "ACCELERATION(m/s^2)"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Adobe Hebrew", 13.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(68, 228)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(209, 28)
        Me.Label16.TabIndex = 9
        Me.Label16.Text = "REACTION TIME(s)"
        '
        'LANESNO_TEXT
        '
        Me.LANESNO_TEXT.Font = New System.Drawing.Font("Adobe Garamond Pro", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LANESNO_TEXT.Location = New System.Drawing.Point(692, 257)
        Me.LANESNO_TEXT.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LANESNO_TEXT.Name = "LANESNO_TEXT"
        Me.LANESNO_TEXT.Size = New System.Drawing.Size(58, 33)
        Me.LANESNO_TEXT.TabIndex = 5
        Me.LANESNO_TEXT.Text = "4"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Adobe Hebrew", 13.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(547, 257)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(158, 28)
        Me.Label15.TabIndex = 7
        Me.Label15.Text = "NO. OF LANES"
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.RadioButton6)
        Me.Panel3.Controls.Add(Me.RadioButton5)
        Me.Panel3.Location = New System.Drawing.Point(504, 96)
        Me.Panel3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(399, 114)
        Me.Panel3.TabIndex = 6
        '
        'RadioButton6
        '
        Me.RadioButton6.AutoSize = True
        Me.RadioButton6.Checked = True
        Me.RadioButton6.Font = New System.Drawing.Font("Bookman Old Style", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton6.Location = New System.Drawing.Point(34, 46)
        Me.RadioButton6.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.RadioButton6.Name = "RadioButton6"
        Me.RadioButton6.Size = New System.Drawing.Size(276, 24)
        Me.RadioButton6.TabIndex = 1
        Me.RadioButton6.TabStop = True
        Me.RadioButton6.Text = "UNDIVIDED CARRIAGEWAY"
        Me.RadioButton6.UseVisualStyleBackColor = True
        '
        'RadioButton5
        '
        Me.RadioButton5.AutoSize = True
        Me.RadioButton5.Font = New System.Drawing.Font("Bookman Old Style", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton5.Location = New System.Drawing.Point(34, 6)
        Me.RadioButton5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Size = New System.Drawing.Size(250, 24)
        Me.RadioButton5.TabIndex = 0
        Me.RadioButton5.Text = "DIVIDED CARRIAGEWAY"
        Me.RadioButton5.UseVisualStyleBackColor = True
        '
        'VEL3_OSD_TEXT
        '
        Me.VEL3_OSD_TEXT.Font = New System.Drawing.Font("Adobe Garamond Pro", 13.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VEL3_OSD_TEXT.Location = New System.Drawing.Point(316, 162)
        Me.VEL3_OSD_TEXT.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.VEL3_OSD_TEXT.Name = "VEL3_OSD_TEXT"
        Me.VEL3_OSD_TEXT.Size = New System.Drawing.Size(109, 35)
        Me.VEL3_OSD_TEXT.TabIndex = 2
        Me.VEL3_OSD_TEXT.Text = "27.78"
        '
        'VEL2_OSD_TEXT
        '
        Me.VEL2_OSD_TEXT.Font = New System.Drawing.Font("Adobe Garamond Pro", 13.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VEL2_OSD_TEXT.Location = New System.Drawing.Point(316, 101)
        Me.VEL2_OSD_TEXT.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.VEL2_OSD_TEXT.Name = "VEL2_OSD_TEXT"
        Me.VEL2_OSD_TEXT.Size = New System.Drawing.Size(109, 35)
        Me.VEL2_OSD_TEXT.TabIndex = 1
        Me.VEL2_OSD_TEXT.Text = "16.67"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Adobe Hebrew", 13.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(66, 167)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(193, 28)
        Me.Label14.TabIndex = 3
        Me.Label14.Text = "VELOCITY  3(m/s)"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Adobe Hebrew", 13.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(66, 104)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(193, 28)
        Me.Label13.TabIndex = 2
        Me.Label13.Text = "VELOCITY  2(m/s)"
        '
        'VEL1_OSD_TEXT
        '
        Me.VEL1_OSD_TEXT.Font = New System.Drawing.Font("Adobe Garamond Pro", 13.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VEL1_OSD_TEXT.Location = New System.Drawing.Point(316, 42)
        Me.VEL1_OSD_TEXT.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.VEL1_OSD_TEXT.Name = "VEL1_OSD_TEXT"
        Me.VEL1_OSD_TEXT.Size = New System.Drawing.Size(109, 35)
        Me.VEL1_OSD_TEXT.TabIndex = 0
        Me.VEL1_OSD_TEXT.Text = "27.78"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Adobe Hebrew", 13.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(68, 41)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(193, 28)
        Me.Label12.TabIndex = 0
        Me.Label12.Text = "VELOCITY  1(m/s)"
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.AliceBlue
        Me.TabPage3.Controls.Add(Me.TextBox7)
        Me.TabPage3.Controls.Add(Me.TextBox6)
        Me.TabPage3.Controls.Add(Me.VEL_E_ANS_TEXT)
        Me.TabPage3.Controls.Add(Me.Label29)
        Me.TabPage3.Controls.Add(Me.Label28)
        Me.TabPage3.Controls.Add(Me.Label27)
        Me.TabPage3.Controls.Add(Me.CALCULATE_E_BUTTON)
        Me.TabPage3.Controls.Add(Me.RADIUS_E_TEXT)
        Me.TabPage3.Controls.Add(Me.VELOCITY_E_TEXT)
        Me.TabPage3.Controls.Add(Me.Label26)
        Me.TabPage3.Controls.Add(Me.Label25)
        Me.TabPage3.Location = New System.Drawing.Point(4, 28)
        Me.TabPage3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(924, 581)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "DESIGN OF SUPERELEVATION"
        '
        'TextBox7
        '
        Me.TextBox7.Font = New System.Drawing.Font("Adobe Hebrew", 13.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox7.Location = New System.Drawing.Point(547, 438)
        Me.TextBox7.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.ReadOnly = True
        Me.TextBox7.Size = New System.Drawing.Size(133, 35)
        Me.TextBox7.TabIndex = 10
        Me.TextBox7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox6
        '
        Me.TextBox6.Font = New System.Drawing.Font("Adobe Hebrew", 13.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox6.Location = New System.Drawing.Point(547, 366)
        Me.TextBox6.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.ReadOnly = True
        Me.TextBox6.Size = New System.Drawing.Size(133, 35)
        Me.TextBox6.TabIndex = 4
        Me.TextBox6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'VEL_E_ANS_TEXT
        '
        Me.VEL_E_ANS_TEXT.Font = New System.Drawing.Font("Adobe Hebrew", 13.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VEL_E_ANS_TEXT.Location = New System.Drawing.Point(547, 508)
        Me.VEL_E_ANS_TEXT.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.VEL_E_ANS_TEXT.Name = "VEL_E_ANS_TEXT"
        Me.VEL_E_ANS_TEXT.ReadOnly = True
        Me.VEL_E_ANS_TEXT.Size = New System.Drawing.Size(133, 35)
        Me.VEL_E_ANS_TEXT.TabIndex = 3
        Me.VEL_E_ANS_TEXT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Adobe Hebrew", 13.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(221, 439)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(217, 28)
        Me.Label29.TabIndex = 7
        Me.Label29.Text = "FRICTION FACTOR :"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Adobe Hebrew", 13.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(221, 367)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(217, 28)
        Me.Label28.TabIndex = 6
        Me.Label28.Text = "SUPER ELEVATION :"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Adobe Hebrew", 13.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(221, 511)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(187, 28)
        Me.Label27.TabIndex = 5
        Me.Label27.Text = "VELOCITY (m/s) :"
        '
        'CALCULATE_E_BUTTON
        '
        Me.CALCULATE_E_BUTTON.BackColor = System.Drawing.Color.LightSteelBlue
        Me.CALCULATE_E_BUTTON.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CALCULATE_E_BUTTON.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CALCULATE_E_BUTTON.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CALCULATE_E_BUTTON.Font = New System.Drawing.Font("Bookman Old Style", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CALCULATE_E_BUTTON.Location = New System.Drawing.Point(368, 256)
        Me.CALCULATE_E_BUTTON.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CALCULATE_E_BUTTON.Name = "CALCULATE_E_BUTTON"
        Me.CALCULATE_E_BUTTON.Size = New System.Drawing.Size(174, 36)
        Me.CALCULATE_E_BUTTON.TabIndex = 2
        Me.CALCULATE_E_BUTTON.Text = "CALCULATE"
        Me.CALCULATE_E_BUTTON.UseVisualStyleBackColor = False
        '
        'RADIUS_E_TEXT
        '
        Me.RADIUS_E_TEXT.Font = New System.Drawing.Font("Adobe Hebrew", 13.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RADIUS_E_TEXT.Location = New System.Drawing.Point(547, 142)
        Me.RADIUS_E_TEXT.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.RADIUS_E_TEXT.Name = "RADIUS_E_TEXT"
        Me.RADIUS_E_TEXT.Size = New System.Drawing.Size(133, 35)
        Me.RADIUS_E_TEXT.TabIndex = 1
        Me.RADIUS_E_TEXT.Text = "200"
        '
        'VELOCITY_E_TEXT
        '
        Me.VELOCITY_E_TEXT.Font = New System.Drawing.Font("Adobe Hebrew", 13.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VELOCITY_E_TEXT.Location = New System.Drawing.Point(547, 70)
        Me.VELOCITY_E_TEXT.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.VELOCITY_E_TEXT.Name = "VELOCITY_E_TEXT"
        Me.VELOCITY_E_TEXT.Size = New System.Drawing.Size(133, 35)
        Me.VELOCITY_E_TEXT.TabIndex = 0
        Me.VELOCITY_E_TEXT.Text = "80"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Adobe Hebrew", 13.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(221, 142)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(135, 28)
        Me.Label26.TabIndex = 1
        Me.Label26.Text = "RADIUS (m)"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Adobe Hebrew", 13.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(221, 72)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(204, 28)
        Me.Label25.TabIndex = 0
        Me.Label25.Text = "VELOCITY (Km/hr)"
        '
        'TabPage4
        '
        Me.TabPage4.BackColor = System.Drawing.Color.AliceBlue
        Me.TabPage4.Controls.Add(Me.SUPERELE_TR_TEXT)
        Me.TabPage4.Controls.Add(Me.Label38)
        Me.TabPage4.Controls.Add(Me.TextBox13)
        Me.TabPage4.Controls.Add(Me.Label37)
        Me.TabPage4.Controls.Add(Me.Button4)
        Me.TabPage4.Controls.Add(Me.TextBox12)
        Me.TabPage4.Controls.Add(Me.Label36)
        Me.TabPage4.Controls.Add(Me.TERRAIN_TR_COMBO)
        Me.TabPage4.Controls.Add(Me.WHEELBASE_TR_TEXT)
        Me.TabPage4.Controls.Add(Me.LANESNO_TR_TEXT)
        Me.TabPage4.Controls.Add(Me.GRADIENT_TR_TEXT)
        Me.TabPage4.Controls.Add(Me.RADIUS_TR_TEXT)
        Me.TabPage4.Controls.Add(Me.VEL_TR_TEXT)
        Me.TabPage4.Controls.Add(Me.Label35)
        Me.TabPage4.Controls.Add(Me.Label34)
        Me.TabPage4.Controls.Add(Me.Label33)
        Me.TabPage4.Controls.Add(Me.Label32)
        Me.TabPage4.Controls.Add(Me.Label31)
        Me.TabPage4.Controls.Add(Me.Label30)
        Me.TabPage4.Location = New System.Drawing.Point(4, 28)
        Me.TabPage4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(924, 581)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "LENGTH OF TRANSITION CURVE"
        '
        'SUPERELE_TR_TEXT
        '
        Me.SUPERELE_TR_TEXT.Font = New System.Drawing.Font("Adobe Hebrew", 13.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SUPERELE_TR_TEXT.Location = New System.Drawing.Point(736, 234)
        Me.SUPERELE_TR_TEXT.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.SUPERELE_TR_TEXT.Name = "SUPERELE_TR_TEXT"
        Me.SUPERELE_TR_TEXT.Size = New System.Drawing.Size(107, 35)
        Me.SUPERELE_TR_TEXT.TabIndex = 5
        Me.SUPERELE_TR_TEXT.Text = "0.07"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Adobe Hebrew", 13.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(461, 237)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(207, 28)
        Me.Label38.TabIndex = 17
        Me.Label38.Text = "SUPER ELEVATION"
        '
        'TextBox13
        '
        Me.TextBox13.Font = New System.Drawing.Font("Adobe Hebrew", 13.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox13.Location = New System.Drawing.Point(616, 518)
        Me.TextBox13.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.ReadOnly = True
        Me.TextBox13.Size = New System.Drawing.Size(148, 35)
        Me.TextBox13.TabIndex = 9
        Me.TextBox13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Adobe Hebrew", 13.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(166, 518)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(257, 28)
        Me.Label37.TabIndex = 15
        Me.Label37.Text = "EXTRA WIDENING (m) :"
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Button4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button4.Font = New System.Drawing.Font("Bookman Old Style", 10.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.Location = New System.Drawing.Point(422, 391)
        Me.Button4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(111, 32)
        Me.Button4.TabIndex = 7
        Me.Button4.Text = "FIND"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'TextBox12
        '
        Me.TextBox12.Font = New System.Drawing.Font("Adobe Hebrew", 13.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox12.Location = New System.Drawing.Point(616, 460)
        Me.TextBox12.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.ReadOnly = True
        Me.TextBox12.Size = New System.Drawing.Size(148, 35)
        Me.TextBox12.TabIndex = 8
        Me.TextBox12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Adobe Hebrew", 13.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(166, 463)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(454, 28)
        Me.Label36.TabIndex = 12
        Me.Label36.Text = "LENGTH OF THE TRANSITION CURVE (m) :"
        '
        'TERRAIN_TR_COMBO
        '
        Me.TERRAIN_TR_COMBO.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TERRAIN_TR_COMBO.Font = New System.Drawing.Font("Bookman Old Style", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TERRAIN_TR_COMBO.FormattingEnabled = True
        Me.TERRAIN_TR_COMBO.Items.AddRange(New Object() {"PLAIN", "ROLLING", "HILLY", "STEEP"})
        Me.TERRAIN_TR_COMBO.Location = New System.Drawing.Point(487, 314)
        Me.TERRAIN_TR_COMBO.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TERRAIN_TR_COMBO.Name = "TERRAIN_TR_COMBO"
        Me.TERRAIN_TR_COMBO.Size = New System.Drawing.Size(181, 31)
        Me.TERRAIN_TR_COMBO.TabIndex = 6
        '
        'WHEELBASE_TR_TEXT
        '
        Me.WHEELBASE_TR_TEXT.Font = New System.Drawing.Font("Adobe Hebrew", 13.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WHEELBASE_TR_TEXT.Location = New System.Drawing.Point(736, 156)
        Me.WHEELBASE_TR_TEXT.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.WHEELBASE_TR_TEXT.Name = "WHEELBASE_TR_TEXT"
        Me.WHEELBASE_TR_TEXT.Size = New System.Drawing.Size(107, 35)
        Me.WHEELBASE_TR_TEXT.TabIndex = 4
        Me.WHEELBASE_TR_TEXT.Text = "6.4"
        '
        'LANESNO_TR_TEXT
        '
        Me.LANESNO_TR_TEXT.Font = New System.Drawing.Font("Adobe Hebrew", 13.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LANESNO_TR_TEXT.Location = New System.Drawing.Point(736, 83)
        Me.LANESNO_TR_TEXT.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LANESNO_TR_TEXT.Name = "LANESNO_TR_TEXT"
        Me.LANESNO_TR_TEXT.Size = New System.Drawing.Size(107, 35)
        Me.LANESNO_TR_TEXT.TabIndex = 3
        Me.LANESNO_TR_TEXT.Text = "2"
        '
        'GRADIENT_TR_TEXT
        '
        Me.GRADIENT_TR_TEXT.Font = New System.Drawing.Font("Adobe Hebrew", 13.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GRADIENT_TR_TEXT.Location = New System.Drawing.Point(292, 226)
        Me.GRADIENT_TR_TEXT.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GRADIENT_TR_TEXT.Name = "GRADIENT_TR_TEXT"
        Me.GRADIENT_TR_TEXT.Size = New System.Drawing.Size(111, 35)
        Me.GRADIENT_TR_TEXT.TabIndex = 2
        Me.GRADIENT_TR_TEXT.Text = "150"
        '
        'RADIUS_TR_TEXT
        '
        Me.RADIUS_TR_TEXT.Font = New System.Drawing.Font("Adobe Hebrew", 13.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RADIUS_TR_TEXT.Location = New System.Drawing.Point(292, 150)
        Me.RADIUS_TR_TEXT.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.RADIUS_TR_TEXT.Name = "RADIUS_TR_TEXT"
        Me.RADIUS_TR_TEXT.Size = New System.Drawing.Size(111, 35)
        Me.RADIUS_TR_TEXT.TabIndex = 1
        Me.RADIUS_TR_TEXT.Text = "200"
        '
        'VEL_TR_TEXT
        '
        Me.VEL_TR_TEXT.Font = New System.Drawing.Font("Adobe Hebrew", 13.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VEL_TR_TEXT.Location = New System.Drawing.Point(292, 78)
        Me.VEL_TR_TEXT.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.VEL_TR_TEXT.Name = "VEL_TR_TEXT"
        Me.VEL_TR_TEXT.Size = New System.Drawing.Size(111, 35)
        Me.VEL_TR_TEXT.TabIndex = 0
        Me.VEL_TR_TEXT.Text = "100"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Adobe Hebrew", 13.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(238, 317)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(243, 28)
        Me.Label35.TabIndex = 5
        Me.Label35.Text = "TERRAIN CONDITION"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Adobe Hebrew", 13.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(461, 158)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(314, 28)
        Me.Label34.TabIndex = 4
        Me.Label34.Text = "LENGTH OF WHEEL BASE (m)"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Adobe Hebrew", 13.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(461, 86)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(158, 28)
        Me.Label33.TabIndex = 3
        Me.Label33.Text = "NO. OF LANES"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Adobe Hebrew", 13.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(87, 229)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(183, 28)
        Me.Label32.TabIndex = 2
        Me.Label32.Text = "GRADIENT (1/N)"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Adobe Hebrew", 13.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(87, 154)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(135, 28)
        Me.Label31.TabIndex = 1
        Me.Label31.Text = "RADIUS (m)"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Adobe Hebrew", 13.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(87, 80)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(204, 28)
        Me.Label30.TabIndex = 0
        Me.Label30.Text = "VELOCITY (Km/hr)"
        '
        'TabPage5
        '
        Me.TabPage5.BackColor = System.Drawing.Color.AliceBlue
        Me.TabPage5.Controls.Add(Me.Label47)
        Me.TabPage5.Controls.Add(Me.ISD_SC_TEXT)
        Me.TabPage5.Controls.Add(Me.OSD_SC_TEXT)
        Me.TabPage5.Controls.Add(Me.Label45)
        Me.TabPage5.Controls.Add(Me.Button5)
        Me.TabPage5.Controls.Add(Me.Panel5)
        Me.TabPage5.Controls.Add(Me.LENGTH_SC_ANS_TEXT)
        Me.TabPage5.Controls.Add(Me.Label43)
        Me.TabPage5.Controls.Add(Me.Label42)
        Me.TabPage5.Controls.Add(Me.Label41)
        Me.TabPage5.Controls.Add(Me.Label40)
        Me.TabPage5.Controls.Add(Me.Label39)
        Me.TabPage5.Controls.Add(Me.h_SC_TEXT)
        Me.TabPage5.Controls.Add(Me.HEIGHT_SC_TEXT)
        Me.TabPage5.Controls.Add(Me.SSD_SC_TEXT)
        Me.TabPage5.Controls.Add(Me.DA_SC_TEXT)
        Me.TabPage5.Location = New System.Drawing.Point(4, 28)
        Me.TabPage5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(924, 581)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "LENGTH OF SUMMIT CURVE"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("Adobe Hebrew", 13.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.Location = New System.Drawing.Point(491, 256)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(88, 28)
        Me.Label47.TabIndex = 15
        Me.Label47.Text = "ISD (m)"
        '
        'ISD_SC_TEXT
        '
        Me.ISD_SC_TEXT.Font = New System.Drawing.Font("Adobe Hebrew", 13.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ISD_SC_TEXT.Location = New System.Drawing.Point(736, 253)
        Me.ISD_SC_TEXT.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ISD_SC_TEXT.Name = "ISD_SC_TEXT"
        Me.ISD_SC_TEXT.Size = New System.Drawing.Size(108, 35)
        Me.ISD_SC_TEXT.TabIndex = 4
        Me.ISD_SC_TEXT.Text = "500"
        '
        'OSD_SC_TEXT
        '
        Me.OSD_SC_TEXT.Font = New System.Drawing.Font("Adobe Hebrew", 13.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OSD_SC_TEXT.Location = New System.Drawing.Point(736, 182)
        Me.OSD_SC_TEXT.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.OSD_SC_TEXT.Name = "OSD_SC_TEXT"
        Me.OSD_SC_TEXT.Size = New System.Drawing.Size(108, 35)
        Me.OSD_SC_TEXT.TabIndex = 3
        Me.OSD_SC_TEXT.Text = "500"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Adobe Hebrew", 13.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.Location = New System.Drawing.Point(491, 184)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(97, 28)
        Me.Label45.TabIndex = 12
        Me.Label45.Text = "OSD (m)"
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Button5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button5.Font = New System.Drawing.Font("Bookman Old Style", 10.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.Location = New System.Drawing.Point(385, 437)
        Me.Button5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(174, 48)
        Me.Button5.TabIndex = 7
        Me.Button5.Text = "CALCULATE"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.OSD_BUTTON_SC)
        Me.Panel5.Controls.Add(Me.Label44)
        Me.Panel5.Controls.Add(Me.ISD__BUTTON_SC)
        Me.Panel5.Controls.Add(Me.SSD_BUTTON_SC)
        Me.Panel5.Location = New System.Drawing.Point(280, 18)
        Me.Panel5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(573, 144)
        Me.Panel5.TabIndex = 0
        '
        'OSD_BUTTON_SC
        '
        Me.OSD_BUTTON_SC.AutoSize = True
        Me.OSD_BUTTON_SC.Font = New System.Drawing.Font("Bookman Old Style", 10.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OSD_BUTTON_SC.Location = New System.Drawing.Point(41, 114)
        Me.OSD_BUTTON_SC.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.OSD_BUTTON_SC.Name = "OSD_BUTTON_SC"
        Me.OSD_BUTTON_SC.Size = New System.Drawing.Size(74, 26)
        Me.OSD_BUTTON_SC.TabIndex = 2
        Me.OSD_BUTTON_SC.Text = "OSD"
        Me.OSD_BUTTON_SC.UseVisualStyleBackColor = True
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Adobe Hebrew", 13.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.Location = New System.Drawing.Point(36, 14)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(375, 28)
        Me.Label44.TabIndex = 1
        Me.Label44.Text = "LENGTH OF SUMMIT CURVE FOR - "
        '
        'ISD__BUTTON_SC
        '
        Me.ISD__BUTTON_SC.AutoSize = True
        Me.ISD__BUTTON_SC.Font = New System.Drawing.Font("Bookman Old Style", 10.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ISD__BUTTON_SC.Location = New System.Drawing.Point(41, 80)
        Me.ISD__BUTTON_SC.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ISD__BUTTON_SC.Name = "ISD__BUTTON_SC"
        Me.ISD__BUTTON_SC.Size = New System.Drawing.Size(67, 26)
        Me.ISD__BUTTON_SC.TabIndex = 1
        Me.ISD__BUTTON_SC.Text = "ISD"
        Me.ISD__BUTTON_SC.UseVisualStyleBackColor = True
        '
        'SSD_BUTTON_SC
        '
        Me.SSD_BUTTON_SC.AutoSize = True
        Me.SSD_BUTTON_SC.Checked = True
        Me.SSD_BUTTON_SC.Font = New System.Drawing.Font("Bookman Old Style", 10.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SSD_BUTTON_SC.Location = New System.Drawing.Point(41, 46)
        Me.SSD_BUTTON_SC.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.SSD_BUTTON_SC.Name = "SSD_BUTTON_SC"
        Me.SSD_BUTTON_SC.Size = New System.Drawing.Size(72, 26)
        Me.SSD_BUTTON_SC.TabIndex = 0
        Me.SSD_BUTTON_SC.TabStop = True
        Me.SSD_BUTTON_SC.Text = "SSD"
        Me.SSD_BUTTON_SC.UseVisualStyleBackColor = True
        '
        'LENGTH_SC_ANS_TEXT
        '
        Me.LENGTH_SC_ANS_TEXT.Font = New System.Drawing.Font("Adobe Hebrew", 13.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LENGTH_SC_ANS_TEXT.Location = New System.Drawing.Point(570, 521)
        Me.LENGTH_SC_ANS_TEXT.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LENGTH_SC_ANS_TEXT.Name = "LENGTH_SC_ANS_TEXT"
        Me.LENGTH_SC_ANS_TEXT.ReadOnly = True
        Me.LENGTH_SC_ANS_TEXT.Size = New System.Drawing.Size(148, 35)
        Me.LENGTH_SC_ANS_TEXT.TabIndex = 8
        Me.LENGTH_SC_ANS_TEXT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Adobe Hebrew", 13.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.Location = New System.Drawing.Point(215, 524)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(359, 28)
        Me.Label43.TabIndex = 8
        Me.Label43.Text = "LENGTH OF SUMMIT CURVE (m) :"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Adobe Hebrew", 13.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.Location = New System.Drawing.Point(491, 311)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(227, 84)
        Me.Label42.TabIndex = 7
        Me.Label42.Text = "HEIGHT OF SUBJECT" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ABOVE PAVEMENT " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "SURFAC" &
    "E (m)"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Adobe Hebrew", 13.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.Location = New System.Drawing.Point(53, 311)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(247, 84)
        Me.Label41.TabIndex = 6
        Me.Label41.Text = "HEIGHT OF EYE LEVEL" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "OF DRIVER ABOVE " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ROAD SURFACE (m)"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Adobe Hebrew", 13.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(53, 256)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(91, 28)
        Me.Label40.TabIndex = 5
        Me.Label40.Text = "SSD (m)"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Adobe Hebrew", 13.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(53, 184)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(215, 28)
        Me.Label39.TabIndex = 4
        Me.Label39.Text = "DEVIATION ANGLE"
        '
        'h_SC_TEXT
        '
        Me.h_SC_TEXT.Font = New System.Drawing.Font("Adobe Hebrew", 13.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.h_SC_TEXT.Location = New System.Drawing.Point(736, 338)
        Me.h_SC_TEXT.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.h_SC_TEXT.Name = "h_SC_TEXT"
        Me.h_SC_TEXT.Size = New System.Drawing.Size(108, 35)
        Me.h_SC_TEXT.TabIndex = 6
        Me.h_SC_TEXT.Text = "0.15"
        '
        'HEIGHT_SC_TEXT
        '
        Me.HEIGHT_SC_TEXT.Font = New System.Drawing.Font("Adobe Hebrew", 13.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HEIGHT_SC_TEXT.Location = New System.Drawing.Point(306, 338)
        Me.HEIGHT_SC_TEXT.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.HEIGHT_SC_TEXT.Name = "HEIGHT_SC_TEXT"
        Me.HEIGHT_SC_TEXT.Size = New System.Drawing.Size(90, 35)
        Me.HEIGHT_SC_TEXT.TabIndex = 5
        Me.HEIGHT_SC_TEXT.Text = "1.2"
        '
        'SSD_SC_TEXT
        '
        Me.SSD_SC_TEXT.Font = New System.Drawing.Font("Adobe Hebrew", 13.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SSD_SC_TEXT.Location = New System.Drawing.Point(306, 254)
        Me.SSD_SC_TEXT.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.SSD_SC_TEXT.Name = "SSD_SC_TEXT"
        Me.SSD_SC_TEXT.Size = New System.Drawing.Size(90, 35)
        Me.SSD_SC_TEXT.TabIndex = 2
        Me.SSD_SC_TEXT.Text = "250"
        '
        'DA_SC_TEXT
        '
        Me.DA_SC_TEXT.Font = New System.Drawing.Font("Adobe Hebrew", 13.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DA_SC_TEXT.Location = New System.Drawing.Point(306, 181)
        Me.DA_SC_TEXT.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DA_SC_TEXT.Name = "DA_SC_TEXT"
        Me.DA_SC_TEXT.Size = New System.Drawing.Size(90, 35)
        Me.DA_SC_TEXT.TabIndex = 1
        Me.DA_SC_TEXT.Text = "0.03"
        '
        'TabPage6
        '
        Me.TabPage6.BackColor = System.Drawing.Color.AliceBlue
        Me.TabPage6.Controls.Add(Me.Label52)
        Me.TabPage6.Controls.Add(Me.C_VC_TEXT)
        Me.TabPage6.Controls.Add(Me.Panel6)
        Me.TabPage6.Controls.Add(Me.Button6)
        Me.TabPage6.Controls.Add(Me.LENGTH_VC_ANS_TEXT)
        Me.TabPage6.Controls.Add(Me.Label46)
        Me.TabPage6.Controls.Add(Me.Label48)
        Me.TabPage6.Controls.Add(Me.Label49)
        Me.TabPage6.Controls.Add(Me.Label50)
        Me.TabPage6.Controls.Add(Me.DESIGN_VEL_VC_TEXT)
        Me.TabPage6.Controls.Add(Me.SD_VC_TEXT)
        Me.TabPage6.Controls.Add(Me.DA_VC_TEXT)
        Me.TabPage6.Font = New System.Drawing.Font("Adobe Hebrew", 13.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage6.Location = New System.Drawing.Point(4, 28)
        Me.TabPage6.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(924, 581)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "LENGTH OF VALLEY CURVE"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("Adobe Hebrew", 13.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.Location = New System.Drawing.Point(194, 376)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(340, 56)
        Me.Label52.TabIndex = 26
        Me.Label52.Text = "ALLOWABLE RATE OF CHANGE " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "OF ACCELERATION (m/sec^3)"
        '
        'C_VC_TEXT
        '
        Me.C_VC_TEXT.Font = New System.Drawing.Font("Adobe Hebrew", 13.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C_VC_TEXT.Location = New System.Drawing.Point(627, 376)
        Me.C_VC_TEXT.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.C_VC_TEXT.Name = "C_VC_TEXT"
        Me.C_VC_TEXT.Size = New System.Drawing.Size(108, 35)
        Me.C_VC_TEXT.TabIndex = 4
        Me.C_VC_TEXT.Text = "0.6"
        '
        'Panel6
        '
        Me.Panel6.Controls.Add(Me.HSD_BUTTON_VC)
        Me.Panel6.Controls.Add(Me.Label51)
        Me.Panel6.Controls.Add(Me.COMF_COND_BUTTON_VC)
        Me.Panel6.Location = New System.Drawing.Point(286, 4)
        Me.Panel6.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(573, 138)
        Me.Panel6.TabIndex = 0
        '
        'HSD_BUTTON_VC
        '
        Me.HSD_BUTTON_VC.AutoSize = True
        Me.HSD_BUTTON_VC.Checked = True
        Me.HSD_BUTTON_VC.Font = New System.Drawing.Font("Bookman Old Style", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HSD_BUTTON_VC.Location = New System.Drawing.Point(42, 102)
        Me.HSD_BUTTON_VC.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.HSD_BUTTON_VC.Name = "HSD_BUTTON_VC"
        Me.HSD_BUTTON_VC.Size = New System.Drawing.Size(300, 24)
        Me.HSD_BUTTON_VC.TabIndex = 2
        Me.HSD_BUTTON_VC.TabStop = True
        Me.HSD_BUTTON_VC.Text = "HEADLIGHT SIGHT DISTANCE"
        Me.HSD_BUTTON_VC.UseVisualStyleBackColor = True
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(36, 12)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(365, 28)
        Me.Label51.TabIndex = 0
        Me.Label51.Text = "LENGTH OF VALLEY CURVE FOR - "
        '
        'COMF_COND_BUTTON_VC
        '
        Me.COMF_COND_BUTTON_VC.AutoSize = True
        Me.COMF_COND_BUTTON_VC.Font = New System.Drawing.Font("Bookman Old Style", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.COMF_COND_BUTTON_VC.Location = New System.Drawing.Point(42, 60)
        Me.COMF_COND_BUTTON_VC.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.COMF_COND_BUTTON_VC.Name = "COMF_COND_BUTTON_VC"
        Me.COMF_COND_BUTTON_VC.Size = New System.Drawing.Size(237, 24)
        Me.COMF_COND_BUTTON_VC.TabIndex = 1
        Me.COMF_COND_BUTTON_VC.Text = "COMFORT CONDITION"
        Me.COMF_COND_BUTTON_VC.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Button6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button6.Font = New System.Drawing.Font("Bookman Old Style", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.Location = New System.Drawing.Point(413, 465)
        Me.Button6.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(174, 45)
        Me.Button6.TabIndex = 5
        Me.Button6.Text = "CALCULATE"
        Me.Button6.UseVisualStyleBackColor = False
        '
        'LENGTH_VC_ANS_TEXT
        '
        Me.LENGTH_VC_ANS_TEXT.Font = New System.Drawing.Font("Adobe Hebrew", 13.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LENGTH_VC_ANS_TEXT.Location = New System.Drawing.Point(556, 542)
        Me.LENGTH_VC_ANS_TEXT.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LENGTH_VC_ANS_TEXT.Name = "LENGTH_VC_ANS_TEXT"
        Me.LENGTH_VC_ANS_TEXT.ReadOnly = True
        Me.LENGTH_VC_ANS_TEXT.Size = New System.Drawing.Size(115, 35)
        Me.LENGTH_VC_ANS_TEXT.TabIndex = 6
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Adobe Hebrew", 13.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.Location = New System.Drawing.Point(251, 545)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(349, 28)
        Me.Label46.TabIndex = 20
        Me.Label46.Text = "LENGTH OF VALLEY CURVE (m) :"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("Adobe Hebrew", 13.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.Location = New System.Drawing.Point(194, 316)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(284, 28)
        Me.Label48.TabIndex = 18
        Me.Label48.Text = "DESIGN VELOCITY (m/sec)"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font("Adobe Hebrew", 13.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.Location = New System.Drawing.Point(194, 253)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(367, 28)
        Me.Label49.TabIndex = 17
        Me.Label49.Text = "HEADLIGHT SIGHT DISTANCE (m)"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("Adobe Hebrew", 13.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.Location = New System.Drawing.Point(194, 192)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(215, 28)
        Me.Label50.TabIndex = 16
        Me.Label50.Text = "DEVIATION ANGLE"
        '
        'DESIGN_VEL_VC_TEXT
        '
        Me.DESIGN_VEL_VC_TEXT.Font = New System.Drawing.Font("Adobe Hebrew", 13.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DESIGN_VEL_VC_TEXT.Location = New System.Drawing.Point(627, 313)
        Me.DESIGN_VEL_VC_TEXT.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DESIGN_VEL_VC_TEXT.Name = "DESIGN_VEL_VC_TEXT"
        Me.DESIGN_VEL_VC_TEXT.Size = New System.Drawing.Size(108, 35)
        Me.DESIGN_VEL_VC_TEXT.TabIndex = 3
        Me.DESIGN_VEL_VC_TEXT.Text = "27.78"
        '
        'SD_VC_TEXT
        '
        Me.SD_VC_TEXT.Font = New System.Drawing.Font("Adobe Hebrew", 13.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SD_VC_TEXT.Location = New System.Drawing.Point(627, 250)
        Me.SD_VC_TEXT.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.SD_VC_TEXT.Name = "SD_VC_TEXT"
        Me.SD_VC_TEXT.Size = New System.Drawing.Size(108, 35)
        Me.SD_VC_TEXT.TabIndex = 2
        Me.SD_VC_TEXT.Text = "250"
        '
        'DA_VC_TEXT
        '
        Me.DA_VC_TEXT.Font = New System.Drawing.Font("Adobe Hebrew", 13.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DA_VC_TEXT.Location = New System.Drawing.Point(627, 189)
        Me.DA_VC_TEXT.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DA_VC_TEXT.Name = "DA_VC_TEXT"
        Me.DA_VC_TEXT.Size = New System.Drawing.Size(108, 35)
        Me.DA_VC_TEXT.TabIndex = 1
        Me.DA_VC_TEXT.Text = "0.03"
        '
        'TabPage7
        '
        Me.TabPage7.BackColor = System.Drawing.Color.AliceBlue
        Me.TabPage7.Controls.Add(Me.Panel7)
        Me.TabPage7.Location = New System.Drawing.Point(4, 28)
        Me.TabPage7.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TabPage7.Size = New System.Drawing.Size(924, 581)
        Me.TabPage7.TabIndex = 6
        Me.TabPage7.Text = "HELP"
        '
        'Panel7
        '
        Me.Panel7.Controls.Add(Me.RichTextBox1)
        Me.Panel7.Controls.Add(Me.TreeView1)
        Me.Panel7.Location = New System.Drawing.Point(0, 0)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(919, 580)
        Me.Panel7.TabIndex = 6
        '
        'RichTextBox1
        '
        Me.RichTextBox1.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.RichTextBox1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.RichTextBox1.Font = New System.Drawing.Font("Book Antiqua", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox1.Location = New System.Drawing.Point(270, 7)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.ReadOnly = True
        Me.RichTextBox1.Size = New System.Drawing.Size(654, 574)
        Me.RichTextBox1.TabIndex = 7
        Me.RichTextBox1.Text = resources.GetString("RichTextBox1.Text")
        '
        'TreeView1
        '
        Me.TreeView1.BackColor = System.Drawing.Color.SteelBlue
        Me.TreeView1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TreeView1.Font = New System.Drawing.Font("Adobe Caslon Pro", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TreeView1.ForeColor = System.Drawing.SystemColors.InactiveBorder
        Me.TreeView1.Location = New System.Drawing.Point(6, 7)
        Me.TreeView1.Name = "TreeView1"
        TreeNode1.Name = "Terrain Classification"
        TreeNode1.Text = "Terrain Classification"
        TreeNode2.Name = "Speed for UR"
        TreeNode2.Text = "Design Speeds for Urban Roads"
        TreeNode3.Name = "Speed for VR"
        TreeNode3.Text = "Design Speeds for Rural Roads"
        TreeNode4.Name = "SSD"
        TreeNode4.Text = "Stopping Sight Distance"
        TreeNode5.Name = "OSD"
        TreeNode5.Text = "Overtaking Sight Distance"
        TreeNode6.Name = "ISD"
        TreeNode6.Text = "Intermediate Sight Distance"
        TreeNode7.Name = "HSD"
        TreeNode7.Text = "Headlight Sight Distance"
        TreeNode8.Name = "Sight dist"
        TreeNode8.Text = "Sight Distance"
        TreeNode9.Name = "Superelevation"
        TreeNode9.Text = "Super Elevation"
        TreeNode10.Name = "Extra Widening"
        TreeNode10.Text = "Extra Widening"
        TreeNode11.Name = "transition"
        TreeNode11.Text = "Transition Curve"
        TreeNode12.Name = "summit"
        TreeNode12.Text = "Summit Curve"
        TreeNode13.Name = "valley"
        TreeNode13.Text = "Valley Curve"
        Me.TreeView1.Nodes.AddRange(New System.Windows.Forms.TreeNode() {TreeNode1, TreeNode2, TreeNode3, TreeNode8, TreeNode9, TreeNode10, TreeNode11, TreeNode12, TreeNode13})
        Me.TreeView1.Size = New System.Drawing.Size(267, 574)
        Me.TreeView1.TabIndex = 6
        '
        'TabPage9
        '
        Me.TabPage9.BackColor = System.Drawing.Color.DimGray
        Me.TabPage9.Controls.Add(Me.TextBox1)
        Me.TabPage9.Location = New System.Drawing.Point(4, 28)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage9.Size = New System.Drawing.Size(924, 581)
        Me.TabPage9.TabIndex = 8
        Me.TabPage9.Text = "ABOUT"
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font("Book Antiqua", 10.8!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(25, 24)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(875, 533)
        Me.TextBox1.TabIndex = 0
        Me.TextBox1.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "GEOMETRIC DESIGN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Version 1.1 (2017) " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "*All calculations a" &
    "re based on IRC: 086-1983 and IRC: 073-1980" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "By Jordan Ellis, Example Institute " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.ClientSize = New System.Drawing.Size(940, 621)
        Me.Controls.Add(Me.TabControl1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "GEOMETRIC DESIGN (1.1)"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage8.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.TabPage7.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.TabPage9.ResumeLayout(False)
        Me.TabPage9.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
