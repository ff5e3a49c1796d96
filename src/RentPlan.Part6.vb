Partial Public Class RentPlan
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()

        Me.Number156.Value = Nothing
        Me.Number155.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number155.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "\\", "", "-", "", "", "")
        Me.Number155.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.Number155.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number155.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number155.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number155.Format = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "\\", "", "-", "", "", "")
        Me.Number155.Location = New System.Drawing.Point(322, 405)
        Me.Number155.MaxValue = CType(9999999, Decimal)
        Me.Number155.MinValue = CType(0, Decimal)
        Me.Number155.Name = "Number155"
        Me.Number155.ReadOnly = True
        Me.HelpProvider1.SetShowHelp(Me.Number155, False)
        Me.Number155.Size = New System.Drawing.Size(81, 20)
        Me.Number155.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.Number155.TabIndex = 0
        Me.Number155.TabStop = False
        Me.Number155.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.Number155.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.Number155.Value = Nothing
        Me.Number157.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number157.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView9, "施設敷金"))
        Me.Number157.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "\\", "", "-", "", "", "")
        Me.Number157.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.Number157.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number157.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number157.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number157.Format = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "\\", "", "-", "", "", "")
        Me.Number157.Location = New System.Drawing.Point(482, 405)
        Me.Number157.MaxValue = CType(9999999, Decimal)
        Me.Number157.MinValue = CType(0, Decimal)
        Me.Number157.Name = "Number157"
        Me.Number157.ReadOnly = True
        Me.HelpProvider1.SetShowHelp(Me.Number157, False)
        Me.Number157.Size = New System.Drawing.Size(81, 20)
        Me.Number157.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.Number157.TabIndex = 0
        Me.Number157.TabStop = False
        Me.Number157.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.Number157.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.Number157.Value = Nothing
        Me.Label38.BackColor = System.Drawing.SystemColors.Window
        Me.Label38.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label38.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label38.Location = New System.Drawing.Point(642, 405)
        Me.Label38.Name = "Label38"
        Me.HelpProvider1.SetShowHelp(Me.Label38, False)
        Me.Label38.Size = New System.Drawing.Size(260, 20)
        Me.Label38.TabIndex = 0
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Number216.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number216.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "\\", "", "-", "", "", "")
        Me.Number216.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.Number216.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number216.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number216.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number216.Format = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "\\", "", "-", "", "", "")
        Me.Number216.Location = New System.Drawing.Point(482, 499)
        Me.Number216.MaxValue = CType(9999999, Decimal)
        Me.Number216.MinValue = CType(0, Decimal)
        Me.Number216.Name = "Number216"
        Me.Number216.ReadOnly = True
        Me.HelpProvider1.SetShowHelp(Me.Number216, False)
        Me.Number216.Size = New System.Drawing.Size(81, 20)
        Me.Number216.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.Number216.TabIndex = 0
        Me.Number216.TabStop = False
        Me.Number216.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.Number216.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.Number216.Value = Nothing
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Label31.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label31.Location = New System.Drawing.Point(24, 441)
        Me.Label31.Name = "Label31"
        Me.HelpProvider1.SetShowHelp(Me.Label31, False)
        Me.Label31.Size = New System.Drawing.Size(45, 16)
        Me.Label31.TabIndex = 0
        Me.Label31.Text = "駐車場"
        Me.Label37.BackColor = System.Drawing.SystemColors.Control
        Me.Label37.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label37.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label37.Location = New System.Drawing.Point(402, 480)
        Me.Label37.Name = "Label37"
        Me.HelpProvider1.SetShowHelp(Me.Label37, False)
        Me.Label37.Size = New System.Drawing.Size(81, 20)
        Me.Label37.TabIndex = 0
        Me.Label37.Text = "年額（千円）"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label40.BackColor = System.Drawing.SystemColors.Control
        Me.Label40.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label40.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label40.Location = New System.Drawing.Point(482, 461)
        Me.Label40.Name = "Label40"
        Me.HelpProvider1.SetShowHelp(Me.Label40, False)
        Me.Label40.Size = New System.Drawing.Size(81, 39)
        Me.Label40.TabIndex = 0
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label42.BackColor = System.Drawing.SystemColors.Control
        Me.Label42.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label42.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label42.Location = New System.Drawing.Point(562, 461)
        Me.Label42.Name = "Label42"
        Me.HelpProvider1.SetShowHelp(Me.Label42, False)
        Me.Label42.Size = New System.Drawing.Size(340, 39)
        Me.Label42.TabIndex = 0
        Me.Label42.Text = "備　　考"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label43.BackColor = System.Drawing.SystemColors.Control
        Me.Label43.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label43.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label43.Location = New System.Drawing.Point(16, 461)
        Me.Label43.Name = "Label43"
        Me.HelpProvider1.SetShowHelp(Me.Label43, False)
        Me.Label43.Size = New System.Drawing.Size(153, 39)
        Me.Label43.TabIndex = 0
        Me.Label43.Text = "車　種"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label45.BackColor = System.Drawing.SystemColors.Control
        Me.Label45.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label45.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label45.Location = New System.Drawing.Point(168, 461)
        Me.Label45.Name = "Label45"
        Me.HelpProvider1.SetShowHelp(Me.Label45, False)
        Me.Label45.Size = New System.Drawing.Size(83, 39)
        Me.Label45.TabIndex = 0
        Me.Label45.Text = "１台当たり賃貸料（千円）"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label46.BackColor = System.Drawing.SystemColors.Control
        Me.Label46.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label46.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label46.Location = New System.Drawing.Point(250, 461)
        Me.Label46.Name = "Label46"
        Me.HelpProvider1.SetShowHelp(Me.Label46, False)
        Me.Label46.Size = New System.Drawing.Size(73, 39)
        Me.Label46.TabIndex = 0
        Me.Label46.Text = "台　数"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label47.BackColor = System.Drawing.SystemColors.Control
        Me.Label47.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label47.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label47.Location = New System.Drawing.Point(322, 480)
        Me.Label47.Name = "Label47"
        Me.HelpProvider1.SetShowHelp(Me.Label47, False)
        Me.Label47.Size = New System.Drawing.Size(81, 20)
        Me.Label47.TabIndex = 0
        Me.Label47.Text = "月額（千円）"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label48.BackColor = System.Drawing.SystemColors.Control
        Me.Label48.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label48.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label48.Location = New System.Drawing.Point(322, 461)
        Me.Label48.Name = "Label48"
        Me.HelpProvider1.SetShowHelp(Me.Label48, False)
        Me.Label48.Size = New System.Drawing.Size(161, 20)
        Me.Label48.TabIndex = 0
        Me.Label48.Text = "駐車場賃貸料収入"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Number3.BackColor = System.Drawing.Color.LightCyan
        Me.Number3.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView1, "敷金係数"))
        Me.Number3.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#0", "", "", "-", "", "", "")
        Me.Number3.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.Number3.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number3.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number3.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number3.Format = New GrapeCity.Win.Input.NumberFormat("#0", "", "", "-", "", "", "")
        Me.Number3.Location = New System.Drawing.Point(580, 83)
        Me.Number3.MaxValue = CType(99, Decimal)
        Me.Number3.MinValue = CType(0, Decimal)
        Me.Number3.Name = "Number3"
        Me.HelpProvider1.SetShowHelp(Me.Number3, False)
        Me.Number3.Size = New System.Drawing.Size(31, 19)
        Me.Number3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.Number3.TabIndex = 3
        Me.Number3.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.Number3.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.Number3.Value = Nothing
        Me.Number103.BackColor = System.Drawing.Color.LightCyan
        Me.Number103.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView2, "敷金係数"))
        Me.Number103.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#0", "", "", "-", "", "", "")
        Me.Number103.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.Number103.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number103.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number103.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number103.Format = New GrapeCity.Win.Input.NumberFormat("#0", "", "", "-", "", "", "")
        Me.Number103.Location = New System.Drawing.Point(486, 310)
        Me.Number103.MaxValue = CType(99, Decimal)
        Me.Number103.MinValue = CType(0, Decimal)
        Me.Number103.Name = "Number103"
        Me.HelpProvider1.SetShowHelp(Me.Number103, False)
        Me.Number103.Size = New System.Drawing.Size(31, 19)
        Me.Number103.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.Number103.TabIndex = 103
        Me.Number103.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.Number103.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.Number103.Value = Nothing
        Me.Number203.BackColor = System.Drawing.Color.LightCyan
        Me.Number203.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView2, "駐車場敷金係数"))
        Me.Number203.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#0", "", "", "-", "", "", "")
        Me.Number203.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.Number203.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number203.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number203.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number203.Format = New GrapeCity.Win.Input.NumberFormat("#0", "", "", "-", "", "", "")
        Me.Number203.Location = New System.Drawing.Point(486, 480)
        Me.Number203.MaxValue = CType(99, Decimal)
        Me.Number203.MinValue = CType(0, Decimal)
        Me.Number203.Name = "Number203"
        Me.HelpProvider1.SetShowHelp(Me.Number203, False)
        Me.Number203.Size = New System.Drawing.Size(31, 19)
        Me.Number203.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.Number203.TabIndex = 203
        Me.Number203.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.Number203.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.Number203.Value = Nothing
        Me.Edit217.BackColor = System.Drawing.Color.LightCyan
        Me.Edit217.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Edit217.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView2, "普通車備考"))
        Me.Edit217.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Edit217.ImeMode = System.Windows.Forms.ImeMode.On
        Me.Edit217.Location = New System.Drawing.Point(568, 500)
        Me.Edit217.MaxLength = 16
        Me.Edit217.Name = "Edit217"
        Me.HelpProvider1.SetShowHelp(Me.Edit217, False)
        Me.Edit217.Size = New System.Drawing.Size(330, 18)
        Me.Edit217.TabIndex = 217
        Me.Edit217.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Near
        Me.Edit217.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.HelpProvider1.HelpNamespace = "ManagePlan.chm"
        Me.Number104.BackColor = System.Drawing.Color.LightCyan
        Me.Number104.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView2, "権利金係数"))
        Me.Number104.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#0", "", "", "-", "", "", "")
        Me.Number104.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.Number104.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number104.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number104.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number104.Format = New GrapeCity.Win.Input.NumberFormat("#0", "", "", "-", "", "", "")
        Me.Number104.Location = New System.Drawing.Point(566, 310)
        Me.Number104.MaxValue = CType(99, Decimal)
        Me.Number104.MinValue = CType(0, Decimal)
        Me.Number104.Name = "Number104"
        Me.HelpProvider1.SetShowHelp(Me.Number104, False)
        Me.Number104.Size = New System.Drawing.Size(31, 19)
        Me.Number104.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.Number104.TabIndex = 104
        Me.Number104.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.Number104.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.Number104.Value = Nothing
        Me.Number222.BackColor = System.Drawing.Color.LightCyan
        Me.Number222.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number222.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView2, "軽自動車賃貸料"))
        Me.Number222.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "\\", "", "-", "", "", "")
        Me.Number222.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.Number222.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number222.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number222.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number222.Format = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "\\", "", "-", "", "", "")
        Me.Number222.Location = New System.Drawing.Point(168, 518)
        Me.Number222.MaxValue = CType(9999999, Decimal)
        Me.Number222.MinValue = CType(0, Decimal)
        Me.Number222.Name = "Number222"
        Me.HelpProvider1.SetShowHelp(Me.Number222, False)
        Me.Number222.Size = New System.Drawing.Size(83, 20)
        Me.Number222.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.Number222.TabIndex = 222
        Me.Number222.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.Number222.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.Number222.Value = Nothing
        Me.Number223.BackColor = System.Drawing.Color.LightCyan
        Me.Number223.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number223.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView2, "軽自動車台数"))
        Me.Number223.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#,##0", "", "", "-", "", "", "")
        Me.Number223.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.Number223.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number223.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number223.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number223.Format = New GrapeCity.Win.Input.NumberFormat("#,##0", "", "", "-", "", "", "")
        Me.Number223.Location = New System.Drawing.Point(250, 518)
        Me.Number223.MaxValue = CType(9999, Decimal)
        Me.Number223.MinValue = CType(0, Decimal)
        Me.Number223.Name = "Number223"
        Me.HelpProvider1.SetShowHelp(Me.Number223, False)
        Me.Number223.Size = New System.Drawing.Size(73, 20)
        Me.Number223.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.Number223.TabIndex = 223
        Me.Number223.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.Number223.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.Number223.Value = Nothing
        Me.Edit227.BackColor = System.Drawing.Color.LightCyan
        Me.Edit227.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Edit227.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView2, "軽自動車備考"))
        Me.Edit227.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Edit227.ImeMode = System.Windows.Forms.ImeMode.On
        Me.Edit227.Location = New System.Drawing.Point(568, 519)
        Me.Edit227.MaxLength = 16
        Me.Edit227.Name = "Edit227"
        Me.HelpProvider1.SetShowHelp(Me.Edit227, False)
        Me.Edit227.Size = New System.Drawing.Size(330, 18)
        Me.Edit227.TabIndex = 227
        Me.Edit227.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Near
        Me.Edit227.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.Number225.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number225.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "\\", "", "-", "", "", "")
        Me.Number225.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.Number225.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number225.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number225.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number225.Format = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "\\", "", "-", "", "", "")
        Me.Number225.Location = New System.Drawing.Point(402, 518)
        Me.Number225.MaxValue = CType(9999999, Decimal)
        Me.Number225.MinValue = CType(0, Decimal)
        Me.Number225.Name = "Number225"
        Me.Number225.ReadOnly = True
        Me.HelpProvider1.SetShowHelp(Me.Number225, False)
        Me.Number225.Size = New System.Drawing.Size(81, 20)
        Me.Number225.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.Number225.TabIndex = 0
        Me.Number225.TabStop = False
        Me.Number225.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.Number225.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.Number225.Value = Nothing
        Me.Number224.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number224.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "\\", "", "-", "", "", "")
        Me.Number224.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.Number224.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number224.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number224.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number224.Format = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "\\", "", "-", "", "", "")
        Me.Number224.Location = New System.Drawing.Point(322, 518)
        Me.Number224.MaxValue = CType(9999999, Decimal)
        Me.Number224.MinValue = CType(0, Decimal)
        Me.Number224.Name = "Number224"
        Me.Number224.ReadOnly = True
        Me.HelpProvider1.SetShowHelp(Me.Number224, False)
        Me.Number224.Size = New System.Drawing.Size(81, 20)
        Me.Number224.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.Number224.TabIndex = 0
        Me.Number224.TabStop = False
        Me.Number224.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.Number224.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.Number224.Value = Nothing
        Me.Label44.BackColor = System.Drawing.SystemColors.Window
        Me.Label44.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label44.Location = New System.Drawing.Point(64, 519)
        Me.Label44.Name = "Label44"
        Me.HelpProvider1.SetShowHelp(Me.Label44, False)
        Me.Label44.Size = New System.Drawing.Size(104, 18)
        Me.Label44.TabIndex = 0
        Me.Label44.Text = "軽自動車"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Number226.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number226.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "\\", "", "-", "", "", "")
        Me.Number226.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.Number226.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number226.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number226.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number226.Format = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "\\", "", "-", "", "", "")
        Me.Number226.Location = New System.Drawing.Point(482, 518)
        Me.Number226.MaxValue = CType(9999999, Decimal)
        Me.Number226.MinValue = CType(0, Decimal)
        Me.Number226.Name = "Number226"
        Me.Number226.ReadOnly = True
        Me.HelpProvider1.SetShowHelp(Me.Number226, False)
        Me.Number226.Size = New System.Drawing.Size(81, 20)
        Me.Number226.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.Number226.TabIndex = 0
        Me.Number226.TabStop = False
        Me.Number226.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.Number226.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.Number226.Value = Nothing
        Me.Label49.BackColor = System.Drawing.SystemColors.Window
        Me.Label49.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label49.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label49.Location = New System.Drawing.Point(16, 537)
        Me.Label49.Name = "Label49"
        Me.HelpProvider1.SetShowHelp(Me.Label49, False)
        Me.Label49.Size = New System.Drawing.Size(153, 20)
        Me.Label49.TabIndex = 0
        Me.Label49.Text = "合　計"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label50.BackColor = System.Drawing.SystemColors.Window
        Me.Label50.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label50.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label50.Location = New System.Drawing.Point(168, 537)
        Me.Label50.Name = "Label50"
        Me.HelpProvider1.SetShowHelp(Me.Label50, False)
        Me.Label50.Size = New System.Drawing.Size(83, 20)
        Me.Label50.TabIndex = 0
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Number233.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number233.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#,##0", "", "", "-", "", "", "")
        Me.Number233.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.Number233.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number233.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number233.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number233.Format = New GrapeCity.Win.Input.NumberFormat("#,##0", "", "", "-", "", "", "")
        Me.Number233.Location = New System.Drawing.Point(250, 537)
        Me.Number233.MaxValue = CType(9999, Decimal)
        Me.Number233.MinValue = CType(0, Decimal)
        Me.Number233.Name = "Number233"
        Me.Number233.ReadOnly = True
        Me.HelpProvider1.SetShowHelp(Me.Number233, False)
        Me.Number233.Size = New System.Drawing.Size(73, 20)
        Me.Number233.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.Number233.TabIndex = 0
        Me.Number233.TabStop = False
        Me.Number233.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.Number233.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.Number233.Value = Nothing
        Me.Number235.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number235.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView9, "駐車場賃貸料"))
        Me.Number235.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "\\", "", "-", "", "", "")
        Me.Number235.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.Number235.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number235.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number235.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number235.Format = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "\\", "", "-", "", "", "")
        Me.Number235.Location = New System.Drawing.Point(402, 537)
        Me.Number235.MaxValue = CType(9999999, Decimal)
        Me.Number235.MinValue = CType(0, Decimal)
        Me.Number235.Name = "Number235"
        Me.Number235.ReadOnly = True
        Me.HelpProvider1.SetShowHelp(Me.Number235, False)
        Me.Number235.Size = New System.Drawing.Size(81, 20)
        Me.Number235.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.Number235.TabIndex = 0
        Me.Number235.TabStop = False
        Me.Number235.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.Number235.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.Number235.Value = Nothing
        Me.Number236.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number236.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView9, "駐車場敷金"))
        Me.Number236.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "\\", "", "-", "", "", "")
        Me.Number236.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.Number236.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number236.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number236.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number236.Format = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "\\", "", "-", "", "", "")
        Me.Number236.Location = New System.Drawing.Point(482, 537)
        Me.Number236.MaxValue = CType(9999999, Decimal)
        Me.Number236.MinValue = CType(0, Decimal)
        Me.Number236.Name = "Number236"
        Me.Number236.ReadOnly = True
        Me.HelpProvider1.SetShowHelp(Me.Number236, False)
        Me.Number236.Size = New System.Drawing.Size(81, 20)
        Me.Number236.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.Number236.TabIndex = 0
        Me.Number236.TabStop = False
        Me.Number236.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.Number236.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.Number236.Value = Nothing
        Me.Number234.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number234.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "\\", "", "-", "", "", "")
        Me.Number234.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.Number234.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number234.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number234.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number234.Format = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "\\", "", "-", "", "", "")
        Me.Number234.Location = New System.Drawing.Point(322, 537)
        Me.Number234.MaxValue = CType(9999999, Decimal)
        Me.Number234.MinValue = CType(0, Decimal)
        Me.Number234.Name = "Number234"
        Me.Number234.ReadOnly = True
        Me.HelpProvider1.SetShowHelp(Me.Number234, False)
        Me.Number234.Size = New System.Drawing.Size(81, 20)
        Me.Number234.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.Number234.TabIndex = 0
        Me.Number234.TabStop = False
        Me.Number234.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.Number234.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.Number234.Value = Nothing
        Me.Label51.BackColor = System.Drawing.SystemColors.Window
        Me.Label51.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label51.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label51.Location = New System.Drawing.Point(562, 537)
        Me.Label51.Name = "Label51"
        Me.HelpProvider1.SetShowHelp(Me.Label51, False)
        Me.Label51.Size = New System.Drawing.Size(340, 20)
        Me.Label51.TabIndex = 0
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Number158.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number158.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView9, "施設権利金"))
        Me.Number158.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "\\", "", "-", "", "", "")
        Me.Number158.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.Number158.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number158.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number158.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number158.Format = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "\\", "", "-", "", "", "")
        Me.Number158.Location = New System.Drawing.Point(562, 405)
        Me.Number158.MaxValue = CType(9999999, Decimal)
        Me.Number158.MinValue = CType(0, Decimal)
        Me.Number158.Name = "Number158"
        Me.Number158.ReadOnly = True
        Me.HelpProvider1.SetShowHelp(Me.Number158, False)
        Me.Number158.Size = New System.Drawing.Size(81, 20)
        Me.Number158.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.Number158.TabIndex = 0
        Me.Number158.TabStop = False
        Me.Number158.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.Number158.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.Number158.Value = Nothing
        Me.Label39.BackColor = System.Drawing.SystemColors.Control
        Me.Label39.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label39.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label39.Location = New System.Drawing.Point(612, 83)
        Me.Label39.Name = "Label39"
        Me.HelpProvider1.SetShowHelp(Me.Label39, False)
        Me.Label39.Size = New System.Drawing.Size(44, 16)
        Me.Label39.TabIndex = 0
        Me.Label39.Text = "ｹ月分）"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label52.BackColor = System.Drawing.SystemColors.Control
        Me.Label52.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label52.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label52.Location = New System.Drawing.Point(583, 66)
        Me.Label52.Name = "Label52"
        Me.HelpProvider1.SetShowHelp(Me.Label52, False)
        Me.Label52.Size = New System.Drawing.Size(67, 16)
        Me.Label52.TabIndex = 0
        Me.Label52.Text = "敷金（千円）"

    End Sub

End Class
