Partial Public Class LoanReturn
    Inherits System.Windows.Forms.Form

#Region " Windows フォーム デザイナで生成されたコード "

    '開発者はこのメソッドの内容をコード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart3()
        '
        'Label46
        '
        Me.Label46.Size = New System.Drawing.Size(133, 24)
        Me.Label46.TabIndex = 0
        Me.Label46.Text = "合計（千円）"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label47
        '
        Me.Label47.BackColor = System.Drawing.SystemColors.Window
        Me.Label47.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label47.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label47.Location = New System.Drawing.Point(48, 87)
        Me.Label47.Name = "Label47"
        Me.HelpProvider1.SetShowHelp(Me.Label47, False)
        Me.Label47.Size = New System.Drawing.Size(203, 24)
        Me.Label47.TabIndex = 0
        Me.Label47.Text = "  a   概　要　工　事　費"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label48
        '
        Me.Label48.BackColor = System.Drawing.SystemColors.Window
        Me.Label48.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label48.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label48.Location = New System.Drawing.Point(48, 110)
        Me.Label48.Name = "Label48"
        Me.HelpProvider1.SetShowHelp(Me.Label48, False)
        Me.Label48.Size = New System.Drawing.Size(203, 24)
        Me.Label48.TabIndex = 0
        Me.Label48.Text = "  b   建設期間中の事務費（a×.005）"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label49
        '
        Me.Label49.BackColor = System.Drawing.SystemColors.Window
        Me.Label49.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label49.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label49.Location = New System.Drawing.Point(48, 133)
        Me.Label49.Name = "Label49"
        Me.HelpProvider1.SetShowHelp(Me.Label49, False)
        Me.Label49.Size = New System.Drawing.Size(203, 24)
        Me.Label49.TabIndex = 0
        Me.Label49.Text = "  c   建設期間中の利息（a×.003）"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label50
        '
        Me.Label50.BackColor = System.Drawing.SystemColors.Window
        Me.Label50.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label50.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label50.Location = New System.Drawing.Point(48, 156)
        Me.Label50.Name = "Label50"
        Me.HelpProvider1.SetShowHelp(Me.Label50, False)
        Me.Label50.Size = New System.Drawing.Size(203, 24)
        Me.Label50.TabIndex = 0
        Me.Label50.Text = "      割賦償還金元金（a＋b＋c）"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Number101
        '
        Me.Number101.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number101.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#,###,###,##0", "\\", "", "-", "", "", "")
        Me.Number101.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number101.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number101.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number101.ExitOnLeftRightKey = GrapeCity.Win.Input.ExitOnLeftRightKey.Both
        Me.Number101.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number101.Format = New GrapeCity.Win.Input.NumberFormat("#,###,###,##0", "\\", "", "-", "", "", "")
        Me.Number101.Location = New System.Drawing.Point(250, 87)
        Me.Number101.MaxValue = New Decimal(New Integer() {1410065407, 2, 0, 0})
        Me.Number101.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number101.Name = "Number101"
        Me.Number101.ReadOnly = True
        Me.HelpProvider1.SetShowHelp(Me.Number101, False)
        Me.Number101.Size = New System.Drawing.Size(133, 24)
        Me.Number101.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number101.TabIndex = 0
        Me.Number101.TabStop = False
        Me.Number101.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.Number101.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.Number101.Value = Nothing
        '
        'Number105
        '
        Me.Number105.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number105.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#,###,###,##0", "\\", "", "-", "", "", "")
        Me.Number105.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number105.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number105.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number105.ExitOnLeftRightKey = GrapeCity.Win.Input.ExitOnLeftRightKey.Both
        Me.Number105.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number105.Format = New GrapeCity.Win.Input.NumberFormat("#,###,###,##0", "\\", "", "-", "", "", "")
        Me.Number105.Location = New System.Drawing.Point(250, 110)
        Me.Number105.MaxValue = New Decimal(New Integer() {1410065407, 2, 0, 0})
        Me.Number105.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number105.Name = "Number105"
        Me.Number105.ReadOnly = True
        Me.HelpProvider1.SetShowHelp(Me.Number105, False)
        Me.Number105.Size = New System.Drawing.Size(133, 24)
        Me.Number105.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number105.TabIndex = 0
        Me.Number105.TabStop = False
        Me.Number105.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.Number105.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.Number105.Value = Nothing
        '
        'Number109
        '
        Me.Number109.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number109.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#,###,###,##0", "\\", "", "-", "", "", "")
        Me.Number109.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number109.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number109.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number109.ExitOnLeftRightKey = GrapeCity.Win.Input.ExitOnLeftRightKey.Both
        Me.Number109.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number109.Format = New GrapeCity.Win.Input.NumberFormat("#,###,###,##0", "\\", "", "-", "", "", "")
        Me.Number109.Location = New System.Drawing.Point(250, 133)
        Me.Number109.MaxValue = New Decimal(New Integer() {1410065407, 2, 0, 0})
        Me.Number109.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number109.Name = "Number109"
        Me.Number109.ReadOnly = True
        Me.HelpProvider1.SetShowHelp(Me.Number109, False)
        Me.Number109.Size = New System.Drawing.Size(133, 24)
        Me.Number109.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number109.TabIndex = 0
        Me.Number109.TabStop = False
        Me.Number109.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.Number109.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.Number109.Value = Nothing
        '
        'Number113
        '
        Me.Number113.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Number113.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#,###,###,##0", "\\", "", "-", "", "", "")
        Me.Number113.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number113.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number113.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number113.ExitOnLeftRightKey = GrapeCity.Win.Input.ExitOnLeftRightKey.Both
        Me.Number113.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number113.Format = New GrapeCity.Win.Input.NumberFormat("#,###,###,##0", "\\", "", "-", "", "", "")
        Me.Number113.Location = New System.Drawing.Point(270, 157)
        Me.Number113.MaxValue = New Decimal(New Integer() {1410065407, 2, 0, 0})
        Me.Number113.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number113.Name = "Number113"
        Me.Number113.ReadOnly = True
        Me.HelpProvider1.SetShowHelp(Me.Number113, False)
        Me.Number113.Size = New System.Drawing.Size(112, 22)
        Me.Number113.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number113.TabIndex = 0
        Me.Number113.TabStop = False
        Me.Number113.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.Number113.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.Number113.Value = Nothing
        '
        'Number102
        '
        Me.Number102.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number102.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#,###,###,##0", "\\", "", "-", "", "", "")
        Me.Number102.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number102.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number102.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number102.ExitOnLeftRightKey = GrapeCity.Win.Input.ExitOnLeftRightKey.Both
        Me.Number102.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number102.Format = New GrapeCity.Win.Input.NumberFormat("#,###,###,##0", "\\", "", "-", "", "", "")
        Me.Number102.Location = New System.Drawing.Point(382, 87)
        Me.Number102.MaxValue = New Decimal(New Integer() {1410065407, 2, 0, 0})
        Me.Number102.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number102.Name = "Number102"
        Me.Number102.ReadOnly = True
        Me.HelpProvider1.SetShowHelp(Me.Number102, False)
        Me.Number102.Size = New System.Drawing.Size(133, 24)
        Me.Number102.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number102.TabIndex = 0
        Me.Number102.TabStop = False
        Me.Number102.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.Number102.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.Number102.Value = Nothing
        '
        'Number103
        '
        Me.Number103.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number103.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#,###,###,##0", "\\", "", "-", "", "", "")
        Me.Number103.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number103.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number103.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number103.ExitOnLeftRightKey = GrapeCity.Win.Input.ExitOnLeftRightKey.Both
        Me.Number103.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number103.Format = New GrapeCity.Win.Input.NumberFormat("#,###,###,##0", "\\", "", "-", "", "", "")
        Me.Number103.Location = New System.Drawing.Point(514, 87)
        Me.Number103.MaxValue = New Decimal(New Integer() {1410065407, 2, 0, 0})
        Me.Number103.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number103.Name = "Number103"
        Me.Number103.ReadOnly = True
        Me.HelpProvider1.SetShowHelp(Me.Number103, False)
        Me.Number103.Size = New System.Drawing.Size(133, 24)
        Me.Number103.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number103.TabIndex = 0
        Me.Number103.TabStop = False
        Me.Number103.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.Number103.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.Number103.Value = Nothing
        '
        'Number104
        '
        Me.Number104.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number104.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#,###,###,##0", "\\", "", "-", "", "", "")
        Me.Number104.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number104.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number104.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number104.ExitOnLeftRightKey = GrapeCity.Win.Input.ExitOnLeftRightKey.Both
        Me.Number104.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number104.Format = New GrapeCity.Win.Input.NumberFormat("#,###,###,##0", "\\", "", "-", "", "", "")
        Me.Number104.Location = New System.Drawing.Point(646, 87)
        Me.Number104.MaxValue = New Decimal(New Integer() {1410065407, 2, 0, 0})
        Me.Number104.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number104.Name = "Number104"
        Me.Number104.ReadOnly = True
        Me.HelpProvider1.SetShowHelp(Me.Number104, False)
        Me.Number104.Size = New System.Drawing.Size(133, 24)
        Me.Number104.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number104.TabIndex = 0
        Me.Number104.TabStop = False
        Me.Number104.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.Number104.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.Number104.Value = Nothing
        '
        'Number106
        '
        Me.Number106.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number106.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#,###,###,##0", "\\", "", "-", "", "", "")
        Me.Number106.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number106.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number106.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number106.ExitOnLeftRightKey = GrapeCity.Win.Input.ExitOnLeftRightKey.Both
        Me.Number106.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number106.Format = New GrapeCity.Win.Input.NumberFormat("#,###,###,##0", "\\", "", "-", "", "", "")
        Me.Number106.Location = New System.Drawing.Point(382, 110)
        Me.Number106.MaxValue = New Decimal(New Integer() {1410065407, 2, 0, 0})
        Me.Number106.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number106.Name = "Number106"
        Me.Number106.ReadOnly = True
        Me.HelpProvider1.SetShowHelp(Me.Number106, False)
        Me.Number106.Size = New System.Drawing.Size(133, 24)
        Me.Number106.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number106.TabIndex = 0
        Me.Number106.TabStop = False
        Me.Number106.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.Number106.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.Number106.Value = Nothing
        '
        'Number107
        '
        Me.Number107.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number107.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#,###,###,##0", "\\", "", "-", "", "", "")
        Me.Number107.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number107.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number107.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number107.ExitOnLeftRightKey = GrapeCity.Win.Input.ExitOnLeftRightKey.Both
        Me.Number107.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number107.Format = New GrapeCity.Win.Input.NumberFormat("#,###,###,##0", "\\", "", "-", "", "", "")
        Me.Number107.Location = New System.Drawing.Point(514, 110)
        Me.Number107.MaxValue = New Decimal(New Integer() {1410065407, 2, 0, 0})
        Me.Number107.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number107.Name = "Number107"
        Me.Number107.ReadOnly = True
        Me.HelpProvider1.SetShowHelp(Me.Number107, False)
        Me.Number107.Size = New System.Drawing.Size(133, 24)
        Me.Number107.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number107.TabIndex = 0
        Me.Number107.TabStop = False
        Me.Number107.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.Number107.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.Number107.Value = Nothing
        '
        'Number108
        '
        Me.Number108.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number108.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#,###,###,##0", "\\", "", "-", "", "", "")
        Me.Number108.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number108.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number108.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number108.ExitOnLeftRightKey = GrapeCity.Win.Input.ExitOnLeftRightKey.Both
        Me.Number108.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number108.Format = New GrapeCity.Win.Input.NumberFormat("#,###,###,##0", "\\", "", "-", "", "", "")
        Me.Number108.Location = New System.Drawing.Point(646, 110)
        Me.Number108.MaxValue = New Decimal(New Integer() {1410065407, 2, 0, 0})
        Me.Number108.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number108.Name = "Number108"
        Me.Number108.ReadOnly = True
        Me.HelpProvider1.SetShowHelp(Me.Number108, False)
        Me.Number108.Size = New System.Drawing.Size(133, 24)
        Me.Number108.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number108.TabIndex = 0
        Me.Number108.TabStop = False
        Me.Number108.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.Number108.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.Number108.Value = Nothing
        '
        'Number110
        '
        Me.Number110.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number110.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#,###,###,##0", "\\", "", "-", "", "", "")
        Me.Number110.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number110.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number110.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number110.ExitOnLeftRightKey = GrapeCity.Win.Input.ExitOnLeftRightKey.Both
        Me.Number110.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number110.Format = New GrapeCity.Win.Input.NumberFormat("#,###,###,##0", "\\", "", "-", "", "", "")
        Me.Number110.Location = New System.Drawing.Point(382, 133)
        Me.Number110.MaxValue = New Decimal(New Integer() {1410065407, 2, 0, 0})
        Me.Number110.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number110.Name = "Number110"
        Me.Number110.ReadOnly = True
        Me.HelpProvider1.SetShowHelp(Me.Number110, False)
        Me.Number110.Size = New System.Drawing.Size(133, 24)
        Me.Number110.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number110.TabIndex = 0
        Me.Number110.TabStop = False
        Me.Number110.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.Number110.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.Number110.Value = Nothing
        '
        'Number111
        '
        Me.Number111.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number111.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#,###,###,##0", "\\", "", "-", "", "", "")
        Me.Number111.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number111.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number111.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number111.ExitOnLeftRightKey = GrapeCity.Win.Input.ExitOnLeftRightKey.Both
        Me.Number111.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number111.Format = New GrapeCity.Win.Input.NumberFormat("#,###,###,##0", "\\", "", "-", "", "", "")
        Me.Number111.Location = New System.Drawing.Point(514, 133)
        Me.Number111.MaxValue = New Decimal(New Integer() {1410065407, 2, 0, 0})
        Me.Number111.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number111.Name = "Number111"
        Me.Number111.ReadOnly = True
        Me.HelpProvider1.SetShowHelp(Me.Number111, False)
        Me.Number111.Size = New System.Drawing.Size(133, 24)
        Me.Number111.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number111.TabIndex = 0
        Me.Number111.TabStop = False
        Me.Number111.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.Number111.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.Number111.Value = Nothing
        '
        'Number112
        '
        Me.Number112.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number112.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#,###,###,##0", "\\", "", "-", "", "", "")
        Me.Number112.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number112.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number112.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number112.ExitOnLeftRightKey = GrapeCity.Win.Input.ExitOnLeftRightKey.Both
        Me.Number112.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number112.Format = New GrapeCity.Win.Input.NumberFormat("#,###,###,##0", "\\", "", "-", "", "", "")
        Me.Number112.Location = New System.Drawing.Point(646, 133)
        Me.Number112.MaxValue = New Decimal(New Integer() {1410065407, 2, 0, 0})
        Me.Number112.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number112.Name = "Number112"
        Me.Number112.ReadOnly = True
        Me.HelpProvider1.SetShowHelp(Me.Number112, False)
        Me.Number112.Size = New System.Drawing.Size(133, 24)
        Me.Number112.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number112.TabIndex = 0
        Me.Number112.TabStop = False
        Me.Number112.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.Number112.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.Number112.Value = Nothing
        '
        'Number114
        '
        Me.Number114.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Number114.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#,###,###,##0", "\\", "", "-", "", "", "")
        Me.Number114.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number114.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number114.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number114.ExitOnLeftRightKey = GrapeCity.Win.Input.ExitOnLeftRightKey.Both
        Me.Number114.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number114.Format = New GrapeCity.Win.Input.NumberFormat("#,###,###,##0", "\\", "", "-", "", "", "")
        Me.Number114.Location = New System.Drawing.Point(402, 157)
        Me.Number114.MaxValue = New Decimal(New Integer() {1410065407, 2, 0, 0})
        Me.Number114.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number114.Name = "Number114"
        Me.Number114.ReadOnly = True
        Me.HelpProvider1.SetShowHelp(Me.Number114, False)
        Me.Number114.Size = New System.Drawing.Size(112, 22)
        Me.Number114.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number114.TabIndex = 0
        Me.Number114.TabStop = False
        Me.Number114.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.Number114.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.Number114.Value = Nothing
        '
        'Number115
        '
        Me.Number115.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Number115.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#,###,###,##0", "\\", "", "-", "", "", "")
        Me.Number115.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number115.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number115.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number115.ExitOnLeftRightKey = GrapeCity.Win.Input.ExitOnLeftRightKey.Both
        Me.Number115.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number115.Format = New GrapeCity.Win.Input.NumberFormat("#,###,###,##0", "\\", "", "-", "", "", "")
        Me.Number115.Location = New System.Drawing.Point(534, 157)
        Me.Number115.MaxValue = New Decimal(New Integer() {1410065407, 2, 0, 0})
        Me.Number115.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number115.Name = "Number115"
        Me.Number115.ReadOnly = True
        Me.HelpProvider1.SetShowHelp(Me.Number115, False)
        Me.Number115.Size = New System.Drawing.Size(112, 22)
        Me.Number115.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number115.TabIndex = 0
        Me.Number115.TabStop = False
        Me.Number115.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.Number115.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.Number115.Value = Nothing
        '
        'Number116
        '
        Me.Number116.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number116.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#,###,###,##0", "\\", "", "-", "", "", "")
        Me.Number116.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number116.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number116.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number116.ExitOnLeftRightKey = GrapeCity.Win.Input.ExitOnLeftRightKey.Both
        Me.Number116.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number116.Format = New GrapeCity.Win.Input.NumberFormat("#,###,###,##0", "\\", "", "-", "", "", "")
        Me.Number116.Location = New System.Drawing.Point(646, 156)
        Me.Number116.MaxValue = New Decimal(New Integer() {1410065407, 2, 0, 0})
        Me.Number116.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number116.Name = "Number116"
        Me.Number116.ReadOnly = True
        Me.HelpProvider1.SetShowHelp(Me.Number116, False)
        Me.Number116.Size = New System.Drawing.Size(133, 24)
        Me.Number116.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number116.TabIndex = 0
        Me.Number116.TabStop = False
        Me.Number116.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.Number116.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.Number116.Value = Nothing
        '
        'Label51
        '
        Me.Label51.BackColor = System.Drawing.SystemColors.Window
        Me.Label51.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label51.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label51.Location = New System.Drawing.Point(250, 156)
        Me.Label51.Name = "Label51"
        Me.HelpProvider1.SetShowHelp(Me.Label51, False)
        Me.Label51.Size = New System.Drawing.Size(133, 24)
        Me.Label51.TabIndex = 0
        Me.Label51.Text = " d"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label52
        '
        Me.Label52.BackColor = System.Drawing.SystemColors.Window
        Me.Label52.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label52.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label52.Location = New System.Drawing.Point(382, 156)
        Me.Label52.Name = "Label52"
        Me.HelpProvider1.SetShowHelp(Me.Label52, False)
        Me.Label52.Size = New System.Drawing.Size(133, 24)
        Me.Label52.TabIndex = 0
        Me.Label52.Text = " e"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label53
        '
        Me.Label53.BackColor = System.Drawing.SystemColors.Window
        Me.Label53.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label53.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label53.Location = New System.Drawing.Point(514, 156)
        Me.Label53.Name = "Label53"
        Me.HelpProvider1.SetShowHelp(Me.Label53, False)
        Me.Label53.Size = New System.Drawing.Size(133, 24)
        Me.Label53.TabIndex = 0
        Me.Label53.Text = " f"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'odaManagePlan3
        '
        Me.odaManagePlan3.DeleteCommand = Me.OleDbDeleteCommand1
        Me.odaManagePlan3.InsertCommand = Me.OleDbInsertCommand1
        Me.odaManagePlan3.SelectCommand = Me.OleDbSelectCommand1
        Me.odaManagePlan3.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "TABLE3", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("Index", "Index"), New System.Data.Common.DataColumnMapping("戸数", "戸数"), New System.Data.Common.DataColumnMapping("住宅延べ面積", "住宅延べ面積"), New System.Data.Common.DataColumnMapping("施設延べ面積", "施設延べ面積"), New System.Data.Common.DataColumnMapping("住宅工事費1", "住宅工事費1"), New System.Data.Common.DataColumnMapping("施設工事費1", "施設工事費1"), New System.Data.Common.DataColumnMapping("備考1", "備考1"), New System.Data.Common.DataColumnMapping("住宅工事費2", "住宅工事費2"), New System.Data.Common.DataColumnMapping("施設工事費2", "施設工事費2"), New System.Data.Common.DataColumnMapping("備考2", "備考2"), New System.Data.Common.DataColumnMapping("住宅工事費3", "住宅工事費3"), New System.Data.Common.DataColumnMapping("施設工事費3", "施設工事費3"), New System.Data.Common.DataColumnMapping("備考3", "備考3"), New System.Data.Common.DataColumnMapping("住宅工事費4", "住宅工事費4"), New System.Data.Common.DataColumnMapping("施設工事費4", "施設工事費4"), New System.Data.Common.DataColumnMapping("備考4", "備考4"), New System.Data.Common.DataColumnMapping("住宅工事費5", "住宅工事費5"), New System.Data.Common.DataColumnMapping("施設工事費5", "施設工事費5"), New System.Data.Common.DataColumnMapping("備考5", "備考5"), New System.Data.Common.DataColumnMapping("住宅工事費6", "住宅工事費6"), New System.Data.Common.DataColumnMapping("施設工事費6", "施設工事費6"), New System.Data.Common.DataColumnMapping("備考6", "備考6"), New System.Data.Common.DataColumnMapping("住宅工事費7", "住宅工事費7"), New System.Data.Common.DataColumnMapping("施設工事費7", "施設工事費7"), New System.Data.Common.DataColumnMapping("備考7", "備考7"), New System.Data.Common.DataColumnMapping("住宅工事費8", "住宅工事費8"), New System.Data.Common.DataColumnMapping("施設工事費8", "施設工事費8"), New System.Data.Common.DataColumnMapping("備考8", "備考8"), New System.Data.Common.DataColumnMapping("住宅工事費9", "住宅工事費9"), New System.Data.Common.DataColumnMapping("施設工事費9", "施設工事費9"), New System.Data.Common.DataColumnMapping("備考9", "備考9"), New System.Data.Common.DataColumnMapping("工事項目10", "工事項目10"), New System.Data.Common.DataColumnMapping("住宅工事費10", "住宅工事費10"), New System.Data.Common.DataColumnMapping("施設工事費10", "施設工事費10"), New System.Data.Common.DataColumnMapping("備考10", "備考10"), New System.Data.Common.DataColumnMapping("工事項目11", "工事項目11"), New System.Data.Common.DataColumnMapping("住宅工事費11", "住宅工事費11"), New System.Data.Common.DataColumnMapping("施設工事費11", "施設工事費11"), New System.Data.Common.DataColumnMapping("備考11", "備考11")})})
        Me.odaManagePlan3.UpdateCommand = Me.OleDbUpdateCommand1
        '
        'OleDbDeleteCommand1
        '
        Me.OleDbDeleteCommand1.CommandText = "DELETE FROM TABLE3 WHERE ([Index] = ?) AND (住宅工事費1 = ? OR ? IS NULL AND 住宅工事費1 IS NUL" & "L) AND (住宅工事費10 = ? OR ? IS NULL AND 住宅工事費10 IS NULL) AND (住宅工事費11 = ? OR ? IS NULL " & "AND 住宅工事費11 IS NULL) AND (住宅工事費2 = ? OR ? IS NULL AND 住宅工事費2 IS NULL) AND (住宅工事費3 = ? O" & "R ? IS NULL AND 住宅工事費3 IS NULL) AND (住宅工事費4 = ? OR ? IS NULL AND 住宅工事費4 IS NULL) AND (住宅工事費" & "5 = ? OR ? IS NULL AND 住宅工事費5 IS NULL) AND (住宅工事費6 = ? OR ? IS NULL AND 住宅工事費6 IS NULL) AND (住" & "宅工事費7 = ? OR ? IS NULL AND 住宅工事費7 IS NULL) AND (住宅工事費8 = ? OR ? IS NULL AND 住宅工事費8 IS NUL" & "L) AND (住宅工事費9 = ? OR ? IS NULL AND 住宅工事費9 IS NULL) AND (住宅延べ面積 = ? OR ? IS NULL AND 住宅延べ面積 I" & "S NULL) AND (備考1 = ? OR ? IS NULL AND 備考1 IS NULL) AND (備考10 = ? OR ? IS NULL AND 備考10 IS NULL) AND " & "(備考11 = ? OR ? IS NULL AND 備考11 IS NULL) AND (備考2 = ? OR ? IS NULL AND 備考2 IS NULL) AND (備考3 = ? OR ? " & "IS NULL AND 備考3 IS NULL) AND (備考4 = ? OR ? IS NULL AND 備考4 IS NULL) AND (備考5 = ? OR ? IS NULL AND 備考5 IS " & "NULL) AND (備考6 = ? OR ? IS NULL AND 備考6 IS NULL) AND (備考7 = ? OR ? IS NULL AND 備考7 IS NULL) AND (備考8 = ? " & "OR ? IS NULL AND 備考8 IS NULL) AND (備考9 = ? OR ? IS NULL AND 備考9 IS NULL) AND (工事項目10 = ? OR ? IS NULL AN" & "D 工事項目10 IS NULL) AND (工事項目11 = ? OR ? IS NULL AND 工事項目11 IS NULL) AND (戸数 = ? OR ? IS NULL AND 戸数 I" & "S NULL) AND (施設工事費1 = ? OR ? IS NULL AND 施設工事費1 IS NULL) AND (施設工事費10 = ? OR ? IS NULL AND 施設工事費1" & "0 IS NULL) AND (施設工事費11 = ? OR ? IS NULL AND 施設工事費11 IS NULL) AND (施設工事費2 = ? OR ? IS NULL AND 施設工事費2 " & "IS NULL) AND (施設工事費3 = ? OR ? IS NULL AND 施設工事費3 IS NULL) AND (施設工事費4 = ? OR ? IS NULL AND 施設工事費4 IS NULL" & ") AND (施設工事費5 = ? OR ? IS NULL AND 施設工事費5 IS NULL) AND (施設工事費6 = ? OR ? IS NULL AND 施設工事費6 IS NULL) AND (" & "施設工事費7 = ? OR ? IS NULL AND 施設工事費7 IS NULL) AND (施設工事費8 = ? OR ? IS NULL AND 施設工事費8 IS NULL) AND (施設工" & "事費9 = ? OR ? IS NULL AND 施設工事費9 IS NULL) AND (施設延べ面積 = ? OR ? IS NULL AND 施設延べ面積 IS NULL)"
        Me.OleDbDeleteCommand1.Connection = Me.ocnManagePlan
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Index", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Index", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅工事費1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅工事費1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅工事費11", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅工事費1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅工事費10", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅工事費10", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅工事費101", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅工事費10", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅工事費111", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅工事費11", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅工事費112", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅工事費11", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅工事費2", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅工事費2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅工事費21", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅工事費2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅工事費3", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅工事費3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅工事費31", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅工事費3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅工事費4", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅工事費4", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅工事費41", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅工事費4", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅工事費5", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅工事費5", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅工事費51", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅工事費5", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅工事費6", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅工事費6", System.Data.DataRowVersion.Original, Nothing))
    End Sub

#End Region
End Class
