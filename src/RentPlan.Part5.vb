Partial Public Class RentPlan
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        '
        'Number128
        '
        Me.Number128.Location = New System.Drawing.Point(562, 348)
        Me.Number128.MaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.Number128.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number128.Name = "Number128"
        Me.Number128.ReadOnly = True
        Me.HelpProvider1.SetShowHelp(Me.Number128, False)
        Me.Number128.Size = New System.Drawing.Size(81, 20)
        Me.Number128.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Normal, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number128.TabIndex = 0
        Me.Number128.TabStop = False
        Me.Number128.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number128.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.Number128.Value = Nothing
        '
        'Edit129
        '
        Me.Edit129.BackColor = System.Drawing.Color.LightCyan
        Me.Edit129.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Edit129.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView2, "備考2"))
        Me.Edit129.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Edit129.ImeMode = System.Windows.Forms.ImeMode.On
        Me.Edit129.Location = New System.Drawing.Point(648, 349)
        Me.Edit129.MaxLength = 16
        Me.Edit129.Name = "Edit129"
        Me.HelpProvider1.SetShowHelp(Me.Edit129, False)
        Me.Edit129.Size = New System.Drawing.Size(248, 18)
        Me.Edit129.TabIndex = 129
        Me.Edit129.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.Edit129.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'Number131
        '
        Me.Number131.BackColor = System.Drawing.Color.LightCyan
        Me.Number131.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number131.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView2, "階数3"))
        Me.Number131.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##0", "", "", "-", "", "", "")
        Me.Number131.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Normal, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number131.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number131.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number131.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number131.Format = New GrapeCity.Win.Input.NumberFormat("##0", "", "", "-", "", "", "")
        Me.Number131.Location = New System.Drawing.Point(16, 367)
        Me.Number131.MaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.Number131.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number131.Name = "Number131"
        Me.HelpProvider1.SetShowHelp(Me.Number131, False)
        Me.Number131.Size = New System.Drawing.Size(49, 20)
        Me.Number131.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Normal, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number131.TabIndex = 131
        Me.Number131.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number131.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.Number131.Value = Nothing
        '
        'Edit132
        '
        Me.Edit132.BackColor = System.Drawing.Color.LightCyan
        Me.Edit132.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Edit132.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView2, "用途3"))
        Me.Edit132.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Edit132.Location = New System.Drawing.Point(70, 368)
        Me.Edit132.MaxLength = 9
        Me.Edit132.Name = "Edit132"
        Me.HelpProvider1.SetShowHelp(Me.Edit132, False)
        Me.Edit132.Size = New System.Drawing.Size(98, 18)
        Me.Edit132.TabIndex = 132
        Me.Edit132.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.Edit132.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'Number133
        '
        Me.Number133.BackColor = System.Drawing.Color.LightCyan
        Me.Number133.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number133.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView2, "床面積3"))
        Me.Number133.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("###,##0.00", "", "", "-", "", "", "")
        Me.Number133.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Normal, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number133.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number133.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number133.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number133.Format = New GrapeCity.Win.Input.NumberFormat("###,##0.00", "", "", "-", "", "", "")
        Me.Number133.Location = New System.Drawing.Point(168, 367)
        Me.Number133.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 131072})
        Me.Number133.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number133.Name = "Number133"
        Me.HelpProvider1.SetShowHelp(Me.Number133, False)
        Me.Number133.Size = New System.Drawing.Size(75, 20)
        Me.Number133.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Normal, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number133.TabIndex = 133
        Me.Number133.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number133.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.Number133.Value = Nothing
        '
        'Number134
        '
        Me.Number134.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number134.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "\\", "", "-", "", "", "")
        Me.Number134.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Normal, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number134.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number134.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number134.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number134.Format = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "\\", "", "-", "", "", "")
        Me.Number134.Location = New System.Drawing.Point(242, 367)
        Me.Number134.MaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.Number134.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number134.Name = "Number134"
        Me.Number134.ReadOnly = True
        Me.HelpProvider1.SetShowHelp(Me.Number134, False)
        Me.Number134.Size = New System.Drawing.Size(81, 20)
        Me.Number134.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Normal, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number134.TabIndex = 0
        Me.Number134.TabStop = False
        Me.Number134.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number134.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.Number134.Value = Nothing
        '
        'Number135
        '
        Me.Number135.BackColor = System.Drawing.Color.LightCyan
        Me.Number135.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number135.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView2, "賃貸料3"))
        Me.Number135.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "\\", "", "-", "", "", "")
        Me.Number135.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Normal, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number135.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number135.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number135.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number135.Format = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "\\", "", "-", "", "", "")
        Me.Number135.Location = New System.Drawing.Point(322, 367)
        Me.Number135.MaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.Number135.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number135.Name = "Number135"
        Me.HelpProvider1.SetShowHelp(Me.Number135, False)
        Me.Number135.Size = New System.Drawing.Size(81, 20)
        Me.Number135.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Normal, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number135.TabIndex = 135
        Me.Number135.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number135.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.Number135.Value = Nothing
        '
        'Number136
        '
        Me.Number136.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number136.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "\\", "", "-", "", "", "")
        Me.Number136.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Normal, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number136.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number136.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number136.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number136.Format = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "\\", "", "-", "", "", "")
        Me.Number136.Location = New System.Drawing.Point(402, 367)
        Me.Number136.MaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.Number136.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number136.Name = "Number136"
        Me.Number136.ReadOnly = True
        Me.HelpProvider1.SetShowHelp(Me.Number136, False)
        Me.Number136.Size = New System.Drawing.Size(81, 20)
        Me.Number136.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Normal, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number136.TabIndex = 0
        Me.Number136.TabStop = False
        Me.Number136.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number136.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.Number136.Value = Nothing
        '
        'Number137
        '
        Me.Number137.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number137.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "\\", "", "-", "", "", "")
        Me.Number137.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Normal, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number137.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number137.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number137.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number137.Format = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "\\", "", "-", "", "", "")
        Me.Number137.Location = New System.Drawing.Point(482, 367)
        Me.Number137.MaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.Number137.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number137.Name = "Number137"
        Me.Number137.ReadOnly = True
        Me.HelpProvider1.SetShowHelp(Me.Number137, False)
        Me.Number137.Size = New System.Drawing.Size(81, 20)
        Me.Number137.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Normal, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number137.TabIndex = 0
        Me.Number137.TabStop = False
        Me.Number137.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number137.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.Number137.Value = Nothing
        '
        'Number138
        '
        Me.Number138.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number138.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "\\", "", "-", "", "", "")
        Me.Number138.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Normal, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number138.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number138.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number138.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number138.Format = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "\\", "", "-", "", "", "")
        Me.Number138.Location = New System.Drawing.Point(562, 367)
        Me.Number138.MaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.Number138.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number138.Name = "Number138"
        Me.Number138.ReadOnly = True
        Me.HelpProvider1.SetShowHelp(Me.Number138, False)
        Me.Number138.Size = New System.Drawing.Size(81, 20)
        Me.Number138.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Normal, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number138.TabIndex = 0
        Me.Number138.TabStop = False
        Me.Number138.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number138.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.Number138.Value = Nothing
        '
        'Edit139
        '
        Me.Edit139.BackColor = System.Drawing.Color.LightCyan
        Me.Edit139.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Edit139.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView2, "備考3"))
        Me.Edit139.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Edit139.ImeMode = System.Windows.Forms.ImeMode.On
        Me.Edit139.Location = New System.Drawing.Point(648, 368)
        Me.Edit139.MaxLength = 16
        Me.Edit139.Name = "Edit139"
        Me.HelpProvider1.SetShowHelp(Me.Edit139, False)
        Me.Edit139.Size = New System.Drawing.Size(248, 18)
        Me.Edit139.TabIndex = 139
        Me.Edit139.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.Edit139.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'Number141
        '
        Me.Number141.BackColor = System.Drawing.Color.LightCyan
        Me.Number141.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number141.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView2, "階数4"))
        Me.Number141.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##0", "", "", "-", "", "", "")
        Me.Number141.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Normal, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number141.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number141.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number141.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number141.Format = New GrapeCity.Win.Input.NumberFormat("##0", "", "", "-", "", "", "")
        Me.Number141.Location = New System.Drawing.Point(16, 386)
        Me.Number141.MaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.Number141.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number141.Name = "Number141"
        Me.HelpProvider1.SetShowHelp(Me.Number141, False)
        Me.Number141.Size = New System.Drawing.Size(49, 20)
        Me.Number141.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Normal, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number141.TabIndex = 141
        Me.Number141.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number141.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.Number141.Value = Nothing
        '
        'Edit142
        '
        Me.Edit142.BackColor = System.Drawing.Color.LightCyan
        Me.Edit142.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Edit142.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView2, "用途4"))
        Me.Edit142.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Edit142.Location = New System.Drawing.Point(70, 387)
        Me.Edit142.MaxLength = 9
        Me.Edit142.Name = "Edit142"
        Me.HelpProvider1.SetShowHelp(Me.Edit142, False)
        Me.Edit142.Size = New System.Drawing.Size(98, 18)
        Me.Edit142.TabIndex = 142
        Me.Edit142.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.Edit142.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'Number143
        '
        Me.Number143.BackColor = System.Drawing.Color.LightCyan
        Me.Number143.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number143.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView2, "床面積4"))
        Me.Number143.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("###,##0.00", "", "", "-", "", "", "")
        Me.Number143.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Normal, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number143.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number143.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number143.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number143.Format = New GrapeCity.Win.Input.NumberFormat("###,##0.00", "", "", "-", "", "", "")
        Me.Number143.Location = New System.Drawing.Point(168, 386)
        Me.Number143.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 131072})
        Me.Number143.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number143.Name = "Number143"
        Me.HelpProvider1.SetShowHelp(Me.Number143, False)
        Me.Number143.Size = New System.Drawing.Size(75, 20)
        Me.Number143.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Normal, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number143.TabIndex = 143
        Me.Number143.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number143.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.Number143.Value = Nothing
        '
        'Number144
        '
        Me.Number144.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number144.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "\\", "", "-", "", "", "")
        Me.Number144.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Normal, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number144.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number144.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number144.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number144.Format = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "\\", "", "-", "", "", "")
        Me.Number144.Location = New System.Drawing.Point(242, 386)
        Me.Number144.MaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.Number144.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number144.Name = "Number144"
        Me.Number144.ReadOnly = True
        Me.HelpProvider1.SetShowHelp(Me.Number144, False)
        Me.Number144.Size = New System.Drawing.Size(81, 20)
        Me.Number144.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Normal, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number144.TabIndex = 0
        Me.Number144.TabStop = False
        Me.Number144.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number144.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.Number144.Value = Nothing
        '
        'Number145
        '
        Me.Number145.BackColor = System.Drawing.Color.LightCyan
        Me.Number145.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number145.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView2, "賃貸料4"))
        Me.Number145.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "\\", "", "-", "", "", "")
        Me.Number145.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Normal, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number145.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number145.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number145.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number145.Format = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "\\", "", "-", "", "", "")
        Me.Number145.Location = New System.Drawing.Point(322, 386)
        Me.Number145.MaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.Number145.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number145.Name = "Number145"
        Me.HelpProvider1.SetShowHelp(Me.Number145, False)
        Me.Number145.Size = New System.Drawing.Size(81, 20)
        Me.Number145.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Normal, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number145.TabIndex = 145
        Me.Number145.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number145.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.Number145.Value = Nothing
        '
        'Number146
        '
        Me.Number146.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number146.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "\\", "", "-", "", "", "")
        Me.Number146.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Normal, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number146.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number146.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number146.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number146.Format = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "\\", "", "-", "", "", "")
        Me.Number146.Location = New System.Drawing.Point(402, 386)
        Me.Number146.MaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.Number146.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number146.Name = "Number146"
        Me.Number146.ReadOnly = True
        Me.HelpProvider1.SetShowHelp(Me.Number146, False)
        Me.Number146.Size = New System.Drawing.Size(81, 20)
        Me.Number146.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Normal, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number146.TabIndex = 0
        Me.Number146.TabStop = False
        Me.Number146.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number146.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.Number146.Value = Nothing
        '
        'Number147
        '
        Me.Number147.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number147.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "\\", "", "-", "", "", "")
        Me.Number147.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Normal, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number147.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number147.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number147.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number147.Format = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "\\", "", "-", "", "", "")
        Me.Number147.Location = New System.Drawing.Point(482, 386)
        Me.Number147.MaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.Number147.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number147.Name = "Number147"
        Me.Number147.ReadOnly = True
        Me.HelpProvider1.SetShowHelp(Me.Number147, False)
        Me.Number147.Size = New System.Drawing.Size(81, 20)
        Me.Number147.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Normal, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number147.TabIndex = 0
        Me.Number147.TabStop = False
        Me.Number147.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number147.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.Number147.Value = Nothing
        '
        'Number148
        '
        Me.Number148.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number148.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "\\", "", "-", "", "", "")
        Me.Number148.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Normal, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number148.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number148.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number148.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number148.Format = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "\\", "", "-", "", "", "")
        Me.Number148.Location = New System.Drawing.Point(562, 386)
        Me.Number148.MaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.Number148.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number148.Name = "Number148"
        Me.Number148.ReadOnly = True
        Me.HelpProvider1.SetShowHelp(Me.Number148, False)
        Me.Number148.Size = New System.Drawing.Size(81, 20)
        Me.Number148.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Normal, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number148.TabIndex = 0
        Me.Number148.TabStop = False
        Me.Number148.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number148.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.Number148.Value = Nothing
        '
        'Edit149
        '
        Me.Edit149.BackColor = System.Drawing.Color.LightCyan
        Me.Edit149.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Edit149.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView2, "備考4"))
        Me.Edit149.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Edit149.ImeMode = System.Windows.Forms.ImeMode.On
        Me.Edit149.Location = New System.Drawing.Point(648, 387)
        Me.Edit149.MaxLength = 16
        Me.Edit149.Name = "Edit149"
        Me.HelpProvider1.SetShowHelp(Me.Edit149, False)
        Me.Edit149.Size = New System.Drawing.Size(248, 18)
        Me.Edit149.TabIndex = 149
        Me.Edit149.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.Edit149.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'Number212
        '
        Me.Number212.BackColor = System.Drawing.Color.LightCyan
        Me.Number212.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number212.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView2, "普通車賃貸料"))
        Me.Number212.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "\\", "", "-", "", "", "")
        Me.Number212.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Normal, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number212.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number212.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number212.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number212.Format = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "\\", "", "-", "", "", "")
        Me.Number212.Location = New System.Drawing.Point(168, 499)
        Me.Number212.MaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.Number212.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number212.Name = "Number212"
        Me.HelpProvider1.SetShowHelp(Me.Number212, False)
        Me.Number212.Size = New System.Drawing.Size(83, 20)
        Me.Number212.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Normal, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number212.TabIndex = 212
        Me.Number212.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number212.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.Number212.Value = Nothing
        '
        'Number213
        '
        Me.Number213.BackColor = System.Drawing.Color.LightCyan
        Me.Number213.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number213.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView2, "普通車台数"))
        Me.Number213.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#,##0", "", "", "-", "", "", "")
        Me.Number213.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Normal, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number213.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number213.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number213.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number213.Format = New GrapeCity.Win.Input.NumberFormat("#,##0", "", "", "-", "", "", "")
        Me.Number213.Location = New System.Drawing.Point(250, 499)
        Me.Number213.MaxValue = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.Number213.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number213.Name = "Number213"
        Me.HelpProvider1.SetShowHelp(Me.Number213, False)
        Me.Number213.Size = New System.Drawing.Size(73, 20)
        Me.Number213.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Normal, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number213.TabIndex = 213
        Me.Number213.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number213.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.Number213.Value = Nothing
        '
        'Number215
        '
        Me.Number215.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number215.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "\\", "", "-", "", "", "")
        Me.Number215.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Normal, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number215.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number215.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number215.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number215.Format = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "\\", "", "-", "", "", "")
        Me.Number215.Location = New System.Drawing.Point(402, 499)
        Me.Number215.MaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.Number215.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number215.Name = "Number215"
        Me.Number215.ReadOnly = True
        Me.HelpProvider1.SetShowHelp(Me.Number215, False)
        Me.Number215.Size = New System.Drawing.Size(81, 20)
        Me.Number215.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Normal, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number215.TabIndex = 0
        Me.Number215.TabStop = False
        Me.Number215.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number215.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.Number215.Value = Nothing
        '
        'Number214
        '
        Me.Number214.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number214.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "\\", "", "-", "", "", "")
        Me.Number214.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Normal, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number214.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number214.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number214.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number214.Format = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "\\", "", "-", "", "", "")
        Me.Number214.Location = New System.Drawing.Point(322, 499)
        Me.Number214.MaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.Number214.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number214.Name = "Number214"
        Me.Number214.ReadOnly = True
        Me.HelpProvider1.SetShowHelp(Me.Number214, False)
        Me.Number214.Size = New System.Drawing.Size(81, 20)
        Me.Number214.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Normal, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number214.TabIndex = 0
        Me.Number214.TabStop = False
        Me.Number214.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number214.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.Number214.Value = Nothing
        '
        'Label30
        '
        Me.Label30.BackColor = System.Drawing.SystemColors.Window
        Me.Label30.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label30.Location = New System.Drawing.Point(64, 500)
        Me.Label30.Name = "Label30"
        Me.HelpProvider1.SetShowHelp(Me.Label30, False)
        Me.Label30.Size = New System.Drawing.Size(104, 18)
        Me.Label30.TabIndex = 0
        Me.Label30.Text = "普通車"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label34
        '
        Me.Label34.BackColor = System.Drawing.SystemColors.Window
        Me.Label34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label34.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label34.Location = New System.Drawing.Point(16, 405)
        Me.Label34.Name = "Label34"
        Me.HelpProvider1.SetShowHelp(Me.Label34, False)
        Me.Label34.Size = New System.Drawing.Size(49, 20)
        Me.Label34.TabIndex = 0
        Me.Label34.Text = "合計"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label35
        '
        Me.Label35.BackColor = System.Drawing.SystemColors.Window
        Me.Label35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label35.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label35.Location = New System.Drawing.Point(64, 405)
        Me.Label35.Name = "Label35"
        Me.HelpProvider1.SetShowHelp(Me.Label35, False)
        Me.Label35.Size = New System.Drawing.Size(105, 20)
        Me.Label35.TabIndex = 0
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label36
        '
        Me.Label36.BackColor = System.Drawing.SystemColors.Window
        Me.Label36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label36.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label36.Location = New System.Drawing.Point(168, 405)
        Me.Label36.Name = "Label36"
        Me.HelpProvider1.SetShowHelp(Me.Label36, False)
        Me.Label36.Size = New System.Drawing.Size(75, 20)
        Me.Label36.TabIndex = 0
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label164
        '
        Me.Label164.BackColor = System.Drawing.SystemColors.Window
        Me.Label164.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label164.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label164.Location = New System.Drawing.Point(242, 405)
        Me.Label164.Name = "Label164"
        Me.HelpProvider1.SetShowHelp(Me.Label164, False)
        Me.Label164.Size = New System.Drawing.Size(81, 20)
        Me.Label164.TabIndex = 0
        Me.Label164.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Number156
        '
        Me.Number156.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number156.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView9, "施設賃貸料"))
        Me.Number156.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "\\", "", "-", "", "", "")
        Me.Number156.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Normal, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number156.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number156.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number156.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number156.Format = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "\\", "", "-", "", "", "")
        Me.Number156.Location = New System.Drawing.Point(402, 405)
        Me.Number156.MaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.Number156.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number156.Name = "Number156"
        Me.Number156.ReadOnly = True
        Me.HelpProvider1.SetShowHelp(Me.Number156, False)
        Me.Number156.Size = New System.Drawing.Size(81, 20)
        Me.Number156.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Normal, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number156.TabIndex = 0
        Me.Number156.TabStop = False
        Me.Number156.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number156.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle

    End Sub

End Class
