Partial Public Class TaxCalc
    Inherits System.Windows.Forms.Form

#Region " Windows フォーム デザイナで生成されたコード "

    '注意: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart4()
        '
        'Label11
        '
        Me.HelpProvider1.SetShowHelp(Me.Label11, False)
        Me.Label11.Size = New System.Drawing.Size(184, 20)
        Me.Label11.TabIndex = 0
        Me.Label11.Text = "2. 税率は、市町村により異なります。"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label15
        '
        Me.Label15.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label15.Location = New System.Drawing.Point(188, 200)
        Me.Label15.Name = "Label15"
        Me.HelpProvider1.SetShowHelp(Me.Label15, False)
        Me.Label15.Size = New System.Drawing.Size(100, 20)
        Me.Label15.TabIndex = 0
        Me.Label15.Text = "m2当たりの評価額"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label16
        '
        Me.Label16.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label16.Location = New System.Drawing.Point(188, 256)
        Me.Label16.Name = "Label16"
        Me.HelpProvider1.SetShowHelp(Me.Label16, False)
        Me.Label16.Size = New System.Drawing.Size(100, 20)
        Me.Label16.TabIndex = 0
        Me.Label16.Text = "m2当たりの評価額"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label17
        '
        Me.Label17.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label17.Location = New System.Drawing.Point(402, 200)
        Me.Label17.Name = "Label17"
        Me.HelpProvider1.SetShowHelp(Me.Label17, False)
        Me.Label17.Size = New System.Drawing.Size(72, 20)
        Me.Label17.TabIndex = 0
        Me.Label17.Text = "固定資産税"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label18
        '
        Me.Label18.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label18.Location = New System.Drawing.Point(402, 256)
        Me.Label18.Name = "Label18"
        Me.HelpProvider1.SetShowHelp(Me.Label18, False)
        Me.Label18.Size = New System.Drawing.Size(72, 20)
        Me.Label18.TabIndex = 0
        Me.Label18.Text = "固定資産税"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label21
        '
        Me.Label21.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label21.Location = New System.Drawing.Point(48, 384)
        Me.Label21.Name = "Label21"
        Me.HelpProvider1.SetShowHelp(Me.Label21, False)
        Me.Label21.Size = New System.Drawing.Size(104, 20)
        Me.Label21.TabIndex = 0
        Me.Label21.Text = "住宅部分の床面積"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.Label23)
        Me.GroupBox14.Controls.Add(Me.Number19)
        Me.GroupBox14.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GroupBox14.Location = New System.Drawing.Point(184, 456)
        Me.GroupBox14.Name = "GroupBox14"
        Me.HelpProvider1.SetShowHelp(Me.GroupBox14, False)
        Me.GroupBox14.Size = New System.Drawing.Size(126, 40)
        Me.GroupBox14.TabIndex = 0
        Me.GroupBox14.TabStop = False
        '
        'Label23
        '
        Me.Label23.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Label23.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label23.Location = New System.Drawing.Point(82, 12)
        Me.Label23.Name = "Label23"
        Me.HelpProvider1.SetShowHelp(Me.Label23, False)
        Me.Label23.Size = New System.Drawing.Size(42, 20)
        Me.Label23.TabIndex = 0
        Me.Label23.Text = "円/m2"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Number19
        '
        Me.Number19.BackColor = System.Drawing.Color.PapayaWhip
        Me.Number19.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Number19.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "\\", "", "-", "", "", "")
        Me.Number19.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number19.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number19.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number19.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number19.Format = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "\\", "", "-", "", "", "")
        Me.Number19.Location = New System.Drawing.Point(8, 12)
        Me.Number19.MaxValue = CType(9999999, Decimal)
        Me.Number19.MinValue = CType(0, Decimal)
        Me.Number19.Name = "Number19"
        Me.Number19.ReadOnly = True
        Me.HelpProvider1.SetShowHelp(Me.Number19, False)
        Me.Number19.Size = New System.Drawing.Size(72, 20)
        Me.Number19.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number19.TabIndex = 0
        Me.Number19.TabStop = False
        Me.Number19.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number19.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.Number19.Value = Nothing
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.Label24)
        Me.GroupBox10.Controls.Add(Me.Number13)
        Me.GroupBox10.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GroupBox10.Location = New System.Drawing.Point(184, 400)
        Me.GroupBox10.Name = "GroupBox10"
        Me.HelpProvider1.SetShowHelp(Me.GroupBox10, False)
        Me.GroupBox10.Size = New System.Drawing.Size(126, 40)
        Me.GroupBox10.TabIndex = 0
        Me.GroupBox10.TabStop = False
        '
        'Label24
        '
        Me.Label24.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Label24.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label24.Location = New System.Drawing.Point(82, 12)
        Me.Label24.Name = "Label24"
        Me.HelpProvider1.SetShowHelp(Me.Label24, False)
        Me.Label24.Size = New System.Drawing.Size(42, 20)
        Me.Label24.TabIndex = 0
        Me.Label24.Text = "円/m2"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Number13
        '
        Me.Number13.BackColor = System.Drawing.Color.PapayaWhip
        Me.Number13.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Number13.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "\\", "", "-", "", "", "")
        Me.Number13.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number13.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number13.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number13.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number13.Format = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "\\", "", "-", "", "", "")
        Me.Number13.Location = New System.Drawing.Point(8, 12)
        Me.Number13.MaxValue = CType(9999999, Decimal)
        Me.Number13.MinValue = CType(0, Decimal)
        Me.Number13.Name = "Number13"
        Me.Number13.ReadOnly = True
        Me.HelpProvider1.SetShowHelp(Me.Number13, False)
        Me.Number13.Size = New System.Drawing.Size(72, 20)
        Me.Number13.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number13.TabIndex = 0
        Me.Number13.TabStop = False
        Me.Number13.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number13.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.Number13.Value = Nothing
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.Label26)
        Me.GroupBox13.Controls.Add(Me.Number18)
        Me.GroupBox13.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GroupBox13.Location = New System.Drawing.Point(48, 456)
        Me.GroupBox13.Name = "GroupBox13"
        Me.HelpProvider1.SetShowHelp(Me.GroupBox13, False)
        Me.GroupBox13.Size = New System.Drawing.Size(112, 40)
        Me.GroupBox13.TabIndex = 0
        Me.GroupBox13.TabStop = False
        '
        'Label26
        '
        Me.Label26.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Label26.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label26.Location = New System.Drawing.Point(88, 12)
        Me.Label26.Name = "Label26"
        Me.HelpProvider1.SetShowHelp(Me.Label26, False)
        Me.Label26.Size = New System.Drawing.Size(22, 20)
        Me.Label26.TabIndex = 0
        Me.Label26.Text = "m2"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Number18
        '
        Me.Number18.BackColor = System.Drawing.Color.PapayaWhip
        Me.Number18.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Number18.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("###,##0.00", "", "", "-", "", "", "")
        Me.Number18.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number18.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number18.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number18.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number18.Format = New GrapeCity.Win.Input.NumberFormat("###,##0.00", "", "", "-", "", "", "")
        Me.Number18.Location = New System.Drawing.Point(8, 12)
        Me.Number18.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 131072})
        Me.Number18.MinValue = CType(0, Decimal)
        Me.Number18.Name = "Number18"
        Me.Number18.ReadOnly = True
        Me.HelpProvider1.SetShowHelp(Me.Number18, False)
        Me.Number18.Size = New System.Drawing.Size(80, 20)
        Me.Number18.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number18.TabIndex = 0
        Me.Number18.TabStop = False
        Me.Number18.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number18.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.Number18.Value = Nothing
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.Label27)
        Me.GroupBox9.Controls.Add(Me.Number12)
        Me.GroupBox9.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GroupBox9.Location = New System.Drawing.Point(48, 400)
        Me.GroupBox9.Name = "GroupBox9"
        Me.HelpProvider1.SetShowHelp(Me.GroupBox9, False)
        Me.GroupBox9.Size = New System.Drawing.Size(112, 40)
        Me.GroupBox9.TabIndex = 0
        Me.GroupBox9.TabStop = False
        '
        'Label27
        '
        Me.Label27.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Label27.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label27.Location = New System.Drawing.Point(88, 12)
        Me.Label27.Name = "Label27"
        Me.HelpProvider1.SetShowHelp(Me.Label27, False)
        Me.Label27.Size = New System.Drawing.Size(22, 20)
        Me.Label27.TabIndex = 0
        Me.Label27.Text = "m2"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Number12
        '
        Me.Number12.BackColor = System.Drawing.Color.PapayaWhip
        Me.Number12.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Number12.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("###,##0.00", "", "", "-", "", "", "")
        Me.Number12.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number12.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number12.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number12.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number12.Format = New GrapeCity.Win.Input.NumberFormat("###,##0.00", "", "", "-", "", "", "")
        Me.Number12.Location = New System.Drawing.Point(8, 12)
        Me.Number12.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 131072})
        Me.Number12.MinValue = CType(0, Decimal)
        Me.Number12.Name = "Number12"
        Me.Number12.ReadOnly = True
        Me.HelpProvider1.SetShowHelp(Me.Number12, False)
        Me.Number12.Size = New System.Drawing.Size(80, 20)
        Me.Number12.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number12.TabIndex = 0
        Me.Number12.TabStop = False
        Me.Number12.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number12.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.Number12.Value = Nothing
        '
        'Label30
        '
        Me.Label30.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Label30.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label30.Location = New System.Drawing.Point(16, 360)
        Me.Label30.Name = "Label30"
        Me.HelpProvider1.SetShowHelp(Me.Label30, False)
        Me.Label30.Size = New System.Drawing.Size(168, 20)
        Me.Label30.TabIndex = 0
        Me.Label30.Text = "不動産取得税（初年度のみ）"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label31
        '
        Me.Label31.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label31.Location = New System.Drawing.Point(188, 384)
        Me.Label31.Name = "Label31"
        Me.HelpProvider1.SetShowHelp(Me.Label31, False)
        Me.Label31.Size = New System.Drawing.Size(100, 20)
        Me.Label31.TabIndex = 0
        Me.Label31.Text = "m2当たりの評価額"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label32
        '
        Me.Label32.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label32.Location = New System.Drawing.Point(48, 440)
        Me.Label32.Name = "Label32"
        Me.HelpProvider1.SetShowHelp(Me.Label32, False)
        Me.Label32.Size = New System.Drawing.Size(104, 20)
        Me.Label32.TabIndex = 0
        Me.Label32.Text = "施設部分の床面積"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label33
        '
        Me.Label33.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label33.Location = New System.Drawing.Point(188, 440)
        Me.Label33.Name = "Label33"
        Me.HelpProvider1.SetShowHelp(Me.Label33, False)
        Me.Label33.Size = New System.Drawing.Size(100, 20)
        Me.Label33.TabIndex = 0
        Me.Label33.Text = "m2当たりの評価額"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label35
        '
        Me.Label35.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label35.Location = New System.Drawing.Point(164, 412)
        Me.Label35.Name = "Label35"
        Me.HelpProvider1.SetShowHelp(Me.Label35, False)
        Me.Label35.Size = New System.Drawing.Size(16, 20)
        Me.Label35.TabIndex = 0
        Me.Label35.Text = "×"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label36
        '
        Me.Label36.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label36.Location = New System.Drawing.Point(164, 468)
        Me.Label36.Name = "Label36"
        Me.HelpProvider1.SetShowHelp(Me.Label36, False)
        Me.Label36.Size = New System.Drawing.Size(16, 20)
        Me.Label36.TabIndex = 0
        Me.Label36.Text = "×"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Number2
        '
        Me.Number2.BackColor = System.Drawing.Color.LightCyan
        Me.Number2.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView7, "土地税率"))
        Me.Number2.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#0.0", "", "", "-", "", "", "")
        Me.Number2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number2.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number2.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number2.Format = New GrapeCity.Win.Input.NumberFormat("#0.0", "", "", "-", "", "", "")
        Me.Number2.Location = New System.Drawing.Point(200, 120)
        Me.Number2.MaxValue = New Decimal(New Integer() {999, 0, 0, 65536})
        Me.Number2.MinValue = CType(0, Decimal)
        Me.Number2.Name = "Number2"
        Me.HelpProvider1.SetShowHelp(Me.Number2, False)
        Me.Number2.Size = New System.Drawing.Size(40, 20)
        Me.Number2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number2.TabIndex = 2
        Me.Number2.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.Number2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.Number2.Value = Nothing
        '
        'Number6
        '
        Me.Number6.BackColor = System.Drawing.Color.LightCyan
        Me.Number6.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView7, "住宅税率"))
        Me.Number6.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#0.0", "", "", "-", "", "", "")
        Me.Number6.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number6.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number6.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number6.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number6.Format = New GrapeCity.Win.Input.NumberFormat("#0.0", "", "", "-", "", "", "")
        Me.Number6.Location = New System.Drawing.Point(330, 212)
        Me.Number6.MaxValue = New Decimal(New Integer() {999, 0, 0, 65536})
        Me.Number6.MinValue = CType(0, Decimal)
        Me.Number6.Name = "Number6"
        Me.HelpProvider1.SetShowHelp(Me.Number6, False)
        Me.Number6.Size = New System.Drawing.Size(40, 20)
        Me.Number6.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number6.TabIndex = 6
        Me.Number6.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.Number6.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.Number6.Value = Nothing
        '
        'Number10
        '
        Me.Number10.BackColor = System.Drawing.Color.LightCyan
        Me.Number10.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView7, "施設税率"))
        Me.Number10.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#0.0", "", "", "-", "", "", "")
        Me.Number10.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number10.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number10.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number10.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number10.Format = New GrapeCity.Win.Input.NumberFormat("#0.0", "", "", "-", "", "", "")
        Me.Number10.Location = New System.Drawing.Point(330, 268)
        Me.Number10.MaxValue = New Decimal(New Integer() {999, 0, 0, 65536})
        Me.Number10.MinValue = CType(0, Decimal)
        Me.Number10.Name = "Number10"
        Me.HelpProvider1.SetShowHelp(Me.Number10, False)
        Me.Number10.Size = New System.Drawing.Size(40, 20)
        Me.Number10.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number10.TabIndex = 10
        Me.Number10.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.Number10.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.Number10.Value = Nothing
        '
        'Label5
        '
        Me.Label5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label5.Location = New System.Drawing.Point(314, 412)
        Me.Label5.Name = "Label5"
        Me.HelpProvider1.SetShowHelp(Me.Label5, False)
        Me.Label5.Size = New System.Drawing.Size(16, 20)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "－"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.Label28)
        Me.GroupBox11.Controls.Add(Me.Number15)
        Me.GroupBox11.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GroupBox11.Location = New System.Drawing.Point(450, 400)
        Me.GroupBox11.Name = "GroupBox11"
        Me.HelpProvider1.SetShowHelp(Me.GroupBox11, False)
        Me.GroupBox11.Size = New System.Drawing.Size(72, 40)
        Me.GroupBox11.TabIndex = 15
        Me.GroupBox11.TabStop = False
        '
        'Label28
        '
        Me.Label28.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Label28.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label28.Location = New System.Drawing.Point(48, 12)
        Me.Label28.Name = "Label28"
        Me.HelpProvider1.SetShowHelp(Me.Label28, False)
        Me.Label28.Size = New System.Drawing.Size(16, 20)
        Me.Label28.TabIndex = 0
        Me.Label28.Text = "戸"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Number15
        '
        Me.Number15.BackColor = System.Drawing.Color.LightCyan
        Me.Number15.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView7, "戸数"))
        Me.Number15.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#0", "", "", "-", "", "", "")
        Me.Number15.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number15.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number15.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number15.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number15.Format = New GrapeCity.Win.Input.NumberFormat("#0", "", "", "-", "", "", "")
        Me.Number15.Location = New System.Drawing.Point(8, 12)
        Me.Number15.MaxValue = CType(99, Decimal)
        Me.Number15.MinValue = CType(0, Decimal)
        Me.Number15.Name = "Number15"
        Me.HelpProvider1.SetShowHelp(Me.Number15, False)
        Me.Number15.Size = New System.Drawing.Size(32, 20)
        Me.Number15.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number15.TabIndex = 15
        Me.Number15.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.Number15.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.Number15.Value = Nothing
        '
        'Label40
        '
        Me.Label40.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label40.Location = New System.Drawing.Point(36, 412)
        Me.Label40.Name = "Label40"
        Me.HelpProvider1.SetShowHelp(Me.Label40, False)
        Me.Label40.Size = New System.Drawing.Size(8, 20)
        Me.Label40.TabIndex = 0
        Me.Label40.Text = "（"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label41
        '
        Me.Label41.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label41.Location = New System.Drawing.Point(526, 412)
        Me.Label41.Name = "Label41"
        Me.HelpProvider1.SetShowHelp(Me.Label41, False)
        Me.Label41.Size = New System.Drawing.Size(28, 20)
        Me.Label41.TabIndex = 0
        Me.Label41.Text = "） ×"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label55
        '
        Me.Label55.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label55.Location = New System.Drawing.Point(562, 428)
        Me.Label55.Name = "Label55"
        Me.HelpProvider1.SetShowHelp(Me.Label55, False)
        Me.Label55.Size = New System.Drawing.Size(24, 14)
        Me.Label55.TabIndex = 0
        Me.Label55.Text = "100"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label56
        '
        Me.Label56.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label56.Location = New System.Drawing.Point(602, 412)
        Me.Label56.Name = "Label56"
        Me.HelpProvider1.SetShowHelp(Me.Label56, False)
        Me.Label56.Size = New System.Drawing.Size(16, 20)
        Me.Label56.TabIndex = 0
        Me.Label56.Text = "＝"
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox2
        '
        Me.PictureBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox2.Location = New System.Drawing.Point(554, 420)
        Me.PictureBox2.Name = "PictureBox2"
        Me.HelpProvider1.SetShowHelp(Me.PictureBox2, False)
        Me.PictureBox2.Size = New System.Drawing.Size(40, 1)
        Me.PictureBox2.TabIndex = 8
        Me.PictureBox2.TabStop = False
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.Label68)
        Me.GroupBox12.Controls.Add(Me.Number17)
        Me.GroupBox12.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GroupBox12.Location = New System.Drawing.Point(626, 400)
        Me.GroupBox12.Name = "GroupBox12"
        Me.HelpProvider1.SetShowHelp(Me.GroupBox12, False)
        Me.GroupBox12.Size = New System.Drawing.Size(124, 40)
        Me.GroupBox12.TabIndex = 0
        Me.GroupBox12.TabStop = False
        '
        'Label68
        '
        Me.Label68.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Label68.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label68.Location = New System.Drawing.Point(88, 12)
        Me.Label68.Name = "Label68"
        Me.HelpProvider1.SetShowHelp(Me.Label68, False)
        Me.Label68.Size = New System.Drawing.Size(32, 20)
        Me.Label68.TabIndex = 0
        Me.Label68.Text = "千円"
        Me.Label68.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Number17
        '
        Me.Number17.BackColor = System.Drawing.Color.PapayaWhip
        Me.Number17.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Number17.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "\\", "", "\\-", "", "", "")
        Me.Number17.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number17.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number17.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number17.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number17.Format = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "\\", "", "\\-", "", "", "")
        Me.Number17.Location = New System.Drawing.Point(8, 12)
        Me.Number17.MaxValue = CType(9999999, Decimal)
        Me.Number17.MinValue = CType(-9999999, Decimal)
        Me.Number17.Name = "Number17"
        Me.Number17.ReadOnly = True
        Me.HelpProvider1.SetShowHelp(Me.Number17, False)
        Me.Number17.Size = New System.Drawing.Size(80, 20)
        Me.Number17.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number17.TabIndex = 0
        Me.Number17.TabStop = False
        Me.Number17.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number17.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.Number17.Value = Nothing
        '
        'PictureBox3
        '
        Me.PictureBox3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox3.Location = New System.Drawing.Point(334, 476)
        Me.PictureBox3.Name = "PictureBox3"
        Me.HelpProvider1.SetShowHelp(Me.PictureBox3, False)
        Me.PictureBox3.Size = New System.Drawing.Size(40, 1)
        Me.PictureBox3.TabIndex = 8
        Me.PictureBox3.TabStop = False
        '
        'Label70
        '
        Me.Label70.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label70.Location = New System.Drawing.Point(382, 468)
        Me.Label70.Name = "Label70"
        Me.HelpProvider1.SetShowHelp(Me.Label70, False)
        Me.Label70.Size = New System.Drawing.Size(16, 20)
        Me.Label70.TabIndex = 0
        Me.Label70.Text = "＝"
        Me.Label70.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label71
        '
        Me.Label71.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label71.Location = New System.Drawing.Point(342, 484)
        Me.Label71.Name = "Label71"
        Me.HelpProvider1.SetShowHelp(Me.Label71, False)
        Me.Label71.Size = New System.Drawing.Size(24, 14)
        Me.Label71.TabIndex = 0
        Me.Label71.Text = "100"
        Me.Label71.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox15
        '
        Me.GroupBox15.Controls.Add(Me.Label72)
        Me.GroupBox15.Controls.Add(Me.Number21)
        Me.GroupBox15.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GroupBox15.Location = New System.Drawing.Point(406, 456)
        Me.GroupBox15.Name = "GroupBox15"
        Me.HelpProvider1.SetShowHelp(Me.GroupBox15, False)
        Me.GroupBox15.Size = New System.Drawing.Size(124, 40)
        Me.GroupBox15.TabIndex = 0
        Me.GroupBox15.TabStop = False
        '
        'Label72
        '
        Me.Label72.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Label72.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label72.Location = New System.Drawing.Point(88, 12)
        Me.Label72.Name = "Label72"
        Me.HelpProvider1.SetShowHelp(Me.Label72, False)
        Me.Label72.Size = New System.Drawing.Size(32, 20)
        Me.Label72.TabIndex = 0
        Me.Label72.Text = "千円"
        Me.Label72.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Number21
        '
        Me.Number21.BackColor = System.Drawing.Color.PapayaWhip
        Me.Number21.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Number21.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "\\", "", "-", "", "", "")
        Me.Number21.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number21.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number21.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number21.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number21.Format = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "\\", "", "-", "", "", "")
        Me.Number21.Location = New System.Drawing.Point(8, 12)
        Me.Number21.MaxValue = CType(9999999, Decimal)
        Me.Number21.MinValue = CType(0, Decimal)
        Me.Number21.Name = "Number21"
        Me.Number21.ReadOnly = True
        Me.HelpProvider1.SetShowHelp(Me.Number21, False)
        Me.Number21.Size = New System.Drawing.Size(80, 20)
        Me.Number21.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number21.TabIndex = 0
        Me.Number21.TabStop = False
        Me.Number21.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number21.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.Number21.Value = Nothing
        '
        'Label73
        '
        Me.Label73.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label73.Location = New System.Drawing.Point(314, 468)
        Me.Label73.Name = "Label73"
        Me.HelpProvider1.SetShowHelp(Me.Label73, False)
        Me.Label73.Size = New System.Drawing.Size(14, 20)
        Me.Label73.TabIndex = 0
        Me.Label73.Text = "×"
        Me.Label73.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'odaManagePlan7
        '
        Me.odaManagePlan7.DeleteCommand = Me.OleDbDeleteCommand2
        Me.odaManagePlan7.InsertCommand = Me.OleDbInsertCommand2
        Me.odaManagePlan7.SelectCommand = Me.OleDbSelectCommand2
        Me.odaManagePlan7.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "TABLE7", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("Index", "Index"), New System.Data.Common.DataColumnMapping("土地評価額", "土地評価額"), New System.Data.Common.DataColumnMapping("土地税率", "土地税率"), New System.Data.Common.DataColumnMapping("住宅評価額", "住宅評価額"), New System.Data.Common.DataColumnMapping("住宅税率", "住宅税率"), New System.Data.Common.DataColumnMapping("施設評価額", "施設評価額"), New System.Data.Common.DataColumnMapping("施設税率", "施設税率"), New System.Data.Common.DataColumnMapping("戸数", "戸数"), New System.Data.Common.DataColumnMapping("控除額", "控除額"), New System.Data.Common.DataColumnMapping("住宅取得税率", "住宅取得税率"), New System.Data.Common.DataColumnMapping("施設取得税率", "施設取得税率")})})
        Me.odaManagePlan7.UpdateCommand = Me.OleDbUpdateCommand2
        '
        'OleDbDeleteCommand2
        '
        Me.OleDbDeleteCommand2.CommandText = "DELETE FROM TABLE7 WHERE ([Index] = ?) AND (住宅取得税率 = ? OR ? IS NULL AND 住宅取" & _
        "得税率 IS NULL) AND (住宅税率 = ? OR ? IS NULL AND 住宅税率 IS NULL) AND (住宅評価額 = ? " & _
        "OR ? IS NULL AND 住宅評価額 IS NULL) AND (土地税率 = ? OR ? IS NULL AND 土地税率 IS NULL) AND" & _
        " (土地評価額 = ? OR ? IS NULL AND 土地評価額 IS NULL) AND (戸数 = ? OR ? IS NULL AND 戸数 I" & _
        "S NULL) AND (控除額 = ? OR ? IS NULL AND 控除額 IS NULL) AND (施設取得税率 = ? OR ? IS NULL" & _
        " AND 施設取得税率 IS NULL) AND (施設税率 = ? OR ? IS NULL AND 施設税率 IS NULL) AND (施設評価" & _
        "額 = ? OR ? IS NULL AND 施設評価額 IS NULL)"
        Me.OleDbDeleteCommand2.Connection = Me.ocnManagePlan
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Index", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Index", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅取得税率", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅取得税率", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅取得税率1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅取得税率", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅税率", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅税率", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅税率1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅税率", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅評価額", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅評価額", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅評価額1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅評価額", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_土地税率", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "土地税率", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_土地税率1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "土地税率", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_土地評価額", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "土地評価額", System.Data.DataRowVersion.Original, Nothing))
    End Sub

#End Region

End Class
