<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmOption
    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmOption))
        Dim DateTime1NameLabel As System.Windows.Forms.Label
        Dim DateTime2NameLabel As System.Windows.Forms.Label
        Dim DateTime3NameLabel As System.Windows.Forms.Label
        Dim DateTime1WitdhLabel As System.Windows.Forms.Label
        Dim DateTime2WitdhLabel As System.Windows.Forms.Label
        Dim Title1NameLabel As System.Windows.Forms.Label
        Dim Title1WitdhLabel As System.Windows.Forms.Label
        Dim Note1NameLabel As System.Windows.Forms.Label
        Dim Title2NameLabel As System.Windows.Forms.Label
        Dim Title2WitdhLabel As System.Windows.Forms.Label
        Dim FontBold1Label As System.Windows.Forms.Label
        Dim FontName1Label As System.Windows.Forms.Label
        Dim SortKey3Label As System.Windows.Forms.Label
        Dim SortKey2Label As System.Windows.Forms.Label
        Dim SortKey1Label As System.Windows.Forms.Label
        Dim Title3NameLabel As System.Windows.Forms.Label
        Dim Title4NameLabel As System.Windows.Forms.Label
        Dim Title5NameLabel As System.Windows.Forms.Label
        Dim Title6NameLabel As System.Windows.Forms.Label
        Dim DateTime1AutoLabel As System.Windows.Forms.Label
        Dim SortKey3NameLabel As System.Windows.Forms.Label
        Dim SortKey2NameLabel As System.Windows.Forms.Label
        Dim SortKey1NameLabel As System.Windows.Forms.Label
        Dim Template1Label As System.Windows.Forms.Label
        Dim FontStile1Label As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim Title7NameLabel As System.Windows.Forms.Label
        Dim Title8NameLabel As System.Windows.Forms.Label
        Dim DateTimeViewPositionLabel As System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label
        Dim Label7 As System.Windows.Forms.Label
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.DateTimeViewPositionComboBox = New System.Windows.Forms.ComboBox
        Me.TblOptionBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MyPNDBDataSet = New myPNDBpc.myPNDBDataSet
        Me.btnDateWidth = New System.Windows.Forms.Button
        Me.cbxDateTime3Auto = New System.Windows.Forms.ComboBox
        Me.cbxDateTime2Auto = New System.Windows.Forms.ComboBox
        Me.cbxDateTime1Auto = New System.Windows.Forms.ComboBox
        Me.tbxDateTime3Name = New System.Windows.Forms.TextBox
        Me.tbxDateTime2Name = New System.Windows.Forms.TextBox
        Me.tbxDateTime1Name = New System.Windows.Forms.TextBox
        Me.DateTime3WitdhNumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.DateTime2WitdhNumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.DateTime1WitdhNumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.btnTextWidth = New System.Windows.Forms.Button
        Me.nudTitle8Witdh = New System.Windows.Forms.NumericUpDown
        Me.nudTitle7Witdh = New System.Windows.Forms.NumericUpDown
        Me.tbxTitle8Name = New System.Windows.Forms.TextBox
        Me.tbxTitle7Name = New System.Windows.Forms.TextBox
        Me.nudTitle6Witdh = New System.Windows.Forms.NumericUpDown
        Me.nudTitle5Witdh = New System.Windows.Forms.NumericUpDown
        Me.nudTitle4Witdh = New System.Windows.Forms.NumericUpDown
        Me.nudTitle3Witdh = New System.Windows.Forms.NumericUpDown
        Me.nudTitle2Witdh = New System.Windows.Forms.NumericUpDown
        Me.nudTitle1Witdh = New System.Windows.Forms.NumericUpDown
        Me.tbxTitle6Name = New System.Windows.Forms.TextBox
        Me.tbxTitle5Name = New System.Windows.Forms.TextBox
        Me.tbxTitle4Name = New System.Windows.Forms.TextBox
        Me.tbxTitle3Name = New System.Windows.Forms.TextBox
        Me.tbxTitle2Name = New System.Windows.Forms.TextBox
        Me.tbxTitle1Name = New System.Windows.Forms.TextBox
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.nudTabWidth = New System.Windows.Forms.NumericUpDown
        Me.Note1NameTextBox = New System.Windows.Forms.TextBox
        Me.Template1TextBox = New System.Windows.Forms.TextBox
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.cbxSortKey5 = New System.Windows.Forms.ComboBox
        Me.cbxSortKey5Name = New System.Windows.Forms.ComboBox
        Me.cbxSortKey4 = New System.Windows.Forms.ComboBox
        Me.cbxSortKey4Name = New System.Windows.Forms.ComboBox
        Me.cbxSortKey3 = New System.Windows.Forms.ComboBox
        Me.cbxSortKey2 = New System.Windows.Forms.ComboBox
        Me.cbxSortKey1 = New System.Windows.Forms.ComboBox
        Me.cbxSortKey3Name = New System.Windows.Forms.ComboBox
        Me.cbxSortKey2Name = New System.Windows.Forms.ComboBox
        Me.cbxSortKey1Name = New System.Windows.Forms.ComboBox
        Me.TabPage5 = New System.Windows.Forms.TabPage
        Me.btnFontDel = New System.Windows.Forms.Button
        Me.btnFontAdd = New System.Windows.Forms.Button
        Me.FontStile1ComboBox = New System.Windows.Forms.ComboBox
        Me.FontSize1NumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.cmbFontName1 = New System.Windows.Forms.ComboBox
        Me.TabPage6 = New System.Windows.Forms.TabPage
        Me.lblStartWindowManualHeight = New System.Windows.Forms.Label
        Me.lblStartWindowManualPosition = New System.Windows.Forms.Label
        Me.nudStartWindowManualHeight = New System.Windows.Forms.NumericUpDown
        Me.cmbStartWindowManualPosition = New System.Windows.Forms.ComboBox
        Me.lblWindowPosition = New System.Windows.Forms.Label
        Me.chkWindowAutoWidth = New System.Windows.Forms.CheckBox
        Me.chkWindowMode = New System.Windows.Forms.CheckBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.txbRegiKey = New System.Windows.Forms.TextBox
        Me.lblRegist = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.rbtOpenSelect = New System.Windows.Forms.RadioButton
        Me.rbtOpenAuto = New System.Windows.Forms.RadioButton
        Me.Label3 = New System.Windows.Forms.Label
        Me.TblOptionTableAdapter = New myPNDBpc.myPNDBDataSetTableAdapters.tblOptionTableAdapter
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.tsbInport = New System.Windows.Forms.ToolStripSplitButton
        Me.tsmExport = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.tsbSave = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.tsbCopy = New System.Windows.Forms.ToolStripSplitButton
        Me.tsmSelectAll = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmCut = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmPaste = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmUndo = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.tsbClose = New System.Windows.Forms.ToolStripButton
        DateTime1NameLabel = New System.Windows.Forms.Label
        DateTime2NameLabel = New System.Windows.Forms.Label
        DateTime3NameLabel = New System.Windows.Forms.Label
        DateTime1WitdhLabel = New System.Windows.Forms.Label
        DateTime2WitdhLabel = New System.Windows.Forms.Label
        Title1NameLabel = New System.Windows.Forms.Label
        Title1WitdhLabel = New System.Windows.Forms.Label
        Note1NameLabel = New System.Windows.Forms.Label
        Title2NameLabel = New System.Windows.Forms.Label
        Title2WitdhLabel = New System.Windows.Forms.Label
        FontBold1Label = New System.Windows.Forms.Label
        FontName1Label = New System.Windows.Forms.Label
        SortKey3Label = New System.Windows.Forms.Label
        SortKey2Label = New System.Windows.Forms.Label
        SortKey1Label = New System.Windows.Forms.Label
        Title3NameLabel = New System.Windows.Forms.Label
        Title4NameLabel = New System.Windows.Forms.Label
        Title5NameLabel = New System.Windows.Forms.Label
        Title6NameLabel = New System.Windows.Forms.Label
        DateTime1AutoLabel = New System.Windows.Forms.Label
        SortKey3NameLabel = New System.Windows.Forms.Label
        SortKey2NameLabel = New System.Windows.Forms.Label
        SortKey1NameLabel = New System.Windows.Forms.Label
        Template1Label = New System.Windows.Forms.Label
        FontStile1Label = New System.Windows.Forms.Label
        Label1 = New System.Windows.Forms.Label
        Label2 = New System.Windows.Forms.Label
        Title7NameLabel = New System.Windows.Forms.Label
        Title8NameLabel = New System.Windows.Forms.Label
        DateTimeViewPositionLabel = New System.Windows.Forms.Label
        Label5 = New System.Windows.Forms.Label
        Label7 = New System.Windows.Forms.Label
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.TblOptionBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MyPNDBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateTime3WitdhNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateTime2WitdhNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateTime1WitdhNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        CType(Me.nudTitle8Witdh, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudTitle7Witdh, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudTitle6Witdh, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudTitle5Witdh, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudTitle4Witdh, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudTitle3Witdh, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudTitle2Witdh, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudTitle1Witdh, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        CType(Me.nudTabWidth, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        CType(Me.FontSize1NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage6.SuspendLayout()
        CType(Me.nudStartWindowManualHeight, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'DateTime1NameLabel
        '
        DateTime1NameLabel.AutoSize = True
        DateTime1NameLabel.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DateTime1NameLabel.Location = New System.Drawing.Point(36, 36)
        DateTime1NameLabel.Name = "DateTime1NameLabel"
        DateTime1NameLabel.Size = New System.Drawing.Size(45, 15)
        DateTime1NameLabel.TabIndex = 3
        DateTime1NameLabel.Text = "日時1"
        '
        'DateTime2NameLabel
        '
        DateTime2NameLabel.AutoSize = True
        DateTime2NameLabel.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DateTime2NameLabel.Location = New System.Drawing.Point(36, 96)
        DateTime2NameLabel.Name = "DateTime2NameLabel"
        DateTime2NameLabel.Size = New System.Drawing.Size(45, 15)
        DateTime2NameLabel.TabIndex = 8
        DateTime2NameLabel.Text = "日時2"
        '
        'DateTime3NameLabel
        '
        DateTime3NameLabel.AutoSize = True
        DateTime3NameLabel.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DateTime3NameLabel.Location = New System.Drawing.Point(36, 156)
        DateTime3NameLabel.Name = "DateTime3NameLabel"
        DateTime3NameLabel.Size = New System.Drawing.Size(45, 15)
        DateTime3NameLabel.TabIndex = 13
        DateTime3NameLabel.Text = "日時3"
        '
        'DateTime1WitdhLabel
        '
        DateTime1WitdhLabel.AutoSize = True
        DateTime1WitdhLabel.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DateTime1WitdhLabel.Location = New System.Drawing.Point(112, 15)
        DateTime1WitdhLabel.Name = "DateTime1WitdhLabel"
        DateTime1WitdhLabel.Size = New System.Drawing.Size(52, 15)
        DateTime1WitdhLabel.TabIndex = 1
        DateTime1WitdhLabel.Text = "項目名"
        '
        'DateTime2WitdhLabel
        '
        DateTime2WitdhLabel.AutoSize = True
        DateTime2WitdhLabel.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DateTime2WitdhLabel.Location = New System.Drawing.Point(216, 15)
        DateTime2WitdhLabel.Name = "DateTime2WitdhLabel"
        DateTime2WitdhLabel.Size = New System.Drawing.Size(37, 15)
        DateTime2WitdhLabel.TabIndex = 2
        DateTime2WitdhLabel.Text = "列幅"
        '
        'Title1NameLabel
        '
        Title1NameLabel.AutoSize = True
        Title1NameLabel.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Title1NameLabel.Location = New System.Drawing.Point(34, 37)
        Title1NameLabel.Name = "Title1NameLabel"
        Title1NameLabel.Size = New System.Drawing.Size(45, 15)
        Title1NameLabel.TabIndex = 3
        Title1NameLabel.Text = "文字1"
        '
        'Title1WitdhLabel
        '
        Title1WitdhLabel.AutoSize = True
        Title1WitdhLabel.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Title1WitdhLabel.Location = New System.Drawing.Point(108, 16)
        Title1WitdhLabel.Name = "Title1WitdhLabel"
        Title1WitdhLabel.Size = New System.Drawing.Size(52, 15)
        Title1WitdhLabel.TabIndex = 1
        Title1WitdhLabel.Text = "項目名"
        '
        'Note1NameLabel
        '
        Note1NameLabel.AutoSize = True
        Note1NameLabel.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Note1NameLabel.Location = New System.Drawing.Point(26, 19)
        Note1NameLabel.Name = "Note1NameLabel"
        Note1NameLabel.Size = New System.Drawing.Size(52, 15)
        Note1NameLabel.TabIndex = 1
        Note1NameLabel.Text = "項目名"
        '
        'Title2NameLabel
        '
        Title2NameLabel.AutoSize = True
        Title2NameLabel.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Title2NameLabel.Location = New System.Drawing.Point(34, 65)
        Title2NameLabel.Name = "Title2NameLabel"
        Title2NameLabel.Size = New System.Drawing.Size(45, 15)
        Title2NameLabel.TabIndex = 6
        Title2NameLabel.Text = "文字2"
        '
        'Title2WitdhLabel
        '
        Title2WitdhLabel.AutoSize = True
        Title2WitdhLabel.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Title2WitdhLabel.Location = New System.Drawing.Point(201, 16)
        Title2WitdhLabel.Name = "Title2WitdhLabel"
        Title2WitdhLabel.Size = New System.Drawing.Size(37, 15)
        Title2WitdhLabel.TabIndex = 2
        Title2WitdhLabel.Text = "列幅"
        '
        'FontBold1Label
        '
        FontBold1Label.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        FontBold1Label.Location = New System.Drawing.Point(6, 104)
        FontBold1Label.Name = "FontBold1Label"
        FontBold1Label.Size = New System.Drawing.Size(99, 20)
        FontBold1Label.TabIndex = 5
        FontBold1Label.Text = "フォントサイズ"
        '
        'FontName1Label
        '
        FontName1Label.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        FontName1Label.Location = New System.Drawing.Point(7, 31)
        FontName1Label.Name = "FontName1Label"
        FontName1Label.Size = New System.Drawing.Size(99, 23)
        FontName1Label.TabIndex = 1
        FontName1Label.Text = "フォント名"
        '
        'SortKey3Label
        '
        SortKey3Label.AutoSize = True
        SortKey3Label.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        SortKey3Label.Location = New System.Drawing.Point(233, 24)
        SortKey3Label.Name = "SortKey3Label"
        SortKey3Label.Size = New System.Drawing.Size(37, 15)
        SortKey3Label.TabIndex = 3
        SortKey3Label.Text = "並替"
        '
        'SortKey2Label
        '
        SortKey2Label.AutoSize = True
        SortKey2Label.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        SortKey2Label.Location = New System.Drawing.Point(112, 24)
        SortKey2Label.Name = "SortKey2Label"
        SortKey2Label.Size = New System.Drawing.Size(37, 15)
        SortKey2Label.TabIndex = 2
        SortKey2Label.Text = "項目"
        '
        'SortKey1Label
        '
        SortKey1Label.AutoSize = True
        SortKey1Label.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        SortKey1Label.Location = New System.Drawing.Point(18, 24)
        SortKey1Label.Name = "SortKey1Label"
        SortKey1Label.Size = New System.Drawing.Size(52, 15)
        SortKey1Label.TabIndex = 1
        SortKey1Label.Text = "優先度"
        '
        'Title3NameLabel
        '
        Title3NameLabel.AutoSize = True
        Title3NameLabel.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Title3NameLabel.Location = New System.Drawing.Point(34, 93)
        Title3NameLabel.Name = "Title3NameLabel"
        Title3NameLabel.Size = New System.Drawing.Size(45, 15)
        Title3NameLabel.TabIndex = 9
        Title3NameLabel.Text = "文字3"
        '
        'Title4NameLabel
        '
        Title4NameLabel.AutoSize = True
        Title4NameLabel.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Title4NameLabel.Location = New System.Drawing.Point(34, 121)
        Title4NameLabel.Name = "Title4NameLabel"
        Title4NameLabel.Size = New System.Drawing.Size(45, 15)
        Title4NameLabel.TabIndex = 12
        Title4NameLabel.Text = "文字4"
        '
        'Title5NameLabel
        '
        Title5NameLabel.AutoSize = True
        Title5NameLabel.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Title5NameLabel.Location = New System.Drawing.Point(34, 149)
        Title5NameLabel.Name = "Title5NameLabel"
        Title5NameLabel.Size = New System.Drawing.Size(45, 15)
        Title5NameLabel.TabIndex = 15
        Title5NameLabel.Text = "文字5"
        '
        'Title6NameLabel
        '
        Title6NameLabel.AutoSize = True
        Title6NameLabel.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Title6NameLabel.Location = New System.Drawing.Point(34, 177)
        Title6NameLabel.Name = "Title6NameLabel"
        Title6NameLabel.Size = New System.Drawing.Size(45, 15)
        Title6NameLabel.TabIndex = 18
        Title6NameLabel.Text = "文字6"
        '
        'DateTime1AutoLabel
        '
        DateTime1AutoLabel.AutoSize = True
        DateTime1AutoLabel.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DateTime1AutoLabel.Location = New System.Drawing.Point(36, 61)
        DateTime1AutoLabel.Name = "DateTime1AutoLabel"
        DateTime1AutoLabel.Size = New System.Drawing.Size(77, 15)
        DateTime1AutoLabel.TabIndex = 6
        DateTime1AutoLabel.Text = "(自動入力)"
        '
        'SortKey3NameLabel
        '
        SortKey3NameLabel.AutoSize = True
        SortKey3NameLabel.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        SortKey3NameLabel.Location = New System.Drawing.Point(18, 115)
        SortKey3NameLabel.Name = "SortKey3NameLabel"
        SortKey3NameLabel.Size = New System.Drawing.Size(47, 15)
        SortKey3NameLabel.TabIndex = 10
        SortKey3NameLabel.Text = "３番目"
        '
        'SortKey2NameLabel
        '
        SortKey2NameLabel.AutoSize = True
        SortKey2NameLabel.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        SortKey2NameLabel.Location = New System.Drawing.Point(18, 86)
        SortKey2NameLabel.Name = "SortKey2NameLabel"
        SortKey2NameLabel.Size = New System.Drawing.Size(47, 15)
        SortKey2NameLabel.TabIndex = 7
        SortKey2NameLabel.Text = "２番目"
        '
        'SortKey1NameLabel
        '
        SortKey1NameLabel.AutoSize = True
        SortKey1NameLabel.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        SortKey1NameLabel.Location = New System.Drawing.Point(18, 55)
        SortKey1NameLabel.Name = "SortKey1NameLabel"
        SortKey1NameLabel.Size = New System.Drawing.Size(47, 15)
        SortKey1NameLabel.TabIndex = 4
        SortKey1NameLabel.Text = "１番目"
        '
        'Template1Label
        '
        Template1Label.AutoSize = True
        Template1Label.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Template1Label.Location = New System.Drawing.Point(11, 44)
        Template1Label.Name = "Template1Label"
        Template1Label.Size = New System.Drawing.Size(67, 15)
        Template1Label.TabIndex = 3
        Template1Label.Text = "初期文字"
        '
        'FontStile1Label
        '
        FontStile1Label.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        FontStile1Label.Location = New System.Drawing.Point(6, 150)
        FontStile1Label.Name = "FontStile1Label"
        FontStile1Label.Size = New System.Drawing.Size(99, 20)
        FontStile1Label.TabIndex = 7
        FontStile1Label.Text = "フォントスタイル"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label1.Location = New System.Drawing.Point(36, 121)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(77, 15)
        Label1.TabIndex = 11
        Label1.Text = "(自動入力)"
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label2.Location = New System.Drawing.Point(36, 181)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(77, 15)
        Label2.TabIndex = 16
        Label2.Text = "(自動入力)"
        '
        'Title7NameLabel
        '
        Title7NameLabel.AutoSize = True
        Title7NameLabel.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Title7NameLabel.Location = New System.Drawing.Point(34, 205)
        Title7NameLabel.Name = "Title7NameLabel"
        Title7NameLabel.Size = New System.Drawing.Size(45, 15)
        Title7NameLabel.TabIndex = 21
        Title7NameLabel.Text = "文字7"
        '
        'Title8NameLabel
        '
        Title8NameLabel.AutoSize = True
        Title8NameLabel.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Title8NameLabel.Location = New System.Drawing.Point(34, 233)
        Title8NameLabel.Name = "Title8NameLabel"
        Title8NameLabel.Size = New System.Drawing.Size(45, 15)
        Title8NameLabel.TabIndex = 24
        Title8NameLabel.Text = "文字8"
        '
        'DateTimeViewPositionLabel
        '
        DateTimeViewPositionLabel.AutoSize = True
        DateTimeViewPositionLabel.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DateTimeViewPositionLabel.Location = New System.Drawing.Point(14, 255)
        DateTimeViewPositionLabel.Name = "DateTimeViewPositionLabel"
        DateTimeViewPositionLabel.Size = New System.Drawing.Size(67, 15)
        DateTimeViewPositionLabel.TabIndex = 19
        DateTimeViewPositionLabel.Text = "項目位置"
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label5.Location = New System.Drawing.Point(18, 144)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(47, 15)
        Label5.TabIndex = 13
        Label5.Text = "４番目"
        '
        'Label7
        '
        Label7.AutoSize = True
        Label7.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label7.Location = New System.Drawing.Point(18, 173)
        Label7.Name = "Label7"
        Label7.Size = New System.Drawing.Size(47, 15)
        Label7.TabIndex = 16
        Label7.Text = "５番目"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Location = New System.Drawing.Point(0, 31)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(305, 323)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.AutoScroll = True
        Me.TabPage1.Controls.Add(DateTimeViewPositionLabel)
        Me.TabPage1.Controls.Add(Me.DateTimeViewPositionComboBox)
        Me.TabPage1.Controls.Add(Me.btnDateWidth)
        Me.TabPage1.Controls.Add(Label2)
        Me.TabPage1.Controls.Add(Label1)
        Me.TabPage1.Controls.Add(Me.cbxDateTime3Auto)
        Me.TabPage1.Controls.Add(Me.cbxDateTime2Auto)
        Me.TabPage1.Controls.Add(DateTime1AutoLabel)
        Me.TabPage1.Controls.Add(Me.cbxDateTime1Auto)
        Me.TabPage1.Controls.Add(Me.tbxDateTime3Name)
        Me.TabPage1.Controls.Add(Me.tbxDateTime2Name)
        Me.TabPage1.Controls.Add(Me.tbxDateTime1Name)
        Me.TabPage1.Controls.Add(Me.DateTime3WitdhNumericUpDown)
        Me.TabPage1.Controls.Add(DateTime2WitdhLabel)
        Me.TabPage1.Controls.Add(Me.DateTime2WitdhNumericUpDown)
        Me.TabPage1.Controls.Add(DateTime1WitdhLabel)
        Me.TabPage1.Controls.Add(Me.DateTime1WitdhNumericUpDown)
        Me.TabPage1.Controls.Add(DateTime3NameLabel)
        Me.TabPage1.Controls.Add(DateTime2NameLabel)
        Me.TabPage1.Controls.Add(DateTime1NameLabel)
        Me.TabPage1.Location = New System.Drawing.Point(4, 21)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(297, 298)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "日時"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'DateTimeViewPositionComboBox
        '
        Me.DateTimeViewPositionComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblOptionBindingSource, "DateTimeViewPosition", True))
        Me.DateTimeViewPositionComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.DateTimeViewPositionComboBox.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.DateTimeViewPositionComboBox.FormattingEnabled = True
        Me.DateTimeViewPositionComboBox.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.DateTimeViewPositionComboBox.Items.AddRange(New Object() {"最初", "中間", "最後"})
        Me.DateTimeViewPositionComboBox.Location = New System.Drawing.Point(87, 252)
        Me.DateTimeViewPositionComboBox.Name = "DateTimeViewPositionComboBox"
        Me.DateTimeViewPositionComboBox.Size = New System.Drawing.Size(188, 23)
        Me.DateTimeViewPositionComboBox.TabIndex = 20
        '
        'TblOptionBindingSource
        '
        Me.TblOptionBindingSource.DataMember = "tblOption"
        Me.TblOptionBindingSource.DataSource = Me.MyPNDBDataSet
        '
        'MyPNDBDataSet
        '
        Me.MyPNDBDataSet.DataSetName = "myPNDBDataSet"
        Me.MyPNDBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'btnDateWidth
        '
        Me.btnDateWidth.Location = New System.Drawing.Point(210, 199)
        Me.btnDateWidth.Name = "btnDateWidth"
        Me.btnDateWidth.Size = New System.Drawing.Size(65, 23)
        Me.btnDateWidth.TabIndex = 18
        Me.btnDateWidth.Text = "取得"
        Me.btnDateWidth.UseVisualStyleBackColor = True
        '
        'cbxDateTime3Auto
        '
        Me.cbxDateTime3Auto.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblOptionBindingSource, "DateTime3Auto", True))
        Me.cbxDateTime3Auto.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxDateTime3Auto.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cbxDateTime3Auto.FormattingEnabled = True
        Me.cbxDateTime3Auto.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.cbxDateTime3Auto.Items.AddRange(New Object() {"しない", "更新時", "作成時"})
        Me.cbxDateTime3Auto.Location = New System.Drawing.Point(119, 178)
        Me.cbxDateTime3Auto.Name = "cbxDateTime3Auto"
        Me.cbxDateTime3Auto.Size = New System.Drawing.Size(85, 23)
        Me.cbxDateTime3Auto.TabIndex = 17
        '
        'cbxDateTime2Auto
        '
        Me.cbxDateTime2Auto.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblOptionBindingSource, "DateTime2Auto", True))
        Me.cbxDateTime2Auto.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxDateTime2Auto.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cbxDateTime2Auto.FormattingEnabled = True
        Me.cbxDateTime2Auto.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.cbxDateTime2Auto.Items.AddRange(New Object() {"しない", "更新時", "作成時"})
        Me.cbxDateTime2Auto.Location = New System.Drawing.Point(119, 118)
        Me.cbxDateTime2Auto.Name = "cbxDateTime2Auto"
        Me.cbxDateTime2Auto.Size = New System.Drawing.Size(85, 23)
        Me.cbxDateTime2Auto.TabIndex = 12
        '
        'cbxDateTime1Auto
        '
        Me.cbxDateTime1Auto.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblOptionBindingSource, "DateTime1Auto", True))
        Me.cbxDateTime1Auto.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxDateTime1Auto.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cbxDateTime1Auto.FormattingEnabled = True
        Me.cbxDateTime1Auto.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.cbxDateTime1Auto.Items.AddRange(New Object() {"しない", "更新時", "作成時"})
        Me.cbxDateTime1Auto.Location = New System.Drawing.Point(119, 58)
        Me.cbxDateTime1Auto.Name = "cbxDateTime1Auto"
        Me.cbxDateTime1Auto.Size = New System.Drawing.Size(85, 23)
        Me.cbxDateTime1Auto.TabIndex = 7
        '
        'tbxDateTime3Name
        '
        Me.tbxDateTime3Name.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblOptionBindingSource, "DateTime3Name", True))
        Me.tbxDateTime3Name.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tbxDateTime3Name.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.tbxDateTime3Name.Location = New System.Drawing.Point(87, 153)
        Me.tbxDateTime3Name.MaxLength = 10
        Me.tbxDateTime3Name.Name = "tbxDateTime3Name"
        Me.tbxDateTime3Name.Size = New System.Drawing.Size(117, 22)
        Me.tbxDateTime3Name.TabIndex = 14
        '
        'tbxDateTime2Name
        '
        Me.tbxDateTime2Name.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblOptionBindingSource, "DateTime2Name", True))
        Me.tbxDateTime2Name.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tbxDateTime2Name.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.tbxDateTime2Name.Location = New System.Drawing.Point(87, 93)
        Me.tbxDateTime2Name.MaxLength = 10
        Me.tbxDateTime2Name.Name = "tbxDateTime2Name"
        Me.tbxDateTime2Name.Size = New System.Drawing.Size(117, 22)
        Me.tbxDateTime2Name.TabIndex = 9
        '
        'tbxDateTime1Name
        '
        Me.tbxDateTime1Name.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblOptionBindingSource, "DateTime1Name", True))
        Me.tbxDateTime1Name.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tbxDateTime1Name.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.tbxDateTime1Name.Location = New System.Drawing.Point(87, 33)
        Me.tbxDateTime1Name.MaxLength = 10
        Me.tbxDateTime1Name.Name = "tbxDateTime1Name"
        Me.tbxDateTime1Name.Size = New System.Drawing.Size(117, 22)
        Me.tbxDateTime1Name.TabIndex = 4
        '
        'DateTime3WitdhNumericUpDown
        '
        Me.DateTime3WitdhNumericUpDown.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TblOptionBindingSource, "DateTime3WitdhPC", True))
        Me.DateTime3WitdhNumericUpDown.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.DateTime3WitdhNumericUpDown.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.DateTime3WitdhNumericUpDown.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.DateTime3WitdhNumericUpDown.Location = New System.Drawing.Point(210, 153)
        Me.DateTime3WitdhNumericUpDown.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.DateTime3WitdhNumericUpDown.Name = "DateTime3WitdhNumericUpDown"
        Me.DateTime3WitdhNumericUpDown.Size = New System.Drawing.Size(65, 22)
        Me.DateTime3WitdhNumericUpDown.TabIndex = 15
        '
        'DateTime2WitdhNumericUpDown
        '
        Me.DateTime2WitdhNumericUpDown.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TblOptionBindingSource, "DateTime2WitdhPC", True))
        Me.DateTime2WitdhNumericUpDown.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.DateTime2WitdhNumericUpDown.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.DateTime2WitdhNumericUpDown.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.DateTime2WitdhNumericUpDown.Location = New System.Drawing.Point(210, 93)
        Me.DateTime2WitdhNumericUpDown.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.DateTime2WitdhNumericUpDown.Name = "DateTime2WitdhNumericUpDown"
        Me.DateTime2WitdhNumericUpDown.Size = New System.Drawing.Size(65, 22)
        Me.DateTime2WitdhNumericUpDown.TabIndex = 10
        '
        'DateTime1WitdhNumericUpDown
        '
        Me.DateTime1WitdhNumericUpDown.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TblOptionBindingSource, "DateTime1WitdhPC", True))
        Me.DateTime1WitdhNumericUpDown.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.DateTime1WitdhNumericUpDown.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.DateTime1WitdhNumericUpDown.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.DateTime1WitdhNumericUpDown.Location = New System.Drawing.Point(210, 33)
        Me.DateTime1WitdhNumericUpDown.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.DateTime1WitdhNumericUpDown.Name = "DateTime1WitdhNumericUpDown"
        Me.DateTime1WitdhNumericUpDown.Size = New System.Drawing.Size(65, 22)
        Me.DateTime1WitdhNumericUpDown.TabIndex = 5
        '
        'TabPage2
        '
        Me.TabPage2.AutoScroll = True
        Me.TabPage2.Controls.Add(Me.btnTextWidth)
        Me.TabPage2.Controls.Add(Me.nudTitle8Witdh)
        Me.TabPage2.Controls.Add(Me.nudTitle7Witdh)
        Me.TabPage2.Controls.Add(Title8NameLabel)
        Me.TabPage2.Controls.Add(Me.tbxTitle8Name)
        Me.TabPage2.Controls.Add(Title7NameLabel)
        Me.TabPage2.Controls.Add(Me.tbxTitle7Name)
        Me.TabPage2.Controls.Add(Me.nudTitle6Witdh)
        Me.TabPage2.Controls.Add(Me.nudTitle5Witdh)
        Me.TabPage2.Controls.Add(Me.nudTitle4Witdh)
        Me.TabPage2.Controls.Add(Me.nudTitle3Witdh)
        Me.TabPage2.Controls.Add(Title2WitdhLabel)
        Me.TabPage2.Controls.Add(Me.nudTitle2Witdh)
        Me.TabPage2.Controls.Add(Title1WitdhLabel)
        Me.TabPage2.Controls.Add(Me.nudTitle1Witdh)
        Me.TabPage2.Controls.Add(Title6NameLabel)
        Me.TabPage2.Controls.Add(Me.tbxTitle6Name)
        Me.TabPage2.Controls.Add(Title5NameLabel)
        Me.TabPage2.Controls.Add(Me.tbxTitle5Name)
        Me.TabPage2.Controls.Add(Title4NameLabel)
        Me.TabPage2.Controls.Add(Me.tbxTitle4Name)
        Me.TabPage2.Controls.Add(Title3NameLabel)
        Me.TabPage2.Controls.Add(Me.tbxTitle3Name)
        Me.TabPage2.Controls.Add(Title2NameLabel)
        Me.TabPage2.Controls.Add(Me.tbxTitle2Name)
        Me.TabPage2.Controls.Add(Title1NameLabel)
        Me.TabPage2.Controls.Add(Me.tbxTitle1Name)
        Me.TabPage2.Location = New System.Drawing.Point(4, 21)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(297, 298)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "文字"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'btnTextWidth
        '
        Me.btnTextWidth.Location = New System.Drawing.Point(191, 258)
        Me.btnTextWidth.Name = "btnTextWidth"
        Me.btnTextWidth.Size = New System.Drawing.Size(57, 24)
        Me.btnTextWidth.TabIndex = 27
        Me.btnTextWidth.Text = "取得"
        Me.btnTextWidth.UseVisualStyleBackColor = True
        '
        'nudTitle8Witdh
        '
        Me.nudTitle8Witdh.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TblOptionBindingSource, "Title8WitdhPC", True))
        Me.nudTitle8Witdh.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.nudTitle8Witdh.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.nudTitle8Witdh.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.nudTitle8Witdh.Location = New System.Drawing.Point(191, 230)
        Me.nudTitle8Witdh.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.nudTitle8Witdh.Name = "nudTitle8Witdh"
        Me.nudTitle8Witdh.Size = New System.Drawing.Size(57, 22)
        Me.nudTitle8Witdh.TabIndex = 26
        '
        'nudTitle7Witdh
        '
        Me.nudTitle7Witdh.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TblOptionBindingSource, "Title7WitdhPC", True))
        Me.nudTitle7Witdh.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.nudTitle7Witdh.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.nudTitle7Witdh.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.nudTitle7Witdh.Location = New System.Drawing.Point(191, 202)
        Me.nudTitle7Witdh.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.nudTitle7Witdh.Name = "nudTitle7Witdh"
        Me.nudTitle7Witdh.Size = New System.Drawing.Size(57, 22)
        Me.nudTitle7Witdh.TabIndex = 23
        '
        'tbxTitle8Name
        '
        Me.tbxTitle8Name.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblOptionBindingSource, "Title8Name", True))
        Me.tbxTitle8Name.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tbxTitle8Name.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.tbxTitle8Name.Location = New System.Drawing.Point(85, 230)
        Me.tbxTitle8Name.MaxLength = 10
        Me.tbxTitle8Name.Name = "tbxTitle8Name"
        Me.tbxTitle8Name.Size = New System.Drawing.Size(100, 22)
        Me.tbxTitle8Name.TabIndex = 25
        '
        'tbxTitle7Name
        '
        Me.tbxTitle7Name.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblOptionBindingSource, "Title7Name", True))
        Me.tbxTitle7Name.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tbxTitle7Name.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.tbxTitle7Name.Location = New System.Drawing.Point(85, 202)
        Me.tbxTitle7Name.MaxLength = 10
        Me.tbxTitle7Name.Name = "tbxTitle7Name"
        Me.tbxTitle7Name.Size = New System.Drawing.Size(100, 22)
        Me.tbxTitle7Name.TabIndex = 22
        '
        'nudTitle6Witdh
        '
        Me.nudTitle6Witdh.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TblOptionBindingSource, "Title6WitdhPC", True))
        Me.nudTitle6Witdh.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.nudTitle6Witdh.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.nudTitle6Witdh.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.nudTitle6Witdh.Location = New System.Drawing.Point(191, 174)
        Me.nudTitle6Witdh.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.nudTitle6Witdh.Name = "nudTitle6Witdh"
        Me.nudTitle6Witdh.Size = New System.Drawing.Size(57, 22)
        Me.nudTitle6Witdh.TabIndex = 20
        '
        'nudTitle5Witdh
        '
        Me.nudTitle5Witdh.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TblOptionBindingSource, "Title5WitdhPC", True))
        Me.nudTitle5Witdh.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.nudTitle5Witdh.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.nudTitle5Witdh.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.nudTitle5Witdh.Location = New System.Drawing.Point(191, 146)
        Me.nudTitle5Witdh.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.nudTitle5Witdh.Name = "nudTitle5Witdh"
        Me.nudTitle5Witdh.Size = New System.Drawing.Size(57, 22)
        Me.nudTitle5Witdh.TabIndex = 17
        '
        'nudTitle4Witdh
        '
        Me.nudTitle4Witdh.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TblOptionBindingSource, "Title4WitdhPC", True))
        Me.nudTitle4Witdh.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.nudTitle4Witdh.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.nudTitle4Witdh.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.nudTitle4Witdh.Location = New System.Drawing.Point(191, 119)
        Me.nudTitle4Witdh.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.nudTitle4Witdh.Name = "nudTitle4Witdh"
        Me.nudTitle4Witdh.Size = New System.Drawing.Size(57, 22)
        Me.nudTitle4Witdh.TabIndex = 14
        '
        'nudTitle3Witdh
        '
        Me.nudTitle3Witdh.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TblOptionBindingSource, "Title3WitdhPC", True))
        Me.nudTitle3Witdh.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.nudTitle3Witdh.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.nudTitle3Witdh.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.nudTitle3Witdh.Location = New System.Drawing.Point(191, 90)
        Me.nudTitle3Witdh.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.nudTitle3Witdh.Name = "nudTitle3Witdh"
        Me.nudTitle3Witdh.Size = New System.Drawing.Size(57, 22)
        Me.nudTitle3Witdh.TabIndex = 11
        '
        'nudTitle2Witdh
        '
        Me.nudTitle2Witdh.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TblOptionBindingSource, "Title2WitdhPC", True))
        Me.nudTitle2Witdh.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.nudTitle2Witdh.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.nudTitle2Witdh.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.nudTitle2Witdh.Location = New System.Drawing.Point(191, 62)
        Me.nudTitle2Witdh.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.nudTitle2Witdh.Name = "nudTitle2Witdh"
        Me.nudTitle2Witdh.Size = New System.Drawing.Size(57, 22)
        Me.nudTitle2Witdh.TabIndex = 8
        '
        'nudTitle1Witdh
        '
        Me.nudTitle1Witdh.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TblOptionBindingSource, "Title1WitdhPC", True))
        Me.nudTitle1Witdh.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.nudTitle1Witdh.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.nudTitle1Witdh.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.nudTitle1Witdh.Location = New System.Drawing.Point(191, 35)
        Me.nudTitle1Witdh.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.nudTitle1Witdh.Name = "nudTitle1Witdh"
        Me.nudTitle1Witdh.Size = New System.Drawing.Size(57, 22)
        Me.nudTitle1Witdh.TabIndex = 5
        '
        'tbxTitle6Name
        '
        Me.tbxTitle6Name.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblOptionBindingSource, "Title6Name", True))
        Me.tbxTitle6Name.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tbxTitle6Name.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.tbxTitle6Name.Location = New System.Drawing.Point(85, 174)
        Me.tbxTitle6Name.MaxLength = 10
        Me.tbxTitle6Name.Name = "tbxTitle6Name"
        Me.tbxTitle6Name.Size = New System.Drawing.Size(100, 22)
        Me.tbxTitle6Name.TabIndex = 19
        '
        'tbxTitle5Name
        '
        Me.tbxTitle5Name.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblOptionBindingSource, "Title5Name", True))
        Me.tbxTitle5Name.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tbxTitle5Name.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.tbxTitle5Name.Location = New System.Drawing.Point(85, 146)
        Me.tbxTitle5Name.MaxLength = 10
        Me.tbxTitle5Name.Name = "tbxTitle5Name"
        Me.tbxTitle5Name.Size = New System.Drawing.Size(100, 22)
        Me.tbxTitle5Name.TabIndex = 16
        '
        'tbxTitle4Name
        '
        Me.tbxTitle4Name.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblOptionBindingSource, "Title4Name", True))
        Me.tbxTitle4Name.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tbxTitle4Name.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.tbxTitle4Name.Location = New System.Drawing.Point(85, 118)
        Me.tbxTitle4Name.MaxLength = 10
        Me.tbxTitle4Name.Name = "tbxTitle4Name"
        Me.tbxTitle4Name.Size = New System.Drawing.Size(100, 22)
        Me.tbxTitle4Name.TabIndex = 13
        '
        'tbxTitle3Name
        '
        Me.tbxTitle3Name.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblOptionBindingSource, "Title3Name", True))
        Me.tbxTitle3Name.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tbxTitle3Name.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.tbxTitle3Name.Location = New System.Drawing.Point(85, 90)
        Me.tbxTitle3Name.MaxLength = 10
        Me.tbxTitle3Name.Name = "tbxTitle3Name"
        Me.tbxTitle3Name.Size = New System.Drawing.Size(100, 22)
        Me.tbxTitle3Name.TabIndex = 10
        '
        'tbxTitle2Name
        '
        Me.tbxTitle2Name.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblOptionBindingSource, "Title2Name", True))
        Me.tbxTitle2Name.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tbxTitle2Name.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.tbxTitle2Name.Location = New System.Drawing.Point(85, 62)
        Me.tbxTitle2Name.MaxLength = 10
        Me.tbxTitle2Name.Name = "tbxTitle2Name"
        Me.tbxTitle2Name.Size = New System.Drawing.Size(100, 22)
        Me.tbxTitle2Name.TabIndex = 7
        '
        'tbxTitle1Name
        '
        Me.tbxTitle1Name.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblOptionBindingSource, "Title1Name", True))
        Me.tbxTitle1Name.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tbxTitle1Name.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.tbxTitle1Name.Location = New System.Drawing.Point(85, 34)
        Me.tbxTitle1Name.MaxLength = 10
        Me.tbxTitle1Name.Name = "tbxTitle1Name"
        Me.tbxTitle1Name.Size = New System.Drawing.Size(100, 22)
        Me.tbxTitle1Name.TabIndex = 4
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.Label13)
        Me.TabPage3.Controls.Add(Me.Label12)
        Me.TabPage3.Controls.Add(Me.nudTabWidth)
        Me.TabPage3.Controls.Add(Note1NameLabel)
        Me.TabPage3.Controls.Add(Me.Note1NameTextBox)
        Me.TabPage3.Controls.Add(Template1Label)
        Me.TabPage3.Controls.Add(Me.Template1TextBox)
        Me.TabPage3.Location = New System.Drawing.Point(4, 21)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(297, 298)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "メモ"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label13.Location = New System.Drawing.Point(197, 262)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(92, 15)
        Me.Label13.TabIndex = 7
        Me.Label13.Text = "(半角文字数)"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label12.Location = New System.Drawing.Point(33, 262)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(45, 15)
        Me.Label12.TabIndex = 5
        Me.Label12.Text = "Tab幅"
        '
        'nudTabWidth
        '
        Me.nudTabWidth.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TblOptionBindingSource, "NoteNameViewText1", True))
        Me.nudTabWidth.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.nudTabWidth.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.nudTabWidth.Location = New System.Drawing.Point(89, 260)
        Me.nudTabWidth.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.nudTabWidth.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudTabWidth.Name = "nudTabWidth"
        Me.nudTabWidth.Size = New System.Drawing.Size(102, 22)
        Me.nudTabWidth.TabIndex = 6
        Me.nudTabWidth.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nudTabWidth.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Note1NameTextBox
        '
        Me.Note1NameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblOptionBindingSource, "Note1Name", True))
        Me.Note1NameTextBox.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Note1NameTextBox.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.Note1NameTextBox.Location = New System.Drawing.Point(89, 16)
        Me.Note1NameTextBox.MaxLength = 10
        Me.Note1NameTextBox.Name = "Note1NameTextBox"
        Me.Note1NameTextBox.Size = New System.Drawing.Size(200, 22)
        Me.Note1NameTextBox.TabIndex = 2
        '
        'Template1TextBox
        '
        Me.Template1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblOptionBindingSource, "Template1", True))
        Me.Template1TextBox.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Template1TextBox.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.Template1TextBox.Location = New System.Drawing.Point(89, 44)
        Me.Template1TextBox.MaxLength = 100
        Me.Template1TextBox.Multiline = True
        Me.Template1TextBox.Name = "Template1TextBox"
        Me.Template1TextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Template1TextBox.Size = New System.Drawing.Size(200, 210)
        Me.Template1TextBox.TabIndex = 4
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.cbxSortKey5)
        Me.TabPage4.Controls.Add(Label7)
        Me.TabPage4.Controls.Add(Me.cbxSortKey5Name)
        Me.TabPage4.Controls.Add(Me.cbxSortKey4)
        Me.TabPage4.Controls.Add(Label5)
        Me.TabPage4.Controls.Add(Me.cbxSortKey4Name)
        Me.TabPage4.Controls.Add(SortKey3Label)
        Me.TabPage4.Controls.Add(Me.cbxSortKey3)
        Me.TabPage4.Controls.Add(SortKey2Label)
        Me.TabPage4.Controls.Add(Me.cbxSortKey2)
        Me.TabPage4.Controls.Add(SortKey1Label)
        Me.TabPage4.Controls.Add(Me.cbxSortKey1)
        Me.TabPage4.Controls.Add(SortKey3NameLabel)
        Me.TabPage4.Controls.Add(Me.cbxSortKey3Name)
        Me.TabPage4.Controls.Add(SortKey2NameLabel)
        Me.TabPage4.Controls.Add(Me.cbxSortKey2Name)
        Me.TabPage4.Controls.Add(SortKey1NameLabel)
        Me.TabPage4.Controls.Add(Me.cbxSortKey1Name)
        Me.TabPage4.Location = New System.Drawing.Point(4, 21)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(297, 298)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "並替"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'cbxSortKey5
        '
        Me.cbxSortKey5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblOptionBindingSource, "TitleNameViewText2", True))
        Me.cbxSortKey5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxSortKey5.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cbxSortKey5.FormattingEnabled = True
        Me.cbxSortKey5.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.cbxSortKey5.Items.AddRange(New Object() {"昇順", "降順"})
        Me.cbxSortKey5.Location = New System.Drawing.Point(214, 170)
        Me.cbxSortKey5.Name = "cbxSortKey5"
        Me.cbxSortKey5.Size = New System.Drawing.Size(71, 23)
        Me.cbxSortKey5.TabIndex = 18
        '
        'cbxSortKey5Name
        '
        Me.cbxSortKey5Name.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblOptionBindingSource, "TitleNameViewText1", True))
        Me.cbxSortKey5Name.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxSortKey5Name.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cbxSortKey5Name.FormattingEnabled = True
        Me.cbxSortKey5Name.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.cbxSortKey5Name.Items.AddRange(New Object() {"", "日時1", "日時2", "日時3", "文字1", "文字2", "文字3", "文字4", "文字5", "文字6", "文字7", "文字8"})
        Me.cbxSortKey5Name.Location = New System.Drawing.Point(76, 170)
        Me.cbxSortKey5Name.Name = "cbxSortKey5Name"
        Me.cbxSortKey5Name.Size = New System.Drawing.Size(121, 23)
        Me.cbxSortKey5Name.TabIndex = 17
        '
        'cbxSortKey4
        '
        Me.cbxSortKey4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblOptionBindingSource, "DateTimeNameViewText2", True))
        Me.cbxSortKey4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxSortKey4.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cbxSortKey4.FormattingEnabled = True
        Me.cbxSortKey4.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.cbxSortKey4.Items.AddRange(New Object() {"昇順", "降順"})
        Me.cbxSortKey4.Location = New System.Drawing.Point(214, 141)
        Me.cbxSortKey4.Name = "cbxSortKey4"
        Me.cbxSortKey4.Size = New System.Drawing.Size(71, 23)
        Me.cbxSortKey4.TabIndex = 15
        '
        'cbxSortKey4Name
        '
        Me.cbxSortKey4Name.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblOptionBindingSource, "DateTimeNameViewText1", True))
        Me.cbxSortKey4Name.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxSortKey4Name.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cbxSortKey4Name.FormattingEnabled = True
        Me.cbxSortKey4Name.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.cbxSortKey4Name.Items.AddRange(New Object() {"", "日時1", "日時2", "日時3", "文字1", "文字2", "文字3", "文字4", "文字5", "文字6", "文字7", "文字8"})
        Me.cbxSortKey4Name.Location = New System.Drawing.Point(76, 141)
        Me.cbxSortKey4Name.Name = "cbxSortKey4Name"
        Me.cbxSortKey4Name.Size = New System.Drawing.Size(121, 23)
        Me.cbxSortKey4Name.TabIndex = 14
        '
        'cbxSortKey3
        '
        Me.cbxSortKey3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblOptionBindingSource, "SortKey3", True))
        Me.cbxSortKey3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxSortKey3.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cbxSortKey3.FormattingEnabled = True
        Me.cbxSortKey3.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.cbxSortKey3.Items.AddRange(New Object() {"昇順", "降順"})
        Me.cbxSortKey3.Location = New System.Drawing.Point(214, 112)
        Me.cbxSortKey3.Name = "cbxSortKey3"
        Me.cbxSortKey3.Size = New System.Drawing.Size(71, 23)
        Me.cbxSortKey3.TabIndex = 12
        '
        'cbxSortKey2
        '
        Me.cbxSortKey2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblOptionBindingSource, "SortKey2", True))
        Me.cbxSortKey2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxSortKey2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cbxSortKey2.FormattingEnabled = True
        Me.cbxSortKey2.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.cbxSortKey2.Items.AddRange(New Object() {"昇順", "降順"})
        Me.cbxSortKey2.Location = New System.Drawing.Point(214, 83)
        Me.cbxSortKey2.Name = "cbxSortKey2"
        Me.cbxSortKey2.Size = New System.Drawing.Size(71, 23)
        Me.cbxSortKey2.TabIndex = 9
        '
        'cbxSortKey1
        '
        Me.cbxSortKey1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblOptionBindingSource, "SortKey1", True))
        Me.cbxSortKey1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxSortKey1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cbxSortKey1.FormattingEnabled = True
        Me.cbxSortKey1.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.cbxSortKey1.Items.AddRange(New Object() {"昇順", "降順"})
        Me.cbxSortKey1.Location = New System.Drawing.Point(214, 52)
        Me.cbxSortKey1.Name = "cbxSortKey1"
        Me.cbxSortKey1.Size = New System.Drawing.Size(71, 23)
        Me.cbxSortKey1.TabIndex = 6
        '
        'cbxSortKey3Name
        '
        Me.cbxSortKey3Name.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblOptionBindingSource, "SortKey3Name", True))
        Me.cbxSortKey3Name.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxSortKey3Name.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cbxSortKey3Name.FormattingEnabled = True
        Me.cbxSortKey3Name.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.cbxSortKey3Name.Items.AddRange(New Object() {"", "日時1", "日時2", "日時3", "文字1", "文字2", "文字3", "文字4", "文字5", "文字6", "文字7", "文字8"})
        Me.cbxSortKey3Name.Location = New System.Drawing.Point(76, 112)
        Me.cbxSortKey3Name.Name = "cbxSortKey3Name"
        Me.cbxSortKey3Name.Size = New System.Drawing.Size(121, 23)
        Me.cbxSortKey3Name.TabIndex = 11
        '
        'cbxSortKey2Name
        '
        Me.cbxSortKey2Name.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblOptionBindingSource, "SortKey2Name", True))
        Me.cbxSortKey2Name.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxSortKey2Name.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cbxSortKey2Name.FormattingEnabled = True
        Me.cbxSortKey2Name.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.cbxSortKey2Name.Items.AddRange(New Object() {"", "日時1", "日時2", "日時3", "文字1", "文字2", "文字3", "文字4", "文字5", "文字6", "文字7", "文字8"})
        Me.cbxSortKey2Name.Location = New System.Drawing.Point(76, 83)
        Me.cbxSortKey2Name.Name = "cbxSortKey2Name"
        Me.cbxSortKey2Name.Size = New System.Drawing.Size(121, 23)
        Me.cbxSortKey2Name.TabIndex = 8
        '
        'cbxSortKey1Name
        '
        Me.cbxSortKey1Name.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblOptionBindingSource, "SortKey1Name", True))
        Me.cbxSortKey1Name.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxSortKey1Name.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cbxSortKey1Name.FormattingEnabled = True
        Me.cbxSortKey1Name.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.cbxSortKey1Name.Items.AddRange(New Object() {"", "日時1", "日時2", "日時3", "文字1", "文字2", "文字3", "文字4", "文字5", "文字6", "文字7", "文字8"})
        Me.cbxSortKey1Name.Location = New System.Drawing.Point(76, 52)
        Me.cbxSortKey1Name.Name = "cbxSortKey1Name"
        Me.cbxSortKey1Name.Size = New System.Drawing.Size(121, 23)
        Me.cbxSortKey1Name.TabIndex = 5
        '
        'TabPage5
        '
        Me.TabPage5.AutoScroll = True
        Me.TabPage5.Controls.Add(Me.btnFontDel)
        Me.TabPage5.Controls.Add(Me.btnFontAdd)
        Me.TabPage5.Controls.Add(FontStile1Label)
        Me.TabPage5.Controls.Add(Me.FontStile1ComboBox)
        Me.TabPage5.Controls.Add(FontBold1Label)
        Me.TabPage5.Controls.Add(Me.FontSize1NumericUpDown)
        Me.TabPage5.Controls.Add(FontName1Label)
        Me.TabPage5.Controls.Add(Me.cmbFontName1)
        Me.TabPage5.Location = New System.Drawing.Point(4, 21)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(297, 298)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "書式"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'btnFontDel
        '
        Me.btnFontDel.Location = New System.Drawing.Point(199, 58)
        Me.btnFontDel.Name = "btnFontDel"
        Me.btnFontDel.Size = New System.Drawing.Size(76, 23)
        Me.btnFontDel.TabIndex = 4
        Me.btnFontDel.Text = "削除"
        Me.btnFontDel.UseVisualStyleBackColor = True
        '
        'btnFontAdd
        '
        Me.btnFontAdd.Location = New System.Drawing.Point(111, 58)
        Me.btnFontAdd.Name = "btnFontAdd"
        Me.btnFontAdd.Size = New System.Drawing.Size(76, 23)
        Me.btnFontAdd.TabIndex = 3
        Me.btnFontAdd.Text = "追加"
        Me.btnFontAdd.UseVisualStyleBackColor = True
        '
        'FontStile1ComboBox
        '
        Me.FontStile1ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblOptionBindingSource, "FontStile1PC", True))
        Me.FontStile1ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.FontStile1ComboBox.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FontStile1ComboBox.FormattingEnabled = True
        Me.FontStile1ComboBox.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.FontStile1ComboBox.Items.AddRange(New Object() {"標準", "太字", "斜体"})
        Me.FontStile1ComboBox.Location = New System.Drawing.Point(111, 150)
        Me.FontStile1ComboBox.Name = "FontStile1ComboBox"
        Me.FontStile1ComboBox.Size = New System.Drawing.Size(76, 23)
        Me.FontStile1ComboBox.TabIndex = 8
        '
        'FontSize1NumericUpDown
        '
        Me.FontSize1NumericUpDown.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TblOptionBindingSource, "FontSize1PC", True))
        Me.FontSize1NumericUpDown.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FontSize1NumericUpDown.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.FontSize1NumericUpDown.Location = New System.Drawing.Point(111, 102)
        Me.FontSize1NumericUpDown.Name = "FontSize1NumericUpDown"
        Me.FontSize1NumericUpDown.Size = New System.Drawing.Size(76, 22)
        Me.FontSize1NumericUpDown.TabIndex = 6
        '
        'cmbFontName1
        '
        Me.cmbFontName1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblOptionBindingSource, "FontName1PC", True))
        Me.cmbFontName1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbFontName1.FormattingEnabled = True
        Me.cmbFontName1.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.cmbFontName1.Location = New System.Drawing.Point(111, 28)
        Me.cmbFontName1.MaxLength = 20
        Me.cmbFontName1.Name = "cmbFontName1"
        Me.cmbFontName1.Size = New System.Drawing.Size(164, 23)
        Me.cmbFontName1.TabIndex = 2
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.lblStartWindowManualHeight)
        Me.TabPage6.Controls.Add(Me.lblStartWindowManualPosition)
        Me.TabPage6.Controls.Add(Me.nudStartWindowManualHeight)
        Me.TabPage6.Controls.Add(Me.cmbStartWindowManualPosition)
        Me.TabPage6.Controls.Add(Me.lblWindowPosition)
        Me.TabPage6.Controls.Add(Me.chkWindowAutoWidth)
        Me.TabPage6.Controls.Add(Me.chkWindowMode)
        Me.TabPage6.Controls.Add(Me.Label6)
        Me.TabPage6.Controls.Add(Me.txbRegiKey)
        Me.TabPage6.Controls.Add(Me.lblRegist)
        Me.TabPage6.Controls.Add(Me.Label4)
        Me.TabPage6.Controls.Add(Me.rbtOpenSelect)
        Me.TabPage6.Controls.Add(Me.rbtOpenAuto)
        Me.TabPage6.Controls.Add(Me.Label3)
        Me.TabPage6.Location = New System.Drawing.Point(4, 21)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(297, 298)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "起動"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'lblStartWindowManualHeight
        '
        Me.lblStartWindowManualHeight.AutoSize = True
        Me.lblStartWindowManualHeight.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblStartWindowManualHeight.Location = New System.Drawing.Point(185, 146)
        Me.lblStartWindowManualHeight.Name = "lblStartWindowManualHeight"
        Me.lblStartWindowManualHeight.Size = New System.Drawing.Size(32, 15)
        Me.lblStartWindowManualHeight.TabIndex = 9
        Me.lblStartWindowManualHeight.Text = "高さ"
        '
        'lblStartWindowManualPosition
        '
        Me.lblStartWindowManualPosition.AutoSize = True
        Me.lblStartWindowManualPosition.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblStartWindowManualPosition.Location = New System.Drawing.Point(49, 146)
        Me.lblStartWindowManualPosition.Name = "lblStartWindowManualPosition"
        Me.lblStartWindowManualPosition.Size = New System.Drawing.Size(37, 15)
        Me.lblStartWindowManualPosition.TabIndex = 7
        Me.lblStartWindowManualPosition.Text = "配置"
        '
        'nudStartWindowManualHeight
        '
        Me.nudStartWindowManualHeight.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.nudStartWindowManualHeight.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.nudStartWindowManualHeight.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.nudStartWindowManualHeight.Location = New System.Drawing.Point(223, 144)
        Me.nudStartWindowManualHeight.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.nudStartWindowManualHeight.Name = "nudStartWindowManualHeight"
        Me.nudStartWindowManualHeight.Size = New System.Drawing.Size(66, 22)
        Me.nudStartWindowManualHeight.TabIndex = 10
        '
        'cmbStartWindowManualPosition
        '
        Me.cmbStartWindowManualPosition.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbStartWindowManualPosition.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbStartWindowManualPosition.FormattingEnabled = True
        Me.cmbStartWindowManualPosition.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.cmbStartWindowManualPosition.Items.AddRange(New Object() {"右上", "右中央", "右下", "中央上", "中央", "中央下", "左上", "左中央", "左下"})
        Me.cmbStartWindowManualPosition.Location = New System.Drawing.Point(92, 143)
        Me.cmbStartWindowManualPosition.Name = "cmbStartWindowManualPosition"
        Me.cmbStartWindowManualPosition.Size = New System.Drawing.Size(73, 23)
        Me.cmbStartWindowManualPosition.TabIndex = 8
        '
        'lblWindowPosition
        '
        Me.lblWindowPosition.AutoSize = True
        Me.lblWindowPosition.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblWindowPosition.Location = New System.Drawing.Point(11, 80)
        Me.lblWindowPosition.Name = "lblWindowPosition"
        Me.lblWindowPosition.Size = New System.Drawing.Size(94, 15)
        Me.lblWindowPosition.TabIndex = 4
        Me.lblWindowPosition.Text = "ウィンドウサイズ"
        '
        'chkWindowAutoWidth
        '
        Me.chkWindowAutoWidth.AutoSize = True
        Me.chkWindowAutoWidth.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.chkWindowAutoWidth.Location = New System.Drawing.Point(28, 123)
        Me.chkWindowAutoWidth.Name = "chkWindowAutoWidth"
        Me.chkWindowAutoWidth.Size = New System.Drawing.Size(147, 19)
        Me.chkWindowAutoWidth.TabIndex = 6
        Me.chkWindowAutoWidth.Text = "一覧の幅に合わせる"
        Me.chkWindowAutoWidth.UseVisualStyleBackColor = True
        '
        'chkWindowMode
        '
        Me.chkWindowMode.AutoSize = True
        Me.chkWindowMode.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.chkWindowMode.Location = New System.Drawing.Point(28, 98)
        Me.chkWindowMode.Name = "chkWindowMode"
        Me.chkWindowMode.Size = New System.Drawing.Size(187, 19)
        Me.chkWindowMode.TabIndex = 5
        Me.chkWindowMode.Text = "前回終了時の位置とサイズ"
        Me.chkWindowMode.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.Location = New System.Drawing.Point(11, 185)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(61, 15)
        Me.Label6.TabIndex = 11
        Me.Label6.Text = "登録キー"
        '
        'txbRegiKey
        '
        Me.txbRegiKey.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txbRegiKey.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txbRegiKey.Location = New System.Drawing.Point(76, 182)
        Me.txbRegiKey.Name = "txbRegiKey"
        Me.txbRegiKey.Size = New System.Drawing.Size(213, 22)
        Me.txbRegiKey.TabIndex = 12
        '
        'lblRegist
        '
        Me.lblRegist.AutoSize = True
        Me.lblRegist.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRegist.Location = New System.Drawing.Point(49, 207)
        Me.lblRegist.Name = "lblRegist"
        Me.lblRegist.Size = New System.Drawing.Size(52, 15)
        Me.lblRegist.TabIndex = 13
        Me.lblRegist.Text = "試用中"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.Location = New System.Drawing.Point(11, 276)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(228, 15)
        Me.Label4.TabIndex = 14
        Me.Label4.Text = "Version 1.62　Copyright Sample Works"
        '
        'rbtOpenSelect
        '
        Me.rbtOpenSelect.AutoSize = True
        Me.rbtOpenSelect.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rbtOpenSelect.Location = New System.Drawing.Point(28, 50)
        Me.rbtOpenSelect.Margin = New System.Windows.Forms.Padding(1)
        Me.rbtOpenSelect.Name = "rbtOpenSelect"
        Me.rbtOpenSelect.Size = New System.Drawing.Size(189, 19)
        Me.rbtOpenSelect.TabIndex = 3
        Me.rbtOpenSelect.Text = "起動時にファイルを選択する"
        Me.rbtOpenSelect.UseVisualStyleBackColor = True
        '
        'rbtOpenAuto
        '
        Me.rbtOpenAuto.AutoSize = True
        Me.rbtOpenAuto.Checked = True
        Me.rbtOpenAuto.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rbtOpenAuto.Location = New System.Drawing.Point(28, 29)
        Me.rbtOpenAuto.Margin = New System.Windows.Forms.Padding(1)
        Me.rbtOpenAuto.Name = "rbtOpenAuto"
        Me.rbtOpenAuto.Size = New System.Drawing.Size(184, 19)
        Me.rbtOpenAuto.TabIndex = 2
        Me.rbtOpenAuto.TabStop = True
        Me.rbtOpenAuto.Text = "前回使用したファイルを開く"
        Me.rbtOpenAuto.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.Location = New System.Drawing.Point(11, 9)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(94, 15)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "起動時の動作"
        '
        'TblOptionTableAdapter
        '
        Me.TblOptionTableAdapter.ClearBeforeFill = True
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbInport, Me.ToolStripSeparator1, Me.tsbSave, Me.ToolStripSeparator3, Me.tsbCopy, Me.ToolStripSeparator2, Me.tsbClose})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(305, 25)
        Me.ToolStrip1.TabIndex = 1
        Me.ToolStrip1.TabStop = True
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'tsbInport
        '
        Me.tsbInport.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tsbInport.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmExport})
        Me.tsbInport.Image = CType(resources.GetObject("tsbInport.Image"), System.Drawing.Image)
        Me.tsbInport.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbInport.Name = "tsbInport"
        Me.tsbInport.Size = New System.Drawing.Size(53, 22)
        Me.tsbInport.Text = "取込"
        Me.tsbInport.ToolTipText = "csvからインポート"
        '
        'tsmExport
        '
        Me.tsmExport.Name = "tsmExport"
        Me.tsmExport.Size = New System.Drawing.Size(175, 22)
        Me.tsmExport.Text = "csvへエクスポート"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'tsbSave
        '
        Me.tsbSave.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tsbSave.Image = CType(resources.GetObject("tsbSave.Image"), System.Drawing.Image)
        Me.tsbSave.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbSave.Name = "tsbSave"
        Me.tsbSave.Size = New System.Drawing.Size(41, 22)
        Me.tsbSave.Text = "保存"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 25)
        '
        'tsbCopy
        '
        Me.tsbCopy.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tsbCopy.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmSelectAll, Me.tsmCut, Me.tsmPaste, Me.tsmUndo})
        Me.tsbCopy.Image = CType(resources.GetObject("tsbCopy.Image"), System.Drawing.Image)
        Me.tsbCopy.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbCopy.Name = "tsbCopy"
        Me.tsbCopy.Size = New System.Drawing.Size(53, 22)
        Me.tsbCopy.Text = "複写"
        '
        'tsmSelectAll
        '
        Me.tsmSelectAll.Name = "tsmSelectAll"
        Me.tsmSelectAll.Size = New System.Drawing.Size(141, 22)
        Me.tsmSelectAll.Text = "すべて選択"
        '
        'tsmCut
        '
        Me.tsmCut.Name = "tsmCut"
        Me.tsmCut.Size = New System.Drawing.Size(141, 22)
        Me.tsmCut.Text = "切取"
        '
        'tsmPaste
        '
        Me.tsmPaste.Name = "tsmPaste"
        Me.tsmPaste.Size = New System.Drawing.Size(141, 22)
        Me.tsmPaste.Text = "貼付"
        '
        'tsmUndo
        '
        Me.tsmUndo.Name = "tsmUndo"
        Me.tsmUndo.Size = New System.Drawing.Size(141, 22)
        Me.tsmUndo.Text = "元に戻す"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'tsbClose
        '
        Me.tsbClose.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tsbClose.Image = CType(resources.GetObject("tsbClose.Image"), System.Drawing.Image)
        Me.tsbClose.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbClose.Name = "tsbClose"
        Me.tsbClose.Size = New System.Drawing.Size(37, 22)
        Me.tsbClose.Text = "戻る"
        '
        'frmOption
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(305, 357)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.TabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmOption"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "myPNDB設定"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.TblOptionBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MyPNDBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateTime3WitdhNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateTime2WitdhNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateTime1WitdhNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.nudTitle8Witdh, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudTitle7Witdh, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudTitle6Witdh, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudTitle5Witdh, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudTitle4Witdh, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudTitle3Witdh, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudTitle2Witdh, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudTitle1Witdh, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        CType(Me.nudTabWidth, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        CType(Me.FontSize1NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        CType(Me.nudStartWindowManualHeight, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents MyPNDBDataSet As myPNDBDataSet
    Friend WithEvents TblOptionBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblOptionTableAdapter As myPNDBpc.myPNDBDataSetTableAdapters.tblOptionTableAdapter
    Friend WithEvents DateTime3WitdhNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents DateTime2WitdhNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents DateTime1WitdhNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents tbxDateTime3Name As System.Windows.Forms.TextBox
    Friend WithEvents tbxDateTime2Name As System.Windows.Forms.TextBox
    Friend WithEvents tbxDateTime1Name As System.Windows.Forms.TextBox
    Friend WithEvents nudTitle6Witdh As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudTitle5Witdh As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudTitle4Witdh As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudTitle3Witdh As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudTitle2Witdh As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudTitle1Witdh As System.Windows.Forms.NumericUpDown
    Friend WithEvents tbxTitle6Name As System.Windows.Forms.TextBox
    Friend WithEvents tbxTitle5Name As System.Windows.Forms.TextBox
    Friend WithEvents tbxTitle4Name As System.Windows.Forms.TextBox
    Friend WithEvents tbxTitle3Name As System.Windows.Forms.TextBox
    Friend WithEvents tbxTitle2Name As System.Windows.Forms.TextBox
    Friend WithEvents tbxTitle1Name As System.Windows.Forms.TextBox
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents Template1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents cbxSortKey3 As System.Windows.Forms.ComboBox
    Friend WithEvents cbxSortKey2 As System.Windows.Forms.ComboBox
    Friend WithEvents cbxSortKey1 As System.Windows.Forms.ComboBox
    Friend WithEvents cbxSortKey3Name As System.Windows.Forms.ComboBox
    Friend WithEvents cbxSortKey2Name As System.Windows.Forms.ComboBox
    Friend WithEvents cbxSortKey1Name As System.Windows.Forms.ComboBox
    Friend WithEvents FontSize1NumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents cmbFontName1 As System.Windows.Forms.ComboBox
    Friend WithEvents FontStile1ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents cbxDateTime3Auto As System.Windows.Forms.ComboBox
    Friend WithEvents cbxDateTime2Auto As System.Windows.Forms.ComboBox
    Friend WithEvents cbxDateTime1Auto As System.Windows.Forms.ComboBox
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents tsbSave As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbClose As System.Windows.Forms.ToolStripButton
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents txbRegiKey As System.Windows.Forms.TextBox
    Friend WithEvents lblRegist As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents rbtOpenSelect As System.Windows.Forms.RadioButton
    Friend WithEvents rbtOpenAuto As System.Windows.Forms.RadioButton
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents tsbCopy As System.Windows.Forms.ToolStripSplitButton
    Friend WithEvents tsmSelectAll As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmCut As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmPaste As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsmUndo As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tbxTitle8Name As System.Windows.Forms.TextBox
    Friend WithEvents tbxTitle7Name As System.Windows.Forms.TextBox
    Friend WithEvents nudTitle8Witdh As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudTitle7Witdh As System.Windows.Forms.NumericUpDown
    Friend WithEvents tsbInport As System.Windows.Forms.ToolStripSplitButton
    Friend WithEvents tsmExport As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btnDateWidth As System.Windows.Forms.Button
    Friend WithEvents DateTimeViewPositionComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents btnTextWidth As System.Windows.Forms.Button
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents nudTabWidth As System.Windows.Forms.NumericUpDown
    Friend WithEvents Note1NameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents cbxSortKey4 As System.Windows.Forms.ComboBox
    Friend WithEvents cbxSortKey4Name As System.Windows.Forms.ComboBox
    Friend WithEvents cbxSortKey5 As System.Windows.Forms.ComboBox
    Friend WithEvents cbxSortKey5Name As System.Windows.Forms.ComboBox
    Friend WithEvents btnFontAdd As System.Windows.Forms.Button
    Friend WithEvents btnFontDel As System.Windows.Forms.Button
    Friend WithEvents lblStartWindowManualHeight As System.Windows.Forms.Label
    Friend WithEvents lblStartWindowManualPosition As System.Windows.Forms.Label
    Friend WithEvents nudStartWindowManualHeight As System.Windows.Forms.NumericUpDown
    Friend WithEvents cmbStartWindowManualPosition As System.Windows.Forms.ComboBox
    Friend WithEvents lblWindowPosition As System.Windows.Forms.Label
    Friend WithEvents chkWindowAutoWidth As System.Windows.Forms.CheckBox
    Friend WithEvents chkWindowMode As System.Windows.Forms.CheckBox
End Class
