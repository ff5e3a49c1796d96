Partial Public Class CostConst
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        '
        'Number32
        '
        Me.Number32.MaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.Number32.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number32.Name = "Number32"
        Me.HelpProvider1.SetShowHelp(Me.Number32, False)
        Me.Number32.Size = New System.Drawing.Size(167, 24)
        '
        '表示スピン設定を復元します。
        '
        Me.Number32.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number32.TabIndex = 32
        Me.Number32.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number32.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.Number32.Value = Nothing
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.SystemColors.Window
        Me.Label22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label22.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label22.Location = New System.Drawing.Point(16, 181)
        Me.Label22.Name = "Label22"
        Me.HelpProvider1.SetShowHelp(Me.Label22, False)
        Me.Label22.Size = New System.Drawing.Size(24, 24)
        Me.Label22.TabIndex = 0
        Me.Label22.Text = "3"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Number33
        '
        Me.Number33.BackColor = System.Drawing.Color.LightCyan
        Me.Number33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number33.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView3, "施設工事費3"))
        Me.Number33.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("###,###,##0", "\\", "", "-\\", "", "", "")
        Me.Number33.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number33.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number33.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number33.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number33.Format = New GrapeCity.Win.Input.NumberFormat("###,###,##0", "\\", "", "-\\", "", "", "")
        Me.Number33.Location = New System.Drawing.Point(327, 181)
        Me.Number33.MaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.Number33.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number33.Name = "Number33"
        Me.HelpProvider1.SetShowHelp(Me.Number33, False)
        Me.Number33.Size = New System.Drawing.Size(167, 24)
        '
        '表示スピン設定を復元します。
        '
        Me.Number33.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number33.TabIndex = 33
        Me.Number33.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number33.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.Number33.Value = Nothing
        '
        'Number34
        '
        Me.Number34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number34.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("###,###,##0", "\\", "", "-\\", "", "", "")
        Me.Number34.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number34.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number34.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number34.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number34.Format = New GrapeCity.Win.Input.NumberFormat("###,###,##0", "\\", "", "-\\", "", "", "")
        Me.Number34.Location = New System.Drawing.Point(493, 181)
        Me.Number34.MaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.Number34.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number34.Name = "Number34"
        Me.Number34.ReadOnly = True
        Me.HelpProvider1.SetShowHelp(Me.Number34, False)
        Me.Number34.Size = New System.Drawing.Size(167, 24)
        '
        '表示スピン設定を復元します。
        '
        Me.Number34.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number34.TabIndex = 0
        Me.Number34.TabStop = False
        Me.Number34.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number34.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.Number34.Value = Nothing
        '
        'Edit35
        '
        Me.Edit35.BackColor = System.Drawing.Color.LightCyan
        Me.Edit35.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Edit35.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView3, "備考3"))
        Me.Edit35.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Edit35.ImeMode = System.Windows.Forms.ImeMode.On
        Me.Edit35.Location = New System.Drawing.Point(665, 182)
        Me.Edit35.MaxLength = 14
        Me.Edit35.Name = "Edit35"
        Me.HelpProvider1.SetShowHelp(Me.Edit35, False)
        Me.Edit35.Size = New System.Drawing.Size(155, 22)
        Me.Edit35.TabIndex = 35
        Me.Edit35.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.Edit35.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        '
        'Number42
        '
        Me.Number42.BackColor = System.Drawing.Color.LightCyan
        Me.Number42.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number42.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView3, "住宅工事費4"))
        Me.Number42.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("###,###,##0", "\\", "", "-\\", "", "", "")
        Me.Number42.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number42.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number42.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number42.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number42.Format = New GrapeCity.Win.Input.NumberFormat("###,###,##0", "\\", "", "-\\", "", "", "")
        Me.Number42.Location = New System.Drawing.Point(161, 204)
        Me.Number42.MaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.Number42.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number42.Name = "Number42"
        Me.HelpProvider1.SetShowHelp(Me.Number42, False)
        Me.Number42.Size = New System.Drawing.Size(167, 24)
        '
        '表示スピン設定を復元します。
        '
        Me.Number42.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number42.TabIndex = 42
        Me.Number42.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number42.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.Number42.Value = Nothing
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.SystemColors.Window
        Me.Label23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label23.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label23.Location = New System.Drawing.Point(16, 204)
        Me.Label23.Name = "Label23"
        Me.HelpProvider1.SetShowHelp(Me.Label23, False)
        Me.Label23.Size = New System.Drawing.Size(24, 24)
        Me.Label23.TabIndex = 0
        Me.Label23.Text = "4"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Number43
        '
        Me.Number43.BackColor = System.Drawing.Color.LightCyan
        Me.Number43.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number43.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView3, "施設工事費4"))
        Me.Number43.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("###,###,##0", "\\", "", "-\\", "", "", "")
        Me.Number43.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number43.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number43.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number43.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number43.Format = New GrapeCity.Win.Input.NumberFormat("###,###,##0", "\\", "", "-\\", "", "", "")
        Me.Number43.Location = New System.Drawing.Point(327, 204)
        Me.Number43.MaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.Number43.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number43.Name = "Number43"
        Me.HelpProvider1.SetShowHelp(Me.Number43, False)
        Me.Number43.Size = New System.Drawing.Size(167, 24)
        '
        '表示スピン設定を復元します。
        '
        Me.Number43.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number43.TabIndex = 43
        Me.Number43.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number43.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.Number43.Value = Nothing
        '
        'Number44
        '
        Me.Number44.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number44.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("###,###,##0", "\\", "", "-\\", "", "", "")
        Me.Number44.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number44.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number44.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number44.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number44.Format = New GrapeCity.Win.Input.NumberFormat("###,###,##0", "\\", "", "-\\", "", "", "")
        Me.Number44.Location = New System.Drawing.Point(493, 204)
        Me.Number44.MaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.Number44.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number44.Name = "Number44"
        Me.Number44.ReadOnly = True
        Me.HelpProvider1.SetShowHelp(Me.Number44, False)
        Me.Number44.Size = New System.Drawing.Size(167, 24)
        '
        '表示スピン設定を復元します。
        '
        Me.Number44.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number44.TabIndex = 0
        Me.Number44.TabStop = False
        Me.Number44.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number44.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.Number44.Value = Nothing
        '
        'Edit45
        '
        Me.Edit45.BackColor = System.Drawing.Color.LightCyan
        Me.Edit45.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Edit45.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView3, "備考4"))
        Me.Edit45.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Edit45.ImeMode = System.Windows.Forms.ImeMode.On
        Me.Edit45.Location = New System.Drawing.Point(665, 205)
        Me.Edit45.MaxLength = 14
        Me.Edit45.Name = "Edit45"
        Me.HelpProvider1.SetShowHelp(Me.Edit45, False)
        Me.Edit45.Size = New System.Drawing.Size(155, 22)
        Me.Edit45.TabIndex = 45
        Me.Edit45.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.Edit45.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        '
        'Number52
        '
        Me.Number52.BackColor = System.Drawing.Color.LightCyan
        Me.Number52.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number52.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView3, "住宅工事費5"))
        Me.Number52.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("###,###,##0", "\\", "", "-\\", "", "", "")
        Me.Number52.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number52.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number52.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number52.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number52.Format = New GrapeCity.Win.Input.NumberFormat("###,###,##0", "\\", "", "-\\", "", "", "")
        Me.Number52.Location = New System.Drawing.Point(161, 227)
        Me.Number52.MaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.Number52.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number52.Name = "Number52"
        Me.HelpProvider1.SetShowHelp(Me.Number52, False)
        Me.Number52.Size = New System.Drawing.Size(167, 24)
        '
        '表示スピン設定を復元します。
        '
        Me.Number52.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number52.TabIndex = 52
        Me.Number52.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number52.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.Number52.Value = Nothing
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.SystemColors.Window
        Me.Label24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label24.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label24.Location = New System.Drawing.Point(16, 227)
        Me.Label24.Name = "Label24"
        Me.HelpProvider1.SetShowHelp(Me.Label24, False)
        Me.Label24.Size = New System.Drawing.Size(24, 24)
        Me.Label24.TabIndex = 0
        Me.Label24.Text = "5"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Number53
        '
        Me.Number53.BackColor = System.Drawing.Color.LightCyan
        Me.Number53.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number53.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView3, "施設工事費5"))
        Me.Number53.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("###,###,##0", "\\", "", "-\\", "", "", "")
        Me.Number53.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number53.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number53.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number53.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number53.Format = New GrapeCity.Win.Input.NumberFormat("###,###,##0", "\\", "", "-\\", "", "", "")
        Me.Number53.Location = New System.Drawing.Point(327, 227)
        Me.Number53.MaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.Number53.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number53.Name = "Number53"
        Me.HelpProvider1.SetShowHelp(Me.Number53, False)
        Me.Number53.Size = New System.Drawing.Size(167, 24)
        '
        '表示スピン設定を復元します。
        '
        Me.Number53.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number53.TabIndex = 53
        Me.Number53.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number53.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.Number53.Value = Nothing
        '
        'Number54
        '
        Me.Number54.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number54.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("###,###,##0", "\\", "", "-\\", "", "", "")
        Me.Number54.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number54.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number54.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number54.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number54.Format = New GrapeCity.Win.Input.NumberFormat("###,###,##0", "\\", "", "-\\", "", "", "")
        Me.Number54.Location = New System.Drawing.Point(493, 227)
        Me.Number54.MaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.Number54.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number54.Name = "Number54"
        Me.Number54.ReadOnly = True
        Me.HelpProvider1.SetShowHelp(Me.Number54, False)
        Me.Number54.Size = New System.Drawing.Size(167, 24)
        '
        '表示スピン設定を復元します。
        '
        Me.Number54.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number54.TabIndex = 0
        Me.Number54.TabStop = False
        Me.Number54.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number54.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.Number54.Value = Nothing
        '
        'Edit55
        '
        Me.Edit55.BackColor = System.Drawing.Color.LightCyan
        Me.Edit55.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Edit55.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView3, "備考5"))
        Me.Edit55.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Edit55.ImeMode = System.Windows.Forms.ImeMode.On
        Me.Edit55.Location = New System.Drawing.Point(665, 228)
        Me.Edit55.MaxLength = 14
        Me.Edit55.Name = "Edit55"
        Me.HelpProvider1.SetShowHelp(Me.Edit55, False)
        Me.Edit55.Size = New System.Drawing.Size(155, 22)
        Me.Edit55.TabIndex = 55
        Me.Edit55.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.Edit55.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        '
        'Number62
        '
        Me.Number62.BackColor = System.Drawing.Color.LightCyan
        Me.Number62.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number62.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView3, "住宅工事費6"))
        Me.Number62.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("###,###,##0", "\\", "", "-\\", "", "", "")
        Me.Number62.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number62.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number62.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number62.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number62.Format = New GrapeCity.Win.Input.NumberFormat("###,###,##0", "\\", "", "-\\", "", "", "")
        Me.Number62.Location = New System.Drawing.Point(161, 250)
        Me.Number62.MaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.Number62.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number62.Name = "Number62"
        Me.HelpProvider1.SetShowHelp(Me.Number62, False)
        Me.Number62.Size = New System.Drawing.Size(167, 24)
        '
        '表示スピン設定を復元します。
        '
        Me.Number62.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number62.TabIndex = 62
        Me.Number62.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number62.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.Number62.Value = Nothing
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.SystemColors.Window
        Me.Label25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label25.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label25.Location = New System.Drawing.Point(16, 250)
        Me.Label25.Name = "Label25"
        Me.HelpProvider1.SetShowHelp(Me.Label25, False)
        Me.Label25.Size = New System.Drawing.Size(24, 24)
        Me.Label25.TabIndex = 0
        Me.Label25.Text = "6"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Number63
        '
        Me.Number63.BackColor = System.Drawing.Color.LightCyan
        Me.Number63.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number63.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView3, "施設工事費6"))
        Me.Number63.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("###,###,##0", "\\", "", "-\\", "", "", "")
        Me.Number63.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number63.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number63.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number63.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number63.Format = New GrapeCity.Win.Input.NumberFormat("###,###,##0", "\\", "", "-\\", "", "", "")
        Me.Number63.Location = New System.Drawing.Point(327, 250)
        Me.Number63.MaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.Number63.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number63.Name = "Number63"
        Me.HelpProvider1.SetShowHelp(Me.Number63, False)
        Me.Number63.Size = New System.Drawing.Size(167, 24)
        '
        '表示スピン設定を復元します。
        '
        Me.Number63.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number63.TabIndex = 63
        Me.Number63.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number63.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.Number63.Value = Nothing
        '
        'Number64
        '
        Me.Number64.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number64.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("###,###,##0", "\\", "", "-\\", "", "", "")
        Me.Number64.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number64.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number64.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number64.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number64.Format = New GrapeCity.Win.Input.NumberFormat("###,###,##0", "\\", "", "-\\", "", "", "")
        Me.Number64.Location = New System.Drawing.Point(493, 250)
        Me.Number64.MaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.Number64.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number64.Name = "Number64"
        Me.Number64.ReadOnly = True
        Me.HelpProvider1.SetShowHelp(Me.Number64, False)
        Me.Number64.Size = New System.Drawing.Size(167, 24)
        '
        '表示スピン設定を復元します。
        '
        Me.Number64.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number64.TabIndex = 0
        Me.Number64.TabStop = False
        Me.Number64.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number64.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.Number64.Value = Nothing
        '
        'Edit65
        '
        Me.Edit65.BackColor = System.Drawing.Color.LightCyan
        Me.Edit65.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Edit65.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView3, "備考6"))
        Me.Edit65.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Edit65.ImeMode = System.Windows.Forms.ImeMode.On
        Me.Edit65.Location = New System.Drawing.Point(665, 251)
        Me.Edit65.MaxLength = 14
        Me.Edit65.Name = "Edit65"
        Me.HelpProvider1.SetShowHelp(Me.Edit65, False)
        Me.Edit65.Size = New System.Drawing.Size(155, 22)
        Me.Edit65.TabIndex = 65
        Me.Edit65.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.Edit65.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        '
        'Number72
        '
        Me.Number72.BackColor = System.Drawing.Color.LightCyan
        Me.Number72.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number72.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView3, "住宅工事費7"))
        Me.Number72.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("###,###,##0", "\\", "", "-\\", "", "", "")
        Me.Number72.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number72.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number72.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number72.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number72.Format = New GrapeCity.Win.Input.NumberFormat("###,###,##0", "\\", "", "-\\", "", "", "")
        Me.Number72.Location = New System.Drawing.Point(161, 273)
        Me.Number72.MaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.Number72.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number72.Name = "Number72"
        Me.HelpProvider1.SetShowHelp(Me.Number72, False)
        Me.Number72.Size = New System.Drawing.Size(167, 24)
        '
        '表示スピン設定を復元します。
        '
        Me.Number72.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number72.TabIndex = 72
        Me.Number72.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number72.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.Number72.Value = Nothing
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.SystemColors.Window
        Me.Label26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label26.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label26.Location = New System.Drawing.Point(16, 273)
        Me.Label26.Name = "Label26"
        Me.HelpProvider1.SetShowHelp(Me.Label26, False)
        Me.Label26.Size = New System.Drawing.Size(24, 24)
        Me.Label26.TabIndex = 0
        Me.Label26.Text = "7"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Number73
        '
        Me.Number73.BackColor = System.Drawing.Color.LightCyan
        Me.Number73.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number73.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView3, "施設工事費7"))
        Me.Number73.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("###,###,##0", "\\", "", "-\\", "", "", "")
        Me.Number73.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number73.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number73.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number73.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number73.Format = New GrapeCity.Win.Input.NumberFormat("###,###,##0", "\\", "", "-\\", "", "", "")
        Me.Number73.Location = New System.Drawing.Point(327, 273)
        Me.Number73.MaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.Number73.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number73.Name = "Number73"
        Me.HelpProvider1.SetShowHelp(Me.Number73, False)
        Me.Number73.Size = New System.Drawing.Size(167, 24)
        '
        '表示スピン設定を復元します。
        '
        Me.Number73.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number73.TabIndex = 73
        Me.Number73.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number73.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.Number73.Value = Nothing
        '
        'Number74
        '
        Me.Number74.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number74.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("###,###,##0", "\\", "", "-\\", "", "", "")
        Me.Number74.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number74.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number74.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number74.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number74.Format = New GrapeCity.Win.Input.NumberFormat("###,###,##0", "\\", "", "-\\", "", "", "")
        Me.Number74.Location = New System.Drawing.Point(493, 273)
        Me.Number74.MaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.Number74.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number74.Name = "Number74"
        Me.Number74.ReadOnly = True
        Me.HelpProvider1.SetShowHelp(Me.Number74, False)
        Me.Number74.Size = New System.Drawing.Size(167, 24)
        '
        '表示スピン設定を復元します。
        '
        Me.Number74.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number74.TabIndex = 0
        Me.Number74.TabStop = False
        Me.Number74.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number74.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.Number74.Value = Nothing
        '
        'Edit75
        '
        Me.Edit75.BackColor = System.Drawing.Color.LightCyan
        Me.Edit75.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Edit75.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView3, "備考7"))
        Me.Edit75.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Edit75.ImeMode = System.Windows.Forms.ImeMode.On
        Me.Edit75.Location = New System.Drawing.Point(665, 274)
        Me.Edit75.MaxLength = 14
        Me.Edit75.Name = "Edit75"
        Me.HelpProvider1.SetShowHelp(Me.Edit75, False)
        Me.Edit75.Size = New System.Drawing.Size(155, 22)
        Me.Edit75.TabIndex = 75
        Me.Edit75.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.Edit75.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        '
        'Number82
        '
        Me.Number82.BackColor = System.Drawing.Color.LightCyan
        Me.Number82.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number82.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView3, "住宅工事費8"))
        Me.Number82.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("###,###,##0", "\\", "", "-\\", "", "", "")
        Me.Number82.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number82.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number82.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number82.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number82.Format = New GrapeCity.Win.Input.NumberFormat("###,###,##0", "\\", "", "-\\", "", "", "")
        Me.Number82.Location = New System.Drawing.Point(161, 296)
        Me.Number82.MaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.Number82.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number82.Name = "Number82"
        Me.HelpProvider1.SetShowHelp(Me.Number82, False)
        Me.Number82.Size = New System.Drawing.Size(167, 24)
        '
        '表示スピン設定を復元します。
        '
        Me.Number82.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number82.TabIndex = 82
        Me.Number82.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number82.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.Number82.Value = Nothing
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.SystemColors.Window
        Me.Label27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label27.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label27.Location = New System.Drawing.Point(16, 296)
        Me.Label27.Name = "Label27"
        Me.HelpProvider1.SetShowHelp(Me.Label27, False)
        Me.Label27.Size = New System.Drawing.Size(24, 24)
        Me.Label27.TabIndex = 0
        Me.Label27.Text = "8"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Number83
        '
        Me.Number83.BackColor = System.Drawing.Color.LightCyan
        Me.Number83.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number83.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView3, "施設工事費8"))
        Me.Number83.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("###,###,##0", "\\", "", "-\\", "", "", "")
        Me.Number83.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number83.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number83.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number83.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number83.Format = New GrapeCity.Win.Input.NumberFormat("###,###,##0", "\\", "", "-\\", "", "", "")
        Me.Number83.Location = New System.Drawing.Point(327, 296)
        Me.Number83.MaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.Number83.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number83.Name = "Number83"
        Me.HelpProvider1.SetShowHelp(Me.Number83, False)
        Me.Number83.Size = New System.Drawing.Size(167, 24)
        '
        '表示スピン設定を復元します。
        '
        Me.Number83.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number83.TabIndex = 83
        Me.Number83.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number83.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.Number83.Value = Nothing
        '
        'Number84
        '
        Me.Number84.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number84.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("###,###,##0", "\\", "", "-\\", "", "", "")
        Me.Number84.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number84.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number84.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number84.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number84.Format = New GrapeCity.Win.Input.NumberFormat("###,###,##0", "\\", "", "-\\", "", "", "")
        Me.Number84.Location = New System.Drawing.Point(493, 296)
        Me.Number84.MaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.Number84.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number84.Name = "Number84"
        Me.Number84.ReadOnly = True
        Me.HelpProvider1.SetShowHelp(Me.Number84, False)
        Me.Number84.Size = New System.Drawing.Size(167, 24)
        '
        '表示スピン設定を復元します。
        '
        Me.Number84.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number84.TabIndex = 0
        Me.Number84.TabStop = False
        Me.Number84.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number84.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.Number84.Value = Nothing
        '
        'Edit85
        '
        Me.Edit85.BackColor = System.Drawing.Color.LightCyan
        Me.Edit85.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Edit85.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView3, "備考8"))
        Me.Edit85.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Edit85.ImeMode = System.Windows.Forms.ImeMode.On
        Me.Edit85.Location = New System.Drawing.Point(665, 297)
        Me.Edit85.MaxLength = 14
        Me.Edit85.Name = "Edit85"
        Me.HelpProvider1.SetShowHelp(Me.Edit85, False)
        Me.Edit85.Size = New System.Drawing.Size(155, 22)
        Me.Edit85.TabIndex = 85
        Me.Edit85.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.Edit85.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        '
        'Number92
        '
        Me.Number92.BackColor = System.Drawing.Color.LightCyan
        Me.Number92.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number92.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView3, "住宅工事費9"))
        Me.Number92.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("###,###,##0", "\\", "", "-\\", "", "", "")
        Me.Number92.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number92.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number92.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number92.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number92.Format = New GrapeCity.Win.Input.NumberFormat("###,###,##0", "\\", "", "-\\", "", "", "")
        Me.Number92.Location = New System.Drawing.Point(161, 319)
        Me.Number92.MaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.Number92.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number92.Name = "Number92"
        Me.HelpProvider1.SetShowHelp(Me.Number92, False)
        Me.Number92.Size = New System.Drawing.Size(167, 24)
        '
        '表示スピン設定を復元します。
        '
        Me.Number92.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number92.TabIndex = 92
        Me.Number92.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number92.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.Number92.Value = Nothing
        '
        'Label28
        '
        Me.Label28.BackColor = System.Drawing.SystemColors.Window
        Me.Label28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label28.ImeMode = System.Windows.Forms.ImeMode.NoControl
    End Sub

End Class
