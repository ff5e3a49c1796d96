Imports GrapeCity.Win.ElTabelle.ElTabGeneralService
Imports GrapeCity.Win.Input
Imports System.Management
Partial Public Class TaxCalc
    Inherits System.Windows.Forms.Form

#Region "Windows フォーム デザイナで生成されたコード "

    'この呼び出しは Windows フォーム デザイナで必要です。

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.dsManagePlan = New ManagePlan.dsManagePlan()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Number1 = New GrapeCity.Win.Input.Number()
        Me.DataView7 = New System.Data.DataView()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Number4 = New GrapeCity.Win.Input.Number()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Number3 = New GrapeCity.Win.Input.Number()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Number111 = New GrapeCity.Win.Input.Number()
        Me.Number121 = New GrapeCity.Win.Input.Number()
        Me.Number131 = New GrapeCity.Win.Input.Number()
        Me.Number112 = New GrapeCity.Win.Input.Number()
        Me.Number113 = New GrapeCity.Win.Input.Number()
        Me.Number122 = New GrapeCity.Win.Input.Number()
        Me.Number123 = New GrapeCity.Win.Input.Number()
        Me.Number132 = New GrapeCity.Win.Input.Number()
        Me.Number133 = New GrapeCity.Win.Input.Number()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.odaManagePlan3 = New System.Data.OleDb.OleDbDataAdapter()
        Me.OleDbDeleteCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.ocnManagePlan = New System.Data.OleDb.OleDbConnection()
        Me.OleDbInsertCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbSelectCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbUpdateCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.DataView3 = New System.Data.DataView()
        Me.Number141 = New GrapeCity.Win.Input.Number()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Number151 = New GrapeCity.Win.Input.Number()
        Me.DataView9 = New System.Data.DataView()
        Me.Number152 = New GrapeCity.Win.Input.Number()
        Me.Number153 = New GrapeCity.Win.Input.Number()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Number5 = New GrapeCity.Win.Input.Number()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Number7 = New GrapeCity.Win.Input.Number()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Number11 = New GrapeCity.Win.Input.Number()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Number9 = New GrapeCity.Win.Input.Number()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Number8 = New GrapeCity.Win.Input.Number()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.GroupBox14 = New System.Windows.Forms.GroupBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Number19 = New GrapeCity.Win.Input.Number()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Number13 = New GrapeCity.Win.Input.Number()
        Me.GroupBox13 = New System.Windows.Forms.GroupBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Number18 = New GrapeCity.Win.Input.Number()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Number12 = New GrapeCity.Win.Input.Number()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Number2 = New GrapeCity.Win.Input.Number()
        Me.Number6 = New GrapeCity.Win.Input.Number()
        Me.Number10 = New GrapeCity.Win.Input.Number()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Number15 = New GrapeCity.Win.Input.Number()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.Number17 = New GrapeCity.Win.Input.Number()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.GroupBox15 = New System.Windows.Forms.GroupBox()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.Number21 = New GrapeCity.Win.Input.Number()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.odaManagePlan7 = New System.Data.OleDb.OleDbDataAdapter()
        Me.OleDbDeleteCommand2 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbInsertCommand2 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbSelectCommand2 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbUpdateCommand2 = New System.Data.OleDb.OleDbCommand()
        Me.odaManagePlan9 = New System.Data.OleDb.OleDbDataAdapter()
        Me.OleDbDeleteCommand3 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbInsertCommand3 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbSelectCommand3 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbUpdateCommand3 = New System.Data.OleDb.OleDbCommand()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider()
        Me.Number16 = New GrapeCity.Win.Input.Number()
        Me.Number20 = New GrapeCity.Win.Input.Number()
        Me.Number14 = New GrapeCity.Win.Input.Number()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.Label77 = New System.Windows.Forms.Label()
        CType(Me.dsManagePlan, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.Number1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataView7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.Number4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.Number3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number111, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number121, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number131, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number112, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number113, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number122, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number123, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number132, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number133, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number141, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number151, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataView9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number152, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number153, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        CType(Me.Number5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        CType(Me.Number7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox8.SuspendLayout()
        CType(Me.Number11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox7.SuspendLayout()
        CType(Me.Number9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox6.SuspendLayout()
        CType(Me.Number8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox14.SuspendLayout()
        CType(Me.Number19, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox10.SuspendLayout()
        CType(Me.Number13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox13.SuspendLayout()
        CType(Me.Number18, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox9.SuspendLayout()
        CType(Me.Number12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox11.SuspendLayout()
        CType(Me.Number15, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox12.SuspendLayout()
        CType(Me.Number17, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox15.SuspendLayout()
        CType(Me.Number21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number14, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.SystemColors.Control
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Button1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button1.Location = New System.Drawing.Point(768, 24)
        Me.Button1.Name = "Button1"
        Me.HelpProvider1.SetShowHelp(Me.Button1, False)
        Me.Button1.Size = New System.Drawing.Size(56, 23)
        Me.Button1.TabIndex = 0
        Me.Button1.TabStop = False
        Me.Button1.Text = "戻る"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Bold)
        Me.Label1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label1.Location = New System.Drawing.Point(320, 24)
        Me.Label1.Name = "Label1"
        Me.HelpProvider1.SetShowHelp(Me.Label1, False)
        Me.Label1.Size = New System.Drawing.Size(181, 24)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "5. 公租公課計算表"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Label2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label2.Location = New System.Drawing.Point(16, 64)
        Me.Label2.Name = "Label2"
        Me.HelpProvider1.SetShowHelp(Me.Label2, False)
        Me.Label2.Size = New System.Drawing.Size(72, 20)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "固定資産税"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label4.Location = New System.Drawing.Point(48, 108)
        Me.Label4.Name = "Label4"
        Me.HelpProvider1.SetShowHelp(Me.Label4, False)
        Me.Label4.Size = New System.Drawing.Size(144, 20)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "土地の固定資産税評価額"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label6.Location = New System.Drawing.Point(208, 152)
        Me.Label6.Name = "Label6"
        Me.HelpProvider1.SetShowHelp(Me.Label6, False)
        Me.Label6.Size = New System.Drawing.Size(24, 14)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "100"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'dsManagePlan
        '
        Me.dsManagePlan.DataSetName = "dsManagePlan"
        Me.dsManagePlan.Locale = New System.Globalization.CultureInfo("ja-JP")
        '
        'GroupBox1
        '
        Me.GroupBox1.CausesValidation = False
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.Number1)
        Me.GroupBox1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GroupBox1.Location = New System.Drawing.Point(48, 124)
        Me.GroupBox1.Name = "GroupBox1"
        Me.HelpProvider1.SetShowHelp(Me.GroupBox1, False)
        Me.GroupBox1.Size = New System.Drawing.Size(128, 40)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Label8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label8.Location = New System.Drawing.Point(92, 12)
        Me.Label8.Name = "Label8"
        Me.HelpProvider1.SetShowHelp(Me.Label8, False)
        Me.Label8.Size = New System.Drawing.Size(32, 20)
        Me.Label8.TabIndex = 0
        Me.Label8.Text = "千円"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Number1
        '
        Me.Number1.BackColor = System.Drawing.Color.LightCyan
        Me.Number1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView7, "土地評価額"))
        Me.Number1.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "\\", "", "-", "", "", "")
        Me.Number1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number1.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number1.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number1.Format = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "\\", "", "-", "", "", "")
        Me.Number1.Location = New System.Drawing.Point(8, 12)
        Me.Number1.MaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.Number1.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number1.Name = "Number1"
        Me.HelpProvider1.SetShowHelp(Me.Number1, False)
        Me.Number1.Size = New System.Drawing.Size(80, 20)
        Me.Number1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number1.TabIndex = 1
        Me.Number1.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.Number1.Value = Nothing
        '
        'DataView7
        '
        Me.DataView7.Table = Me.dsManagePlan.TABLE7
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label9)
        Me.GroupBox3.Controls.Add(Me.Number4)
        Me.GroupBox3.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GroupBox3.Location = New System.Drawing.Point(48, 216)
        Me.GroupBox3.Name = "GroupBox3"
        Me.HelpProvider1.SetShowHelp(Me.GroupBox3, False)
        Me.GroupBox3.Size = New System.Drawing.Size(112, 40)
        Me.GroupBox3.TabIndex = 0
        Me.GroupBox3.TabStop = False
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Label9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label9.Location = New System.Drawing.Point(88, 12)
        Me.Label9.Name = "Label9"
        Me.HelpProvider1.SetShowHelp(Me.Label9, False)
        Me.Label9.Size = New System.Drawing.Size(22, 20)
        Me.Label9.TabIndex = 0
        Me.Label9.Text = "m2"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Number4
        '
        Me.Number4.BackColor = System.Drawing.Color.PapayaWhip
        Me.Number4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Number4.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("###,##0.00", "", "", "-", "", "", "")
        Me.Number4.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number4.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number4.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number4.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number4.Format = New GrapeCity.Win.Input.NumberFormat("###,##0.00", "", "", "-", "", "", "")
        Me.Number4.Location = New System.Drawing.Point(8, 12)
        Me.Number4.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 131072})
        Me.Number4.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number4.Name = "Number4"
        Me.Number4.ReadOnly = True
        Me.HelpProvider1.SetShowHelp(Me.Number4, False)
        Me.Number4.Size = New System.Drawing.Size(80, 20)
        Me.Number4.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number4.TabIndex = 0
        Me.Number4.TabStop = False
        Me.Number4.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number4.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.Number4.Value = Nothing
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Controls.Add(Me.Number3)
        Me.GroupBox2.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GroupBox2.Location = New System.Drawing.Point(328, 124)
        Me.GroupBox2.Name = "GroupBox2"
        Me.HelpProvider1.SetShowHelp(Me.GroupBox2, False)
        Me.GroupBox2.Size = New System.Drawing.Size(128, 40)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Label13.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label13.Location = New System.Drawing.Point(88, 12)
        Me.Label13.Name = "Label13"
        Me.HelpProvider1.SetShowHelp(Me.Label13, False)
        Me.Label13.Size = New System.Drawing.Size(32, 20)
        Me.Label13.TabIndex = 0
        Me.Label13.Text = "千円"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Number3
        '
        Me.Number3.BackColor = System.Drawing.Color.PapayaWhip
        Me.Number3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Number3.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "\\", "", "-", "", "", "")
        Me.Number3.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number3.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number3.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number3.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number3.Format = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "\\", "", "-", "", "", "")
        Me.Number3.Location = New System.Drawing.Point(8, 12)
        Me.Number3.MaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.Number3.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number3.Name = "Number3"
        Me.Number3.ReadOnly = True
        Me.HelpProvider1.SetShowHelp(Me.Number3, False)
        Me.Number3.Size = New System.Drawing.Size(80, 20)
        Me.Number3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number3.TabIndex = 0
        Me.Number3.TabStop = False
        Me.Number3.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number3.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.Number3.Value = Nothing
        '
        'Label19
        '
        Me.Label19.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label19.Location = New System.Drawing.Point(32, 176)
        Me.Label19.Name = "Label19"
        Me.HelpProvider1.SetShowHelp(Me.Label19, False)
        Me.Label19.Size = New System.Drawing.Size(48, 20)
        Me.Label19.TabIndex = 0
        Me.Label19.Text = "建物分"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label20
        '
        Me.Label20.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label20.Location = New System.Drawing.Point(48, 200)
        Me.Label20.Name = "Label20"
        Me.HelpProvider1.SetShowHelp(Me.Label20, False)
        Me.Label20.Size = New System.Drawing.Size(104, 20)
        Me.Label20.TabIndex = 0
        Me.Label20.Text = "住宅部分の床面積"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label22
        '
        Me.Label22.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label22.Location = New System.Drawing.Point(180, 136)
        Me.Label22.Name = "Label22"
        Me.HelpProvider1.SetShowHelp(Me.Label22, False)
        Me.Label22.Size = New System.Drawing.Size(16, 20)
        Me.Label22.TabIndex = 0
        Me.Label22.Text = "×"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox1
        '
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox1.Location = New System.Drawing.Point(200, 144)
        Me.PictureBox1.Name = "PictureBox1"
        Me.HelpProvider1.SetShowHelp(Me.PictureBox1, False)
        Me.PictureBox1.Size = New System.Drawing.Size(40, 1)
        Me.PictureBox1.TabIndex = 8
        Me.PictureBox1.TabStop = False
        '
        'Label34
        '
        Me.Label34.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label34.Location = New System.Drawing.Point(304, 136)
        Me.Label34.Name = "Label34"
        Me.HelpProvider1.SetShowHelp(Me.Label34, False)
        Me.Label34.Size = New System.Drawing.Size(16, 20)
        Me.Label34.TabIndex = 0
        Me.Label34.Text = "＝"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label37
        '
        Me.Label37.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label37.Location = New System.Drawing.Point(48, 320)
        Me.Label37.Name = "Label37"
        Me.HelpProvider1.SetShowHelp(Me.Label37, False)
        Me.Label37.Size = New System.Drawing.Size(328, 20)
        Me.Label37.TabIndex = 0
        Me.Label37.Text = "1. m2当たりの評価額は建設地、住宅形式により差異があります。"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label38
        '
        Me.Label38.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label38.Location = New System.Drawing.Point(32, 88)
        Me.Label38.Name = "Label38"
        Me.HelpProvider1.SetShowHelp(Me.Label38, False)
        Me.Label38.Size = New System.Drawing.Size(48, 20)
        Me.Label38.TabIndex = 0
        Me.Label38.Text = "土地分"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label42
        '
        Me.Label42.BackColor = System.Drawing.SystemColors.Control
        Me.Label42.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label42.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label42.Location = New System.Drawing.Point(480, 64)
        Me.Label42.Name = "Label42"
        Me.HelpProvider1.SetShowHelp(Me.Label42, False)
        Me.Label42.Size = New System.Drawing.Size(104, 32)
        Me.Label42.TabIndex = 0
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label43
        '
        Me.Label43.BackColor = System.Drawing.SystemColors.Control
        Me.Label43.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label43.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label43.Location = New System.Drawing.Point(583, 64)
        Me.Label43.Name = "Label43"
        Me.HelpProvider1.SetShowHelp(Me.Label43, False)
        Me.Label43.Size = New System.Drawing.Size(80, 32)
        Me.Label43.TabIndex = 0
        Me.Label43.Text = "１年次（千円）"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label44
        '
        Me.Label44.BackColor = System.Drawing.SystemColors.Control
        Me.Label44.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label44.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label44.Location = New System.Drawing.Point(662, 64)
        Me.Label44.Name = "Label44"
        Me.HelpProvider1.SetShowHelp(Me.Label44, False)
        Me.Label44.Size = New System.Drawing.Size(80, 32)
        Me.Label44.TabIndex = 0
        Me.Label44.Text = "２～５年次 （千円）"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label45
        '
        Me.Label45.BackColor = System.Drawing.SystemColors.Control
        Me.Label45.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label45.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label45.Location = New System.Drawing.Point(741, 64)
        Me.Label45.Name = "Label45"
        Me.HelpProvider1.SetShowHelp(Me.Label45, False)
        Me.Label45.Size = New System.Drawing.Size(80, 32)
        Me.Label45.TabIndex = 0
        Me.Label45.Text = "６年次以降（千円）"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label47
        '
        Me.Label47.BackColor = System.Drawing.SystemColors.Window
        Me.Label47.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label47.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label47.Location = New System.Drawing.Point(503, 95)
        Me.Label47.Name = "Label47"
        Me.HelpProvider1.SetShowHelp(Me.Label47, False)
        Me.Label47.Size = New System.Drawing.Size(81, 24)
        Me.Label47.TabIndex = 0
        Me.Label47.Text = "土地分"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label48
        '
        Me.Label48.BackColor = System.Drawing.SystemColors.Window
        Me.Label48.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label48.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label48.Location = New System.Drawing.Point(526, 118)
        Me.Label48.Name = "Label48"
        Me.HelpProvider1.SetShowHelp(Me.Label48, False)
        Me.Label48.Size = New System.Drawing.Size(58, 24)
        Me.Label48.TabIndex = 0
        Me.Label48.Text = "住宅部分"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label49
        '
        Me.Label49.BackColor = System.Drawing.SystemColors.Window
        Me.Label49.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label49.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label49.Location = New System.Drawing.Point(526, 141)
        Me.Label49.Name = "Label49"
        Me.HelpProvider1.SetShowHelp(Me.Label49, False)
        Me.Label49.Size = New System.Drawing.Size(58, 24)
        Me.Label49.TabIndex = 0
        Me.Label49.Text = "施設部分"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label50
        '
        Me.Label50.BackColor = System.Drawing.SystemColors.Window
        Me.Label50.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label50.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label50.Location = New System.Drawing.Point(480, 164)
        Me.Label50.Name = "Label50"
        Me.HelpProvider1.SetShowHelp(Me.Label50, False)
        Me.Label50.Size = New System.Drawing.Size(104, 24)
        Me.Label50.TabIndex = 0
        Me.Label50.Text = "不動産取得税"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Number111
        '
        Me.Number111.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number111.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("###,###,##0", "\\", "", "-", "", "", "")
        Me.Number111.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number111.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number111.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number111.ExitOnLeftRightKey = GrapeCity.Win.Input.ExitOnLeftRightKey.Both
        Me.Number111.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number111.Format = New GrapeCity.Win.Input.NumberFormat("###,###,##0", "\\", "", "-", "", "", "")
        Me.Number111.Location = New System.Drawing.Point(583, 95)
        Me.Number111.MaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.Number111.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number111.Name = "Number111"
        Me.Number111.ReadOnly = True
        Me.HelpProvider1.SetShowHelp(Me.Number111, False)
        Me.Number111.Size = New System.Drawing.Size(80, 24)
        Me.Number111.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number111.TabIndex = 0
        Me.Number111.TabStop = False
        Me.Number111.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number111.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.Number111.Value = Nothing
        '
        'Number121
        '
        Me.Number121.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number121.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("###,###,##0", "\\", "", "-", "", "", "")
        Me.Number121.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number121.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number121.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number121.ExitOnLeftRightKey = GrapeCity.Win.Input.ExitOnLeftRightKey.Both
        Me.Number121.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number121.Format = New GrapeCity.Win.Input.NumberFormat("###,###,##0", "\\", "", "-", "", "", "")
        Me.Number121.Location = New System.Drawing.Point(583, 118)
        Me.Number121.MaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.Number121.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number121.Name = "Number121"
        Me.Number121.ReadOnly = True
        Me.HelpProvider1.SetShowHelp(Me.Number121, False)
        Me.Number121.Size = New System.Drawing.Size(80, 24)
        Me.Number121.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number121.TabIndex = 0
        Me.Number121.TabStop = False
        Me.Number121.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number121.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.Number121.Value = Nothing
        '
        'Number131
        '
        Me.Number131.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number131.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("###,###,##0", "\\", "", "-", "", "", "")
        Me.Number131.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number131.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number131.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number131.ExitOnLeftRightKey = GrapeCity.Win.Input.ExitOnLeftRightKey.Both
        Me.Number131.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number131.Format = New GrapeCity.Win.Input.NumberFormat("###,###,##0", "\\", "", "-", "", "", "")
        Me.Number131.Location = New System.Drawing.Point(583, 141)
        Me.Number131.MaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.Number131.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number131.Name = "Number131"
        Me.Number131.ReadOnly = True
        Me.HelpProvider1.SetShowHelp(Me.Number131, False)
        Me.Number131.Size = New System.Drawing.Size(80, 24)
        Me.Number131.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number131.TabIndex = 0
        Me.Number131.TabStop = False
        Me.Number131.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number131.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.Number131.Value = Nothing
        '
        'Number112
        '
        Me.Number112.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number112.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("###,###,##0", "\\", "", "-", "", "", "")
        Me.Number112.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number112.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number112.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number112.ExitOnLeftRightKey = GrapeCity.Win.Input.ExitOnLeftRightKey.Both
        Me.Number112.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number112.Format = New GrapeCity.Win.Input.NumberFormat("###,###,##0", "\\", "", "-", "", "", "")
        Me.Number112.Location = New System.Drawing.Point(662, 95)
        Me.Number112.MaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.Number112.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number112.Name = "Number112"
        Me.Number112.ReadOnly = True
        Me.HelpProvider1.SetShowHelp(Me.Number112, False)
        Me.Number112.Size = New System.Drawing.Size(80, 24)
        Me.Number112.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number112.TabIndex = 0
        Me.Number112.TabStop = False
        Me.Number112.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number112.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.Number112.Value = Nothing
        '
        'Number113
        '
        Me.Number113.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number113.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("###,###,##0", "\\", "", "-", "", "", "")
        Me.Number113.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number113.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number113.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number113.ExitOnLeftRightKey = GrapeCity.Win.Input.ExitOnLeftRightKey.Both
        Me.Number113.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number113.Format = New GrapeCity.Win.Input.NumberFormat("###,###,##0", "\\", "", "-", "", "", "")
        Me.Number113.Location = New System.Drawing.Point(741, 95)
        Me.Number113.MaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.Number113.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number113.Name = "Number113"
        Me.Number113.ReadOnly = True
        Me.HelpProvider1.SetShowHelp(Me.Number113, False)
        Me.Number113.Size = New System.Drawing.Size(80, 24)
        Me.Number113.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number113.TabIndex = 0
        Me.Number113.TabStop = False
        Me.Number113.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number113.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.Number113.Value = Nothing
        '
        'Number122
        '
        Me.Number122.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number122.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("###,###,##0", "\\", "", "-", "", "", "")
        Me.Number122.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number122.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number122.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number122.ExitOnLeftRightKey = GrapeCity.Win.Input.ExitOnLeftRightKey.Both
        Me.Number122.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number122.Format = New GrapeCity.Win.Input.NumberFormat("###,###,##0", "\\", "", "-", "", "", "")
        Me.Number122.Location = New System.Drawing.Point(662, 118)
        Me.Number122.MaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.Number122.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number122.Name = "Number122"
        Me.Number122.ReadOnly = True
        Me.HelpProvider1.SetShowHelp(Me.Number122, False)
        Me.Number122.Size = New System.Drawing.Size(80, 24)
        Me.Number122.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number122.TabIndex = 0
        Me.Number122.TabStop = False
        Me.Number122.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number122.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.Number122.Value = Nothing
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
    End Sub

#End Region

End Class
