Partial Public Class CostConst
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Me.Label47.Size = New System.Drawing.Size(162, 24)
        Me.Label47.TabIndex = 0
        '
        'Label48
        '
        Me.Label48.BackColor = System.Drawing.Color.LightCyan
        Me.Label48.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label48.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label48.Location = New System.Drawing.Point(659, 181)
        Me.Label48.Name = "Label48"
        Me.HelpProvider1.SetShowHelp(Me.Label48, False)
        Me.Label48.Size = New System.Drawing.Size(162, 24)
        Me.Label48.TabIndex = 0
        '
        'Label49
        '
        Me.Label49.BackColor = System.Drawing.Color.LightCyan
        Me.Label49.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label49.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label49.Location = New System.Drawing.Point(659, 204)
        Me.Label49.Name = "Label49"
        Me.HelpProvider1.SetShowHelp(Me.Label49, False)
        Me.Label49.Size = New System.Drawing.Size(162, 24)
        Me.Label49.TabIndex = 0
        '
        'Label50
        '
        Me.Label50.BackColor = System.Drawing.Color.LightCyan
        Me.Label50.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label50.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label50.Location = New System.Drawing.Point(659, 227)
        Me.Label50.Name = "Label50"
        Me.HelpProvider1.SetShowHelp(Me.Label50, False)
        Me.Label50.Size = New System.Drawing.Size(162, 24)
        Me.Label50.TabIndex = 0
        '
        'Label51
        '
        Me.Label51.BackColor = System.Drawing.Color.LightCyan
        Me.Label51.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label51.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label51.Location = New System.Drawing.Point(659, 250)
        Me.Label51.Name = "Label51"
        Me.HelpProvider1.SetShowHelp(Me.Label51, False)
        Me.Label51.Size = New System.Drawing.Size(162, 24)
        Me.Label51.TabIndex = 0
        '
        'Label52
        '
        Me.Label52.BackColor = System.Drawing.Color.LightCyan
        Me.Label52.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label52.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label52.Location = New System.Drawing.Point(659, 273)
        Me.Label52.Name = "Label52"
        Me.HelpProvider1.SetShowHelp(Me.Label52, False)
        Me.Label52.Size = New System.Drawing.Size(162, 24)
        Me.Label52.TabIndex = 0
        '
        'Label53
        '
        Me.Label53.BackColor = System.Drawing.Color.LightCyan
        Me.Label53.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label53.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label53.Location = New System.Drawing.Point(659, 296)
        Me.Label53.Name = "Label53"
        Me.HelpProvider1.SetShowHelp(Me.Label53, False)
        Me.Label53.Size = New System.Drawing.Size(162, 24)
        Me.Label53.TabIndex = 0
        '
        'Label54
        '
        Me.Label54.BackColor = System.Drawing.Color.LightCyan
        Me.Label54.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label54.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label54.Location = New System.Drawing.Point(659, 319)
        Me.Label54.Name = "Label54"
        Me.HelpProvider1.SetShowHelp(Me.Label54, False)
        Me.Label54.Size = New System.Drawing.Size(162, 24)
        Me.Label54.TabIndex = 0
        '
        'Label55
        '
        Me.Label55.BackColor = System.Drawing.Color.LightCyan
        Me.Label55.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label55.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label55.Location = New System.Drawing.Point(659, 342)
        Me.Label55.Name = "Label55"
        Me.HelpProvider1.SetShowHelp(Me.Label55, False)
        Me.Label55.Size = New System.Drawing.Size(162, 24)
        Me.Label55.TabIndex = 0
        '
        'Label56
        '
        Me.Label56.BackColor = System.Drawing.Color.LightCyan
        Me.Label56.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label56.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label56.Location = New System.Drawing.Point(659, 365)
        Me.Label56.Name = "Label56"
        Me.HelpProvider1.SetShowHelp(Me.Label56, False)
        Me.Label56.Size = New System.Drawing.Size(162, 24)
        Me.Label56.TabIndex = 0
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
        Me.OleDbDeleteCommand1.CommandText = "DELETE FROM TABLE3 WHERE ([Index] = ?) AND (住宅工事費1 = ? OR ? IS NULL AND 住宅工事費1 IS NULL) AND (住宅工事費10 = ? OR ? IS NULL AND 住宅工事費10 IS NULL) AND (住宅工事費11 = ? OR ? IS NULL AND 住宅工事費11 IS " & _
        "NULL) AND (住宅工事費2 = ? OR ? IS NULL AND 住宅工事費2 IS NULL) AND (住宅工事費3 = ? OR ? IS NULL AND 住宅工事費3 IS NULL) AND (住宅工事費4 = ? OR ? IS NULL AND 住宅工事費4 IS NULL) AND " & _
        "(住宅工事費5 = ? OR ? IS NULL AND 住宅工事費5 IS NULL) AND (住宅工事費6 = ? OR ? IS NULL AND 住宅工事費6 IS NULL) AND (住宅工事費7 = ? OR ? IS NULL AND 住宅工事費7 IS NULL) AND (住宅工事費8 = ? O" & _
        "R ? IS NULL AND 住宅工事費8 IS NULL) AND (住宅工事費9 = ? OR ? IS NULL AND 住宅工事費9 IS NULL) AND (住宅延べ面積 = ? OR ? IS NULL AND 住宅延べ面積 IS NULL) AND (備考1 = ? OR ? IS NULL AND 備考1 IS NU" & _
        "LL) AND (備考10 = ? OR ? IS NULL AND 備考10 IS NULL) AND (備考11 = ? OR ? IS NULL AND 備考11 IS NULL) AND (備考2 = ? OR ? IS NULL AND 備考2 IS NULL) AND (備考3 = ? OR ? IS NULL AND 備考3 IS NULL) " & _
        "AND (備考4 = ? OR ? IS NULL AND 備考4 IS NULL) AND (備考5 = ? OR ? IS NULL AND 備考5 IS NULL) AND (備考6 = ? OR ? IS NULL AND 備考6 IS NULL) AND (備考7 = ? OR ? IS NULL AND 備考7 IS NULL) AND (備考8" & _
        " = ? OR ? IS NULL AND 備考8 IS NULL) AND (備考9 = ? OR ? IS NULL AND 備考9 IS NULL) AND (工事項目10 = ? OR ? IS NULL AND 工事項目10 IS NULL) AND (工事項目11 = ? OR ? IS NULL AND 工事項目11 IS NULL) AND (戸" & _
        "数 = ? OR ? IS NULL AND 戸数 IS NULL) AND (施設工事費1 = ? OR ? IS NULL AND 施設工事費1 IS NULL) AND (施設工事費10 = ? OR ? IS NULL AND 施設工事費10 IS NULL) AND (施設工事費11 = ? OR ? IS NULL AN" & _
        "D 施設工事費11 IS NULL) AND (施設工事費2 = ? OR ? IS NULL AND 施設工事費2 IS NULL) AND (施設工事費3 = ? OR ? IS NULL AND 施設工事費3 IS NULL) AND (施設工事費4 = ? OR ? IS NULL AND 施設工事費4 IS" & _
        " NULL) AND (施設工事費5 = ? OR ? IS NULL AND 施設工事費5 IS NULL) AND (施設工事費6 = ? OR ? IS NULL AND 施設工事費6 IS NULL) AND (施設工事費7 = ? OR ? IS NULL AND 施設工事費7 IS NULL) AND (施設工事費" & _
        "8 = ? OR ? IS NULL AND 施設工事費8 IS NULL) AND (施設工事費9 = ? OR ? IS NULL AND 施設工事費9 IS NULL) AND (施設延べ面積 = ? OR ? IS NULL AND 施設延べ面積 IS NULL)"
        Me.OleDbDeleteCommand1.Connection = Me.ocnManagePlan
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Index", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Index", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅工事費1", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅工事費1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅工事費11", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅工事費1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅工事費10", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅工事費10", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅工事費101", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅工事費10", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅工事費111", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅工事費11", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅工事費112", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅工事費11", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅工事費2", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅工事費2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅工事費21", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅工事費2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅工事費3", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅工事費3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅工事費31", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅工事費3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅工事費4", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅工事費4", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅工事費41", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅工事費4", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅工事費5", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅工事費5", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅工事費51", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅工事費5", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅工事費6", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅工事費6", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅工事費61", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅工事費6", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅工事費7", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅工事費7", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅工事費71", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅工事費7", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅工事費8", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅工事費8", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅工事費81", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅工事費8", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅工事費9", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅工事費9", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅工事費91", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅工事費9", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅延べ面積", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅延べ面積", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅延べ面積1", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅延べ面積", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_備考1", System.Data.OleDb.OleDbType.VarWChar, 28, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "備考1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_備考11", System.Data.OleDb.OleDbType.VarWChar, 28, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "備考1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_備考10", System.Data.OleDb.OleDbType.VarWChar, 28, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "備考10", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_備考101", System.Data.OleDb.OleDbType.VarWChar, 28, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "備考10", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_備考111", System.Data.OleDb.OleDbType.VarWChar, 28, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "備考11", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_備考112", System.Data.OleDb.OleDbType.VarWChar, 28, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "備考11", System.Data.DataRowVersion.Original, Nothing))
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
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_備考8", System.Data.OleDb.OleDbType.VarWChar, 28, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "備考8", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_備考81", System.Data.OleDb.OleDbType.VarWChar, 28, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "備考8", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_備考9", System.Data.OleDb.OleDbType.VarWChar, 28, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "備考9", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_備考91", System.Data.OleDb.OleDbType.VarWChar, 28, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "備考9", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_工事項目10", System.Data.OleDb.OleDbType.VarWChar, 24, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "工事項目10", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_工事項目101", System.Data.OleDb.OleDbType.VarWChar, 24, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "工事項目10", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_工事項目11", System.Data.OleDb.OleDbType.VarWChar, 24, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "工事項目11", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_工事項目111", System.Data.OleDb.OleDbType.VarWChar, 24, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "工事項目11", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_戸数", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "戸数", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_戸数1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "戸数", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_施設工事費1", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "施設工事費1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_施設工事費11", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "施設工事費1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_施設工事費10", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "施設工事費10", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_施設工事費101", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "施設工事費10", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_施設工事費111", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "施設工事費11", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_施設工事費112", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "施設工事費11", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_施設工事費2", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "施設工事費2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_施設工事費21", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "施設工事費2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_施設工事費3", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "施設工事費3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_施設工事費31", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "施設工事費3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_施設工事費4", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "施設工事費4", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_施設工事費41", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "施設工事費4", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_施設工事費5", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "施設工事費5", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_施設工事費51", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "施設工事費5", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_施設工事費6", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "施設工事費6", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_施設工事費61", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "施設工事費6", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_施設工事費7", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "施設工事費7", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_施設工事費71", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "施設工事費7", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_施設工事費8", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "施設工事費8", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_施設工事費81", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "施設工事費8", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_施設工事費9", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "施設工事費9", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_施設工事費91", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "施設工事費9", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_施設延べ面積", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "施設延べ面積", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_施設延べ面積1", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "施設延べ面積", System.Data.DataRowVersion.Original, Nothing))
        '
        'OleDbInsertCommand1
        '
        Me.OleDbInsertCommand1.CommandText = "INSERT INTO TABLE3([Index], 戸数, 住宅延べ面積, 施設延べ面積, 住宅工事費1, 施設工事費1, 備考1, 住宅工事費2, 施設工事費2, 備考2, 住宅工事費3, 施設工事費3, 備考3, 住宅工事費4, 施設工事費4, 備考4, 住宅工事費5, 施設工事費5, 備考5, 住宅工事費6, 施設工" & _
        "事費6, 備考6, 住宅工事費7, 施設工事費7, 備考7, 住宅工事費8, 施設工事費8, 備考8, 住宅工事費9, 施設工事費9, 備考9, 工事項目10, 住宅工事費10, 施設工事費10, 備考10, 工事項目11, 住宅工事費11, " & _
        "施設工事費11, 備考11) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)"
        Me.OleDbInsertCommand1.Connection = Me.ocnManagePlan
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Index", System.Data.OleDb.OleDbType.[Integer], 0, "Index"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("戸数", System.Data.OleDb.OleDbType.SmallInt, 0, "戸数"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("住宅延べ面積", System.Data.OleDb.OleDbType.Double, 0, "住宅延べ面積"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("施設延べ面積", System.Data.OleDb.OleDbType.Double, 0, "施設延べ面積"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("住宅工事費1", System.Data.OleDb.OleDbType.Double, 0, "住宅工事費1"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("施設工事費1", System.Data.OleDb.OleDbType.Double, 0, "施設工事費1"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("備考1", System.Data.OleDb.OleDbType.VarWChar, 28, "備考1"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("住宅工事費2", System.Data.OleDb.OleDbType.Double, 0, "住宅工事費2"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("施設工事費2", System.Data.OleDb.OleDbType.Double, 0, "施設工事費2"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("備考2", System.Data.OleDb.OleDbType.VarWChar, 28, "備考2"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("住宅工事費3", System.Data.OleDb.OleDbType.Double, 0, "住宅工事費3"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("施設工事費3", System.Data.OleDb.OleDbType.Double, 0, "施設工事費3"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("備考3", System.Data.OleDb.OleDbType.VarWChar, 28, "備考3"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("住宅工事費4", System.Data.OleDb.OleDbType.Double, 0, "住宅工事費4"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("施設工事費4", System.Data.OleDb.OleDbType.Double, 0, "施設工事費4"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("備考4", System.Data.OleDb.OleDbType.VarWChar, 28, "備考4"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("住宅工事費5", System.Data.OleDb.OleDbType.Double, 0, "住宅工事費5"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("施設工事費5", System.Data.OleDb.OleDbType.Double, 0, "施設工事費5"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("備考5", System.Data.OleDb.OleDbType.VarWChar, 28, "備考5"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("住宅工事費6", System.Data.OleDb.OleDbType.Double, 0, "住宅工事費6"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("施設工事費6", System.Data.OleDb.OleDbType.Double, 0, "施設工事費6"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("備考6", System.Data.OleDb.OleDbType.VarWChar, 28, "備考6"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("住宅工事費7", System.Data.OleDb.OleDbType.Double, 0, "住宅工事費7"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("施設工事費7", System.Data.OleDb.OleDbType.Double, 0, "施設工事費7"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("備考7", System.Data.OleDb.OleDbType.VarWChar, 28, "備考7"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("住宅工事費8", System.Data.OleDb.OleDbType.Double, 0, "住宅工事費8"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("施設工事費8", System.Data.OleDb.OleDbType.Double, 0, "施設工事費8"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("備考8", System.Data.OleDb.OleDbType.VarWChar, 28, "備考8"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("住宅工事費9", System.Data.OleDb.OleDbType.Double, 0, "住宅工事費9"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("施設工事費9", System.Data.OleDb.OleDbType.Double, 0, "施設工事費9"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("備考9", System.Data.OleDb.OleDbType.VarWChar, 28, "備考9"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("工事項目10", System.Data.OleDb.OleDbType.VarWChar, 24, "工事項目10"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("住宅工事費10", System.Data.OleDb.OleDbType.Double, 0, "住宅工事費10"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("施設工事費10", System.Data.OleDb.OleDbType.Double, 0, "施設工事費10"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("備考10", System.Data.OleDb.OleDbType.VarWChar, 28, "備考10"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("工事項目11", System.Data.OleDb.OleDbType.VarWChar, 24, "工事項目11"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("住宅工事費11", System.Data.OleDb.OleDbType.Double, 0, "住宅工事費11"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("施設工事費11", System.Data.OleDb.OleDbType.Double, 0, "施設工事費11"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("備考11", System.Data.OleDb.OleDbType.VarWChar, 28, "備考11"))
        '
        'OleDbSelectCommand1
        '
        Me.OleDbSelectCommand1.CommandText = "SELECT [Index], 戸数, 住宅延べ面積, 施設延べ面積, 住宅工事費1, 施設工事費1, 備考1, 住宅工事費2, 施設工事費2, 備考2, 住宅工事費3, 施設工事費3, 備考3, 住宅工事費4, 施設工事費4, 備考4, 住宅工事費5, 施設工事費5, 備考5, 住宅工事費6, 施設工事費6, 備考6," & _
        " 住宅工事費7, 施設工事費7, 備考7, 住宅工事費8, 施設工事費8, 備考8, 住宅工事費9, 施設工事費9, 備考9, 工事項目10, 住宅工事費10, 施設工事費10, 備考10, 工事項目11, 住宅工事費11, 施設工事費11, 備考11 FROM TABLE3"
        Me.OleDbSelectCommand1.Connection = Me.ocnManagePlan
        '
        'ocnManagePlan
        '
        Me.ocnManagePlan.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=data\ManagePlan.mdb"
        '
        'OleDbUpdateCommand1
        '
        Me.OleDbUpdateCommand1.CommandText = "UPDATE TABLE3 SET [Index] = ?, 戸数 = ?, 住宅延べ面積 = ?, 施設延べ面積 = ?, 住宅工事費1 = ?, 施設工事費1 = ?, 備考1 = ?, 住宅工事費2 = ?, 施設工事費2 = ?, 備考2 = ?, 住宅工事費3 = ?, 施設工事費3 = ?, 備考3 = ?, 住宅工事費4 = ?, 施設工事費4 = ?, " & _
        "備考4 = ?, 住宅工事費5 = ?, 施設工事費5 = ?, 備考5 = ?, 住宅工事費6 = ?, 施設工事費6 = ?, 備考6 = ?, 住宅工事費7 = ?, 施設工事費7 = ?, 備考7 = ?, 住宅工事費8 = ?, 施設工事費8 = ?, 備考8 = ?" & _
        ", 住宅工事費9 = ?, 施設工事費9 = ?, 備考9 = ?, 工事項目10 = ?, 住宅工事費10 = ?, 施設工事費10 = ?, 備考10 = ?, 工事項目11 = ?, 住宅工事費11 = ?, 施設工事費11 = ?, 備考11 = ? WHERE ([Index]" & _
        " = ?) AND (住宅工事費1 = ? OR ? IS NULL AND 住宅工事費1 IS NULL) AND (住宅工事費10 = ? OR ? IS NULL AND 住宅工事費10 IS NULL) AND (住宅工事費11 = ? OR ? IS NULL AND 住宅工事費11 IS NULL)" & _
        " AND (住宅工事費2 = ? OR ? IS NULL AND 住宅工事費2 IS NULL) AND (住宅工事費3 = ? OR ? IS NULL AND 住宅工事費3 IS NULL) AND (住宅工事費4 = ? OR ? IS NULL AND 住宅工事費4 IS NULL) AND (" & _
        "住宅工事費5 = ? OR ? IS NULL AND 住宅工事費5 IS NULL) AND (住宅工事費6 = ? OR ? IS NULL AND 住宅工事費6 IS NULL) AND (住宅工事費7 = ? OR ? IS NULL AND 住宅工事費7 IS NULL) AND (住宅工事費8 = " & _
        "? OR ? IS NULL AND 住宅工事費8 IS NULL) AND (住宅工事費9 = ? OR ? IS NULL AND 住宅工事費9 IS NULL) AND (住宅延べ面積 = ? OR ? IS NULL AND 住宅延べ面積 IS NULL) AND (備考1 = ? OR ? IS NUL" & _
        "L AND 備考1 IS NULL) AND (備考10 = ? OR ? IS NULL AND 備考10 IS NULL) AND (備考11 = ? OR ? IS NULL AND 備考11 IS NULL) AND (備考2 = ? OR ? IS NULL AND 備考2 IS NULL) AND (備考3 = ? OR ?" & _
        " IS NULL AND 備考3 IS NULL) AND (備考4 = ? OR ? IS NULL AND 備考4 IS NULL) AND (備考5 = ? OR ? IS NULL AND 備考5 IS NULL) AND (備考6 = ? OR ? IS NULL AND 備考6 IS NULL) AND (備考7 = ? OR ? IS" & _
        " NULL AND 備考7 IS NULL) AND (備考8 = ? OR ? IS NULL AND 備考8 IS NULL) AND (備考9 = ? OR ? IS NULL AND 備考9 IS NULL) AND (工事項目10 = ? OR ? IS NULL AND 工事項目10 IS NULL) AND (工事項目1" & _
        "1 = ? OR ? IS NULL AND 工事項目11 IS NULL) AND (戸数 = ? OR ? IS NULL AND 戸数 IS NULL) AND (施設工事費1 = ? OR ? IS NULL AND 施設工事費1 IS NULL) AND (施設工事費10 = ? OR ? IS NULL AND 施設工事費1" & _
        "0 IS NULL) AND (施設工事費11 = ? OR ? IS NULL AND 施設工事費11 IS NULL) AND (施設工事費2 = ? OR ? IS NULL AND 施設工事費2 IS NULL) AND (施設工事費3 = ? OR ? IS NULL AND 施設工事費3 IS NULL) AN" & _
        "D (施設工事費4 = ? OR ? IS NULL AND 施設工事費4 IS NULL) AND (施設工事費5 = ? OR ? IS NULL AND 施設工事費5 IS NULL) AND (施設工事費6 = ? OR ? IS NULL AND 施設工事費6 IS NULL) AND (施設工事費7 ="
        Me.OleDbUpdateCommand1.CommandText = Me.OleDbUpdateCommand1.CommandText & " ? OR ? IS NULL AND 施設工事費7 IS NULL) AND (施設工事費8 = ? OR ? IS NULL AND 施設工事費8 IS NULL) AND (施設工事費9 = ? OR ? IS NULL AND 施設工事費9 IS NULL) AND (施設延べ面積 = ? OR ? IS NULL A" & _
        "ND 施設延べ面積 IS NULL)"
        Me.OleDbUpdateCommand1.Connection = Me.ocnManagePlan
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Index", System.Data.OleDb.OleDbType.[Integer], 0, "Index"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("戸数", System.Data.OleDb.OleDbType.SmallInt, 0, "戸数"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("住宅延べ面積", System.Data.OleDb.OleDbType.Double, 0, "住宅延べ面積"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("施設延べ面積", System.Data.OleDb.OleDbType.Double, 0, "施設延べ面積"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("住宅工事費1", System.Data.OleDb.OleDbType.Double, 0, "住宅工事費1"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("施設工事費1", System.Data.OleDb.OleDbType.Double, 0, "施設工事費1"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("備考1", System.Data.OleDb.OleDbType.VarWChar, 28, "備考1"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("住宅工事費2", System.Data.OleDb.OleDbType.Double, 0, "住宅工事費2"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("施設工事費2", System.Data.OleDb.OleDbType.Double, 0, "施設工事費2"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("備考2", System.Data.OleDb.OleDbType.VarWChar, 28, "備考2"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("住宅工事費3", System.Data.OleDb.OleDbType.Double, 0, "住宅工事費3"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("施設工事費3", System.Data.OleDb.OleDbType.Double, 0, "施設工事費3"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("備考3", System.Data.OleDb.OleDbType.VarWChar, 28, "備考3"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("住宅工事費4", System.Data.OleDb.OleDbType.Double, 0, "住宅工事費4"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("施設工事費4", System.Data.OleDb.OleDbType.Double, 0, "施設工事費4"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("備考4", System.Data.OleDb.OleDbType.VarWChar, 28, "備考4"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("住宅工事費5", System.Data.OleDb.OleDbType.Double, 0, "住宅工事費5"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("施設工事費5", System.Data.OleDb.OleDbType.Double, 0, "施設工事費5"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("備考5", System.Data.OleDb.OleDbType.VarWChar, 28, "備考5"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("住宅工事費6", System.Data.OleDb.OleDbType.Double, 0, "住宅工事費6"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("施設工事費6", System.Data.OleDb.OleDbType.Double, 0, "施設工事費6"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("備考6", System.Data.OleDb.OleDbType.VarWChar, 28, "備考6"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("住宅工事費7", System.Data.OleDb.OleDbType.Double, 0, "住宅工事費7"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("施設工事費7", System.Data.OleDb.OleDbType.Double, 0, "施設工事費7"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("備考7", System.Data.OleDb.OleDbType.VarWChar, 28, "備考7"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("住宅工事費8", System.Data.OleDb.OleDbType.Double, 0, "住宅工事費8"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("施設工事費8", System.Data.OleDb.OleDbType.Double, 0, "施設工事費8"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("備考8", System.Data.OleDb.OleDbType.VarWChar, 28, "備考8"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("住宅工事費9", System.Data.OleDb.OleDbType.Double, 0, "住宅工事費9"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("施設工事費9", System.Data.OleDb.OleDbType.Double, 0, "施設工事費9"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("備考9", System.Data.OleDb.OleDbType.VarWChar, 28, "備考9"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("工事項目10", System.Data.OleDb.OleDbType.VarWChar, 24, "工事項目10"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("住宅工事費10", System.Data.OleDb.OleDbType.Double, 0, "住宅工事費10"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("施設工事費10", System.Data.OleDb.OleDbType.Double, 0, "施設工事費10"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("備考10", System.Data.OleDb.OleDbType.VarWChar, 28, "備考10"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("工事項目11", System.Data.OleDb.OleDbType.VarWChar, 24, "工事項目11"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("住宅工事費11", System.Data.OleDb.OleDbType.Double, 0, "住宅工事費11"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("施設工事費11", System.Data.OleDb.OleDbType.Double, 0, "施設工事費11"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("備考11", System.Data.OleDb.OleDbType.VarWChar, 28, "備考11"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Index", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Index", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅工事費1", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅工事費1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅工事費11", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅工事費1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅工事費10", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅工事費10", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅工事費101", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅工事費10", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅工事費111", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅工事費11", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅工事費112", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅工事費11", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅工事費2", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅工事費2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅工事費21", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅工事費2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅工事費3", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅工事費3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅工事費31", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅工事費3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅工事費4", System.Data.OleDb.OleDbType.Double, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅工事費4", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅工事費41", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅工事費4", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅工事費5", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅工事費5", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅工事費51", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅工事費5", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅工事費6", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅工事費6", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅工事費61", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅工事費6", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅工事費7", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅工事費7", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅工事費71", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅工事費7", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅工事費8", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅工事費8", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅工事費81", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅工事費8", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅工事費9", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅工事費9", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅工事費91", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅工事費9", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅延べ面積", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅延べ面積", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅延べ面積1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅延べ面積", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_備考1", System.Data.OleDb.OleDbType.VarWChar, 28, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "備考1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_備考11", System.Data.OleDb.OleDbType.VarWChar, 28, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "備考1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_備考10", System.Data.OleDb.OleDbType.VarWChar, 28, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "備考10", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_備考101", System.Data.OleDb.OleDbType.VarWChar, 28, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "備考10", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_備考111", System.Data.OleDb.OleDbType.VarWChar, 28, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "備考11", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_備考112", System.Data.OleDb.OleDbType.VarWChar, 28, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "備考11", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_備考2", System.Data.OleDb.OleDbType.VarWChar, 28, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "備考2", System.Data.DataRowVersion.Original, Nothing))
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
    End Sub

End Class
