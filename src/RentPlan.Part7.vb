Partial Public Class RentPlan
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart7()
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label29.BackColor = System.Drawing.SystemColors.Control
        Me.Label29.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label29.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label29.Location = New System.Drawing.Point(489, 293)
        Me.Label29.Name = "Label29"
        Me.HelpProvider1.SetShowHelp(Me.Label29, False)
        Me.Label29.Size = New System.Drawing.Size(67, 16)
        Me.Label29.TabIndex = 0
        Me.Label29.Text = "敷金（千円）"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label32.BackColor = System.Drawing.SystemColors.Control
        Me.Label32.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label32.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label32.Location = New System.Drawing.Point(518, 310)
        Me.Label32.Name = "Label32"
        Me.HelpProvider1.SetShowHelp(Me.Label32, False)
        Me.Label32.Size = New System.Drawing.Size(44, 16)
        Me.Label32.TabIndex = 0
        Me.Label32.Text = "ｹ月分）"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label53.BackColor = System.Drawing.SystemColors.Control
        Me.Label53.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label53.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label53.Location = New System.Drawing.Point(489, 463)
        Me.Label53.Name = "Label53"
        Me.HelpProvider1.SetShowHelp(Me.Label53, False)
        Me.Label53.Size = New System.Drawing.Size(67, 16)
        Me.Label53.TabIndex = 0
        Me.Label53.Text = "敷金（千円）"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label41.BackColor = System.Drawing.SystemColors.Control
        Me.Label41.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label41.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label41.Location = New System.Drawing.Point(518, 480)
        Me.Label41.Name = "Label41"
        Me.HelpProvider1.SetShowHelp(Me.Label41, False)
        Me.Label41.Size = New System.Drawing.Size(44, 16)
        Me.Label41.TabIndex = 0
        Me.Label41.Text = "ｹ月分）"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label54.BackColor = System.Drawing.SystemColors.Control
        Me.Label54.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label54.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label54.Location = New System.Drawing.Point(563, 293)
        Me.Label54.Name = "Label54"
        Me.HelpProvider1.SetShowHelp(Me.Label54, False)
        Me.Label54.Size = New System.Drawing.Size(79, 16)
        Me.Label54.TabIndex = 0
        Me.Label54.Text = "権利金（千円）"
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label33.BackColor = System.Drawing.SystemColors.Control
        Me.Label33.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label33.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label33.Location = New System.Drawing.Point(598, 310)
        Me.Label33.Name = "Label33"
        Me.HelpProvider1.SetShowHelp(Me.Label33, False)
        Me.Label33.Size = New System.Drawing.Size(44, 16)
        Me.Label33.TabIndex = 0
        Me.Label33.Text = "ｹ月分）"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Button2.BackColor = System.Drawing.SystemColors.Control
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Button2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button2.Location = New System.Drawing.Point(744, 24)
        Me.Button2.Name = "Button2"
        Me.HelpProvider1.SetShowHelp(Me.Button2, False)
        Me.Button2.Size = New System.Drawing.Size(56, 23)
        Me.Button2.TabIndex = 0
        Me.Button2.TabStop = False
        Me.Button2.Text = "ヘルプ"
        Me.Label55.BackColor = System.Drawing.Color.LightCyan
        Me.Label55.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label55.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label55.Location = New System.Drawing.Point(16, 102)
        Me.Label55.Name = "Label55"
        Me.HelpProvider1.SetShowHelp(Me.Label55, False)
        Me.Label55.Size = New System.Drawing.Size(97, 20)
        Me.Label55.TabIndex = 0
        Me.Label56.BackColor = System.Drawing.Color.LightCyan
        Me.Label56.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label56.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label56.Location = New System.Drawing.Point(16, 121)
        Me.Label56.Name = "Label56"
        Me.HelpProvider1.SetShowHelp(Me.Label56, False)
        Me.Label56.Size = New System.Drawing.Size(97, 20)
        Me.Label56.TabIndex = 0
        Me.Label57.BackColor = System.Drawing.Color.LightCyan
        Me.Label57.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label57.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label57.Location = New System.Drawing.Point(16, 140)
        Me.Label57.Name = "Label57"
        Me.HelpProvider1.SetShowHelp(Me.Label57, False)
        Me.Label57.Size = New System.Drawing.Size(97, 20)
        Me.Label57.TabIndex = 0
        Me.Label58.BackColor = System.Drawing.Color.LightCyan
        Me.Label58.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label58.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label58.Location = New System.Drawing.Point(16, 159)
        Me.Label58.Name = "Label58"
        Me.HelpProvider1.SetShowHelp(Me.Label58, False)
        Me.Label58.Size = New System.Drawing.Size(97, 20)
        Me.Label58.TabIndex = 0
        Me.Label59.BackColor = System.Drawing.Color.LightCyan
        Me.Label59.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label59.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label59.Location = New System.Drawing.Point(16, 178)
        Me.Label59.Name = "Label59"
        Me.HelpProvider1.SetShowHelp(Me.Label59, False)
        Me.Label59.Size = New System.Drawing.Size(97, 20)
        Me.Label59.TabIndex = 0
        Me.Label60.BackColor = System.Drawing.Color.LightCyan
        Me.Label60.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label60.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label60.Location = New System.Drawing.Point(16, 197)
        Me.Label60.Name = "Label60"
        Me.HelpProvider1.SetShowHelp(Me.Label60, False)
        Me.Label60.Size = New System.Drawing.Size(97, 20)
        Me.Label60.TabIndex = 0
        Me.Label61.BackColor = System.Drawing.Color.LightCyan
        Me.Label61.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label61.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label61.Location = New System.Drawing.Point(16, 216)
        Me.Label61.Name = "Label61"
        Me.HelpProvider1.SetShowHelp(Me.Label61, False)
        Me.Label61.Size = New System.Drawing.Size(97, 20)
        Me.Label61.TabIndex = 0
        Me.Label62.BackColor = System.Drawing.Color.LightCyan
        Me.Label62.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label62.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label62.Location = New System.Drawing.Point(64, 329)
        Me.Label62.Name = "Label62"
        Me.HelpProvider1.SetShowHelp(Me.Label62, False)
        Me.Label62.Size = New System.Drawing.Size(105, 20)
        Me.Label62.TabIndex = 0
        Me.Label63.BackColor = System.Drawing.Color.LightCyan
        Me.Label63.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label63.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label63.Location = New System.Drawing.Point(64, 348)
        Me.Label63.Name = "Label63"
        Me.HelpProvider1.SetShowHelp(Me.Label63, False)
        Me.Label63.Size = New System.Drawing.Size(105, 20)
        Me.Label63.TabIndex = 0
        Me.Label64.BackColor = System.Drawing.Color.LightCyan
        Me.Label64.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label64.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label64.Location = New System.Drawing.Point(64, 367)
        Me.Label64.Name = "Label64"
        Me.HelpProvider1.SetShowHelp(Me.Label64, False)
        Me.Label64.Size = New System.Drawing.Size(105, 20)
        Me.Label64.TabIndex = 0
        Me.Label65.BackColor = System.Drawing.Color.LightCyan
        Me.Label65.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label65.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label65.Location = New System.Drawing.Point(64, 386)
        Me.Label65.Name = "Label65"
        Me.HelpProvider1.SetShowHelp(Me.Label65, False)
        Me.Label65.Size = New System.Drawing.Size(105, 20)
        Me.Label65.TabIndex = 0
        Me.Label66.BackColor = System.Drawing.SystemColors.Window
        Me.Label66.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label66.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label66.Location = New System.Drawing.Point(16, 499)
        Me.Label66.Name = "Label66"
        Me.HelpProvider1.SetShowHelp(Me.Label66, False)
        Me.Label66.Size = New System.Drawing.Size(153, 20)
        Me.Label66.TabIndex = 0
        Me.Label67.BackColor = System.Drawing.SystemColors.Window
        Me.Label67.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label67.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label67.Location = New System.Drawing.Point(16, 518)
        Me.Label67.Name = "Label67"
        Me.HelpProvider1.SetShowHelp(Me.Label67, False)
        Me.Label67.Size = New System.Drawing.Size(153, 20)
        Me.Label67.TabIndex = 0
        Me.Label68.BackColor = System.Drawing.Color.LightCyan
        Me.Label68.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label68.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label68.Location = New System.Drawing.Point(737, 102)
        Me.Label68.Name = "Label68"
        Me.HelpProvider1.SetShowHelp(Me.Label68, False)
        Me.Label68.Size = New System.Drawing.Size(165, 20)
        Me.Label68.TabIndex = 0
        Me.Label69.BackColor = System.Drawing.Color.LightCyan
        Me.Label69.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label69.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label69.Location = New System.Drawing.Point(737, 121)
        Me.Label69.Name = "Label69"
        Me.HelpProvider1.SetShowHelp(Me.Label69, False)
        Me.Label69.Size = New System.Drawing.Size(165, 20)
        Me.Label69.TabIndex = 0
        Me.Label70.BackColor = System.Drawing.Color.LightCyan
        Me.Label70.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label70.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label70.Location = New System.Drawing.Point(737, 140)
        Me.Label70.Name = "Label70"
        Me.HelpProvider1.SetShowHelp(Me.Label70, False)
        Me.Label70.Size = New System.Drawing.Size(165, 20)
        Me.Label70.TabIndex = 0
        Me.Label71.BackColor = System.Drawing.Color.LightCyan
        Me.Label71.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label71.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label71.Location = New System.Drawing.Point(737, 159)
        Me.Label71.Name = "Label71"
        Me.HelpProvider1.SetShowHelp(Me.Label71, False)
        Me.Label71.Size = New System.Drawing.Size(165, 20)
        Me.Label71.TabIndex = 0
        Me.Label72.BackColor = System.Drawing.Color.LightCyan
        Me.Label72.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label72.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label72.Location = New System.Drawing.Point(737, 178)
        Me.Label72.Name = "Label72"
        Me.HelpProvider1.SetShowHelp(Me.Label72, False)
        Me.Label72.Size = New System.Drawing.Size(165, 20)
        Me.Label72.TabIndex = 0
        Me.Label73.BackColor = System.Drawing.Color.LightCyan
        Me.Label73.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label73.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label73.Location = New System.Drawing.Point(737, 197)
        Me.Label73.Name = "Label73"
        Me.HelpProvider1.SetShowHelp(Me.Label73, False)
        Me.Label73.Size = New System.Drawing.Size(165, 20)
        Me.Label73.TabIndex = 0
        Me.Label74.BackColor = System.Drawing.Color.LightCyan
        Me.Label74.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label74.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label74.Location = New System.Drawing.Point(737, 216)
        Me.Label74.Name = "Label74"
        Me.HelpProvider1.SetShowHelp(Me.Label74, False)
        Me.Label74.Size = New System.Drawing.Size(165, 20)
        Me.Label74.TabIndex = 0
        Me.Label75.BackColor = System.Drawing.Color.LightCyan
        Me.Label75.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label75.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label75.Location = New System.Drawing.Point(642, 329)
        Me.Label75.Name = "Label75"
        Me.HelpProvider1.SetShowHelp(Me.Label75, False)
        Me.Label75.Size = New System.Drawing.Size(260, 20)
        Me.Label75.TabIndex = 0
        Me.Label76.BackColor = System.Drawing.Color.LightCyan
        Me.Label76.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label76.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label76.Location = New System.Drawing.Point(642, 348)
        Me.Label76.Name = "Label76"
        Me.HelpProvider1.SetShowHelp(Me.Label76, False)
        Me.Label76.Size = New System.Drawing.Size(260, 20)
        Me.Label76.TabIndex = 0
        Me.Label77.BackColor = System.Drawing.Color.LightCyan
        Me.Label77.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label77.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label77.Location = New System.Drawing.Point(642, 367)
        Me.Label77.Name = "Label77"
        Me.HelpProvider1.SetShowHelp(Me.Label77, False)
        Me.Label77.Size = New System.Drawing.Size(260, 20)
        Me.Label77.TabIndex = 0
        Me.Label78.BackColor = System.Drawing.Color.LightCyan
        Me.Label78.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label78.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label78.Location = New System.Drawing.Point(642, 386)
        Me.Label78.Name = "Label78"
        Me.HelpProvider1.SetShowHelp(Me.Label78, False)
        Me.Label78.Size = New System.Drawing.Size(260, 20)
        Me.Label78.TabIndex = 0
        Me.Label79.BackColor = System.Drawing.Color.LightCyan
        Me.Label79.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label79.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label79.Location = New System.Drawing.Point(562, 499)
        Me.Label79.Name = "Label79"
        Me.HelpProvider1.SetShowHelp(Me.Label79, False)
        Me.Label79.Size = New System.Drawing.Size(340, 20)
        Me.Label79.TabIndex = 0
        Me.Label80.BackColor = System.Drawing.Color.LightCyan
        Me.Label80.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label80.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label80.Location = New System.Drawing.Point(562, 518)
        Me.Label80.Name = "Label80"
        Me.HelpProvider1.SetShowHelp(Me.Label80, False)
        Me.Label80.Size = New System.Drawing.Size(340, 20)
        Me.Label80.TabIndex = 0
        Me.Number19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number19.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "\\", "", "-", "", "", "")
        Me.Number19.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number19.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number19.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number19.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number19.Format = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "\\", "", "-", "", "", "")
        Me.Number19.Location = New System.Drawing.Point(656, 102)
        Me.Number19.MaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.Number19.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number19.Name = "Number19"
        Me.Number19.ReadOnly = True
        Me.HelpProvider1.SetShowHelp(Me.Number19, False)
        Me.Number19.Size = New System.Drawing.Size(81, 20)
        Me.Number19.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number19.TabIndex = 0
        Me.Number19.TabStop = False
        Me.Number19.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number19.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.Number19.Value = Nothing
        Me.Number29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number29.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "\\", "", "-", "", "", "")
        Me.Number29.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number29.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number29.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number29.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number29.Format = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "\\", "", "-", "", "", "")
        Me.Number29.Location = New System.Drawing.Point(656, 121)
        Me.Number29.MaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.Number29.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number29.Name = "Number29"
        Me.Number29.ReadOnly = True
        Me.HelpProvider1.SetShowHelp(Me.Number29, False)
        Me.Number29.Size = New System.Drawing.Size(81, 20)
        Me.Number29.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number29.TabIndex = 0
        Me.Number29.TabStop = False
        Me.Number29.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number29.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.Number29.Value = Nothing
        Me.Number39.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number39.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "\\", "", "-", "", "", "")
        Me.Number39.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number39.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number39.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number39.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number39.Format = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "\\", "", "-", "", "", "")
        Me.Number39.Location = New System.Drawing.Point(656, 140)
        Me.Number39.MaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.Number39.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number39.Name = "Number39"
        Me.Number39.ReadOnly = True
        Me.HelpProvider1.SetShowHelp(Me.Number39, False)
        Me.Number39.Size = New System.Drawing.Size(81, 20)
        Me.Number39.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number39.TabIndex = 0
        Me.Number39.TabStop = False
        Me.Number39.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number39.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.Number39.Value = Nothing
        Me.Number49.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number49.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "\\", "", "-", "", "", "")
        Me.Number49.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number49.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number49.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number49.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number49.Format = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "\\", "", "-", "", "", "")
        Me.Number49.Location = New System.Drawing.Point(656, 159)
        Me.Number49.MaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.Number49.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number49.Name = "Number49"
        Me.Number49.ReadOnly = True
        Me.HelpProvider1.SetShowHelp(Me.Number49, False)
        Me.Number49.Size = New System.Drawing.Size(81, 20)
        Me.Number49.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number49.TabIndex = 0
        Me.Number49.TabStop = False
        Me.Number49.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number49.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.Number49.Value = Nothing
        Me.Number59.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number59.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "\\", "", "-", "", "", "")
        Me.Number59.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number59.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number59.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number59.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number59.Format = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "\\", "", "-", "", "", "")
        Me.Number59.Location = New System.Drawing.Point(656, 178)
        Me.Number59.MaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.Number59.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number59.Name = "Number59"
        Me.Number59.ReadOnly = True
        Me.HelpProvider1.SetShowHelp(Me.Number59, False)
        Me.Number59.Size = New System.Drawing.Size(81, 20)
        Me.Number59.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number59.TabIndex = 0
        Me.Number59.TabStop = False
        Me.Number59.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number59.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.Number59.Value = Nothing
        Me.Number69.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number69.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "\\", "", "-", "", "", "")
        Me.Number69.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number69.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number69.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number69.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number69.Format = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "\\", "", "-", "", "", "")
        Me.Number69.Location = New System.Drawing.Point(656, 197)
        Me.Number69.MaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.Number69.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number69.Name = "Number69"
        Me.Number69.ReadOnly = True
        Me.HelpProvider1.SetShowHelp(Me.Number69, False)
        Me.Number69.Size = New System.Drawing.Size(81, 20)
        Me.Number69.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number69.TabIndex = 0
        Me.Number69.TabStop = False
        Me.Number69.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number69.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.Number69.Value = Nothing
        Me.Number79.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number79.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "\\", "", "-", "", "", "")
        Me.Number79.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number79.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number79.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number79.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number79.Format = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "\\", "", "-", "", "", "")
        Me.Number79.Location = New System.Drawing.Point(656, 216)
        Me.Number79.MaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.Number79.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number79.Name = "Number79"
        Me.Number79.ReadOnly = True
        Me.HelpProvider1.SetShowHelp(Me.Number79, False)
        Me.Number79.Size = New System.Drawing.Size(81, 20)
        Me.Number79.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number79.TabIndex = 0
        Me.Number79.TabStop = False
        Me.Number79.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number79.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.Number79.Value = Nothing
        Me.Number89.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number89.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView9, "住宅礼金"))
        Me.Number89.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "\\", "", "-", "", "", "")
        Me.Number89.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number89.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number89.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number89.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number89.Format = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "\\", "", "-", "", "", "")
        Me.Number89.Location = New System.Drawing.Point(656, 235)
        Me.Number89.MaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.Number89.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number89.Name = "Number89"
        Me.Number89.ReadOnly = True
        Me.HelpProvider1.SetShowHelp(Me.Number89, False)
        Me.Number89.Size = New System.Drawing.Size(81, 20)
        Me.Number89.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number89.TabIndex = 0
        Me.Number89.TabStop = False
        Me.Number89.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number89.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.Number89.Value = Nothing
        Me.Label81.BackColor = System.Drawing.SystemColors.Control
        Me.Label81.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label81.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label81.Location = New System.Drawing.Point(692, 83)
        Me.Label81.Name = "Label81"
        Me.HelpProvider1.SetShowHelp(Me.Label81, False)
        Me.Label81.Size = New System.Drawing.Size(44, 16)
        Me.Label81.TabIndex = 0
        Me.Label81.Text = "ｹ月分）"
        Me.Label81.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label82.BackColor = System.Drawing.SystemColors.Control
        Me.Label82.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label82.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label82.Location = New System.Drawing.Point(663, 66)
        Me.Label82.Name = "Label82"
        Me.HelpProvider1.SetShowHelp(Me.Label82, False)
        Me.Label82.Size = New System.Drawing.Size(67, 16)
        Me.Label82.TabIndex = 0
        Me.Label82.Text = "礼金（千円）"
        Me.Label82.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label83.BackColor = System.Drawing.SystemColors.Control
        Me.Label83.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label83.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label83.Location = New System.Drawing.Point(656, 64)
        Me.Label83.Name = "Label83"
        Me.HelpProvider1.SetShowHelp(Me.Label83, False)
        Me.Label83.Size = New System.Drawing.Size(81, 39)
        Me.Label83.TabIndex = 0
        Me.Label83.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Number1.BackColor = System.Drawing.Color.LightCyan
        Me.Number1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView9, "住宅年数"))
        Me.Number1.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#0", "", "", "-", "", "", "")
        Me.Number1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number1.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number1.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number1.Format = New GrapeCity.Win.Input.NumberFormat("#0", "", "", "-", "", "", "")
        Me.Number1.Location = New System.Drawing.Point(112, 40)
        Me.Number1.MaxValue = New Decimal(New Integer() {50, 0, 0, 0})
        Me.Number1.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number1.Name = "Number1"
        Me.HelpProvider1.SetShowHelp(Me.Number1, False)
        Me.Number1.Size = New System.Drawing.Size(32, 20)
        Me.Number1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number1.TabIndex = 1
        Me.Number1.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.Number1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.Number1.Value = Nothing
        Me.Label84.AutoSize = True
        Me.Label84.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Label84.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label84.Location = New System.Drawing.Point(144, 44)
        Me.Label84.Name = "Label84"
        Me.HelpProvider1.SetShowHelp(Me.Label84, False)
        Me.Label84.Size = New System.Drawing.Size(86, 16)
        Me.Label84.TabIndex = 0
        Me.Label84.Text = "年ごとの上げ幅"
        Me.Label85.AutoSize = True
        Me.Label85.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Label85.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label85.Location = New System.Drawing.Point(264, 44)
        Me.Label85.Name = "Label85"
        Me.HelpProvider1.SetShowHelp(Me.Label85, False)
        Me.Label85.Size = New System.Drawing.Size(18, 16)
        Me.Label85.TabIndex = 0
        Me.Label85.Text = "％"
        Me.Number2.BackColor = System.Drawing.Color.LightCyan
        Me.Number2.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView9, "住宅上げ幅"))
        Me.Number2.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#0", "", "", "-", "", "", "")
        Me.Number2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number2.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number2.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number2.Format = New GrapeCity.Win.Input.NumberFormat("#0", "", "", "-", "", "", "")
        Me.Number2.Location = New System.Drawing.Point(232, 40)
        Me.Number2.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.Number2.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number2.Name = "Number2"
        Me.HelpProvider1.SetShowHelp(Me.Number2, False)
        Me.Number2.Size = New System.Drawing.Size(32, 20)
        Me.Number2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number2.TabIndex = 2
        Me.Number2.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.Number2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.Number2.Value = Nothing
        Me.Number101.BackColor = System.Drawing.Color.LightCyan
        Me.Number101.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView9, "施設年数"))
        Me.Number101.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#0", "", "", "-", "", "", "")
        Me.Number101.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number101.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number101.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number101.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number101.Format = New GrapeCity.Win.Input.NumberFormat("#0", "", "", "-", "", "", "")
        Me.Number101.Location = New System.Drawing.Point(112, 267)
        Me.Number101.MaxValue = New Decimal(New Integer() {50, 0, 0, 0})
        Me.Number101.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number101.Name = "Number101"
        Me.HelpProvider1.SetShowHelp(Me.Number101, False)
        Me.Number101.Size = New System.Drawing.Size(32, 20)
        Me.Number101.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number101.TabIndex = 101
        Me.Number101.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.Number101.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.Number101.Value = Nothing
        Me.Label86.AutoSize = True
        Me.Label86.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Label86.ImeMode = System.Windows.Forms.ImeMode.NoControl

    End Sub

End Class
