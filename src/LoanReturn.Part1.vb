Partial Public Class LoanReturn
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.Button1 = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Number1 = New GrapeCity.Win.Input.Number
        Me.DataView6 = New System.Data.DataView
        Me.dsManagePlan = New ManagePlan.dsManagePlan
        Me.Number3 = New GrapeCity.Win.Input.Number
        Me.Number5 = New GrapeCity.Win.Input.Number
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Number12 = New GrapeCity.Win.Input.Number
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Number22 = New GrapeCity.Win.Input.Number
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Number32 = New GrapeCity.Win.Input.Number
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.Number16 = New GrapeCity.Win.Input.Number
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.Number17 = New GrapeCity.Win.Input.Number
        Me.DataView9 = New System.Data.DataView
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.Number26 = New GrapeCity.Win.Input.Number
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.Number36 = New GrapeCity.Win.Input.Number
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.Number27 = New GrapeCity.Win.Input.Number
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.Number37 = New GrapeCity.Win.Input.Number
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Number13 = New GrapeCity.Win.Input.Number
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Number14 = New GrapeCity.Win.Input.Number
        Me.Label29 = New System.Windows.Forms.Label
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.Label30 = New System.Windows.Forms.Label
        Me.Number24 = New GrapeCity.Win.Input.Number
        Me.Label31 = New System.Windows.Forms.Label
        Me.Number23 = New GrapeCity.Win.Input.Number
        Me.Label32 = New System.Windows.Forms.Label
        Me.Number34 = New GrapeCity.Win.Input.Number
        Me.Label33 = New System.Windows.Forms.Label
        Me.Number33 = New GrapeCity.Win.Input.Number
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.Number11 = New GrapeCity.Win.Input.Number
        Me.Number21 = New GrapeCity.Win.Input.Number
        Me.Label40 = New System.Windows.Forms.Label
        Me.Number31 = New GrapeCity.Win.Input.Number
        Me.Label41 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.Label44 = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.Label46 = New System.Windows.Forms.Label
        Me.Label47 = New System.Windows.Forms.Label
        Me.Label48 = New System.Windows.Forms.Label
        Me.Label49 = New System.Windows.Forms.Label
        Me.Label50 = New System.Windows.Forms.Label
        Me.Number101 = New GrapeCity.Win.Input.Number
        Me.Number105 = New GrapeCity.Win.Input.Number
        Me.Number109 = New GrapeCity.Win.Input.Number
        Me.Number113 = New GrapeCity.Win.Input.Number
        Me.Number102 = New GrapeCity.Win.Input.Number
        Me.Number103 = New GrapeCity.Win.Input.Number
        Me.Number104 = New GrapeCity.Win.Input.Number
        Me.Number106 = New GrapeCity.Win.Input.Number
        Me.Number107 = New GrapeCity.Win.Input.Number
        Me.Number108 = New GrapeCity.Win.Input.Number
        Me.Number110 = New GrapeCity.Win.Input.Number
        Me.Number111 = New GrapeCity.Win.Input.Number
        Me.Number112 = New GrapeCity.Win.Input.Number
        Me.Number114 = New GrapeCity.Win.Input.Number
        Me.Number115 = New GrapeCity.Win.Input.Number
        Me.Number116 = New GrapeCity.Win.Input.Number
        Me.Label51 = New System.Windows.Forms.Label
        Me.Label52 = New System.Windows.Forms.Label
        Me.Label53 = New System.Windows.Forms.Label
        Me.odaManagePlan3 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand1 = New System.Data.OleDb.OleDbCommand
        Me.ocnManagePlan = New System.Data.OleDb.OleDbConnection
        Me.OleDbInsertCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand1 = New System.Data.OleDb.OleDbCommand
        Me.odaManagePlan6 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand3 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand3 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand3 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand3 = New System.Data.OleDb.OleDbCommand
        Me.DataView3 = New System.Data.DataView
        Me.odaManagePlan5 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand2 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand2 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand2 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand2 = New System.Data.OleDb.OleDbCommand
        Me.DataView5 = New System.Data.DataView
        Me.Label54 = New System.Windows.Forms.Label
        Me.Label55 = New System.Windows.Forms.Label
        Me.Label56 = New System.Windows.Forms.Label
        Me.odaManagePlan9 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand4 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand4 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand4 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand4 = New System.Data.OleDb.OleDbCommand
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Label58 = New System.Windows.Forms.Label
        Me.Number7 = New GrapeCity.Win.Input.Number
        Me.Label59 = New System.Windows.Forms.Label
        Me.Number6 = New GrapeCity.Win.Input.Number
        Me.Label57 = New System.Windows.Forms.Label
        Me.Number4 = New GrapeCity.Win.Input.Number
        Me.Label60 = New System.Windows.Forms.Label
        Me.Number2 = New GrapeCity.Win.Input.Number
        Me.Label61 = New System.Windows.Forms.Label
        Me.Label62 = New System.Windows.Forms.Label
        Me.Label63 = New System.Windows.Forms.Label
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider
        Me.Button2 = New System.Windows.Forms.Button
        Me.Label64 = New System.Windows.Forms.Label
        Me.Label65 = New System.Windows.Forms.Label
        Me.Label66 = New System.Windows.Forms.Label
        CType(Me.Number1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataView6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsManagePlan, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.Number12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        CType(Me.Number22, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox7.SuspendLayout()
        CType(Me.Number32, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.Number16, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.Number17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataView9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        CType(Me.Number26, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox8.SuspendLayout()
        CType(Me.Number36, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox6.SuspendLayout()
        CType(Me.Number27, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox9.SuspendLayout()
        CType(Me.Number37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number101, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number105, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number109, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number113, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number102, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number103, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number104, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number106, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number107, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number108, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number110, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number111, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number112, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number114, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number115, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number116, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataView5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number2, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.Label1.Size = New System.Drawing.Size(203, 24)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "4. 割賦償還金計算表"
        '
        'Label2
        '
        Me.Label2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label2.Location = New System.Drawing.Point(16, 216)
        Me.Label2.Name = "Label2"
        Me.HelpProvider1.SetShowHelp(Me.Label2, False)
        Me.Label2.Size = New System.Drawing.Size(81, 20)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "割賦金月額　（"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label4.Location = New System.Drawing.Point(134, 216)
        Me.Label4.Name = "Label4"
        Me.HelpProvider1.SetShowHelp(Me.Label4, False)
        Me.Label4.Size = New System.Drawing.Size(172, 20)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "年返済）　　住宅部分金利　当初"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label5.Location = New System.Drawing.Point(416, 216)
        Me.Label5.Name = "Label5"
        Me.HelpProvider1.SetShowHelp(Me.Label5, False)
        Me.Label5.Size = New System.Drawing.Size(72, 20)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "％）　　その後"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label6.Location = New System.Drawing.Point(590, 216)
        Me.Label6.Name = "Label6"
        Me.HelpProvider1.SetShowHelp(Me.Label6, False)
        Me.Label6.Size = New System.Drawing.Size(24, 20)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "％）"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label7.Location = New System.Drawing.Point(796, 216)
        Me.Label7.Name = "Label7"
        Me.HelpProvider1.SetShowHelp(Me.Label7, False)
        Me.Label7.Size = New System.Drawing.Size(24, 20)
        Me.Label7.TabIndex = 0
        Me.Label7.Text = "％）"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Number1
        '
        Me.Number1.BackColor = System.Drawing.Color.LightCyan
        Me.Number1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView6, "返済年"))
        Me.Number1.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#0", "", "", "-", "", "", "")
        Me.Number1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number1.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number1.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number1.Format = New GrapeCity.Win.Input.NumberFormat("#0", "", "", "-", "", "", "")
        Me.Number1.Location = New System.Drawing.Point(98, 216)
        Me.Number1.MaxValue = New Decimal(New Integer() {50, 0, 0, 0})
        Me.Number1.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number1.Name = "Number1"
        Me.HelpProvider1.SetShowHelp(Me.Number1, False)
        Me.Number1.Size = New System.Drawing.Size(32, 20)
        Me.Number1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number1.TabIndex = 1
        Me.Number1.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.Number1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.Number1.Value = Nothing
        '
        'DataView6
        '
        Me.DataView6.Table = Me.dsManagePlan.TABLE6
        '
        'dsManagePlan
        '
        Me.dsManagePlan.DataSetName = "dsManagePlan"
        Me.dsManagePlan.Locale = New System.Globalization.CultureInfo("ja-JP")
        '
        'Number3
        '
        Me.Number3.BackColor = System.Drawing.Color.LightCyan
        Me.Number3.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView6, "住宅金利1"))
        Me.Number3.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#0.0", "", "", "-", "", "", "")
        Me.Number3.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number3.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number3.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number3.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number3.Format = New GrapeCity.Win.Input.NumberFormat("#0.0", "", "", "-", "", "", "")
        Me.Number3.Location = New System.Drawing.Point(380, 216)
        Me.Number3.MaxValue = New Decimal(New Integer() {999, 0, 0, 65536})
        Me.Number3.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number3.Name = "Number3"
        Me.HelpProvider1.SetShowHelp(Me.Number3, False)
        Me.Number3.Size = New System.Drawing.Size(32, 20)
        Me.Number3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number3.TabIndex = 3
        Me.Number3.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number3.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.Number3.Value = Nothing
        '
        'Number5
        '
        Me.Number5.BackColor = System.Drawing.Color.LightCyan
        Me.Number5.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView6, "住宅金利2"))
        Me.Number5.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#0.0", "", "", "-", "", "", "")
        Me.Number5.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number5.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number5.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number5.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number5.Format = New GrapeCity.Win.Input.NumberFormat("#0.0", "", "", "-", "", "", "")
        Me.Number5.Location = New System.Drawing.Point(556, 216)
        Me.Number5.MaxValue = New Decimal(New Integer() {999, 0, 0, 65536})
        Me.Number5.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number5.Name = "Number5"
        Me.HelpProvider1.SetShowHelp(Me.Number5, False)
        Me.Number5.Size = New System.Drawing.Size(32, 20)
        Me.Number5.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number5.TabIndex = 5
        Me.Number5.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number5.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.Number5.Value = Nothing
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Number12)
        Me.GroupBox1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GroupBox1.Location = New System.Drawing.Point(134, 256)
        Me.GroupBox1.Name = "GroupBox1"
        Me.HelpProvider1.SetShowHelp(Me.GroupBox1, False)
        Me.GroupBox1.Size = New System.Drawing.Size(138, 48)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label8.Location = New System.Drawing.Point(106, 16)
        Me.Label8.Name = "Label8"
        Me.HelpProvider1.SetShowHelp(Me.Label8, False)
        Me.Label8.Size = New System.Drawing.Size(30, 20)
        Me.Label8.TabIndex = 0
        Me.Label8.Text = "千円"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("MS UI Gothic", 11.25!)
        Me.Label3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label3.Location = New System.Drawing.Point(6, 16)
        Me.Label3.Name = "Label3"
        Me.HelpProvider1.SetShowHelp(Me.Label3, False)
        Me.Label3.Size = New System.Drawing.Size(8, 20)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "d"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Number12
        '
        Me.Number12.BackColor = System.Drawing.Color.PapayaWhip
        Me.Number12.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Number12.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#,###,###,##0", "\\", "", "-", "", "", "")
        Me.Number12.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number12.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number12.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number12.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number12.Format = New GrapeCity.Win.Input.NumberFormat("#,###,###,##0", "\\", "", "-", "", "", "")
        Me.Number12.Location = New System.Drawing.Point(18, 16)
        Me.Number12.MaxValue = New Decimal(New Integer() {1410065407, 2, 0, 0})
        Me.Number12.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number12.Name = "Number12"
        Me.Number12.ReadOnly = True
        Me.HelpProvider1.SetShowHelp(Me.Number12, False)
        Me.Number12.Size = New System.Drawing.Size(88, 20)
        Me.Number12.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number12.TabIndex = 0
        Me.Number12.TabStop = False
        Me.Number12.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number12.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.Number12.Value = Nothing
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label9)
        Me.GroupBox4.Controls.Add(Me.Label10)
        Me.GroupBox4.Controls.Add(Me.Number22)
        Me.GroupBox4.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GroupBox4.Location = New System.Drawing.Point(134, 328)
        Me.GroupBox4.Name = "GroupBox4"
        Me.HelpProvider1.SetShowHelp(Me.GroupBox4, False)
        Me.GroupBox4.Size = New System.Drawing.Size(138, 48)
        Me.GroupBox4.TabIndex = 0
        Me.GroupBox4.TabStop = False
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label9.Location = New System.Drawing.Point(106, 16)
        Me.Label9.Name = "Label9"
        Me.HelpProvider1.SetShowHelp(Me.Label9, False)
        Me.Label9.Size = New System.Drawing.Size(30, 20)
        Me.Label9.TabIndex = 0
        Me.Label9.Text = "千円"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("MS UI Gothic", 11.25!)
        Me.Label10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label10.Location = New System.Drawing.Point(6, 16)
        Me.Label10.Name = "Label10"
        Me.HelpProvider1.SetShowHelp(Me.Label10, False)
        Me.Label10.Size = New System.Drawing.Size(8, 20)
        Me.Label10.TabIndex = 0
        Me.Label10.Text = "d"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Number22
        '
        Me.Number22.BackColor = System.Drawing.Color.PapayaWhip
        Me.Number22.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Number22.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#,###,###,##0", "\\", "", "-", "", "", "")
        Me.Number22.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number22.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number22.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number22.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number22.Format = New GrapeCity.Win.Input.NumberFormat("#,###,###,##0", "\\", "", "-", "", "", "")
        Me.Number22.Location = New System.Drawing.Point(18, 16)
        Me.Number22.MaxValue = New Decimal(New Integer() {1410065407, 2, 0, 0})
        Me.Number22.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number22.Name = "Number22"
        Me.Number22.ReadOnly = True
        Me.HelpProvider1.SetShowHelp(Me.Number22, False)
        Me.Number22.Size = New System.Drawing.Size(88, 20)
        Me.Number22.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number22.TabIndex = 0
        Me.Number22.TabStop = False
        Me.Number22.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number22.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.Number22.Value = Nothing
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.Label11)
        Me.GroupBox7.Controls.Add(Me.Label12)
        Me.GroupBox7.Controls.Add(Me.Number32)
        Me.GroupBox7.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GroupBox7.Location = New System.Drawing.Point(134, 400)
        Me.GroupBox7.Name = "GroupBox7"
        Me.HelpProvider1.SetShowHelp(Me.GroupBox7, False)
        Me.GroupBox7.Size = New System.Drawing.Size(138, 48)
        Me.GroupBox7.TabIndex = 0
        Me.GroupBox7.TabStop = False
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label11.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label11.Location = New System.Drawing.Point(106, 16)
        Me.Label11.Name = "Label11"
        Me.HelpProvider1.SetShowHelp(Me.Label11, False)
        Me.Label11.Size = New System.Drawing.Size(30, 20)
        Me.Label11.TabIndex = 0
        Me.Label11.Text = "千円"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("MS UI Gothic", 11.25!)
        Me.Label12.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label12.Location = New System.Drawing.Point(6, 16)
        Me.Label12.Name = "Label12"
        Me.HelpProvider1.SetShowHelp(Me.Label12, False)
        Me.Label12.Size = New System.Drawing.Size(8, 20)
        Me.Label12.TabIndex = 0
        Me.Label12.Text = "e"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Number32
        '
        Me.Number32.BackColor = System.Drawing.Color.PapayaWhip
        Me.Number32.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Number32.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#,###,###,##0", "\\", "", "-", "", "", "")
        Me.Number32.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number32.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number32.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number32.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number32.Format = New GrapeCity.Win.Input.NumberFormat("#,###,###,##0", "\\", "", "-", "", "", "")
        Me.Number32.Location = New System.Drawing.Point(18, 16)
        Me.Number32.MaxValue = New Decimal(New Integer() {1410065407, 2, 0, 0})
        Me.Number32.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number32.Name = "Number32"
        Me.Number32.ReadOnly = True
        Me.HelpProvider1.SetShowHelp(Me.Number32, False)
        Me.Number32.Size = New System.Drawing.Size(88, 20)
        Me.Number32.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number32.TabIndex = 0
        Me.Number32.TabStop = False
        Me.Number32.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number32.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.Number32.Value = Nothing
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Controls.Add(Me.Number16)
        Me.GroupBox2.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GroupBox2.Location = New System.Drawing.Point(474, 256)
        Me.GroupBox2.Name = "GroupBox2"
        Me.HelpProvider1.SetShowHelp(Me.GroupBox2, False)
        Me.GroupBox2.Size = New System.Drawing.Size(106, 48)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label13.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label13.Location = New System.Drawing.Point(74, 16)
        Me.Label13.Name = "Label13"
        Me.HelpProvider1.SetShowHelp(Me.Label13, False)
        Me.Label13.Size = New System.Drawing.Size(30, 20)
        Me.Label13.TabIndex = 0
        Me.Label13.Text = "千円"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Number16
        '
        Me.Number16.BackColor = System.Drawing.Color.PapayaWhip
        Me.Number16.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Number16.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#,###,###,##0", "\\", "", "-", "", "", "")
        Me.Number16.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number16.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number16.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number16.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number16.Format = New GrapeCity.Win.Input.NumberFormat("#,###,###,##0", "\\", "", "-", "", "", "")
        Me.Number16.Location = New System.Drawing.Point(8, 16)
        Me.Number16.MaxValue = New Decimal(New Integer() {1410065407, 2, 0, 0})
        Me.Number16.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number16.Name = "Number16"
        Me.Number16.ReadOnly = True
        Me.HelpProvider1.SetShowHelp(Me.Number16, False)
        Me.Number16.Size = New System.Drawing.Size(66, 20)
        Me.Number16.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number16.TabIndex = 0
        Me.Number16.TabStop = False
        Me.Number16.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number16.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.Number16.Value = Nothing
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label14)
        Me.GroupBox3.Controls.Add(Me.Number17)
        Me.GroupBox3.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GroupBox3.Location = New System.Drawing.Point(680, 256)
        Me.GroupBox3.Name = "GroupBox3"
        Me.HelpProvider1.SetShowHelp(Me.GroupBox3, False)
        Me.GroupBox3.Size = New System.Drawing.Size(112, 48)
        Me.GroupBox3.TabIndex = 0
        Me.GroupBox3.TabStop = False
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label14.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label14.Location = New System.Drawing.Point(80, 16)
        Me.Label14.Name = "Label14"
        Me.HelpProvider1.SetShowHelp(Me.Label14, False)
        Me.Label14.Size = New System.Drawing.Size(30, 20)
        Me.Label14.TabIndex = 0
        Me.Label14.Text = "千円"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Number17
        '
        Me.Number17.BackColor = System.Drawing.Color.PapayaWhip
        Me.Number17.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Number17.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView9, "住宅割賦金1"))
        Me.Number17.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#,###,###,##0", "\\", "", "-", "", "", "")
        Me.Number17.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number17.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number17.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number17.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number17.Format = New GrapeCity.Win.Input.NumberFormat("#,###,###,##0", "\\", "", "-", "", "", "")
        Me.Number17.Location = New System.Drawing.Point(8, 16)
        Me.Number17.MaxValue = New Decimal(New Integer() {1410065407, 2, 0, 0})
        Me.Number17.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number17.Name = "Number17"
        Me.Number17.ReadOnly = True
        Me.HelpProvider1.SetShowHelp(Me.Number17, False)
        Me.Number17.Size = New System.Drawing.Size(72, 20)
        Me.Number17.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number17.TabIndex = 0
        Me.Number17.TabStop = False
        Me.Number17.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number17.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.Number17.Value = Nothing
        '
        'DataView9
        '
        Me.DataView9.Table = Me.dsManagePlan.TABLE9
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Label15)
        Me.GroupBox5.Controls.Add(Me.Number26)
        Me.GroupBox5.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GroupBox5.Location = New System.Drawing.Point(474, 328)
        Me.GroupBox5.Name = "GroupBox5"
        Me.HelpProvider1.SetShowHelp(Me.GroupBox5, False)
        Me.GroupBox5.Size = New System.Drawing.Size(106, 48)
        Me.GroupBox5.TabIndex = 0
        Me.GroupBox5.TabStop = False
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label15.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label15.Location = New System.Drawing.Point(74, 16)
        Me.Label15.Name = "Label15"
        Me.HelpProvider1.SetShowHelp(Me.Label15, False)
        Me.Label15.Size = New System.Drawing.Size(30, 20)
        Me.Label15.TabIndex = 0
        Me.Label15.Text = "千円"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Number26
        '
        Me.Number26.BackColor = System.Drawing.Color.PapayaWhip
        Me.Number26.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Number26.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#,###,###,##0", "\\", "", "-", "", "", "")
        Me.Number26.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number26.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number26.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number26.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number26.Format = New GrapeCity.Win.Input.NumberFormat("#,###,###,##0", "\\", "", "-", "", "", "")
        Me.Number26.Location = New System.Drawing.Point(8, 16)
        Me.Number26.MaxValue = New Decimal(New Integer() {1410065407, 2, 0, 0})
        Me.Number26.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number26.Name = "Number26"
        Me.Number26.ReadOnly = True
        Me.HelpProvider1.SetShowHelp(Me.Number26, False)
        Me.Number26.Size = New System.Drawing.Size(66, 20)
        Me.Number26.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number26.TabIndex = 0
        Me.Number26.TabStop = False
        Me.Number26.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number26.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.Number26.Value = Nothing
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.Label16)
        Me.GroupBox8.Controls.Add(Me.Number36)
        Me.GroupBox8.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GroupBox8.Location = New System.Drawing.Point(474, 400)
        Me.GroupBox8.Name = "GroupBox8"
        Me.HelpProvider1.SetShowHelp(Me.GroupBox8, False)
        Me.GroupBox8.Size = New System.Drawing.Size(106, 48)
        Me.GroupBox8.TabIndex = 0
        Me.GroupBox8.TabStop = False
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label16.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label16.Location = New System.Drawing.Point(74, 16)
        Me.Label16.Name = "Label16"
        Me.HelpProvider1.SetShowHelp(Me.Label16, False)
        Me.Label16.Size = New System.Drawing.Size(30, 20)
        Me.Label16.TabIndex = 0
        Me.Label16.Text = "千円"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Number36
        '
        Me.Number36.BackColor = System.Drawing.Color.PapayaWhip
        Me.Number36.BorderStyle = System.Windows.Forms.BorderStyle.None
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
        InitializeComponentPart7()
    End Sub

End Class
