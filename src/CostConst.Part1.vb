Option Strict Off
Option Explicit On
Imports GrapeCity.Win.Input
Partial Public Class CostConst
    Inherits System.Windows.Forms.Form
#Region "Windows フォーム デザイナで生成されたコード "

    '注意: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container()
		Me.Button1 = New System.Windows.Forms.Button()
		Me.Label1 = New System.Windows.Forms.Label()
		Me.Label4 = New System.Windows.Forms.Label()
		Me.Label2 = New System.Windows.Forms.Label()
		Me.Label3 = New System.Windows.Forms.Label()
		Me.Label5 = New System.Windows.Forms.Label()
		Me.Label6 = New System.Windows.Forms.Label()
		Me.Label7 = New System.Windows.Forms.Label()
		Me.Label8 = New System.Windows.Forms.Label()
		Me.Label9 = New System.Windows.Forms.Label()
		Me.Number1 = New GrapeCity.Win.Input.Number()
		Me.DataView3 = New System.Data.DataView()
		Me.dsManagePlan = New ManagePlan.dsManagePlan()
		Me.Number2 = New GrapeCity.Win.Input.Number()
		Me.Label10 = New System.Windows.Forms.Label()
		Me.Label11 = New System.Windows.Forms.Label()
		Me.Label12 = New System.Windows.Forms.Label()
		Me.Label13 = New System.Windows.Forms.Label()
		Me.Number3 = New GrapeCity.Win.Input.Number()
		Me.Label14 = New System.Windows.Forms.Label()
		Me.Label15 = New System.Windows.Forms.Label()
		Me.Label16 = New System.Windows.Forms.Label()
		Me.Label17 = New System.Windows.Forms.Label()
		Me.Label18 = New System.Windows.Forms.Label()
		Me.Number4 = New GrapeCity.Win.Input.Number()
		Me.Label19 = New System.Windows.Forms.Label()
		Me.Label20 = New System.Windows.Forms.Label()
		Me.Number12 = New GrapeCity.Win.Input.Number()
		Me.Number13 = New GrapeCity.Win.Input.Number()
		Me.Number14 = New GrapeCity.Win.Input.Number()
		Me.Edit15 = New GrapeCity.Win.Input.Edit()
		Me.Number22 = New GrapeCity.Win.Input.Number()
		Me.Label21 = New System.Windows.Forms.Label()
		Me.Number23 = New GrapeCity.Win.Input.Number()
		Me.Number24 = New GrapeCity.Win.Input.Number()
		Me.Edit25 = New GrapeCity.Win.Input.Edit()
		Me.Number32 = New GrapeCity.Win.Input.Number()
		Me.Label22 = New System.Windows.Forms.Label()
		Me.Number33 = New GrapeCity.Win.Input.Number()
		Me.Number34 = New GrapeCity.Win.Input.Number()
		Me.Edit35 = New GrapeCity.Win.Input.Edit()
		Me.Number42 = New GrapeCity.Win.Input.Number()
		Me.Label23 = New System.Windows.Forms.Label()
		Me.Number43 = New GrapeCity.Win.Input.Number()
		Me.Number44 = New GrapeCity.Win.Input.Number()
		Me.Edit45 = New GrapeCity.Win.Input.Edit()
		Me.Number52 = New GrapeCity.Win.Input.Number()
		Me.Label24 = New System.Windows.Forms.Label()
		Me.Number53 = New GrapeCity.Win.Input.Number()
		Me.Number54 = New GrapeCity.Win.Input.Number()
		Me.Edit55 = New GrapeCity.Win.Input.Edit()
		Me.Number62 = New GrapeCity.Win.Input.Number()
		Me.Label25 = New System.Windows.Forms.Label()
		Me.Number63 = New GrapeCity.Win.Input.Number()
		Me.Number64 = New GrapeCity.Win.Input.Number()
		Me.Edit65 = New GrapeCity.Win.Input.Edit()
		Me.Number72 = New GrapeCity.Win.Input.Number()
		Me.Label26 = New System.Windows.Forms.Label()
		Me.Number73 = New GrapeCity.Win.Input.Number()
		Me.Number74 = New GrapeCity.Win.Input.Number()
		Me.Edit75 = New GrapeCity.Win.Input.Edit()
		Me.Number82 = New GrapeCity.Win.Input.Number()
		Me.Label27 = New System.Windows.Forms.Label()
		Me.Number83 = New GrapeCity.Win.Input.Number()
		Me.Number84 = New GrapeCity.Win.Input.Number()
		Me.Edit85 = New GrapeCity.Win.Input.Edit()
		Me.Number92 = New GrapeCity.Win.Input.Number()
		Me.Label28 = New System.Windows.Forms.Label()
		Me.Number93 = New GrapeCity.Win.Input.Number()
		Me.Number94 = New GrapeCity.Win.Input.Number()
		Me.Edit95 = New GrapeCity.Win.Input.Edit()
		Me.Number102 = New GrapeCity.Win.Input.Number()
		Me.Edit101 = New GrapeCity.Win.Input.Edit()
		Me.Label29 = New System.Windows.Forms.Label()
		Me.Number103 = New GrapeCity.Win.Input.Number()
		Me.Number104 = New GrapeCity.Win.Input.Number()
		Me.Edit105 = New GrapeCity.Win.Input.Edit()
		Me.Number112 = New GrapeCity.Win.Input.Number()
		Me.Edit111 = New GrapeCity.Win.Input.Edit()
		Me.Label30 = New System.Windows.Forms.Label()
		Me.Number113 = New GrapeCity.Win.Input.Number()
		Me.Number114 = New GrapeCity.Win.Input.Number()
		Me.Edit115 = New GrapeCity.Win.Input.Edit()
		Me.Label31 = New System.Windows.Forms.Label()
		Me.Label32 = New System.Windows.Forms.Label()
		Me.Number122 = New GrapeCity.Win.Input.Number()
		Me.Number132 = New GrapeCity.Win.Input.Number()
		Me.Number123 = New GrapeCity.Win.Input.Number()
		Me.Number133 = New GrapeCity.Win.Input.Number()
		Me.Number124 = New GrapeCity.Win.Input.Number()
		Me.Number134 = New GrapeCity.Win.Input.Number()
		Me.Label33 = New System.Windows.Forms.Label()
		Me.Label34 = New System.Windows.Forms.Label()
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
		Me.HelpProvider1 = New System.Windows.Forms.HelpProvider()
		Me.Label35 = New System.Windows.Forms.Label()
		Me.Label36 = New System.Windows.Forms.Label()
		Me.Label37 = New System.Windows.Forms.Label()
		Me.Label38 = New System.Windows.Forms.Label()
		Me.Label39 = New System.Windows.Forms.Label()
		Me.Label40 = New System.Windows.Forms.Label()
		Me.Label41 = New System.Windows.Forms.Label()
		Me.Label42 = New System.Windows.Forms.Label()
		Me.Label43 = New System.Windows.Forms.Label()
		Me.Button2 = New System.Windows.Forms.Button()
		Me.Label44 = New System.Windows.Forms.Label()
		Me.Label45 = New System.Windows.Forms.Label()
		Me.Label46 = New System.Windows.Forms.Label()
		Me.Label47 = New System.Windows.Forms.Label()
		Me.Label48 = New System.Windows.Forms.Label()
		Me.Label49 = New System.Windows.Forms.Label()
		Me.Label50 = New System.Windows.Forms.Label()
		Me.Label51 = New System.Windows.Forms.Label()
		Me.Label52 = New System.Windows.Forms.Label()
		Me.Label53 = New System.Windows.Forms.Label()
		Me.Label54 = New System.Windows.Forms.Label()
		Me.Label55 = New System.Windows.Forms.Label()
		Me.Label56 = New System.Windows.Forms.Label()
		Me.odaManagePlan3 = New System.Data.OleDb.OleDbDataAdapter()
		Me.OleDbDeleteCommand1 = New System.Data.OleDb.OleDbCommand()
		Me.ocnManagePlan = New System.Data.OleDb.OleDbConnection()
		Me.OleDbInsertCommand1 = New System.Data.OleDb.OleDbCommand()
		Me.OleDbSelectCommand1 = New System.Data.OleDb.OleDbCommand()
		Me.OleDbUpdateCommand1 = New System.Data.OleDb.OleDbCommand()
		CType(Me.Number1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.DataView3, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.dsManagePlan, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Number2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Number3, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Number4, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Number12, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Number13, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Number14, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Edit15, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Number22, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Number23, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Number24, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Edit25, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Number32, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Number33, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Number34, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Edit35, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Number42, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Number43, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Number44, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Edit45, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Number52, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Number53, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Number54, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Edit55, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Number62, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Number63, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Number64, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Edit65, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Number72, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Number73, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Number74, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Edit75, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Number82, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Number83, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Number84, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Edit85, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Number92, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Number93, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Number94, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Edit95, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Number102, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Edit101, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Number103, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Number104, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Edit105, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Number112, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Edit111, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Number113, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Number114, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Edit115, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Number122, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Number132, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Number123, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Number133, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Number124, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Number134, System.ComponentModel.ISupportInitialize).BeginInit()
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
		Me.Label1.Size = New System.Drawing.Size(164, 24)
		Me.Label1.TabIndex = 0
		Me.Label1.Text = "2. 概 算 工 事 費"
		'
		'Label4
		'
		Me.Label4.BackColor = System.Drawing.SystemColors.Control
		Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Label4.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.Label4.Location = New System.Drawing.Point(16, 64)
		Me.Label4.Name = "Label4"
		Me.HelpProvider1.SetShowHelp(Me.Label4, False)
		Me.Label4.Size = New System.Drawing.Size(146, 72)
		Me.Label4.TabIndex = 0
		Me.Label4.Text = "工事項目"
		Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Label2
		'
		Me.Label2.BackColor = System.Drawing.SystemColors.Control
		Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Label2.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.Label2.Location = New System.Drawing.Point(161, 64)
		Me.Label2.Name = "Label2"
		Me.HelpProvider1.SetShowHelp(Me.Label2, False)
		Me.Label2.Size = New System.Drawing.Size(167, 72)
		Me.Label2.TabIndex = 0
		Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Label3
		'
		Me.Label3.BackColor = System.Drawing.SystemColors.Control
		Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Label3.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.Label3.Location = New System.Drawing.Point(327, 64)
		Me.Label3.Name = "Label3"
		Me.HelpProvider1.SetShowHelp(Me.Label3, False)
		Me.Label3.Size = New System.Drawing.Size(167, 72)
		Me.Label3.TabIndex = 0
		Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Label5
		'
		Me.Label5.BackColor = System.Drawing.SystemColors.Control
		Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Label5.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.Label5.Location = New System.Drawing.Point(493, 64)
		Me.Label5.Name = "Label5"
		Me.HelpProvider1.SetShowHelp(Me.Label5, False)
		Me.Label5.Size = New System.Drawing.Size(167, 72)
		Me.Label5.TabIndex = 0
		Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Label6
		'
		Me.Label6.BackColor = System.Drawing.SystemColors.Control
		Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Label6.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.Label6.Location = New System.Drawing.Point(659, 64)
		Me.Label6.Name = "Label6"
		Me.HelpProvider1.SetShowHelp(Me.Label6, False)
		Me.Label6.Size = New System.Drawing.Size(162, 72)
		Me.Label6.TabIndex = 0
		Me.Label6.Text = "備　　考"
		Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Label7
		'
		Me.Label7.BackColor = System.Drawing.SystemColors.Control
		Me.Label7.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.Label7.Location = New System.Drawing.Point(173, 65)
		Me.Label7.Name = "Label7"
		Me.HelpProvider1.SetShowHelp(Me.Label7, False)
		Me.Label7.Size = New System.Drawing.Size(44, 20)
		Me.Label7.TabIndex = 0
		Me.Label7.Text = "住　宅（"
		Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'Label8
		'
		Me.Label8.BackColor = System.Drawing.SystemColors.Control
		Me.Label8.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.Label8.Location = New System.Drawing.Point(167, 88)
		Me.Label8.Name = "Label8"
		Me.HelpProvider1.SetShowHelp(Me.Label8, False)
		Me.Label8.Size = New System.Drawing.Size(58, 20)
		Me.Label8.TabIndex = 0
		Me.Label8.Text = "延べ面積（"
		Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'Label9
		'
		Me.Label9.BackColor = System.Drawing.SystemColors.Control
		Me.Label9.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.Label9.Location = New System.Drawing.Point(188, 112)
		Me.Label9.Name = "Label9"
		Me.HelpProvider1.SetShowHelp(Me.Label9, False)
		Me.Label9.Size = New System.Drawing.Size(112, 20)
		Me.Label9.TabIndex = 0
		Me.Label9.Text = "工　事　費　　（千円）"
		Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'Number1
		'
		Me.Number1.BackColor = System.Drawing.Color.LightCyan
		Me.Number1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView3, "戸数"))
		Me.Number1.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##0", "", "", "-", "", "", "")
		Me.Number1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.Number1.DropDownCalculator.BackColor = System.Drawing.Color.Empty
		Me.Number1.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
		Me.Number1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
		Me.Number1.Format = New GrapeCity.Win.Input.NumberFormat("##0", "", "", "-", "", "", "")
		Me.Number1.Location = New System.Drawing.Point(225, 65)
		Me.Number1.MaxValue = CType(999, Decimal)
		Me.Number1.MinValue = CType(0, Decimal)
		Me.Number1.Name = "Number1"
		Me.HelpProvider1.SetShowHelp(Me.Number1, False)
		Me.Number1.Size = New System.Drawing.Size(68, 23)
		Me.Number1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.Number1.TabIndex = 1
		Me.Number1.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
		Me.Number1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
		Me.Number1.Value = Nothing
		'
		'DataView3
		'
		Me.DataView3.Table = Me.dsManagePlan.TABLE3
		'
		'dsManagePlan
		'
		Me.dsManagePlan.DataSetName = "dsManagePlan"
		Me.dsManagePlan.Locale = New System.Globalization.CultureInfo("ja-JP")
		'
		'Number2
		'
		Me.Number2.BackColor = System.Drawing.Color.LightCyan
		Me.Number2.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView3, "住宅延べ面積"))
		Me.Number2.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("###,##0.00", "", "", "-", "", "", "")
		Me.Number2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.Number2.DropDownCalculator.BackColor = System.Drawing.Color.Empty
		Me.Number2.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
		Me.Number2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
		Me.Number2.Format = New GrapeCity.Win.Input.NumberFormat("###,##0.00", "", "", "-", "", "", "")
		Me.Number2.Location = New System.Drawing.Point(225, 88)
		Me.Number2.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 131072})
		Me.Number2.MinValue = CType(0, Decimal)
		Me.Number2.Name = "Number2"
		Me.HelpProvider1.SetShowHelp(Me.Number2, False)
		Me.Number2.Size = New System.Drawing.Size(68, 23)
		Me.Number2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.Number2.TabIndex = 2
		Me.Number2.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
		Me.Number2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
		Me.Number2.Value = Nothing
		'
		'Label10
		'
		Me.Label10.BackColor = System.Drawing.SystemColors.Control
		Me.Label10.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.Label10.Location = New System.Drawing.Point(297, 65)
		Me.Label10.Name = "Label10"
		Me.HelpProvider1.SetShowHelp(Me.Label10, False)
		Me.Label10.Size = New System.Drawing.Size(24, 20)
		Me.Label10.TabIndex = 0
		Me.Label10.Text = "戸）"
		Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label11
		'
		Me.Label11.BackColor = System.Drawing.SystemColors.Control
		Me.Label11.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.Label11.Location = New System.Drawing.Point(295, 88)
		Me.Label11.Name = "Label11"
		Me.HelpProvider1.SetShowHelp(Me.Label11, False)
		Me.Label11.Size = New System.Drawing.Size(26, 20)
		Me.Label11.TabIndex = 0
		Me.Label11.Text = "m2）"
		Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label12
		'
		Me.Label12.BackColor = System.Drawing.SystemColors.Control
		Me.Label12.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.Label12.Location = New System.Drawing.Point(376, 65)
		Me.Label12.Name = "Label12"
		Me.HelpProvider1.SetShowHelp(Me.Label12, False)
		Me.Label12.Size = New System.Drawing.Size(56, 20)
		Me.Label12.TabIndex = 0
		Me.Label12.Text = "施　　　設"
		Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'Label13
		'
		Me.Label13.BackColor = System.Drawing.SystemColors.Control
		Me.Label13.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.Label13.Location = New System.Drawing.Point(461, 88)
		Me.Label13.Name = "Label13"
		Me.HelpProvider1.SetShowHelp(Me.Label13, False)
		Me.Label13.Size = New System.Drawing.Size(26, 20)
		Me.Label13.TabIndex = 0
		Me.Label13.Text = "m2）"
		Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Number3
		'
		Me.Number3.BackColor = System.Drawing.Color.LightCyan
		Me.Number3.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView3, "施設延べ面積"))
		Me.Number3.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("###,##0.00", "", "", "-", "", "", "")
		Me.Number3.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.Number3.DropDownCalculator.BackColor = System.Drawing.Color.Empty
		Me.Number3.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
		Me.Number3.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
		Me.Number3.Format = New GrapeCity.Win.Input.NumberFormat("###,##0.00", "", "", "-", "", "", "")
		Me.Number3.Location = New System.Drawing.Point(391, 88)
		Me.Number3.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 131072})
		Me.Number3.MinValue = CType(0, Decimal)
		Me.Number3.Name = "Number3"
		Me.HelpProvider1.SetShowHelp(Me.Number3, False)
		Me.Number3.Size = New System.Drawing.Size(68, 23)
		Me.Number3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.Number3.TabIndex = 3
		Me.Number3.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
		Me.Number3.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
		Me.Number3.Value = Nothing
		'
		'Label14
		'
		Me.Label14.BackColor = System.Drawing.SystemColors.Control
		Me.Label14.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.Label14.Location = New System.Drawing.Point(333, 88)
		Me.Label14.Name = "Label14"
		Me.HelpProvider1.SetShowHelp(Me.Label14, False)
		Me.Label14.Size = New System.Drawing.Size(58, 20)
		Me.Label14.TabIndex = 0
		Me.Label14.Text = "延べ面積（"
		Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'Label15
		'
		Me.Label15.BackColor = System.Drawing.SystemColors.Control
		Me.Label15.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.Label15.Location = New System.Drawing.Point(354, 112)
		Me.Label15.Name = "Label15"
		Me.HelpProvider1.SetShowHelp(Me.Label15, False)
		Me.Label15.Size = New System.Drawing.Size(112, 20)
		Me.Label15.TabIndex = 0
		Me.Label15.Text = "工　事　費　　（千円）"
		Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'Label16
		'
		Me.Label16.BackColor = System.Drawing.SystemColors.Control
		Me.Label16.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.Label16.Location = New System.Drawing.Point(542, 65)
		Me.Label16.Name = "Label16"
		Me.HelpProvider1.SetShowHelp(Me.Label16, False)
		Me.Label16.Size = New System.Drawing.Size(56, 20)
		Me.Label16.TabIndex = 0
		Me.Label16.Text = "合　　　計"
		Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'Label17
		'
		Me.Label17.BackColor = System.Drawing.SystemColors.Control
		Me.Label17.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.Label17.Location = New System.Drawing.Point(627, 88)
		Me.Label17.Name = "Label17"
		Me.HelpProvider1.SetShowHelp(Me.Label17, False)
		Me.Label17.Size = New System.Drawing.Size(26, 20)
		Me.Label17.TabIndex = 0
		Me.Label17.Text = "m2）"
		Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label18
		'
		Me.Label18.BackColor = System.Drawing.SystemColors.Control
		Me.Label18.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.Label18.Location = New System.Drawing.Point(499, 88)
		Me.Label18.Name = "Label18"
		Me.HelpProvider1.SetShowHelp(Me.Label18, False)
		Me.Label18.Size = New System.Drawing.Size(58, 20)
		Me.Label18.TabIndex = 0
		Me.Label18.Text = "延べ面積（"
		Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'Number4
		'
		Me.Number4.BackColor = System.Drawing.SystemColors.Control
		Me.Number4.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.Number4.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("###,##0.00", "", "", "-", "", "", "")
		Me.Number4.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.Number4.DropDownCalculator.BackColor = System.Drawing.Color.Empty
		Me.Number4.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
		Me.Number4.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
		Me.Number4.Format = New GrapeCity.Win.Input.NumberFormat("###,##0.00", "", "", "-", "", "", "")
		Me.Number4.Location = New System.Drawing.Point(557, 88)
		Me.Number4.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 131072})
		Me.Number4.MinValue = CType(0, Decimal)
		Me.Number4.Name = "Number4"
		Me.Number4.ReadOnly = True
		Me.HelpProvider1.SetShowHelp(Me.Number4, False)
		Me.Number4.Size = New System.Drawing.Size(68, 23)
		Me.Number4.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.Number4.TabIndex = 0
		Me.Number4.TabStop = False
		Me.Number4.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
		Me.Number4.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
		Me.Number4.Value = Nothing
		'
		'Label19
		'
		Me.Label19.BackColor = System.Drawing.SystemColors.Control
		Me.Label19.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.Label19.Location = New System.Drawing.Point(520, 112)
		Me.Label19.Name = "Label19"
		Me.HelpProvider1.SetShowHelp(Me.Label19, False)
		Me.Label19.Size = New System.Drawing.Size(112, 20)
		Me.Label19.TabIndex = 0
		Me.Label19.Text = "工　事　費　　（千円）"
		Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'Label20
		'
		Me.Label20.BackColor = System.Drawing.SystemColors.Window
		Me.Label20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Label20.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.Label20.Location = New System.Drawing.Point(16, 135)
		Me.Label20.Name = "Label20"
		Me.HelpProvider1.SetShowHelp(Me.Label20, False)
		Me.Label20.Size = New System.Drawing.Size(24, 24)
		Me.Label20.TabIndex = 0
		Me.Label20.Text = "1"
		Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Number12
		'
		Me.Number12.BackColor = System.Drawing.Color.LightCyan
		Me.Number12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Number12.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView3, "住宅工事費1"))
		Me.Number12.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("###,###,##0", "\\", "", "-\\", "", "", "")
		Me.Number12.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.Number12.DropDownCalculator.BackColor = System.Drawing.Color.Empty
		Me.Number12.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
		Me.Number12.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
		Me.Number12.Format = New GrapeCity.Win.Input.NumberFormat("###,###,##0", "\\", "", "-\\", "", "", "")
		Me.Number12.Location = New System.Drawing.Point(161, 135)
		Me.Number12.MaxValue = CType(999999999, Decimal)
		Me.Number12.MinValue = CType(0, Decimal)
		Me.Number12.Name = "Number12"
		Me.HelpProvider1.SetShowHelp(Me.Number12, False)
		Me.Number12.Size = New System.Drawing.Size(167, 24)
		Me.Number12.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.Number12.TabIndex = 12
		Me.Number12.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
		Me.Number12.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
		Me.Number12.Value = Nothing
		'
		'Number13
		'
		Me.Number13.BackColor = System.Drawing.Color.LightCyan
		Me.Number13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Number13.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView3, "施設工事費1"))
		Me.Number13.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("###,###,##0", "\\", "", "-\\", "", "", "")
		Me.Number13.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.Number13.DropDownCalculator.BackColor = System.Drawing.Color.Empty
		Me.Number13.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
		Me.Number13.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
		Me.Number13.Format = New GrapeCity.Win.Input.NumberFormat("###,###,##0", "\\", "", "-\\", "", "", "")
		Me.Number13.Location = New System.Drawing.Point(327, 135)
		Me.Number13.MaxValue = CType(999999999, Decimal)
		Me.Number13.MinValue = CType(0, Decimal)
		Me.Number13.Name = "Number13"
		Me.HelpProvider1.SetShowHelp(Me.Number13, False)
		Me.Number13.Size = New System.Drawing.Size(167, 24)
		Me.Number13.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.Number13.TabIndex = 13
		Me.Number13.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
		Me.Number13.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
		Me.Number13.Value = Nothing
		'
		'Number14
		'
		Me.Number14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Number14.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("###,###,##0", "\\", "", "-\\", "", "", "")
		Me.Number14.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.Number14.DropDownCalculator.BackColor = System.Drawing.Color.Empty
		Me.Number14.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
		Me.Number14.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
		Me.Number14.Format = New GrapeCity.Win.Input.NumberFormat("###,###,##0", "\\", "", "-\\", "", "", "")
		Me.Number14.Location = New System.Drawing.Point(493, 135)
		Me.Number14.MaxValue = CType(999999999, Decimal)
		Me.Number14.MinValue = CType(0, Decimal)
		Me.Number14.Name = "Number14"
		Me.Number14.ReadOnly = True
		Me.HelpProvider1.SetShowHelp(Me.Number14, False)
		Me.Number14.Size = New System.Drawing.Size(167, 24)
		Me.Number14.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.Number14.TabIndex = 0
		Me.Number14.TabStop = False
		Me.Number14.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
		Me.Number14.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
		Me.Number14.Value = Nothing
		'
		'Edit15
		'
		Me.Edit15.BackColor = System.Drawing.Color.LightCyan
		Me.Edit15.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.Edit15.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView3, "備考1"))
		Me.Edit15.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
		Me.Edit15.ImeMode = System.Windows.Forms.ImeMode.On
		Me.Edit15.Location = New System.Drawing.Point(665, 136)
		Me.Edit15.MaxLength = 14
		Me.Edit15.Name = "Edit15"
		Me.HelpProvider1.SetShowHelp(Me.Edit15, False)
		Me.Edit15.Size = New System.Drawing.Size(155, 22)
		Me.Edit15.TabIndex = 15
		Me.Edit15.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
		Me.Edit15.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
		'
		'Number22
		'
		Me.Number22.BackColor = System.Drawing.Color.LightCyan
		Me.Number22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Number22.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView3, "住宅工事費2"))
		Me.Number22.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("###,###,##0", "\\", "", "-\\", "", "", "")
		Me.Number22.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.Number22.DropDownCalculator.BackColor = System.Drawing.Color.Empty
		Me.Number22.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
		Me.Number22.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
		Me.Number22.Format = New GrapeCity.Win.Input.NumberFormat("###,###,##0", "\\", "", "-\\", "", "", "")
		Me.Number22.Location = New System.Drawing.Point(161, 158)
		Me.Number22.MaxValue = CType(999999999, Decimal)
		Me.Number22.MinValue = CType(0, Decimal)
		Me.Number22.Name = "Number22"
		Me.HelpProvider1.SetShowHelp(Me.Number22, False)
		Me.Number22.Size = New System.Drawing.Size(167, 24)
		Me.Number22.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.Number22.TabIndex = 22
		Me.Number22.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
		Me.Number22.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
		Me.Number22.Value = Nothing
		'
		'Label21
		'
		Me.Label21.BackColor = System.Drawing.SystemColors.Window
		Me.Label21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Label21.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.Label21.Location = New System.Drawing.Point(16, 158)
		Me.Label21.Name = "Label21"
		Me.HelpProvider1.SetShowHelp(Me.Label21, False)
		Me.Label21.Size = New System.Drawing.Size(24, 24)
		Me.Label21.TabIndex = 0
		Me.Label21.Text = "2"
		Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Number23
		'
		Me.Number23.BackColor = System.Drawing.Color.LightCyan
		Me.Number23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Number23.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView3, "施設工事費2"))
		Me.Number23.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("###,###,##0", "\\", "", "-\\", "", "", "")
		Me.Number23.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.Number23.DropDownCalculator.BackColor = System.Drawing.Color.Empty
		Me.Number23.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
		Me.Number23.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
		Me.Number23.Format = New GrapeCity.Win.Input.NumberFormat("###,###,##0", "\\", "", "-\\", "", "", "")
		Me.Number23.Location = New System.Drawing.Point(327, 158)
		Me.Number23.MaxValue = CType(999999999, Decimal)
		Me.Number23.MinValue = CType(0, Decimal)
		Me.Number23.Name = "Number23"
		Me.HelpProvider1.SetShowHelp(Me.Number23, False)
		Me.Number23.Size = New System.Drawing.Size(167, 24)
		Me.Number23.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.Number23.TabIndex = 23
		Me.Number23.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
		Me.Number23.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
		Me.Number23.Value = Nothing
		'
		'Number24
		'
		Me.Number24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Number24.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("###,###,##0", "\\", "", "-\\", "", "", "")
		Me.Number24.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.Number24.DropDownCalculator.BackColor = System.Drawing.Color.Empty
		Me.Number24.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
		Me.Number24.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
		Me.Number24.Format = New GrapeCity.Win.Input.NumberFormat("###,###,##0", "\\", "", "-\\", "", "", "")
		Me.Number24.Location = New System.Drawing.Point(493, 158)
		Me.Number24.MaxValue = CType(999999999, Decimal)
		Me.Number24.MinValue = CType(0, Decimal)
		Me.Number24.Name = "Number24"
		Me.Number24.ReadOnly = True
		Me.HelpProvider1.SetShowHelp(Me.Number24, False)
		Me.Number24.Size = New System.Drawing.Size(167, 24)
		Me.Number24.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.Number24.TabIndex = 0
		Me.Number24.TabStop = False
		Me.Number24.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
		Me.Number24.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
		Me.Number24.Value = Nothing
		'
		'Edit25
		'
		Me.Edit25.BackColor = System.Drawing.Color.LightCyan
		Me.Edit25.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.Edit25.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView3, "備考2"))
		Me.Edit25.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
		Me.Edit25.ImeMode = System.Windows.Forms.ImeMode.On
		Me.Edit25.Location = New System.Drawing.Point(665, 159)
		Me.Edit25.MaxLength = 14
		Me.Edit25.Name = "Edit25"
		Me.HelpProvider1.SetShowHelp(Me.Edit25, False)
		Me.Edit25.Size = New System.Drawing.Size(155, 22)
		Me.Edit25.TabIndex = 25
		Me.Edit25.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
		Me.Edit25.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
		'
		'Number32
		'
		Me.Number32.BackColor = System.Drawing.Color.LightCyan
		Me.Number32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Number32.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView3, "住宅工事費3"))
		Me.Number32.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("###,###,##0", "\\", "", "-\\", "", "", "")
		Me.Number32.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.Number32.DropDownCalculator.BackColor = System.Drawing.Color.Empty
		Me.Number32.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
		Me.Number32.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
		Me.Number32.Format = New GrapeCity.Win.Input.NumberFormat("###,###,##0", "\\", "", "-\\", "", "", "")
		Me.Number32.Location = New System.Drawing.Point(161, 181)
		Me.InitializeComponentPart2()
		Me.InitializeComponentPart3()
		Me.InitializeComponentPart4()
		Me.InitializeComponentPart5()
	End Sub
#End Region

End Class
