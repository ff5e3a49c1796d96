Partial Public Class RentPlan
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        '
        'Number78
        '
        Me.Number78.MinValue = 0
        Me.Number78.Name = "Number78"
        Me.Number78.ReadOnly = True
        Me.HelpProvider1.SetShowHelp(Me.Number78, False)
        Me.Number78.Size = New System.Drawing.Size(81, 20)
        Me.Number78.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Auto, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number78.TabIndex = 0
        Me.Number78.TabStop = False
        Me.Number78.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number78.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.Number78.Value = Nothing
        '
        'Number88
        '
        Me.Number88.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number88.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView9, "住宅敷金"))
        Me.Number88.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "\\", "", "-", "", "", "")
        Me.Number88.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Auto, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number88.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number88.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number88.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number88.Format = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "\\", "", "-", "", "", "")
        Me.Number88.Location = New System.Drawing.Point(576, 235)
        Me.Number88.MaxValue = 9999999
        Me.Number88.MinValue = 0
        Me.Number88.Name = "Number88"
        Me.Number88.ReadOnly = True
        Me.HelpProvider1.SetShowHelp(Me.Number88, False)
        Me.Number88.Size = New System.Drawing.Size(81, 20)
        Me.Number88.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Auto, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number88.TabIndex = 0
        Me.Number88.TabStop = False
        Me.Number88.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number88.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.Number88.Value = Nothing
        '
        'Edit20
        '
        Me.Edit20.BackColor = System.Drawing.Color.LightCyan
        Me.Edit20.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Edit20.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView1, "備考1"))
        Me.Edit20.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Edit20.ImeMode = System.Windows.Forms.ImeMode.On
        Me.Edit20.Location = New System.Drawing.Point(737, 103)
        Me.Edit20.MaxLength = 14
        Me.Edit20.Name = "Edit20"
        Me.HelpProvider1.SetShowHelp(Me.Edit20, False)
        Me.Edit20.Size = New System.Drawing.Size(158, 18)
        Me.Edit20.TabIndex = 20
        Me.Edit20.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.Edit20.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'Edit30
        '
        Me.Edit30.BackColor = System.Drawing.Color.LightCyan
        Me.Edit30.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Edit30.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView1, "備考2"))
        Me.Edit30.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Edit30.ImeMode = System.Windows.Forms.ImeMode.On
        Me.Edit30.Location = New System.Drawing.Point(737, 122)
        Me.Edit30.MaxLength = 14
        Me.Edit30.Name = "Edit30"
        Me.HelpProvider1.SetShowHelp(Me.Edit30, False)
        Me.Edit30.Size = New System.Drawing.Size(158, 18)
        Me.Edit30.TabIndex = 30
        Me.Edit30.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.Edit30.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'Edit40
        '
        Me.Edit40.BackColor = System.Drawing.Color.LightCyan
        Me.Edit40.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Edit40.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView1, "備考3"))
        Me.Edit40.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Edit40.ImeMode = System.Windows.Forms.ImeMode.On
        Me.Edit40.Location = New System.Drawing.Point(737, 141)
        Me.Edit40.MaxLength = 14
        Me.Edit40.Name = "Edit40"
        Me.HelpProvider1.SetShowHelp(Me.Edit40, False)
        Me.Edit40.Size = New System.Drawing.Size(158, 18)
        Me.Edit40.TabIndex = 40
        Me.Edit40.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.Edit40.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'Edit50
        '
        Me.Edit50.BackColor = System.Drawing.Color.LightCyan
        Me.Edit50.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Edit50.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView1, "備考4"))
        Me.Edit50.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Edit50.ImeMode = System.Windows.Forms.ImeMode.On
        Me.Edit50.Location = New System.Drawing.Point(737, 160)
        Me.Edit50.MaxLength = 14
        Me.Edit50.Name = "Edit50"
        Me.HelpProvider1.SetShowHelp(Me.Edit50, False)
        Me.Edit50.Size = New System.Drawing.Size(158, 18)
        Me.Edit50.TabIndex = 50
        Me.Edit50.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.Edit50.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'Edit60
        '
        Me.Edit60.BackColor = System.Drawing.Color.LightCyan
        Me.Edit60.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Edit60.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView1, "備考5"))
        Me.Edit60.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Edit60.ImeMode = System.Windows.Forms.ImeMode.On
        Me.Edit60.Location = New System.Drawing.Point(737, 179)
        Me.Edit60.MaxLength = 14
        Me.Edit60.Name = "Edit60"
        Me.HelpProvider1.SetShowHelp(Me.Edit60, False)
        Me.Edit60.Size = New System.Drawing.Size(158, 18)
        Me.Edit60.TabIndex = 60
        Me.Edit60.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.Edit60.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'Edit70
        '
        Me.Edit70.BackColor = System.Drawing.Color.LightCyan
        Me.Edit70.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Edit70.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView1, "備考6"))
        Me.Edit70.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Edit70.ImeMode = System.Windows.Forms.ImeMode.On
        Me.Edit70.Location = New System.Drawing.Point(737, 198)
        Me.Edit70.MaxLength = 14
        Me.Edit70.Name = "Edit70"
        Me.HelpProvider1.SetShowHelp(Me.Edit70, False)
        Me.Edit70.Size = New System.Drawing.Size(158, 18)
        Me.Edit70.TabIndex = 70
        Me.Edit70.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.Edit70.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'Edit80
        '
        Me.Edit80.BackColor = System.Drawing.Color.LightCyan
        Me.Edit80.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Edit80.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView1, "備考7"))
        Me.Edit80.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Edit80.ImeMode = System.Windows.Forms.ImeMode.On
        Me.Edit80.Location = New System.Drawing.Point(737, 217)
        Me.Edit80.MaxLength = 14
        Me.Edit80.Name = "Edit80"
        Me.HelpProvider1.SetShowHelp(Me.Edit80, False)
        Me.Edit80.Size = New System.Drawing.Size(158, 18)
        Me.Edit80.TabIndex = 80
        Me.Edit80.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.Edit80.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.SystemColors.Window
        Me.Label18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label18.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label18.Location = New System.Drawing.Point(736, 235)
        Me.Label18.Name = "Label18"
        Me.HelpProvider1.SetShowHelp(Me.Label18, False)
        Me.Label18.Size = New System.Drawing.Size(166, 20)
        Me.Label18.TabIndex = 0
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Number111
        '
        Me.Number111.BackColor = System.Drawing.Color.LightCyan
        Me.Number111.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number111.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView2, "階数1"))
        Me.Number111.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##0", "", "", "-", "", "", "")
        Me.Number111.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Auto, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number111.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number111.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number111.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number111.Format = New GrapeCity.Win.Input.NumberFormat("##0", "", "", "-", "", "", "")
        Me.Number111.Location = New System.Drawing.Point(16, 329)
        Me.Number111.MaxValue = 999
        Me.Number111.MinValue = 0
        Me.Number111.Name = "Number111"
        Me.HelpProvider1.SetShowHelp(Me.Number111, False)
        Me.Number111.Size = New System.Drawing.Size(49, 20)
        Me.Number111.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Auto, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number111.TabIndex = 111
        Me.Number111.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number111.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.Number111.Value = Nothing
        '
        'DataView2
        '
        Me.DataView2.Table = Me.dsManagePlan.TABLE2
        '
        'Edit112
        '
        Me.Edit112.BackColor = System.Drawing.Color.LightCyan
        Me.Edit112.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Edit112.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView2, "用途1"))
        Me.Edit112.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Edit112.Location = New System.Drawing.Point(70, 330)
        Me.Edit112.MaxLength = 9
        Me.Edit112.Name = "Edit112"
        Me.HelpProvider1.SetShowHelp(Me.Edit112, False)
        Me.Edit112.Size = New System.Drawing.Size(98, 18)
        Me.Edit112.TabIndex = 112
        Me.Edit112.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.Edit112.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'Number113
        '
        Me.Number113.BackColor = System.Drawing.Color.LightCyan
        Me.Number113.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number113.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView2, "床面積1"))
        Me.Number113.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("###,##0.00", "", "", "-", "", "", "")
        Me.Number113.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Auto, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number113.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number113.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number113.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number113.Format = New GrapeCity.Win.Input.NumberFormat("###,##0.00", "", "", "-", "", "", "")
        Me.Number113.Location = New System.Drawing.Point(168, 329)
        Me.Number113.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 131072})
        Me.Number113.MinValue = 0
        Me.Number113.Name = "Number113"
        Me.HelpProvider1.SetShowHelp(Me.Number113, False)
        Me.Number113.Size = New System.Drawing.Size(75, 20)
        Me.Number113.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Auto, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number113.TabIndex = 113
        Me.Number113.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number113.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.Number113.Value = Nothing
        '
        'Number114
        '
        Me.Number114.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number114.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "\\", "", "-", "", "", "")
        Me.Number114.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Auto, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number114.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number114.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number114.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number114.Format = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "\\", "", "-", "", "", "")
        Me.Number114.Location = New System.Drawing.Point(242, 329)
        Me.Number114.MaxValue = 9999999
        Me.Number114.MinValue = 0
        Me.Number114.Name = "Number114"
        Me.Number114.ReadOnly = True
        Me.HelpProvider1.SetShowHelp(Me.Number114, False)
        Me.Number114.Size = New System.Drawing.Size(81, 20)
        Me.Number114.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Auto, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number114.TabIndex = 0
        Me.Number114.TabStop = False
        Me.Number114.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number114.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.Number114.Value = Nothing
        '
        'Number115
        '
        Me.Number115.BackColor = System.Drawing.Color.LightCyan
        Me.Number115.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number115.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView2, "賃貸料1"))
        Me.Number115.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "\\", "", "-", "", "", "")
        Me.Number115.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Auto, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number115.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number115.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number115.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number115.Format = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "\\", "", "-", "", "", "")
        Me.Number115.Location = New System.Drawing.Point(322, 329)
        Me.Number115.MaxValue = 9999999
        Me.Number115.MinValue = 0
        Me.Number115.Name = "Number115"
        Me.HelpProvider1.SetShowHelp(Me.Number115, False)
        Me.Number115.Size = New System.Drawing.Size(81, 20)
        Me.Number115.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Auto, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number115.TabIndex = 115
        Me.Number115.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number115.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.Number115.Value = Nothing
        '
        'Number116
        '
        Me.Number116.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number116.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "\\", "", "-", "", "", "")
        Me.Number116.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Auto, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number116.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number116.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number116.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number116.Format = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "\\", "", "-", "", "", "")
        Me.Number116.Location = New System.Drawing.Point(402, 329)
        Me.Number116.MaxValue = 9999999
        Me.Number116.MinValue = 0
        Me.Number116.Name = "Number116"
        Me.Number116.ReadOnly = True
        Me.HelpProvider1.SetShowHelp(Me.Number116, False)
        Me.Number116.Size = New System.Drawing.Size(81, 20)
        Me.Number116.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Auto, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number116.TabIndex = 0
        Me.Number116.TabStop = False
        Me.Number116.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number116.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.Number116.Value = Nothing
        '
        'Number117
        '
        Me.Number117.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number117.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "\\", "", "-", "", "", "")
        Me.Number117.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Auto, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number117.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number117.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number117.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number117.Format = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "\\", "", "-", "", "", "")
        Me.Number117.Location = New System.Drawing.Point(482, 329)
        Me.Number117.MaxValue = 9999999
        Me.Number117.MinValue = 0
        Me.Number117.Name = "Number117"
        Me.Number117.ReadOnly = True
        Me.HelpProvider1.SetShowHelp(Me.Number117, False)
        Me.Number117.Size = New System.Drawing.Size(81, 20)
        Me.Number117.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Auto, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number117.TabIndex = 0
        Me.Number117.TabStop = False
        Me.Number117.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number117.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.Number117.Value = Nothing
        '
        'Number118
        '
        Me.Number118.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number118.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "\\", "", "-", "", "", "")
        Me.Number118.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Auto, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number118.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number118.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number118.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number118.Format = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "\\", "", "-", "", "", "")
        Me.Number118.Location = New System.Drawing.Point(562, 329)
        Me.Number118.MaxValue = 9999999
        Me.Number118.MinValue = 0
        Me.Number118.Name = "Number118"
        Me.Number118.ReadOnly = True
        Me.HelpProvider1.SetShowHelp(Me.Number118, False)
        Me.Number118.Size = New System.Drawing.Size(81, 20)
        Me.Number118.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Auto, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number118.TabIndex = 0
        Me.Number118.TabStop = False
        Me.Number118.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number118.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.Number118.Value = Nothing
        '
        'Edit119
        '
        Me.Edit119.BackColor = System.Drawing.Color.LightCyan
        Me.Edit119.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Edit119.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView2, "備考1"))
        Me.Edit119.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Edit119.ImeMode = System.Windows.Forms.ImeMode.On
        Me.Edit119.Location = New System.Drawing.Point(648, 330)
        Me.Edit119.MaxLength = 16
        Me.Edit119.Name = "Edit119"
        Me.HelpProvider1.SetShowHelp(Me.Edit119, False)
        Me.Edit119.Size = New System.Drawing.Size(248, 18)
        Me.Edit119.TabIndex = 119
        Me.Edit119.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.Edit119.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.SystemColors.Control
        Me.Label19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label19.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label19.Location = New System.Drawing.Point(16, 291)
        Me.Label19.Name = "Label19"
        Me.HelpProvider1.SetShowHelp(Me.Label19, False)
        Me.Label19.Size = New System.Drawing.Size(49, 39)
        Me.Label19.TabIndex = 0
        Me.Label19.Text = "階数"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.SystemColors.Control
        Me.Label20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label20.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label20.Location = New System.Drawing.Point(64, 291)
        Me.Label20.Name = "Label20"
        Me.HelpProvider1.SetShowHelp(Me.Label20, False)
        Me.Label20.Size = New System.Drawing.Size(105, 39)
        Me.Label20.TabIndex = 0
        Me.Label20.Text = "用　途"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.SystemColors.Control
        Me.Label21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label21.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label21.Location = New System.Drawing.Point(168, 291)
        Me.Label21.Name = "Label21"
        Me.HelpProvider1.SetShowHelp(Me.Label21, False)
        Me.Label21.Size = New System.Drawing.Size(75, 39)
        Me.Label21.TabIndex = 0
        Me.Label21.Text = "専用床面積（m2）"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.SystemColors.Control
        Me.Label22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label22.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label22.Location = New System.Drawing.Point(242, 291)
        Me.Label22.Name = "Label22"
        Me.HelpProvider1.SetShowHelp(Me.Label22, False)
        Me.Label22.Size = New System.Drawing.Size(81, 39)
        Me.Label22.TabIndex = 0
        Me.Label22.Text = "専用床面積当たり賃貸料 （円）"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.SystemColors.Control
        Me.Label23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label23.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label23.Location = New System.Drawing.Point(322, 310)
        Me.Label23.Name = "Label23"
        Me.HelpProvider1.SetShowHelp(Me.Label23, False)
        Me.Label23.Size = New System.Drawing.Size(81, 20)
        Me.Label23.TabIndex = 0
        Me.Label23.Text = "月額（千円）"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.SystemColors.Control
        Me.Label24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label24.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label24.Location = New System.Drawing.Point(322, 291)
        Me.Label24.Name = "Label24"
        Me.HelpProvider1.SetShowHelp(Me.Label24, False)
        Me.Label24.Size = New System.Drawing.Size(161, 20)
        Me.Label24.TabIndex = 0
        Me.Label24.Text = "施設賃貸料収入"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.SystemColors.Control
        Me.Label25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label25.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label25.Location = New System.Drawing.Point(402, 310)
        Me.Label25.Name = "Label25"
        Me.HelpProvider1.SetShowHelp(Me.Label25, False)
        Me.Label25.Size = New System.Drawing.Size(81, 20)
        Me.Label25.TabIndex = 0
        Me.Label25.Text = "年額（千円）"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.SystemColors.Control
        Me.Label26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label26.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label26.Location = New System.Drawing.Point(482, 291)
        Me.Label26.Name = "Label26"
        Me.HelpProvider1.SetShowHelp(Me.Label26, False)
        Me.Label26.Size = New System.Drawing.Size(81, 39)
        Me.Label26.TabIndex = 0
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.SystemColors.Control
        Me.Label27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label27.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label27.Location = New System.Drawing.Point(562, 291)
        Me.Label27.Name = "Label27"
        Me.HelpProvider1.SetShowHelp(Me.Label27, False)
        Me.Label27.Size = New System.Drawing.Size(81, 39)
        Me.Label27.TabIndex = 0
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label28
        '
        Me.Label28.BackColor = System.Drawing.SystemColors.Control
        Me.Label28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label28.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label28.Location = New System.Drawing.Point(642, 291)
        Me.Label28.Name = "Label28"
        Me.HelpProvider1.SetShowHelp(Me.Label28, False)
        Me.Label28.Size = New System.Drawing.Size(260, 39)
        Me.Label28.TabIndex = 0
        Me.Label28.Text = "備　　考"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Number121
        '
        Me.Number121.BackColor = System.Drawing.Color.LightCyan
        Me.Number121.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number121.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView2, "階数2"))
        Me.Number121.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("##0", "", "", "-", "", "", "")
        Me.Number121.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Auto, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number121.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number121.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number121.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number121.Format = New GrapeCity.Win.Input.NumberFormat("##0", "", "", "-", "", "", "")
        Me.Number121.Location = New System.Drawing.Point(16, 348)
        Me.Number121.MaxValue = 999
        Me.Number121.MinValue = 0
        Me.Number121.Name = "Number121"
        Me.HelpProvider1.SetShowHelp(Me.Number121, False)
        Me.Number121.Size = New System.Drawing.Size(49, 20)
        Me.Number121.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Auto, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number121.TabIndex = 121
        Me.Number121.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number121.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.Number121.Value = Nothing
        '
        'Edit122
        '
        Me.Edit122.BackColor = System.Drawing.Color.LightCyan
        Me.Edit122.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Edit122.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView2, "用途2"))
        Me.Edit122.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Edit122.Location = New System.Drawing.Point(70, 349)
        Me.Edit122.MaxLength = 9
        Me.Edit122.Name = "Edit122"
        Me.HelpProvider1.SetShowHelp(Me.Edit122, False)
        Me.Edit122.Size = New System.Drawing.Size(98, 18)
        Me.Edit122.TabIndex = 122
        Me.Edit122.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.Edit122.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'Number123
        '
        Me.Number123.BackColor = System.Drawing.Color.LightCyan
        Me.Number123.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number123.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView2, "床面積2"))
        Me.Number123.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("###,##0.00", "", "", "-", "", "", "")
        Me.Number123.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Auto, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number123.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number123.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number123.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number123.Format = New GrapeCity.Win.Input.NumberFormat("###,##0.00", "", "", "-", "", "", "")
        Me.Number123.Location = New System.Drawing.Point(168, 348)
        Me.Number123.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 131072})
        Me.Number123.MinValue = 0
        Me.Number123.Name = "Number123"
        Me.HelpProvider1.SetShowHelp(Me.Number123, False)
        Me.Number123.Size = New System.Drawing.Size(75, 20)
        Me.Number123.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Auto, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number123.TabIndex = 123
        Me.Number123.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number123.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.Number123.Value = Nothing
        '
        'Number124
        '
        Me.Number124.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number124.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "\\", "", "-", "", "", "")
        Me.Number124.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Auto, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number124.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number124.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number124.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number124.Format = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "\\", "", "-", "", "", "")
        Me.Number124.Location = New System.Drawing.Point(242, 348)
        Me.Number124.MaxValue = 9999999
        Me.Number124.MinValue = 0
        Me.Number124.Name = "Number124"
        Me.Number124.ReadOnly = True
        Me.HelpProvider1.SetShowHelp(Me.Number124, False)
        Me.Number124.Size = New System.Drawing.Size(81, 20)
        Me.Number124.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Auto, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number124.TabIndex = 0
        Me.Number124.TabStop = False
        Me.Number124.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number124.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.Number124.Value = Nothing
        '
        'Number125
        '
        Me.Number125.BackColor = System.Drawing.Color.LightCyan
        Me.Number125.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number125.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView2, "賃貸料2"))
        Me.Number125.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "\\", "", "-", "", "", "")
        Me.Number125.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Auto, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number125.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number125.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number125.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number125.Format = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "\\", "", "-", "", "", "")
        Me.Number125.Location = New System.Drawing.Point(322, 348)
        Me.Number125.MaxValue = 9999999
        Me.Number125.MinValue = 0
        Me.Number125.Name = "Number125"
        Me.HelpProvider1.SetShowHelp(Me.Number125, False)
        Me.Number125.Size = New System.Drawing.Size(81, 20)
        Me.Number125.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Auto, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number125.TabIndex = 125
        Me.Number125.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number125.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.Number125.Value = Nothing
        '
        'Number126
        '
        Me.Number126.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number126.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "\\", "", "-", "", "", "")
        Me.Number126.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Auto, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number126.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number126.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number126.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number126.Format = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "\\", "", "-", "", "", "")
        Me.Number126.Location = New System.Drawing.Point(402, 348)
        Me.Number126.MaxValue = 9999999
        Me.Number126.MinValue = 0
        Me.Number126.Name = "Number126"
        Me.Number126.ReadOnly = True
        Me.HelpProvider1.SetShowHelp(Me.Number126, False)
        Me.Number126.Size = New System.Drawing.Size(81, 20)
        Me.Number126.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Auto, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number126.TabIndex = 0
        Me.Number126.TabStop = False
        Me.Number126.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number126.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.Number126.Value = Nothing
        '
        'Number127
        '
        Me.Number127.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number127.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "\\", "", "-", "", "", "")
        Me.Number127.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Auto, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number127.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number127.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number127.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number127.Format = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "\\", "", "-", "", "", "")
        Me.Number127.Location = New System.Drawing.Point(482, 348)
        Me.Number127.MaxValue = 9999999
        Me.Number127.MinValue = 0
        Me.Number127.Name = "Number127"
        Me.Number127.ReadOnly = True
        Me.HelpProvider1.SetShowHelp(Me.Number127, False)
        Me.Number127.Size = New System.Drawing.Size(81, 20)
        Me.Number127.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Auto, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number127.TabIndex = 0
        Me.Number127.TabStop = False
        Me.Number127.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number127.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.Number127.Value = Nothing
        '
        'Number128
        '
        Me.Number128.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number128.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "\\", "", "-", "", "", "")
        Me.Number128.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Auto, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number128.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number128.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number128.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number128.Format = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "\\", "", "-", "", "", "")
    End Sub
End Class
