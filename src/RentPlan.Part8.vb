Imports GrapeCity.Win.ElTabelle
Imports System.Data.SqlClient
Imports GrapeCity.Win.Input


Partial Public Class RentPlan
    Inherits System.Windows.Forms.Form

#Region " Windows フォーム デザイナで生成されたコード "
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        Me.Label86.Location = New System.Drawing.Point(144, 271)
        Me.Label86.Name = "Label86"
        Me.HelpProvider1.SetShowHelp(Me.Label86, False)
        Me.Label86.Size = New System.Drawing.Size(86, 16)
        Me.Label86.TabIndex = 0
        Me.Label86.Text = "年ごとの上げ幅"
        Me.Label87.AutoSize = True
        Me.Label87.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Label87.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label87.Location = New System.Drawing.Point(264, 271)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(18, 16)
        Me.Label87.TabIndex = 0
        Me.Label87.Text = "％"
        Me.Label88.AutoSize = True
        Me.Label88.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Label88.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label88.Location = New System.Drawing.Point(144, 441)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(86, 16)
        Me.Label88.TabIndex = 0
        Me.Label88.Text = "年ごとの上げ幅"
        Me.Number202.BackColor = System.Drawing.Color.LightCyan
        Me.Number202.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView9, "駐車場上げ幅"))
        Me.Number202.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#0", "", "", "-", "", "", "")
        Me.Number202.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number202.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number202.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number202.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number202.Format = New GrapeCity.Win.Input.NumberFormat("#0", "", "", "-", "", "", "")
        Me.Number202.Location = New System.Drawing.Point(232, 437)
        Me.Number202.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.Number202.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number202.Name = "Number202"
        Me.Number202.Size = New System.Drawing.Size(32, 20)
        Me.Number202.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number202.TabIndex = 202
        Me.Number202.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.Number202.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.Number202.Value = Nothing
        Me.Number201.BackColor = System.Drawing.Color.LightCyan
        Me.Number201.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView9, "駐車場年数"))
        Me.Number201.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#0", "", "", "-", "", "", "")
        Me.Number201.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number201.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number201.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number201.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number201.Format = New GrapeCity.Win.Input.NumberFormat("#0", "", "", "-", "", "", "")
        Me.Number201.Location = New System.Drawing.Point(112, 437)
        Me.Number201.MaxValue = New Decimal(New Integer() {50, 0, 0, 0})
        Me.Number201.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number201.Name = "Number201"
        Me.Number201.Size = New System.Drawing.Size(32, 20)
        Me.Number201.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number201.TabIndex = 201
        Me.Number201.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.Number201.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.Number201.Value = Nothing
        Me.Label89.AutoSize = True
        Me.Label89.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Label89.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label89.Location = New System.Drawing.Point(264, 441)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(18, 16)
        Me.Label89.TabIndex = 0
        Me.Label89.Text = "％"
        Me.Number102.BackColor = System.Drawing.Color.LightCyan
        Me.Number102.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView9, "施設上げ幅"))
        Me.Number102.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#0", "", "", "-", "", "", "")
        Me.Number102.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number102.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number102.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number102.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number102.Format = New GrapeCity.Win.Input.NumberFormat("#0", "", "", "-", "", "", "")
        Me.Number102.Location = New System.Drawing.Point(232, 267)
        Me.Number102.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.Number102.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number102.Name = "Number102"
        Me.Number102.Size = New System.Drawing.Size(32, 20)
        Me.Number102.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number102.TabIndex = 102
        Me.Number102.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.Number102.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.Number102.Value = Nothing
        Me.Number4.BackColor = System.Drawing.Color.LightCyan
        Me.Number4.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView1, "礼金係数"))
        Me.Number4.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#0", "", "", "-", "", "", "")
        Me.Number4.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.Number4.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number4.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number4.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number4.Format = New GrapeCity.Win.Input.NumberFormat("#0", "", "", "-", "", "", "")
        Me.Number4.Location = New System.Drawing.Point(660, 83)
        Me.Number4.MaxValue = CType(99, Decimal)
        Me.Number4.MinValue = CType(0, Decimal)
        Me.Number4.Name = "Number4"
        Me.Number4.Size = New System.Drawing.Size(31, 19)
        Me.Number4.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.Number4.TabIndex = 4
        Me.Number4.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.Number4.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.Number4.Value = Nothing
        Me.Label90.AutoSize = True
        Me.Label90.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Label90.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label90.Location = New System.Drawing.Point(552, 32)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(60, 16)
        Me.Label90.TabIndex = 0
        Me.Label90.Text = "賃貸料等"
        '
        'odaManagePlan1
        '
        Me.odaManagePlan1.DeleteCommand = Me.OleDbDeleteCommand1
        Me.odaManagePlan1.InsertCommand = Me.OleDbInsertCommand1
        Me.odaManagePlan1.SelectCommand = Me.OleDbSelectCommand1
        Me.odaManagePlan1.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "TABLE1", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("Index", "Index"), New System.Data.Common.DataColumnMapping("住宅形式1", "住宅形式1"), New System.Data.Common.DataColumnMapping("床面積1", "床面積1"), New System.Data.Common.DataColumnMapping("戸数1", "戸数1"), New System.Data.Common.DataColumnMapping("戸当たり家賃1", "戸当たり家賃1"), New System.Data.Common.DataColumnMapping("備考1", "備考1"), New System.Data.Common.DataColumnMapping("住宅形式2", "住宅形式2"), New System.Data.Common.DataColumnMapping("床面積2", "床面積2"), New System.Data.Common.DataColumnMapping("戸数2", "戸数2"), New System.Data.Common.DataColumnMapping("戸当たり家賃2", "戸当たり家賃2"), New System.Data.Common.DataColumnMapping("備考2", "備考2"), New System.Data.Common.DataColumnMapping("住宅形式3", "住宅形式3"), New System.Data.Common.DataColumnMapping("床面積3", "床面積3"), New System.Data.Common.DataColumnMapping("戸数3", "戸数3"), New System.Data.Common.DataColumnMapping("戸当たり家賃3", "戸当たり家賃3"), New System.Data.Common.DataColumnMapping("備考3", "備考3"), New System.Data.Common.DataColumnMapping("住宅形式4", "住宅形式4"), New System.Data.Common.DataColumnMapping("床面積4", "床面積4"), New System.Data.Common.DataColumnMapping("戸数4", "戸数4"), New System.Data.Common.DataColumnMapping("戸当たり家賃4", "戸当たり家賃4"), New System.Data.Common.DataColumnMapping("備考4", "備考4"), New System.Data.Common.DataColumnMapping("住宅形式5", "住宅形式5"), New System.Data.Common.DataColumnMapping("床面積5", "床面積5"), New System.Data.Common.DataColumnMapping("戸数5", "戸数5"), New System.Data.Common.DataColumnMapping("戸当たり家賃5", "戸当たり家賃5"), New System.Data.Common.DataColumnMapping("備考5", "備考5"), New System.Data.Common.DataColumnMapping("住宅形式6", "住宅形式6"), New System.Data.Common.DataColumnMapping("床面積6", "床面積6"), New System.Data.Common.DataColumnMapping("戸数6", "戸数6"), New System.Data.Common.DataColumnMapping("戸当たり家賃6", "戸当たり家賃6"), New System.Data.Common.DataColumnMapping("備考6", "備考6"), New System.Data.Common.DataColumnMapping("住宅形式7", "住宅形式7"), New System.Data.Common.DataColumnMapping("床面積7", "床面積7"), New System.Data.Common.DataColumnMapping("戸数7", "戸数7"), New System.Data.Common.DataColumnMapping("戸当たり家賃7", "戸当たり家賃7"), New System.Data.Common.DataColumnMapping("備考7", "備考7"), New System.Data.Common.DataColumnMapping("敷金係数", "敷金係数"), New System.Data.Common.DataColumnMapping("礼金係数", "礼金係数"), New System.Data.Common.DataColumnMapping("家賃計上", "家賃計上"), New System.Data.Common.DataColumnMapping("家賃収入管理係数", "家賃収入管理係数")})})
        Me.odaManagePlan1.UpdateCommand = Me.OleDbUpdateCommand1
        '
        'OleDbDeleteCommand1
        '
        Me.OleDbDeleteCommand1.CommandText = "DELETE FROM TABLE1 WHERE ([Index] = ?) AND (住宅形式1 = ? OR ? IS NULL AND 住宅形式1 I" & _
            "S NULL) AND (住宅形式2 = ? OR ? IS NULL AND 住宅形式2 IS NULL) AND (住宅形式3 = ? OR ? IS NUL" & _
            "L AND 住宅形式3 IS NULL) AND (住宅形式4 = ? OR ? IS NULL AND 住宅形式4 IS NULL) AND (住宅形" & _
            "式5 = ? OR ? IS NULL AND 住宅形式5 IS NULL) AND (住宅形式6 = ? OR ? IS NULL AND 住宅形式6 IS" & _
            " NULL) AND (住宅形式7 = ? OR ? IS NULL AND 住宅形式7 IS NULL) AND (備考1 = ? OR ? IS NULL A" & _
            "ND 備考1 IS NULL) AND (備考2 = ? OR ? IS NULL AND 備考2 IS NULL) AND (備考3 = ? OR ? IS NUL" & _
            "L AND 備考3 IS NULL) AND (備考4 = ? OR ? IS NULL AND 備考4 IS NULL) AND (備考5 = ? OR ? IS " & _
            "NULL AND 備考5 IS NULL) AND (備考6 = ? OR ? IS NULL AND 備考6 IS NULL) AND (備考7 = ? OR ? " & _
            "IS NULL AND 備考7 IS NULL) AND (家賃収入管理係数 = ? OR ? IS NULL AND 家賃収入管理係数 IS NU" & _
            "LL) AND (家賃計上 = ? OR ? IS NULL AND 家賃計上 IS NULL) AND (床面積1 = ? OR ? IS NULL AND 床" & _
            "面積1 IS NULL) AND (床面積2 = ? OR ? IS NULL AND 床面積2 IS NULL) AND (床面積3 = ? OR ? IS N" & _
            "ULL AND 床面積3 IS NULL) AND (床面積4 = ? OR ? IS NULL AND 床面積4 IS NULL) AND (床面積5 = ?" & _
            " OR ? IS NULL AND 床面積5 IS NULL) AND (床面積6 = ? OR ? IS NULL AND 床面積6 IS NULL) AND (" & _
            "床面積7 = ? OR ? IS NULL AND 床面積7 IS NULL) AND (戸当たり家賃1 = ? OR ? IS NULL AND 戸当た" & _
            "り家賃1 IS NULL) AND (戸当たり家賃2 = ? OR ? IS NULL AND 戸当たり家賃2 IS NULL) AND (戸当た" & _
            "り家賃3 = ? OR ? IS NULL AND 戸当たり家賃3 IS NULL) AND (戸当たり家賃4 = ? OR ? IS NULL AN" & _
            "D 戸当たり家賃4 IS NULL) AND (戸当たり家賃5 = ? OR ? IS NULL AND 戸当たり家賃5 IS NULL) AN" & _
            "D (戸当たり家賃6 = ? OR ? IS NULL AND 戸当たり家賃6 IS NULL) AND (戸当たり家賃7 = ? OR ? IS" & _
            " NULL AND 戸当たり家賃7 IS NULL) AND (戸数1 = ? OR ? IS NULL AND 戸数1 IS NULL) AND (戸数2 " & _
            "= ? OR ? IS NULL AND 戸数2 IS NULL) AND (戸数3 = ? OR ? IS NULL AND 戸数3 IS NULL) AND (戸数" & _
            "4 = ? OR ? IS NULL AND 戸数4 IS NULL) AND (戸数5 = ? OR ? IS NULL AND 戸数5 IS NULL) AND (戸" & _
            "数6 = ? OR ? IS NULL AND 戸数6 IS NULL) AND (戸数7 = ? OR ? IS NULL AND 戸数7 IS NULL) AND " & _
            "(敷金係数 = ? OR ? IS NULL AND 敷金係数 IS NULL) AND (礼金係数 = ? OR ? IS NULL AND 礼金係数" & _
            " IS NULL)"
        Me.OleDbDeleteCommand1.Connection = Me.ocnManagePlan
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Index", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Index", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅形式1", System.Data.OleDb.OleDbType.VarWChar, 16, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅形式1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅形式11", System.Data.OleDb.OleDbType.VarWChar, 16, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅形式1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅形式2", System.Data.OleDb.OleDbType.VarWChar, 16, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅形式2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅形式21", System.Data.OleDb.OleDbType.VarWChar, 16, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅形式2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅形式3", System.Data.OleDb.OleDbType.VarWChar, 16, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅形式3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅形式31", System.Data.OleDb.OleDbType.VarWChar, 16, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅形式3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅形式4", System.Data.OleDb.OleDbType.VarWChar, 16, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅形式4", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅形式41", System.Data.OleDb.OleDbType.VarWChar, 16, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅形式4", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅形式5", System.Data.OleDb.OleDbType.VarWChar, 16, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅形式5", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅形式51", System.Data.OleDb.OleDbType.VarWChar, 16, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅形式5", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅形式6", System.Data.OleDb.OleDbType.VarWChar, 16, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅形式6", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅形式61", System.Data.OleDb.OleDbType.VarWChar, 16, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅形式6", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅形式7", System.Data.OleDb.OleDbType.VarWChar, 16, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅形式7", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅形式71", System.Data.OleDb.OleDbType.VarWChar, 16, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅形式7", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_備考1", System.Data.OleDb.OleDbType.VarWChar, 28, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "備考1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_備考11", System.Data.OleDb.OleDbType.VarWChar, 28, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "備考1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_備考2", System.Data.OleDb.OleDbType.VarWChar, 28, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "備考2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_備考21", System.Data.OleDb.OleDbType.VarWChar, 28, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "備考2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_備考3", System.Data.OleDb.OleDbType.VarWChar, 28, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "備考3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_備考31", System.Data.OleDb.OleDbType.VarWChar, 28, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "備考3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_備考4", System.Data.OleDb.OleDbType.VarWChar, 28, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "備考4", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_備考41", System.Data.OleDb.OleDbType.VarWChar, 28, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "備考4", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_備考5", System.Data.OleDb.OleDbType.VarWChar, 28, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "備考5", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_備考51", System.Data.OleDb.OleDbType.VarWChar, 28, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "備考5", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_備考6", System.Data.OleDb.OleDbType.VarWChar, 28, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "備考6", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_備考61", System.Data.OleDb.OleDbType.VarWChar, 28, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "備考6", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_備考7", System.Data.OleDb.OleDbType.VarWChar, 28, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "備考7", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_備考71", System.Data.OleDb.OleDbType.VarWChar, 28, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "備考7", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_家賃収入管理係数", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "家賃収入管理係数", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_家賃収入管理係数1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "家賃収入管理係数", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_家賃計上", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "家賃計上", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_家賃計上1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "家賃計上", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_床面積1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "床面積1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_床面積11", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "床面積1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_床面積2", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "床面積2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_床面積21", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "床面積2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_床面積3", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "床面積3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_床面積31", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "床面積3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_床面積4", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "床面積4", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_床面積41", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "床面積4", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_床面積5", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "床面積5", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_床面積51", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "床面積5", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_床面積6", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "床面積6", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_床面積61", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "床面積6", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_床面積7", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "床面積7", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_床面積71", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "床面積7", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_戸当たり家賃1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "戸当たり家賃1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_戸当たり家賃11", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "戸当たり家賃1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_戸当たり家賃2", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "戸当たり家賃2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_戸当たり家賃21", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "戸当たり家賃2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_戸当たり家賃3", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "戸当たり家賃3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_戸当たり家賃31", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "戸当たり家賃3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_戸当たり家賃4", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "戸当たり家賃4", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_戸当たり家賃41", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "戸当たり家賃4", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_戸当たり家賃5", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "戸当たり家賃5", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_戸当たり家賃51", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "戸当たり家賃5", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_戸当たり家賃6", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "戸当たり家賃6", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_戸当たり家賃61", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "戸当たり家賃6", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_戸当たり家賃7", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "戸当たり家賃7", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_戸当たり家賃71", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "戸当たり家賃7", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_戸数1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "戸数1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_戸数11", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "戸数1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_戸数2", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "戸数2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_戸数21", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "戸数2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_戸数3", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "戸数3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_戸数31", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "戸数3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_戸数4", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "戸数4", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_戸数41", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "戸数4", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_戸数5", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "戸数5", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_戸数51", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "戸数5", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_戸数6", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "戸数6", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_戸数61", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "戸数6", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_戸数7", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "戸数7", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_戸数71", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "戸数7", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_敷金係数", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "敷金係数", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_敷金係数1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "敷金係数", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_礼金係数", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "礼金係数", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_礼金係数1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "礼金係数", System.Data.DataRowVersion.Original, Nothing))
        '
        'ocnManagePlan
        '
        Me.ocnManagePlan.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=data\ManagePlan.mdb"
        '
        'OleDbInsertCommand1
        '
        Me.OleDbInsertCommand1.CommandText = "INSERT INTO TABLE1([Index], 住宅形式1, 床面積1, 戸数1, 戸当たり家賃1, 備考1, 住宅形式2, 床面積2, 戸数2, 戸当たり家賃" & _
            "2, 備考2, 住宅形式3, 床面積3, 戸数3, 戸当たり家賃3, 備考3, 住宅形式4, 床面積4, 戸数4, 戸当たり家賃4, 備考4, 住宅形" & _
            "式5, 床面積5, 戸数5, 戸当たり家賃5, 備考5, 住宅形式6, 床面積6, 戸数6, 戸当たり家賃6, 備考6, 住宅形式7, 床面積7, " & _
            "戸数7, 戸当たり家賃7, 備考7, 敷金係数, 礼金係数, 家賃計上, 家賃収入管理係数) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?" & _
            ", ?, ?, ?, ?, ?, ?, ?" & _
            ", ?, ?, ?, ?, ?, ?, ?" & _
            ", ?, ?, ?, ?, ?, ?, ?" & _
            ", ?, ?, ?, ?, ?, ?, ?)"
        Me.OleDbInsertCommand1.Connection = Me.ocnManagePlan
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Index", System.Data.OleDb.OleDbType.[Integer], 0, "Index"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("住宅形式1", System.Data.OleDb.OleDbType.VarWChar, 16, "住宅形式1"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("床面積1", System.Data.OleDb.OleDbType.[Double], 0, "床面積1"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("戸数1", System.Data.OleDb.OleDbType.SmallInt, 0, "戸数1"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("戸当たり家賃1", System.Data.OleDb.OleDbType.[Double], 0, "戸当たり家賃1"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("備考1", System.Data.OleDb.OleDbType.VarWChar, 28, "備考1"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("住宅形式2", System.Data.OleDb.OleDbType.VarWChar, 16, "住宅形式2"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("床面積2", System.Data.OleDb.OleDbType.[Double], 0, "床面積2"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("戸数2", System.Data.OleDb.OleDbType.SmallInt, 0, "戸数2"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("戸当たり家賃2", System.Data.OleDb.OleDbType.[Double], 0, "戸当たり家賃2"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("備考2", System.Data.OleDb.OleDbType.VarWChar, 28, "備考2"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("住宅形式3", System.Data.OleDb.OleDbType.VarWChar, 16, "住宅形式3"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("床面積3", System.Data.OleDb.OleDbType.[Double], 0, "床面積3"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("戸数3", System.Data.OleDb.OleDbType.SmallInt, 0, "戸数3"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("戸当たり家賃3", System.Data.OleDb.OleDbType.[Double], 0, "戸当たり家賃3"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("備考3", System.Data.OleDb.OleDbType.VarWChar, 28, "備考3"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("住宅形式4", System.Data.OleDb.OleDbType.VarWChar, 16, "住宅形式4"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("床面積4", System.Data.OleDb.OleDbType.[Double], 0, "床面積4"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("戸数4", System.Data.OleDb.OleDbType.SmallInt, 0, "戸数4"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("戸当たり家賃4", System.Data.OleDb.OleDbType.[Double], 0, "戸当たり家賃4"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("備考4", System.Data.OleDb.OleDbType.VarWChar, 28, "備考4"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("住宅形式5", System.Data.OleDb.OleDbType.VarWChar, 16, "住宅形式5"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("床面積5", System.Data.OleDb.OleDbType.[Double], 0, "床面積5"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("戸数5", System.Data.OleDb.OleDbType.SmallInt, 0, "戸数5"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("戸当たり家賃5", System.Data.OleDb.OleDbType.[Double], 0, "戸当たり家賃5"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("備考5", System.Data.OleDb.OleDbType.VarWChar, 28, "備考5"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("住宅形式6", System.Data.OleDb.OleDbType.VarWChar, 16, "住宅形式6"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("床面積6", System.Data.OleDb.OleDbType.[Double], 0, "床面積6"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("戸数6", System.Data.OleDb.OleDbType.SmallInt, 0, "戸数6"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("戸当たり家賃6", System.Data.OleDb.OleDbType.[Double], 0, "戸当たり家賃6"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("備考6", System.Data.OleDb.OleDbType.VarWChar, 28, "備考6"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("住宅形式7", System.Data.OleDb.OleDbType.VarWChar, 16, "住宅形式7"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("床面積7", System.Data.OleDb.OleDbType.[Double], 0, "床面積7"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("戸数7", System.Data.OleDb.OleDbType.SmallInt, 0, "戸数7"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("戸当たり家賃7", System.Data.OleDb.OleDbType.[Double], 0, "戸当たり家賃7"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("備考7", System.Data.OleDb.OleDbType.VarWChar, 28, "備考7"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("敷金係数", System.Data.OleDb.OleDbType.SmallInt, 0, "敷金係数"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("礼金係数", System.Data.OleDb.OleDbType.SmallInt, 0, "礼金係数"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("家賃計上", System.Data.OleDb.OleDbType.SmallInt, 0, "家賃計上"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("家賃収入管理係数", System.Data.OleDb.OleDbType.[Double], 0, "家賃収入管理係数"))
        '
        'OleDbSelectCommand1
        '
        Me.OleDbSelectCommand1.CommandText = "SELECT [Index], 住宅形式1, 床面積1, 戸数1, 戸当たり家賃1, 備考1, 住宅形式2, 床面積" & _
            "2, 戸数2, 戸当たり家賃2, 備考2, 住宅形式3, 床面積3, 戸数3, 戸当たり家賃3, 備考3, 住宅形式" & _
            "4, 床面積4, 戸数4, 戸当たり家賃4, 備考4, 住宅形式5, 床面積5, 戸数5, 戸当たり家賃5, " & _
            "備考5, 住宅形式6, 床面積6, 戸数6, 戸当たり家賃6, 備考6, 住宅形式7, 床面積7, 戸数7," & _
            " 戸当たり家賃7, 備考7, 敷金係数, 礼金係数, 家賃計上, 家賃収入管理係数 FROM TABLE1"
        Me.OleDbSelectCommand1.Connection = Me.ocnManagePlan
        '
        'OleDbUpdateCommand1
        '
        Me.OleDbUpdateCommand1.CommandText = "UPDATE TABLE1 SET [Index] = ?, 住宅形式1 = ?, 床面積1 = ?, 戸数1 = ?, 戸当たり家賃1 = ?, 備考" & _
            "1 = ?, 住宅形式2 = ?, 床面積2 = ?, 戸数2 = ?, 戸当たり家賃2 = ?, 備考2 = ?, 住宅形式3 = ?, 床面" & _
            "積3 = ?, 戸数3 = ?, 戸当たり家賃3 = ?, 備考3 = ?, 住宅形式4 = ?, 床面積4 = ?, 戸数4 = ?, 戸" & _
            "当たり家賃4 = ?, 備考4 = ?, 住宅形式5 = ?, 床面積5 = ?, 戸数5 = ?, 戸当たり家賃5 = ?, 備考5" & _
            " = ?, 住宅形式6 = ?, 床面積6 = ?, 戸数6 = ?, 戸当たり家賃6 = ?, 備考6 = ?, 住宅形式7 = ?, " & _
            "床面積7 = ?, 戸数7 = ?, 戸当たり家賃7 = ?, 備考7 = ?, 敷金係数 = ?, 礼金係数 = ?, 家賃計上 " & _
            "= ?, 家賃収入管理係数 = ? WHERE ([Index] = ?) AND (住宅形式1 = ? OR ? IS NULL AND 住宅形式1 " & _
            "IS NULL) AND (住宅形式2 = ? OR ? IS NULL AND 住宅形式2 IS NULL) AND (住宅形式3 = ? OR ? IS N" & _
            "ULL AND 住宅形式3 IS NULL) AND (住宅形式4 = ? OR ? IS NULL AND 住宅形式4 IS NULL) AND (住宅形" & _
            "式5 = ? OR ? IS NULL AND 住宅形式5 IS NULL) AND (住宅形式6 = ? OR ? IS NULL AND 住宅形式6 IS " & _
            "NULL) AND (住宅形式7 = ? OR ? IS NULL AND 住宅形式7 IS NULL) AND (備考1 = ? OR ? IS NULL AND" & _
            " 備考1 IS NULL) AND (備考2 = ? OR ? IS NULL AND 備考2 IS NULL) AND (備考3 = ? OR ? IS NULL A" & _
            "ND 備考3 IS NULL) AND (備考4 = ? OR ? IS NULL AND 備考4 IS NULL) AND (備考5 = ? OR ? IS NULL" & _
            " AND 備考5 IS NULL) AND (備考6 = ? OR ? IS NULL AND 備考6 IS NULL) AND (備考7 = ? OR ? IS NUL" & _
            "L AND 備考7 IS NULL) AND (家賃収入管理係数 = ? OR ? IS NULL AND 家賃収入管理係数 IS NULL) AN" & _
            "D (家賃計上 = ? OR ? IS NULL AND 家賃計上 IS NULL) AND (床面積1 = ? OR ? IS NULL AND 床面積1 " & _
            "IS NULL) AND (床面積2 = ? OR ? IS NULL AND 床面積2 IS NULL) AND (床面積3 = ? OR ? IS NULL AND" & _
            " 床面積3 IS NULL) AND (床面積4 = ? OR ? IS NULL AND 床面積4 IS NULL) AND (床面積5 = ? OR ? IS " & _
            "NULL AND 床面積5 IS NULL) AND (床面積6 = ? OR ? IS NULL AND 床面積6 IS NULL) AND (床面積7 = ? " & _
            "OR ? IS NULL AND 床面積7 IS NULL) AND (戸当たり家賃1 = ? OR ? IS NULL AND 戸当たり家賃1 IS NU" & _
            "LL) AND (戸当たり家賃2 = ? OR ? IS NULL AND 戸当たり家賃2 IS NULL) AND (戸当たり家賃3 = ? OR" & _
            " ? IS NULL AND 戸当たり家賃3 IS NULL) AND (戸当たり家賃4 = ? OR ? IS NULL AND 戸当たり家賃4 IS" & _
            " NULL) AND (戸当たり家賃5 = ? OR ? IS NULL AND 戸当たり家賃5 IS NULL) AND (戸当たり家賃6 = ? " & _
            "OR ? IS NULL AND 戸当たり家賃6 IS NULL) AND (戸当たり家賃7 = ? OR ? IS NULL AND 戸当たり家賃7" & _
            " IS NULL) AND (戸数1 = ? OR ? IS NULL AND 戸数1 IS NULL) AND (戸数2 = ? OR ? IS NULL AND 戸数" & _
            "2 IS NULL) AND (戸数3 = ? OR ? IS NULL AND 戸数3 IS NULL) AND (戸数4 = ? OR ? IS NULL AND 戸数4" & _
            " IS NULL) AND (戸数5 = ? OR ? IS NULL AND 戸数5 IS NULL) AND (戸数6 = ? OR ? IS NULL AND 戸数6 " & _
            "IS NULL) AND (戸数7 = ? OR ? IS NULL AND 戸数7 IS NULL) AND (敷金係数 = ? OR ? IS NULL AND 敷金" & _
            "係数 IS NULL) AND (礼金係数 = ? OR ? IS NULL AND 礼金係数 IS NULL)"
        Me.OleDbUpdateCommand1.Connection = Me.ocnManagePlan
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Index", System.Data.OleDb.OleDbType.[Integer], 0, "Index"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("住宅形式1", System.Data.OleDb.OleDbType.VarWChar, 16, "住宅形式1"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("床面積1", System.Data.OleDb.OleDbType.[Double], 0, "床面積1"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("戸数1", System.Data.OleDb.OleDbType.SmallInt, 0, "戸数1"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("戸当たり家賃1", System.Data.OleDb.OleDbType.[Double], 0, "戸当たり家賃1"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("備考1", System.Data.OleDb.OleDbType.VarWChar, 28, "備考1"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("住宅形式2", System.Data.OleDb.OleDbType.VarWChar, 16, "住宅形式2"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("床面積2", System.Data.OleDb.OleDbType.[Double], 0, "床面積2"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("戸数2", System.Data.OleDb.OleDbType.SmallInt, 0, "戸数2"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("戸当たり家賃2", System.Data.OleDb.OleDbType.[Double], 0, "戸当たり家賃2"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("備考2", System.Data.OleDb.OleDbType.VarWChar, 28, "備考2"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("住宅形式3", System.Data.OleDb.OleDbType.VarWChar, 16, "住宅形式3"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("床面積3", System.Data.OleDb.OleDbType.[Double], 0, "床面積3"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("戸数3", System.Data.OleDb.OleDbType.SmallInt, 0, "戸数3"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("戸当たり家賃3", System.Data.OleDb.OleDbType.[Double], 0, "戸当たり家賃3"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("備考3", System.Data.OleDb.OleDbType.VarWChar, 28, "備考3"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("住宅形式4", System.Data.OleDb.OleDbType.VarWChar, 16, "住宅形式4"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("床面積4", System.Data.OleDb.OleDbType.[Double], 0, "床面積4"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("戸数4", System.Data.OleDb.OleDbType.SmallInt, 0, "戸数4"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("戸当たり家賃4", System.Data.OleDb.OleDbType.[Double], 0, "戸当たり家賃4"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("備考4", System.Data.OleDb.OleDbType.VarWChar, 28, "備考4"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("住宅形式5", System.Data.OleDb.OleDbType.VarWChar, 16, "住宅形式5"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("床面積5", System.Data.OleDb.OleDbType.[Double], 0, "床面積5"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("戸数5", System.Data.OleDb.OleDbType.SmallInt, 0, "戸数5"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("戸当たり家賃5", System.Data.OleDb.OleDbType.[Double], 0, "戸当たり家賃5"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("備考5", System.Data.OleDb.OleDbType.VarWChar, 28, "備考5"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("住宅形式6", System.Data.OleDb.OleDbType.VarWChar, 16, "住宅形式6"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("床面積6", System.Data.OleDb.OleDbType.[Double], 0, "床面積6"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("戸数6", System.Data.OleDb.OleDbType.SmallInt, 0, "戸数6"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("戸当たり家賃6", System.Data.OleDb.OleDbType.[Double], 0, "戸当たり家賃6"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("備考6", System.Data.OleDb.OleDbType.VarWChar, 28, "備考6"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("住宅形式7", System.Data.OleDb.OleDbType.VarWChar, 16, "住宅形式7"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("床面積7", System.Data.OleDb.OleDbType.[Double], 0, "床面積7"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("戸数7", System.Data.OleDb.OleDbType.SmallInt, 0, "戸数7"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("戸当たり家賃7", System.Data.OleDb.OleDbType.[Double], 0, "戸当たり家賃7"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("備考7", System.Data.OleDb.OleDbType.VarWChar, 28, "備考7"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("敷金係数", System.Data.OleDb.OleDbType.SmallInt, 0, "敷金係数"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("礼金係数", System.Data.OleDb.OleDbType.SmallInt, 0, "礼金係数"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("家賃計上", System.Data.OleDb.OleDbType.SmallInt, 0, "家賃計上"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("家賃収入管理係数", System.Data.OleDb.OleDbType.[Double], 0, "家賃収入管理係数"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Index", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Index", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅形式1", System.Data.OleDb.OleDbType.VarWChar, 16, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅形式1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅形式11", System.Data.OleDb.OleDbType.VarWChar, 16, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅形式1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅形式2", System.Data.OleDb.OleDbType.VarWChar, 16, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅形式2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅形式21", System.Data.OleDb.OleDbType.VarWChar, 16, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅形式2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅形式3", System.Data.OleDb.OleDbType.VarWChar, 16, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅形式3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅形式31", System.Data.OleDb.OleDbType.VarWChar, 16, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅形式3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅形式4", System.Data.OleDb.OleDbType.VarWChar, 16, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅形式4", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅形式41", System.Data.OleDb.OleDbType.VarWChar, 16, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅形式4", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅形式5", System.Data.OleDb.OleDbType.VarWChar, 16, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅形式5", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅形式51", System.Data.OleDb.OleDbType.VarWChar, 16, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅形式5", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅形式6", System.Data.OleDb.OleDbType.VarWChar, 16, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅形式6", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅形式61", System.Data.OleDb.OleDbType.VarWChar, 16, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅形式6", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅形式7", System.Data.OleDb.OleDbType.VarWChar, 16, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅形式7", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅形式71", System.Data.OleDb.OleDbType.VarWChar, 16, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅形式7", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_備考1", System.Data.OleDb.OleDbType.VarWChar, 28, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "備考1", System.Data.DataRowVersion.Original, Nothing))
    End Sub



#End Region

End Class
