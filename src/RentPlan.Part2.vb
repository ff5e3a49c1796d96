Partial Public Class RentPlan
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        '
        'Number52
        '
        Me.Number52.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number52.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number52.Format = New GrapeCity.Win.Input.NumberFormat("###,##0.00", "", "", "-", "", "", "")
        Me.Number52.Location = New System.Drawing.Point(112, 178)
        Me.Number52.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 131072})
        Me.Number52.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number52.Name = "Number52"
        Me.HelpProvider1.SetShowHelp(Me.Number52, False)
        Me.Number52.Size = New System.Drawing.Size(75, 20)
        Me.Number52.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Auto, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number52.TabIndex = 52
        Me.Number52.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.Number52.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.Number52.Value = Nothing
        '
        'Number62
        '
        Me.Number62.BackColor = System.Drawing.Color.LightCyan
        Me.Number62.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number62.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView1, "床面積6"))
        Me.Number62.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("###,##0.00", "", "", "-", "", "", "")
        Me.Number62.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Auto, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number62.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number62.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number62.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number62.Format = New GrapeCity.Win.Input.NumberFormat("###,##0.00", "", "", "-", "", "", "")
        Me.Number62.Location = New System.Drawing.Point(112, 197)
        Me.Number62.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 131072})
        Me.Number62.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number62.Name = "Number62"
        Me.HelpProvider1.SetShowHelp(Me.Number62, False)
        Me.Number62.Size = New System.Drawing.Size(75, 20)
        Me.Number62.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Auto, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number62.TabIndex = 62
        Me.Number62.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.Number62.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.Number62.Value = Nothing
        '
        'Number72
        '
        Me.Number72.BackColor = System.Drawing.Color.LightCyan
        Me.Number72.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number72.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView1, "床面積7"))
        Me.Number72.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("###,##0.00", "", "", "-", "", "", "")
        Me.Number72.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Auto, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number72.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number72.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number72.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number72.Format = New GrapeCity.Win.Input.NumberFormat("###,##0.00", "", "", "-", "", "", "")
        Me.Number72.Location = New System.Drawing.Point(112, 216)
        Me.Number72.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 131072})
        Me.Number72.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number72.Name = "Number72"
        Me.HelpProvider1.SetShowHelp(Me.Number72, False)
        Me.Number72.Size = New System.Drawing.Size(75, 20)
        Me.Number72.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Auto, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number72.TabIndex = 72
        Me.Number72.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.Number72.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.Number72.Value = Nothing
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.SystemColors.Window
        Me.Label15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label15.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label15.Location = New System.Drawing.Point(112, 235)
        Me.Label15.Name = "Label15"
        Me.HelpProvider1.SetShowHelp(Me.Label15, False)
        Me.Label15.Size = New System.Drawing.Size(75, 20)
        Me.Label15.TabIndex = 0
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Number13
        '
        Me.Number13.BackColor = System.Drawing.Color.LightCyan
        Me.Number13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number13.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView1, "戸数1"))
        Me.Number13.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##0", "", "", "-", "", "", "")
        Me.Number13.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Auto, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number13.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number13.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number13.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number13.Format = New GrapeCity.Win.Input.NumberFormat("##0", "", "", "-", "", "", "")
        Me.Number13.Location = New System.Drawing.Point(186, 102)
        Me.Number13.MaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.Number13.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number13.Name = "Number13"
        Me.HelpProvider1.SetShowHelp(Me.Number13, False)
        Me.Number13.Size = New System.Drawing.Size(71, 20)
        Me.Number13.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Auto, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number13.TabIndex = 13
        Me.Number13.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.Number13.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.Number13.Value = Nothing
        '
        'Number23
        '
        Me.Number23.BackColor = System.Drawing.Color.LightCyan
        Me.Number23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number23.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView1, "戸数2"))
        Me.Number23.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##0", "", "", "-", "", "", "")
        Me.Number23.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Auto, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number23.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number23.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number23.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number23.Format = New GrapeCity.Win.Input.NumberFormat("##0", "", "", "-", "", "", "")
        Me.Number23.Location = New System.Drawing.Point(186, 121)
        Me.Number23.MaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.Number23.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number23.Name = "Number23"
        Me.HelpProvider1.SetShowHelp(Me.Number23, False)
        Me.Number23.Size = New System.Drawing.Size(71, 20)
        Me.Number23.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Auto, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number23.TabIndex = 23
        Me.Number23.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.Number23.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.Number23.Value = Nothing
        '
        'Number33
        '
        Me.Number33.BackColor = System.Drawing.Color.LightCyan
        Me.Number33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number33.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView1, "戸数3"))
        Me.Number33.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##0", "", "", "-", "", "", "")
        Me.Number33.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Auto, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number33.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number33.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number33.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number33.Format = New GrapeCity.Win.Input.NumberFormat("##0", "", "", "-", "", "", "")
        Me.Number33.Location = New System.Drawing.Point(186, 140)
        Me.Number33.MaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.Number33.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number33.Name = "Number33"
        Me.HelpProvider1.SetShowHelp(Me.Number33, False)
        Me.Number33.Size = New System.Drawing.Size(71, 20)
        Me.Number33.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Auto, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number33.TabIndex = 33
        Me.Number33.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.Number33.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.Number33.Value = Nothing
        '
        'Number43
        '
        Me.Number43.BackColor = System.Drawing.Color.LightCyan
        Me.Number43.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number43.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView1, "戸数4"))
        Me.Number43.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##0", "", "", "-", "", "", "")
        Me.Number43.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Auto, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number43.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number43.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number43.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number43.Format = New GrapeCity.Win.Input.NumberFormat("##0", "", "", "-", "", "", "")
        Me.Number43.Location = New System.Drawing.Point(186, 159)
        Me.Number43.MaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.Number43.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number43.Name = "Number43"
        Me.HelpProvider1.SetShowHelp(Me.Number43, False)
        Me.Number43.Size = New System.Drawing.Size(71, 20)
        Me.Number43.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Auto, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number43.TabIndex = 43
        Me.Number43.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.Number43.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.Number43.Value = Nothing
        '
        'Number53
        '
        Me.Number53.BackColor = System.Drawing.Color.LightCyan
        Me.Number53.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number53.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView1, "戸数5"))
        Me.Number53.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##0", "", "", "-", "", "", "")
        Me.Number53.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Auto, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number53.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number53.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number53.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number53.Format = New GrapeCity.Win.Input.NumberFormat("##0", "", "", "-", "", "", "")
        Me.Number53.Location = New System.Drawing.Point(186, 178)
        Me.Number53.MaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.Number53.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number53.Name = "Number53"
        Me.HelpProvider1.SetShowHelp(Me.Number53, False)
        Me.Number53.Size = New System.Drawing.Size(71, 20)
        Me.Number53.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Auto, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number53.TabIndex = 53
        Me.Number53.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.Number53.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.Number53.Value = Nothing
        '
        'Number63
        '
        Me.Number63.BackColor = System.Drawing.Color.LightCyan
        Me.Number63.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number63.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView1, "戸数6"))
        Me.Number63.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##0", "", "", "-", "", "", "")
        Me.Number63.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Auto, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number63.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number63.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number63.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number63.Format = New GrapeCity.Win.Input.NumberFormat("##0", "", "", "-", "", "", "")
        Me.Number63.Location = New System.Drawing.Point(186, 197)
        Me.Number63.MaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.Number63.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number63.Name = "Number63"
        Me.HelpProvider1.SetShowHelp(Me.Number63, False)
        Me.Number63.Size = New System.Drawing.Size(71, 20)
        Me.Number63.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Auto, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number63.TabIndex = 63
        Me.Number63.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.Number63.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.Number63.Value = Nothing
        '
        'Number73
        '
        Me.Number73.BackColor = System.Drawing.Color.LightCyan
        Me.Number73.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number73.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView1, "戸数7"))
        Me.Number73.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##0", "", "", "-", "", "", "")
        Me.Number73.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Auto, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number73.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number73.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number73.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number73.Format = New GrapeCity.Win.Input.NumberFormat("##0", "", "", "-", "", "", "")
        Me.Number73.Location = New System.Drawing.Point(186, 216)
        Me.Number73.MaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.Number73.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number73.Name = "Number73"
        Me.HelpProvider1.SetShowHelp(Me.Number73, False)
        Me.Number73.Size = New System.Drawing.Size(71, 20)
        Me.Number73.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Auto, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number73.TabIndex = 73
        Me.Number73.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.Number73.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.Number73.Value = Nothing
        '
        'Number83
        '
        Me.Number83.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number83.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##0", "", "", "-", "", "", "")
        Me.Number83.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Auto, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number83.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number83.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number83.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number83.Format = New GrapeCity.Win.Input.NumberFormat("##0", "", "", "-", "", "", "")
        Me.Number83.Location = New System.Drawing.Point(186, 235)
        Me.Number83.MaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.Number83.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number83.Name = "Number83"
        Me.Number83.ReadOnly = True
        Me.HelpProvider1.SetShowHelp(Me.Number83, False)
        Me.Number83.Size = New System.Drawing.Size(71, 20)
        Me.Number83.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Auto, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number83.TabIndex = 0
        Me.Number83.TabStop = False
        Me.Number83.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.Number83.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.Number83.Value = Nothing
        '
        'Number14
        '
        Me.Number14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number14.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "\\", "", "-", "", "", "")
        Me.Number14.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Auto, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number14.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number14.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number14.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number14.Format = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "\\", "", "-", "", "", "")
        Me.Number14.Location = New System.Drawing.Point(256, 102)
        Me.Number14.MaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.Number14.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number14.Name = "Number14"
        Me.Number14.ReadOnly = True
        Me.HelpProvider1.SetShowHelp(Me.Number14, False)
        Me.Number14.Size = New System.Drawing.Size(81, 20)
        Me.Number14.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Auto, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number14.TabIndex = 0
        Me.Number14.TabStop = False
        Me.Number14.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.Number14.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.Number14.Value = Nothing
        '
        'Number24
        '
        Me.Number24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number24.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "\\", "", "-", "", "", "")
        Me.Number24.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Auto, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number24.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number24.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number24.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number24.Format = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "\\", "", "-", "", "", "")
        Me.Number24.Location = New System.Drawing.Point(256, 121)
        Me.Number24.MaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.Number24.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number24.Name = "Number24"
        Me.Number24.ReadOnly = True
        Me.HelpProvider1.SetShowHelp(Me.Number24, False)
        Me.Number24.Size = New System.Drawing.Size(81, 20)
        Me.Number24.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Auto, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number24.TabIndex = 0
        Me.Number24.TabStop = False
        Me.Number24.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.Number24.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.Number24.Value = Nothing
        '
        'Number34
        '
        Me.Number34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number34.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "\\", "", "-", "", "", "")
        Me.Number34.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Auto, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number34.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number34.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number34.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number34.Format = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "\\", "", "-", "", "", "")
        Me.Number34.Location = New System.Drawing.Point(256, 140)
        Me.Number34.MaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.Number34.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number34.Name = "Number34"
        Me.Number34.ReadOnly = True
        Me.HelpProvider1.SetShowHelp(Me.Number34, False)
        Me.Number34.Size = New System.Drawing.Size(81, 20)
        Me.Number34.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Auto, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number34.TabIndex = 0
        Me.Number34.TabStop = False
        Me.Number34.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.Number34.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.Number34.Value = Nothing
        '
        'Number44
        '
        Me.Number44.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number44.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "\\", "", "-", "", "", "")
        Me.Number44.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Auto, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number44.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number44.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number44.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number44.Format = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "\\", "", "-", "", "", "")
        Me.Number44.Location = New System.Drawing.Point(256, 159)
        Me.Number44.MaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.Number44.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number44.Name = "Number44"
        Me.Number44.ReadOnly = True
        Me.HelpProvider1.SetShowHelp(Me.Number44, False)
        Me.Number44.Size = New System.Drawing.Size(81, 20)
        Me.Number44.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Auto, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number44.TabIndex = 0
        Me.Number44.TabStop = False
        Me.Number44.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.Number44.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.Number44.Value = Nothing
        '
        'Number54
        '
        Me.Number54.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number54.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "\\", "", "-", "", "", "")
        Me.Number54.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Auto, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number54.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number54.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number54.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number54.Format = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "\\", "", "-", "", "", "")
        Me.Number54.Location = New System.Drawing.Point(256, 178)
        Me.Number54.MaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.Number54.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number54.Name = "Number54"
        Me.Number54.ReadOnly = True
        Me.HelpProvider1.SetShowHelp(Me.Number54, False)
        Me.Number54.Size = New System.Drawing.Size(81, 20)
        Me.Number54.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Auto, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number54.TabIndex = 0
        Me.Number54.TabStop = False
        Me.Number54.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.Number54.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.Number54.Value = Nothing
        '
        'Number64
        '
        Me.Number64.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number64.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "\\", "", "-", "", "", "")
        Me.Number64.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Auto, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number64.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number64.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number64.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number64.Format = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "\\", "", "-", "", "", "")
        Me.Number64.Location = New System.Drawing.Point(256, 197)
        Me.Number64.MaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.Number64.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number64.Name = "Number64"
        Me.Number64.ReadOnly = True
        Me.HelpProvider1.SetShowHelp(Me.Number64, False)
        Me.Number64.Size = New System.Drawing.Size(81, 20)
        Me.Number64.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Auto, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number64.TabIndex = 0
        Me.Number64.TabStop = False
        Me.Number64.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.Number64.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.Number64.Value = Nothing
        '
        'Number74
        '
        Me.Number74.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number74.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "\\", "", "-", "", "", "")
        Me.Number74.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Auto, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number74.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number74.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number74.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number74.Format = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "\\", "", "-", "", "", "")
        Me.Number74.Location = New System.Drawing.Point(256, 216)
        Me.Number74.MaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.Number74.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number74.Name = "Number74"
        Me.Number74.ReadOnly = True
        Me.HelpProvider1.SetShowHelp(Me.Number74, False)
        Me.Number74.Size = New System.Drawing.Size(81, 20)
        Me.Number74.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Auto, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number74.TabIndex = 0
        Me.Number74.TabStop = False
        Me.Number74.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.Number74.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.Number74.Value = Nothing
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.SystemColors.Window
        Me.Label16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label16.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label16.Location = New System.Drawing.Point(256, 235)
        Me.Label16.Name = "Label16"
        Me.HelpProvider1.SetShowHelp(Me.Label16, False)
        Me.Label16.Size = New System.Drawing.Size(81, 20)
        Me.Label16.TabIndex = 0
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Number15
        '
        Me.Number15.BackColor = System.Drawing.Color.LightCyan
        Me.Number15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number15.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView1, "戸当たり家賃1"))
        Me.Number15.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "\\", "", "-", "", "", "")
        Me.Number15.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Auto, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number15.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number15.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number15.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number15.Format = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "\\", "", "-", "", "", "")
        Me.Number15.Location = New System.Drawing.Point(336, 102)
        Me.Number15.MaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.Number15.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number15.Name = "Number15"
        Me.HelpProvider1.SetShowHelp(Me.Number15, False)
        Me.Number15.Size = New System.Drawing.Size(81, 20)
        Me.Number15.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Auto, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number15.TabIndex = 15
        Me.Number15.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.Number15.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.Number15.Value = Nothing
        '
        'Number25
        '
        Me.Number25.BackColor = System.Drawing.Color.LightCyan
        Me.Number25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number25.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView1, "戸当たり家賃2"))
        Me.Number25.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "\\", "", "-", "", "", "")
        Me.Number25.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Auto, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number25.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number25.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number25.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number25.Format = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "\\", "", "-", "", "", "")
        Me.Number25.Location = New System.Drawing.Point(336, 121)
        Me.Number25.MaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.Number25.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number25.Name = "Number25"
        Me.HelpProvider1.SetShowHelp(Me.Number25, False)
        Me.Number25.Size = New System.Drawing.Size(81, 20)
        Me.Number25.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Auto, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number25.TabIndex = 25
        Me.Number25.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.Number25.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.Number25.Value = Nothing
        '
        'Number35
        '
        Me.Number35.BackColor = System.Drawing.Color.LightCyan
        Me.Number35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number35.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView1, "戸当たり家賃3"))
        Me.Number35.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "\\", "", "-", "", "", "")
        Me.Number35.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Auto, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number35.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number35.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number35.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number35.Format = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "\\", "", "-", "", "", "")
        Me.Number35.Location = New System.Drawing.Point(336, 140)
        Me.Number35.MaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.Number35.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number35.Name = "Number35"
        Me.HelpProvider1.SetShowHelp(Me.Number35, False)
        Me.Number35.Size = New System.Drawing.Size(81, 20)
        Me.Number35.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Auto, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number35.TabIndex = 35
        Me.Number35.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.Number35.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.Number35.Value = Nothing
        '
        'Number45
        '
        Me.Number45.BackColor = System.Drawing.Color.LightCyan
        Me.Number45.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number45.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView1, "戸当たり家賃4"))
        Me.Number45.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "\\", "", "-", "", "", "")
        Me.Number45.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Auto, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number45.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number45.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number45.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number45.Format = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "\\", "", "-", "", "", "")
        Me.Number45.Location = New System.Drawing.Point(336, 159)
        Me.Number45.MaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.Number45.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number45.Name = "Number45"
        Me.HelpProvider1.SetShowHelp(Me.Number45, False)
        Me.Number45.Size = New System.Drawing.Size(81, 20)
        Me.Number45.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Auto, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number45.TabIndex = 45
        Me.Number45.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.Number45.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.Number45.Value = Nothing
        '
        'Number55
        '
        Me.Number55.BackColor = System.Drawing.Color.LightCyan
        Me.Number55.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number55.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView1, "戸当たり家賃5"))
        Me.Number55.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "\\", "", "-", "", "", "")
        Me.Number55.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Auto, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number55.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number55.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number55.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number55.Format = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "\\", "", "-", "", "", "")
        Me.Number55.Location = New System.Drawing.Point(336, 178)
        Me.Number55.MaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.Number55.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number55.Name = "Number55"
        Me.HelpProvider1.SetShowHelp(Me.Number55, False)
        Me.Number55.Size = New System.Drawing.Size(81, 20)
        Me.Number55.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Auto, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number55.TabIndex = 55
        Me.Number55.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.Number55.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.Number55.Value = Nothing
        '
        'Number65
        '
        Me.Number65.BackColor = System.Drawing.Color.LightCyan
        Me.Number65.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number65.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView1, "戸当たり家賃6"))
        Me.Number65.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "\\", "", "-", "", "", "")
        Me.Number65.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Auto, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number65.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number65.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number65.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number65.Format = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "\\", "", "-", "", "", "")

    End Sub

End Class
