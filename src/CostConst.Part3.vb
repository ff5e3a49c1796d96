Partial Public Class CostConst
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Me.Label28.Location = New System.Drawing.Point(16, 319)
        Me.Label28.Name = "Label28"
        Me.HelpProvider1.SetShowHelp(Me.Label28, False)
        Me.Label28.Size = New System.Drawing.Size(24, 24)
        Me.Label28.TabIndex = 0
        Me.Label28.Text = "9"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Number93.BackColor = System.Drawing.Color.LightCyan
        Me.Number93.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number93.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView3, "施設工事費9"))
        Me.Number93.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("###,###,##0", "\\", "", "-\\", "", "", "")
        Me.Number93.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number93.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number93.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number93.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number93.Format = New GrapeCity.Win.Input.NumberFormat("###,###,##0", "\\", "", "-\\", "", "", "")
        Me.Number93.Location = New System.Drawing.Point(327, 319)
        Me.Number93.MaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.Number93.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number93.Name = "Number93"
        Me.HelpProvider1.SetShowHelp(Me.Number93, False)
        Me.Number93.Size = New System.Drawing.Size(167, 24)
        Me.Number93.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number93.TabIndex = 93
        Me.Number93.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.Number93.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.Number93.Value = Nothing
        Me.Number94.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number94.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("###,###,##0", "\\", "", "-\\", "", "", "")
        Me.Number94.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number94.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number94.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number94.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number94.Format = New GrapeCity.Win.Input.NumberFormat("###,###,##0", "\\", "", "-\\", "", "", "")
        Me.Number94.Location = New System.Drawing.Point(493, 319)
        Me.Number94.MaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.Number94.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number94.Name = "Number94"
        Me.Number94.ReadOnly = True
        Me.HelpProvider1.SetShowHelp(Me.Number94, False)
        Me.Number94.Size = New System.Drawing.Size(167, 24)
        Me.Number94.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number94.TabIndex = 0
        Me.Number94.TabStop = False
        Me.Number94.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.Number94.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.Number94.Value = Nothing
        Me.Edit95.BackColor = System.Drawing.Color.LightCyan
        Me.Edit95.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Edit95.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView3, "備考9"))
        Me.Edit95.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Edit95.ImeMode = System.Windows.Forms.ImeMode.On
        Me.Edit95.Location = New System.Drawing.Point(665, 320)
        Me.Edit95.MaxLength = 14
        Me.Edit95.Name = "Edit95"
        Me.HelpProvider1.SetShowHelp(Me.Edit95, False)
        Me.Edit95.Size = New System.Drawing.Size(155, 22)
        Me.Edit95.TabIndex = 95
        Me.Edit95.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Near
        Me.Edit95.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.Number102.BackColor = System.Drawing.Color.LightCyan
        Me.Number102.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number102.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView3, "住宅工事費10"))
        Me.Number102.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("###,###,##0", "\\", "", "-\\", "", "", "")
        Me.Number102.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number102.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number102.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number102.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number102.Format = New GrapeCity.Win.Input.NumberFormat("###,###,##0", "\\", "", "-\\", "", "", "")
        Me.Number102.Location = New System.Drawing.Point(161, 342)
        Me.Number102.MaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.Number102.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number102.Name = "Number102"
        Me.HelpProvider1.SetShowHelp(Me.Number102, False)
        Me.Number102.Size = New System.Drawing.Size(167, 24)
        Me.Number102.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number102.TabIndex = 102
        Me.Number102.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.Number102.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.Number102.Value = Nothing
        Me.Edit101.BackColor = System.Drawing.Color.LightCyan
        Me.Edit101.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Edit101.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView3, "工事項目10"))
        Me.Edit101.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Edit101.ImeMode = System.Windows.Forms.ImeMode.On
        Me.Edit101.Location = New System.Drawing.Point(45, 343)
        Me.Edit101.MaxLength = 12
        Me.Edit101.Name = "Edit101"
        Me.HelpProvider1.SetShowHelp(Me.Edit101, False)
        Me.Edit101.Size = New System.Drawing.Size(116, 22)
        Me.Edit101.TabIndex = 101
        Me.Edit101.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Near
        Me.Edit101.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.Label29.BackColor = System.Drawing.SystemColors.Window
        Me.Label29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label29.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label29.Location = New System.Drawing.Point(16, 342)
        Me.Label29.Name = "Label29"
        Me.HelpProvider1.SetShowHelp(Me.Label29, False)
        Me.Label29.Size = New System.Drawing.Size(24, 24)
        Me.Label29.TabIndex = 0
        Me.Label29.Text = "10"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Number103.BackColor = System.Drawing.Color.LightCyan
        Me.Number103.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number103.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView3, "施設工事費10"))
        Me.Number103.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("###,###,##0", "\\", "", "-\\", "", "", "")
        Me.Number103.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number103.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number103.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number103.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number103.Format = New GrapeCity.Win.Input.NumberFormat("###,###,##0", "\\", "", "-\\", "", "", "")
        Me.Number103.Location = New System.Drawing.Point(327, 342)
        Me.Number103.MaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.Number103.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number103.Name = "Number103"
        Me.HelpProvider1.SetShowHelp(Me.Number103, False)
        Me.Number103.Size = New System.Drawing.Size(167, 24)
        Me.Number103.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number103.TabIndex = 103
        Me.Number103.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.Number103.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.Number103.Value = Nothing
        Me.Number104.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number104.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("###,###,##0", "\\", "", "-\\", "", "", "")
        Me.Number104.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number104.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number104.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number104.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number104.Format = New GrapeCity.Win.Input.NumberFormat("###,###,##0", "\\", "", "-\\", "", "", "")
        Me.Number104.Location = New System.Drawing.Point(493, 342)
        Me.Number104.MaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.Number104.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number104.Name = "Number104"
        Me.Number104.ReadOnly = True
        Me.HelpProvider1.SetShowHelp(Me.Number104, False)
        Me.Number104.Size = New System.Drawing.Size(167, 24)
        Me.Number104.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number104.TabIndex = 0
        Me.Number104.TabStop = False
        Me.Number104.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.Number104.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.Number104.Value = Nothing
        Me.Edit105.BackColor = System.Drawing.Color.LightCyan
        Me.Edit105.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Edit105.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView3, "備考10"))
        Me.Edit105.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Edit105.ImeMode = System.Windows.Forms.ImeMode.On
        Me.Edit105.Location = New System.Drawing.Point(665, 343)
        Me.Edit105.MaxLength = 14
        Me.Edit105.Name = "Edit105"
        Me.HelpProvider1.SetShowHelp(Me.Edit105, False)
        Me.Edit105.Size = New System.Drawing.Size(155, 22)
        Me.Edit105.TabIndex = 105
        Me.Edit105.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Near
        Me.Edit105.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.Number112.BackColor = System.Drawing.Color.LightCyan
        Me.Number112.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number112.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView3, "住宅工事費11"))
        Me.Number112.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("###,###,##0", "\\", "", "-\\", "", "", "")
        Me.Number112.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number112.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number112.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number112.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number112.Format = New GrapeCity.Win.Input.NumberFormat("###,###,##0", "\\", "", "-\\", "", "", "")
        Me.Number112.Location = New System.Drawing.Point(161, 365)
        Me.Number112.MaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.Number112.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number112.Name = "Number112"
        Me.HelpProvider1.SetShowHelp(Me.Number112, False)
        Me.Number112.Size = New System.Drawing.Size(167, 24)
        Me.Number112.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number112.TabIndex = 112
        Me.Number112.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.Number112.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.Number112.Value = Nothing
        Me.Edit111.BackColor = System.Drawing.Color.LightCyan
        Me.Edit111.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Edit111.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView3, "工事項目11"))
        Me.Edit111.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Edit111.ImeMode = System.Windows.Forms.ImeMode.On
        Me.Edit111.Location = New System.Drawing.Point(45, 366)
        Me.Edit111.MaxLength = 12
        Me.Edit111.Name = "Edit111"
        Me.HelpProvider1.SetShowHelp(Me.Edit111, False)
        Me.Edit111.Size = New System.Drawing.Size(116, 22)
        Me.Edit111.TabIndex = 111
        Me.Edit111.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Near
        Me.Edit111.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.Label30.BackColor = System.Drawing.SystemColors.Window
        Me.Label30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label30.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label30.Location = New System.Drawing.Point(16, 365)
        Me.Label30.Name = "Label30"
        Me.HelpProvider1.SetShowHelp(Me.Label30, False)
        Me.Label30.Size = New System.Drawing.Size(24, 24)
        Me.Label30.TabIndex = 0
        Me.Label30.Text = "11"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Number113.BackColor = System.Drawing.Color.LightCyan
        Me.Number113.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number113.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView3, "施設工事費11"))
        Me.Number113.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("###,###,##0", "\\", "", "-\\", "", "", "")
        Me.Number113.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number113.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number113.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number113.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number113.Format = New GrapeCity.Win.Input.NumberFormat("###,###,##0", "\\", "", "-\\", "", "", "")
        Me.Number113.Location = New System.Drawing.Point(327, 365)
        Me.Number113.MaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.Number113.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number113.Name = "Number113"
        Me.HelpProvider1.SetShowHelp(Me.Number113, False)
        Me.Number113.Size = New System.Drawing.Size(167, 24)
        Me.Number113.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number113.TabIndex = 113
        Me.Number113.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.Number113.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.Number113.Value = Nothing
        Me.Number114.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number114.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("###,###,##0", "\\", "", "-\\", "", "", "")
        Me.Number114.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number114.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number114.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number114.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number114.Format = New GrapeCity.Win.Input.NumberFormat("###,###,##0", "\\", "", "-\\", "", "", "")
        Me.Number114.Location = New System.Drawing.Point(493, 365)
        Me.Number114.MaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.Number114.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number114.Name = "Number114"
        Me.Number114.ReadOnly = True
        Me.HelpProvider1.SetShowHelp(Me.Number114, False)
        Me.Number114.Size = New System.Drawing.Size(167, 24)
        Me.Number114.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number114.TabIndex = 0
        Me.Number114.TabStop = False
        Me.Number114.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.Number114.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.Number114.Value = Nothing
        Me.Edit115.BackColor = System.Drawing.Color.LightCyan
        Me.Edit115.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Edit115.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView3, "備考11"))
        Me.Edit115.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Edit115.ImeMode = System.Windows.Forms.ImeMode.On
        Me.Edit115.Location = New System.Drawing.Point(665, 366)
        Me.Edit115.MaxLength = 14
        Me.Edit115.Name = "Edit115"
        Me.HelpProvider1.SetShowHelp(Me.Edit115, False)
        Me.Edit115.Size = New System.Drawing.Size(155, 22)
        Me.Edit115.TabIndex = 115
        Me.Edit115.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Near
        Me.Edit115.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.Label31.BackColor = System.Drawing.SystemColors.Window
        Me.Label31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label31.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label31.Location = New System.Drawing.Point(16, 388)
        Me.Label31.Name = "Label31"
        Me.HelpProvider1.SetShowHelp(Me.Label31, False)
        Me.Label31.Size = New System.Drawing.Size(146, 24)
        Me.Label31.TabIndex = 0
        Me.Label31.Text = "工事費合計"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label32.BackColor = System.Drawing.SystemColors.Window
        Me.Label32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label32.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label32.Location = New System.Drawing.Point(16, 411)
        Me.Label32.Name = "Label32"
        Me.HelpProvider1.SetShowHelp(Me.Label32, False)
        Me.Label32.Size = New System.Drawing.Size(146, 24)
        Me.Label32.TabIndex = 0
        Me.Label32.Text = "平方メートル当たり単価"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Number122.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number122.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("###,###,##0", "\\", "", "-\\", "", "", "")
        Me.Number122.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number122.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number122.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number122.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number122.Format = New GrapeCity.Win.Input.NumberFormat("###,###,##0", "\\", "", "-\\", "", "", "")
        Me.Number122.Location = New System.Drawing.Point(161, 388)
        Me.Number122.MaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.Number122.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number122.Name = "Number122"
        Me.Number122.ReadOnly = True
        Me.HelpProvider1.SetShowHelp(Me.Number122, False)
        Me.Number122.Size = New System.Drawing.Size(167, 24)
        Me.Number122.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number122.TabIndex = 0
        Me.Number122.TabStop = False
        Me.Number122.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.Number122.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.Number122.Value = Nothing
        Me.Number132.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number132.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("###,###,##0", "\\", "", "-\\", "", "", "")
        Me.Number132.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number132.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number132.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number132.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number132.Format = New GrapeCity.Win.Input.NumberFormat("###,###,##0", "\\", "", "-\\", "", "", "")
        Me.Number132.Location = New System.Drawing.Point(161, 411)
        Me.Number132.MaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.Number132.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number132.Name = "Number132"
        Me.Number132.ReadOnly = True
        Me.HelpProvider1.SetShowHelp(Me.Number132, False)
        Me.Number132.Size = New System.Drawing.Size(167, 24)
        Me.Number132.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number132.TabIndex = 0
        Me.Number132.TabStop = False
        Me.Number132.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.Number132.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.Number132.Value = Nothing
        Me.Number123.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number123.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("###,###,##0", "\\", "", "-\\", "", "", "")
        Me.Number123.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number123.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number123.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number123.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number123.Format = New GrapeCity.Win.Input.NumberFormat("###,###,##0", "\\", "", "-\\", "", "", "")
        Me.Number123.Location = New System.Drawing.Point(327, 388)
        Me.Number123.MaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.Number123.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number123.Name = "Number123"
        Me.Number123.ReadOnly = True
        Me.HelpProvider1.SetShowHelp(Me.Number123, False)
        Me.Number123.Size = New System.Drawing.Size(167, 24)
        Me.Number123.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number123.TabIndex = 0
        Me.Number123.TabStop = False
        Me.Number123.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.Number123.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.Number123.Value = Nothing
        Me.Number133.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number133.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("###,###,##0", "\\", "", "-\\", "", "", "")
        Me.Number133.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number133.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number133.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number133.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number133.Format = New GrapeCity.Win.Input.NumberFormat("###,###,##0", "\\", "", "-\\", "", "", "")
        Me.Number133.Location = New System.Drawing.Point(327, 411)
        Me.Number133.MaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.Number133.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number133.Name = "Number133"
        Me.Number133.ReadOnly = True
        Me.HelpProvider1.SetShowHelp(Me.Number133, False)
        Me.Number133.Size = New System.Drawing.Size(167, 24)
        Me.Number133.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number133.TabIndex = 0
        Me.Number133.TabStop = False
        Me.Number133.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.Number133.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.Number133.Value = Nothing
        Me.Number124.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number124.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("###,###,##0", "\\", "", "-\\", "", "", "")
        Me.Number124.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number124.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number124.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number124.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number124.Format = New GrapeCity.Win.Input.NumberFormat("###,###,##0", "\\", "", "-\\", "", "", "")
        Me.Number124.Location = New System.Drawing.Point(493, 388)
        Me.Number124.MaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.Number124.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number124.Name = "Number124"
        Me.Number124.ReadOnly = True
        Me.HelpProvider1.SetShowHelp(Me.Number124, False)
        Me.Number124.Size = New System.Drawing.Size(167, 24)
        Me.Number124.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number124.TabIndex = 0
        Me.Number124.TabStop = False
        Me.Number124.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.Number124.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.Number124.Value = Nothing
        Me.Number134.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number134.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("###,###,##0", "\\", "", "-\\", "", "", "")
        Me.Number134.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number134.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number134.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number134.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number134.Format = New GrapeCity.Win.Input.NumberFormat("###,###,##0", "\\", "", "-\\", "", "", "")
        Me.Number134.Location = New System.Drawing.Point(493, 411)
        Me.Number134.MaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.Number134.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number134.Name = "Number134"
        Me.Number134.ReadOnly = True
        Me.HelpProvider1.SetShowHelp(Me.Number134, False)
        Me.Number134.Size = New System.Drawing.Size(167, 24)
        Me.Number134.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number134.TabIndex = 0
        Me.Number134.TabStop = False
        Me.Number134.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.Number134.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.Number134.Value = Nothing
        Me.Label33.BackColor = System.Drawing.SystemColors.Window
        Me.Label33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label33.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label33.Location = New System.Drawing.Point(659, 388)
        Me.Label33.Name = "Label33"
        Me.HelpProvider1.SetShowHelp(Me.Label33, False)
        Me.Label33.Size = New System.Drawing.Size(162, 24)
        Me.Label33.TabIndex = 0
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label34.BackColor = System.Drawing.SystemColors.Window
        Me.Label34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label34.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label34.Location = New System.Drawing.Point(659, 411)
        Me.Label34.Name = "Label34"
        Me.HelpProvider1.SetShowHelp(Me.Label34, False)
        Me.Label34.Size = New System.Drawing.Size(162, 24)
        Me.Label34.TabIndex = 0
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HelpProvider1.HelpNamespace = "ManagePlan.chm"
        Me.Label35.BackColor = System.Drawing.SystemColors.Window
        Me.Label35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label35.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label35.Location = New System.Drawing.Point(39, 135)
        Me.Label35.Name = "Label35"
        Me.HelpProvider1.SetShowHelp(Me.Label35, False)
        Me.Label35.Size = New System.Drawing.Size(123, 24)
        Me.Label35.TabIndex = 0
        Me.Label35.Text = " 特 殊 基 礎 費"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label36.BackColor = System.Drawing.SystemColors.Window
        Me.Label36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label36.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label36.Location = New System.Drawing.Point(39, 158)
        Me.Label36.Name = "Label36"
        Me.HelpProvider1.SetShowHelp(Me.Label36, False)
        Me.Label36.Size = New System.Drawing.Size(123, 24)
        Me.Label36.TabIndex = 0
        Me.Label36.Text = " 主 体 工 事 費"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label37.BackColor = System.Drawing.SystemColors.Window
        Me.Label37.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label37.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label37.Location = New System.Drawing.Point(39, 181)
        Me.Label37.Name = "Label37"
        Me.HelpProvider1.SetShowHelp(Me.Label37, False)
        Me.Label37.Size = New System.Drawing.Size(123, 24)
        Me.Label37.TabIndex = 0
        Me.Label37.Text = " 空 調 工 事 費"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label38.BackColor = System.Drawing.SystemColors.Window
        Me.Label38.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label38.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label38.Location = New System.Drawing.Point(39, 204)
        Me.Label38.Name = "Label38"
        Me.HelpProvider1.SetShowHelp(Me.Label38, False)
        Me.Label38.Size = New System.Drawing.Size(123, 24)
        Me.Label38.TabIndex = 0
        Me.Label38.Text = " エレベータ工事費"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label39.BackColor = System.Drawing.SystemColors.Window
        Me.Label39.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label39.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label39.Location = New System.Drawing.Point(39, 227)
        Me.Label39.Name = "Label39"
        Me.HelpProvider1.SetShowHelp(Me.Label39, False)
        Me.Label39.Size = New System.Drawing.Size(123, 24)
        Me.Label39.TabIndex = 0
        Me.Label39.Text = " 屋外付帯工事費"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label40.BackColor = System.Drawing.SystemColors.Window
        Me.Label40.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label40.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label40.Location = New System.Drawing.Point(39, 250)
        Me.Label40.Name = "Label40"
        Me.HelpProvider1.SetShowHelp(Me.Label40, False)
        Me.Label40.Size = New System.Drawing.Size(123, 24)
        Me.Label40.TabIndex = 0
        Me.Label40.Text = " 土 地 造 成 費"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label41.BackColor = System.Drawing.SystemColors.Window
        Me.Label41.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label41.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label41.Location = New System.Drawing.Point(39, 273)
        Me.Label41.Name = "Label41"
        Me.HelpProvider1.SetShowHelp(Me.Label41, False)
        Me.Label41.Size = New System.Drawing.Size(123, 24)
        Me.Label41.TabIndex = 0
        Me.Label41.Text = " 調査費・設計料"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label42.BackColor = System.Drawing.SystemColors.Window
        Me.Label42.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label42.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label42.Location = New System.Drawing.Point(39, 296)
        Me.Label42.Name = "Label42"
        Me.HelpProvider1.SetShowHelp(Me.Label42, False)
        Me.Label42.Size = New System.Drawing.Size(123, 24)
        Me.Label42.TabIndex = 0
        Me.Label42.Text = " 地 質 調 査 費"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label43.BackColor = System.Drawing.SystemColors.Window
        Me.Label43.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label43.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label43.Location = New System.Drawing.Point(39, 319)
        Me.Label43.Name = "Label43"
        Me.HelpProvider1.SetShowHelp(Me.Label43, False)
        Me.Label43.Size = New System.Drawing.Size(123, 24)
        Me.Label43.TabIndex = 0
        Me.Label43.Text = " 土 地 取 得 費"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.BackColor = System.Drawing.SystemColors.Control
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Button2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button2.Location = New System.Drawing.Point(704, 24)
        Me.Button2.Name = "Button2"
        Me.HelpProvider1.SetShowHelp(Me.Button2, False)
        Me.Button2.Size = New System.Drawing.Size(56, 23)
        Me.Button2.TabIndex = 0
        Me.Button2.TabStop = False
        Me.Button2.Text = "ヘルプ"
        Me.Label44.BackColor = System.Drawing.Color.LightCyan
        Me.Label44.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label44.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label44.Location = New System.Drawing.Point(39, 342)
        Me.Label44.Name = "Label44"
        Me.HelpProvider1.SetShowHelp(Me.Label44, False)
        Me.Label44.Size = New System.Drawing.Size(123, 24)
        Me.Label44.TabIndex = 0
        Me.Label45.BackColor = System.Drawing.Color.LightCyan
        Me.Label45.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label45.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label45.Location = New System.Drawing.Point(39, 365)
        Me.Label45.Name = "Label45"
        Me.HelpProvider1.SetShowHelp(Me.Label45, False)
        Me.Label45.Size = New System.Drawing.Size(123, 24)
        Me.Label45.TabIndex = 0
        Me.Label46.BackColor = System.Drawing.Color.LightCyan
        Me.Label46.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label46.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label46.Location = New System.Drawing.Point(659, 135)
        Me.Label46.Name = "Label46"
        Me.HelpProvider1.SetShowHelp(Me.Label46, False)
        Me.Label46.Size = New System.Drawing.Size(162, 24)
        Me.Label46.TabIndex = 0
        Me.Label47.BackColor = System.Drawing.Color.LightCyan
        Me.Label47.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label47.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label47.Location = New System.Drawing.Point(659, 158)
        Me.Label47.Name = "Label47"
        Me.HelpProvider1.SetShowHelp(Me.Label47, False)
    End Sub

End Class
