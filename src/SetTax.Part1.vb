Partial Class SetTax
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(SetTax))
        Me.Label100 = New System.Windows.Forms.Label
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider
        Me.LabelMSG = New System.Windows.Forms.Label
        Me.Button3 = New System.Windows.Forms.Button
        Me.Label101 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Number1 = New GrapeCity.Win.Input.Number
        Me.Label2 = New System.Windows.Forms.Label
        Me.Number2 = New GrapeCity.Win.Input.Number
        Me.Label3 = New System.Windows.Forms.Label
        Me.Number3 = New GrapeCity.Win.Input.Number
        Me.Label4 = New System.Windows.Forms.Label
        Me.Number4 = New GrapeCity.Win.Input.Number
        Me.Label5 = New System.Windows.Forms.Label
        Me.Number5 = New GrapeCity.Win.Input.Number
        Me.Label6 = New System.Windows.Forms.Label
        Me.Number6 = New GrapeCity.Win.Input.Number
        Me.Number7 = New GrapeCity.Win.Input.Number
        Me.Label7 = New System.Windows.Forms.Label
        Me.Number8 = New GrapeCity.Win.Input.Number
        Me.Label8 = New System.Windows.Forms.Label
        Me.Number9 = New GrapeCity.Win.Input.Number
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Number10 = New GrapeCity.Win.Input.Number
        Me.Label11 = New System.Windows.Forms.Label
        Me.Number11 = New GrapeCity.Win.Input.Number
        Me.Number21 = New GrapeCity.Win.Input.Number
        Me.Label21 = New System.Windows.Forms.Label
        Me.Number31 = New GrapeCity.Win.Input.Number
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.Number41 = New GrapeCity.Win.Input.Number
        Me.Label16 = New System.Windows.Forms.Label
        Me.Number16 = New GrapeCity.Win.Input.Number
        Me.Number13 = New GrapeCity.Win.Input.Number
        Me.Number15 = New GrapeCity.Win.Input.Number
        Me.Label18 = New System.Windows.Forms.Label
        Me.Number19 = New GrapeCity.Win.Input.Number
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Number12 = New GrapeCity.Win.Input.Number
        Me.Number20 = New GrapeCity.Win.Input.Number
        Me.Number18 = New GrapeCity.Win.Input.Number
        Me.Label14 = New System.Windows.Forms.Label
        Me.Number14 = New GrapeCity.Win.Input.Number
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Number17 = New GrapeCity.Win.Input.Number
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Number27 = New GrapeCity.Win.Input.Number
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Number24 = New GrapeCity.Win.Input.Number
        Me.Label24 = New System.Windows.Forms.Label
        Me.Number28 = New GrapeCity.Win.Input.Number
        Me.Number30 = New GrapeCity.Win.Input.Number
        Me.Number22 = New GrapeCity.Win.Input.Number
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Number29 = New GrapeCity.Win.Input.Number
        Me.Label28 = New System.Windows.Forms.Label
        Me.Number25 = New GrapeCity.Win.Input.Number
        Me.Number23 = New GrapeCity.Win.Input.Number
        Me.Number26 = New GrapeCity.Win.Input.Number
        Me.Label26 = New System.Windows.Forms.Label
        Me.Number36 = New GrapeCity.Win.Input.Number
        Me.Number33 = New GrapeCity.Win.Input.Number
        Me.Number35 = New GrapeCity.Win.Input.Number
        Me.Label38 = New System.Windows.Forms.Label
        Me.Number39 = New GrapeCity.Win.Input.Number
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Number32 = New GrapeCity.Win.Input.Number
        Me.Number40 = New GrapeCity.Win.Input.Number
        Me.Number38 = New GrapeCity.Win.Input.Number
        Me.Label34 = New System.Windows.Forms.Label
        Me.Number34 = New GrapeCity.Win.Input.Number
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.Number37 = New GrapeCity.Win.Input.Number
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label49 = New System.Windows.Forms.Label
        Me.Number49 = New GrapeCity.Win.Input.Number
        Me.Label48 = New System.Windows.Forms.Label
        Me.Number45 = New GrapeCity.Win.Input.Number
        Me.Number43 = New GrapeCity.Win.Input.Number
        Me.Number46 = New GrapeCity.Win.Input.Number
        Me.Label46 = New System.Windows.Forms.Label
        Me.Label50 = New System.Windows.Forms.Label
        Me.Label47 = New System.Windows.Forms.Label
        Me.Number47 = New GrapeCity.Win.Input.Number
        Me.Label45 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.Number44 = New GrapeCity.Win.Input.Number
        Me.Label44 = New System.Windows.Forms.Label
        Me.Number48 = New GrapeCity.Win.Input.Number
        Me.Number50 = New GrapeCity.Win.Input.Number
        Me.Number42 = New GrapeCity.Win.Input.Number
        Me.Label42 = New System.Windows.Forms.Label
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Number100 = New GrapeCity.Win.Input.Number
        Me.Label51 = New System.Windows.Forms.Label
        CType(Me.Number1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number49, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number50, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number100, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.Font = New System.Drawing.Font("MS UI Gothic", 11.25!)
        Me.Label100.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label100.Location = New System.Drawing.Point(24, 16)
        Me.Label100.Name = "Label100"
        Me.HelpProvider1.SetShowHelp(Me.Label100, False)
        Me.Label100.Size = New System.Drawing.Size(97, 18)
        Me.Label100.TabIndex = 0
        Me.Label100.Text = "消費税のセット"
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.SystemColors.Control
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button2.Location = New System.Drawing.Point(432, 24)
        Me.Button2.Name = "Button2"
        Me.HelpProvider1.SetShowHelp(Me.Button2, False)
        Me.Button2.Size = New System.Drawing.Size(56, 23)
        Me.Button2.TabIndex = 0
        Me.Button2.TabStop = False
        Me.Button2.Text = "確定"
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.SystemColors.Control
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button1.Location = New System.Drawing.Point(496, 24)
        Me.Button1.Name = "Button1"
        Me.HelpProvider1.SetShowHelp(Me.Button1, False)
        Me.Button1.Size = New System.Drawing.Size(56, 23)
        Me.Button1.TabIndex = 0
        Me.Button1.TabStop = False
        Me.Button1.Text = "中止"
        '
        'HelpProvider1
        '
        Me.HelpProvider1.HelpNamespace = "ManagePlan.chm"
        '
        'LabelMSG
        '
        Me.LabelMSG.AutoSize = True
        Me.LabelMSG.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.LabelMSG.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LabelMSG.Location = New System.Drawing.Point(48, 64)
        Me.LabelMSG.Name = "LabelMSG"
        Me.HelpProvider1.SetShowHelp(Me.LabelMSG, False)
        Me.LabelMSG.Size = New System.Drawing.Size(389, 16)
        Me.LabelMSG.TabIndex = 0
        Me.LabelMSG.Text = "計算する年数と、各年次の消費税を入力して確定ボタンを押して下さい。"
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.SystemColors.Control
        Me.Button3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button3.Location = New System.Drawing.Point(368, 24)
        Me.Button3.Name = "Button3"
        Me.HelpProvider1.SetShowHelp(Me.Button3, False)
        Me.Button3.Size = New System.Drawing.Size(56, 23)
        Me.Button3.TabIndex = 0
        Me.Button3.TabStop = False
        Me.Button3.Text = "ヘルプ"
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.Font = New System.Drawing.Font("MS UI Gothic", 11.25!)
        Me.Label101.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label101.Location = New System.Drawing.Point(24, 112)
        Me.Label101.Name = "Label101"
        Me.HelpProvider1.SetShowHelp(Me.Label101, False)
        Me.Label101.TabIndex = 0
        Me.Label101.Text = "計算する年数："
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label1.Location = New System.Drawing.Point(24, 160)
        Me.Label1.Name = "Label1"
        Me.HelpProvider1.SetShowHelp(Me.Label1, False)
        Me.Label1.Size = New System.Drawing.Size(54, 24)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "1年次"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Number1
        '
        Me.Number1.BackColor = System.Drawing.Color.LightCyan
        Me.Number1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number1.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#0.0", "", "", "-", "", "", "")
        Me.Number1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number1.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number1.DropDownCalculator.Size = New System.Drawing.Size(228, 199)
        Me.Number1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Number1.Format = New GrapeCity.Win.Input.NumberFormat("#0.0", "", "", "-", "", "", "")
        Me.Number1.Location = New System.Drawing.Point(24, 183)
        Me.Number1.MaxValue = New Decimal(New Integer() {999, 0, 0, 65536})
        Me.Number1.MinValue = CType(0, Decimal)
        Me.Number1.Name = "Number1"
        Me.HelpProvider1.SetShowHelp(Me.Number1, False)
        Me.Number1.Size = New System.Drawing.Size(54, 22)
        Me.Number1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number1.TabIndex = 1
        Me.Number1.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.Number1.Value = Nothing
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label2.Location = New System.Drawing.Point(77, 160)
        Me.Label2.Name = "Label2"
        Me.HelpProvider1.SetShowHelp(Me.Label2, False)
        Me.Label2.Size = New System.Drawing.Size(54, 24)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "2年次"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Number2
        '
        Me.Number2.BackColor = System.Drawing.Color.LightCyan
        Me.Number2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number2.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#0.0", "", "", "-", "", "", "")
        Me.Number2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number2.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number2.DropDownCalculator.Size = New System.Drawing.Size(228, 199)
        Me.Number2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Number2.Format = New GrapeCity.Win.Input.NumberFormat("#0.0", "", "", "-", "", "", "")
        Me.Number2.Location = New System.Drawing.Point(77, 183)
        Me.Number2.MaxValue = New Decimal(New Integer() {999, 0, 0, 65536})
        Me.Number2.MinValue = CType(0, Decimal)
        Me.Number2.Name = "Number2"
        Me.HelpProvider1.SetShowHelp(Me.Number2, False)
        Me.Number2.Size = New System.Drawing.Size(54, 22)
        Me.Number2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number2.TabIndex = 2
        Me.Number2.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.Number2.Value = Nothing
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.SystemColors.Control
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label3.Location = New System.Drawing.Point(130, 160)
        Me.Label3.Name = "Label3"
        Me.HelpProvider1.SetShowHelp(Me.Label3, False)
        Me.Label3.Size = New System.Drawing.Size(54, 24)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "3年次"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Number3
        '
        Me.Number3.BackColor = System.Drawing.Color.LightCyan
        Me.Number3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number3.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#0.0", "", "", "-", "", "", "")
        Me.Number3.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number3.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number3.DropDownCalculator.Size = New System.Drawing.Size(228, 199)
        Me.Number3.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Number3.Format = New GrapeCity.Win.Input.NumberFormat("#0.0", "", "", "-", "", "", "")
        Me.Number3.Location = New System.Drawing.Point(130, 183)
        Me.Number3.MaxValue = New Decimal(New Integer() {999, 0, 0, 65536})
        Me.Number3.MinValue = CType(0, Decimal)
        Me.Number3.Name = "Number3"
        Me.HelpProvider1.SetShowHelp(Me.Number3, False)
        Me.Number3.Size = New System.Drawing.Size(54, 22)
        Me.Number3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number3.TabIndex = 3
        Me.Number3.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number3.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.Number3.Value = Nothing
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.SystemColors.Control
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label4.Location = New System.Drawing.Point(183, 160)
        Me.Label4.Name = "Label4"
        Me.HelpProvider1.SetShowHelp(Me.Label4, False)
        Me.Label4.Size = New System.Drawing.Size(54, 24)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "4年次"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Number4
        '
        Me.Number4.BackColor = System.Drawing.Color.LightCyan
        Me.Number4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number4.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#0.0", "", "", "-", "", "", "")
        Me.Number4.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number4.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number4.DropDownCalculator.Size = New System.Drawing.Size(228, 199)
        Me.Number4.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Number4.Format = New GrapeCity.Win.Input.NumberFormat("#0.0", "", "", "-", "", "", "")
        Me.Number4.Location = New System.Drawing.Point(183, 183)
        Me.Number4.MaxValue = New Decimal(New Integer() {999, 0, 0, 65536})
        Me.Number4.MinValue = CType(0, Decimal)
        Me.Number4.Name = "Number4"
        Me.HelpProvider1.SetShowHelp(Me.Number4, False)
        Me.Number4.Size = New System.Drawing.Size(54, 22)
        Me.Number4.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number4.TabIndex = 4
        Me.Number4.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number4.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.Number4.Value = Nothing
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.SystemColors.Control
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label5.Location = New System.Drawing.Point(236, 160)
        Me.Label5.Name = "Label5"
        Me.HelpProvider1.SetShowHelp(Me.Label5, False)
        Me.Label5.Size = New System.Drawing.Size(54, 24)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "5年次"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Number5
        '
        Me.Number5.BackColor = System.Drawing.Color.LightCyan
        Me.Number5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number5.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#0.0", "", "", "-", "", "", "")
        Me.Number5.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number5.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number5.DropDownCalculator.Size = New System.Drawing.Size(228, 199)
        Me.Number5.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Number5.Format = New GrapeCity.Win.Input.NumberFormat("#0.0", "", "", "-", "", "", "")
        Me.Number5.Location = New System.Drawing.Point(236, 183)
        Me.Number5.MaxValue = New Decimal(New Integer() {999, 0, 0, 65536})
        Me.Number5.MinValue = CType(0, Decimal)
        Me.Number5.Name = "Number5"
        Me.HelpProvider1.SetShowHelp(Me.Number5, False)
        Me.Number5.Size = New System.Drawing.Size(54, 22)
        Me.Number5.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number5.TabIndex = 5
        Me.Number5.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number5.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.Number5.Value = Nothing
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.SystemColors.Control
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label6.Location = New System.Drawing.Point(289, 160)
        Me.Label6.Name = "Label6"
        Me.HelpProvider1.SetShowHelp(Me.Label6, False)
        Me.Label6.Size = New System.Drawing.Size(54, 24)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "6年次"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Number6
        '
        Me.Number6.BackColor = System.Drawing.Color.LightCyan
        Me.Number6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number6.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#0.0", "", "", "-", "", "", "")
        Me.Number6.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number6.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number6.DropDownCalculator.Size = New System.Drawing.Size(228, 199)
        Me.Number6.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Number6.Format = New GrapeCity.Win.Input.NumberFormat("#0.0", "", "", "-", "", "", "")
        Me.Number6.Location = New System.Drawing.Point(289, 183)
        Me.Number6.MaxValue = New Decimal(New Integer() {999, 0, 0, 65536})
        Me.Number6.MinValue = CType(0, Decimal)
        Me.Number6.Name = "Number6"
        Me.HelpProvider1.SetShowHelp(Me.Number6, False)
        Me.Number6.Size = New System.Drawing.Size(54, 22)
        Me.Number6.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number6.TabIndex = 6
        Me.Number6.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number6.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.Number6.Value = Nothing
        '
        'Number7
        '
        Me.Number7.BackColor = System.Drawing.Color.LightCyan
        Me.Number7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number7.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#0.0", "", "", "-", "", "", "")
        Me.Number7.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number7.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number7.DropDownCalculator.Size = New System.Drawing.Size(228, 199)
        Me.Number7.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Number7.Format = New GrapeCity.Win.Input.NumberFormat("#0.0", "", "", "-", "", "", "")
        Me.Number7.Location = New System.Drawing.Point(342, 183)
        Me.Number7.MaxValue = New Decimal(New Integer() {999, 0, 0, 65536})
        Me.Number7.MinValue = CType(0, Decimal)
        Me.Number7.Name = "Number7"
        Me.HelpProvider1.SetShowHelp(Me.Number7, False)
        Me.Number7.Size = New System.Drawing.Size(54, 22)
        Me.Number7.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number7.TabIndex = 7
        Me.Number7.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number7.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.Number7.Value = Nothing
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.SystemColors.Control
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label7.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label7.Location = New System.Drawing.Point(342, 160)
        Me.Label7.Name = "Label7"
        Me.HelpProvider1.SetShowHelp(Me.Label7, False)
        Me.Label7.Size = New System.Drawing.Size(54, 24)
        Me.Label7.TabIndex = 0
        Me.Label7.Text = "7年次"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Number8
        '
        Me.Number8.BackColor = System.Drawing.Color.LightCyan
        Me.Number8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number8.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#0.0", "", "", "-", "", "", "")
        Me.Number8.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number8.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number8.DropDownCalculator.Size = New System.Drawing.Size(228, 199)
        Me.Number8.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Number8.Format = New GrapeCity.Win.Input.NumberFormat("#0.0", "", "", "-", "", "", "")
        Me.Number8.Location = New System.Drawing.Point(395, 183)
        Me.Number8.MaxValue = New Decimal(New Integer() {999, 0, 0, 65536})
        Me.Number8.MinValue = CType(0, Decimal)
        Me.Number8.Name = "Number8"
        Me.HelpProvider1.SetShowHelp(Me.Number8, False)
        Me.Number8.Size = New System.Drawing.Size(54, 22)
        Me.Number8.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number8.TabIndex = 8
        Me.Number8.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number8.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.Number8.Value = Nothing
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.SystemColors.Control
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label8.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label8.Location = New System.Drawing.Point(395, 160)
        Me.Label8.Name = "Label8"
        Me.HelpProvider1.SetShowHelp(Me.Label8, False)
        Me.Label8.Size = New System.Drawing.Size(54, 24)
        Me.Label8.TabIndex = 0
        Me.Label8.Text = "8年次"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Number9
        '
        Me.Number9.BackColor = System.Drawing.Color.LightCyan
        Me.Number9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number9.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#0.0", "", "", "-", "", "", "")
        Me.Number9.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number9.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number9.DropDownCalculator.Size = New System.Drawing.Size(228, 199)
        Me.Number9.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Number9.Format = New GrapeCity.Win.Input.NumberFormat("#0.0", "", "", "-", "", "", "")
        Me.Number9.Location = New System.Drawing.Point(448, 183)
        Me.Number9.MaxValue = New Decimal(New Integer() {999, 0, 0, 65536})
        Me.Number9.MinValue = CType(0, Decimal)
        Me.Number9.Name = "Number9"
        Me.HelpProvider1.SetShowHelp(Me.Number9, False)
        Me.Number9.Size = New System.Drawing.Size(54, 22)
        Me.Number9.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number9.TabIndex = 9
        Me.Number9.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number9.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.Number9.Value = Nothing
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.SystemColors.Control
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label9.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label9.Location = New System.Drawing.Point(448, 160)
        Me.Label9.Name = "Label9"
        Me.HelpProvider1.SetShowHelp(Me.Label9, False)
        Me.Label9.Size = New System.Drawing.Size(54, 24)
        Me.Label9.TabIndex = 0
        Me.Label9.Text = "9年次"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.SystemColors.Control
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label10.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label10.Location = New System.Drawing.Point(501, 160)
        Me.Label10.Name = "Label10"
        Me.HelpProvider1.SetShowHelp(Me.Label10, False)
        Me.Label10.Size = New System.Drawing.Size(54, 24)
        Me.Label10.TabIndex = 0
        Me.Label10.Text = "10年次"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Number10
        '
        Me.Number10.BackColor = System.Drawing.Color.LightCyan
        Me.Number10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number10.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#0.0", "", "", "-", "", "", "")
        Me.Number10.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number10.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number10.DropDownCalculator.Size = New System.Drawing.Size(228, 199)
        Me.Number10.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Number10.Format = New GrapeCity.Win.Input.NumberFormat("#0.0", "", "", "-", "", "", "")
        Me.Number10.Location = New System.Drawing.Point(501, 183)
        Me.Number10.MaxValue = New Decimal(New Integer() {999, 0, 0, 65536})
        Me.Number10.MinValue = CType(0, Decimal)
        Me.Number10.Name = "Number10"
        Me.HelpProvider1.SetShowHelp(Me.Number10, False)
        Me.Number10.Size = New System.Drawing.Size(54, 22)
        Me.Number10.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number10.TabIndex = 10
        Me.Number10.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number10.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.Number10.Value = Nothing
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.SystemColors.Control
        Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label11.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label11.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label11.Location = New System.Drawing.Point(24, 202)
        Me.Label11.Name = "Label11"
        Me.HelpProvider1.SetShowHelp(Me.Label11, False)
        Me.Label11.Size = New System.Drawing.Size(54, 24)
        Me.Label11.TabIndex = 0
        Me.Label11.Text = "11年次"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Number11
        '
        Me.Number11.BackColor = System.Drawing.Color.LightCyan
        Me.Number11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number11.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#0.0", "", "", "-", "", "", "")
        Me.Number11.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number11.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number11.DropDownCalculator.Size = New System.Drawing.Size(228, 199)
        Me.Number11.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Number11.Format = New GrapeCity.Win.Input.NumberFormat("#0.0", "", "", "-", "", "", "")
        Me.Number11.Location = New System.Drawing.Point(24, 225)
        Me.Number11.MaxValue = New Decimal(New Integer() {999, 0, 0, 65536})
        Me.Number11.MinValue = CType(0, Decimal)
        Me.Number11.Name = "Number11"
        Me.HelpProvider1.SetShowHelp(Me.Number11, False)
        Me.Number11.Size = New System.Drawing.Size(54, 22)
        Me.Number11.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number11.TabIndex = 11
        Me.Number11.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number11.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.Number11.Value = Nothing
        '
        'Number21
        '
        Me.Number21.BackColor = System.Drawing.Color.LightCyan
        Me.Number21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number21.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#0.0", "", "", "-", "", "", "")
        Me.Number21.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number21.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number21.DropDownCalculator.Size = New System.Drawing.Size(228, 199)
        Me.Number21.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Number21.Format = New GrapeCity.Win.Input.NumberFormat("#0.0", "", "", "-", "", "", "")
        Me.Number21.Location = New System.Drawing.Point(24, 269)
        Me.Number21.MaxValue = New Decimal(New Integer() {999, 0, 0, 65536})
        Me.Number21.MinValue = CType(0, Decimal)
        Me.Number21.Name = "Number21"
        Me.HelpProvider1.SetShowHelp(Me.Number21, False)
        Me.Number21.Size = New System.Drawing.Size(54, 22)
        Me.Number21.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number21.TabIndex = 21
        Me.Number21.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number21.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.Number21.Value = Nothing
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.SystemColors.Control
        Me.Label21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label21.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label21.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label21.Location = New System.Drawing.Point(24, 246)
        Me.Label21.Name = "Label21"
        Me.HelpProvider1.SetShowHelp(Me.Label21, False)
        Me.Label21.Size = New System.Drawing.Size(54, 24)
        Me.Label21.TabIndex = 0
        Me.Label21.Text = "21年次"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Number31
        '
        Me.Number31.BackColor = System.Drawing.Color.LightCyan
        Me.Number31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number31.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#0.0", "", "", "-", "", "", "")
        Me.Number31.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number31.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number31.DropDownCalculator.Size = New System.Drawing.Size(228, 199)
        Me.Number31.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Number31.Format = New GrapeCity.Win.Input.NumberFormat("#0.0", "", "", "-", "", "", "")
        Me.Number31.Location = New System.Drawing.Point(24, 313)
        Me.Number31.MaxValue = New Decimal(New Integer() {999, 0, 0, 65536})
        Me.Number31.MinValue = CType(0, Decimal)
        Me.Number31.Name = "Number31"
        Me.HelpProvider1.SetShowHelp(Me.Number31, False)
        Me.Number31.Size = New System.Drawing.Size(54, 22)
        Me.Number31.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number31.TabIndex = 31
        Me.Number31.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number31.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.Number31.Value = Nothing
        '
        'Label31
        '
        Me.Label31.BackColor = System.Drawing.SystemColors.Control
        Me.Label31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label31.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label31.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label31.Location = New System.Drawing.Point(24, 290)
        Me.Label31.Name = "Label31"
        Me.HelpProvider1.SetShowHelp(Me.Label31, False)
        Me.Label31.Size = New System.Drawing.Size(54, 24)
        Me.Label31.TabIndex = 0
        Me.Label31.Text = "31年次"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label41
        '
        Me.Label41.BackColor = System.Drawing.SystemColors.Control
        Me.Label41.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label41.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label41.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label41.Location = New System.Drawing.Point(24, 334)
        Me.Label41.Name = "Label41"
        Me.HelpProvider1.SetShowHelp(Me.Label41, False)
        Me.Label41.Size = New System.Drawing.Size(54, 24)
        Me.Label41.TabIndex = 0
        Me.Label41.Text = "41年次"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Number41
        '
        Me.Number41.BackColor = System.Drawing.Color.LightCyan
        Me.Number41.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number41.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#0.0", "", "", "-", "", "", "")
        Me.Number41.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number41.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number41.DropDownCalculator.Size = New System.Drawing.Size(228, 199)
        Me.Number41.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Number41.Format = New GrapeCity.Win.Input.NumberFormat("#0.0", "", "", "-", "", "", "")
        Me.Number41.Location = New System.Drawing.Point(24, 357)
        Me.Number41.MaxValue = New Decimal(New Integer() {999, 0, 0, 65536})
        Me.Number41.MinValue = CType(0, Decimal)
        Me.Number41.Name = "Number41"
        Me.HelpProvider1.SetShowHelp(Me.Number41, False)
        Me.Number41.Size = New System.Drawing.Size(54, 22)
        Me.Number41.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number41.TabIndex = 41
        Me.Number41.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number41.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.Number41.Value = Nothing
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.SystemColors.Control
        Me.Label16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label16.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label16.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label16.Location = New System.Drawing.Point(289, 202)
        Me.Label16.Name = "Label16"
        Me.HelpProvider1.SetShowHelp(Me.Label16, False)
        Me.Label16.Size = New System.Drawing.Size(54, 24)
        Me.Label16.TabIndex = 0
        Me.Label16.Text = "16年次"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Number16
        '
        Me.Number16.BackColor = System.Drawing.Color.LightCyan
        Me.Number16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number16.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#0.0", "", "", "-", "", "", "")
        Me.Number16.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number16.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number16.DropDownCalculator.Size = New System.Drawing.Size(228, 199)
        Me.Number16.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Number16.Format = New GrapeCity.Win.Input.NumberFormat("#0.0", "", "", "-", "", "", "")
        Me.Number16.Location = New System.Drawing.Point(289, 225)
        Me.Number16.MaxValue = New Decimal(New Integer() {999, 0, 0, 65536})
        Me.Number16.MinValue = CType(0, Decimal)
        Me.Number16.Name = "Number16"
        Me.HelpProvider1.SetShowHelp(Me.Number16, False)
        Me.Number16.Size = New System.Drawing.Size(54, 22)
        Me.Number16.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number16.TabIndex = 16
        Me.Number16.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number16.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.Number16.Value = Nothing
        '
        'Number13
        '
        Me.Number13.BackColor = System.Drawing.Color.LightCyan
        Me.Number13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number13.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#0.0", "", "", "-", "", "", "")
        Me.Number13.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number13.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number13.DropDownCalculator.Size = New System.Drawing.Size(228, 199)
        Me.Number13.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Number13.Format = New GrapeCity.Win.Input.NumberFormat("#0.0", "", "", "-", "", "", "")
        Me.Number13.Location = New System.Drawing.Point(130, 225)
        Me.Number13.MaxValue = New Decimal(New Integer() {999, 0, 0, 65536})
        Me.Number13.MinValue = CType(0, Decimal)
        Me.Number13.Name = "Number13"
        Me.HelpProvider1.SetShowHelp(Me.Number13, False)
        Me.Number13.Size = New System.Drawing.Size(54, 22)
        Me.Number13.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number13.TabIndex = 13
        Me.Number13.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number13.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.Number13.Value = Nothing
        '
        'Number15
        '
        Me.Number15.BackColor = System.Drawing.Color.LightCyan
        Me.Number15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number15.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#0.0", "", "", "-", "", "", "")
        Me.Number15.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number15.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number15.DropDownCalculator.Size = New System.Drawing.Size(228, 199)
        Me.Number15.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Number15.Format = New GrapeCity.Win.Input.NumberFormat("#0.0", "", "", "-", "", "", "")
        Me.Number15.Location = New System.Drawing.Point(236, 225)
        Me.Number15.MaxValue = New Decimal(New Integer() {999, 0, 0, 65536})
        Me.Number15.MinValue = CType(0, Decimal)
        Me.Number15.Name = "Number15"
        Me.HelpProvider1.SetShowHelp(Me.Number15, False)
        Me.Number15.Size = New System.Drawing.Size(54, 22)
        Me.Number15.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number15.TabIndex = 15
        Me.Number15.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number15.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.Number15.Value = Nothing
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.SystemColors.Control
        Me.Label18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label18.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label18.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label18.Location = New System.Drawing.Point(395, 202)
        Me.Label18.Name = "Label18"
        Me.HelpProvider1.SetShowHelp(Me.Label18, False)
        Me.Label18.Size = New System.Drawing.Size(54, 24)
        Me.Label18.TabIndex = 0
        Me.Label18.Text = "18年次"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Number19
        '
        Me.Number19.BackColor = System.Drawing.Color.LightCyan
        Me.Number19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number19.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#0.0", "", "", "-", "", "", "")
        Me.Number19.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number19.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number19.DropDownCalculator.Size = New System.Drawing.Size(228, 199)
        Me.Number19.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Number19.Format = New GrapeCity.Win.Input.NumberFormat("#0.0", "", "", "-", "", "", "")
        Me.Number19.Location = New System.Drawing.Point(448, 225)
        Me.Number19.MaxValue = New Decimal(New Integer() {999, 0, 0, 65536})
        Me.Number19.MinValue = CType(0, Decimal)
        Me.Number19.Name = "Number19"
        Me.HelpProvider1.SetShowHelp(Me.Number19, False)
        Me.Number19.Size = New System.Drawing.Size(54, 22)
        Me.Number19.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number19.TabIndex = 19
        Me.Number19.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number19.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.Number19.Value = Nothing
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.SystemColors.Control
        Me.Label19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label19.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label19.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label19.Location = New System.Drawing.Point(448, 202)
        Me.Label19.Name = "Label19"
        Me.HelpProvider1.SetShowHelp(Me.Label19, False)
        Me.Label19.Size = New System.Drawing.Size(54, 24)
        Me.Label19.TabIndex = 0
        Me.Label19.Text = "19年次"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.SystemColors.Control
        Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label12.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label12.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label12.Location = New System.Drawing.Point(77, 202)
        Me.Label12.Name = "Label12"
        Me.HelpProvider1.SetShowHelp(Me.Label12, False)
        Me.Label12.Size = New System.Drawing.Size(54, 24)
        Me.Label12.TabIndex = 0
        Me.Label12.Text = "12年次"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Number12
        '
        Me.Number12.BackColor = System.Drawing.Color.LightCyan
        Me.Number12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number12.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#0.0", "", "", "-", "", "", "")
        Me.Number12.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number12.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number12.DropDownCalculator.Size = New System.Drawing.Size(228, 199)
        Me.Number12.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Number12.Format = New GrapeCity.Win.Input.NumberFormat("#0.0", "", "", "-", "", "", "")
        Me.Number12.Location = New System.Drawing.Point(77, 225)
        Me.Number12.MaxValue = New Decimal(New Integer() {999, 0, 0, 65536})
        Me.Number12.MinValue = CType(0, Decimal)
        Me.Number12.Name = "Number12"
        Me.HelpProvider1.SetShowHelp(Me.Number12, False)
        Me.Number12.Size = New System.Drawing.Size(54, 22)
        Me.Number12.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number12.TabIndex = 12
        Me.Number12.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number12.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.Number12.Value = Nothing
        '
        'Number20
        '
        Me.Number20.BackColor = System.Drawing.Color.LightCyan
        Me.Number20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number20.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#0.0", "", "", "-", "", "", "")
        Me.Number20.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number20.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number20.DropDownCalculator.Size = New System.Drawing.Size(228, 199)
        Me.Number20.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Number20.Format = New GrapeCity.Win.Input.NumberFormat("#0.0", "", "", "-", "", "", "")
        Me.Number20.Location = New System.Drawing.Point(501, 225)
        Me.Number20.MaxValue = New Decimal(New Integer() {999, 0, 0, 65536})
        Me.Number20.MinValue = CType(0, Decimal)
        Me.Number20.Name = "Number20"
        Me.HelpProvider1.SetShowHelp(Me.Number20, False)
        Me.Number20.Size = New System.Drawing.Size(54, 22)
        Me.Number20.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number20.TabIndex = 20
        Me.Number20.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number20.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.Number20.Value = Nothing
        '
        'Number18
        '
        Me.Number18.BackColor = System.Drawing.Color.LightCyan
        Me.Number18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number18.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#0.0", "", "", "-", "", "", "")
        Me.Number18.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number18.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number18.DropDownCalculator.Size = New System.Drawing.Size(228, 199)
        Me.Number18.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Number18.Format = New GrapeCity.Win.Input.NumberFormat("#0.0", "", "", "-", "", "", "")
        Me.Number18.Location = New System.Drawing.Point(395, 225)
        Me.Number18.MaxValue = New Decimal(New Integer() {999, 0, 0, 65536})
        Me.Number18.MinValue = CType(0, Decimal)
        Me.Number18.Name = "Number18"
        Me.HelpProvider1.SetShowHelp(Me.Number18, False)
        Me.Number18.Size = New System.Drawing.Size(54, 22)
        Me.Number18.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number18.TabIndex = 18
        Me.Number18.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number18.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.Number18.Value = Nothing
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.SystemColors.Control
        Me.Label14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label14.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label14.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label14.Location = New System.Drawing.Point(183, 202)
        Me.Label14.Name = "Label14"
        Me.HelpProvider1.SetShowHelp(Me.Label14, False)
        Me.Label14.Size = New System.Drawing.Size(54, 24)
        Me.Label14.TabIndex = 0
        Me.Label14.Text = "14年次"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Number14
        '
        Me.Number14.BackColor = System.Drawing.Color.LightCyan
        Me.Number14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number14.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#0.0", "", "", "-", "", "", "")
        Me.Number14.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number14.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number14.DropDownCalculator.Size = New System.Drawing.Size(228, 199)
        Me.Number14.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Number14.Format = New GrapeCity.Win.Input.NumberFormat("#0.0", "", "", "-", "", "", "")
        Me.Number14.Location = New System.Drawing.Point(183, 225)
        Me.Number14.MaxValue = New Decimal(New Integer() {999, 0, 0, 65536})
        Me.Number14.MinValue = CType(0, Decimal)
        Me.Number14.Name = "Number14"
        Me.HelpProvider1.SetShowHelp(Me.Number14, False)
        Me.Number14.Size = New System.Drawing.Size(54, 22)
        Me.Number14.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number14.TabIndex = 14
        Me.Number14.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number14.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.Number14.Value = Nothing
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.SystemColors.Control
        Me.Label13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label13.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label13.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label13.Location = New System.Drawing.Point(130, 202)
        Me.Label13.Name = "Label13"
        Me.HelpProvider1.SetShowHelp(Me.Label13, False)
        Me.Label13.Size = New System.Drawing.Size(54, 24)
        Me.Label13.TabIndex = 0
        Me.Label13.Text = "13年次"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.SystemColors.Control
        Me.Label15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label15.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label15.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label15.Location = New System.Drawing.Point(236, 202)
        Me.Label15.Name = "Label15"
        Me.HelpProvider1.SetShowHelp(Me.Label15, False)
        Me.Label15.Size = New System.Drawing.Size(54, 24)
        Me.Label15.TabIndex = 0
        Me.Label15.Text = "15年次"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Number17
        '
        Me.Number17.BackColor = System.Drawing.Color.LightCyan
        Me.Number17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number17.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#0.0", "", "", "-", "", "", "")
        Me.Number17.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number17.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number17.DropDownCalculator.Size = New System.Drawing.Size(228, 199)
        Me.Number17.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Number17.Format = New GrapeCity.Win.Input.NumberFormat("#0.0", "", "", "-", "", "", "")
        Me.Number17.Location = New System.Drawing.Point(342, 225)
        Me.Number17.MaxValue = New Decimal(New Integer() {999, 0, 0, 65536})
        Me.Number17.MinValue = CType(0, Decimal)
        Me.Number17.Name = "Number17"
        Me.HelpProvider1.SetShowHelp(Me.Number17, False)
        Me.Number17.Size = New System.Drawing.Size(54, 22)
        Me.Number17.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number17.TabIndex = 17
        Me.Number17.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number17.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.Number17.Value = Nothing
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.SystemColors.Control
        Me.Label17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label17.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label17.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label17.Location = New System.Drawing.Point(342, 202)
        Me.Label17.Name = "Label17"
        Me.HelpProvider1.SetShowHelp(Me.Label17, False)
        Me.Label17.Size = New System.Drawing.Size(54, 24)
        Me.Label17.TabIndex = 0
        Me.Label17.Text = "17年次"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.SystemColors.Control
        Me.Label20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label20.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label20.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label20.Location = New System.Drawing.Point(501, 202)
        Me.Label20.Name = "Label20"
        Me.HelpProvider1.SetShowHelp(Me.Label20, False)
        Me.Label20.Size = New System.Drawing.Size(54, 24)
        Me.Label20.TabIndex = 0
        Me.Label20.Text = "20年次"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label30
        '
        Me.Label30.BackColor = System.Drawing.SystemColors.Control
        Me.Label30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label30.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label30.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label30.Location = New System.Drawing.Point(501, 246)
        Me.Label30.Name = "Label30"
        Me.HelpProvider1.SetShowHelp(Me.Label30, False)
        Me.Label30.Size = New System.Drawing.Size(54, 24)
        Me.Label30.TabIndex = 0
        Me.Label30.Text = "30年次"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.SystemColors.Control
        Me.Label27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label27.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label27.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label27.Location = New System.Drawing.Point(342, 246)
        Me.Label27.Name = "Label27"
        Me.HelpProvider1.SetShowHelp(Me.Label27, False)
        Me.Label27.Size = New System.Drawing.Size(54, 24)
        Me.Label27.TabIndex = 0
        Me.Label27.Text = "27年次"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Number27
        '
        Me.Number27.BackColor = System.Drawing.Color.LightCyan
        Me.Number27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number27.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#0.0", "", "", "-", "", "", "")
        Me.Number27.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number27.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number27.DropDownCalculator.Size = New System.Drawing.Size(228, 199)
        Me.Number27.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Number27.Format = New GrapeCity.Win.Input.NumberFormat("#0.0", "", "", "-", "", "", "")
        Me.Number27.Location = New System.Drawing.Point(342, 269)
        Me.Number27.MaxValue = New Decimal(New Integer() {999, 0, 0, 65536})
        Me.Number27.MinValue = CType(0, Decimal)
        Me.Number27.Name = "Number27"
        Me.HelpProvider1.SetShowHelp(Me.Number27, False)
        Me.Number27.Size = New System.Drawing.Size(54, 22)
        Me.Number27.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number27.TabIndex = 27
        Me.Number27.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number27.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.Number27.Value = Nothing
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.SystemColors.Control
        Me.Label25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label25.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label25.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label25.Location = New System.Drawing.Point(236, 246)
        Me.Label25.Name = "Label25"
        Me.HelpProvider1.SetShowHelp(Me.Label25, False)
        Me.Label25.Size = New System.Drawing.Size(54, 24)
        Me.Label25.TabIndex = 0
        Me.Label25.Text = "25年次"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.SystemColors.Control
        Me.Label23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label23.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label23.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label23.Location = New System.Drawing.Point(130, 246)
        Me.Label23.Name = "Label23"
        Me.HelpProvider1.SetShowHelp(Me.Label23, False)
        Me.Label23.Size = New System.Drawing.Size(54, 24)
        Me.Label23.TabIndex = 0
        Me.Label23.Text = "23年次"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Number24
        '
        Me.Number24.BackColor = System.Drawing.Color.LightCyan
        Me.Number24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number24.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#0.0", "", "", "-", "", "", "")
        Me.Number24.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number24.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number24.DropDownCalculator.Size = New System.Drawing.Size(228, 199)
        Me.Number24.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Number24.Format = New GrapeCity.Win.Input.NumberFormat("#0.0", "", "", "-", "", "", "")
        Me.Number24.Location = New System.Drawing.Point(183, 269)
        Me.Number24.MaxValue = New Decimal(New Integer() {999, 0, 0, 65536})
        Me.Number24.MinValue = CType(0, Decimal)
        Me.Number24.Name = "Number24"
        Me.HelpProvider1.SetShowHelp(Me.Number24, False)
        Me.Number24.Size = New System.Drawing.Size(54, 22)
        Me.Number24.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number24.TabIndex = 24
        Me.Number24.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number24.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.Number24.Value = Nothing
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.SystemColors.Control
        Me.Label24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label24.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label24.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label24.Location = New System.Drawing.Point(183, 246)
        Me.Label24.Name = "Label24"
        Me.HelpProvider1.SetShowHelp(Me.Label24, False)
        Me.Label24.Size = New System.Drawing.Size(54, 24)
        Me.Label24.TabIndex = 0
        Me.Label24.Text = "24年次"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Number28
        '
        Me.Number28.BackColor = System.Drawing.Color.LightCyan
        Me.Number28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number28.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#0.0", "", "", "-", "", "", "")
        Me.Number28.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number28.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number28.DropDownCalculator.Size = New System.Drawing.Size(228, 199)
        Me.Number28.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Number28.Format = New GrapeCity.Win.Input.NumberFormat("#0.0", "", "", "-", "", "", "")
        Me.Number28.Location = New System.Drawing.Point(395, 269)
        Me.Number28.MaxValue = New Decimal(New Integer() {999, 0, 0, 65536})
        Me.Number28.MinValue = CType(0, Decimal)
        Me.Number28.Name = "Number28"
        Me.HelpProvider1.SetShowHelp(Me.Number28, False)
        Me.Number28.Size = New System.Drawing.Size(54, 22)
        Me.Number28.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number28.TabIndex = 28
        Me.Number28.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number28.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.Number28.Value = Nothing
        '
        'Number30
        '
        Me.Number30.BackColor = System.Drawing.Color.LightCyan
        Me.Number30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number30.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#0.0", "", "", "-", "", "", "")
        Me.Number30.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number30.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number30.DropDownCalculator.Size = New System.Drawing.Size(228, 199)
        Me.Number30.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Number30.Format = New GrapeCity.Win.Input.NumberFormat("#0.0", "", "", "-", "", "", "")
        Me.Number30.Location = New System.Drawing.Point(501, 269)
        Me.Number30.MaxValue = New Decimal(New Integer() {999, 0, 0, 65536})
        Me.Number30.MinValue = CType(0, Decimal)
        Me.Number30.Name = "Number30"
        Me.HelpProvider1.SetShowHelp(Me.Number30, False)
        Me.Number30.Size = New System.Drawing.Size(54, 22)
        Me.Number30.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number30.TabIndex = 30
        Me.Number30.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number30.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.Number30.Value = Nothing
        '
        'Number22
        '
        Me.Number22.BackColor = System.Drawing.Color.LightCyan
        Me.Number22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number22.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#0.0", "", "", "-", "", "", "")
        Me.Number22.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number22.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number22.DropDownCalculator.Size = New System.Drawing.Size(228, 199)
        Me.Number22.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Number22.Format = New GrapeCity.Win.Input.NumberFormat("#0.0", "", "", "-", "", "", "")
        Me.Number22.Location = New System.Drawing.Point(77, 269)
        Me.Number22.MaxValue = New Decimal(New Integer() {999, 0, 0, 65536})
        Me.Number22.MinValue = CType(0, Decimal)
        Me.Number22.Name = "Number22"
        Me.HelpProvider1.SetShowHelp(Me.Number22, False)
        Me.Number22.Size = New System.Drawing.Size(54, 22)
        Me.Number22.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number22.TabIndex = 22
        Me.Number22.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number22.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.Number22.Value = Nothing
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.SystemColors.Control
        Me.Label22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label22.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label22.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label22.Location = New System.Drawing.Point(77, 246)
        Me.Label22.Name = "Label22"
        Me.HelpProvider1.SetShowHelp(Me.Label22, False)
        Me.Label22.Size = New System.Drawing.Size(54, 24)
        Me.Label22.TabIndex = 0
        Me.Label22.Text = "22年次"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label29
        '
        Me.Label29.BackColor = System.Drawing.SystemColors.Control
        Me.Label29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label29.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label29.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label29.Location = New System.Drawing.Point(448, 246)
        Me.Label29.Name = "Label29"
        Me.HelpProvider1.SetShowHelp(Me.Label29, False)
        Me.Label29.Size = New System.Drawing.Size(54, 24)
        Me.Label29.TabIndex = 0
        Me.Label29.Text = "29年次"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Number29
        '
        Me.Number29.BackColor = System.Drawing.Color.LightCyan
        Me.Number29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number29.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#0.0", "", "", "-", "", "", "")
        Me.Number29.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number29.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number29.DropDownCalculator.Size = New System.Drawing.Size(228, 199)
        Me.Number29.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Number29.Format = New GrapeCity.Win.Input.NumberFormat("#0.0", "", "", "-", "", "", "")
        Me.Number29.Location = New System.Drawing.Point(448, 269)
        Me.Number29.MaxValue = New Decimal(New Integer() {999, 0, 0, 65536})
        Me.Number29.MinValue = CType(0, Decimal)
        Me.Number29.Name = "Number29"
        Me.HelpProvider1.SetShowHelp(Me.Number29, False)
        Me.Number29.Size = New System.Drawing.Size(54, 22)
        Me.Number29.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number29.TabIndex = 29
        Me.Number29.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number29.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.Number29.Value = Nothing
        '
        'Label28
        '
        Me.Label28.BackColor = System.Drawing.SystemColors.Control
        Me.Label28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label28.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label28.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label28.Location = New System.Drawing.Point(395, 246)
        Me.Label28.Name = "Label28"
        Me.HelpProvider1.SetShowHelp(Me.Label28, False)
        Me.Label28.Size = New System.Drawing.Size(54, 24)
        Me.Label28.TabIndex = 0
        Me.Label28.Text = "28年次"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Number25
        '
        Me.Number25.BackColor = System.Drawing.Color.LightCyan
        Me.Number25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number25.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#0.0", "", "", "-", "", "", "")
        Me.Number25.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number25.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number25.DropDownCalculator.Size = New System.Drawing.Size(228, 199)
        Me.Number25.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Number25.Format = New GrapeCity.Win.Input.NumberFormat("#0.0", "", "", "-", "", "", "")
        Me.Number25.Location = New System.Drawing.Point(236, 269)
        Me.Number25.MaxValue = New Decimal(New Integer() {999, 0, 0, 65536})
        Me.Number25.MinValue = CType(0, Decimal)
        Me.Number25.Name = "Number25"
        Me.HelpProvider1.SetShowHelp(Me.Number25, False)
        Me.Number25.Size = New System.Drawing.Size(54, 22)
        Me.Number25.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number25.TabIndex = 25
        Me.Number25.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number25.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.Number25.Value = Nothing
        '
        'Number23
        '
        Me.Number23.BackColor = System.Drawing.Color.LightCyan
        Me.Number23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number23.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#0.0", "", "", "-", "", "", "")
        Me.Number23.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number23.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number23.DropDownCalculator.Size = New System.Drawing.Size(228, 199)
        Me.Number23.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Number23.Format = New GrapeCity.Win.Input.NumberFormat("#0.0", "", "", "-", "", "", "")
        Me.Number23.Location = New System.Drawing.Point(130, 269)
        Me.Number23.MaxValue = New Decimal(New Integer() {999, 0, 0, 65536})
        Me.Number23.MinValue = CType(0, Decimal)
        Me.Number23.Name = "Number23"
        Me.HelpProvider1.SetShowHelp(Me.Number23, False)
        Me.Number23.Size = New System.Drawing.Size(54, 22)
        Me.Number23.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number23.TabIndex = 23
        Me.Number23.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number23.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.Number23.Value = Nothing
        '
        'Number26
        '
        Me.Number26.BackColor = System.Drawing.Color.LightCyan
        Me.Number26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number26.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#0.0", "", "", "-", "", "", "")
        Me.Number26.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number26.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number26.DropDownCalculator.Size = New System.Drawing.Size(228, 199)
        Me.Number26.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Number26.Format = New GrapeCity.Win.Input.NumberFormat("#0.0", "", "", "-", "", "", "")
        Me.Number26.Location = New System.Drawing.Point(289, 269)
        Me.Number26.MaxValue = New Decimal(New Integer() {999, 0, 0, 65536})
        Me.Number26.MinValue = CType(0, Decimal)
        Me.Number26.Name = "Number26"
        Me.HelpProvider1.SetShowHelp(Me.Number26, False)
        Me.Number26.Size = New System.Drawing.Size(54, 22)
        Me.Number26.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number26.TabIndex = 26
        Me.Number26.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number26.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.Number26.Value = Nothing
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.SystemColors.Control
        Me.Label26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label26.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label26.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label26.Location = New System.Drawing.Point(289, 246)
        Me.Label26.Name = "Label26"
        Me.HelpProvider1.SetShowHelp(Me.Label26, False)
        Me.Label26.Size = New System.Drawing.Size(54, 24)
        Me.Label26.TabIndex = 0
        Me.Label26.Text = "26年次"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Number36
        '
        Me.Number36.BackColor = System.Drawing.Color.LightCyan
        Me.Number36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number36.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#0.0", "", "", "-", "", "", "")
        Me.Number36.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number36.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number36.DropDownCalculator.Size = New System.Drawing.Size(228, 199)
        Me.Number36.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Number36.Format = New GrapeCity.Win.Input.NumberFormat("#0.0", "", "", "-", "", "", "")
        Me.Number36.Location = New System.Drawing.Point(289, 313)
        Me.Number36.MaxValue = New Decimal(New Integer() {999, 0, 0, 65536})
        Me.Number36.MinValue = CType(0, Decimal)
        Me.Number36.Name = "Number36"
        Me.HelpProvider1.SetShowHelp(Me.Number36, False)
        Me.Number36.Size = New System.Drawing.Size(54, 22)
        Me.Number36.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number36.TabIndex = 36
        Me.Number36.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number36.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.Number36.Value = Nothing
        '
        'Number33
        '
        Me.Number33.BackColor = System.Drawing.Color.LightCyan
        Me.Number33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number33.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#0.0", "", "", "-", "", "", "")
        Me.Number33.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number33.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number33.DropDownCalculator.Size = New System.Drawing.Size(228, 199)
        Me.Number33.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Number33.Format = New GrapeCity.Win.Input.NumberFormat("#0.0", "", "", "-", "", "", "")
        Me.Number33.Location = New System.Drawing.Point(130, 313)
        Me.Number33.MaxValue = New Decimal(New Integer() {999, 0, 0, 65536})
        Me.Number33.MinValue = CType(0, Decimal)
        Me.Number33.Name = "Number33"
        Me.HelpProvider1.SetShowHelp(Me.Number33, False)
        Me.Number33.Size = New System.Drawing.Size(54, 22)
        Me.Number33.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number33.TabIndex = 33
        Me.Number33.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number33.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.Number33.Value = Nothing
        '
        'Number35
        '
        Me.Number35.BackColor = System.Drawing.Color.LightCyan
        Me.Number35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number35.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#0.0", "", "", "-", "", "", "")
        Me.Number35.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number35.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number35.DropDownCalculator.Size = New System.Drawing.Size(228, 199)
        Me.Number35.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Number35.Format = New GrapeCity.Win.Input.NumberFormat("#0.0", "", "", "-", "", "", "")
        Me.Number35.Location = New System.Drawing.Point(236, 313)
        Me.Number35.MaxValue = New Decimal(New Integer() {999, 0, 0, 65536})
        Me.Number35.MinValue = CType(0, Decimal)
        Me.Number35.Name = "Number35"
        Me.HelpProvider1.SetShowHelp(Me.Number35, False)
        Me.Number35.Size = New System.Drawing.Size(54, 22)
        Me.Number35.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number35.TabIndex = 35
        Me.Number35.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number35.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.Number35.Value = Nothing
        '
        'Label38
        '
        Me.Label38.BackColor = System.Drawing.SystemColors.Control
        Me.Label38.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label38.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label38.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label38.Location = New System.Drawing.Point(395, 290)
        Me.Label38.Name = "Label38"
        Me.HelpProvider1.SetShowHelp(Me.Label38, False)
        Me.Label38.Size = New System.Drawing.Size(54, 24)
        Me.Label38.TabIndex = 0
        Me.Label38.Text = "38年次"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Number39
        '
        Me.Number39.BackColor = System.Drawing.Color.LightCyan
        Me.Number39.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number39.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#0.0", "", "", "-", "", "", "")
        Me.Number39.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number39.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number39.DropDownCalculator.Size = New System.Drawing.Size(228, 199)
        Me.Number39.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Number39.Format = New GrapeCity.Win.Input.NumberFormat("#0.0", "", "", "-", "", "", "")
        Me.Number39.Location = New System.Drawing.Point(448, 313)
        Me.Number39.MaxValue = New Decimal(New Integer() {999, 0, 0, 65536})
        Me.Number39.MinValue = CType(0, Decimal)
        Me.Number39.Name = "Number39"
        Me.HelpProvider1.SetShowHelp(Me.Number39, False)
        Me.Number39.Size = New System.Drawing.Size(54, 22)
        Me.Number39.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number39.TabIndex = 39
        Me.Number39.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number39.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.Number39.Value = Nothing
        '
        'Label39
        '
        Me.Label39.BackColor = System.Drawing.SystemColors.Control
        Me.Label39.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label39.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label39.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label39.Location = New System.Drawing.Point(448, 290)
        Me.Label39.Name = "Label39"
        Me.HelpProvider1.SetShowHelp(Me.Label39, False)
        Me.Label39.Size = New System.Drawing.Size(54, 24)
        Me.Label39.TabIndex = 0
        Me.Label39.Text = "39年次"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label32
        '
        Me.Label32.BackColor = System.Drawing.SystemColors.Control
        Me.Label32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label32.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label32.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label32.Location = New System.Drawing.Point(77, 290)
        Me.Label32.Name = "Label32"
        Me.HelpProvider1.SetShowHelp(Me.Label32, False)
        Me.Label32.Size = New System.Drawing.Size(54, 24)
        Me.Label32.TabIndex = 0
        Me.Label32.Text = "32年次"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Number32
        '
        Me.Number32.BackColor = System.Drawing.Color.LightCyan
        Me.Number32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number32.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#0.0", "", "", "-", "", "", "")
        Me.Number32.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number32.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number32.DropDownCalculator.Size = New System.Drawing.Size(228, 199)
        Me.Number32.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Number32.Format = New GrapeCity.Win.Input.NumberFormat("#0.0", "", "", "-", "", "", "")
        Me.Number32.Location = New System.Drawing.Point(77, 313)
        Me.Number32.MaxValue = New Decimal(New Integer() {999, 0, 0, 65536})
        Me.Number32.MinValue = CType(0, Decimal)
        Me.Number32.Name = "Number32"
        Me.HelpProvider1.SetShowHelp(Me.Number32, False)
        Me.Number32.Size = New System.Drawing.Size(54, 22)
        Me.Number32.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number32.TabIndex = 32
        Me.Number32.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number32.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.Number32.Value = Nothing
        '
        'Number40
        '
        Me.Number40.BackColor = System.Drawing.Color.LightCyan
        Me.Number40.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number40.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#0.0", "", "", "-", "", "", "")
        Me.Number40.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number40.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number40.DropDownCalculator.Size = New System.Drawing.Size(228, 199)
        Me.Number40.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Number40.Format = New GrapeCity.Win.Input.NumberFormat("#0.0", "", "", "-", "", "", "")
        Me.Number40.Location = New System.Drawing.Point(501, 313)
        Me.Number40.MaxValue = New Decimal(New Integer() {999, 0, 0, 65536})
        Me.Number40.MinValue = CType(0, Decimal)
        Me.Number40.Name = "Number40"
        Me.HelpProvider1.SetShowHelp(Me.Number40, False)
        Me.Number40.Size = New System.Drawing.Size(54, 22)
        Me.Number40.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number40.TabIndex = 40
        Me.Number40.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number40.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.Number40.Value = Nothing
        '
        'Number38
        '
        Me.Number38.BackColor = System.Drawing.Color.LightCyan
        Me.Number38.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number38.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#0.0", "", "", "-", "", "", "")
        Me.Number38.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number38.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number38.DropDownCalculator.Size = New System.Drawing.Size(228, 199)
        Me.Number38.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Number38.Format = New GrapeCity.Win.Input.NumberFormat("#0.0", "", "", "-", "", "", "")
        Me.Number38.Location = New System.Drawing.Point(395, 313)
        Me.Number38.MaxValue = New Decimal(New Integer() {999, 0, 0, 65536})
        Me.Number38.MinValue = CType(0, Decimal)
        Me.Number38.Name = "Number38"
        Me.HelpProvider1.SetShowHelp(Me.Number38, False)
        Me.Number38.Size = New System.Drawing.Size(54, 22)
        Me.Number38.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number38.TabIndex = 38
        Me.Number38.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number38.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.Number38.Value = Nothing
        '
        'Label34
        '
        Me.Label34.BackColor = System.Drawing.SystemColors.Control
        Me.Label34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label34.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label34.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label34.Location = New System.Drawing.Point(183, 290)
        Me.Label34.Name = "Label34"
        Me.HelpProvider1.SetShowHelp(Me.Label34, False)
        Me.Label34.Size = New System.Drawing.Size(54, 24)
        Me.Label34.TabIndex = 0
        Me.Label34.Text = "34年次"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Number34
        '
        Me.Number34.BackColor = System.Drawing.Color.LightCyan
        Me.Number34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number34.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#0.0", "", "", "-", "", "", "")
        Me.Number34.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number34.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number34.DropDownCalculator.Size = New System.Drawing.Size(228, 199)
        Me.Number34.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Number34.Format = New GrapeCity.Win.Input.NumberFormat("#0.0", "", "", "-", "", "", "")
        Me.Number34.Location = New System.Drawing.Point(183, 313)
        Me.Number34.MaxValue = New Decimal(New Integer() {999, 0, 0, 65536})
        Me.Number34.MinValue = CType(0, Decimal)
        Me.Number34.Name = "Number34"
        Me.HelpProvider1.SetShowHelp(Me.Number34, False)
        Me.Number34.Size = New System.Drawing.Size(54, 22)
        Me.Number34.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number34.TabIndex = 34
        Me.Number34.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number34.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.Number34.Value = Nothing
        '
        'Label33
        '
        Me.Label33.BackColor = System.Drawing.SystemColors.Control
        Me.Label33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label33.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label33.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label33.Location = New System.Drawing.Point(130, 290)
        Me.Label33.Name = "Label33"
        Me.HelpProvider1.SetShowHelp(Me.Label33, False)
        Me.Label33.Size = New System.Drawing.Size(54, 24)
        Me.Label33.TabIndex = 0
        Me.Label33.Text = "33年次"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label35
        '
        Me.Label35.BackColor = System.Drawing.SystemColors.Control
        Me.Label35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label35.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label35.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label35.Location = New System.Drawing.Point(236, 290)
        Me.Label35.Name = "Label35"
        Me.HelpProvider1.SetShowHelp(Me.Label35, False)
        Me.Label35.Size = New System.Drawing.Size(54, 24)
        Me.Label35.TabIndex = 0
        Me.Label35.Text = "35年次"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Number37
        '
        Me.Number37.BackColor = System.Drawing.Color.LightCyan
        Me.Number37.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number37.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#0.0", "", "", "-", "", "", "")
        Me.Number37.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number37.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number37.DropDownCalculator.Size = New System.Drawing.Size(228, 199)
        Me.Number37.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Number37.Format = New GrapeCity.Win.Input.NumberFormat("#0.0", "", "", "-", "", "", "")
        Me.Number37.Location = New System.Drawing.Point(342, 313)
        Me.Number37.MaxValue = New Decimal(New Integer() {999, 0, 0, 65536})
        Me.Number37.MinValue = CType(0, Decimal)
        Me.Number37.Name = "Number37"
        Me.HelpProvider1.SetShowHelp(Me.Number37, False)
        Me.Number37.Size = New System.Drawing.Size(54, 22)
        Me.Number37.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number37.TabIndex = 37
        Me.Number37.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number37.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.Number37.Value = Nothing
        '
        'Label37
        '
        Me.Label37.BackColor = System.Drawing.SystemColors.Control
        Me.Label37.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label37.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label37.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label37.Location = New System.Drawing.Point(342, 290)
        Me.Label37.Name = "Label37"
        Me.HelpProvider1.SetShowHelp(Me.Label37, False)
        Me.Label37.Size = New System.Drawing.Size(54, 24)
        Me.Label37.TabIndex = 0
        Me.Label37.Text = "37年次"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label40
        '
        Me.Label40.BackColor = System.Drawing.SystemColors.Control
        Me.Label40.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label40.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label40.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label40.Location = New System.Drawing.Point(501, 290)
        Me.Label40.Name = "Label40"
        Me.HelpProvider1.SetShowHelp(Me.Label40, False)
        Me.Label40.Size = New System.Drawing.Size(54, 24)
        Me.Label40.TabIndex = 0
        Me.Label40.Text = "40年次"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label36
        '
        Me.Label36.BackColor = System.Drawing.SystemColors.Control
        Me.Label36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label36.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label36.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label36.Location = New System.Drawing.Point(289, 290)
        Me.Label36.Name = "Label36"
        Me.HelpProvider1.SetShowHelp(Me.Label36, False)
        Me.Label36.Size = New System.Drawing.Size(54, 24)
        Me.Label36.TabIndex = 0
        Me.Label36.Text = "36年次"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label49
        '
        Me.Label49.BackColor = System.Drawing.SystemColors.Control
        Me.Label49.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label49.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label49.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label49.Location = New System.Drawing.Point(448, 334)
        Me.Label49.Name = "Label49"
        Me.HelpProvider1.SetShowHelp(Me.Label49, False)
        Me.Label49.Size = New System.Drawing.Size(54, 24)
        Me.Label49.TabIndex = 0
        Me.Label49.Text = "49年次"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Number49
        '
        Me.Number49.BackColor = System.Drawing.Color.LightCyan
        Me.Number49.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number49.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#0.0", "", "", "-", "", "", "")
        Me.Number49.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number49.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number49.DropDownCalculator.Size = New System.Drawing.Size(228, 199)
        Me.Number49.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Number49.Format = New GrapeCity.Win.Input.NumberFormat("#0.0", "", "", "-", "", "", "")
        Me.Number49.Location = New System.Drawing.Point(448, 357)
        Me.Number49.MaxValue = New Decimal(New Integer() {999, 0, 0, 65536})
        Me.Number49.MinValue = CType(0, Decimal)
        Me.Number49.Name = "Number49"
        Me.HelpProvider1.SetShowHelp(Me.Number49, False)
        Me.Number49.Size = New System.Drawing.Size(54, 22)
        Me.Number49.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number49.TabIndex = 49
        Me.Number49.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number49.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.Number49.Value = Nothing
        '
        'Label48
        '
        Me.Label48.BackColor = System.Drawing.SystemColors.Control
        Me.Label48.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label48.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label48.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label48.Location = New System.Drawing.Point(395, 334)
        Me.Label48.Name = "Label48"
        Me.HelpProvider1.SetShowHelp(Me.Label48, False)
        Me.Label48.Size = New System.Drawing.Size(54, 24)
        Me.Label48.TabIndex = 0
        Me.Label48.Text = "48年次"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Number45
        '
        Me.Number45.BackColor = System.Drawing.Color.LightCyan
        Me.Number45.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number45.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#0.0", "", "", "-", "", "", "")
        Me.Number45.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number45.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number45.DropDownCalculator.Size = New System.Drawing.Size(228, 199)
        Me.Number45.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Number45.Format = New GrapeCity.Win.Input.NumberFormat("#0.0", "", "", "-", "", "", "")
        Me.Number45.Location = New System.Drawing.Point(236, 357)
        Me.Number45.MaxValue = New Decimal(New Integer() {999, 0, 0, 65536})
        Me.Number45.MinValue = CType(0, Decimal)
        Me.Number45.Name = "Number45"
        Me.HelpProvider1.SetShowHelp(Me.Number45, False)
        Me.Number45.Size = New System.Drawing.Size(54, 22)
        Me.Number45.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number45.TabIndex = 45
        Me.Number45.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number45.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.Number45.Value = Nothing
        '
        'Number43
        '
        Me.Number43.BackColor = System.Drawing.Color.LightCyan
        Me.Number43.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number43.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#0.0", "", "", "-", "", "", "")
        Me.Number43.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number43.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number43.DropDownCalculator.Size = New System.Drawing.Size(228, 199)
        Me.Number43.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Number43.Format = New GrapeCity.Win.Input.NumberFormat("#0.0", "", "", "-", "", "", "")
        Me.Number43.Location = New System.Drawing.Point(130, 357)
        Me.Number43.MaxValue = New Decimal(New Integer() {999, 0, 0, 65536})
        Me.Number43.MinValue = CType(0, Decimal)
        Me.Number43.Name = "Number43"
        Me.HelpProvider1.SetShowHelp(Me.Number43, False)
        Me.Number43.Size = New System.Drawing.Size(54, 22)
        Me.Number43.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number43.TabIndex = 43
        Me.Number43.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number43.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.Number43.Value = Nothing
        '
        'Number46
        '
        Me.Number46.BackColor = System.Drawing.Color.LightCyan
        Me.Number46.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number46.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#0.0", "", "", "-", "", "", "")
        Me.Number46.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number46.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number46.DropDownCalculator.Size = New System.Drawing.Size(228, 199)
        Me.Number46.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Number46.Format = New GrapeCity.Win.Input.NumberFormat("#0.0", "", "", "-", "", "", "")
        Me.Number46.Location = New System.Drawing.Point(289, 357)
        Me.Number46.MaxValue = New Decimal(New Integer() {999, 0, 0, 65536})
        Me.Number46.MinValue = CType(0, Decimal)
        Me.Number46.Name = "Number46"
        Me.HelpProvider1.SetShowHelp(Me.Number46, False)
        Me.Number46.Size = New System.Drawing.Size(54, 22)
        Me.Number46.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number46.TabIndex = 46
        Me.Number46.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number46.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.Number46.Value = Nothing
        '
        'Label46
        '
        Me.Label46.BackColor = System.Drawing.SystemColors.Control
        Me.Label46.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label46.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label46.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label46.Location = New System.Drawing.Point(289, 334)
        Me.Label46.Name = "Label46"
        Me.HelpProvider1.SetShowHelp(Me.Label46, False)
        Me.Label46.Size = New System.Drawing.Size(54, 24)
        Me.Label46.TabIndex = 0
        Me.Label46.Text = "46年次"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label50
        '
        Me.Label50.BackColor = System.Drawing.SystemColors.Control
        Me.Label50.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label50.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label50.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label50.Location = New System.Drawing.Point(501, 334)
        Me.Label50.Name = "Label50"
        Me.HelpProvider1.SetShowHelp(Me.Label50, False)
        Me.Label50.Size = New System.Drawing.Size(54, 24)
        Me.Label50.TabIndex = 0
        Me.Label50.Text = "50年次"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label47
        '
        Me.Label47.BackColor = System.Drawing.SystemColors.Control
        Me.Label47.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label47.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label47.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label47.Location = New System.Drawing.Point(342, 334)
        Me.Label47.Name = "Label47"
        Me.HelpProvider1.SetShowHelp(Me.Label47, False)
        Me.Label47.Size = New System.Drawing.Size(54, 24)
        Me.Label47.TabIndex = 0
        Me.Label47.Text = "47年次"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Number47
        '
        Me.Number47.BackColor = System.Drawing.Color.LightCyan
        Me.Number47.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number47.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#0.0", "", "", "-", "", "", "")
        Me.Number47.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number47.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number47.DropDownCalculator.Size = New System.Drawing.Size(228, 199)
        Me.Number47.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Number47.Format = New GrapeCity.Win.Input.NumberFormat("#0.0", "", "", "-", "", "", "")
        Me.Number47.Location = New System.Drawing.Point(342, 357)
        Me.Number47.MaxValue = New Decimal(New Integer() {999, 0, 0, 65536})
        Me.Number47.MinValue = CType(0, Decimal)
        Me.Number47.Name = "Number47"
        Me.HelpProvider1.SetShowHelp(Me.Number47, False)
        Me.Number47.Size = New System.Drawing.Size(54, 22)
        Me.Number47.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number47.TabIndex = 47
        Me.Number47.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number47.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.Number47.Value = Nothing
        '
        'Label45
        '
        Me.Label45.BackColor = System.Drawing.SystemColors.Control
        Me.Label45.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label45.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label45.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label45.Location = New System.Drawing.Point(236, 334)
        Me.Label45.Name = "Label45"
        Me.HelpProvider1.SetShowHelp(Me.Label45, False)
        Me.Label45.Size = New System.Drawing.Size(54, 24)
        Me.Label45.TabIndex = 0
        Me.Label45.Text = "45年次"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label43
        '
        Me.Label43.BackColor = System.Drawing.SystemColors.Control
        Me.Label43.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label43.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label43.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label43.Location = New System.Drawing.Point(130, 334)
        Me.Label43.Name = "Label43"
        Me.HelpProvider1.SetShowHelp(Me.Label43, False)
        Me.Label43.Size = New System.Drawing.Size(54, 24)
        Me.Label43.TabIndex = 0
        Me.Label43.Text = "43年次"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Number44
        '
        Me.Number44.BackColor = System.Drawing.Color.LightCyan
        Me.Number44.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number44.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#0.0", "", "", "-", "", "", "")
        Me.Number44.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number44.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number44.DropDownCalculator.Size = New System.Drawing.Size(228, 199)
        Me.Number44.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Number44.Format = New GrapeCity.Win.Input.NumberFormat("#0.0", "", "", "-", "", "", "")
        Me.Number44.Location = New System.Drawing.Point(183, 357)
        Me.Number44.MaxValue = New Decimal(New Integer() {999, 0, 0, 65536})
        Me.Number44.MinValue = CType(0, Decimal)
        Me.Number44.Name = "Number44"
        Me.HelpProvider1.SetShowHelp(Me.Number44, False)
        Me.Number44.Size = New System.Drawing.Size(54, 22)
        Me.Number44.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number44.TabIndex = 44
        Me.Number44.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number44.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.Number44.Value = Nothing
        '
        'Label44
        '
        Me.Label44.BackColor = System.Drawing.SystemColors.Control
        Me.Label44.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label44.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label44.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label44.Location = New System.Drawing.Point(183, 334)
        Me.Label44.Name = "Label44"
        Me.HelpProvider1.SetShowHelp(Me.Label44, False)
        Me.Label44.Size = New System.Drawing.Size(54, 24)
        Me.Label44.TabIndex = 0
        Me.Label44.Text = "44年次"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Number48
        '
        Me.Number48.BackColor = System.Drawing.Color.LightCyan
        Me.Number48.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number48.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#0.0", "", "", "-", "", "", "")
        Me.Number48.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number48.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number48.DropDownCalculator.Size = New System.Drawing.Size(228, 199)
        Me.Number48.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Number48.Format = New GrapeCity.Win.Input.NumberFormat("#0.0", "", "", "-", "", "", "")
        Me.Number48.Location = New System.Drawing.Point(395, 357)
        Me.Number48.MaxValue = New Decimal(New Integer() {999, 0, 0, 65536})
        Me.Number48.MinValue = CType(0, Decimal)
        Me.Number48.Name = "Number48"
        Me.HelpProvider1.SetShowHelp(Me.Number48, False)
        Me.Number48.Size = New System.Drawing.Size(54, 22)
        Me.Number48.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number48.TabIndex = 48
        Me.Number48.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number48.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.Number48.Value = Nothing
        '
        'Number50
        '
        Me.Number50.BackColor = System.Drawing.Color.LightCyan
        Me.Number50.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number50.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#0.0", "", "", "-", "", "", "")
        Me.Number50.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number50.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number50.DropDownCalculator.Size = New System.Drawing.Size(228, 199)
        Me.Number50.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Number50.Format = New GrapeCity.Win.Input.NumberFormat("#0.0", "", "", "-", "", "", "")
        Me.Number50.Location = New System.Drawing.Point(501, 357)
        Me.Number50.MaxValue = New Decimal(New Integer() {999, 0, 0, 65536})
        Me.Number50.MinValue = CType(0, Decimal)
        Me.Number50.Name = "Number50"
        Me.HelpProvider1.SetShowHelp(Me.Number50, False)
        Me.Number50.Size = New System.Drawing.Size(54, 22)
        Me.Number50.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number50.TabIndex = 50
        Me.Number50.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number50.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.Number50.Value = Nothing
        '
        'Number42
        '
        Me.Number42.BackColor = System.Drawing.Color.LightCyan
        Me.Number42.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number42.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#0.0", "", "", "-", "", "", "")
        Me.Number42.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number42.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number42.DropDownCalculator.Size = New System.Drawing.Size(228, 199)
        Me.Number42.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Number42.Format = New GrapeCity.Win.Input.NumberFormat("#0.0", "", "", "-", "", "", "")
        Me.Number42.Location = New System.Drawing.Point(77, 357)
        Me.Number42.MaxValue = New Decimal(New Integer() {999, 0, 0, 65536})
        Me.Number42.MinValue = CType(0, Decimal)
        Me.Number42.Name = "Number42"
        Me.HelpProvider1.SetShowHelp(Me.Number42, False)
        Me.Number42.Size = New System.Drawing.Size(54, 22)
        Me.Number42.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number42.TabIndex = 42
        Me.Number42.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number42.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.Number42.Value = Nothing
        '
        'Label42
        '
        Me.Label42.BackColor = System.Drawing.SystemColors.Control
        Me.Label42.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label42.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label42.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label42.Location = New System.Drawing.Point(77, 334)
        Me.Label42.Name = "Label42"
        Me.HelpProvider1.SetShowHelp(Me.Label42, False)
        Me.Label42.Size = New System.Drawing.Size(54, 24)
        Me.Label42.TabIndex = 0
        Me.Label42.Text = "42年次"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Number100
        '
        Me.Number100.BackColor = System.Drawing.Color.LightCyan
        Me.Number100.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#0", "", "", "-", "", "", "")
        Me.Number100.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number100.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number100.DropDownCalculator.Size = New System.Drawing.Size(228, 199)
        Me.Number100.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Number100.Format = New GrapeCity.Win.Input.NumberFormat("#0", "", "", "-", "", "", "")
        Me.Number100.Location = New System.Drawing.Point(128, 112)
        Me.Number100.MaxValue = CType(50, Decimal)
        Me.Number100.MinValue = CType(0, Decimal)
        Me.Number100.Name = "Number100"
        Me.Number100.Size = New System.Drawing.Size(32, 22)
        Me.Number100.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number100.TabIndex = 100
        Me.Number100.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.Number100.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.Number100.Value = Nothing
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label51.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label51.Location = New System.Drawing.Point(480, 136)
        Me.Label51.Name = "Label51"
        Me.HelpProvider1.SetShowHelp(Me.Label51, False)
        Me.Label51.Size = New System.Drawing.Size(58, 16)
        Me.Label51.TabIndex = 0
        Me.Label51.Text = "単位（％）"
        '
        'SetTax
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.BackColor = System.Drawing.Color.PapayaWhip
        Me.ClientSize = New System.Drawing.Size(578, 519)
        Me.Controls.Add(Me.Number1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Number100)
        Me.Controls.Add(Me.Label100)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.LabelMSG)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Label101)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Number2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Number3)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Number4)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Number5)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Number6)
        Me.Controls.Add(Me.Number7)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Number8)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Number9)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Number10)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Number11)
        Me.Controls.Add(Me.Number21)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Number31)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.Label41)
        Me.Controls.Add(Me.Number41)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Number16)
        Me.Controls.Add(Me.Number13)
        Me.Controls.Add(Me.Number15)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Number19)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Number12)
        Me.Controls.Add(Me.Number20)
        Me.Controls.Add(Me.Number18)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Number14)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Number17)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.Number27)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Number24)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Number28)
        Me.Controls.Add(Me.Number30)
        Me.Controls.Add(Me.Number22)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.Number29)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.Number25)
        Me.Controls.Add(Me.Number23)
        Me.Controls.Add(Me.Number26)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.Number36)
        Me.Controls.Add(Me.Number33)
        Me.Controls.Add(Me.Number35)
        Me.Controls.Add(Me.Label38)
        Me.Controls.Add(Me.Number39)
        Me.Controls.Add(Me.Label39)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.Number32)
        Me.Controls.Add(Me.Number40)
        Me.Controls.Add(Me.Number38)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.Number34)
        Me.Controls.Add(Me.Label33)
        Me.Controls.Add(Me.Label35)
        Me.Controls.Add(Me.Number37)
        Me.Controls.Add(Me.Label37)
        Me.Controls.Add(Me.Label40)
        Me.Controls.Add(Me.Label36)
        Me.Controls.Add(Me.Label49)
        Me.Controls.Add(Me.Number49)
        Me.Controls.Add(Me.Label48)
        Me.Controls.Add(Me.Number45)
        Me.Controls.Add(Me.Number43)
        Me.Controls.Add(Me.Number46)
        Me.Controls.Add(Me.Label46)
        Me.Controls.Add(Me.Label50)
        Me.Controls.Add(Me.Label47)
        Me.Controls.Add(Me.Number47)
        Me.Controls.Add(Me.Label45)
        Me.Controls.Add(Me.Label43)
        Me.Controls.Add(Me.Number44)
        Me.Controls.Add(Me.Label44)
        Me.Controls.Add(Me.Number48)
        Me.Controls.Add(Me.Number50)
        Me.Controls.Add(Me.Number42)
        Me.Controls.Add(Me.Label42)
        Me.Controls.Add(Me.Label51)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "SetTax"
        Me.HelpProvider1.SetShowHelp(Me, False)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "消費税"
        CType(Me.Number1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number49, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number50, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Number100, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
