Partial Class MercGearDataForm
    Inherits GUI.BaseDataForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.GroupBox14 = New System.Windows.Forms.GroupBox
        Me.BPackStatusUpDown = New System.Windows.Forms.NumericUpDown
        Me.CPackStatusUpDown = New System.Windows.Forms.NumericUpDown
        Me.BPackComboBox = New System.Windows.Forms.ComboBox
        Me.Label33 = New System.Windows.Forms.Label
        Me.RightThighUpDown = New System.Windows.Forms.NumericUpDown
        Me.CPackComboBox = New System.Windows.Forms.ComboBox
        Me.Label32 = New System.Windows.Forms.Label
        Me.LeftThighStatusUpDown = New System.Windows.Forms.NumericUpDown
        Me.RightThighComboBox = New System.Windows.Forms.ComboBox
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.LeftThighComboBox = New System.Windows.Forms.ComboBox
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.LBEVestStatusUpdown = New System.Windows.Forms.NumericUpDown
        Me.LBEVestComboBox = New System.Windows.Forms.ComboBox
        Me.Label29 = New System.Windows.Forms.Label
        Me.GroupBox13 = New System.Windows.Forms.GroupBox
        Me.Label35 = New System.Windows.Forms.Label
        Me.WeaponDropCheckBox = New System.Windows.Forms.CheckBox
        Me.LegsDropCheckBox = New System.Windows.Forms.CheckBox
        Me.HelmetComboBox = New System.Windows.Forms.ComboBox
        Me.WeaponStatusUpDown = New System.Windows.Forms.NumericUpDown
        Me.HelmetStatusUpDown = New System.Windows.Forms.NumericUpDown
        Me.Label38 = New System.Windows.Forms.Label
        Me.WeaponComboBox = New System.Windows.Forms.ComboBox
        Me.VestComboBox = New System.Windows.Forms.ComboBox
        Me.HelmetDroppableCheckBox = New System.Windows.Forms.CheckBox
        Me.LegsStatusUpDown = New System.Windows.Forms.NumericUpDown
        Me.VestStatusUpDown = New System.Windows.Forms.NumericUpDown
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.LegsComboBox = New System.Windows.Forms.ComboBox
        Me.VestDropCheckBox = New System.Windows.Forms.CheckBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.NameLabel = New System.Windows.Forms.Label
        Me.IndexLabel = New System.Windows.Forms.Label
        Me.SmallPocket7QtyUpDown = New System.Windows.Forms.NumericUpDown
        Me.SmallPocket6QtyUpDown = New System.Windows.Forms.NumericUpDown
        Me.SmallPocket7StatusUpDown = New System.Windows.Forms.NumericUpDown
        Me.SmallPocket5QtyUpDown = New System.Windows.Forms.NumericUpDown
        Me.SmallPocket7ComboBox = New System.Windows.Forms.ComboBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.SmallPocket6StatusUpDown = New System.Windows.Forms.NumericUpDown
        Me.Label25 = New System.Windows.Forms.Label
        Me.SmallPocket4QtyUpDown = New System.Windows.Forms.NumericUpDown
        Me.SmallPocket6ComboBox = New System.Windows.Forms.ComboBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.SmallPocket5StatusUpDown = New System.Windows.Forms.NumericUpDown
        Me.Label23 = New System.Windows.Forms.Label
        Me.SmallPocket3QtyUpDown = New System.Windows.Forms.NumericUpDown
        Me.SmallPocket5ComboBox = New System.Windows.Forms.ComboBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.SmallPocket4StatusUpDown = New System.Windows.Forms.NumericUpDown
        Me.Label21 = New System.Windows.Forms.Label
        Me.SmallPocket2QtyUpDown = New System.Windows.Forms.NumericUpDown
        Me.SmallPocket4ComboBox = New System.Windows.Forms.ComboBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.SmallPocket3StatusUpDown = New System.Windows.Forms.NumericUpDown
        Me.Label19 = New System.Windows.Forms.Label
        Me.SmallPocket1QtyUpDown = New System.Windows.Forms.NumericUpDown
        Me.SmallPocket3ComboBox = New System.Windows.Forms.ComboBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.SmallPocket2StatusUpDown = New System.Windows.Forms.NumericUpDown
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label52 = New System.Windows.Forms.Label
        Me.SmallPocket2ComboBox = New System.Windows.Forms.ComboBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.SmallPocket1StatusUpDown = New System.Windows.Forms.NumericUpDown
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label53 = New System.Windows.Forms.Label
        Me.SmallPocket1ComboBox = New System.Windows.Forms.ComboBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label54 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label55 = New System.Windows.Forms.Label
        Me.Label48 = New System.Windows.Forms.Label
        Me.Label49 = New System.Windows.Forms.Label
        Me.Label50 = New System.Windows.Forms.Label
        Me.Label51 = New System.Windows.Forms.Label
        Me.SmallPocket0QtyUpDown = New System.Windows.Forms.NumericUpDown
        Me.SmallPocket0StatusUpDown = New System.Windows.Forms.NumericUpDown
        Me.SmallPocket0ComboBox = New System.Windows.Forms.ComboBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.GroupBox15 = New System.Windows.Forms.GroupBox
        Me.BigPocket3QtyUpDown = New System.Windows.Forms.NumericUpDown
        Me.BigPocket2QtyUpDown = New System.Windows.Forms.NumericUpDown
        Me.BigPocket3DropCheckBox = New System.Windows.Forms.CheckBox
        Me.BigPocket1QtyUpDown = New System.Windows.Forms.NumericUpDown
        Me.BigPocket3StatusUpDown = New System.Windows.Forms.NumericUpDown
        Me.BigPocket2DropCheckBox = New System.Windows.Forms.CheckBox
        Me.BigPocket3ComboBox = New System.Windows.Forms.ComboBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.BigPocket0QtyUpDown = New System.Windows.Forms.NumericUpDown
        Me.Label9 = New System.Windows.Forms.Label
        Me.BigPocket2StatusUpDown = New System.Windows.Forms.NumericUpDown
        Me.BigPocket1DropCheckBox = New System.Windows.Forms.CheckBox
        Me.BigPocket2ComboBox = New System.Windows.Forms.ComboBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label47 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.BigPocket1StatusUpDown = New System.Windows.Forms.NumericUpDown
        Me.BigPocket0DropCheckBox = New System.Windows.Forms.CheckBox
        Me.BigPocket1ComboBox = New System.Windows.Forms.ComboBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label46 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.BigPocket0StatusUpDown = New System.Windows.Forms.NumericUpDown
        Me.Label45 = New System.Windows.Forms.Label
        Me.BigPocket0ComboBox = New System.Windows.Forms.ComboBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label44 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown3 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown5 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown6 = New System.Windows.Forms.NumericUpDown
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.Label56 = New System.Windows.Forms.Label
        Me.NumericUpDown7 = New System.Windows.Forms.NumericUpDown
        Me.Label57 = New System.Windows.Forms.Label
        Me.NumericUpDown8 = New System.Windows.Forms.NumericUpDown
        Me.ComboBox2 = New System.Windows.Forms.ComboBox
        Me.Label58 = New System.Windows.Forms.Label
        Me.NumericUpDown9 = New System.Windows.Forms.NumericUpDown
        Me.Label59 = New System.Windows.Forms.Label
        Me.NumericUpDown10 = New System.Windows.Forms.NumericUpDown
        Me.ComboBox3 = New System.Windows.Forms.ComboBox
        Me.Label60 = New System.Windows.Forms.Label
        Me.NumericUpDown11 = New System.Windows.Forms.NumericUpDown
        Me.Label61 = New System.Windows.Forms.Label
        Me.NumericUpDown12 = New System.Windows.Forms.NumericUpDown
        Me.ComboBox4 = New System.Windows.Forms.ComboBox
        Me.Label62 = New System.Windows.Forms.Label
        Me.NumericUpDown13 = New System.Windows.Forms.NumericUpDown
        Me.Label63 = New System.Windows.Forms.Label
        Me.NumericUpDown14 = New System.Windows.Forms.NumericUpDown
        Me.ComboBox5 = New System.Windows.Forms.ComboBox
        Me.Label64 = New System.Windows.Forms.Label
        Me.NumericUpDown15 = New System.Windows.Forms.NumericUpDown
        Me.Label65 = New System.Windows.Forms.Label
        Me.Label66 = New System.Windows.Forms.Label
        Me.ComboBox6 = New System.Windows.Forms.ComboBox
        Me.Label67 = New System.Windows.Forms.Label
        Me.NumericUpDown16 = New System.Windows.Forms.NumericUpDown
        Me.Label68 = New System.Windows.Forms.Label
        Me.Label69 = New System.Windows.Forms.Label
        Me.ComboBox7 = New System.Windows.Forms.ComboBox
        Me.Label70 = New System.Windows.Forms.Label
        Me.Label71 = New System.Windows.Forms.Label
        Me.Label72 = New System.Windows.Forms.Label
        Me.Label73 = New System.Windows.Forms.Label
        Me.Label74 = New System.Windows.Forms.Label
        Me.Label75 = New System.Windows.Forms.Label
        Me.Label76 = New System.Windows.Forms.Label
        Me.Label77 = New System.Windows.Forms.Label
        Me.NumericUpDown17 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown18 = New System.Windows.Forms.NumericUpDown
        Me.ComboBox8 = New System.Windows.Forms.ComboBox
        Me.Label78 = New System.Windows.Forms.Label
        Me.Label79 = New System.Windows.Forms.Label
        Me.GroupBox14.SuspendLayout()
        CType(Me.BPackStatusUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CPackStatusUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RightThighUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LeftThighStatusUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LBEVestStatusUpdown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox13.SuspendLayout()
        CType(Me.WeaponStatusUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HelmetStatusUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LegsStatusUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VestStatusUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallPocket7QtyUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallPocket6QtyUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallPocket7StatusUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallPocket5QtyUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallPocket6StatusUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallPocket4QtyUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallPocket5StatusUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallPocket3QtyUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallPocket4StatusUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallPocket2QtyUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallPocket3StatusUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallPocket1QtyUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallPocket2StatusUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallPocket1StatusUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallPocket0QtyUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmallPocket0StatusUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox15.SuspendLayout()
        CType(Me.BigPocket3QtyUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BigPocket2QtyUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BigPocket1QtyUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BigPocket3StatusUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BigPocket0QtyUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BigPocket2StatusUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BigPocket1StatusUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BigPocket0StatusUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown18, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.BPackStatusUpDown)
        Me.GroupBox14.Controls.Add(Me.CPackStatusUpDown)
        Me.GroupBox14.Controls.Add(Me.BPackComboBox)
        Me.GroupBox14.Controls.Add(Me.Label33)
        Me.GroupBox14.Controls.Add(Me.RightThighUpDown)
        Me.GroupBox14.Controls.Add(Me.CPackComboBox)
        Me.GroupBox14.Controls.Add(Me.Label32)
        Me.GroupBox14.Controls.Add(Me.LeftThighStatusUpDown)
        Me.GroupBox14.Controls.Add(Me.RightThighComboBox)
        Me.GroupBox14.Controls.Add(Me.Label31)
        Me.GroupBox14.Controls.Add(Me.Label43)
        Me.GroupBox14.Controls.Add(Me.LeftThighComboBox)
        Me.GroupBox14.Controls.Add(Me.Label30)
        Me.GroupBox14.Controls.Add(Me.Label42)
        Me.GroupBox14.Controls.Add(Me.Label41)
        Me.GroupBox14.Controls.Add(Me.Label40)
        Me.GroupBox14.Controls.Add(Me.Label39)
        Me.GroupBox14.Controls.Add(Me.LBEVestStatusUpdown)
        Me.GroupBox14.Controls.Add(Me.LBEVestComboBox)
        Me.GroupBox14.Controls.Add(Me.Label29)
        Me.GroupBox14.Location = New System.Drawing.Point(12, 206)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(458, 182)
        Me.GroupBox14.TabIndex = 1
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "LBE Gear"
        '
        'BPackStatusUpDown
        '
        Me.BPackStatusUpDown.Location = New System.Drawing.Point(358, 150)
        Me.BPackStatusUpDown.Margin = New System.Windows.Forms.Padding(4)
        Me.BPackStatusUpDown.Name = "BPackStatusUpDown"
        Me.BPackStatusUpDown.Size = New System.Drawing.Size(72, 22)
        Me.BPackStatusUpDown.TabIndex = 9
        Me.BPackStatusUpDown.Tag = "lBPackStatus"
        '
        'CPackStatusUpDown
        '
        Me.CPackStatusUpDown.Location = New System.Drawing.Point(358, 118)
        Me.CPackStatusUpDown.Margin = New System.Windows.Forms.Padding(4)
        Me.CPackStatusUpDown.Name = "CPackStatusUpDown"
        Me.CPackStatusUpDown.Size = New System.Drawing.Size(72, 22)
        Me.CPackStatusUpDown.TabIndex = 7
        Me.CPackStatusUpDown.Tag = "lCPackStatus"
        '
        'BPackComboBox
        '
        Me.BPackComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.BPackComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.BPackComboBox.FormattingEnabled = True
        Me.BPackComboBox.Location = New System.Drawing.Point(99, 150)
        Me.BPackComboBox.Margin = New System.Windows.Forms.Padding(4)
        Me.BPackComboBox.Name = "BPackComboBox"
        Me.BPackComboBox.Size = New System.Drawing.Size(249, 24)
        Me.BPackComboBox.TabIndex = 8
        Me.BPackComboBox.Tag = "lBPack"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(428, 152)
        Me.Label33.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(20, 17)
        Me.Label33.TabIndex = 2
        Me.Label33.Text = "%"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RightThighUpDown
        '
        Me.RightThighUpDown.Location = New System.Drawing.Point(358, 86)
        Me.RightThighUpDown.Margin = New System.Windows.Forms.Padding(4)
        Me.RightThighUpDown.Name = "RightThighUpDown"
        Me.RightThighUpDown.Size = New System.Drawing.Size(72, 22)
        Me.RightThighUpDown.TabIndex = 5
        Me.RightThighUpDown.Tag = "lRightThighStatus"
        '
        'CPackComboBox
        '
        Me.CPackComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.CPackComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.CPackComboBox.FormattingEnabled = True
        Me.CPackComboBox.Location = New System.Drawing.Point(99, 118)
        Me.CPackComboBox.Margin = New System.Windows.Forms.Padding(4)
        Me.CPackComboBox.Name = "CPackComboBox"
        Me.CPackComboBox.Size = New System.Drawing.Size(249, 24)
        Me.CPackComboBox.TabIndex = 6
        Me.CPackComboBox.Tag = "lCPack"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(428, 120)
        Me.Label32.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(20, 17)
        Me.Label32.TabIndex = 2
        Me.Label32.Text = "%"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LeftThighStatusUpDown
        '
        Me.LeftThighStatusUpDown.Location = New System.Drawing.Point(358, 54)
        Me.LeftThighStatusUpDown.Margin = New System.Windows.Forms.Padding(4)
        Me.LeftThighStatusUpDown.Name = "LeftThighStatusUpDown"
        Me.LeftThighStatusUpDown.Size = New System.Drawing.Size(72, 22)
        Me.LeftThighStatusUpDown.TabIndex = 3
        Me.LeftThighStatusUpDown.Tag = "lLeftThighStatus"
        '
        'RightThighComboBox
        '
        Me.RightThighComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.RightThighComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.RightThighComboBox.FormattingEnabled = True
        Me.RightThighComboBox.Location = New System.Drawing.Point(99, 86)
        Me.RightThighComboBox.Margin = New System.Windows.Forms.Padding(4)
        Me.RightThighComboBox.Name = "RightThighComboBox"
        Me.RightThighComboBox.Size = New System.Drawing.Size(249, 24)
        Me.RightThighComboBox.TabIndex = 4
        Me.RightThighComboBox.Tag = "lRightThigh"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(428, 88)
        Me.Label31.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(20, 17)
        Me.Label31.TabIndex = 2
        Me.Label31.Text = "%"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(19, 155)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(73, 17)
        Me.Label43.TabIndex = 20
        Me.Label43.Text = "Backpack:"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LeftThighComboBox
        '
        Me.LeftThighComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.LeftThighComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.LeftThighComboBox.FormattingEnabled = True
        Me.LeftThighComboBox.Location = New System.Drawing.Point(99, 54)
        Me.LeftThighComboBox.Margin = New System.Windows.Forms.Padding(4)
        Me.LeftThighComboBox.Name = "LeftThighComboBox"
        Me.LeftThighComboBox.Size = New System.Drawing.Size(249, 24)
        Me.LeftThighComboBox.TabIndex = 2
        Me.LeftThighComboBox.Tag = "lLeftThigh"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(428, 56)
        Me.Label30.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(20, 17)
        Me.Label30.TabIndex = 2
        Me.Label30.Text = "%"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(1, 123)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(95, 17)
        Me.Label42.TabIndex = 19
        Me.Label42.Text = "Combat Pack:"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(7, 91)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(85, 17)
        Me.Label41.TabIndex = 18
        Me.Label41.Text = "Right Thigh:"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(16, 59)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(76, 17)
        Me.Label40.TabIndex = 17
        Me.Label40.Text = "Left Thigh:"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(52, 27)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(40, 17)
        Me.Label39.TabIndex = 16
        Me.Label39.Text = "Vest:"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LBEVestStatusUpdown
        '
        Me.LBEVestStatusUpdown.Location = New System.Drawing.Point(358, 22)
        Me.LBEVestStatusUpdown.Margin = New System.Windows.Forms.Padding(4)
        Me.LBEVestStatusUpdown.Name = "LBEVestStatusUpdown"
        Me.LBEVestStatusUpdown.Size = New System.Drawing.Size(72, 22)
        Me.LBEVestStatusUpdown.TabIndex = 1
        Me.LBEVestStatusUpdown.Tag = "lVestStatus"
        '
        'LBEVestComboBox
        '
        Me.LBEVestComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.LBEVestComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.LBEVestComboBox.FormattingEnabled = True
        Me.LBEVestComboBox.Location = New System.Drawing.Point(99, 22)
        Me.LBEVestComboBox.Margin = New System.Windows.Forms.Padding(4)
        Me.LBEVestComboBox.Name = "LBEVestComboBox"
        Me.LBEVestComboBox.Size = New System.Drawing.Size(249, 24)
        Me.LBEVestComboBox.TabIndex = 0
        Me.LBEVestComboBox.Tag = "lVest"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(428, 24)
        Me.Label29.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(20, 17)
        Me.Label29.TabIndex = 5
        Me.Label29.Text = "%"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.Label35)
        Me.GroupBox13.Controls.Add(Me.WeaponDropCheckBox)
        Me.GroupBox13.Controls.Add(Me.LegsDropCheckBox)
        Me.GroupBox13.Controls.Add(Me.HelmetComboBox)
        Me.GroupBox13.Controls.Add(Me.WeaponStatusUpDown)
        Me.GroupBox13.Controls.Add(Me.HelmetStatusUpDown)
        Me.GroupBox13.Controls.Add(Me.Label38)
        Me.GroupBox13.Controls.Add(Me.WeaponComboBox)
        Me.GroupBox13.Controls.Add(Me.VestComboBox)
        Me.GroupBox13.Controls.Add(Me.HelmetDroppableCheckBox)
        Me.GroupBox13.Controls.Add(Me.LegsStatusUpDown)
        Me.GroupBox13.Controls.Add(Me.VestStatusUpDown)
        Me.GroupBox13.Controls.Add(Me.Label37)
        Me.GroupBox13.Controls.Add(Me.Label36)
        Me.GroupBox13.Controls.Add(Me.LegsComboBox)
        Me.GroupBox13.Controls.Add(Me.VestDropCheckBox)
        Me.GroupBox13.Controls.Add(Me.Label1)
        Me.GroupBox13.Controls.Add(Me.Label26)
        Me.GroupBox13.Controls.Add(Me.Label28)
        Me.GroupBox13.Controls.Add(Me.Label27)
        Me.GroupBox13.Location = New System.Drawing.Point(12, 45)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(526, 155)
        Me.GroupBox13.TabIndex = 0
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "Standard Equipment"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(35, 26)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(56, 17)
        Me.Label35.TabIndex = 14
        Me.Label35.Text = "Helmet:"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'WeaponDropCheckBox
        '
        Me.WeaponDropCheckBox.AutoSize = True
        Me.WeaponDropCheckBox.Location = New System.Drawing.Point(455, 121)
        Me.WeaponDropCheckBox.Margin = New System.Windows.Forms.Padding(4)
        Me.WeaponDropCheckBox.Name = "WeaponDropCheckBox"
        Me.WeaponDropCheckBox.Size = New System.Drawing.Size(69, 21)
        Me.WeaponDropCheckBox.TabIndex = 11
        Me.WeaponDropCheckBox.Tag = "mWeaponDrop"
        Me.WeaponDropCheckBox.Text = "Drop?"
        Me.WeaponDropCheckBox.UseVisualStyleBackColor = True
        '
        'LegsDropCheckBox
        '
        Me.LegsDropCheckBox.AutoSize = True
        Me.LegsDropCheckBox.Location = New System.Drawing.Point(455, 89)
        Me.LegsDropCheckBox.Margin = New System.Windows.Forms.Padding(4)
        Me.LegsDropCheckBox.Name = "LegsDropCheckBox"
        Me.LegsDropCheckBox.Size = New System.Drawing.Size(69, 21)
        Me.LegsDropCheckBox.TabIndex = 8
        Me.LegsDropCheckBox.Tag = "mLegDrop"
        Me.LegsDropCheckBox.Text = "Drop?"
        Me.LegsDropCheckBox.UseVisualStyleBackColor = True
        '
        'HelmetComboBox
        '
        Me.HelmetComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.HelmetComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.HelmetComboBox.FormattingEnabled = True
        Me.HelmetComboBox.Location = New System.Drawing.Point(98, 22)
        Me.HelmetComboBox.Margin = New System.Windows.Forms.Padding(4)
        Me.HelmetComboBox.Name = "HelmetComboBox"
        Me.HelmetComboBox.Size = New System.Drawing.Size(249, 24)
        Me.HelmetComboBox.TabIndex = 0
        Me.HelmetComboBox.Tag = "mHelmet"
        '
        'WeaponStatusUpDown
        '
        Me.WeaponStatusUpDown.Location = New System.Drawing.Point(357, 118)
        Me.WeaponStatusUpDown.Margin = New System.Windows.Forms.Padding(4)
        Me.WeaponStatusUpDown.Name = "WeaponStatusUpDown"
        Me.WeaponStatusUpDown.Size = New System.Drawing.Size(72, 22)
        Me.WeaponStatusUpDown.TabIndex = 10
        Me.WeaponStatusUpDown.Tag = "mWeaponStatus"
        '
        'HelmetStatusUpDown
        '
        Me.HelmetStatusUpDown.Location = New System.Drawing.Point(357, 22)
        Me.HelmetStatusUpDown.Margin = New System.Windows.Forms.Padding(4)
        Me.HelmetStatusUpDown.Name = "HelmetStatusUpDown"
        Me.HelmetStatusUpDown.Size = New System.Drawing.Size(72, 22)
        Me.HelmetStatusUpDown.TabIndex = 1
        Me.HelmetStatusUpDown.Tag = "mHelmetStatus"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(26, 122)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(65, 17)
        Me.Label38.TabIndex = 17
        Me.Label38.Text = "Weapon:"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'WeaponComboBox
        '
        Me.WeaponComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.WeaponComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.WeaponComboBox.FormattingEnabled = True
        Me.WeaponComboBox.Location = New System.Drawing.Point(98, 118)
        Me.WeaponComboBox.Margin = New System.Windows.Forms.Padding(4)
        Me.WeaponComboBox.Name = "WeaponComboBox"
        Me.WeaponComboBox.Size = New System.Drawing.Size(249, 24)
        Me.WeaponComboBox.TabIndex = 9
        Me.WeaponComboBox.Tag = "mWeapon"
        '
        'VestComboBox
        '
        Me.VestComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.VestComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.VestComboBox.FormattingEnabled = True
        Me.VestComboBox.Location = New System.Drawing.Point(98, 54)
        Me.VestComboBox.Margin = New System.Windows.Forms.Padding(4)
        Me.VestComboBox.Name = "VestComboBox"
        Me.VestComboBox.Size = New System.Drawing.Size(249, 24)
        Me.VestComboBox.TabIndex = 3
        Me.VestComboBox.Tag = "mVest"
        '
        'HelmetDroppableCheckBox
        '
        Me.HelmetDroppableCheckBox.AutoSize = True
        Me.HelmetDroppableCheckBox.Location = New System.Drawing.Point(455, 25)
        Me.HelmetDroppableCheckBox.Margin = New System.Windows.Forms.Padding(4)
        Me.HelmetDroppableCheckBox.Name = "HelmetDroppableCheckBox"
        Me.HelmetDroppableCheckBox.Size = New System.Drawing.Size(69, 21)
        Me.HelmetDroppableCheckBox.TabIndex = 2
        Me.HelmetDroppableCheckBox.Tag = "mHelmetDrop"
        Me.HelmetDroppableCheckBox.Text = "Drop?"
        Me.HelmetDroppableCheckBox.UseVisualStyleBackColor = True
        '
        'LegsStatusUpDown
        '
        Me.LegsStatusUpDown.Location = New System.Drawing.Point(357, 86)
        Me.LegsStatusUpDown.Margin = New System.Windows.Forms.Padding(4)
        Me.LegsStatusUpDown.Name = "LegsStatusUpDown"
        Me.LegsStatusUpDown.Size = New System.Drawing.Size(72, 22)
        Me.LegsStatusUpDown.TabIndex = 7
        Me.LegsStatusUpDown.Tag = "mLegStatus"
        '
        'VestStatusUpDown
        '
        Me.VestStatusUpDown.Location = New System.Drawing.Point(357, 54)
        Me.VestStatusUpDown.Margin = New System.Windows.Forms.Padding(4)
        Me.VestStatusUpDown.Name = "VestStatusUpDown"
        Me.VestStatusUpDown.Size = New System.Drawing.Size(72, 22)
        Me.VestStatusUpDown.TabIndex = 4
        Me.VestStatusUpDown.Tag = "mVestStatus"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(48, 90)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(43, 17)
        Me.Label37.TabIndex = 16
        Me.Label37.Text = "Legs:"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(51, 58)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(40, 17)
        Me.Label36.TabIndex = 15
        Me.Label36.Text = "Vest:"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LegsComboBox
        '
        Me.LegsComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.LegsComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.LegsComboBox.FormattingEnabled = True
        Me.LegsComboBox.Location = New System.Drawing.Point(98, 86)
        Me.LegsComboBox.Margin = New System.Windows.Forms.Padding(4)
        Me.LegsComboBox.Name = "LegsComboBox"
        Me.LegsComboBox.Size = New System.Drawing.Size(249, 24)
        Me.LegsComboBox.TabIndex = 6
        Me.LegsComboBox.Tag = "mLeg"
        '
        'VestDropCheckBox
        '
        Me.VestDropCheckBox.AutoSize = True
        Me.VestDropCheckBox.Location = New System.Drawing.Point(455, 57)
        Me.VestDropCheckBox.Margin = New System.Windows.Forms.Padding(4)
        Me.VestDropCheckBox.Name = "VestDropCheckBox"
        Me.VestDropCheckBox.Size = New System.Drawing.Size(69, 21)
        Me.VestDropCheckBox.TabIndex = 5
        Me.VestDropCheckBox.Tag = "mVestDrop"
        Me.VestDropCheckBox.Text = "Drop?"
        Me.VestDropCheckBox.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(428, 24)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(20, 17)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "%"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(428, 56)
        Me.Label26.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(20, 17)
        Me.Label26.TabIndex = 2
        Me.Label26.Text = "%"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(428, 120)
        Me.Label28.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(20, 17)
        Me.Label28.TabIndex = 2
        Me.Label28.Text = "%"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(428, 88)
        Me.Label27.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(20, 17)
        Me.Label27.TabIndex = 2
        Me.Label27.Text = "%"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(565, 2)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(45, 17)
        Me.Label34.TabIndex = 17
        Me.Label34.Text = "Index:"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'NameLabel
        '
        Me.NameLabel.AutoEllipsis = True
        Me.NameLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NameLabel.Location = New System.Drawing.Point(12, 2)
        Me.NameLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.NameLabel.Name = "NameLabel"
        Me.NameLabel.Size = New System.Drawing.Size(550, 40)
        Me.NameLabel.TabIndex = 19
        Me.NameLabel.Tag = "mName"
        Me.NameLabel.Text = "Name"
        Me.NameLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'IndexLabel
        '
        Me.IndexLabel.AutoSize = True
        Me.IndexLabel.Location = New System.Drawing.Point(607, 2)
        Me.IndexLabel.Name = "IndexLabel"
        Me.IndexLabel.Size = New System.Drawing.Size(32, 17)
        Me.IndexLabel.TabIndex = 20
        Me.IndexLabel.Tag = "mIndex"
        Me.IndexLabel.Text = "999"
        Me.IndexLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SmallPocket7QtyUpDown
        '
        Me.SmallPocket7QtyUpDown.Location = New System.Drawing.Point(463, 247)
        Me.SmallPocket7QtyUpDown.Margin = New System.Windows.Forms.Padding(4)
        Me.SmallPocket7QtyUpDown.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.SmallPocket7QtyUpDown.Name = "SmallPocket7QtyUpDown"
        Me.SmallPocket7QtyUpDown.Size = New System.Drawing.Size(72, 22)
        Me.SmallPocket7QtyUpDown.TabIndex = 23
        Me.SmallPocket7QtyUpDown.Tag = "mSmall7Quantity"
        '
        'SmallPocket6QtyUpDown
        '
        Me.SmallPocket6QtyUpDown.Location = New System.Drawing.Point(463, 215)
        Me.SmallPocket6QtyUpDown.Margin = New System.Windows.Forms.Padding(4)
        Me.SmallPocket6QtyUpDown.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.SmallPocket6QtyUpDown.Name = "SmallPocket6QtyUpDown"
        Me.SmallPocket6QtyUpDown.Size = New System.Drawing.Size(72, 22)
        Me.SmallPocket6QtyUpDown.TabIndex = 20
        Me.SmallPocket6QtyUpDown.Tag = "mSmall6Quantity"
        '
        'SmallPocket7StatusUpDown
        '
        Me.SmallPocket7StatusUpDown.Location = New System.Drawing.Point(338, 247)
        Me.SmallPocket7StatusUpDown.Margin = New System.Windows.Forms.Padding(4)
        Me.SmallPocket7StatusUpDown.Name = "SmallPocket7StatusUpDown"
        Me.SmallPocket7StatusUpDown.Size = New System.Drawing.Size(72, 22)
        Me.SmallPocket7StatusUpDown.TabIndex = 22
        Me.SmallPocket7StatusUpDown.Tag = "mSmall7Status"
        '
        'SmallPocket5QtyUpDown
        '
        Me.SmallPocket5QtyUpDown.Location = New System.Drawing.Point(463, 183)
        Me.SmallPocket5QtyUpDown.Margin = New System.Windows.Forms.Padding(4)
        Me.SmallPocket5QtyUpDown.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.SmallPocket5QtyUpDown.Name = "SmallPocket5QtyUpDown"
        Me.SmallPocket5QtyUpDown.Size = New System.Drawing.Size(72, 22)
        Me.SmallPocket5QtyUpDown.TabIndex = 17
        Me.SmallPocket5QtyUpDown.Tag = "mSmall5Quantity"
        '
        'SmallPocket7ComboBox
        '
        Me.SmallPocket7ComboBox.FormattingEnabled = True
        Me.SmallPocket7ComboBox.Location = New System.Drawing.Point(79, 247)
        Me.SmallPocket7ComboBox.Margin = New System.Windows.Forms.Padding(4)
        Me.SmallPocket7ComboBox.Name = "SmallPocket7ComboBox"
        Me.SmallPocket7ComboBox.Size = New System.Drawing.Size(249, 25)
        Me.SmallPocket7ComboBox.TabIndex = 21
        Me.SmallPocket7ComboBox.Tag = "mSmall7"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(408, 249)
        Me.Label24.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(20, 17)
        Me.Label24.TabIndex = 2
        Me.Label24.Text = "%"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SmallPocket6StatusUpDown
        '
        Me.SmallPocket6StatusUpDown.Location = New System.Drawing.Point(338, 215)
        Me.SmallPocket6StatusUpDown.Margin = New System.Windows.Forms.Padding(4)
        Me.SmallPocket6StatusUpDown.Name = "SmallPocket6StatusUpDown"
        Me.SmallPocket6StatusUpDown.Size = New System.Drawing.Size(72, 22)
        Me.SmallPocket6StatusUpDown.TabIndex = 19
        Me.SmallPocket6StatusUpDown.Tag = "mSmall6Status"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(426, 249)
        Me.Label25.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(34, 17)
        Me.Label25.TabIndex = 4
        Me.Label25.Text = "Qty:"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'SmallPocket4QtyUpDown
        '
        Me.SmallPocket4QtyUpDown.Location = New System.Drawing.Point(463, 151)
        Me.SmallPocket4QtyUpDown.Margin = New System.Windows.Forms.Padding(4)
        Me.SmallPocket4QtyUpDown.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.SmallPocket4QtyUpDown.Name = "SmallPocket4QtyUpDown"
        Me.SmallPocket4QtyUpDown.Size = New System.Drawing.Size(72, 22)
        Me.SmallPocket4QtyUpDown.TabIndex = 14
        Me.SmallPocket4QtyUpDown.Tag = "mSmall4Quantity"
        '
        'SmallPocket6ComboBox
        '
        Me.SmallPocket6ComboBox.FormattingEnabled = True
        Me.SmallPocket6ComboBox.Location = New System.Drawing.Point(79, 215)
        Me.SmallPocket6ComboBox.Margin = New System.Windows.Forms.Padding(4)
        Me.SmallPocket6ComboBox.Name = "SmallPocket6ComboBox"
        Me.SmallPocket6ComboBox.Size = New System.Drawing.Size(249, 25)
        Me.SmallPocket6ComboBox.TabIndex = 18
        Me.SmallPocket6ComboBox.Tag = "mSmall6"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(408, 217)
        Me.Label22.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(20, 17)
        Me.Label22.TabIndex = 2
        Me.Label22.Text = "%"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SmallPocket5StatusUpDown
        '
        Me.SmallPocket5StatusUpDown.Location = New System.Drawing.Point(338, 183)
        Me.SmallPocket5StatusUpDown.Margin = New System.Windows.Forms.Padding(4)
        Me.SmallPocket5StatusUpDown.Name = "SmallPocket5StatusUpDown"
        Me.SmallPocket5StatusUpDown.Size = New System.Drawing.Size(72, 22)
        Me.SmallPocket5StatusUpDown.TabIndex = 16
        Me.SmallPocket5StatusUpDown.Tag = "mSmall5Status"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(426, 217)
        Me.Label23.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(34, 17)
        Me.Label23.TabIndex = 4
        Me.Label23.Text = "Qty:"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'SmallPocket3QtyUpDown
        '
        Me.SmallPocket3QtyUpDown.Location = New System.Drawing.Point(463, 119)
        Me.SmallPocket3QtyUpDown.Margin = New System.Windows.Forms.Padding(4)
        Me.SmallPocket3QtyUpDown.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.SmallPocket3QtyUpDown.Name = "SmallPocket3QtyUpDown"
        Me.SmallPocket3QtyUpDown.Size = New System.Drawing.Size(72, 22)
        Me.SmallPocket3QtyUpDown.TabIndex = 11
        Me.SmallPocket3QtyUpDown.Tag = "mSmall3Quantity"
        '
        'SmallPocket5ComboBox
        '
        Me.SmallPocket5ComboBox.FormattingEnabled = True
        Me.SmallPocket5ComboBox.Location = New System.Drawing.Point(79, 183)
        Me.SmallPocket5ComboBox.Margin = New System.Windows.Forms.Padding(4)
        Me.SmallPocket5ComboBox.Name = "SmallPocket5ComboBox"
        Me.SmallPocket5ComboBox.Size = New System.Drawing.Size(249, 25)
        Me.SmallPocket5ComboBox.TabIndex = 15
        Me.SmallPocket5ComboBox.Tag = "mSmall5"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(408, 185)
        Me.Label20.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(20, 17)
        Me.Label20.TabIndex = 2
        Me.Label20.Text = "%"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SmallPocket4StatusUpDown
        '
        Me.SmallPocket4StatusUpDown.Location = New System.Drawing.Point(338, 151)
        Me.SmallPocket4StatusUpDown.Margin = New System.Windows.Forms.Padding(4)
        Me.SmallPocket4StatusUpDown.Name = "SmallPocket4StatusUpDown"
        Me.SmallPocket4StatusUpDown.Size = New System.Drawing.Size(72, 22)
        Me.SmallPocket4StatusUpDown.TabIndex = 13
        Me.SmallPocket4StatusUpDown.Tag = "mSmall4Status"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(426, 185)
        Me.Label21.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(34, 17)
        Me.Label21.TabIndex = 4
        Me.Label21.Text = "Qty:"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'SmallPocket2QtyUpDown
        '
        Me.SmallPocket2QtyUpDown.Location = New System.Drawing.Point(463, 87)
        Me.SmallPocket2QtyUpDown.Margin = New System.Windows.Forms.Padding(4)
        Me.SmallPocket2QtyUpDown.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.SmallPocket2QtyUpDown.Name = "SmallPocket2QtyUpDown"
        Me.SmallPocket2QtyUpDown.Size = New System.Drawing.Size(72, 22)
        Me.SmallPocket2QtyUpDown.TabIndex = 8
        Me.SmallPocket2QtyUpDown.Tag = "mSmall2Quantity"
        '
        'SmallPocket4ComboBox
        '
        Me.SmallPocket4ComboBox.FormattingEnabled = True
        Me.SmallPocket4ComboBox.Location = New System.Drawing.Point(79, 151)
        Me.SmallPocket4ComboBox.Margin = New System.Windows.Forms.Padding(4)
        Me.SmallPocket4ComboBox.Name = "SmallPocket4ComboBox"
        Me.SmallPocket4ComboBox.Size = New System.Drawing.Size(249, 25)
        Me.SmallPocket4ComboBox.TabIndex = 12
        Me.SmallPocket4ComboBox.Tag = "mSmall4"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(408, 153)
        Me.Label18.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(20, 17)
        Me.Label18.TabIndex = 2
        Me.Label18.Text = "%"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SmallPocket3StatusUpDown
        '
        Me.SmallPocket3StatusUpDown.Location = New System.Drawing.Point(338, 119)
        Me.SmallPocket3StatusUpDown.Margin = New System.Windows.Forms.Padding(4)
        Me.SmallPocket3StatusUpDown.Name = "SmallPocket3StatusUpDown"
        Me.SmallPocket3StatusUpDown.Size = New System.Drawing.Size(72, 22)
        Me.SmallPocket3StatusUpDown.TabIndex = 10
        Me.SmallPocket3StatusUpDown.Tag = "mSmall3Status"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(426, 153)
        Me.Label19.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(34, 17)
        Me.Label19.TabIndex = 4
        Me.Label19.Text = "Qty:"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'SmallPocket1QtyUpDown
        '
        Me.SmallPocket1QtyUpDown.Location = New System.Drawing.Point(463, 55)
        Me.SmallPocket1QtyUpDown.Margin = New System.Windows.Forms.Padding(4)
        Me.SmallPocket1QtyUpDown.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.SmallPocket1QtyUpDown.Name = "SmallPocket1QtyUpDown"
        Me.SmallPocket1QtyUpDown.Size = New System.Drawing.Size(72, 22)
        Me.SmallPocket1QtyUpDown.TabIndex = 5
        Me.SmallPocket1QtyUpDown.Tag = "mSmall1Quantity"
        '
        'SmallPocket3ComboBox
        '
        Me.SmallPocket3ComboBox.FormattingEnabled = True
        Me.SmallPocket3ComboBox.Location = New System.Drawing.Point(79, 119)
        Me.SmallPocket3ComboBox.Margin = New System.Windows.Forms.Padding(4)
        Me.SmallPocket3ComboBox.Name = "SmallPocket3ComboBox"
        Me.SmallPocket3ComboBox.Size = New System.Drawing.Size(249, 25)
        Me.SmallPocket3ComboBox.TabIndex = 9
        Me.SmallPocket3ComboBox.Tag = "mSmall3"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(408, 121)
        Me.Label16.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(20, 17)
        Me.Label16.TabIndex = 2
        Me.Label16.Text = "%"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SmallPocket2StatusUpDown
        '
        Me.SmallPocket2StatusUpDown.Location = New System.Drawing.Point(338, 87)
        Me.SmallPocket2StatusUpDown.Margin = New System.Windows.Forms.Padding(4)
        Me.SmallPocket2StatusUpDown.Name = "SmallPocket2StatusUpDown"
        Me.SmallPocket2StatusUpDown.Size = New System.Drawing.Size(72, 22)
        Me.SmallPocket2StatusUpDown.TabIndex = 7
        Me.SmallPocket2StatusUpDown.Tag = "mSmall2Status"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(426, 121)
        Me.Label17.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(34, 17)
        Me.Label17.TabIndex = 4
        Me.Label17.Text = "Qty:"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(7, 249)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(67, 17)
        Me.Label52.TabIndex = 26
        Me.Label52.Text = "Pocket 8:"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'SmallPocket2ComboBox
        '
        Me.SmallPocket2ComboBox.FormattingEnabled = True
        Me.SmallPocket2ComboBox.Location = New System.Drawing.Point(79, 87)
        Me.SmallPocket2ComboBox.Margin = New System.Windows.Forms.Padding(4)
        Me.SmallPocket2ComboBox.Name = "SmallPocket2ComboBox"
        Me.SmallPocket2ComboBox.Size = New System.Drawing.Size(249, 25)
        Me.SmallPocket2ComboBox.TabIndex = 6
        Me.SmallPocket2ComboBox.Tag = "mSmall2"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(408, 89)
        Me.Label14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(20, 17)
        Me.Label14.TabIndex = 2
        Me.Label14.Text = "%"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SmallPocket1StatusUpDown
        '
        Me.SmallPocket1StatusUpDown.Location = New System.Drawing.Point(338, 55)
        Me.SmallPocket1StatusUpDown.Margin = New System.Windows.Forms.Padding(4)
        Me.SmallPocket1StatusUpDown.Name = "SmallPocket1StatusUpDown"
        Me.SmallPocket1StatusUpDown.Size = New System.Drawing.Size(72, 22)
        Me.SmallPocket1StatusUpDown.TabIndex = 4
        Me.SmallPocket1StatusUpDown.Tag = "mSmall1Status"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(426, 89)
        Me.Label15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(34, 17)
        Me.Label15.TabIndex = 4
        Me.Label15.Text = "Qty:"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(7, 217)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(67, 17)
        Me.Label53.TabIndex = 25
        Me.Label53.Text = "Pocket 7:"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'SmallPocket1ComboBox
        '
        Me.SmallPocket1ComboBox.FormattingEnabled = True
        Me.SmallPocket1ComboBox.Location = New System.Drawing.Point(79, 55)
        Me.SmallPocket1ComboBox.Margin = New System.Windows.Forms.Padding(4)
        Me.SmallPocket1ComboBox.Name = "SmallPocket1ComboBox"
        Me.SmallPocket1ComboBox.Size = New System.Drawing.Size(249, 25)
        Me.SmallPocket1ComboBox.TabIndex = 3
        Me.SmallPocket1ComboBox.Tag = "mSmall1"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(408, 57)
        Me.Label12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(20, 17)
        Me.Label12.TabIndex = 2
        Me.Label12.Text = "%"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Location = New System.Drawing.Point(7, 185)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(67, 17)
        Me.Label54.TabIndex = 24
        Me.Label54.Text = "Pocket 6:"
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(426, 57)
        Me.Label13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(34, 17)
        Me.Label13.TabIndex = 4
        Me.Label13.Text = "Qty:"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Location = New System.Drawing.Point(5, 153)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(67, 17)
        Me.Label55.TabIndex = 23
        Me.Label55.Text = "Pocket 5:"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(7, 121)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(67, 17)
        Me.Label48.TabIndex = 22
        Me.Label48.Text = "Pocket 4:"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(7, 89)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(67, 17)
        Me.Label49.TabIndex = 21
        Me.Label49.Text = "Pocket 3:"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(7, 57)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(67, 17)
        Me.Label50.TabIndex = 20
        Me.Label50.Text = "Pocket 2:"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(7, 25)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(67, 17)
        Me.Label51.TabIndex = 19
        Me.Label51.Text = "Pocket 1:"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'SmallPocket0QtyUpDown
        '
        Me.SmallPocket0QtyUpDown.Location = New System.Drawing.Point(463, 23)
        Me.SmallPocket0QtyUpDown.Margin = New System.Windows.Forms.Padding(4)
        Me.SmallPocket0QtyUpDown.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.SmallPocket0QtyUpDown.Name = "SmallPocket0QtyUpDown"
        Me.SmallPocket0QtyUpDown.Size = New System.Drawing.Size(72, 22)
        Me.SmallPocket0QtyUpDown.TabIndex = 2
        Me.SmallPocket0QtyUpDown.Tag = "mSmall0Quantity"
        '
        'SmallPocket0StatusUpDown
        '
        Me.SmallPocket0StatusUpDown.Location = New System.Drawing.Point(338, 23)
        Me.SmallPocket0StatusUpDown.Margin = New System.Windows.Forms.Padding(4)
        Me.SmallPocket0StatusUpDown.Name = "SmallPocket0StatusUpDown"
        Me.SmallPocket0StatusUpDown.Size = New System.Drawing.Size(72, 22)
        Me.SmallPocket0StatusUpDown.TabIndex = 1
        Me.SmallPocket0StatusUpDown.Tag = "mSmall0Status"
        '
        'SmallPocket0ComboBox
        '
        Me.SmallPocket0ComboBox.FormattingEnabled = True
        Me.SmallPocket0ComboBox.Location = New System.Drawing.Point(79, 23)
        Me.SmallPocket0ComboBox.Margin = New System.Windows.Forms.Padding(4)
        Me.SmallPocket0ComboBox.Name = "SmallPocket0ComboBox"
        Me.SmallPocket0ComboBox.Size = New System.Drawing.Size(249, 25)
        Me.SmallPocket0ComboBox.TabIndex = 0
        Me.SmallPocket0ComboBox.Tag = "mSmall0"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(408, 25)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(20, 17)
        Me.Label10.TabIndex = 2
        Me.Label10.Text = "%"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(426, 25)
        Me.Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(34, 17)
        Me.Label11.TabIndex = 4
        Me.Label11.Text = "Qty:"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox15
        '
        Me.GroupBox15.Controls.Add(Me.BigPocket3QtyUpDown)
        Me.GroupBox15.Controls.Add(Me.BigPocket2QtyUpDown)
        Me.GroupBox15.Controls.Add(Me.BigPocket3DropCheckBox)
        Me.GroupBox15.Controls.Add(Me.BigPocket1QtyUpDown)
        Me.GroupBox15.Controls.Add(Me.BigPocket3StatusUpDown)
        Me.GroupBox15.Controls.Add(Me.BigPocket2DropCheckBox)
        Me.GroupBox15.Controls.Add(Me.BigPocket3ComboBox)
        Me.GroupBox15.Controls.Add(Me.Label8)
        Me.GroupBox15.Controls.Add(Me.BigPocket0QtyUpDown)
        Me.GroupBox15.Controls.Add(Me.Label9)
        Me.GroupBox15.Controls.Add(Me.BigPocket2StatusUpDown)
        Me.GroupBox15.Controls.Add(Me.BigPocket1DropCheckBox)
        Me.GroupBox15.Controls.Add(Me.BigPocket2ComboBox)
        Me.GroupBox15.Controls.Add(Me.Label6)
        Me.GroupBox15.Controls.Add(Me.Label47)
        Me.GroupBox15.Controls.Add(Me.Label7)
        Me.GroupBox15.Controls.Add(Me.BigPocket1StatusUpDown)
        Me.GroupBox15.Controls.Add(Me.BigPocket0DropCheckBox)
        Me.GroupBox15.Controls.Add(Me.BigPocket1ComboBox)
        Me.GroupBox15.Controls.Add(Me.Label4)
        Me.GroupBox15.Controls.Add(Me.Label46)
        Me.GroupBox15.Controls.Add(Me.Label5)
        Me.GroupBox15.Controls.Add(Me.BigPocket0StatusUpDown)
        Me.GroupBox15.Controls.Add(Me.Label45)
        Me.GroupBox15.Controls.Add(Me.BigPocket0ComboBox)
        Me.GroupBox15.Controls.Add(Me.Label2)
        Me.GroupBox15.Controls.Add(Me.Label44)
        Me.GroupBox15.Controls.Add(Me.Label3)
        Me.GroupBox15.Location = New System.Drawing.Point(13, 394)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(622, 150)
        Me.GroupBox15.TabIndex = 3
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Text = "Large Pockets"
        '
        'BigPocket3QtyUpDown
        '
        Me.BigPocket3QtyUpDown.Location = New System.Drawing.Point(543, 118)
        Me.BigPocket3QtyUpDown.Margin = New System.Windows.Forms.Padding(4)
        Me.BigPocket3QtyUpDown.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.BigPocket3QtyUpDown.Name = "BigPocket3QtyUpDown"
        Me.BigPocket3QtyUpDown.Size = New System.Drawing.Size(72, 22)
        Me.BigPocket3QtyUpDown.TabIndex = 15
        Me.BigPocket3QtyUpDown.Tag = "mBig3Quantity"
        '
        'BigPocket2QtyUpDown
        '
        Me.BigPocket2QtyUpDown.Location = New System.Drawing.Point(543, 86)
        Me.BigPocket2QtyUpDown.Margin = New System.Windows.Forms.Padding(4)
        Me.BigPocket2QtyUpDown.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.BigPocket2QtyUpDown.Name = "BigPocket2QtyUpDown"
        Me.BigPocket2QtyUpDown.Size = New System.Drawing.Size(72, 22)
        Me.BigPocket2QtyUpDown.TabIndex = 11
        Me.BigPocket2QtyUpDown.Tag = "mBig2Quantity"
        '
        'BigPocket3DropCheckBox
        '
        Me.BigPocket3DropCheckBox.AutoSize = True
        Me.BigPocket3DropCheckBox.Location = New System.Drawing.Point(436, 121)
        Me.BigPocket3DropCheckBox.Margin = New System.Windows.Forms.Padding(4)
        Me.BigPocket3DropCheckBox.Name = "BigPocket3DropCheckBox"
        Me.BigPocket3DropCheckBox.Size = New System.Drawing.Size(69, 21)
        Me.BigPocket3DropCheckBox.TabIndex = 14
        Me.BigPocket3DropCheckBox.Tag = "mBig3Drop"
        Me.BigPocket3DropCheckBox.Text = "Drop?"
        Me.BigPocket3DropCheckBox.UseVisualStyleBackColor = True
        '
        'BigPocket1QtyUpDown
        '
        Me.BigPocket1QtyUpDown.Location = New System.Drawing.Point(543, 54)
        Me.BigPocket1QtyUpDown.Margin = New System.Windows.Forms.Padding(4)
        Me.BigPocket1QtyUpDown.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.BigPocket1QtyUpDown.Name = "BigPocket1QtyUpDown"
        Me.BigPocket1QtyUpDown.Size = New System.Drawing.Size(72, 22)
        Me.BigPocket1QtyUpDown.TabIndex = 7
        Me.BigPocket1QtyUpDown.Tag = "mBig1Quantity"
        '
        'BigPocket3StatusUpDown
        '
        Me.BigPocket3StatusUpDown.Location = New System.Drawing.Point(338, 118)
        Me.BigPocket3StatusUpDown.Margin = New System.Windows.Forms.Padding(4)
        Me.BigPocket3StatusUpDown.Name = "BigPocket3StatusUpDown"
        Me.BigPocket3StatusUpDown.Size = New System.Drawing.Size(72, 22)
        Me.BigPocket3StatusUpDown.TabIndex = 13
        Me.BigPocket3StatusUpDown.Tag = "mBig3Status"
        '
        'BigPocket2DropCheckBox
        '
        Me.BigPocket2DropCheckBox.AutoSize = True
        Me.BigPocket2DropCheckBox.Location = New System.Drawing.Point(436, 89)
        Me.BigPocket2DropCheckBox.Margin = New System.Windows.Forms.Padding(4)
        Me.BigPocket2DropCheckBox.Name = "BigPocket2DropCheckBox"
        Me.BigPocket2DropCheckBox.Size = New System.Drawing.Size(69, 21)
        Me.BigPocket2DropCheckBox.TabIndex = 10
        Me.BigPocket2DropCheckBox.Tag = "mBig2Drop"
        Me.BigPocket2DropCheckBox.Text = "Drop?"
        Me.BigPocket2DropCheckBox.UseVisualStyleBackColor = True
        '
        'BigPocket3ComboBox
        '
        Me.BigPocket3ComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.BigPocket3ComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.BigPocket3ComboBox.FormattingEnabled = True
        Me.BigPocket3ComboBox.Location = New System.Drawing.Point(79, 118)
        Me.BigPocket3ComboBox.Margin = New System.Windows.Forms.Padding(4)
        Me.BigPocket3ComboBox.Name = "BigPocket3ComboBox"
        Me.BigPocket3ComboBox.Size = New System.Drawing.Size(249, 24)
        Me.BigPocket3ComboBox.TabIndex = 12
        Me.BigPocket3ComboBox.Tag = "mBig3"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(408, 120)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(20, 17)
        Me.Label8.TabIndex = 2
        Me.Label8.Text = "%"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BigPocket0QtyUpDown
        '
        Me.BigPocket0QtyUpDown.Location = New System.Drawing.Point(543, 22)
        Me.BigPocket0QtyUpDown.Margin = New System.Windows.Forms.Padding(4)
        Me.BigPocket0QtyUpDown.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.BigPocket0QtyUpDown.Name = "BigPocket0QtyUpDown"
        Me.BigPocket0QtyUpDown.Size = New System.Drawing.Size(72, 22)
        Me.BigPocket0QtyUpDown.TabIndex = 3
        Me.BigPocket0QtyUpDown.Tag = "mBig0Quantity"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(506, 120)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(34, 17)
        Me.Label9.TabIndex = 4
        Me.Label9.Text = "Qty:"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'BigPocket2StatusUpDown
        '
        Me.BigPocket2StatusUpDown.Location = New System.Drawing.Point(338, 86)
        Me.BigPocket2StatusUpDown.Margin = New System.Windows.Forms.Padding(4)
        Me.BigPocket2StatusUpDown.Name = "BigPocket2StatusUpDown"
        Me.BigPocket2StatusUpDown.Size = New System.Drawing.Size(72, 22)
        Me.BigPocket2StatusUpDown.TabIndex = 9
        Me.BigPocket2StatusUpDown.Tag = "mBig2Status"
        '
        'BigPocket1DropCheckBox
        '
        Me.BigPocket1DropCheckBox.AutoSize = True
        Me.BigPocket1DropCheckBox.Location = New System.Drawing.Point(436, 57)
        Me.BigPocket1DropCheckBox.Margin = New System.Windows.Forms.Padding(4)
        Me.BigPocket1DropCheckBox.Name = "BigPocket1DropCheckBox"
        Me.BigPocket1DropCheckBox.Size = New System.Drawing.Size(69, 21)
        Me.BigPocket1DropCheckBox.TabIndex = 6
        Me.BigPocket1DropCheckBox.Tag = "mBig1Drop"
        Me.BigPocket1DropCheckBox.Text = "Drop?"
        Me.BigPocket1DropCheckBox.UseVisualStyleBackColor = True
        '
        'BigPocket2ComboBox
        '
        Me.BigPocket2ComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.BigPocket2ComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.BigPocket2ComboBox.FormattingEnabled = True
        Me.BigPocket2ComboBox.Location = New System.Drawing.Point(79, 86)
        Me.BigPocket2ComboBox.Margin = New System.Windows.Forms.Padding(4)
        Me.BigPocket2ComboBox.Name = "BigPocket2ComboBox"
        Me.BigPocket2ComboBox.Size = New System.Drawing.Size(249, 24)
        Me.BigPocket2ComboBox.TabIndex = 8
        Me.BigPocket2ComboBox.Tag = "mBig2"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(408, 88)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(20, 17)
        Me.Label6.TabIndex = 2
        Me.Label6.Text = "%"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(9, 122)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(67, 17)
        Me.Label47.TabIndex = 18
        Me.Label47.Text = "Pocket 4:"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(506, 88)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(34, 17)
        Me.Label7.TabIndex = 4
        Me.Label7.Text = "Qty:"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'BigPocket1StatusUpDown
        '
        Me.BigPocket1StatusUpDown.Location = New System.Drawing.Point(338, 54)
        Me.BigPocket1StatusUpDown.Margin = New System.Windows.Forms.Padding(4)
        Me.BigPocket1StatusUpDown.Name = "BigPocket1StatusUpDown"
        Me.BigPocket1StatusUpDown.Size = New System.Drawing.Size(72, 22)
        Me.BigPocket1StatusUpDown.TabIndex = 5
        Me.BigPocket1StatusUpDown.Tag = "mBig1Status"
        '
        'BigPocket0DropCheckBox
        '
        Me.BigPocket0DropCheckBox.AutoSize = True
        Me.BigPocket0DropCheckBox.Location = New System.Drawing.Point(436, 25)
        Me.BigPocket0DropCheckBox.Margin = New System.Windows.Forms.Padding(4)
        Me.BigPocket0DropCheckBox.Name = "BigPocket0DropCheckBox"
        Me.BigPocket0DropCheckBox.Size = New System.Drawing.Size(69, 21)
        Me.BigPocket0DropCheckBox.TabIndex = 2
        Me.BigPocket0DropCheckBox.Tag = "mBig0Drop"
        Me.BigPocket0DropCheckBox.Text = "Drop?"
        Me.BigPocket0DropCheckBox.UseVisualStyleBackColor = True
        '
        'BigPocket1ComboBox
        '
        Me.BigPocket1ComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.BigPocket1ComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.BigPocket1ComboBox.FormattingEnabled = True
        Me.BigPocket1ComboBox.Location = New System.Drawing.Point(79, 54)
        Me.BigPocket1ComboBox.Margin = New System.Windows.Forms.Padding(4)
        Me.BigPocket1ComboBox.Name = "BigPocket1ComboBox"
        Me.BigPocket1ComboBox.Size = New System.Drawing.Size(249, 24)
        Me.BigPocket1ComboBox.TabIndex = 4
        Me.BigPocket1ComboBox.Tag = "mBig1"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(408, 56)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(20, 17)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "%"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(9, 90)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(67, 17)
        Me.Label46.TabIndex = 17
        Me.Label46.Text = "Pocket 3:"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(506, 56)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(34, 17)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "Qty:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'BigPocket0StatusUpDown
        '
        Me.BigPocket0StatusUpDown.Location = New System.Drawing.Point(338, 22)
        Me.BigPocket0StatusUpDown.Margin = New System.Windows.Forms.Padding(4)
        Me.BigPocket0StatusUpDown.Name = "BigPocket0StatusUpDown"
        Me.BigPocket0StatusUpDown.Size = New System.Drawing.Size(72, 22)
        Me.BigPocket0StatusUpDown.TabIndex = 1
        Me.BigPocket0StatusUpDown.Tag = "mBig0Status"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(9, 58)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(67, 17)
        Me.Label45.TabIndex = 16
        Me.Label45.Text = "Pocket 2:"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'BigPocket0ComboBox
        '
        Me.BigPocket0ComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.BigPocket0ComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.BigPocket0ComboBox.FormattingEnabled = True
        Me.BigPocket0ComboBox.Location = New System.Drawing.Point(79, 22)
        Me.BigPocket0ComboBox.Margin = New System.Windows.Forms.Padding(4)
        Me.BigPocket0ComboBox.Name = "BigPocket0ComboBox"
        Me.BigPocket0ComboBox.Size = New System.Drawing.Size(249, 24)
        Me.BigPocket0ComboBox.TabIndex = 0
        Me.BigPocket0ComboBox.Tag = "mBig0"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(408, 24)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(20, 17)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "%"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(9, 26)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(67, 17)
        Me.Label44.TabIndex = 15
        Me.Label44.Text = "Pocket 1:"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(506, 24)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(34, 17)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Qty:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.NumericUpDown1)
        Me.GroupBox5.Controls.Add(Me.NumericUpDown3)
        Me.GroupBox5.Controls.Add(Me.NumericUpDown5)
        Me.GroupBox5.Controls.Add(Me.NumericUpDown6)
        Me.GroupBox5.Controls.Add(Me.ComboBox1)
        Me.GroupBox5.Controls.Add(Me.Label56)
        Me.GroupBox5.Controls.Add(Me.NumericUpDown7)
        Me.GroupBox5.Controls.Add(Me.Label57)
        Me.GroupBox5.Controls.Add(Me.NumericUpDown8)
        Me.GroupBox5.Controls.Add(Me.ComboBox2)
        Me.GroupBox5.Controls.Add(Me.Label58)
        Me.GroupBox5.Controls.Add(Me.NumericUpDown9)
        Me.GroupBox5.Controls.Add(Me.Label59)
        Me.GroupBox5.Controls.Add(Me.NumericUpDown10)
        Me.GroupBox5.Controls.Add(Me.ComboBox3)
        Me.GroupBox5.Controls.Add(Me.Label60)
        Me.GroupBox5.Controls.Add(Me.NumericUpDown11)
        Me.GroupBox5.Controls.Add(Me.Label61)
        Me.GroupBox5.Controls.Add(Me.NumericUpDown12)
        Me.GroupBox5.Controls.Add(Me.ComboBox4)
        Me.GroupBox5.Controls.Add(Me.Label62)
        Me.GroupBox5.Controls.Add(Me.NumericUpDown13)
        Me.GroupBox5.Controls.Add(Me.Label63)
        Me.GroupBox5.Controls.Add(Me.NumericUpDown14)
        Me.GroupBox5.Controls.Add(Me.ComboBox5)
        Me.GroupBox5.Controls.Add(Me.Label64)
        Me.GroupBox5.Controls.Add(Me.NumericUpDown15)
        Me.GroupBox5.Controls.Add(Me.Label65)
        Me.GroupBox5.Controls.Add(Me.Label66)
        Me.GroupBox5.Controls.Add(Me.ComboBox6)
        Me.GroupBox5.Controls.Add(Me.Label67)
        Me.GroupBox5.Controls.Add(Me.NumericUpDown16)
        Me.GroupBox5.Controls.Add(Me.Label68)
        Me.GroupBox5.Controls.Add(Me.Label69)
        Me.GroupBox5.Controls.Add(Me.ComboBox7)
        Me.GroupBox5.Controls.Add(Me.Label70)
        Me.GroupBox5.Controls.Add(Me.Label71)
        Me.GroupBox5.Controls.Add(Me.Label72)
        Me.GroupBox5.Controls.Add(Me.Label73)
        Me.GroupBox5.Controls.Add(Me.Label74)
        Me.GroupBox5.Controls.Add(Me.Label75)
        Me.GroupBox5.Controls.Add(Me.Label76)
        Me.GroupBox5.Controls.Add(Me.Label77)
        Me.GroupBox5.Controls.Add(Me.NumericUpDown17)
        Me.GroupBox5.Controls.Add(Me.NumericUpDown18)
        Me.GroupBox5.Controls.Add(Me.ComboBox8)
        Me.GroupBox5.Controls.Add(Me.Label78)
        Me.GroupBox5.Controls.Add(Me.Label79)
        Me.GroupBox5.Location = New System.Drawing.Point(12, 551)
        Me.GroupBox5.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox5.Size = New System.Drawing.Size(545, 281)
        Me.GroupBox5.TabIndex = 5
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Small Pockets"
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.Location = New System.Drawing.Point(463, 247)
        Me.NumericUpDown1.Margin = New System.Windows.Forms.Padding(4)
        Me.NumericUpDown1.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Size = New System.Drawing.Size(72, 22)
        Me.NumericUpDown1.TabIndex = 23
        Me.NumericUpDown1.Tag = "mSmall7Quantity"
        '
        'NumericUpDown3
        '
        Me.NumericUpDown3.Location = New System.Drawing.Point(463, 215)
        Me.NumericUpDown3.Margin = New System.Windows.Forms.Padding(4)
        Me.NumericUpDown3.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown3.Name = "NumericUpDown3"
        Me.NumericUpDown3.Size = New System.Drawing.Size(72, 22)
        Me.NumericUpDown3.TabIndex = 20
        Me.NumericUpDown3.Tag = "mSmall6Quantity"
        '
        'NumericUpDown5
        '
        Me.NumericUpDown5.Location = New System.Drawing.Point(338, 247)
        Me.NumericUpDown5.Margin = New System.Windows.Forms.Padding(4)
        Me.NumericUpDown5.Name = "NumericUpDown5"
        Me.NumericUpDown5.Size = New System.Drawing.Size(72, 22)
        Me.NumericUpDown5.TabIndex = 22
        Me.NumericUpDown5.Tag = "mSmall7Status"
        '
        'NumericUpDown6
        '
        Me.NumericUpDown6.Location = New System.Drawing.Point(463, 183)
        Me.NumericUpDown6.Margin = New System.Windows.Forms.Padding(4)
        Me.NumericUpDown6.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown6.Name = "NumericUpDown6"
        Me.NumericUpDown6.Size = New System.Drawing.Size(72, 22)
        Me.NumericUpDown6.TabIndex = 17
        Me.NumericUpDown6.Tag = "mSmall5Quantity"
        '
        'ComboBox1
        '
        Me.ComboBox1.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ComboBox1.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(79, 247)
        Me.ComboBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(249, 24)
        Me.ComboBox1.TabIndex = 21
        Me.ComboBox1.Tag = "mSmall7"
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Location = New System.Drawing.Point(408, 249)
        Me.Label56.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(20, 17)
        Me.Label56.TabIndex = 2
        Me.Label56.Text = "%"
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'NumericUpDown7
        '
        Me.NumericUpDown7.Location = New System.Drawing.Point(338, 215)
        Me.NumericUpDown7.Margin = New System.Windows.Forms.Padding(4)
        Me.NumericUpDown7.Name = "NumericUpDown7"
        Me.NumericUpDown7.Size = New System.Drawing.Size(72, 22)
        Me.NumericUpDown7.TabIndex = 19
        Me.NumericUpDown7.Tag = "mSmall6Status"
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Location = New System.Drawing.Point(426, 249)
        Me.Label57.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(34, 17)
        Me.Label57.TabIndex = 4
        Me.Label57.Text = "Qty:"
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'NumericUpDown8
        '
        Me.NumericUpDown8.Location = New System.Drawing.Point(463, 151)
        Me.NumericUpDown8.Margin = New System.Windows.Forms.Padding(4)
        Me.NumericUpDown8.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown8.Name = "NumericUpDown8"
        Me.NumericUpDown8.Size = New System.Drawing.Size(72, 22)
        Me.NumericUpDown8.TabIndex = 14
        Me.NumericUpDown8.Tag = "mSmall4Quantity"
        '
        'ComboBox2
        '
        Me.ComboBox2.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ComboBox2.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Location = New System.Drawing.Point(79, 215)
        Me.ComboBox2.Margin = New System.Windows.Forms.Padding(4)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(249, 24)
        Me.ComboBox2.TabIndex = 18
        Me.ComboBox2.Tag = "mSmall6"
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Location = New System.Drawing.Point(408, 217)
        Me.Label58.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(20, 17)
        Me.Label58.TabIndex = 2
        Me.Label58.Text = "%"
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'NumericUpDown9
        '
        Me.NumericUpDown9.Location = New System.Drawing.Point(338, 183)
        Me.NumericUpDown9.Margin = New System.Windows.Forms.Padding(4)
        Me.NumericUpDown9.Name = "NumericUpDown9"
        Me.NumericUpDown9.Size = New System.Drawing.Size(72, 22)
        Me.NumericUpDown9.TabIndex = 16
        Me.NumericUpDown9.Tag = "mSmall5Status"
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Location = New System.Drawing.Point(426, 217)
        Me.Label59.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(34, 17)
        Me.Label59.TabIndex = 4
        Me.Label59.Text = "Qty:"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'NumericUpDown10
        '
        Me.NumericUpDown10.Location = New System.Drawing.Point(463, 119)
        Me.NumericUpDown10.Margin = New System.Windows.Forms.Padding(4)
        Me.NumericUpDown10.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown10.Name = "NumericUpDown10"
        Me.NumericUpDown10.Size = New System.Drawing.Size(72, 22)
        Me.NumericUpDown10.TabIndex = 11
        Me.NumericUpDown10.Tag = "mSmall3Quantity"
        '
        'ComboBox3
        '
        Me.ComboBox3.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ComboBox3.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Location = New System.Drawing.Point(79, 183)
        Me.ComboBox3.Margin = New System.Windows.Forms.Padding(4)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(249, 24)
        Me.ComboBox3.TabIndex = 15
        Me.ComboBox3.Tag = "mSmall5"
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Location = New System.Drawing.Point(408, 185)
        Me.Label60.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(20, 17)
        Me.Label60.TabIndex = 2
        Me.Label60.Text = "%"
        Me.Label60.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'NumericUpDown11
        '
        Me.NumericUpDown11.Location = New System.Drawing.Point(338, 151)
        Me.NumericUpDown11.Margin = New System.Windows.Forms.Padding(4)
        Me.NumericUpDown11.Name = "NumericUpDown11"
        Me.NumericUpDown11.Size = New System.Drawing.Size(72, 22)
        Me.NumericUpDown11.TabIndex = 13
        Me.NumericUpDown11.Tag = "mSmall4Status"
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Location = New System.Drawing.Point(426, 185)
        Me.Label61.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(34, 17)
        Me.Label61.TabIndex = 4
        Me.Label61.Text = "Qty:"
        Me.Label61.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'NumericUpDown12
        '
        Me.NumericUpDown12.Location = New System.Drawing.Point(463, 87)
        Me.NumericUpDown12.Margin = New System.Windows.Forms.Padding(4)
        Me.NumericUpDown12.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown12.Name = "NumericUpDown12"
        Me.NumericUpDown12.Size = New System.Drawing.Size(72, 22)
        Me.NumericUpDown12.TabIndex = 8
        Me.NumericUpDown12.Tag = "mSmall2Quantity"
        '
        'ComboBox4
        '
        Me.ComboBox4.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ComboBox4.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboBox4.FormattingEnabled = True
        Me.ComboBox4.Location = New System.Drawing.Point(79, 151)
        Me.ComboBox4.Margin = New System.Windows.Forms.Padding(4)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(249, 24)
        Me.ComboBox4.TabIndex = 12
        Me.ComboBox4.Tag = "mSmall4"
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Location = New System.Drawing.Point(408, 153)
        Me.Label62.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(20, 17)
        Me.Label62.TabIndex = 2
        Me.Label62.Text = "%"
        Me.Label62.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'NumericUpDown13
        '
        Me.NumericUpDown13.Location = New System.Drawing.Point(338, 119)
        Me.NumericUpDown13.Margin = New System.Windows.Forms.Padding(4)
        Me.NumericUpDown13.Name = "NumericUpDown13"
        Me.NumericUpDown13.Size = New System.Drawing.Size(72, 22)
        Me.NumericUpDown13.TabIndex = 10
        Me.NumericUpDown13.Tag = "mSmall3Status"
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Location = New System.Drawing.Point(426, 153)
        Me.Label63.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(34, 17)
        Me.Label63.TabIndex = 4
        Me.Label63.Text = "Qty:"
        Me.Label63.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'NumericUpDown14
        '
        Me.NumericUpDown14.Location = New System.Drawing.Point(463, 55)
        Me.NumericUpDown14.Margin = New System.Windows.Forms.Padding(4)
        Me.NumericUpDown14.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown14.Name = "NumericUpDown14"
        Me.NumericUpDown14.Size = New System.Drawing.Size(72, 22)
        Me.NumericUpDown14.TabIndex = 5
        Me.NumericUpDown14.Tag = "mSmall1Quantity"
        '
        'ComboBox5
        '
        Me.ComboBox5.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ComboBox5.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboBox5.FormattingEnabled = True
        Me.ComboBox5.Location = New System.Drawing.Point(79, 119)
        Me.ComboBox5.Margin = New System.Windows.Forms.Padding(4)
        Me.ComboBox5.Name = "ComboBox5"
        Me.ComboBox5.Size = New System.Drawing.Size(249, 24)
        Me.ComboBox5.TabIndex = 9
        Me.ComboBox5.Tag = "mSmall3"
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Location = New System.Drawing.Point(408, 121)
        Me.Label64.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(20, 17)
        Me.Label64.TabIndex = 2
        Me.Label64.Text = "%"
        Me.Label64.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'NumericUpDown15
        '
        Me.NumericUpDown15.Location = New System.Drawing.Point(338, 87)
        Me.NumericUpDown15.Margin = New System.Windows.Forms.Padding(4)
        Me.NumericUpDown15.Name = "NumericUpDown15"
        Me.NumericUpDown15.Size = New System.Drawing.Size(72, 22)
        Me.NumericUpDown15.TabIndex = 7
        Me.NumericUpDown15.Tag = "mSmall2Status"
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Location = New System.Drawing.Point(426, 121)
        Me.Label65.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(34, 17)
        Me.Label65.TabIndex = 4
        Me.Label65.Text = "Qty:"
        Me.Label65.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Location = New System.Drawing.Point(7, 249)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(67, 17)
        Me.Label66.TabIndex = 26
        Me.Label66.Text = "Pocket 8:"
        Me.Label66.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ComboBox6
        '
        Me.ComboBox6.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ComboBox6.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboBox6.FormattingEnabled = True
        Me.ComboBox6.Location = New System.Drawing.Point(79, 87)
        Me.ComboBox6.Margin = New System.Windows.Forms.Padding(4)
        Me.ComboBox6.Name = "ComboBox6"
        Me.ComboBox6.Size = New System.Drawing.Size(249, 24)
        Me.ComboBox6.TabIndex = 6
        Me.ComboBox6.Tag = "mSmall2"
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Location = New System.Drawing.Point(408, 89)
        Me.Label67.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(20, 17)
        Me.Label67.TabIndex = 2
        Me.Label67.Text = "%"
        Me.Label67.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'NumericUpDown16
        '
        Me.NumericUpDown16.Location = New System.Drawing.Point(338, 55)
        Me.NumericUpDown16.Margin = New System.Windows.Forms.Padding(4)
        Me.NumericUpDown16.Name = "NumericUpDown16"
        Me.NumericUpDown16.Size = New System.Drawing.Size(72, 22)
        Me.NumericUpDown16.TabIndex = 4
        Me.NumericUpDown16.Tag = "mSmall1Status"
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Location = New System.Drawing.Point(426, 89)
        Me.Label68.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(34, 17)
        Me.Label68.TabIndex = 4
        Me.Label68.Text = "Qty:"
        Me.Label68.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Location = New System.Drawing.Point(7, 217)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(67, 17)
        Me.Label69.TabIndex = 25
        Me.Label69.Text = "Pocket 7:"
        Me.Label69.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ComboBox7
        '
        Me.ComboBox7.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ComboBox7.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboBox7.FormattingEnabled = True
        Me.ComboBox7.Location = New System.Drawing.Point(79, 55)
        Me.ComboBox7.Margin = New System.Windows.Forms.Padding(4)
        Me.ComboBox7.Name = "ComboBox7"
        Me.ComboBox7.Size = New System.Drawing.Size(249, 24)
        Me.ComboBox7.TabIndex = 3
        Me.ComboBox7.Tag = "mSmall1"
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Location = New System.Drawing.Point(408, 57)
        Me.Label70.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(20, 17)
        Me.Label70.TabIndex = 2
        Me.Label70.Text = "%"
        Me.Label70.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Location = New System.Drawing.Point(7, 185)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(67, 17)
        Me.Label71.TabIndex = 24
        Me.Label71.Text = "Pocket 6:"
        Me.Label71.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Location = New System.Drawing.Point(426, 57)
        Me.Label72.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(34, 17)
        Me.Label72.TabIndex = 4
        Me.Label72.Text = "Qty:"
        Me.Label72.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Location = New System.Drawing.Point(5, 153)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(67, 17)
        Me.Label73.TabIndex = 23
        Me.Label73.Text = "Pocket 5:"
        Me.Label73.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Location = New System.Drawing.Point(7, 121)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(67, 17)
        Me.Label74.TabIndex = 22
        Me.Label74.Text = "Pocket 4:"
        Me.Label74.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Location = New System.Drawing.Point(7, 89)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(67, 17)
        Me.Label75.TabIndex = 21
        Me.Label75.Text = "Pocket 3:"
        Me.Label75.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Location = New System.Drawing.Point(7, 57)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(67, 17)
        Me.Label76.TabIndex = 20
        Me.Label76.Text = "Pocket 2:"
        Me.Label76.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Location = New System.Drawing.Point(7, 25)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(67, 17)
        Me.Label77.TabIndex = 19
        Me.Label77.Text = "Pocket 1:"
        Me.Label77.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'NumericUpDown17
        '
        Me.NumericUpDown17.Location = New System.Drawing.Point(463, 23)
        Me.NumericUpDown17.Margin = New System.Windows.Forms.Padding(4)
        Me.NumericUpDown17.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown17.Name = "NumericUpDown17"
        Me.NumericUpDown17.Size = New System.Drawing.Size(72, 22)
        Me.NumericUpDown17.TabIndex = 2
        Me.NumericUpDown17.Tag = "mSmall0Quantity"
        '
        'NumericUpDown18
        '
        Me.NumericUpDown18.Location = New System.Drawing.Point(338, 23)
        Me.NumericUpDown18.Margin = New System.Windows.Forms.Padding(4)
        Me.NumericUpDown18.Name = "NumericUpDown18"
        Me.NumericUpDown18.Size = New System.Drawing.Size(72, 22)
        Me.NumericUpDown18.TabIndex = 1
        Me.NumericUpDown18.Tag = "mSmall0Status"
        '
        'ComboBox8
        '
        Me.ComboBox8.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ComboBox8.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboBox8.FormattingEnabled = True
        Me.ComboBox8.Location = New System.Drawing.Point(79, 23)
        Me.ComboBox8.Margin = New System.Windows.Forms.Padding(4)
        Me.ComboBox8.Name = "ComboBox8"
        Me.ComboBox8.Size = New System.Drawing.Size(249, 24)
        Me.ComboBox8.TabIndex = 0
        Me.ComboBox8.Tag = "mSmall0"
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.Location = New System.Drawing.Point(408, 25)
        Me.Label78.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(20, 17)
        Me.Label78.TabIndex = 2
        Me.Label78.Text = "%"
        Me.Label78.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Location = New System.Drawing.Point(426, 25)
        Me.Label79.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(34, 17)
        Me.Label79.TabIndex = 4
        Me.Label79.Text = "Qty:"
        Me.Label79.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'MercGearDataForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(643, 881)
        Me.Controls.Add(Me.GroupBox15)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox14)
        Me.Controls.Add(Me.IndexLabel)
        Me.Controls.Add(Me.GroupBox13)
        Me.Controls.Add(Me.NameLabel)
        Me.Controls.Add(Me.Label34)
        Me.Margin = New System.Windows.Forms.Padding(5)
        Me.Name = "MercGearDataForm"
        Me.Controls.SetChildIndex(Me.Label34, 0)
        Me.Controls.SetChildIndex(Me.NameLabel, 0)
        Me.Controls.SetChildIndex(Me.GroupBox13, 0)
        Me.Controls.SetChildIndex(Me.IndexLabel, 0)
        Me.Controls.SetChildIndex(Me.GroupBox14, 0)
        Me.Controls.SetChildIndex(Me.GroupBox5, 0)
        Me.Controls.SetChildIndex(Me.GroupBox15, 0)
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        CType(Me.BPackStatusUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CPackStatusUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RightThighUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LeftThighStatusUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LBEVestStatusUpdown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        CType(Me.WeaponStatusUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HelmetStatusUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LegsStatusUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VestStatusUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SmallPocket7QtyUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SmallPocket6QtyUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SmallPocket7StatusUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SmallPocket5QtyUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SmallPocket6StatusUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SmallPocket4QtyUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SmallPocket5StatusUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SmallPocket3QtyUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SmallPocket4StatusUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SmallPocket2QtyUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SmallPocket3StatusUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SmallPocket1QtyUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SmallPocket2StatusUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SmallPocket1StatusUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SmallPocket0QtyUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SmallPocket0StatusUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox15.PerformLayout()
        CType(Me.BigPocket3QtyUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BigPocket2QtyUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BigPocket1QtyUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BigPocket3StatusUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BigPocket0QtyUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BigPocket2StatusUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BigPocket1StatusUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BigPocket0StatusUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown18, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
