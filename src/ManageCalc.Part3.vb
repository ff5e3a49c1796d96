Option Strict Off
Option Explicit On

Partial Public Class ManageCalc
    Inherits System.Windows.Forms.Form

#Region "Windows フォーム デザイナで生成されたコード "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart3()
        '
        'OleDbUpdateCommand2
        '
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_算式B51", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "算式B5", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_算式B6", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "算式B6", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_算式B61", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "算式B6", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_算式B7", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "算式B7", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_算式B71", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "算式B7", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_管理係数", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "管理係数", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_管理係数1", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "管理係数", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_計上", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "計上", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_計上1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "計上", System.Data.DataRowVersion.Original, Nothing))
        '
        'LabelKeijo1
        '
        Me.LabelKeijo1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView8, "計上"))
        Me.LabelKeijo1.ForeColor = System.Drawing.Color.FloralWhite
        Me.LabelKeijo1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LabelKeijo1.Location = New System.Drawing.Point(40, 136)
        Me.LabelKeijo1.Name = "LabelKeijo1"
        Me.HelpProvider1.SetShowHelp(Me.LabelKeijo1, False)
        Me.LabelKeijo1.Size = New System.Drawing.Size(16, 16)
        Me.LabelKeijo1.TabIndex = 0
        '
        'HelpProvider1
        '
        Me.HelpProvider1.HelpNamespace = "ManagePlan.chm"
        '
        'Button2
        '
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
        '
        'Label4
        '
        Me.Label4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label4.Location = New System.Drawing.Point(432, 48)
        Me.Label4.Name = "Label4"
        Me.HelpProvider1.SetShowHelp(Me.Label4, False)
        Me.Label4.Size = New System.Drawing.Size(24, 14)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "100"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Number22
        '
        Me.Number22.BackColor = System.Drawing.Color.LightCyan
        Me.Number22.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView1, "家賃収入管理係数"))
        Me.Number22.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#0.00", "", "", "-", "", "", "")
        Me.Number22.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number22.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number22.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number22.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number22.Format = New GrapeCity.Win.Input.NumberFormat("#0.00", "", "", "-", "", "", "")
        Me.Number22.Location = New System.Drawing.Point(416, 16)
        Me.Number22.MaxValue = New Decimal(New Integer() {9999, 0, 0, 131072})
        Me.Number22.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number22.Name = "Number22"
        Me.HelpProvider1.SetShowHelp(Me.Number22, False)
        Me.Number22.Size = New System.Drawing.Size(56, 20)
        Me.Number22.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number22.TabIndex = 22
        Me.Number22.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number22.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.Number22.Value = Nothing
        '
        'DataView1
        '
        Me.DataView1.Table = Me.dsManagePlan.TABLE1
        '
        'PictureBox2
        '
        Me.PictureBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox2.Location = New System.Drawing.Point(416, 40)
        Me.PictureBox2.Name = "PictureBox2"
        Me.HelpProvider1.SetShowHelp(Me.PictureBox2, False)
        Me.PictureBox2.Size = New System.Drawing.Size(54, 1)
        Me.PictureBox2.TabIndex = 18
        Me.PictureBox2.TabStop = False
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Label7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label7.Location = New System.Drawing.Point(192, 32)
        Me.Label7.Name = "Label7"
        Me.HelpProvider1.SetShowHelp(Me.Label7, False)
        Me.Label7.Size = New System.Drawing.Size(88, 20)
        Me.Label7.TabIndex = 0
        Me.Label7.Text = "家賃収入合計"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Number21
        '
        Me.Number21.BackColor = System.Drawing.Color.PapayaWhip
        Me.Number21.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Number21.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("###,###,##0", "\\", "", "\\-", "", "", "")
        Me.Number21.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number21.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number21.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number21.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number21.Format = New GrapeCity.Win.Input.NumberFormat("###,###,##0", "\\", "", "\\-", "", "", "")
        Me.Number21.Location = New System.Drawing.Point(280, 32)
        Me.Number21.MaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.Number21.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number21.Name = "Number21"
        Me.Number21.ReadOnly = True
        Me.HelpProvider1.SetShowHelp(Me.Number21, False)
        Me.Number21.Size = New System.Drawing.Size(80, 20)
        Me.Number21.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number21.TabIndex = 0
        Me.Number21.TabStop = False
        Me.Number21.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.Number21.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.Number21.Value = Nothing
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Label8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label8.Location = New System.Drawing.Point(360, 32)
        Me.Label8.Name = "Label8"
        Me.HelpProvider1.SetShowHelp(Me.Label8, False)
        Me.Label8.Size = New System.Drawing.Size(56, 20)
        Me.Label8.TabIndex = 0
        Me.Label8.Text = "千円　×"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Label9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label9.Location = New System.Drawing.Point(480, 32)
        Me.Label9.Name = "Label9"
        Me.HelpProvider1.SetShowHelp(Me.Label9, False)
        Me.Label9.Size = New System.Drawing.Size(96, 20)
        Me.Label9.TabIndex = 0
        Me.Label9.Text = "＝ 年次管理費"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Number23
        '
        Me.Number23.BackColor = System.Drawing.Color.PapayaWhip
        Me.Number23.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Number23.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("###,###,##0", "\\", "", "-", "", "", "")
        Me.Number23.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number23.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number23.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number23.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number23.Format = New GrapeCity.Win.Input.NumberFormat("###,###,##0", "\\", "", "-", "", "", "")
        Me.Number23.Location = New System.Drawing.Point(576, 32)
        Me.Number23.MaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.Number23.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number23.Name = "Number23"
        Me.Number23.ReadOnly = True
        Me.HelpProvider1.SetShowHelp(Me.Number23, False)
        Me.Number23.Size = New System.Drawing.Size(64, 20)
        Me.Number23.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number23.TabIndex = 0
        Me.Number23.TabStop = False
        Me.Number23.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.Number23.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.Number23.Value = Nothing
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Label10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label10.Location = New System.Drawing.Point(640, 32)
        Me.Label10.Name = "Label10"
        Me.HelpProvider1.SetShowHelp(Me.Label10, False)
        Me.Label10.Size = New System.Drawing.Size(32, 20)
        Me.Label10.TabIndex = 0
        Me.Label10.Text = "千円"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label11
        '
        Me.Label11.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label11.Location = New System.Drawing.Point(432, 48)
        Me.Label11.Name = "Label11"
        Me.HelpProvider1.SetShowHelp(Me.Label11, False)
        Me.Label11.Size = New System.Drawing.Size(24, 14)
        Me.Label11.TabIndex = 0
        Me.Label11.Text = "100"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Number32
        '
        Me.Number32.BackColor = System.Drawing.Color.LightCyan
        Me.Number32.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView2, "施設賃貸料管理係数"))
        Me.Number32.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#0.00", "", "", "-", "", "", "")
        Me.Number32.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number32.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number32.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number32.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number32.Format = New GrapeCity.Win.Input.NumberFormat("#0.00", "", "", "-", "", "", "")
        Me.Number32.Location = New System.Drawing.Point(416, 16)
        Me.Number32.MaxValue = New Decimal(New Integer() {9999, 0, 0, 131072})
        Me.Number32.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number32.Name = "Number32"
        Me.HelpProvider1.SetShowHelp(Me.Number32, False)
        Me.Number32.Size = New System.Drawing.Size(56, 20)
        Me.Number32.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number32.TabIndex = 32
        Me.Number32.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number32.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.Number32.Value = Nothing
        '
        'DataView2
        '
        Me.DataView2.Table = Me.dsManagePlan.TABLE2
        '
        'PictureBox3
        '
        Me.PictureBox3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox3.Location = New System.Drawing.Point(416, 40)
        Me.PictureBox3.Name = "PictureBox3"
        Me.HelpProvider1.SetShowHelp(Me.PictureBox3, False)
        Me.PictureBox3.Size = New System.Drawing.Size(54, 1)
        Me.PictureBox3.TabIndex = 18
        Me.PictureBox3.TabStop = False
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Label18.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label18.Location = New System.Drawing.Point(176, 32)
        Me.Label18.Name = "Label18"
        Me.HelpProvider1.SetShowHelp(Me.Label18, False)
        Me.Label18.Size = New System.Drawing.Size(104, 20)
        Me.Label18.TabIndex = 0
        Me.Label18.Text = "施設賃貸料合計"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Number31
        '
        Me.Number31.BackColor = System.Drawing.Color.PapayaWhip
        Me.Number31.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Number31.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("###,###,##0", "\\", "", "\\-", "", "", "")
        Me.Number31.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number31.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number31.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number31.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number31.Format = New GrapeCity.Win.Input.NumberFormat("###,###,##0", "\\", "", "\\-", "", "", "")
        Me.Number31.Location = New System.Drawing.Point(280, 32)
        Me.Number31.MaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.Number31.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number31.Name = "Number31"
        Me.Number31.ReadOnly = True
        Me.HelpProvider1.SetShowHelp(Me.Number31, False)
        Me.Number31.Size = New System.Drawing.Size(80, 20)
        Me.Number31.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number31.TabIndex = 0
        Me.Number31.TabStop = False
        Me.Number31.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.Number31.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.Number31.Value = Nothing
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Label19.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label19.Location = New System.Drawing.Point(360, 32)
        Me.Label19.Name = "Label19"
        Me.HelpProvider1.SetShowHelp(Me.Label19, False)
        Me.Label19.Size = New System.Drawing.Size(56, 20)
        Me.Label19.TabIndex = 0
        Me.Label19.Text = "千円　×"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Label20.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label20.Location = New System.Drawing.Point(480, 32)
        Me.Label20.Name = "Label20"
        Me.HelpProvider1.SetShowHelp(Me.Label20, False)
        Me.Label20.Size = New System.Drawing.Size(96, 20)
        Me.Label20.TabIndex = 0
        Me.Label20.Text = "＝ 年次管理費"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Number33
        '
        Me.Number33.BackColor = System.Drawing.Color.PapayaWhip
        Me.Number33.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Number33.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("###,###,##0", "\\", "", "-", "", "", "")
        Me.Number33.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number33.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number33.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number33.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number33.Format = New GrapeCity.Win.Input.NumberFormat("###,###,##0", "\\", "", "-", "", "", "")
        Me.Number33.Location = New System.Drawing.Point(576, 32)
        Me.Number33.MaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.Number33.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number33.Name = "Number33"
        Me.Number33.ReadOnly = True
        Me.HelpProvider1.SetShowHelp(Me.Number33, False)
        Me.Number33.Size = New System.Drawing.Size(64, 20)
        Me.Number33.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number33.TabIndex = 0
        Me.Number33.TabStop = False
        Me.Number33.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.Number33.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.Number33.Value = Nothing
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Label21.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label21.Location = New System.Drawing.Point(640, 32)
        Me.Label21.Name = "Label21"
        Me.HelpProvider1.SetShowHelp(Me.Label21, False)
        Me.Label21.Size = New System.Drawing.Size(32, 20)
        Me.Label21.TabIndex = 0
        Me.Label21.Text = "千円"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label23
        '
        Me.Label23.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label23.Location = New System.Drawing.Point(432, 48)
        Me.Label23.Name = "Label23"
        Me.HelpProvider1.SetShowHelp(Me.Label23, False)
        Me.Label23.Size = New System.Drawing.Size(24, 14)
        Me.Label23.TabIndex = 0
        Me.Label23.Text = "100"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Number42
        '
        Me.Number42.BackColor = System.Drawing.Color.LightCyan
        Me.Number42.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView2, "駐車場賃貸料管理係数"))
        Me.Number42.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#0.00", "", "", "-", "", "", "")
        Me.Number42.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number42.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number42.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number42.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number42.Format = New GrapeCity.Win.Input.NumberFormat("#0.00", "", "", "-", "", "", "")
        Me.Number42.Location = New System.Drawing.Point(416, 16)
        Me.Number42.MaxValue = New Decimal(New Integer() {9999, 0, 0, 131072})
        Me.Number42.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number42.Name = "Number42"
        Me.HelpProvider1.SetShowHelp(Me.Number42, False)
        Me.Number42.Size = New System.Drawing.Size(56, 20)
        Me.Number42.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number42.TabIndex = 42
        Me.Number42.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number42.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.Number42.Value = Nothing
        '
        'PictureBox4
        '
        Me.PictureBox4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox4.Location = New System.Drawing.Point(416, 40)
        Me.PictureBox4.Name = "PictureBox4"
        Me.HelpProvider1.SetShowHelp(Me.PictureBox4, False)
        Me.PictureBox4.Size = New System.Drawing.Size(54, 1)
        Me.PictureBox4.TabIndex = 18
        Me.PictureBox4.TabStop = False
        '
        'Label26
        '
        Me.Label26.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Label26.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label26.Location = New System.Drawing.Point(168, 32)
        Me.Label26.Name = "Label26"
        Me.HelpProvider1.SetShowHelp(Me.Label26, False)
        Me.Label26.Size = New System.Drawing.Size(112, 20)
        Me.Label26.TabIndex = 0
        Me.Label26.Text = "駐車場賃貸料合計"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Number41
        '
        Me.Number41.BackColor = System.Drawing.Color.PapayaWhip
        Me.Number41.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Number41.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("###,###,##0", "\\", "", "\\-", "", "", "")
        Me.Number41.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number41.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number41.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number41.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number41.Format = New GrapeCity.Win.Input.NumberFormat("###,###,##0", "\\", "", "\\-", "", "", "")
        Me.Number41.Location = New System.Drawing.Point(280, 32)
        Me.Number41.MaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.Number41.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number41.Name = "Number41"
        Me.Number41.ReadOnly = True
        Me.HelpProvider1.SetShowHelp(Me.Number41, False)
        Me.Number41.Size = New System.Drawing.Size(80, 20)
        Me.Number41.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number41.TabIndex = 0
        Me.Number41.TabStop = False
        Me.Number41.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.Number41.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.Number41.Value = Nothing
        '
        'Label27
        '
        Me.Label27.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Label27.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label27.Location = New System.Drawing.Point(360, 32)
        Me.Label27.Name = "Label27"
        Me.HelpProvider1.SetShowHelp(Me.Label27, False)
        Me.Label27.Size = New System.Drawing.Size(56, 20)
        Me.Label27.TabIndex = 0
        Me.Label27.Text = "千円　×"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label28
        '
        Me.Label28.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Label28.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label28.Location = New System.Drawing.Point(480, 32)
        Me.Label28.Name = "Label28"
        Me.HelpProvider1.SetShowHelp(Me.Label28, False)
        Me.Label28.Size = New System.Drawing.Size(96, 20)
        Me.Label28.TabIndex = 0
        Me.Label28.Text = "＝ 年次管理費"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Number43
        '
        Me.Number43.BackColor = System.Drawing.Color.PapayaWhip
        Me.Number43.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Number43.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("###,###,##0", "\\", "", "-", "", "", "")
        Me.Number43.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number43.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number43.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number43.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number43.Format = New GrapeCity.Win.Input.NumberFormat("###,###,##0", "\\", "", "-", "", "", "")
        Me.Number43.Location = New System.Drawing.Point(576, 32)
        Me.Number43.MaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.Number43.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number43.Name = "Number43"
        Me.Number43.ReadOnly = True
        Me.HelpProvider1.SetShowHelp(Me.Number43, False)
        Me.Number43.Size = New System.Drawing.Size(64, 20)
        Me.Number43.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number43.TabIndex = 0
        Me.Number43.TabStop = False
        Me.Number43.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.Number43.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.Number43.Value = Nothing
        '
        'Label29
        '
        Me.Label29.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Label29.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label29.Location = New System.Drawing.Point(640, 32)
        Me.Label29.Name = "Label29"
        Me.HelpProvider1.SetShowHelp(Me.Label29, False)
        Me.Label29.Size = New System.Drawing.Size(32, 20)
        Me.Label29.TabIndex = 0
        Me.Label29.Text = "千円"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelKeijo2
        '
        Me.LabelKeijo2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView1, "家賃計上"))
        Me.LabelKeijo2.ForeColor = System.Drawing.Color.FloralWhite
        Me.LabelKeijo2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LabelKeijo2.Location = New System.Drawing.Point(40, 216)
        Me.LabelKeijo2.Name = "LabelKeijo2"
        Me.HelpProvider1.SetShowHelp(Me.LabelKeijo2, False)
        Me.LabelKeijo2.Size = New System.Drawing.Size(16, 16)
        Me.LabelKeijo2.TabIndex = 0
        '
        'LabelKeijo3
        '
        Me.LabelKeijo3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView2, "施設賃貸料計上"))
        Me.LabelKeijo3.ForeColor = System.Drawing.Color.FloralWhite
        Me.LabelKeijo3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LabelKeijo3.Location = New System.Drawing.Point(40, 304)
        Me.LabelKeijo3.Name = "LabelKeijo3"
        Me.HelpProvider1.SetShowHelp(Me.LabelKeijo3, False)
        Me.LabelKeijo3.Size = New System.Drawing.Size(16, 16)
        Me.LabelKeijo3.TabIndex = 0
        '
        'LabelKeijo4
        '
        Me.LabelKeijo4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView2, "駐車場賃貸料計上"))
        Me.LabelKeijo4.ForeColor = System.Drawing.Color.FloralWhite
        Me.LabelKeijo4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LabelKeijo4.Location = New System.Drawing.Point(40, 392)
        Me.LabelKeijo4.Name = "LabelKeijo4"
        Me.HelpProvider1.SetShowHelp(Me.LabelKeijo4, False)
        Me.LabelKeijo4.Size = New System.Drawing.Size(16, 16)
        Me.LabelKeijo4.TabIndex = 0
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Label5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label5.Location = New System.Drawing.Point(472, 16)
        Me.Label5.Name = "Label5"
        Me.HelpProvider1.SetShowHelp(Me.Label5, False)
        Me.Label5.Size = New System.Drawing.Size(32, 20)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "(％)"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Label6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label6.Location = New System.Drawing.Point(472, 16)
        Me.Label6.Name = "Label6"
        Me.HelpProvider1.SetShowHelp(Me.Label6, False)
        Me.Label6.Size = New System.Drawing.Size(32, 20)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "(％)"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Label13.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label13.Location = New System.Drawing.Point(472, 16)
        Me.Label13.Name = "Label13"
        Me.HelpProvider1.SetShowHelp(Me.Label13, False)
        Me.Label13.Size = New System.Drawing.Size(32, 20)
        Me.Label13.TabIndex = 0
        Me.Label13.Text = "(％)"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Label16.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label16.Location = New System.Drawing.Point(472, 16)
        Me.Label16.Name = "Label16"
        Me.HelpProvider1.SetShowHelp(Me.Label16, False)
        Me.Label16.Size = New System.Drawing.Size(32, 20)
        Me.Label16.TabIndex = 0
        Me.Label16.Text = "(％)"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label17.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label17.Location = New System.Drawing.Point(72, 64)
        Me.Label17.Name = "Label17"
        Me.HelpProvider1.SetShowHelp(Me.Label17, False)
        Me.Label17.Size = New System.Drawing.Size(224, 20)
        Me.Label17.TabIndex = 0
        Me.Label17.Text = "計上する項目をチェックしてください。"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'odaManagePlan1
        '
        Me.odaManagePlan1.DeleteCommand = Me.OleDbDeleteCommand3
        Me.odaManagePlan1.InsertCommand = Me.OleDbInsertCommand3
        Me.odaManagePlan1.SelectCommand = Me.OleDbSelectCommand3
        Me.odaManagePlan1.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "TABLE1", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("Index", "Index"), New System.Data.Common.DataColumnMapping("住宅形式1", "住宅形式1"), New System.Data.Common.DataColumnMapping("床面積1", "床面積1"), New System.Data.Common.DataColumnMapping("戸数1", "戸数1"), New System.Data.Common.DataColumnMapping("戸当たり家賃1", "戸当たり家賃1"), New System.Data.Common.DataColumnMapping("備考1", "備考1"), New System.Data.Common.DataColumnMapping("住宅形式2", "住宅形式2"), New System.Data.Common.DataColumnMapping("床面積2", "床面積2"), New System.Data.Common.DataColumnMapping("戸数2", "戸数2"), New System.Data.Common.DataColumnMapping("戸当たり家賃2", "戸当たり家賃2"), New System.Data.Common.DataColumnMapping("備考2", "備考2"), New System.Data.Common.DataColumnMapping("住宅形式3", "住宅形式3"), New System.Data.Common.DataColumnMapping("床面積3", "床面積3"), New System.Data.Common.DataColumnMapping("戸数3", "戸数3"), New System.Data.Common.DataColumnMapping("戸当たり家賃3", "戸当たり家賃3"), New System.Data.Common.DataColumnMapping("備考3", "備考3"), New System.Data.Common.DataColumnMapping("住宅形式4", "住宅形式4"), New System.Data.Common.DataColumnMapping("床面積4", "床面積4"), New System.Data.Common.DataColumnMapping("戸数4", "戸数4"), New System.Data.Common.DataColumnMapping("戸当たり家賃4", "戸当たり家賃4"), New System.Data.Common.DataColumnMapping("備考4", "備考4"), New System.Data.Common.DataColumnMapping("住宅形式5", "住宅形式5"), New System.Data.Common.DataColumnMapping("床面積5", "床面積5"), New System.Data.Common.DataColumnMapping("戸数5", "戸数5"), New System.Data.Common.DataColumnMapping("戸当たり家賃5", "戸当たり家賃5"), New System.Data.Common.DataColumnMapping("備考5", "備考5"), New System.Data.Common.DataColumnMapping("住宅形式6", "住宅形式6"), New System.Data.Common.DataColumnMapping("床面積6", "床面積6"), New System.Data.Common.DataColumnMapping("戸数6", "戸数6"), New System.Data.Common.DataColumnMapping("戸当たり家賃6", "戸当たり家賃6"), New System.Data.Common.DataColumnMapping("備考6", "備考6"), New System.Data.Common.DataColumnMapping("住宅形式7", "住宅形式7"), New System.Data.Common.DataColumnMapping("床面積7", "床面積7"), New System.Data.Common.DataColumnMapping("戸数7", "戸数7"), New System.Data.Common.DataColumnMapping("戸当たり家賃7", "戸当たり家賃7"), New System.Data.Common.DataColumnMapping("備考7", "備考7"), New System.Data.Common.DataColumnMapping("敷金係数", "敷金係数"), New System.Data.Common.DataColumnMapping("礼金係数", "礼金係数"), New System.Data.Common.DataColumnMapping("家賃収入管理係数", "家賃収入管理係数"), New System.Data.Common.DataColumnMapping("家賃計上", "家賃計上")})})
        Me.odaManagePlan1.UpdateCommand = Me.OleDbUpdateCommand3
        '
        'OleDbDeleteCommand3
        '
        Me.OleDbDeleteCommand3.CommandText = "DELETE FROM TABLE1 WHERE ([Index] = ?) AND (住宅形式1 = ? OR ? IS NULL AND 住宅形式1 IS NU" & _
            "LL) AND (住宅形式2 = ? OR ? IS NULL AND 住宅形式2 IS NULL) AND (住宅形式3 = ? OR ? IS " & _
            "NULL AND 住宅形式3 IS NULL) AND (住宅形式4 = ? OR ? IS NULL AND 住宅形式4 IS NULL) AND " & _
            "(住宅形式5 = ? OR ? IS NULL AND 住宅形式5 IS NULL) AND (住宅形式6 = ? OR ? IS NULL AN" & _
            "D 住宅形式6 IS NULL) AND (住宅形式7 = ? OR ? IS NULL AND 住宅形式7 IS NULL) AND (備考1" & _
            " = ? OR ? IS NULL AND 備考1 IS NULL) AND (備考2 = ? OR ? IS NULL AND 備考2 IS NULL) AN" & _
            "D (備考3 = ? OR ? IS NULL AND 備考3 IS NULL) AND (備考4 = ? OR ? IS NULL AND 備考4 IS N" & _
            "ULL) AND (備考5 = ? OR ? IS NULL AND 備考5 IS NULL) AND (備考6 = ? OR ? IS NULL AND 備考" & _
            "6 IS NULL) AND (備考7 = ? OR ? IS NULL AND 備考7 IS NULL) AND (家賃収入管理係数 = ? OR " & _
            "? IS NULL AND 家賃収入管理係数 IS NULL) AND (家賃計上 = ? OR ? IS NULL AND 家賃計上 IS NU" & _
            "LL) AND (床面積1 = ? OR ? IS NULL AND 床面積1 IS NULL) AND (床面積2 = ? OR ? IS NULL AND 床" & _
            "面積2 IS NULL) AND (床面積3 = ? OR ? IS NULL AND 床面積3 IS NULL) AND (床面積4 = ? OR ?" & _
            " IS NULL AND 床面積4 IS NULL) AND (床面積5 = ? OR ? IS NULL AND 床面積5 IS NULL) AND (床面積6" & _
            " = ? OR ? IS NULL AND 床面積6 IS NULL) AND (床面積7 = ? OR ? IS NULL AND 床面積7 IS NULL)" & _
            " AND (戸当たり家賃1 = ? OR ? IS NULL AND 戸当たり家賃1 IS NULL) AND (戸当たり家賃2 = ? OR ?" & _
            " IS NULL AND 戸当たり家賃2 IS NULL) AND (戸当たり家賃3 = ? OR ? IS NULL AND 戸当たり家賃3 IS" & _
            " NULL) AND (戸当たり家賃4 = ? OR ? IS NULL AND 戸当たり家賃4 IS NULL) AND (戸当たり家賃5 = ?" & _
            " OR ? IS NULL AND 戸当たり家賃5 IS NULL) AND (戸当たり家賃6 = ? OR ? IS NULL AND 戸当たり家賃6" & _
            " IS NULL) AND (戸当たり家賃7 = ? OR ? IS NULL AND 戸当たり家賃7 IS NULL) AND (戸数1 = ? OR ?" & _
            " IS NULL AND 戸数1 IS NULL) AND (戸数2 = ? OR ? IS NULL AND 戸数2 IS NULL) AND (戸数3 = ? OR" & _
            " ? IS NULL AND 戸数3 IS NULL) AND (戸数4 = ? OR ? IS NULL AND 戸数4 IS NULL) AND (戸数5 = ? OR" & _
            " ? IS NULL AND 戸数5 IS NULL) AND (戸数6 = ? OR ? IS NULL AND 戸数6 IS NULL) AND (戸数7 = ? OR" & _
            " ? IS NULL AND 戸数7 IS NULL) AND (敷金係数 = ? OR ? IS NULL AND 敷金係数 IS NULL) AND (礼金" & _
            "係数 = ? OR ? IS NULL AND 礼金係数 IS NULL)"
        Me.OleDbDeleteCommand3.Connection = Me.ocnManagePlan
    End Sub

#End Region

End Class
