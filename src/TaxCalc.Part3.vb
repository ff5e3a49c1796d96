Partial Public Class TaxCalc
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows Form デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        'OleDbUpdateCommand1
        '
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_備考21", System.Data.OleDb.OleDbType.VarWChar, 28, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "備考2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_備考3", System.Data.OleDb.OleDbType.VarWChar, 28, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "備考3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_備考31", System.Data.OleDb.OleDbType.VarWChar, 28, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "備考3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_備考4", System.Data.OleDb.OleDbType.VarWChar, 28, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "備考4", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_備考41", System.Data.OleDb.OleDbType.VarWChar, 28, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "備考4", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_備考5", System.Data.OleDb.OleDbType.VarWChar, 28, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "備考5", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_備考51", System.Data.OleDb.OleDbType.VarWChar, 28, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "備考5", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_備考6", System.Data.OleDb.OleDbType.VarWChar, 28, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "備考6", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_備考61", System.Data.OleDb.OleDbType.VarWChar, 28, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "備考6", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_備考7", System.Data.OleDb.OleDbType.VarWChar, 28, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "備考7", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_備考71", System.Data.OleDb.OleDbType.VarWChar, 28, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "備考7", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_備考8", System.Data.OleDb.OleDbType.VarWChar, 28, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "備考8", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_備考81", System.Data.OleDb.OleDbType.VarWChar, 28, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "備考8", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_備考9", System.Data.OleDb.OleDbType.VarWChar, 28, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "備考9", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_備考91", System.Data.OleDb.OleDbType.VarWChar, 28, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "備考9", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_工事項目10", System.Data.OleDb.OleDbType.VarWChar, 24, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "工事項目10", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_工事項目101", System.Data.OleDb.OleDbType.VarWChar, 24, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "工事項目10", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_工事項目11", System.Data.OleDb.OleDbType.VarWChar, 24, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "工事項目11", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_工事項目111", System.Data.OleDb.OleDbType.VarWChar, 24, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "工事項目11", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_戸数", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "戸数", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_戸数1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "戸数", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_施設工事費1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "施設工事費1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_施設工事費11", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "施設工事費1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_施設工事費10", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "施設工事費10", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_施設工事費101", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "施設工事費10", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_施設工事費111", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "施設工事費11", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_施設工事費112", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "施設工事費11", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_施設工事費2", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "施設工事費2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_施設工事費21", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "施設工事費2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_施設工事費3", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "施設工事費3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_施設工事費31", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "施設工事費3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_施設工事費4", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "施設工事費4", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_施設工事費41", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "施設工事費4", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_施設工事費5", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "施設工事費5", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_施設工事費51", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "施設工事費5", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_施設工事費6", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "施設工事費6", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_施設工事費61", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "施設工事費6", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_施設工事費7", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "施設工事費7", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_施設工事費71", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "施設工事費7", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_施設工事費8", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "施設工事費8", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_施設工事費81", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "施設工事費8", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_施設工事費9", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "施設工事費9", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_施設工事費91", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "施設工事費9", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_施設延べ面積", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "施設延べ面積", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_施設延べ面積1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "施設延べ面積", System.Data.DataRowVersion.Original, Nothing))
        '
        'DataView3
        '
        Me.DataView3.Table = Me.dsManagePlan.TABLE3
        '
        'Number141
        '
        Me.Number141.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number141.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("###,###,##0", "\\", "", "-", "", "", "")
        Me.Number141.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.Number141.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number141.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number141.ExitOnLeftRightKey = GrapeCity.Win.Input.ExitOnLeftRightKey.Both
        Me.Number141.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number141.Format = New GrapeCity.Win.Input.NumberFormat("###,###,##0", "\\", "", "-", "", "", "")
        Me.Number141.Location = New System.Drawing.Point(583, 164)
        Me.Number141.MaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.Number141.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number141.Name = "Number141"
        Me.Number141.ReadOnly = True
        Me.HelpProvider1.SetShowHelp(Me.Number141, False)
        Me.Number141.Size = New System.Drawing.Size(80, 24)
        Me.Number141.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.Number141.TabIndex = 0
        Me.Number141.TabStop = False
        Me.Number141.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number141.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.Number141.Value = Nothing
        '
        'Label46
        '
        Me.Label46.BackColor = System.Drawing.SystemColors.Window
        Me.Label46.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label46.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label46.Location = New System.Drawing.Point(503, 118)
        Me.Label46.Name = "Label46"
        Me.HelpProvider1.SetShowHelp(Me.Label46, False)
        Me.Label46.Size = New System.Drawing.Size(24, 47)
        Me.Label46.TabIndex = 0
        Me.Label46.Text = "建物"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label53
        '
        Me.Label53.BackColor = System.Drawing.SystemColors.Window
        Me.Label53.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label53.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label53.Location = New System.Drawing.Point(480, 95)
        Me.Label53.Name = "Label53"
        Me.HelpProvider1.SetShowHelp(Me.Label53, False)
        Me.Label53.Size = New System.Drawing.Size(24, 70)
        Me.Label53.TabIndex = 0
        Me.Label53.Text = "固定資産税"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label3.Location = New System.Drawing.Point(244, 136)
        Me.Label3.Name = "Label3"
        Me.HelpProvider1.SetShowHelp(Me.Label3, False)
        Me.Label3.Size = New System.Drawing.Size(16, 20)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "×"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label57
        '
        Me.Label57.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label57.Location = New System.Drawing.Point(272, 126)
        Me.Label57.Name = "Label57"
        Me.HelpProvider1.SetShowHelp(Me.Label57, False)
        Me.Label57.Size = New System.Drawing.Size(16, 14)
        Me.Label57.TabIndex = 0
        Me.Label57.Text = "1"
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox4
        '
        Me.PictureBox4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox4.Location = New System.Drawing.Point(264, 144)
        Me.PictureBox4.Name = "PictureBox4"
        Me.HelpProvider1.SetShowHelp(Me.PictureBox4, False)
        Me.PictureBox4.Size = New System.Drawing.Size(32, 1)
        Me.PictureBox4.TabIndex = 8
        Me.PictureBox4.TabStop = False
        '
        'Label58
        '
        Me.Label58.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label58.Location = New System.Drawing.Point(272, 152)
        Me.Label58.Name = "Label58"
        Me.HelpProvider1.SetShowHelp(Me.Label58, False)
        Me.Label58.Size = New System.Drawing.Size(16, 14)
        Me.Label58.TabIndex = 0
        Me.Label58.Text = "4"
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label59
        '
        Me.Label59.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label59.Location = New System.Drawing.Point(336, 108)
        Me.Label59.Name = "Label59"
        Me.HelpProvider1.SetShowHelp(Me.Label59, False)
        Me.Label59.Size = New System.Drawing.Size(72, 20)
        Me.Label59.TabIndex = 0
        Me.Label59.Text = "固定資産税"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Number151
        '
        Me.Number151.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number151.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView9, "公租公課1"))
        Me.Number151.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("###,###,##0", "\\", "", "-", "", "", "")
        Me.Number151.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.Number151.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number151.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number151.ExitOnLeftRightKey = GrapeCity.Win.Input.ExitOnLeftRightKey.Both
        Me.Number151.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number151.Format = New GrapeCity.Win.Input.NumberFormat("###,###,##0", "\\", "", "-", "", "", "")
        Me.Number151.Location = New System.Drawing.Point(583, 187)
        Me.Number151.MaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.Number151.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number151.Name = "Number151"
        Me.Number151.ReadOnly = True
        Me.HelpProvider1.SetShowHelp(Me.Number151, False)
        Me.Number151.Size = New System.Drawing.Size(80, 24)
        Me.Number151.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.Number151.TabIndex = 0
        Me.Number151.TabStop = False
        Me.Number151.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number151.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.Number151.Value = Nothing
        '
        'DataView9
        '
        Me.DataView9.Table = Me.dsManagePlan.TABLE9
        '
        'Number152
        '
        Me.Number152.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number152.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView9, "公租公課2"))
        Me.Number152.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("###,###,##0", "\\", "", "-", "", "", "")
        Me.Number152.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.Number152.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number152.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number152.ExitOnLeftRightKey = GrapeCity.Win.Input.ExitOnLeftRightKey.Both
        Me.Number152.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number152.Format = New GrapeCity.Win.Input.NumberFormat("###,###,##0", "\\", "", "-", "", "", "")
        Me.Number152.Location = New System.Drawing.Point(662, 187)
        Me.Number152.MaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.Number152.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number152.Name = "Number152"
        Me.Number152.ReadOnly = True
        Me.HelpProvider1.SetShowHelp(Me.Number152, False)
        Me.Number152.Size = New System.Drawing.Size(80, 24)
        Me.Number152.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.Number152.TabIndex = 0
        Me.Number152.TabStop = False
        Me.Number152.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number152.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.Number152.Value = Nothing
        '
        'Number153
        '
        Me.Number153.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number153.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView9, "公租公課3"))
        Me.Number153.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("###,###,##0", "\\", "", "-", "", "", "")
        Me.Number153.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.Number153.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number153.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number153.ExitOnLeftRightKey = GrapeCity.Win.Input.ExitOnLeftRightKey.Both
        Me.Number153.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number153.Format = New GrapeCity.Win.Input.NumberFormat("###,###,##0", "\\", "", "-", "", "", "")
        Me.Number153.Location = New System.Drawing.Point(741, 187)
        Me.Number153.MaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.Number153.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number153.Name = "Number153"
        Me.Number153.ReadOnly = True
        Me.HelpProvider1.SetShowHelp(Me.Number153, False)
        Me.Number153.Size = New System.Drawing.Size(80, 24)
        Me.Number153.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.Number153.TabIndex = 0
        Me.Number153.TabStop = False
        Me.Number153.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number153.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.Number153.Value = Nothing
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.SystemColors.Window
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label7.Location = New System.Drawing.Point(480, 187)
        Me.Label7.Name = "Label7"
        Me.HelpProvider1.SetShowHelp(Me.Label7, False)
        Me.Label7.Size = New System.Drawing.Size(104, 24)
        Me.Label7.TabIndex = 0
        Me.Label7.Text = "合　計"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label10)
        Me.GroupBox4.Controls.Add(Me.Number5)
        Me.GroupBox4.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GroupBox4.Location = New System.Drawing.Point(184, 216)
        Me.GroupBox4.Name = "GroupBox4"
        Me.HelpProvider1.SetShowHelp(Me.GroupBox4, False)
        Me.GroupBox4.Size = New System.Drawing.Size(126, 40)
        Me.GroupBox4.TabIndex = 5
        Me.GroupBox4.TabStop = False
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Label10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label10.Location = New System.Drawing.Point(82, 12)
        Me.Label10.Name = "Label10"
        Me.HelpProvider1.SetShowHelp(Me.Label10, False)
        Me.Label10.Size = New System.Drawing.Size(42, 20)
        Me.Label10.TabIndex = 0
        Me.Label10.Text = "円/m2"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Number5
        '
        Me.Number5.BackColor = System.Drawing.Color.LightCyan
        Me.Number5.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView7, "住宅評価額"))
        Me.Number5.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "\\", "", "-", "", "", "")
        Me.Number5.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.Number5.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number5.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number5.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number5.Format = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "\\", "", "-", "", "", "")
        Me.Number5.Location = New System.Drawing.Point(8, 12)
        Me.Number5.MaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.Number5.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number5.Name = "Number5"
        Me.HelpProvider1.SetShowHelp(Me.Number5, False)
        Me.Number5.Size = New System.Drawing.Size(72, 20)
        Me.Number5.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.Number5.TabIndex = 5
        Me.Number5.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number5.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.Number5.Value = Nothing
        '
        'Label12
        '
        Me.Label12.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label12.Location = New System.Drawing.Point(164, 228)
        Me.Label12.Name = "Label12"
        Me.HelpProvider1.SetShowHelp(Me.Label12, False)
        Me.Label12.Size = New System.Drawing.Size(16, 20)
        Me.Label12.TabIndex = 0
        Me.Label12.Text = "×"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label29
        '
        Me.Label29.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label29.Location = New System.Drawing.Point(338, 244)
        Me.Label29.Name = "Label29"
        Me.HelpProvider1.SetShowHelp(Me.Label29, False)
        Me.Label29.Size = New System.Drawing.Size(24, 14)
        Me.Label29.TabIndex = 0
        Me.Label29.Text = "100"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label39
        '
        Me.Label39.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label39.Location = New System.Drawing.Point(314, 228)
        Me.Label39.Name = "Label39"
        Me.HelpProvider1.SetShowHelp(Me.Label39, False)
        Me.Label39.Size = New System.Drawing.Size(16, 20)
        Me.Label39.TabIndex = 0
        Me.Label39.Text = "×"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox5
        '
        Me.PictureBox5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox5.Location = New System.Drawing.Point(330, 236)
        Me.PictureBox5.Name = "PictureBox5"
        Me.HelpProvider1.SetShowHelp(Me.PictureBox5, False)
        Me.PictureBox5.Size = New System.Drawing.Size(40, 1)
        Me.PictureBox5.TabIndex = 8
        Me.PictureBox5.TabStop = False
        '
        'Label54
        '
        Me.Label54.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label54.Location = New System.Drawing.Point(378, 228)
        Me.Label54.Name = "Label54"
        Me.HelpProvider1.SetShowHelp(Me.Label54, False)
        Me.Label54.Size = New System.Drawing.Size(16, 20)
        Me.Label54.TabIndex = 0
        Me.Label54.Text = "＝"
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Label60)
        Me.GroupBox5.Controls.Add(Me.Number7)
        Me.GroupBox5.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GroupBox5.Location = New System.Drawing.Point(398, 216)
        Me.GroupBox5.Name = "GroupBox5"
        Me.HelpProvider1.SetShowHelp(Me.GroupBox5, False)
        Me.GroupBox5.Size = New System.Drawing.Size(124, 40)
        Me.GroupBox5.TabIndex = 0
        Me.GroupBox5.TabStop = False
        '
        'Label60
        '
        Me.Label60.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Label60.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label60.Location = New System.Drawing.Point(88, 12)
        Me.Label60.Name = "Label60"
        Me.HelpProvider1.SetShowHelp(Me.Label60, False)
        Me.Label60.Size = New System.Drawing.Size(32, 20)
        Me.Label60.TabIndex = 0
        Me.Label60.Text = "千円"
        Me.Label60.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Number7
        '
        Me.Number7.BackColor = System.Drawing.Color.PapayaWhip
        Me.Number7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Number7.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "\\", "", "-", "", "", "")
        Me.Number7.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.Number7.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number7.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number7.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number7.Format = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "\\", "", "-", "", "", "")
        Me.Number7.Location = New System.Drawing.Point(8, 12)
        Me.Number7.MaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.Number7.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number7.Name = "Number7"
        Me.Number7.ReadOnly = True
        Me.HelpProvider1.SetShowHelp(Me.Number7, False)
        Me.Number7.Size = New System.Drawing.Size(80, 20)
        Me.Number7.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.Number7.TabIndex = 0
        Me.Number7.TabStop = False
        Me.Number7.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number7.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.Number7.Value = Nothing
        '
        'Label14
        '
        Me.Label14.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label14.Location = New System.Drawing.Point(48, 256)
        Me.Label14.Name = "Label14"
        Me.HelpProvider1.SetShowHelp(Me.Label14, False)
        Me.Label14.Size = New System.Drawing.Size(104, 20)
        Me.Label14.TabIndex = 0
        Me.Label14.Text = "施設部分の床面積"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.Label25)
        Me.GroupBox8.Controls.Add(Me.Number11)
        Me.GroupBox8.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GroupBox8.Location = New System.Drawing.Point(398, 272)
        Me.GroupBox8.Name = "GroupBox8"
        Me.HelpProvider1.SetShowHelp(Me.GroupBox8, False)
        Me.GroupBox8.Size = New System.Drawing.Size(124, 40)
        Me.GroupBox8.TabIndex = 0
        Me.GroupBox8.TabStop = False
        '
        'Label25
        '
        Me.Label25.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Label25.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label25.Location = New System.Drawing.Point(88, 12)
        Me.Label25.Name = "Label25"
        Me.HelpProvider1.SetShowHelp(Me.Label25, False)
        Me.Label25.Size = New System.Drawing.Size(32, 20)
        Me.Label25.TabIndex = 0
        Me.Label25.Text = "千円"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Number11
        '
        Me.Number11.BackColor = System.Drawing.Color.PapayaWhip
        Me.Number11.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Number11.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "\\", "", "-", "", "", "")
        Me.Number11.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.Number11.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number11.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number11.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number11.Format = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "\\", "", "-", "", "", "")
        Me.Number11.Location = New System.Drawing.Point(8, 12)
        Me.Number11.MaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.Number11.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number11.Name = "Number11"
        Me.Number11.ReadOnly = True
        Me.HelpProvider1.SetShowHelp(Me.Number11, False)
        Me.Number11.Size = New System.Drawing.Size(80, 20)
        Me.Number11.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.Number11.TabIndex = 0
        Me.Number11.TabStop = False
        Me.Number11.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number11.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.Number11.Value = Nothing
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.Label61)
        Me.GroupBox7.Controls.Add(Me.Number9)
        Me.GroupBox7.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GroupBox7.Location = New System.Drawing.Point(184, 272)
        Me.GroupBox7.Name = "GroupBox7"
        Me.HelpProvider1.SetShowHelp(Me.GroupBox7, False)
        Me.GroupBox7.Size = New System.Drawing.Size(126, 40)
        Me.GroupBox7.TabIndex = 9
        Me.GroupBox7.TabStop = False
        '
        'Label61
        '
        Me.Label61.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Label61.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label61.Location = New System.Drawing.Point(82, 12)
        Me.Label61.Name = "Label61"
        Me.HelpProvider1.SetShowHelp(Me.Label61, False)
        Me.Label61.Size = New System.Drawing.Size(42, 20)
        Me.Label61.TabIndex = 0
        Me.Label61.Text = "円/m2"
        Me.Label61.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Number9
        '
        Me.Number9.BackColor = System.Drawing.Color.LightCyan
        Me.Number9.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView7, "施設評価額"))
        Me.Number9.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "\\", "", "-", "", "", "")
        Me.Number9.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.Number9.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number9.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number9.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number9.Format = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "\\", "", "-", "", "", "")
        Me.Number9.Location = New System.Drawing.Point(8, 12)
        Me.Number9.MaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.Number9.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number9.Name = "Number9"
        Me.HelpProvider1.SetShowHelp(Me.Number9, False)
        Me.Number9.Size = New System.Drawing.Size(72, 20)
        Me.Number9.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.Number9.TabIndex = 9
        Me.Number9.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number9.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.Number9.Value = Nothing
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Label62)
        Me.GroupBox6.Controls.Add(Me.Number8)
        Me.GroupBox6.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GroupBox6.Location = New System.Drawing.Point(48, 272)
        Me.GroupBox6.Name = "GroupBox6"
        Me.HelpProvider1.SetShowHelp(Me.GroupBox6, False)
        Me.GroupBox6.Size = New System.Drawing.Size(112, 40)
        Me.GroupBox6.TabIndex = 0
        Me.GroupBox6.TabStop = False
        '
        'Label62
        '
        Me.Label62.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Label62.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label62.Location = New System.Drawing.Point(88, 12)
        Me.Label62.Name = "Label62"
        Me.HelpProvider1.SetShowHelp(Me.Label62, False)
        Me.Label62.Size = New System.Drawing.Size(22, 20)
        Me.Label62.TabIndex = 0
        Me.Label62.Text = "m2"
        Me.Label62.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Number8
        '
        Me.Number8.BackColor = System.Drawing.Color.PapayaWhip
        Me.Number8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Number8.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("###,##0.00", "", "", "-", "", "", "")
        Me.Number8.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.Number8.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number8.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number8.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number8.Format = New GrapeCity.Win.Input.NumberFormat("###,##0.00", "", "", "-", "", "", "")
        Me.Number8.Location = New System.Drawing.Point(8, 12)
        Me.Number8.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 131072})
        Me.Number8.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number8.Name = "Number8"
        Me.Number8.ReadOnly = True
        Me.HelpProvider1.SetShowHelp(Me.Number8, False)
        Me.Number8.Size = New System.Drawing.Size(80, 20)
        Me.Number8.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.Number8.TabIndex = 0
        Me.Number8.TabStop = False
        Me.Number8.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number8.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.Number8.Value = Nothing
        '
        'Label63
        '
        Me.Label63.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label63.Location = New System.Drawing.Point(378, 284)
        Me.Label63.Name = "Label63"
        Me.HelpProvider1.SetShowHelp(Me.Label63, False)
        Me.Label63.Size = New System.Drawing.Size(16, 20)
        Me.Label63.TabIndex = 0
        Me.Label63.Text = "＝"
        Me.Label63.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox6
        '
        Me.PictureBox6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox6.Location = New System.Drawing.Point(330, 292)
        Me.PictureBox6.Name = "PictureBox6"
        Me.HelpProvider1.SetShowHelp(Me.PictureBox6, False)
        Me.PictureBox6.Size = New System.Drawing.Size(40, 1)
        Me.PictureBox6.TabIndex = 8
        Me.PictureBox6.TabStop = False
        '
        'Label64
        '
        Me.Label64.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label64.Location = New System.Drawing.Point(314, 284)
        Me.Label64.Name = "Label64"
        Me.HelpProvider1.SetShowHelp(Me.Label64, False)
        Me.Label64.Size = New System.Drawing.Size(16, 20)
        Me.Label64.TabIndex = 0
        Me.Label64.Text = "×"
        Me.Label64.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label65
        '
        Me.Label65.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label65.Location = New System.Drawing.Point(338, 300)
        Me.Label65.Name = "Label65"
        Me.HelpProvider1.SetShowHelp(Me.Label65, False)
        Me.Label65.Size = New System.Drawing.Size(24, 14)
        Me.Label65.TabIndex = 0
        Me.Label65.Text = "100"
        Me.Label65.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label67
        '
        Me.Label67.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label67.Location = New System.Drawing.Point(164, 284)
        Me.Label67.Name = "Label67"
        Me.HelpProvider1.SetShowHelp(Me.Label67, False)
        Me.Label67.Size = New System.Drawing.Size(16, 20)
        Me.Label67.TabIndex = 0
        Me.Label67.Text = "×"
        Me.Label67.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label11
        '
        Me.Label11.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label11.Location = New System.Drawing.Point(48, 336)
        Me.Label11.Name = "Label11"
    End Sub

End Class
