Partial Public Class LoanReturn
    Inherits System.Windows.Forms.Form

#Region " Windows フォーム デザイナで生成されたコード "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart2()
        'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
        'Windows フォーム デザイナを使用して変更できます。  
        'コード エディタを使って変更しないでください。
        Me.Number36.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#,###,###,##0", "\\", "", "-", "", "", "")
        Me.Number36.DropDown = New GrapeCity.Win.Input.DropDown(CType(GrapeCity.Win.Input.ButtonPosition.Right, GrapeCity.Win.Input.ButtonPosition), False, CType(GrapeCity.Win.Input.Visibility.NotShown, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.Number36.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number36.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number36.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number36.Format = New GrapeCity.Win.Input.NumberFormat("#,###,###,##0", "\\", "", "-", "", "", "")
        Me.Number36.Location = New System.Drawing.Point(8, 16)
        Me.Number36.MaxValue = New Decimal(New Integer() {1410065407, 2, 0, 0})
        Me.Number36.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number36.Name = "Number36"
        Me.Number36.ReadOnly = True
        Me.HelpProvider1.SetShowHelp(Me.Number36, False)
        Me.Number36.Size = New System.Drawing.Size(66, 20)
        Me.Number36.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(GrapeCity.Win.Input.ButtonPosition.Right, GrapeCity.Win.Input.ButtonPosition), False, CType(GrapeCity.Win.Input.Visibility.NotShown, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.Number36.TabIndex = 0
        Me.Number36.TabStop = False
        Me.Number36.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number36.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.Number36.Value = Nothing
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Label17)
        Me.GroupBox6.Controls.Add(Me.Number27)
        Me.GroupBox6.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GroupBox6.Location = New System.Drawing.Point(680, 328)
        Me.GroupBox6.Name = "GroupBox6"
        Me.HelpProvider1.SetShowHelp(Me.GroupBox6, False)
        Me.GroupBox6.Size = New System.Drawing.Size(112, 48)
        Me.GroupBox6.TabIndex = 0
        Me.GroupBox6.TabStop = False
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label17.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label17.Location = New System.Drawing.Point(80, 16)
        Me.Label17.Name = "Label17"
        Me.HelpProvider1.SetShowHelp(Me.Label17, False)
        Me.Label17.Size = New System.Drawing.Size(30, 20)
        Me.Label17.TabIndex = 0
        Me.Label17.Text = "千円"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Number27
        '
        Me.Number27.BackColor = System.Drawing.Color.PapayaWhip
        Me.Number27.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Number27.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView9, "住宅割賦金2"))
        Me.Number27.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#,###,###,##0", "\\", "", "-", "", "", "")
        Me.Number27.DropDown = New GrapeCity.Win.Input.DropDown(CType(GrapeCity.Win.Input.ButtonPosition.Right, GrapeCity.Win.Input.ButtonPosition), False, CType(GrapeCity.Win.Input.Visibility.NotShown, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.Number27.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number27.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number27.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number27.Format = New GrapeCity.Win.Input.NumberFormat("#,###,###,##0", "\\", "", "-", "", "", "")
        Me.Number27.Location = New System.Drawing.Point(8, 16)
        Me.Number27.MaxValue = New Decimal(New Integer() {1410065407, 2, 0, 0})
        Me.Number27.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number27.Name = "Number27"
        Me.Number27.ReadOnly = True
        Me.HelpProvider1.SetShowHelp(Me.Number27, False)
        Me.Number27.Size = New System.Drawing.Size(72, 20)
        Me.Number27.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(GrapeCity.Win.Input.ButtonPosition.Right, GrapeCity.Win.Input.ButtonPosition), False, CType(GrapeCity.Win.Input.Visibility.NotShown, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.Number27.TabIndex = 0
        Me.Number27.TabStop = False
        Me.Number27.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number27.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.Number27.Value = Nothing
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.Label18)
        Me.GroupBox9.Controls.Add(Me.Number37)
        Me.GroupBox9.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GroupBox9.Location = New System.Drawing.Point(680, 400)
        Me.GroupBox9.Name = "GroupBox9"
        Me.HelpProvider1.SetShowHelp(Me.GroupBox9, False)
        Me.GroupBox9.Size = New System.Drawing.Size(112, 48)
        Me.GroupBox9.TabIndex = 0
        Me.GroupBox9.TabStop = False
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label18.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label18.Location = New System.Drawing.Point(80, 16)
        Me.Label18.Name = "Label18"
        Me.HelpProvider1.SetShowHelp(Me.Label18, False)
        Me.Label18.Size = New System.Drawing.Size(30, 20)
        Me.Label18.TabIndex = 0
        Me.Label18.Text = "千円"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Number37
        '
        Me.Number37.BackColor = System.Drawing.Color.PapayaWhip
        Me.Number37.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Number37.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView9, "施設割賦金"))
        Me.Number37.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#,###,###,##0", "\\", "", "-", "", "", "")
        Me.Number37.DropDown = New GrapeCity.Win.Input.DropDown(CType(GrapeCity.Win.Input.ButtonPosition.Right, GrapeCity.Win.Input.ButtonPosition), False, CType(GrapeCity.Win.Input.Visibility.NotShown, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.Number37.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number37.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number37.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number37.Format = New GrapeCity.Win.Input.NumberFormat("#,###,###,##0", "\\", "", "-", "", "", "")
        Me.Number37.Location = New System.Drawing.Point(8, 16)
        Me.Number37.MaxValue = New Decimal(New Integer() {1410065407, 2, 0, 0})
        Me.Number37.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number37.Name = "Number37"
        Me.Number37.ReadOnly = True
        Me.HelpProvider1.SetShowHelp(Me.Number37, False)
        Me.Number37.Size = New System.Drawing.Size(72, 20)
        Me.Number37.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(GrapeCity.Win.Input.ButtonPosition.Right, GrapeCity.Win.Input.ButtonPosition), False, CType(GrapeCity.Win.Input.Visibility.NotShown, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.Number37.TabIndex = 0
        Me.Number37.TabStop = False
        Me.Number37.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number37.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.Number37.Value = Nothing
        '
        'Label19
        '
        Me.Label19.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label19.Location = New System.Drawing.Point(40, 272)
        Me.Label19.Name = "Label19"
        Me.HelpProvider1.SetShowHelp(Me.Label19, False)
        Me.Label19.Size = New System.Drawing.Size(40, 20)
        Me.Label19.TabIndex = 0
        Me.Label19.Text = "当初の"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label20
        '
        Me.Label20.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label20.Location = New System.Drawing.Point(40, 344)
        Me.Label20.Name = "Label20"
        Me.HelpProvider1.SetShowHelp(Me.Label20, False)
        Me.Label20.Size = New System.Drawing.Size(40, 20)
        Me.Label20.TabIndex = 0
        Me.Label20.Text = "その後"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label21
        '
        Me.Label21.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label21.Location = New System.Drawing.Point(16, 416)
        Me.Label21.Name = "Label21"
        Me.HelpProvider1.SetShowHelp(Me.Label21, False)
        Me.Label21.Size = New System.Drawing.Size(32, 20)
        Me.Label21.TabIndex = 0
        Me.Label21.Text = "施設"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label22
        '
        Me.Label22.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label22.Location = New System.Drawing.Point(272, 272)
        Me.Label22.Name = "Label22"
        Me.HelpProvider1.SetShowHelp(Me.Label22, False)
        Me.Label22.Size = New System.Drawing.Size(16, 20)
        Me.Label22.TabIndex = 0
        Me.Label22.Text = "×"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label23
        '
        Me.Label23.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label23.Location = New System.Drawing.Point(272, 344)
        Me.Label23.Name = "Label23"
        Me.HelpProvider1.SetShowHelp(Me.Label23, False)
        Me.Label23.Size = New System.Drawing.Size(16, 20)
        Me.Label23.TabIndex = 0
        Me.Label23.Text = "×"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label24
        '
        Me.Label24.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label24.Location = New System.Drawing.Point(272, 416)
        Me.Label24.Name = "Label24"
        Me.HelpProvider1.SetShowHelp(Me.Label24, False)
        Me.Label24.Size = New System.Drawing.Size(16, 20)
        Me.Label24.TabIndex = 0
        Me.Label24.Text = "×"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Number13
        '
        Me.Number13.BackColor = System.Drawing.Color.PapayaWhip
        Me.Number13.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Number13.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#,###,###,##0", "\\", "", "-", "", "", "")
        Me.Number13.DropDown = New GrapeCity.Win.Input.DropDown(CType(GrapeCity.Win.Input.ButtonPosition.Right, GrapeCity.Win.Input.ButtonPosition), False, CType(GrapeCity.Win.Input.Visibility.NotShown, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.Number13.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number13.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number13.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number13.Format = New GrapeCity.Win.Input.NumberFormat("#,###,###,##0", "\\", "", "-", "", "", "")
        Me.Number13.Location = New System.Drawing.Point(292, 256)
        Me.Number13.MaxValue = New Decimal(New Integer() {1410065407, 2, 0, 0})
        Me.Number13.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number13.Name = "Number13"
        Me.Number13.ReadOnly = True
        Me.HelpProvider1.SetShowHelp(Me.Number13, False)
        Me.Number13.Size = New System.Drawing.Size(70, 20)
        Me.Number13.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(GrapeCity.Win.Input.ButtonPosition.Right, GrapeCity.Win.Input.ButtonPosition), False, CType(GrapeCity.Win.Input.Visibility.NotShown, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.Number13.TabIndex = 0
        Me.Number13.TabStop = False
        Me.Number13.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number13.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.Number13.Value = Nothing
        '
        'PictureBox1
        '
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox1.Location = New System.Drawing.Point(290, 280)
        Me.PictureBox1.Name = "PictureBox1"
        Me.HelpProvider1.SetShowHelp(Me.PictureBox1, False)
        Me.PictureBox1.Size = New System.Drawing.Size(160, 1)
        Me.PictureBox1.TabIndex = 8
        Me.PictureBox1.TabStop = False
        '
        'Label25
        '
        Me.Label25.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label25.Location = New System.Drawing.Point(584, 272)
        Me.Label25.Name = "Label25"
        Me.HelpProvider1.SetShowHelp(Me.Label25, False)
        Me.Label25.Size = New System.Drawing.Size(96, 20)
        Me.Label25.TabIndex = 0
        Me.Label25.Text = "／月×１２ヶ月 ＝"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label26
        '
        Me.Label26.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label26.Location = New System.Drawing.Point(584, 344)
        Me.Label26.Name = "Label26"
        Me.HelpProvider1.SetShowHelp(Me.Label26, False)
        Me.Label26.Size = New System.Drawing.Size(96, 20)
        Me.Label26.TabIndex = 0
        Me.Label26.Text = "／月×１２ヶ月 ＝"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label27
        '
        Me.Label27.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label27.Location = New System.Drawing.Point(584, 416)
        Me.Label27.Name = "Label27"
        Me.HelpProvider1.SetShowHelp(Me.Label27, False)
        Me.Label27.Size = New System.Drawing.Size(96, 20)
        Me.Label27.TabIndex = 0
        Me.Label27.Text = "／月×１２ヶ月 ＝"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label28
        '
        Me.Label28.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label28.Location = New System.Drawing.Point(364, 256)
        Me.Label28.Name = "Label28"
        Me.HelpProvider1.SetShowHelp(Me.Label28, False)
        Me.Label28.Size = New System.Drawing.Size(32, 20)
        Me.Label28.TabIndex = 0
        Me.Label28.Text = "円　（"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Number14
        '
        Me.Number14.BackColor = System.Drawing.Color.PapayaWhip
        Me.Number14.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Number14.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#0.0", "", "", "-", "", "", "")
        Me.Number14.DropDown = New GrapeCity.Win.Input.DropDown(CType(GrapeCity.Win.Input.ButtonPosition.Right, GrapeCity.Win.Input.ButtonPosition), False, CType(GrapeCity.Win.Input.Visibility.NotShown, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.Number14.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number14.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number14.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number14.Format = New GrapeCity.Win.Input.NumberFormat("#0.0", "", "", "-", "", "", "")
        Me.Number14.Location = New System.Drawing.Point(396, 256)
        Me.Number14.MaxValue = New Decimal(New Integer() {999, 0, 0, 65536})
        Me.Number14.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number14.Name = "Number14"
        Me.Number14.ReadOnly = True
        Me.HelpProvider1.SetShowHelp(Me.Number14, False)
        Me.Number14.Size = New System.Drawing.Size(32, 20)
        Me.Number14.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(GrapeCity.Win.Input.ButtonPosition.Right, GrapeCity.Win.Input.ButtonPosition), False, CType(GrapeCity.Win.Input.Visibility.NotShown, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.Number14.TabIndex = 0
        Me.Number14.TabStop = False
        Me.Number14.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number14.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.Number14.Value = Nothing
        '
        'Label29
        '
        Me.Label29.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label29.Location = New System.Drawing.Point(428, 256)
        Me.Label29.Name = "Label29"
        Me.HelpProvider1.SetShowHelp(Me.Label29, False)
        Me.Label29.Size = New System.Drawing.Size(24, 20)
        Me.Label29.TabIndex = 0
        Me.Label29.Text = "％）"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox2
        '
        Me.PictureBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox2.Location = New System.Drawing.Point(290, 352)
        Me.PictureBox2.Name = "PictureBox2"
        Me.HelpProvider1.SetShowHelp(Me.PictureBox2, False)
        Me.PictureBox2.Size = New System.Drawing.Size(160, 1)
        Me.PictureBox2.TabIndex = 11
        Me.PictureBox2.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox3.Location = New System.Drawing.Point(290, 424)
        Me.PictureBox3.Name = "PictureBox3"
        Me.HelpProvider1.SetShowHelp(Me.PictureBox3, False)
        Me.PictureBox3.Size = New System.Drawing.Size(160, 1)
        Me.PictureBox3.TabIndex = 12
        Me.PictureBox3.TabStop = False
        '
        'Label30
        '
        Me.Label30.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label30.Location = New System.Drawing.Point(428, 328)
        Me.Label30.Name = "Label30"
        Me.HelpProvider1.SetShowHelp(Me.Label30, False)
        Me.Label30.Size = New System.Drawing.Size(24, 20)
        Me.Label30.TabIndex = 0
        Me.Label30.Text = "％）"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Number24
        '
        Me.Number24.BackColor = System.Drawing.Color.PapayaWhip
        Me.Number24.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Number24.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#0.0", "", "", "-", "", "", "")
        Me.Number24.DropDown = New GrapeCity.Win.Input.DropDown(CType(GrapeCity.Win.Input.ButtonPosition.Right, GrapeCity.Win.Input.ButtonPosition), False, CType(GrapeCity.Win.Input.Visibility.NotShown, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.Number24.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number24.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number24.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number24.Format = New GrapeCity.Win.Input.NumberFormat("#0.0", "", "", "-", "", "", "")
        Me.Number24.Location = New System.Drawing.Point(396, 328)
        Me.Number24.MaxValue = New Decimal(New Integer() {999, 0, 0, 65536})
        Me.Number24.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number24.Name = "Number24"
        Me.Number24.ReadOnly = True
        Me.HelpProvider1.SetShowHelp(Me.Number24, False)
        Me.Number24.Size = New System.Drawing.Size(32, 20)
        Me.Number24.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(GrapeCity.Win.Input.ButtonPosition.Right, GrapeCity.Win.Input.ButtonPosition), False, CType(GrapeCity.Win.Input.Visibility.NotShown, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.Number24.TabIndex = 0
        Me.Number24.TabStop = False
        Me.Number24.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number24.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.Number24.Value = Nothing
        '
        'Label31
        '
        Me.Label31.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label31.Location = New System.Drawing.Point(364, 328)
        Me.Label31.Name = "Label31"
        Me.HelpProvider1.SetShowHelp(Me.Label31, False)
        Me.Label31.Size = New System.Drawing.Size(32, 20)
        Me.Label31.TabIndex = 0
        Me.Label31.Text = "円　（"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Number23
        '
        Me.Number23.BackColor = System.Drawing.Color.PapayaWhip
        Me.Number23.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Number23.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#,###,###,##0", "\\", "", "-", "", "", "")
        Me.Number23.DropDown = New GrapeCity.Win.Input.DropDown(CType(GrapeCity.Win.Input.ButtonPosition.Right, GrapeCity.Win.Input.ButtonPosition), False, CType(GrapeCity.Win.Input.Visibility.NotShown, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.Number23.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number23.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number23.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number23.Format = New GrapeCity.Win.Input.NumberFormat("#,###,###,##0", "\\", "", "-", "", "", "")
        Me.Number23.Location = New System.Drawing.Point(292, 328)
        Me.Number23.MaxValue = New Decimal(New Integer() {1410065407, 2, 0, 0})
        Me.Number23.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number23.Name = "Number23"
        Me.Number23.ReadOnly = True
        Me.HelpProvider1.SetShowHelp(Me.Number23, False)
        Me.Number23.Size = New System.Drawing.Size(70, 20)
        Me.Number23.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(GrapeCity.Win.Input.ButtonPosition.Right, GrapeCity.Win.Input.ButtonPosition), False, CType(GrapeCity.Win.Input.Visibility.NotShown, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.Number23.TabIndex = 0
        Me.Number23.TabStop = False
        Me.Number23.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number23.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.Number23.Value = Nothing
        '
        'Label32
        '
        Me.Label32.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label32.Location = New System.Drawing.Point(428, 400)
        Me.Label32.Name = "Label32"
        Me.HelpProvider1.SetShowHelp(Me.Label32, False)
        Me.Label32.Size = New System.Drawing.Size(24, 20)
        Me.Label32.TabIndex = 0
        Me.Label32.Text = "％）"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Number34
        '
        Me.Number34.BackColor = System.Drawing.Color.PapayaWhip
        Me.Number34.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Number34.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#0.0", "", "", "-", "", "", "")
        Me.Number34.DropDown = New GrapeCity.Win.Input.DropDown(CType(GrapeCity.Win.Input.ButtonPosition.Right, GrapeCity.Win.Input.ButtonPosition), False, CType(GrapeCity.Win.Input.Visibility.NotShown, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.Number34.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number34.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number34.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number34.Format = New GrapeCity.Win.Input.NumberFormat("#0.0", "", "", "-", "", "", "")
        Me.Number34.Location = New System.Drawing.Point(396, 400)
        Me.Number34.MaxValue = New Decimal(New Integer() {999, 0, 0, 65536})
        Me.Number34.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number34.Name = "Number34"
        Me.Number34.ReadOnly = True
        Me.HelpProvider1.SetShowHelp(Me.Number34, False)
        Me.Number34.Size = New System.Drawing.Size(32, 20)
        Me.Number34.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(GrapeCity.Win.Input.ButtonPosition.Right, GrapeCity.Win.Input.ButtonPosition), False, CType(GrapeCity.Win.Input.Visibility.NotShown, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.Number34.TabIndex = 0
        Me.Number34.TabStop = False
        Me.Number34.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number34.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.Number34.Value = Nothing
        '
        'Label33
        '
        Me.Label33.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label33.Location = New System.Drawing.Point(364, 400)
        Me.Label33.Name = "Label33"
        Me.HelpProvider1.SetShowHelp(Me.Label33, False)
        Me.Label33.Size = New System.Drawing.Size(32, 20)
        Me.Label33.TabIndex = 0
        Me.Label33.Text = "円　（"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Number33
        '
        Me.Number33.BackColor = System.Drawing.Color.PapayaWhip
        Me.Number33.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Number33.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#,###,###,##0", "\\", "", "-", "", "", "")
        Me.Number33.DropDown = New GrapeCity.Win.Input.DropDown(CType(GrapeCity.Win.Input.ButtonPosition.Right, GrapeCity.Win.Input.ButtonPosition), False, CType(GrapeCity.Win.Input.Visibility.NotShown, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.Number33.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number33.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number33.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number33.Format = New GrapeCity.Win.Input.NumberFormat("#,###,###,##0", "\\", "", "-", "", "", "")
        Me.Number33.Location = New System.Drawing.Point(292, 400)
        Me.Number33.MaxValue = New Decimal(New Integer() {1410065407, 2, 0, 0})
        Me.Number33.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number33.Name = "Number33"
        Me.Number33.ReadOnly = True
        Me.HelpProvider1.SetShowHelp(Me.Number33, False)
        Me.Number33.Size = New System.Drawing.Size(70, 20)
        Me.Number33.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(GrapeCity.Win.Input.ButtonPosition.Right, GrapeCity.Win.Input.ButtonPosition), False, CType(GrapeCity.Win.Input.Visibility.NotShown, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.Number33.TabIndex = 0
        Me.Number33.TabStop = False
        Me.Number33.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number33.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.Number33.Value = Nothing
        '
        'Label34
        '
        Me.Label34.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label34.Location = New System.Drawing.Point(454, 272)
        Me.Label34.Name = "Label34"
        Me.HelpProvider1.SetShowHelp(Me.Label34, False)
        Me.Label34.Size = New System.Drawing.Size(16, 20)
        Me.Label34.TabIndex = 0
        Me.Label34.Text = "＝"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label35
        '
        Me.Label35.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label35.Location = New System.Drawing.Point(454, 344)
        Me.Label35.Name = "Label35"
        Me.HelpProvider1.SetShowHelp(Me.Label35, False)
        Me.Label35.Size = New System.Drawing.Size(16, 20)
        Me.Label35.TabIndex = 0
        Me.Label35.Text = "＝"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label36
        '
        Me.Label36.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label36.Location = New System.Drawing.Point(454, 416)
        Me.Label36.Name = "Label36"
        Me.HelpProvider1.SetShowHelp(Me.Label36, False)
        Me.Label36.Size = New System.Drawing.Size(16, 20)
        Me.Label36.TabIndex = 0
        Me.Label36.Text = "＝"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label37
        '
        Me.Label37.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label37.Location = New System.Drawing.Point(32, 464)
        Me.Label37.Name = "Label37"
        Me.HelpProvider1.SetShowHelp(Me.Label37, False)
        Me.Label37.Size = New System.Drawing.Size(512, 20)
        Me.Label37.TabIndex = 0
        Me.Label37.Text = "注）　建設期間中の利息、年利率及び百万円当たりの割賦金額については利用銀行により変動します。"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label38
        '
        Me.Label38.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label38.Location = New System.Drawing.Point(16, 256)
        Me.Label38.Name = "Label38"
        Me.HelpProvider1.SetShowHelp(Me.Label38, False)
        Me.Label38.Size = New System.Drawing.Size(32, 20)
        Me.Label38.TabIndex = 0
        Me.Label38.Text = "住宅"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label39
        '
        Me.Label39.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label39.Location = New System.Drawing.Point(102, 272)
        Me.Label39.Name = "Label39"
        Me.HelpProvider1.SetShowHelp(Me.Label39, False)
        Me.Label39.Size = New System.Drawing.Size(30, 20)
        Me.Label39.TabIndex = 0
        Me.Label39.Text = "年間"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Number11
        '
        Me.Number11.BackColor = System.Drawing.Color.PapayaWhip
        Me.Number11.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Number11.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#0", "", "", "-", "", "", "")
        Me.Number11.DropDown = New GrapeCity.Win.Input.DropDown(CType(GrapeCity.Win.Input.ButtonPosition.Right, GrapeCity.Win.Input.ButtonPosition), False, CType(GrapeCity.Win.Input.Visibility.NotShown, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.Number11.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number11.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number11.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number11.Format = New GrapeCity.Win.Input.NumberFormat("#0", "", "", "-", "", "", "")
        Me.Number11.Location = New System.Drawing.Point(76, 272)
        Me.Number11.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.Number11.MinValue = New Decimal(New Integer() {99, 0, 0, -2147483648})
        Me.Number11.Name = "Number11"
        Me.Number11.ReadOnly = True
        Me.HelpProvider1.SetShowHelp(Me.Number11, False)
        Me.Number11.Size = New System.Drawing.Size(24, 20)
        Me.Number11.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(GrapeCity.Win.Input.ButtonPosition.Right, GrapeCity.Win.Input.ButtonPosition), False, CType(GrapeCity.Win.Input.Visibility.NotShown, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.Number11.TabIndex = 0
        Me.Number11.TabStop = False
        Me.Number11.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number11.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.Number11.Value = Nothing
        '
        'Number21
        '
        Me.Number21.BackColor = System.Drawing.Color.PapayaWhip
        Me.Number21.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Number21.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#0", "", "", "-", "", "", "")
        Me.Number21.DropDown = New GrapeCity.Win.Input.DropDown(CType(GrapeCity.Win.Input.ButtonPosition.Right, GrapeCity.Win.Input.ButtonPosition), False, CType(GrapeCity.Win.Input.Visibility.NotShown, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.Number21.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number21.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number21.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number21.Format = New GrapeCity.Win.Input.NumberFormat("#0", "", "", "-", "", "", "")
        Me.Number21.Location = New System.Drawing.Point(76, 344)
        Me.Number21.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.Number21.MinValue = New Decimal(New Integer() {99, 0, 0, -2147483648})
        Me.Number21.Name = "Number21"
        Me.Number21.ReadOnly = True
        Me.HelpProvider1.SetShowHelp(Me.Number21, False)
        Me.Number21.Size = New System.Drawing.Size(24, 20)
        Me.Number21.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(GrapeCity.Win.Input.ButtonPosition.Right, GrapeCity.Win.Input.ButtonPosition), False, CType(GrapeCity.Win.Input.Visibility.NotShown, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.Number21.TabIndex = 0
        Me.Number21.TabStop = False
        Me.Number21.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number21.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.Number21.Value = Nothing
        '
        'Label40
        '
        Me.Label40.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label40.Location = New System.Drawing.Point(102, 344)
        Me.Label40.Name = "Label40"
        Me.HelpProvider1.SetShowHelp(Me.Label40, False)
        Me.Label40.Size = New System.Drawing.Size(30, 20)
        Me.Label40.TabIndex = 0
        Me.Label40.Text = "年間"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Number31
        '
        Me.Number31.BackColor = System.Drawing.Color.PapayaWhip
        Me.Number31.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Number31.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#0", "", "", "-", "", "", "")
        Me.Number31.DropDown = New GrapeCity.Win.Input.DropDown(CType(GrapeCity.Win.Input.ButtonPosition.Right, GrapeCity.Win.Input.ButtonPosition), False, CType(GrapeCity.Win.Input.Visibility.NotShown, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.Number31.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number31.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number31.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number31.Format = New GrapeCity.Win.Input.NumberFormat("#0", "", "", "-", "", "", "")
        Me.Number31.Location = New System.Drawing.Point(76, 416)
        Me.Number31.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.Number31.MinValue = New Decimal(New Integer() {99, 0, 0, -2147483648})
        Me.Number31.Name = "Number31"
        Me.Number31.ReadOnly = True
        Me.HelpProvider1.SetShowHelp(Me.Number31, False)
        Me.Number31.Size = New System.Drawing.Size(24, 20)
        Me.Number31.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(GrapeCity.Win.Input.ButtonPosition.Right, GrapeCity.Win.Input.ButtonPosition), False, CType(GrapeCity.Win.Input.Visibility.NotShown, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.Number31.TabIndex = 0
        Me.Number31.TabStop = False
        Me.Number31.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number31.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.Number31.Value = Nothing
        '
        'Label41
        '
        Me.Label41.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label41.Location = New System.Drawing.Point(102, 416)
        Me.Label41.Name = "Label41"
        Me.HelpProvider1.SetShowHelp(Me.Label41, False)
        Me.Label41.Size = New System.Drawing.Size(30, 20)
        Me.Label41.TabIndex = 0
        Me.Label41.Text = "年間"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label42
        '
        Me.Label42.BackColor = System.Drawing.SystemColors.Control
        Me.Label42.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label42.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label42.Location = New System.Drawing.Point(48, 64)
        Me.Label42.Name = "Label42"
        Me.HelpProvider1.SetShowHelp(Me.Label42, False)
        Me.Label42.Size = New System.Drawing.Size(203, 24)
        Me.Label42.TabIndex = 0
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label43
        '
        Me.Label43.BackColor = System.Drawing.SystemColors.Control
        Me.Label43.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label43.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label43.Location = New System.Drawing.Point(250, 64)
        Me.Label43.Name = "Label43"
        Me.HelpProvider1.SetShowHelp(Me.Label43, False)
        Me.Label43.Size = New System.Drawing.Size(133, 24)
        Me.Label43.TabIndex = 0
        Me.Label43.Text = "住宅（千円）"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label44
        '
        Me.Label44.BackColor = System.Drawing.SystemColors.Control
        Me.Label44.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label44.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label44.Location = New System.Drawing.Point(382, 64)
        Me.Label44.Name = "Label44"
        Me.HelpProvider1.SetShowHelp(Me.Label44, False)
        Me.Label44.Size = New System.Drawing.Size(133, 24)
        Me.Label44.TabIndex = 0
        Me.Label44.Text = "施設（千円）"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label45
        '
        Me.Label45.BackColor = System.Drawing.SystemColors.Control
        Me.Label45.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label45.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label45.Location = New System.Drawing.Point(514, 64)
        Me.Label45.Name = "Label45"
        Me.HelpProvider1.SetShowHelp(Me.Label45, False)
        Me.Label45.Size = New System.Drawing.Size(133, 24)
        Me.Label45.TabIndex = 0
        Me.Label45.Text = "自己資金工事分（千円）"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label46
        '
        Me.Label46.BackColor = System.Drawing.SystemColors.Control
        Me.Label46.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label46.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label46.Location = New System.Drawing.Point(646, 64)
        Me.Label46.Name = "Label46"
        Me.HelpProvider1.SetShowHelp(Me.Label46, False)
    End Sub

#End Region

End Class
