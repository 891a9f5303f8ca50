Partial Class MITETrainer
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MITETrainer))
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.ButtonClear = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TextBoxInfo = New System.Windows.Forms.TextBox()
        Me.TextBoxS1 = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.ComboBoxS1 = New System.Windows.Forms.ComboBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.TextBoxDamage = New System.Windows.Forms.TextBox()
        Me.TextBoxSubType = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.TabPage0 = New System.Windows.Forms.TabPage()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TextBoxZJexp = New System.Windows.Forms.TextBox()
        Me.TextBoxZJlvl = New System.Windows.Forms.TextBox()
        Me.ComboBoxZJ = New System.Windows.Forms.ComboBox()
        Me.ButtonTest = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ButtonZJBuff = New System.Windows.Forms.Button()
        Me.GroupBox15 = New System.Windows.Forms.GroupBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.ButtonZJALLINPUT = New System.Windows.Forms.Button()
        Me.NumericUpDownZJALL = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox14 = New System.Windows.Forms.GroupBox()
        Me.CheckBoxZJZhanShou = New System.Windows.Forms.CheckBox()
        Me.NumericUpDownZJZhanShou = New System.Windows.Forms.NumericUpDown()
        Me.CheckBoxZJzhiwang = New System.Windows.Forms.CheckBox()
        Me.CheckBoxZJfengli = New System.Windows.Forms.CheckBox()
        Me.NumericUpDownZJzhiwang = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDownZJfengli = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox13 = New System.Windows.Forms.GroupBox()
        Me.CheckBoxZJChaoZiRan = New System.Windows.Forms.CheckBox()
        Me.NumericUpDownZJChaoZiRan = New System.Windows.Forms.NumericUpDown()
        Me.CheckBoxZJxishui = New System.Windows.Forms.CheckBox()
        Me.CheckBoxZJjisu = New System.Windows.Forms.CheckBox()
        Me.NumericUpDownZJxishui = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDownZJjisu = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.CheckBoxZJshensheng = New System.Windows.Forms.CheckBox()
        Me.CheckBoxZJwending = New System.Windows.Forms.CheckBox()
        Me.CheckBoxZJbaohu = New System.Windows.Forms.CheckBox()
        Me.CheckBoxZJhuobao = New System.Windows.Forms.CheckBox()
        Me.CheckBoxZJbaobao = New System.Windows.Forms.CheckBox()
        Me.CheckBoxZJtanbao = New System.Windows.Forms.CheckBox()
        Me.NumericUpDownZJshensheng = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDownZJwending = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDownZJbaohu = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDownZJhuobao = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDownZJbaobao = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDownZJtanbao = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.CheckBoxZJnaijiu = New System.Windows.Forms.CheckBox()
        Me.NumericUpDownZJnaijiu = New System.Windows.Forms.NumericUpDown()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.GroupBoxBagC = New System.Windows.Forms.GroupBox()
        Me.LabelBagCount = New System.Windows.Forms.Label()
        Me.HScrollBar1 = New System.Windows.Forms.HScrollBar()
        Me.ButtonRandomALL = New System.Windows.Forms.Button()
        Me.CheckBoxRandom = New System.Windows.Forms.CheckBox()
        Me.ButtonRandomID = New System.Windows.Forms.Button()
        Me.ButtonBagALLplus = New System.Windows.Forms.Button()
        Me.ButtonCopy1stSlot = New System.Windows.Forms.Button()
        Me.ButtonBagRandom = New System.Windows.Forms.Button()
        Me.ButtonBagALLminus = New System.Windows.Forms.Button()
        Me.ButtonBagCode = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.ButtonCodeIN = New System.Windows.Forms.Button()
        Me.ButtonCodeOUT = New System.Windows.Forms.Button()
        Me.TextBoxCode = New System.Windows.Forms.TextBox()
        Me.GroupBoxBagB = New System.Windows.Forms.GroupBox()
        Me.ComboBoxBody = New System.Windows.Forms.ComboBox()
        Me.NumericUpDown64 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown65 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown66 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown67 = New System.Windows.Forms.NumericUpDown()
        Me.ButtonReadID = New System.Windows.Forms.Button()
        Me.GroupBoxBagA = New System.Windows.Forms.GroupBox()
        Me.NumericUpDown23 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown22 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown21 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown20 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown1F = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown1E = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown1D = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown1C = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown00 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown19 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown1A = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown18 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown17 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown16 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown15 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown14 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown13 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown1B = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown0A = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown0B = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown0C = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown0D = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown0E = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown0F = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown10 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown11 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown12 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown09 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown08 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown07 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown06 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown05 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown04 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown03 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown02 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown01 = New System.Windows.Forms.NumericUpDown()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.ButtonAKout = New System.Windows.Forms.Button()
        Me.TextBoxAK1 = New System.Windows.Forms.TextBox()
        Me.ButtonAKread = New System.Windows.Forms.Button()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.CheckBoxZJDuanZao = New System.Windows.Forms.CheckBox()
        Me.NumericUpDownZJDuanZao = New System.Windows.Forms.NumericUpDown()
        Me.TabPage6.SuspendLayout()
        Me.TabPage0.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        CType(Me.NumericUpDownZJALL, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox14.SuspendLayout()
        CType(Me.NumericUpDownZJZhanShou, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownZJzhiwang, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownZJfengli, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox13.SuspendLayout()
        CType(Me.NumericUpDownZJChaoZiRan, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownZJxishui, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownZJjisu, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox9.SuspendLayout()
        CType(Me.NumericUpDownZJshensheng, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownZJwending, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownZJbaohu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownZJhuobao, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownZJbaobao, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownZJtanbao, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox8.SuspendLayout()
        CType(Me.NumericUpDownZJnaijiu, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBoxBagC.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBoxBagB.SuspendLayout()
        CType(Me.NumericUpDown64, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown65, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown66, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown67, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxBagA.SuspendLayout()
        CType(Me.NumericUpDown23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown1F, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown1E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown1D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown1C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown00, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown1A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown1B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown0A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown0B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown0C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown0D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown0E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown0F, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown09, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown01, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.NumericUpDownZJDuanZao, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(154, 367)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(122, 57)
        Me.Button3.TabIndex = 6
        Me.Button3.Text = "加密"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(12, 367)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(122, 57)
        Me.Button4.TabIndex = 7
        Me.Button4.Text = "解密"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'ButtonClear
        '
        Me.ButtonClear.Location = New System.Drawing.Point(552, 255)
        Me.ButtonClear.Name = "ButtonClear"
        Me.ButtonClear.Size = New System.Drawing.Size(84, 45)
        Me.ButtonClear.TabIndex = 44
        Me.ButtonClear.Text = "清空勾选"
        Me.ButtonClear.UseVisualStyleBackColor = True
        Me.ButtonClear.Visible = False
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(304, 367)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(122, 57)
        Me.Button5.TabIndex = 15
        Me.Button5.Text = "测试"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(523, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(137, 12)
        Me.Label1.TabIndex = 11
        Me.Label1.Text = "输入玩家名字或拖入存档"
        '
        'TextBox1
        '
        Me.TextBox1.AllowDrop = True
        Me.TextBox1.Location = New System.Drawing.Point(525, 24)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(97, 21)
        Me.TextBox1.TabIndex = 10
        Me.TextBox1.Text = "level"
        '
        'TextBoxInfo
        '
        Me.TextBoxInfo.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBoxInfo.Location = New System.Drawing.Point(525, 65)
        Me.TextBoxInfo.Multiline = True
        Me.TextBoxInfo.Name = "TextBoxInfo"
        Me.TextBoxInfo.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TextBoxInfo.Size = New System.Drawing.Size(150, 165)
        Me.TextBoxInfo.TabIndex = 16
        Me.TextBoxInfo.Text = "显示信息"
        '
        'TextBoxS1
        '
        Me.TextBoxS1.Font = New System.Drawing.Font("微软雅黑", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBoxS1.Location = New System.Drawing.Point(6, 23)
        Me.TextBoxS1.Name = "TextBoxS1"
        Me.TextBoxS1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBoxS1.Size = New System.Drawing.Size(74, 33)
        Me.TextBoxS1.TabIndex = 10
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("微软雅黑", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label22.Location = New System.Drawing.Point(86, 23)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(32, 25)
        Me.Label22.TabIndex = 11
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("微软雅黑", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label21.Location = New System.Drawing.Point(86, 67)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(31, 25)
        Me.Label21.TabIndex = 12
        '
        'ComboBoxS1
        '
        Me.ComboBoxS1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxS1.Font = New System.Drawing.Font("微软雅黑", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBoxS1.FormattingEnabled = True
        Me.ComboBoxS1.Items.AddRange(New Object() {"1", "64", "127"})
        Me.ComboBoxS1.Location = New System.Drawing.Point(6, 64)
        Me.ComboBoxS1.Name = "ComboBoxS1"
        Me.ComboBoxS1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ComboBoxS1.Size = New System.Drawing.Size(73, 33)
        Me.ComboBoxS1.TabIndex = 13
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("微软雅黑", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label20.Location = New System.Drawing.Point(86, 106)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(53, 25)
        Me.Label20.TabIndex = 14
        '
        'TextBoxDamage
        '
        Me.TextBoxDamage.Font = New System.Drawing.Font("微软雅黑", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBoxDamage.Location = New System.Drawing.Point(6, 103)
        Me.TextBoxDamage.Name = "TextBoxDamage"
        Me.TextBoxDamage.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBoxDamage.Size = New System.Drawing.Size(74, 33)
        Me.TextBoxDamage.TabIndex = 15
        Me.TextBoxDamage.Tag = ""
        '
        'TextBoxSubType
        '
        Me.TextBoxSubType.Font = New System.Drawing.Font("微软雅黑", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBoxSubType.Location = New System.Drawing.Point(7, 142)
        Me.TextBoxSubType.Name = "TextBoxSubType"
        Me.TextBoxSubType.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBoxSubType.Size = New System.Drawing.Size(74, 33)
        Me.TextBoxSubType.TabIndex = 16
        Me.TextBoxSubType.Tag = ""
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("微软雅黑", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label19.Location = New System.Drawing.Point(86, 142)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(45, 25)
        Me.Label19.TabIndex = 17
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.TextBox2)
        Me.TabPage6.Controls.Add(Me.Label26)
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(505, 320)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "关于"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(38, 19)
        Me.TextBox2.Multiline = True
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TextBox2.Size = New System.Drawing.Size(417, 214)
        Me.TextBox2.TabIndex = 24
        Me.TextBox2.Text = resources.GetString("TextBox2.Text")
        '
        'Label26
        '
        Me.Label26.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.FromArgb(255, 128, 128)
        Me.Label26.Location = New System.Drawing.Point(15, 261)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(154, 49)
        Me.Label26.TabIndex = 23
        Me.Label26.Text = "本软件仅供测试学习" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "修改存档之前请备份" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "本程序不会自动备份"
        '
        'TabPage0
        '
        Me.TabPage0.Controls.Add(Me.GroupBox3)
        Me.TabPage0.Controls.Add(Me.GroupBox1)
        Me.TabPage0.Controls.Add(Me.Label2)
        Me.TabPage0.Controls.Add(Me.ButtonZJBuff)
        Me.TabPage0.Controls.Add(Me.GroupBox15)
        Me.TabPage0.Controls.Add(Me.GroupBox14)
        Me.TabPage0.Controls.Add(Me.GroupBox13)
        Me.TabPage0.Controls.Add(Me.GroupBox9)
        Me.TabPage0.Controls.Add(Me.GroupBox8)
        Me.TabPage0.Location = New System.Drawing.Point(4, 22)
        Me.TabPage0.Name = "TabPage0"
        Me.TabPage0.Size = New System.Drawing.Size(505, 320)
        Me.TabPage0.TabIndex = 6
        Me.TabPage0.Text = "振金强化"
        Me.TabPage0.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.TextBoxZJexp)
        Me.GroupBox1.Controls.Add(Me.TextBoxZJlvl)
        Me.GroupBox1.Controls.Add(Me.ComboBoxZJ)
        Me.GroupBox1.Controls.Add(Me.ButtonTest)
        Me.GroupBox1.Location = New System.Drawing.Point(363, 14)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(139, 104)
        Me.GroupBox1.TabIndex = 43
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "物品经验(测试用）"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(6, 53)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(29, 12)
        Me.Label4.TabIndex = 46
        Me.Label4.Text = "等级"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(6, 22)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(29, 12)
        Me.Label3.TabIndex = 45
        Me.Label3.Text = "经验"
        '
        'TextBoxZJexp
        '
        Me.TextBoxZJexp.Location = New System.Drawing.Point(39, 19)
        Me.TextBoxZJexp.Name = "TextBoxZJexp"
        Me.TextBoxZJexp.Size = New System.Drawing.Size(94, 21)
        Me.TextBoxZJexp.TabIndex = 44
        '
        'TextBoxZJlvl
        '
        Me.TextBoxZJlvl.Location = New System.Drawing.Point(39, 49)
        Me.TextBoxZJlvl.Name = "TextBoxZJlvl"
        Me.TextBoxZJlvl.Size = New System.Drawing.Size(94, 21)
        Me.TextBoxZJlvl.TabIndex = 43
        '
        'ComboBoxZJ
        '
        Me.ComboBoxZJ.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxZJ.FormattingEnabled = True
        Me.ComboBoxZJ.Items.AddRange(New Object() {"100", "150", "200"})
        Me.ComboBoxZJ.Location = New System.Drawing.Point(6, 78)
        Me.ComboBoxZJ.Name = "ComboBoxZJ"
        Me.ComboBoxZJ.Size = New System.Drawing.Size(52, 20)
        Me.ComboBoxZJ.TabIndex = 40
        '
        'ButtonTest
        '
        Me.ButtonTest.Location = New System.Drawing.Point(75, 78)
        Me.ButtonTest.Name = "ButtonTest"
        Me.ButtonTest.Size = New System.Drawing.Size(58, 23)
        Me.ButtonTest.TabIndex = 42
        Me.ButtonTest.Text = "boom!"
        Me.ButtonTest.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("微软雅黑", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(255, 128, 128)
        Me.Label2.Location = New System.Drawing.Point(20, 276)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(164, 25)
        Me.Label2.TabIndex = 37
        Me.Label2.Text = "先附魔再强化！！"
        '
        'ButtonZJBuff
        '
        Me.ButtonZJBuff.Location = New System.Drawing.Point(402, 233)
        Me.ButtonZJBuff.Name = "ButtonZJBuff"
        Me.ButtonZJBuff.Size = New System.Drawing.Size(100, 45)
        Me.ButtonZJBuff.TabIndex = 36
        Me.ButtonZJBuff.Text = "强化"
        Me.ButtonZJBuff.UseVisualStyleBackColor = True
        '
        'GroupBox15
        '
        Me.GroupBox15.Controls.Add(Me.CheckBox1)
        Me.GroupBox15.Controls.Add(Me.ButtonZJALLINPUT)
        Me.GroupBox15.Controls.Add(Me.NumericUpDownZJALL)
        Me.GroupBox15.Location = New System.Drawing.Point(192, 237)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(155, 80)
        Me.GroupBox15.TabIndex = 35
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Text = "选项"
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(6, 52)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(72, 16)
        Me.CheckBox1.TabIndex = 17
        Me.CheckBox1.Text = "保留经验"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'ButtonZJALLINPUT
        '
        Me.ButtonZJALLINPUT.Location = New System.Drawing.Point(82, 21)
        Me.ButtonZJALLINPUT.Name = "ButtonZJALLINPUT"
        Me.ButtonZJALLINPUT.Size = New System.Drawing.Size(67, 24)
        Me.ButtonZJALLINPUT.TabIndex = 2
        Me.ButtonZJALLINPUT.Text = "全填"
        Me.ButtonZJALLINPUT.UseVisualStyleBackColor = True
        '
        'NumericUpDownZJALL
        '
        Me.NumericUpDownZJALL.Location = New System.Drawing.Point(6, 23)
        Me.NumericUpDownZJALL.Maximum = New Decimal(New Integer() {2147483646, 0, 0, 0})
        Me.NumericUpDownZJALL.Name = "NumericUpDownZJALL"
        Me.NumericUpDownZJALL.Size = New System.Drawing.Size(59, 21)
        Me.NumericUpDownZJALL.TabIndex = 1
        Me.NumericUpDownZJALL.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.CheckBoxZJZhanShou)
        Me.GroupBox14.Controls.Add(Me.NumericUpDownZJZhanShou)
        Me.GroupBox14.Controls.Add(Me.CheckBoxZJzhiwang)
        Me.GroupBox14.Controls.Add(Me.CheckBoxZJfengli)
        Me.GroupBox14.Controls.Add(Me.NumericUpDownZJzhiwang)
        Me.GroupBox14.Controls.Add(Me.NumericUpDownZJfengli)
        Me.GroupBox14.Location = New System.Drawing.Point(192, 124)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(155, 108)
        Me.GroupBox14.TabIndex = 34
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "武器"
        '
        'CheckBoxZJZhanShou
        '
        Me.CheckBoxZJZhanShou.AutoSize = True
        Me.CheckBoxZJZhanShou.Location = New System.Drawing.Point(6, 76)
        Me.CheckBoxZJZhanShou.Name = "CheckBoxZJZhanShou"
        Me.CheckBoxZJZhanShou.Size = New System.Drawing.Size(48, 16)
        Me.CheckBoxZJZhanShou.TabIndex = 7
        Me.CheckBoxZJZhanShou.Text = "斩首"
        Me.CheckBoxZJZhanShou.UseVisualStyleBackColor = True
        '
        'NumericUpDownZJZhanShou
        '
        Me.NumericUpDownZJZhanShou.Location = New System.Drawing.Point(84, 75)
        Me.NumericUpDownZJZhanShou.Maximum = New Decimal(New Integer() {2147483646, 0, 0, 0})
        Me.NumericUpDownZJZhanShou.Name = "NumericUpDownZJZhanShou"
        Me.NumericUpDownZJZhanShou.Size = New System.Drawing.Size(59, 21)
        Me.NumericUpDownZJZhanShou.TabIndex = 6
        Me.NumericUpDownZJZhanShou.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'CheckBoxZJzhiwang
        '
        Me.CheckBoxZJzhiwang.AutoSize = True
        Me.CheckBoxZJzhiwang.Location = New System.Drawing.Point(6, 48)
        Me.CheckBoxZJzhiwang.Name = "CheckBoxZJzhiwang"
        Me.CheckBoxZJzhiwang.Size = New System.Drawing.Size(48, 16)
        Me.CheckBoxZJzhiwang.TabIndex = 5
        Me.CheckBoxZJzhiwang.Text = "织网"
        Me.CheckBoxZJzhiwang.UseVisualStyleBackColor = True
        '
        'CheckBoxZJfengli
        '
        Me.CheckBoxZJfengli.AutoSize = True
        Me.CheckBoxZJfengli.Location = New System.Drawing.Point(6, 21)
        Me.CheckBoxZJfengli.Name = "CheckBoxZJfengli"
        Me.CheckBoxZJfengli.Size = New System.Drawing.Size(48, 16)
        Me.CheckBoxZJfengli.TabIndex = 4
        Me.CheckBoxZJfengli.Text = "锋利"
        Me.CheckBoxZJfengli.UseVisualStyleBackColor = True
        '
        'NumericUpDownZJzhiwang
        '
        Me.NumericUpDownZJzhiwang.Location = New System.Drawing.Point(84, 47)
        Me.NumericUpDownZJzhiwang.Maximum = New Decimal(New Integer() {2147483646, 0, 0, 0})
        Me.NumericUpDownZJzhiwang.Name = "NumericUpDownZJzhiwang"
        Me.NumericUpDownZJzhiwang.Size = New System.Drawing.Size(59, 21)
        Me.NumericUpDownZJzhiwang.TabIndex = 3
        Me.NumericUpDownZJzhiwang.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDownZJfengli
        '
        Me.NumericUpDownZJfengli.Location = New System.Drawing.Point(84, 20)
        Me.NumericUpDownZJfengli.Maximum = New Decimal(New Integer() {2147483646, 0, 0, 0})
        Me.NumericUpDownZJfengli.Name = "NumericUpDownZJfengli"
        Me.NumericUpDownZJfengli.Size = New System.Drawing.Size(59, 21)
        Me.NumericUpDownZJfengli.TabIndex = 1
        Me.NumericUpDownZJfengli.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.CheckBoxZJChaoZiRan)
        Me.GroupBox13.Controls.Add(Me.NumericUpDownZJChaoZiRan)
        Me.GroupBox13.Controls.Add(Me.CheckBoxZJxishui)
        Me.GroupBox13.Controls.Add(Me.CheckBoxZJjisu)
        Me.GroupBox13.Controls.Add(Me.NumericUpDownZJxishui)
        Me.GroupBox13.Controls.Add(Me.NumericUpDownZJjisu)
        Me.GroupBox13.Location = New System.Drawing.Point(192, 15)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(155, 103)
        Me.GroupBox13.TabIndex = 33
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "工具"
        '
        'CheckBoxZJChaoZiRan
        '
        Me.CheckBoxZJChaoZiRan.AutoSize = True
        Me.CheckBoxZJChaoZiRan.Location = New System.Drawing.Point(6, 74)
        Me.CheckBoxZJChaoZiRan.Name = "CheckBoxZJChaoZiRan"
        Me.CheckBoxZJChaoZiRan.Size = New System.Drawing.Size(60, 16)
        Me.CheckBoxZJChaoZiRan.TabIndex = 7
        Me.CheckBoxZJChaoZiRan.Text = "超自然"
        Me.CheckBoxZJChaoZiRan.UseVisualStyleBackColor = True
        '
        'NumericUpDownZJChaoZiRan
        '
        Me.NumericUpDownZJChaoZiRan.Location = New System.Drawing.Point(84, 73)
        Me.NumericUpDownZJChaoZiRan.Maximum = New Decimal(New Integer() {2147483646, 0, 0, 0})
        Me.NumericUpDownZJChaoZiRan.Name = "NumericUpDownZJChaoZiRan"
        Me.NumericUpDownZJChaoZiRan.Size = New System.Drawing.Size(59, 21)
        Me.NumericUpDownZJChaoZiRan.TabIndex = 6
        Me.NumericUpDownZJChaoZiRan.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'CheckBoxZJxishui
        '
        Me.CheckBoxZJxishui.AutoSize = True
        Me.CheckBoxZJxishui.Location = New System.Drawing.Point(6, 48)
        Me.CheckBoxZJxishui.Name = "CheckBoxZJxishui"
        Me.CheckBoxZJxishui.Size = New System.Drawing.Size(48, 16)
        Me.CheckBoxZJxishui.TabIndex = 5
        Me.CheckBoxZJxishui.Text = "喜水"
        Me.CheckBoxZJxishui.UseVisualStyleBackColor = True
        '
        'CheckBoxZJjisu
        '
        Me.CheckBoxZJjisu.AutoSize = True
        Me.CheckBoxZJjisu.Location = New System.Drawing.Point(6, 21)
        Me.CheckBoxZJjisu.Name = "CheckBoxZJjisu"
        Me.CheckBoxZJjisu.Size = New System.Drawing.Size(48, 16)
        Me.CheckBoxZJjisu.TabIndex = 4
        Me.CheckBoxZJjisu.Text = "急速"
        Me.CheckBoxZJjisu.UseVisualStyleBackColor = True
        '
        'NumericUpDownZJxishui
        '
        Me.NumericUpDownZJxishui.Location = New System.Drawing.Point(84, 47)
        Me.NumericUpDownZJxishui.Maximum = New Decimal(New Integer() {2147483646, 0, 0, 0})
        Me.NumericUpDownZJxishui.Name = "NumericUpDownZJxishui"
        Me.NumericUpDownZJxishui.Size = New System.Drawing.Size(59, 21)
        Me.NumericUpDownZJxishui.TabIndex = 3
        Me.NumericUpDownZJxishui.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDownZJjisu
        '
        Me.NumericUpDownZJjisu.Location = New System.Drawing.Point(84, 20)
        Me.NumericUpDownZJjisu.Maximum = New Decimal(New Integer() {2147483646, 0, 0, 0})
        Me.NumericUpDownZJjisu.Name = "NumericUpDownZJjisu"
        Me.NumericUpDownZJjisu.Size = New System.Drawing.Size(59, 21)
        Me.NumericUpDownZJjisu.TabIndex = 1
        Me.NumericUpDownZJjisu.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.CheckBoxZJshensheng)
        Me.GroupBox9.Controls.Add(Me.CheckBoxZJwending)
        Me.GroupBox9.Controls.Add(Me.CheckBoxZJbaohu)
        Me.GroupBox9.Controls.Add(Me.CheckBoxZJhuobao)
        Me.GroupBox9.Controls.Add(Me.CheckBoxZJbaobao)
        Me.GroupBox9.Controls.Add(Me.CheckBoxZJtanbao)
        Me.GroupBox9.Controls.Add(Me.NumericUpDownZJshensheng)
        Me.GroupBox9.Controls.Add(Me.NumericUpDownZJwending)
        Me.GroupBox9.Controls.Add(Me.NumericUpDownZJbaohu)
        Me.GroupBox9.Controls.Add(Me.NumericUpDownZJhuobao)
        Me.GroupBox9.Controls.Add(Me.NumericUpDownZJbaobao)
        Me.GroupBox9.Controls.Add(Me.NumericUpDownZJtanbao)
        Me.GroupBox9.Location = New System.Drawing.Point(16, 72)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(155, 187)
        Me.GroupBox9.TabIndex = 32
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "护甲"
        '
        'CheckBoxZJshensheng
        '
        Me.CheckBoxZJshensheng.AutoSize = True
        Me.CheckBoxZJshensheng.Location = New System.Drawing.Point(6, 157)
        Me.CheckBoxZJshensheng.Name = "CheckBoxZJshensheng"
        Me.CheckBoxZJshensheng.Size = New System.Drawing.Size(48, 16)
        Me.CheckBoxZJshensheng.TabIndex = 17
        Me.CheckBoxZJshensheng.Text = "神圣"
        Me.CheckBoxZJshensheng.UseVisualStyleBackColor = True
        '
        'CheckBoxZJwending
        '
        Me.CheckBoxZJwending.AutoSize = True
        Me.CheckBoxZJwending.Location = New System.Drawing.Point(6, 129)
        Me.CheckBoxZJwending.Name = "CheckBoxZJwending"
        Me.CheckBoxZJwending.Size = New System.Drawing.Size(48, 16)
        Me.CheckBoxZJwending.TabIndex = 16
        Me.CheckBoxZJwending.Text = "稳定"
        Me.CheckBoxZJwending.UseVisualStyleBackColor = True
        '
        'CheckBoxZJbaohu
        '
        Me.CheckBoxZJbaohu.AutoSize = True
        Me.CheckBoxZJbaohu.Location = New System.Drawing.Point(6, 102)
        Me.CheckBoxZJbaohu.Name = "CheckBoxZJbaohu"
        Me.CheckBoxZJbaohu.Size = New System.Drawing.Size(48, 16)
        Me.CheckBoxZJbaohu.TabIndex = 15
        Me.CheckBoxZJbaohu.Text = "保护"
        Me.CheckBoxZJbaohu.UseVisualStyleBackColor = True
        '
        'CheckBoxZJhuobao
        '
        Me.CheckBoxZJhuobao.AutoSize = True
        Me.CheckBoxZJhuobao.Location = New System.Drawing.Point(6, 75)
        Me.CheckBoxZJhuobao.Name = "CheckBoxZJhuobao"
        Me.CheckBoxZJhuobao.Size = New System.Drawing.Size(72, 16)
        Me.CheckBoxZJhuobao.TabIndex = 14
        Me.CheckBoxZJhuobao.Text = "火焰保护"
        Me.CheckBoxZJhuobao.UseVisualStyleBackColor = True
        '
        'CheckBoxZJbaobao
        '
        Me.CheckBoxZJbaobao.AutoSize = True
        Me.CheckBoxZJbaobao.Location = New System.Drawing.Point(6, 48)
        Me.CheckBoxZJbaobao.Name = "CheckBoxZJbaobao"
        Me.CheckBoxZJbaobao.Size = New System.Drawing.Size(72, 16)
        Me.CheckBoxZJbaobao.TabIndex = 13
        Me.CheckBoxZJbaobao.Text = "爆炸保护"
        Me.CheckBoxZJbaobao.UseVisualStyleBackColor = True
        '
        'CheckBoxZJtanbao
        '
        Me.CheckBoxZJtanbao.AutoSize = True
        Me.CheckBoxZJtanbao.Location = New System.Drawing.Point(6, 21)
        Me.CheckBoxZJtanbao.Name = "CheckBoxZJtanbao"
        Me.CheckBoxZJtanbao.Size = New System.Drawing.Size(72, 16)
        Me.CheckBoxZJtanbao.TabIndex = 12
        Me.CheckBoxZJtanbao.Text = "弹射保护"
        Me.CheckBoxZJtanbao.UseVisualStyleBackColor = True
        '
        'NumericUpDownZJshensheng
        '
        Me.NumericUpDownZJshensheng.Location = New System.Drawing.Point(84, 156)
        Me.NumericUpDownZJshensheng.Maximum = New Decimal(New Integer() {2147483646, 0, 0, 0})
        Me.NumericUpDownZJshensheng.Name = "NumericUpDownZJshensheng"
        Me.NumericUpDownZJshensheng.Size = New System.Drawing.Size(59, 21)
        Me.NumericUpDownZJshensheng.TabIndex = 11
        Me.NumericUpDownZJshensheng.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDownZJwending
        '
        Me.NumericUpDownZJwending.Location = New System.Drawing.Point(84, 128)
        Me.NumericUpDownZJwending.Maximum = New Decimal(New Integer() {2147483646, 0, 0, 0})
        Me.NumericUpDownZJwending.Name = "NumericUpDownZJwending"
        Me.NumericUpDownZJwending.Size = New System.Drawing.Size(59, 21)
        Me.NumericUpDownZJwending.TabIndex = 9
        Me.NumericUpDownZJwending.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDownZJbaohu
        '
        Me.NumericUpDownZJbaohu.Location = New System.Drawing.Point(84, 101)
        Me.NumericUpDownZJbaohu.Maximum = New Decimal(New Integer() {2147483646, 0, 0, 0})
        Me.NumericUpDownZJbaohu.Name = "NumericUpDownZJbaohu"
        Me.NumericUpDownZJbaohu.Size = New System.Drawing.Size(59, 21)
        Me.NumericUpDownZJbaohu.TabIndex = 7
        Me.NumericUpDownZJbaohu.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDownZJhuobao
        '
        Me.NumericUpDownZJhuobao.Location = New System.Drawing.Point(84, 74)
        Me.NumericUpDownZJhuobao.Maximum = New Decimal(New Integer() {2147483646, 0, 0, 0})
        Me.NumericUpDownZJhuobao.Name = "NumericUpDownZJhuobao"
        Me.NumericUpDownZJhuobao.Size = New System.Drawing.Size(59, 21)
        Me.NumericUpDownZJhuobao.TabIndex = 5
        Me.NumericUpDownZJhuobao.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDownZJbaobao
        '
        Me.NumericUpDownZJbaobao.Location = New System.Drawing.Point(84, 47)
        Me.NumericUpDownZJbaobao.Maximum = New Decimal(New Integer() {2147483646, 0, 0, 0})
        Me.NumericUpDownZJbaobao.Name = "NumericUpDownZJbaobao"
        Me.NumericUpDownZJbaobao.Size = New System.Drawing.Size(59, 21)
        Me.NumericUpDownZJbaobao.TabIndex = 3
        Me.NumericUpDownZJbaobao.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDownZJtanbao
        '
        Me.NumericUpDownZJtanbao.Location = New System.Drawing.Point(84, 20)
        Me.NumericUpDownZJtanbao.Maximum = New Decimal(New Integer() {2147483646, 0, 0, 0})
        Me.NumericUpDownZJtanbao.Name = "NumericUpDownZJtanbao"
        Me.NumericUpDownZJtanbao.Size = New System.Drawing.Size(59, 21)
        Me.NumericUpDownZJtanbao.TabIndex = 1
        Me.NumericUpDownZJtanbao.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.CheckBoxZJnaijiu)
        Me.GroupBox8.Controls.Add(Me.NumericUpDownZJnaijiu)
        Me.GroupBox8.Location = New System.Drawing.Point(16, 14)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(155, 52)
        Me.GroupBox8.TabIndex = 31
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "通用"
        '
        'CheckBoxZJnaijiu
        '
        Me.CheckBoxZJnaijiu.AutoSize = True
        Me.CheckBoxZJnaijiu.Location = New System.Drawing.Point(6, 22)
        Me.CheckBoxZJnaijiu.Name = "CheckBoxZJnaijiu"
        Me.CheckBoxZJnaijiu.Size = New System.Drawing.Size(78, 16)
        Me.CheckBoxZJnaijiu.TabIndex = 2
        Me.CheckBoxZJnaijiu.Text = "耐久/持久"
        Me.CheckBoxZJnaijiu.UseVisualStyleBackColor = True
        '
        'NumericUpDownZJnaijiu
        '
        Me.NumericUpDownZJnaijiu.Location = New System.Drawing.Point(84, 20)
        Me.NumericUpDownZJnaijiu.Maximum = New Decimal(New Integer() {2147483646, 0, 0, 0})
        Me.NumericUpDownZJnaijiu.Name = "NumericUpDownZJnaijiu"
        Me.NumericUpDownZJnaijiu.Size = New System.Drawing.Size(59, 21)
        Me.NumericUpDownZJnaijiu.TabIndex = 1
        Me.NumericUpDownZJnaijiu.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage0)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Location = New System.Drawing.Point(4, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(513, 346)
        Me.TabControl1.TabIndex = 9
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.GroupBoxBagC)
        Me.TabPage1.Controls.Add(Me.ButtonBagCode)
        Me.TabPage1.Controls.Add(Me.GroupBox2)
        Me.TabPage1.Controls.Add(Me.GroupBoxBagB)
        Me.TabPage1.Controls.Add(Me.ButtonReadID)
        Me.TabPage1.Controls.Add(Me.GroupBoxBagA)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(505, 320)
        Me.TabPage1.TabIndex = 7
        Me.TabPage1.Text = "背包编辑"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'GroupBoxBagC
        '
        Me.GroupBoxBagC.Controls.Add(Me.LabelBagCount)
        Me.GroupBoxBagC.Controls.Add(Me.HScrollBar1)
        Me.GroupBoxBagC.Controls.Add(Me.ButtonRandomALL)
        Me.GroupBoxBagC.Controls.Add(Me.CheckBoxRandom)
        Me.GroupBoxBagC.Controls.Add(Me.ButtonRandomID)
        Me.GroupBoxBagC.Controls.Add(Me.ButtonBagALLplus)
        Me.GroupBoxBagC.Controls.Add(Me.ButtonCopy1stSlot)
        Me.GroupBoxBagC.Controls.Add(Me.ButtonBagRandom)
        Me.GroupBoxBagC.Controls.Add(Me.ButtonBagALLminus)
        Me.GroupBoxBagC.Location = New System.Drawing.Point(219, 154)
        Me.GroupBoxBagC.Name = "GroupBoxBagC"
        Me.GroupBoxBagC.Size = New System.Drawing.Size(156, 158)
        Me.GroupBoxBagC.TabIndex = 43
        Me.GroupBoxBagC.TabStop = False
        Me.GroupBoxBagC.Text = "选项"
        '
        'LabelBagCount
        '
        Me.LabelBagCount.AutoSize = True
        Me.LabelBagCount.Location = New System.Drawing.Point(6, 132)
        Me.LabelBagCount.Name = "LabelBagCount"
        Me.LabelBagCount.Size = New System.Drawing.Size(17, 12)
        Me.LabelBagCount.TabIndex = 11
        Me.LabelBagCount.Text = "64"
        '
        'HScrollBar1
        '
        Me.HScrollBar1.LargeChange = 1
        Me.HScrollBar1.Location = New System.Drawing.Point(36, 131)
        Me.HScrollBar1.Maximum = 127
        Me.HScrollBar1.Name = "HScrollBar1"
        Me.HScrollBar1.Size = New System.Drawing.Size(112, 17)
        Me.HScrollBar1.TabIndex = 10
        Me.HScrollBar1.Value = 64
        '
        'ButtonRandomALL
        '
        Me.ButtonRandomALL.Location = New System.Drawing.Point(102, 60)
        Me.ButtonRandomALL.Name = "ButtonRandomALL"
        Me.ButtonRandomALL.Size = New System.Drawing.Size(47, 36)
        Me.ButtonRandomALL.TabIndex = 9
        Me.ButtonRandomALL.Text = "随机2"
        Me.ButtonRandomALL.UseVisualStyleBackColor = True
        '
        'CheckBoxRandom
        '
        Me.CheckBoxRandom.AutoSize = True
        Me.CheckBoxRandom.Location = New System.Drawing.Point(6, 106)
        Me.CheckBoxRandom.Name = "CheckBoxRandom"
        Me.CheckBoxRandom.Size = New System.Drawing.Size(72, 16)
        Me.CheckBoxRandom.TabIndex = 8
        Me.CheckBoxRandom.Text = "数量随机"
        Me.CheckBoxRandom.UseVisualStyleBackColor = True
        '
        'ButtonRandomID
        '
        Me.ButtonRandomID.Location = New System.Drawing.Point(54, 60)
        Me.ButtonRandomID.Name = "ButtonRandomID"
        Me.ButtonRandomID.Size = New System.Drawing.Size(47, 36)
        Me.ButtonRandomID.TabIndex = 7
        Me.ButtonRandomID.Text = "随机"
        Me.ButtonRandomID.UseVisualStyleBackColor = True
        '
        'ButtonBagALLplus
        '
        Me.ButtonBagALLplus.Location = New System.Drawing.Point(102, 18)
        Me.ButtonBagALLplus.Name = "ButtonBagALLplus"
        Me.ButtonBagALLplus.Size = New System.Drawing.Size(47, 36)
        Me.ButtonBagALLplus.TabIndex = 6
        Me.ButtonBagALLplus.Text = "全正"
        Me.ButtonBagALLplus.UseVisualStyleBackColor = True
        '
        'ButtonCopy1stSlot
        '
        Me.ButtonCopy1stSlot.Location = New System.Drawing.Point(6, 60)
        Me.ButtonCopy1stSlot.Name = "ButtonCopy1stSlot"
        Me.ButtonCopy1stSlot.Size = New System.Drawing.Size(47, 36)
        Me.ButtonCopy1stSlot.TabIndex = 5
        Me.ButtonCopy1stSlot.Text = "扩1"
        Me.ButtonCopy1stSlot.UseVisualStyleBackColor = True
        '
        'ButtonBagRandom
        '
        Me.ButtonBagRandom.Location = New System.Drawing.Point(54, 18)
        Me.ButtonBagRandom.Name = "ButtonBagRandom"
        Me.ButtonBagRandom.Size = New System.Drawing.Size(47, 36)
        Me.ButtonBagRandom.TabIndex = 4
        Me.ButtonBagRandom.Text = "+/-"
        Me.ButtonBagRandom.UseVisualStyleBackColor = True
        '
        'ButtonBagALLminus
        '
        Me.ButtonBagALLminus.Location = New System.Drawing.Point(6, 18)
        Me.ButtonBagALLminus.Name = "ButtonBagALLminus"
        Me.ButtonBagALLminus.Size = New System.Drawing.Size(47, 36)
        Me.ButtonBagALLminus.TabIndex = 3
        Me.ButtonBagALLminus.Text = "全负"
        Me.ButtonBagALLminus.UseVisualStyleBackColor = True
        '
        'ButtonBagCode
        '
        Me.ButtonBagCode.Location = New System.Drawing.Point(403, 234)
        Me.ButtonBagCode.Name = "ButtonBagCode"
        Me.ButtonBagCode.Size = New System.Drawing.Size(99, 44)
        Me.ButtonBagCode.TabIndex = 42
        Me.ButtonBagCode.Text = "修改"
        Me.ButtonBagCode.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.ButtonCodeIN)
        Me.GroupBox2.Controls.Add(Me.ButtonCodeOUT)
        Me.GroupBox2.Controls.Add(Me.TextBoxCode)
        Me.GroupBox2.Location = New System.Drawing.Point(75, 154)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(137, 158)
        Me.GroupBox2.TabIndex = 41
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "代码"
        '
        'ButtonCodeIN
        '
        Me.ButtonCodeIN.Location = New System.Drawing.Point(84, 116)
        Me.ButtonCodeIN.Name = "ButtonCodeIN"
        Me.ButtonCodeIN.Size = New System.Drawing.Size(47, 36)
        Me.ButtonCodeIN.TabIndex = 2
        Me.ButtonCodeIN.Text = "解析"
        Me.ButtonCodeIN.UseVisualStyleBackColor = True
        '
        'ButtonCodeOUT
        '
        Me.ButtonCodeOUT.Location = New System.Drawing.Point(6, 116)
        Me.ButtonCodeOUT.Name = "ButtonCodeOUT"
        Me.ButtonCodeOUT.Size = New System.Drawing.Size(47, 36)
        Me.ButtonCodeOUT.TabIndex = 1
        Me.ButtonCodeOUT.Text = "生成"
        Me.ButtonCodeOUT.UseVisualStyleBackColor = True
        '
        'TextBoxCode
        '
        Me.TextBoxCode.Location = New System.Drawing.Point(6, 13)
        Me.TextBoxCode.Multiline = True
        Me.TextBoxCode.Name = "TextBoxCode"
        Me.TextBoxCode.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TextBoxCode.Size = New System.Drawing.Size(125, 99)
        Me.TextBoxCode.TabIndex = 0
        '
        'GroupBoxBagB
        '
        Me.GroupBoxBagB.Controls.Add(Me.ComboBoxBody)
        Me.GroupBoxBagB.Controls.Add(Me.NumericUpDown64)
        Me.GroupBoxBagB.Controls.Add(Me.NumericUpDown65)
        Me.GroupBoxBagB.Controls.Add(Me.NumericUpDown66)
        Me.GroupBoxBagB.Controls.Add(Me.NumericUpDown67)
        Me.GroupBoxBagB.Location = New System.Drawing.Point(4, 154)
        Me.GroupBoxBagB.Name = "GroupBoxBagB"
        Me.GroupBoxBagB.Size = New System.Drawing.Size(65, 158)
        Me.GroupBoxBagB.TabIndex = 40
        Me.GroupBoxBagB.TabStop = False
        Me.GroupBoxBagB.Text = "装备"
        '
        'ComboBoxBody
        '
        Me.ComboBoxBody.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxBody.FormattingEnabled = True
        Me.ComboBoxBody.Items.AddRange(New Object() {"自定", "皮", "金", "银", "铜", "铁", "秘银", "艾德曼", "振金", "随机"})
        Me.ComboBoxBody.Location = New System.Drawing.Point(6, 129)
        Me.ComboBoxBody.Name = "ComboBoxBody"
        Me.ComboBoxBody.Size = New System.Drawing.Size(53, 20)
        Me.ComboBoxBody.TabIndex = 44
        '
        'NumericUpDown64
        '
        Me.NumericUpDown64.Location = New System.Drawing.Point(7, 101)
        Me.NumericUpDown64.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.NumericUpDown64.Minimum = New Decimal(New Integer() {5000, 0, 0, -2147483648})
        Me.NumericUpDown64.Name = "NumericUpDown64"
        Me.NumericUpDown64.Size = New System.Drawing.Size(46, 21)
        Me.NumericUpDown64.TabIndex = 49
        Me.NumericUpDown64.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown65
        '
        Me.NumericUpDown65.Location = New System.Drawing.Point(7, 74)
        Me.NumericUpDown65.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.NumericUpDown65.Minimum = New Decimal(New Integer() {5000, 0, 0, -2147483648})
        Me.NumericUpDown65.Name = "NumericUpDown65"
        Me.NumericUpDown65.Size = New System.Drawing.Size(46, 21)
        Me.NumericUpDown65.TabIndex = 48
        Me.NumericUpDown65.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown66
        '
        Me.NumericUpDown66.Location = New System.Drawing.Point(6, 47)
        Me.NumericUpDown66.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.NumericUpDown66.Minimum = New Decimal(New Integer() {5000, 0, 0, -2147483648})
        Me.NumericUpDown66.Name = "NumericUpDown66"
        Me.NumericUpDown66.Size = New System.Drawing.Size(46, 21)
        Me.NumericUpDown66.TabIndex = 47
        Me.NumericUpDown66.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown67
        '
        Me.NumericUpDown67.Location = New System.Drawing.Point(6, 20)
        Me.NumericUpDown67.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.NumericUpDown67.Minimum = New Decimal(New Integer() {5000, 0, 0, -2147483648})
        Me.NumericUpDown67.Name = "NumericUpDown67"
        Me.NumericUpDown67.Size = New System.Drawing.Size(46, 21)
        Me.NumericUpDown67.TabIndex = 46
        Me.NumericUpDown67.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'ButtonReadID
        '
        Me.ButtonReadID.Location = New System.Drawing.Point(403, 168)
        Me.ButtonReadID.Name = "ButtonReadID"
        Me.ButtonReadID.Size = New System.Drawing.Size(99, 44)
        Me.ButtonReadID.TabIndex = 39
        Me.ButtonReadID.Text = "读取"
        Me.ButtonReadID.UseVisualStyleBackColor = True
        '
        'GroupBoxBagA
        '
        Me.GroupBoxBagA.Controls.Add(Me.NumericUpDown23)
        Me.GroupBoxBagA.Controls.Add(Me.NumericUpDown22)
        Me.GroupBoxBagA.Controls.Add(Me.NumericUpDown21)
        Me.GroupBoxBagA.Controls.Add(Me.NumericUpDown20)
        Me.GroupBoxBagA.Controls.Add(Me.NumericUpDown1F)
        Me.GroupBoxBagA.Controls.Add(Me.NumericUpDown1E)
        Me.GroupBoxBagA.Controls.Add(Me.NumericUpDown1D)
        Me.GroupBoxBagA.Controls.Add(Me.NumericUpDown1C)
        Me.GroupBoxBagA.Controls.Add(Me.NumericUpDown00)
        Me.GroupBoxBagA.Controls.Add(Me.NumericUpDown19)
        Me.GroupBoxBagA.Controls.Add(Me.NumericUpDown1A)
        Me.GroupBoxBagA.Controls.Add(Me.NumericUpDown18)
        Me.GroupBoxBagA.Controls.Add(Me.NumericUpDown17)
        Me.GroupBoxBagA.Controls.Add(Me.NumericUpDown16)
        Me.GroupBoxBagA.Controls.Add(Me.NumericUpDown15)
        Me.GroupBoxBagA.Controls.Add(Me.NumericUpDown14)
        Me.GroupBoxBagA.Controls.Add(Me.NumericUpDown13)
        Me.GroupBoxBagA.Controls.Add(Me.NumericUpDown1B)
        Me.GroupBoxBagA.Controls.Add(Me.NumericUpDown0A)
        Me.GroupBoxBagA.Controls.Add(Me.NumericUpDown0B)
        Me.GroupBoxBagA.Controls.Add(Me.NumericUpDown0C)
        Me.GroupBoxBagA.Controls.Add(Me.NumericUpDown0D)
        Me.GroupBoxBagA.Controls.Add(Me.NumericUpDown0E)
        Me.GroupBoxBagA.Controls.Add(Me.NumericUpDown0F)
        Me.GroupBoxBagA.Controls.Add(Me.NumericUpDown10)
        Me.GroupBoxBagA.Controls.Add(Me.NumericUpDown11)
        Me.GroupBoxBagA.Controls.Add(Me.NumericUpDown12)
        Me.GroupBoxBagA.Controls.Add(Me.NumericUpDown09)
        Me.GroupBoxBagA.Controls.Add(Me.NumericUpDown08)
        Me.GroupBoxBagA.Controls.Add(Me.NumericUpDown07)
        Me.GroupBoxBagA.Controls.Add(Me.NumericUpDown06)
        Me.GroupBoxBagA.Controls.Add(Me.NumericUpDown05)
        Me.GroupBoxBagA.Controls.Add(Me.NumericUpDown04)
        Me.GroupBoxBagA.Controls.Add(Me.NumericUpDown03)
        Me.GroupBoxBagA.Controls.Add(Me.NumericUpDown02)
        Me.GroupBoxBagA.Controls.Add(Me.NumericUpDown01)
        Me.GroupBoxBagA.Location = New System.Drawing.Point(4, 3)
        Me.GroupBoxBagA.Name = "GroupBoxBagA"
        Me.GroupBoxBagA.Size = New System.Drawing.Size(483, 148)
        Me.GroupBoxBagA.TabIndex = 38
        Me.GroupBoxBagA.TabStop = False
        Me.GroupBoxBagA.Text = "背包"
        '
        'NumericUpDown23
        '
        Me.NumericUpDown23.Location = New System.Drawing.Point(422, 72)
        Me.NumericUpDown23.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.NumericUpDown23.Minimum = New Decimal(New Integer() {5000, 0, 0, -2147483648})
        Me.NumericUpDown23.Name = "NumericUpDown23"
        Me.NumericUpDown23.Size = New System.Drawing.Size(46, 21)
        Me.NumericUpDown23.TabIndex = 73
        Me.NumericUpDown23.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown22
        '
        Me.NumericUpDown22.Location = New System.Drawing.Point(370, 72)
        Me.NumericUpDown22.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.NumericUpDown22.Minimum = New Decimal(New Integer() {5000, 0, 0, -2147483648})
        Me.NumericUpDown22.Name = "NumericUpDown22"
        Me.NumericUpDown22.Size = New System.Drawing.Size(46, 21)
        Me.NumericUpDown22.TabIndex = 72
        Me.NumericUpDown22.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown21
        '
        Me.NumericUpDown21.Location = New System.Drawing.Point(318, 72)
        Me.NumericUpDown21.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.NumericUpDown21.Minimum = New Decimal(New Integer() {5000, 0, 0, -2147483648})
        Me.NumericUpDown21.Name = "NumericUpDown21"
        Me.NumericUpDown21.Size = New System.Drawing.Size(46, 21)
        Me.NumericUpDown21.TabIndex = 71
        Me.NumericUpDown21.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown20
        '
        Me.NumericUpDown20.Location = New System.Drawing.Point(266, 72)
        Me.NumericUpDown20.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.NumericUpDown20.Minimum = New Decimal(New Integer() {5000, 0, 0, -2147483648})
        Me.NumericUpDown20.Name = "NumericUpDown20"
        Me.NumericUpDown20.Size = New System.Drawing.Size(46, 21)
        Me.NumericUpDown20.TabIndex = 70
        Me.NumericUpDown20.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown1F
        '
        Me.NumericUpDown1F.Location = New System.Drawing.Point(214, 72)
        Me.NumericUpDown1F.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.NumericUpDown1F.Minimum = New Decimal(New Integer() {5000, 0, 0, -2147483648})
        Me.NumericUpDown1F.Name = "NumericUpDown1F"
        Me.NumericUpDown1F.Size = New System.Drawing.Size(46, 21)
        Me.NumericUpDown1F.TabIndex = 69
        Me.NumericUpDown1F.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown1E
        '
        Me.NumericUpDown1E.Location = New System.Drawing.Point(162, 72)
        Me.NumericUpDown1E.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.NumericUpDown1E.Minimum = New Decimal(New Integer() {5000, 0, 0, -2147483648})
        Me.NumericUpDown1E.Name = "NumericUpDown1E"
        Me.NumericUpDown1E.Size = New System.Drawing.Size(46, 21)
        Me.NumericUpDown1E.TabIndex = 68
        Me.NumericUpDown1E.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown1D
        '
        Me.NumericUpDown1D.Location = New System.Drawing.Point(110, 72)
        Me.NumericUpDown1D.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.NumericUpDown1D.Minimum = New Decimal(New Integer() {5000, 0, 0, -2147483648})
        Me.NumericUpDown1D.Name = "NumericUpDown1D"
        Me.NumericUpDown1D.Size = New System.Drawing.Size(46, 21)
        Me.NumericUpDown1D.TabIndex = 67
        Me.NumericUpDown1D.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown1C
        '
        Me.NumericUpDown1C.Location = New System.Drawing.Point(58, 72)
        Me.NumericUpDown1C.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.NumericUpDown1C.Minimum = New Decimal(New Integer() {5000, 0, 0, -2147483648})
        Me.NumericUpDown1C.Name = "NumericUpDown1C"
        Me.NumericUpDown1C.Size = New System.Drawing.Size(46, 21)
        Me.NumericUpDown1C.TabIndex = 66
        Me.NumericUpDown1C.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown00
        '
        Me.NumericUpDown00.Location = New System.Drawing.Point(6, 111)
        Me.NumericUpDown00.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.NumericUpDown00.Minimum = New Decimal(New Integer() {5000, 0, 0, -2147483648})
        Me.NumericUpDown00.Name = "NumericUpDown00"
        Me.NumericUpDown00.Size = New System.Drawing.Size(46, 21)
        Me.NumericUpDown00.TabIndex = 65
        Me.NumericUpDown00.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown19
        '
        Me.NumericUpDown19.Location = New System.Drawing.Point(371, 45)
        Me.NumericUpDown19.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.NumericUpDown19.Minimum = New Decimal(New Integer() {5000, 0, 0, -2147483648})
        Me.NumericUpDown19.Name = "NumericUpDown19"
        Me.NumericUpDown19.Size = New System.Drawing.Size(46, 21)
        Me.NumericUpDown19.TabIndex = 64
        Me.NumericUpDown19.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown1A
        '
        Me.NumericUpDown1A.Location = New System.Drawing.Point(423, 45)
        Me.NumericUpDown1A.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.NumericUpDown1A.Minimum = New Decimal(New Integer() {5000, 0, 0, -2147483648})
        Me.NumericUpDown1A.Name = "NumericUpDown1A"
        Me.NumericUpDown1A.Size = New System.Drawing.Size(46, 21)
        Me.NumericUpDown1A.TabIndex = 63
        Me.NumericUpDown1A.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown18
        '
        Me.NumericUpDown18.Location = New System.Drawing.Point(318, 45)
        Me.NumericUpDown18.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.NumericUpDown18.Minimum = New Decimal(New Integer() {5000, 0, 0, -2147483648})
        Me.NumericUpDown18.Name = "NumericUpDown18"
        Me.NumericUpDown18.Size = New System.Drawing.Size(46, 21)
        Me.NumericUpDown18.TabIndex = 62
        Me.NumericUpDown18.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown17
        '
        Me.NumericUpDown17.Location = New System.Drawing.Point(266, 45)
        Me.NumericUpDown17.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.NumericUpDown17.Minimum = New Decimal(New Integer() {5000, 0, 0, -2147483648})
        Me.NumericUpDown17.Name = "NumericUpDown17"
        Me.NumericUpDown17.Size = New System.Drawing.Size(46, 21)
        Me.NumericUpDown17.TabIndex = 61
        Me.NumericUpDown17.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown16
        '
        Me.NumericUpDown16.Location = New System.Drawing.Point(214, 45)
        Me.NumericUpDown16.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.NumericUpDown16.Minimum = New Decimal(New Integer() {5000, 0, 0, -2147483648})
        Me.NumericUpDown16.Name = "NumericUpDown16"
        Me.NumericUpDown16.Size = New System.Drawing.Size(46, 21)
        Me.NumericUpDown16.TabIndex = 60
        Me.NumericUpDown16.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown15
        '
        Me.NumericUpDown15.Location = New System.Drawing.Point(162, 45)
        Me.NumericUpDown15.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.NumericUpDown15.Minimum = New Decimal(New Integer() {5000, 0, 0, -2147483648})
        Me.NumericUpDown15.Name = "NumericUpDown15"
        Me.NumericUpDown15.Size = New System.Drawing.Size(46, 21)
        Me.NumericUpDown15.TabIndex = 59
        Me.NumericUpDown15.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown14
        '
        Me.NumericUpDown14.Location = New System.Drawing.Point(110, 45)
        Me.NumericUpDown14.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.NumericUpDown14.Minimum = New Decimal(New Integer() {5000, 0, 0, -2147483648})
        Me.NumericUpDown14.Name = "NumericUpDown14"
        Me.NumericUpDown14.Size = New System.Drawing.Size(46, 21)
        Me.NumericUpDown14.TabIndex = 58
        Me.NumericUpDown14.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown13
        '
        Me.NumericUpDown13.Location = New System.Drawing.Point(58, 45)
        Me.NumericUpDown13.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.NumericUpDown13.Minimum = New Decimal(New Integer() {5000, 0, 0, -2147483648})
        Me.NumericUpDown13.Name = "NumericUpDown13"
        Me.NumericUpDown13.Size = New System.Drawing.Size(46, 21)
        Me.NumericUpDown13.TabIndex = 57
        Me.NumericUpDown13.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown1B
        '
        Me.NumericUpDown1B.Location = New System.Drawing.Point(7, 72)
        Me.NumericUpDown1B.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.NumericUpDown1B.Minimum = New Decimal(New Integer() {5000, 0, 0, -2147483648})
        Me.NumericUpDown1B.Name = "NumericUpDown1B"
        Me.NumericUpDown1B.Size = New System.Drawing.Size(46, 21)
        Me.NumericUpDown1B.TabIndex = 56
        Me.NumericUpDown1B.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown0A
        '
        Me.NumericUpDown0A.Location = New System.Drawing.Point(58, 18)
        Me.NumericUpDown0A.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.NumericUpDown0A.Minimum = New Decimal(New Integer() {5000, 0, 0, -2147483648})
        Me.NumericUpDown0A.Name = "NumericUpDown0A"
        Me.NumericUpDown0A.Size = New System.Drawing.Size(46, 21)
        Me.NumericUpDown0A.TabIndex = 55
        Me.NumericUpDown0A.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown0B
        '
        Me.NumericUpDown0B.Location = New System.Drawing.Point(110, 18)
        Me.NumericUpDown0B.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.NumericUpDown0B.Minimum = New Decimal(New Integer() {5000, 0, 0, -2147483648})
        Me.NumericUpDown0B.Name = "NumericUpDown0B"
        Me.NumericUpDown0B.Size = New System.Drawing.Size(46, 21)
        Me.NumericUpDown0B.TabIndex = 54
        Me.NumericUpDown0B.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown0C
        '
        Me.NumericUpDown0C.Location = New System.Drawing.Point(162, 18)
        Me.NumericUpDown0C.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.NumericUpDown0C.Minimum = New Decimal(New Integer() {5000, 0, 0, -2147483648})
        Me.NumericUpDown0C.Name = "NumericUpDown0C"
        Me.NumericUpDown0C.Size = New System.Drawing.Size(46, 21)
        Me.NumericUpDown0C.TabIndex = 53
        Me.NumericUpDown0C.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown0D
        '
        Me.NumericUpDown0D.Location = New System.Drawing.Point(214, 18)
        Me.NumericUpDown0D.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.NumericUpDown0D.Minimum = New Decimal(New Integer() {5000, 0, 0, -2147483648})
        Me.NumericUpDown0D.Name = "NumericUpDown0D"
        Me.NumericUpDown0D.Size = New System.Drawing.Size(46, 21)
        Me.NumericUpDown0D.TabIndex = 52
        Me.NumericUpDown0D.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown0E
        '
        Me.NumericUpDown0E.Location = New System.Drawing.Point(266, 18)
        Me.NumericUpDown0E.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.NumericUpDown0E.Minimum = New Decimal(New Integer() {5000, 0, 0, -2147483648})
        Me.NumericUpDown0E.Name = "NumericUpDown0E"
        Me.NumericUpDown0E.Size = New System.Drawing.Size(46, 21)
        Me.NumericUpDown0E.TabIndex = 51
        Me.NumericUpDown0E.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown0F
        '
        Me.NumericUpDown0F.Location = New System.Drawing.Point(318, 18)
        Me.NumericUpDown0F.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.NumericUpDown0F.Minimum = New Decimal(New Integer() {5000, 0, 0, -2147483648})
        Me.NumericUpDown0F.Name = "NumericUpDown0F"
        Me.NumericUpDown0F.Size = New System.Drawing.Size(46, 21)
        Me.NumericUpDown0F.TabIndex = 50
        Me.NumericUpDown0F.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown10
        '
        Me.NumericUpDown10.Location = New System.Drawing.Point(371, 18)
        Me.NumericUpDown10.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.NumericUpDown10.Minimum = New Decimal(New Integer() {5000, 0, 0, -2147483648})
        Me.NumericUpDown10.Name = "NumericUpDown10"
        Me.NumericUpDown10.Size = New System.Drawing.Size(46, 21)
        Me.NumericUpDown10.TabIndex = 49
        Me.NumericUpDown10.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown11
        '
        Me.NumericUpDown11.Location = New System.Drawing.Point(423, 18)
        Me.NumericUpDown11.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.NumericUpDown11.Minimum = New Decimal(New Integer() {5000, 0, 0, -2147483648})
        Me.NumericUpDown11.Name = "NumericUpDown11"
        Me.NumericUpDown11.Size = New System.Drawing.Size(46, 21)
        Me.NumericUpDown11.TabIndex = 48
        Me.NumericUpDown11.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown12
        '
        Me.NumericUpDown12.Location = New System.Drawing.Point(7, 45)
        Me.NumericUpDown12.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.NumericUpDown12.Minimum = New Decimal(New Integer() {5000, 0, 0, -2147483648})
        Me.NumericUpDown12.Name = "NumericUpDown12"
        Me.NumericUpDown12.Size = New System.Drawing.Size(46, 21)
        Me.NumericUpDown12.TabIndex = 47
        Me.NumericUpDown12.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown09
        '
        Me.NumericUpDown09.Location = New System.Drawing.Point(6, 18)
        Me.NumericUpDown09.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.NumericUpDown09.Minimum = New Decimal(New Integer() {5000, 0, 0, -2147483648})
        Me.NumericUpDown09.Name = "NumericUpDown09"
        Me.NumericUpDown09.Size = New System.Drawing.Size(46, 21)
        Me.NumericUpDown09.TabIndex = 46
        Me.NumericUpDown09.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown08
        '
        Me.NumericUpDown08.Location = New System.Drawing.Point(422, 111)
        Me.NumericUpDown08.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.NumericUpDown08.Minimum = New Decimal(New Integer() {5000, 0, 0, -2147483648})
        Me.NumericUpDown08.Name = "NumericUpDown08"
        Me.NumericUpDown08.Size = New System.Drawing.Size(46, 21)
        Me.NumericUpDown08.TabIndex = 45
        Me.NumericUpDown08.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown07
        '
        Me.NumericUpDown07.Location = New System.Drawing.Point(370, 111)
        Me.NumericUpDown07.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.NumericUpDown07.Minimum = New Decimal(New Integer() {5000, 0, 0, -2147483648})
        Me.NumericUpDown07.Name = "NumericUpDown07"
        Me.NumericUpDown07.Size = New System.Drawing.Size(46, 21)
        Me.NumericUpDown07.TabIndex = 44
        Me.NumericUpDown07.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown06
        '
        Me.NumericUpDown06.Location = New System.Drawing.Point(318, 111)
        Me.NumericUpDown06.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.NumericUpDown06.Minimum = New Decimal(New Integer() {5000, 0, 0, -2147483648})
        Me.NumericUpDown06.Name = "NumericUpDown06"
        Me.NumericUpDown06.Size = New System.Drawing.Size(46, 21)
        Me.NumericUpDown06.TabIndex = 43
        Me.NumericUpDown06.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown05
        '
        Me.NumericUpDown05.Location = New System.Drawing.Point(266, 111)
        Me.NumericUpDown05.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.NumericUpDown05.Minimum = New Decimal(New Integer() {5000, 0, 0, -2147483648})
        Me.NumericUpDown05.Name = "NumericUpDown05"
        Me.NumericUpDown05.Size = New System.Drawing.Size(46, 21)
        Me.NumericUpDown05.TabIndex = 42
        Me.NumericUpDown05.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown04
        '
        Me.NumericUpDown04.Location = New System.Drawing.Point(214, 111)
        Me.NumericUpDown04.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.NumericUpDown04.Minimum = New Decimal(New Integer() {5000, 0, 0, -2147483648})
        Me.NumericUpDown04.Name = "NumericUpDown04"
        Me.NumericUpDown04.Size = New System.Drawing.Size(46, 21)
        Me.NumericUpDown04.TabIndex = 41
        Me.NumericUpDown04.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown03
        '
        Me.NumericUpDown03.Location = New System.Drawing.Point(162, 111)
        Me.NumericUpDown03.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.NumericUpDown03.Minimum = New Decimal(New Integer() {5000, 0, 0, -2147483648})
        Me.NumericUpDown03.Name = "NumericUpDown03"
        Me.NumericUpDown03.Size = New System.Drawing.Size(46, 21)
        Me.NumericUpDown03.TabIndex = 40
        Me.NumericUpDown03.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown02
        '
        Me.NumericUpDown02.Location = New System.Drawing.Point(110, 111)
        Me.NumericUpDown02.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.NumericUpDown02.Minimum = New Decimal(New Integer() {5000, 0, 0, -2147483648})
        Me.NumericUpDown02.Name = "NumericUpDown02"
        Me.NumericUpDown02.Size = New System.Drawing.Size(46, 21)
        Me.NumericUpDown02.TabIndex = 39
        Me.NumericUpDown02.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown01
        '
        Me.NumericUpDown01.Location = New System.Drawing.Point(58, 111)
        Me.NumericUpDown01.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.NumericUpDown01.Minimum = New Decimal(New Integer() {5000, 0, 0, -2147483648})
        Me.NumericUpDown01.Name = "NumericUpDown01"
        Me.NumericUpDown01.Size = New System.Drawing.Size(46, 21)
        Me.NumericUpDown01.TabIndex = 38
        Me.NumericUpDown01.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.ButtonAKout)
        Me.TabPage2.Controls.Add(Me.TextBoxAK1)
        Me.TabPage2.Controls.Add(Me.ButtonAKread)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(505, 320)
        Me.TabPage2.TabIndex = 8
        Me.TabPage2.Text = "背包继承"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'ButtonAKout
        '
        Me.ButtonAKout.Location = New System.Drawing.Point(403, 234)
        Me.ButtonAKout.Name = "ButtonAKout"
        Me.ButtonAKout.Size = New System.Drawing.Size(99, 44)
        Me.ButtonAKout.TabIndex = 42
        Me.ButtonAKout.Text = "写入"
        Me.ButtonAKout.UseVisualStyleBackColor = True
        '
        'TextBoxAK1
        '
        Me.TextBoxAK1.Location = New System.Drawing.Point(6, 6)
        Me.TextBoxAK1.Multiline = True
        Me.TextBoxAK1.Name = "TextBoxAK1"
        Me.TextBoxAK1.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TextBoxAK1.Size = New System.Drawing.Size(388, 306)
        Me.TextBoxAK1.TabIndex = 41
        '
        'ButtonAKread
        '
        Me.ButtonAKread.Location = New System.Drawing.Point(403, 168)
        Me.ButtonAKread.Name = "ButtonAKread"
        Me.ButtonAKread.Size = New System.Drawing.Size(99, 44)
        Me.ButtonAKread.TabIndex = 40
        Me.ButtonAKread.Text = "读取"
        Me.ButtonAKread.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.CheckBoxZJDuanZao)
        Me.GroupBox3.Controls.Add(Me.NumericUpDownZJDuanZao)
        Me.GroupBox3.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.GroupBox3.Location = New System.Drawing.Point(363, 124)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(139, 52)
        Me.GroupBox3.TabIndex = 44
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "锻造"
        '
        'CheckBoxZJDuanZao
        '
        Me.CheckBoxZJDuanZao.AutoSize = True
        Me.CheckBoxZJDuanZao.Location = New System.Drawing.Point(6, 22)
        Me.CheckBoxZJDuanZao.Name = "CheckBoxZJDuanZao"
        Me.CheckBoxZJDuanZao.Size = New System.Drawing.Size(48, 16)
        Me.CheckBoxZJDuanZao.TabIndex = 2
        Me.CheckBoxZJDuanZao.Text = "锻造"
        Me.CheckBoxZJDuanZao.UseVisualStyleBackColor = True
        '
        'NumericUpDownZJDuanZao
        '
        Me.NumericUpDownZJDuanZao.Location = New System.Drawing.Point(74, 20)
        Me.NumericUpDownZJDuanZao.Maximum = New Decimal(New Integer() {2147483646, 0, 0, 0})
        Me.NumericUpDownZJDuanZao.Name = "NumericUpDownZJDuanZao"
        Me.NumericUpDownZJDuanZao.Size = New System.Drawing.Size(59, 21)
        Me.NumericUpDownZJDuanZao.TabIndex = 1
        Me.NumericUpDownZJDuanZao.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'MITETrainer
        '
        Me.AllowDrop = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(671, 346)
        Me.Controls.Add(Me.ButtonClear)
        Me.Controls.Add(Me.TextBoxInfo)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Button3)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "MITETrainer"
        Me.Text = "MITE振金修改器v1.5 - https://trainer-home.example"
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        Me.TabPage0.ResumeLayout(False)
        Me.TabPage0.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox15.PerformLayout()
        CType(Me.NumericUpDownZJALL, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        CType(Me.NumericUpDownZJZhanShou, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownZJzhiwang, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownZJfengli, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        CType(Me.NumericUpDownZJChaoZiRan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownZJxishui, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownZJjisu, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        CType(Me.NumericUpDownZJshensheng, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownZJwending, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownZJbaohu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownZJhuobao, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownZJbaobao, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownZJtanbao, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        CType(Me.NumericUpDownZJnaijiu, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.GroupBoxBagC.ResumeLayout(False)
        Me.GroupBoxBagC.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBoxBagB.ResumeLayout(False)
        CType(Me.NumericUpDown64, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown65, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown66, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown67, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxBagA.ResumeLayout(False)
        CType(Me.NumericUpDown23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown1F, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown1E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown1D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown1C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown00, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown1A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown1B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown0A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown0B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown0C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown0D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown0E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown0F, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown01, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.NumericUpDownZJDuanZao, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents ButtonClear As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxInfo As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxS1 As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxS1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents TextBoxDamage As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxSubType As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label26 As System.Windows.Forms.Label

    Friend WithEvents TabPage0 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TextBoxZJexp As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxZJlvl As System.Windows.Forms.TextBox
    Friend WithEvents ComboBoxZJ As System.Windows.Forms.ComboBox
    Friend WithEvents ButtonTest As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ButtonZJBuff As System.Windows.Forms.Button
    Friend WithEvents GroupBox15 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents ButtonZJALLINPUT As System.Windows.Forms.Button
    Friend WithEvents NumericUpDownZJALL As System.Windows.Forms.NumericUpDown
    Friend WithEvents GroupBox14 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBoxZJZhanShou As System.Windows.Forms.CheckBox
    Friend WithEvents NumericUpDownZJZhanShou As System.Windows.Forms.NumericUpDown
    Friend WithEvents CheckBoxZJzhiwang As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxZJfengli As System.Windows.Forms.CheckBox
    Friend WithEvents NumericUpDownZJzhiwang As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDownZJfengli As System.Windows.Forms.NumericUpDown
    Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBoxZJChaoZiRan As System.Windows.Forms.CheckBox
    Friend WithEvents NumericUpDownZJChaoZiRan As System.Windows.Forms.NumericUpDown
    Friend WithEvents CheckBoxZJxishui As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxZJjisu As System.Windows.Forms.CheckBox
    Friend WithEvents NumericUpDownZJxishui As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDownZJjisu As System.Windows.Forms.NumericUpDown
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBoxZJshensheng As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxZJwending As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxZJbaohu As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxZJhuobao As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxZJbaobao As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxZJtanbao As System.Windows.Forms.CheckBox
    Friend WithEvents NumericUpDownZJshensheng As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDownZJwending As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDownZJbaohu As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDownZJhuobao As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDownZJbaobao As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDownZJtanbao As System.Windows.Forms.NumericUpDown
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBoxZJnaijiu As System.Windows.Forms.CheckBox
    Friend WithEvents NumericUpDownZJnaijiu As System.Windows.Forms.NumericUpDown
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBoxBagC As System.Windows.Forms.GroupBox
    Friend WithEvents LabelBagCount As System.Windows.Forms.Label
    Friend WithEvents HScrollBar1 As System.Windows.Forms.HScrollBar
    Friend WithEvents ButtonRandomALL As System.Windows.Forms.Button
    Friend WithEvents CheckBoxRandom As System.Windows.Forms.CheckBox
    Friend WithEvents ButtonRandomID As System.Windows.Forms.Button
    Friend WithEvents ButtonBagALLplus As System.Windows.Forms.Button
    Friend WithEvents ButtonCopy1stSlot As System.Windows.Forms.Button
    Friend WithEvents ButtonBagRandom As System.Windows.Forms.Button
    Friend WithEvents ButtonBagALLminus As System.Windows.Forms.Button
    Friend WithEvents ButtonBagCode As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents ButtonCodeIN As System.Windows.Forms.Button
    Friend WithEvents ButtonCodeOUT As System.Windows.Forms.Button
    Friend WithEvents TextBoxCode As System.Windows.Forms.TextBox
    Friend WithEvents GroupBoxBagB As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBoxBody As System.Windows.Forms.ComboBox
    Friend WithEvents NumericUpDown64 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown65 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown66 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown67 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ButtonReadID As System.Windows.Forms.Button
    Friend WithEvents GroupBoxBagA As System.Windows.Forms.GroupBox
    Friend WithEvents NumericUpDown23 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown22 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown21 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown20 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown1F As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown1E As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown1D As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown1C As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown00 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown19 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown1A As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown18 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown17 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown16 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown15 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown14 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown13 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown1B As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown0A As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown0B As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown0C As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown0D As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown0E As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown0F As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown10 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown11 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown12 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown09 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown08 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown07 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown06 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown05 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown04 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown03 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown02 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown01 As System.Windows.Forms.NumericUpDown
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents ButtonAKout As System.Windows.Forms.Button
    Friend WithEvents TextBoxAK1 As System.Windows.Forms.TextBox
    Friend WithEvents ButtonAKread As System.Windows.Forms.Button
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBoxZJDuanZao As System.Windows.Forms.CheckBox
    Friend WithEvents NumericUpDownZJDuanZao As System.Windows.Forms.NumericUpDown

End Class
