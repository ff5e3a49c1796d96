Partial Public Class RentPlan
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        'Number65
        '
        Me.Number65.Location = New System.Drawing.Point(336, 197)
        Me.Number65.MaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.Number65.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number65.Name = "Number65"
        Me.HelpProvider1.SetShowHelp(Me.Number65, False)
        Me.Number65.Size = New System.Drawing.Size(81, 20)
        Me.Number65.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.[Auto], False, GrapeCity.Win.Input.Visibility.[Auto], System.Windows.Forms.FlatStyle.System)
        Me.Number65.TabIndex = 65
        Me.Number65.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number65.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.Number65.Value = Nothing
        '
        'Number75
        '
        Me.Number75.BackColor = System.Drawing.Color.LightCyan
        Me.Number75.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number75.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView1, "戸当たり家賃7"))
        Me.Number75.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "\\", "", "-", "", "", "")
        Me.Number75.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Auto], False, GrapeCity.Win.Input.Visibility.[Auto], System.Windows.Forms.FlatStyle.System)
        Me.Number75.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number75.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number75.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number75.Format = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "\\", "", "-", "", "", "")
        Me.Number75.Location = New System.Drawing.Point(336, 216)
        Me.Number75.MaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.Number75.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number75.Name = "Number75"
        Me.HelpProvider1.SetShowHelp(Me.Number75, False)
        Me.Number75.Size = New System.Drawing.Size(81, 20)
        Me.Number75.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.[Auto], False, GrapeCity.Win.Input.Visibility.[Auto], System.Windows.Forms.FlatStyle.System)
        Me.Number75.TabIndex = 75
        Me.Number75.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number75.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.Number75.Value = Nothing
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.SystemColors.Window
        Me.Label17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label17.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label17.Location = New System.Drawing.Point(336, 235)
        Me.Label17.Name = "Label17"
        Me.HelpProvider1.SetShowHelp(Me.Label17, False)
        Me.Label17.Size = New System.Drawing.Size(81, 20)
        Me.Label17.TabIndex = 0
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Number16
        '
        Me.Number16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number16.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "\\", "", "-", "", "", "")
        Me.Number16.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Auto], False, GrapeCity.Win.Input.Visibility.[Auto], System.Windows.Forms.FlatStyle.System)
        Me.Number16.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number16.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number16.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number16.Format = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "\\", "", "-", "", "", "")
        Me.Number16.Location = New System.Drawing.Point(416, 102)
        Me.Number16.MaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.Number16.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number16.Name = "Number16"
        Me.Number16.ReadOnly = True
        Me.HelpProvider1.SetShowHelp(Me.Number16, False)
        Me.Number16.Size = New System.Drawing.Size(81, 20)
        Me.Number16.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.[Auto], False, GrapeCity.Win.Input.Visibility.[Auto], System.Windows.Forms.FlatStyle.System)
        Me.Number16.TabIndex = 0
        Me.Number16.TabStop = False
        Me.Number16.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number16.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.Number16.Value = Nothing
        '
        'Number26
        '
        Me.Number26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number26.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "\\", "", "-", "", "", "")
        Me.Number26.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Auto], False, GrapeCity.Win.Input.Visibility.[Auto], System.Windows.Forms.FlatStyle.System)
        Me.Number26.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number26.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number26.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number26.Format = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "\\", "", "-", "", "", "")
        Me.Number26.Location = New System.Drawing.Point(416, 121)
        Me.Number26.MaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.Number26.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number26.Name = "Number26"
        Me.Number26.ReadOnly = True
        Me.HelpProvider1.SetShowHelp(Me.Number26, False)
        Me.Number26.Size = New System.Drawing.Size(81, 20)
        Me.Number26.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.[Auto], False, GrapeCity.Win.Input.Visibility.[Auto], System.Windows.Forms.FlatStyle.System)
        Me.Number26.TabIndex = 0
        Me.Number26.TabStop = False
        Me.Number26.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number26.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.Number26.Value = Nothing
        '
        'Number36
        '
        Me.Number36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number36.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "\\", "", "-", "", "", "")
        Me.Number36.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Auto], False, GrapeCity.Win.Input.Visibility.[Auto], System.Windows.Forms.FlatStyle.System)
        Me.Number36.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number36.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number36.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number36.Format = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "\\", "", "-", "", "", "")
        Me.Number36.Location = New System.Drawing.Point(416, 140)
        Me.Number36.MaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.Number36.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number36.Name = "Number36"
        Me.Number36.ReadOnly = True
        Me.HelpProvider1.SetShowHelp(Me.Number36, False)
        Me.Number36.Size = New System.Drawing.Size(81, 20)
        Me.Number36.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.[Auto], False, GrapeCity.Win.Input.Visibility.[Auto], System.Windows.Forms.FlatStyle.System)
        Me.Number36.TabIndex = 0
        Me.Number36.TabStop = False
        Me.Number36.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number36.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.Number36.Value = Nothing
        '
        'Number46
        '
        Me.Number46.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number46.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "\\", "", "-", "", "", "")
        Me.Number46.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Auto], False, GrapeCity.Win.Input.Visibility.[Auto], System.Windows.Forms.FlatStyle.System)
        Me.Number46.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number46.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number46.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number46.Format = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "\\", "", "-", "", "", "")
        Me.Number46.Location = New System.Drawing.Point(416, 159)
        Me.Number46.MaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.Number46.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number46.Name = "Number46"
        Me.Number46.ReadOnly = True
        Me.HelpProvider1.SetShowHelp(Me.Number46, False)
        Me.Number46.Size = New System.Drawing.Size(81, 20)
        Me.Number46.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.[Auto], False, GrapeCity.Win.Input.Visibility.[Auto], System.Windows.Forms.FlatStyle.System)
        Me.Number46.TabIndex = 0
        Me.Number46.TabStop = False
        Me.Number46.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number46.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.Number46.Value = Nothing
        '
        'Number56
        '
        Me.Number56.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number56.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "\\", "", "-", "", "", "")
        Me.Number56.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Auto], False, GrapeCity.Win.Input.Visibility.[Auto], System.Windows.Forms.FlatStyle.System)
        Me.Number56.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number56.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number56.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number56.Format = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "\\", "", "-", "", "", "")
        Me.Number56.Location = New System.Drawing.Point(416, 178)
        Me.Number56.MaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.Number56.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number56.Name = "Number56"
        Me.Number56.ReadOnly = True
        Me.HelpProvider1.SetShowHelp(Me.Number56, False)
        Me.Number56.Size = New System.Drawing.Size(81, 20)
        Me.Number56.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.[Auto], False, GrapeCity.Win.Input.Visibility.[Auto], System.Windows.Forms.FlatStyle.System)
        Me.Number56.TabIndex = 0
        Me.Number56.TabStop = False
        Me.Number56.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number56.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.Number56.Value = Nothing
        '
        'Number66
        '
        Me.Number66.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number66.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "\\", "", "-", "", "", "")
        Me.Number66.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Auto], False, GrapeCity.Win.Input.Visibility.[Auto], System.Windows.Forms.FlatStyle.System)
        Me.Number66.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number66.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number66.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number66.Format = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "\\", "", "-", "", "", "")
        Me.Number66.Location = New System.Drawing.Point(416, 197)
        Me.Number66.MaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.Number66.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number66.Name = "Number66"
        Me.Number66.ReadOnly = True
        Me.HelpProvider1.SetShowHelp(Me.Number66, False)
        Me.Number66.Size = New System.Drawing.Size(81, 20)
        Me.Number66.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.[Auto], False, GrapeCity.Win.Input.Visibility.[Auto], System.Windows.Forms.FlatStyle.System)
        Me.Number66.TabIndex = 0
        Me.Number66.TabStop = False
        Me.Number66.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number66.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.Number66.Value = Nothing
        '
        'Number76
        '
        Me.Number76.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number76.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "\\", "", "-", "", "", "")
        Me.Number76.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Auto], False, GrapeCity.Win.Input.Visibility.[Auto], System.Windows.Forms.FlatStyle.System)
        Me.Number76.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number76.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number76.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number76.Format = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "\\", "", "-", "", "", "")
        Me.Number76.Location = New System.Drawing.Point(416, 216)
        Me.Number76.MaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.Number76.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number76.Name = "Number76"
        Me.Number76.ReadOnly = True
        Me.HelpProvider1.SetShowHelp(Me.Number76, False)
        Me.Number76.Size = New System.Drawing.Size(81, 20)
        Me.Number76.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.[Auto], False, GrapeCity.Win.Input.Visibility.[Auto], System.Windows.Forms.FlatStyle.System)
        Me.Number76.TabIndex = 0
        Me.Number76.TabStop = False
        Me.Number76.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number76.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.Number76.Value = Nothing
        '
        'Number86
        '
        Me.Number86.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number86.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "\\", "", "-", "", "", "")
        Me.Number86.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Auto], False, GrapeCity.Win.Input.Visibility.[Auto], System.Windows.Forms.FlatStyle.System)
        Me.Number86.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number86.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number86.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number86.Format = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "\\", "", "-", "", "", "")
        Me.Number86.Location = New System.Drawing.Point(416, 235)
        Me.Number86.MaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.Number86.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number86.Name = "Number86"
        Me.Number86.ReadOnly = True
        Me.HelpProvider1.SetShowHelp(Me.Number86, False)
        Me.Number86.Size = New System.Drawing.Size(81, 20)
        Me.Number86.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.[Auto], False, GrapeCity.Win.Input.Visibility.[Auto], System.Windows.Forms.FlatStyle.System)
        Me.Number86.TabIndex = 0
        Me.Number86.TabStop = False
        Me.Number86.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number86.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.Number86.Value = Nothing
        '
        'Number17
        '
        Me.Number17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number17.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "\\", "", "-", "", "", "")
        Me.Number17.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Auto], False, GrapeCity.Win.Input.Visibility.[Auto], System.Windows.Forms.FlatStyle.System)
        Me.Number17.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number17.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number17.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number17.Format = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "\\", "", "-", "", "", "")
        Me.Number17.Location = New System.Drawing.Point(496, 102)
        Me.Number17.MaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.Number17.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number17.Name = "Number17"
        Me.Number17.ReadOnly = True
        Me.HelpProvider1.SetShowHelp(Me.Number17, False)
        Me.Number17.Size = New System.Drawing.Size(81, 20)
        Me.Number17.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.[Auto], False, GrapeCity.Win.Input.Visibility.[Auto], System.Windows.Forms.FlatStyle.System)
        Me.Number17.TabIndex = 0
        Me.Number17.TabStop = False
        Me.Number17.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number17.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.Number17.Value = Nothing
        '
        'Number27
        '
        Me.Number27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number27.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "\\", "", "-", "", "", "")
        Me.Number27.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Auto], False, GrapeCity.Win.Input.Visibility.[Auto], System.Windows.Forms.FlatStyle.System)
        Me.Number27.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number27.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number27.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number27.Format = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "\\", "", "-", "", "", "")
        Me.Number27.Location = New System.Drawing.Point(496, 121)
        Me.Number27.MaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.Number27.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number27.Name = "Number27"
        Me.Number27.ReadOnly = True
        Me.HelpProvider1.SetShowHelp(Me.Number27, False)
        Me.Number27.Size = New System.Drawing.Size(81, 20)
        Me.Number27.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.[Auto], False, GrapeCity.Win.Input.Visibility.[Auto], System.Windows.Forms.FlatStyle.System)
        Me.Number27.TabIndex = 0
        Me.Number27.TabStop = False
        Me.Number27.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number27.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.Number27.Value = Nothing
        '
        'Number37
        '
        Me.Number37.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number37.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "\\", "", "-", "", "", "")
        Me.Number37.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Auto], False, GrapeCity.Win.Input.Visibility.[Auto], System.Windows.Forms.FlatStyle.System)
        Me.Number37.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number37.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number37.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number37.Format = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "\\", "", "-", "", "", "")
        Me.Number37.Location = New System.Drawing.Point(496, 140)
        Me.Number37.MaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.Number37.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number37.Name = "Number37"
        Me.Number37.ReadOnly = True
        Me.HelpProvider1.SetShowHelp(Me.Number37, False)
        Me.Number37.Size = New System.Drawing.Size(81, 20)
        Me.Number37.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.[Auto], False, GrapeCity.Win.Input.Visibility.[Auto], System.Windows.Forms.FlatStyle.System)
        Me.Number37.TabIndex = 0
        Me.Number37.TabStop = False
        Me.Number37.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number37.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.Number37.Value = Nothing
        '
        'Number47
        '
        Me.Number47.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number47.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "\\", "", "-", "", "", "")
        Me.Number47.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Auto], False, GrapeCity.Win.Input.Visibility.[Auto], System.Windows.Forms.FlatStyle.System)
        Me.Number47.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number47.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number47.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number47.Format = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "\\", "", "-", "", "", "")
        Me.Number47.Location = New System.Drawing.Point(496, 159)
        Me.Number47.MaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.Number47.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number47.Name = "Number47"
        Me.Number47.ReadOnly = True
        Me.HelpProvider1.SetShowHelp(Me.Number47, False)
        Me.Number47.Size = New System.Drawing.Size(81, 20)
        Me.Number47.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.[Auto], False, GrapeCity.Win.Input.Visibility.[Auto], System.Windows.Forms.FlatStyle.System)
        Me.Number47.TabIndex = 0
        Me.Number47.TabStop = False
        Me.Number47.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number47.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.Number47.Value = Nothing
        '
        'Number57
        '
        Me.Number57.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number57.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "\\", "", "-", "", "", "")
        Me.Number57.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Auto], False, GrapeCity.Win.Input.Visibility.[Auto], System.Windows.Forms.FlatStyle.System)
        Me.Number57.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number57.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number57.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number57.Format = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "\\", "", "-", "", "", "")
        Me.Number57.Location = New System.Drawing.Point(496, 178)
        Me.Number57.MaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.Number57.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number57.Name = "Number57"
        Me.Number57.ReadOnly = True
        Me.HelpProvider1.SetShowHelp(Me.Number57, False)
        Me.Number57.Size = New System.Drawing.Size(81, 20)
        Me.Number57.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.[Auto], False, GrapeCity.Win.Input.Visibility.[Auto], System.Windows.Forms.FlatStyle.System)
        Me.Number57.TabIndex = 0
        Me.Number57.TabStop = False
        Me.Number57.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number57.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.Number57.Value = Nothing
        '
        'Number67
        '
        Me.Number67.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number67.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "\\", "", "-", "", "", "")
        Me.Number67.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Auto], False, GrapeCity.Win.Input.Visibility.[Auto], System.Windows.Forms.FlatStyle.System)
        Me.Number67.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number67.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number67.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number67.Format = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "\\", "", "-", "", "", "")
        Me.Number67.Location = New System.Drawing.Point(496, 197)
        Me.Number67.MaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.Number67.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number67.Name = "Number67"
        Me.Number67.ReadOnly = True
        Me.HelpProvider1.SetShowHelp(Me.Number67, False)
        Me.Number67.Size = New System.Drawing.Size(81, 20)
        Me.Number67.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.[Auto], False, GrapeCity.Win.Input.Visibility.[Auto], System.Windows.Forms.FlatStyle.System)
        Me.Number67.TabIndex = 0
        Me.Number67.TabStop = False
        Me.Number67.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number67.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.Number67.Value = Nothing
        '
        'Number77
        '
        Me.Number77.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number77.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "\\", "", "-", "", "", "")
        Me.Number77.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Auto], False, GrapeCity.Win.Input.Visibility.[Auto], System.Windows.Forms.FlatStyle.System)
        Me.Number77.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number77.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number77.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number77.Format = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "\\", "", "-", "", "", "")
        Me.Number77.Location = New System.Drawing.Point(496, 216)
        Me.Number77.MaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.Number77.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number77.Name = "Number77"
        Me.Number77.ReadOnly = True
        Me.HelpProvider1.SetShowHelp(Me.Number77, False)
        Me.Number77.Size = New System.Drawing.Size(81, 20)
        Me.Number77.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.[Auto], False, GrapeCity.Win.Input.Visibility.[Auto], System.Windows.Forms.FlatStyle.System)
        Me.Number77.TabIndex = 0
        Me.Number77.TabStop = False
        Me.Number77.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number77.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.Number77.Value = Nothing
        '
        'Number87
        '
        Me.Number87.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number87.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView9, "住宅家賃"))
        Me.Number87.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "\\", "", "-", "", "", "")
        Me.Number87.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Auto], False, GrapeCity.Win.Input.Visibility.[Auto], System.Windows.Forms.FlatStyle.System)
        Me.Number87.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number87.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number87.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number87.Format = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "\\", "", "-", "", "", "")
        Me.Number87.Location = New System.Drawing.Point(496, 235)
        Me.Number87.MaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.Number87.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number87.Name = "Number87"
        Me.Number87.ReadOnly = True
        Me.HelpProvider1.SetShowHelp(Me.Number87, False)
        Me.Number87.Size = New System.Drawing.Size(81, 20)
        Me.Number87.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.[Auto], False, GrapeCity.Win.Input.Visibility.[Auto], System.Windows.Forms.FlatStyle.System)
        Me.Number87.TabIndex = 0
        Me.Number87.TabStop = False
        Me.Number87.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number87.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.Number87.Value = Nothing
        '
        'DataView9
        '
        Me.DataView9.Table = Me.dsManagePlan.TABLE9
        '
        'Number18
        '
        Me.Number18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number18.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "\\", "", "-", "", "", "")
        Me.Number18.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Auto], False, GrapeCity.Win.Input.Visibility.[Auto], System.Windows.Forms.FlatStyle.System)
        Me.Number18.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number18.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number18.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number18.Format = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "\\", "", "-", "", "", "")
        Me.Number18.Location = New System.Drawing.Point(576, 102)
        Me.Number18.MaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.Number18.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number18.Name = "Number18"
        Me.Number18.ReadOnly = True
        Me.HelpProvider1.SetShowHelp(Me.Number18, False)
        Me.Number18.Size = New System.Drawing.Size(81, 20)
        Me.Number18.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.[Auto], False, GrapeCity.Win.Input.Visibility.[Auto], System.Windows.Forms.FlatStyle.System)
        Me.Number18.TabIndex = 0
        Me.Number18.TabStop = False
        Me.Number18.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number18.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.Number18.Value = Nothing
        '
        'Number28
        '
        Me.Number28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number28.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "\\", "", "-", "", "", "")
        Me.Number28.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Auto], False, GrapeCity.Win.Input.Visibility.[Auto], System.Windows.Forms.FlatStyle.System)
        Me.Number28.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number28.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number28.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number28.Format = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "\\", "", "-", "", "", "")
        Me.Number28.Location = New System.Drawing.Point(576, 121)
        Me.Number28.MaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.Number28.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number28.Name = "Number28"
        Me.Number28.ReadOnly = True
        Me.HelpProvider1.SetShowHelp(Me.Number28, False)
        Me.Number28.Size = New System.Drawing.Size(81, 20)
        Me.Number28.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.[Auto], False, GrapeCity.Win.Input.Visibility.[Auto], System.Windows.Forms.FlatStyle.System)
        Me.Number28.TabIndex = 0
        Me.Number28.TabStop = False
        Me.Number28.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number28.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.Number28.Value = Nothing
        '
        'Number38
        '
        Me.Number38.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number38.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "\\", "", "-", "", "", "")
        Me.Number38.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Auto], False, GrapeCity.Win.Input.Visibility.[Auto], System.Windows.Forms.FlatStyle.System)
        Me.Number38.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number38.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number38.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number38.Format = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "\\", "", "-", "", "", "")
        Me.Number38.Location = New System.Drawing.Point(576, 140)
        Me.Number38.MaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.Number38.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number38.Name = "Number38"
        Me.Number38.ReadOnly = True
        Me.HelpProvider1.SetShowHelp(Me.Number38, False)
        Me.Number38.Size = New System.Drawing.Size(81, 20)
        Me.Number38.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.[Auto], False, GrapeCity.Win.Input.Visibility.[Auto], System.Windows.Forms.FlatStyle.System)
        Me.Number38.TabIndex = 0
        Me.Number38.TabStop = False
        Me.Number38.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number38.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.Number38.Value = Nothing
        '
        'Number48
        '
        Me.Number48.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number48.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "\\", "", "-", "", "", "")
        Me.Number48.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Auto], False, GrapeCity.Win.Input.Visibility.[Auto], System.Windows.Forms.FlatStyle.System)
        Me.Number48.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number48.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number48.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number48.Format = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "\\", "", "-", "", "", "")
        Me.Number48.Location = New System.Drawing.Point(576, 159)
        Me.Number48.MaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.Number48.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number48.Name = "Number48"
        Me.Number48.ReadOnly = True
        Me.HelpProvider1.SetShowHelp(Me.Number48, False)
        Me.Number48.Size = New System.Drawing.Size(81, 20)
        Me.Number48.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.[Auto], False, GrapeCity.Win.Input.Visibility.[Auto], System.Windows.Forms.FlatStyle.System)
        Me.Number48.TabIndex = 0
        Me.Number48.TabStop = False
        Me.Number48.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number48.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.Number48.Value = Nothing
        '
        'Number58
        '
        Me.Number58.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number58.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "\\", "", "-", "", "", "")
        Me.Number58.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Auto], False, GrapeCity.Win.Input.Visibility.[Auto], System.Windows.Forms.FlatStyle.System)
        Me.Number58.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number58.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number58.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number58.Format = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "\\", "", "-", "", "", "")
        Me.Number58.Location = New System.Drawing.Point(576, 178)
        Me.Number58.MaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.Number58.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number58.Name = "Number58"
        Me.Number58.ReadOnly = True
        Me.HelpProvider1.SetShowHelp(Me.Number58, False)
        Me.Number58.Size = New System.Drawing.Size(81, 20)
        Me.Number58.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.[Auto], False, GrapeCity.Win.Input.Visibility.[Auto], System.Windows.Forms.FlatStyle.System)
        Me.Number58.TabIndex = 0
        Me.Number58.TabStop = False
        Me.Number58.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number58.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.Number58.Value = Nothing
        '
        'Number68
        '
        Me.Number68.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number68.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "\\", "", "-", "", "", "")
        Me.Number68.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Auto], False, GrapeCity.Win.Input.Visibility.[Auto], System.Windows.Forms.FlatStyle.System)
        Me.Number68.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number68.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number68.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number68.Format = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "\\", "", "-", "", "", "")
        Me.Number68.Location = New System.Drawing.Point(576, 197)
        Me.Number68.MaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.Number68.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number68.Name = "Number68"
        Me.Number68.ReadOnly = True
        Me.HelpProvider1.SetShowHelp(Me.Number68, False)
        Me.Number68.Size = New System.Drawing.Size(81, 20)
        Me.Number68.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.[Auto], False, GrapeCity.Win.Input.Visibility.[Auto], System.Windows.Forms.FlatStyle.System)
        Me.Number68.TabIndex = 0
        Me.Number68.TabStop = False
        Me.Number68.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number68.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.Number68.Value = Nothing
        '
        'Number78
        '
        Me.Number78.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number78.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "\\", "", "-", "", "", "")
        Me.Number78.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Auto], False, GrapeCity.Win.Input.Visibility.[Auto], System.Windows.Forms.FlatStyle.System)
        Me.Number78.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number78.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number78.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number78.Format = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "\\", "", "-", "", "", "")
        Me.Number78.Location = New System.Drawing.Point(576, 216)
        Me.Number78.MaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
    End Sub

End Class
