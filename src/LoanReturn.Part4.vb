Partial Public Class LoanReturn
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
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
        'ocnManagePlan
        '
        Me.ocnManagePlan.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=data\ManagePlan.mdb"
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
        'OleDbUpdateCommand1
        '
        Me.OleDbUpdateCommand1.CommandText = "UPDATE TABLE3 SET [Index] = ?, 戸数 = ?, 住宅延べ面積 = ?, 施設延べ面積 = ?, 住宅工事費1 = ?, 施" & _
        "設工事費1 = ?, 備考1 = ?, 住宅工事費2 = ?, 施設工事費2 = ?, 備考2 = ?, 住宅工事費3 = ?, 施設工事費3" & _
        " = ?, 備考3 = ?, 住宅工事費4 = ?, 施設工事費4 = ?, 備考4 = ?, 住宅工事費5 = ?, 施設工事費5 = ?, 備" & _
        "考5 = ?, 住宅工事費6 = ?, 施設工事費6 = ?, 備考6 = ?, 住宅工事費7 = ?, 施設工事費7 = ?, 備考7 = ?" & _
        ", 住宅工事費8 = ?, 施設工事費8 = ?, 備考8 = ?, 住宅工事費9 = ?, 施設工事費9 = ?, 備考9 = ?, 工事項目10 = " & _
        "?, 住宅工事費10 = ?, 施設工事費10 = ?, 備考10 = ?, 工事項目11 = ?, 住宅工事費11 = ?, 施設工事費11 = " & _
        "?, 備考11 = ? WHERE ([Index] = ?) AND (住宅工事費1 = ? OR ? IS NULL AND 住宅工事費1 IS NULL) AND (住宅工事費10 = ? OR ? IS N" & _
        "ULL AND 住宅工事費10 IS NULL) AND (住宅工事費11 = ? OR ? IS NULL AND 住宅工事費11 IS NULL) AND (住宅工事費2 = ? OR ? IS NULL AND 住宅工事費2 IS NULL" & _
        ") AND (住宅工事費3 = ? OR ? IS NULL AND 住宅工事費3 IS NULL) AND (住宅工事費4 = ? OR ? IS NULL AND 住宅工事費4 IS NULL) AND (住宅工事費5 = ? OR ? IS" & _
        " NULL AND 住宅工事費5 IS NULL) AND (住宅工事費6 = ? OR ? IS NULL AND 住宅工事費6 IS NULL) AND (住宅工事費7 = ? OR ? IS NULL AND 住宅工事費7 IS NULL) " & _
        "AND (住宅工事費8 = ? OR ? IS NULL AND 住宅工事費8 IS NULL) AND (住宅工事費9 = ? OR ? IS NULL AND 住宅工事費9 IS NULL) AND (住宅延べ面積 = ? OR ? IS " & _
        "NULL AND 住宅延べ面積 IS NULL) AND (備考1 = ? OR ? IS NULL AND 備考1 IS NULL) AND (備考10 = ? OR ? IS NULL AND 備考10 IS NULL) AND (備考11 = ? OR ? IS" & _
        " NULL AND 備考11 IS NULL) AND (備考2 = ? OR ? IS NULL AND 備考2 IS NULL) AND (備考3 = ? OR ? IS NULL AND 備考3 IS NULL) AND (備考4 = ? OR ? IS NULL AN" & _
        "D 備考4 IS NULL) AND (備考5 = ? OR ? IS NULL AND 備考5 IS NULL) AND (備考6 = ? OR ? IS NULL AND 備考6 IS NULL) AND (備考7 = ? OR ? IS NULL AND 備考7 IS N" & _
        "ULL) AND (備考8 = ? OR ? IS NULL AND 備考8 IS NULL) AND (備考9 = ? OR ? IS NULL AND 備考9 IS NULL) AND (工事項目10 = ? OR ? IS NULL AND 工事項目10 IS NUL" & _
        "L) AND (工事項目11 = ? OR ? IS NULL AND 工事項目11 IS NULL) AND (戸数 = ? OR ? IS NULL AND 戸数 IS NULL) AND (施設工事費1 = ? OR ? IS NULL AND 施設工事費1 " & _
        "IS NULL) AND (施設工事費10 = ? OR ? IS NULL AND 施設工事費10 IS NULL) AND (施設工事費11 = ? OR ? IS NULL AND 施設工事費11 IS NULL) AND (施設工事費2 = ? O" & _
        "R ? IS NULL AND 施設工事費2 IS NULL) AND (施設工事費3 = ? OR ? IS NULL AND 施設工事費3 IS NULL) AND (施設工事費4 = ? OR ? IS NULL AND 施設工事費4 IS NUL" & _
        "L) AND (施設工事費5 = ? OR ? IS NULL AND 施設工事費5 IS NULL) AND (施設工事費6 = ? OR ? IS NULL AND 施設工事費6 IS NULL) AND (施設工事費7 = ? OR ? IS NUL" & _
        "L AND 施設工事費7 IS NULL) AND (施設工事費8 = ? OR ? IS NULL AND 施設工事費8 IS NULL) AND (施設工事費9 = ? OR ? IS NULL AND 施設工事費9 IS NULL) AND (施設延べ面積" & _
        " = ? OR ? IS NULL AND 施設延べ面積 IS NULL)"
        Me.OleDbUpdateCommand1.Connection = Me.ocnManagePlan
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Index", System.Data.OleDb.OleDbType.[Integer], 0, "Index"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("戸数", System.Data.OleDb.OleDbType.SmallInt, 0, "戸数"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("住宅延べ面積", System.Data.OleDb.OleDbType.[Double], 0, "住宅延べ面積"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("施設延べ面積", System.Data.OleDb.OleDbType.[Double], 0, "施設延べ面積"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("住宅工事費1", System.Data.OleDb.OleDbType.[Double], 0, "住宅工事費1"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("施設工事費1", System.Data.OleDb.OleDbType.[Double], 0, "施設工事費1"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("備考1", System.Data.OleDb.OleDbType.VarWChar, 28, "備考1"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("住宅工事費2", System.Data.OleDb.OleDbType.[Double], 0, "住宅工事費2"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("施設工事費2", System.Data.OleDb.OleDbType.[Double], 0, "施設工事費2"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("備考2", System.Data.OleDb.OleDbType.VarWChar, 28, "備考2"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("住宅工事費3", System.Data.OleDb.OleDbType.[Double], 0, "住宅工事費3"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("施設工事費3", System.Data.OleDb.OleDbType.[Double], 0, "施設工事費3"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("備考3", System.Data.OleDb.OleDbType.VarWChar, 28, "備考3"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("住宅工事費4", System.Data.OleDb.OleDbType.[Double], 0, "住宅工事費4"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("施設工事費4", System.Data.OleDb.OleDbType.[Double], 0, "施設工事費4"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("備考4", System.Data.OleDb.OleDbType.VarWChar, 28, "備考4"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("住宅工事費5", System.Data.OleDb.OleDbType.[Double], 0, "住宅工事費5"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("施設工事費5", System.Data.OleDb.OleDbType.[Double], 0, "施設工事費5"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("備考5", System.Data.OleDb.OleDbType.VarWChar, 28, "備考5"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("住宅工事費6", System.Data.OleDb.OleDbType.[Double], 0, "住宅工事費6"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("施設工事費6", System.Data.OleDb.OleDbType.[Double], 0, "施設工事費6"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("備考6", System.Data.OleDb.OleDbType.VarWChar, 28, "備考6"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("住宅工事費7", System.Data.OleDb.OleDbType.[Double], 0, "住宅工事費7"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("施設工事費7", System.Data.OleDb.OleDbType.[Double], 0, "施設工事費7"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("備考7", System.Data.OleDb.OleDbType.VarWChar, 28, "備考7"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("住宅工事費8", System.Data.OleDb.OleDbType.[Double], 0, "住宅工事費8"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("施設工事費8", System.Data.OleDb.OleDbType.[Double], 0, "施設工事費8"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("備考8", System.Data.OleDb.OleDbType.VarWChar, 28, "備考8"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("住宅工事費9", System.Data.OleDb.OleDbType.[Double], 0, "住宅工事費9"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("施設工事費9", System.Data.OleDb.OleDbType.[Double], 0, "施設工事費9"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("備考9", System.Data.OleDb.OleDbType.VarWChar, 28, "備考9"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("工事項目10", System.Data.OleDb.OleDbType.VarWChar, 24, "工事項目10"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("住宅工事費10", System.Data.OleDb.OleDbType.[Double], 0, "住宅工事費10"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("施設工事費10", System.Data.OleDb.OleDbType.[Double], 0, "施設工事費10"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("備考10", System.Data.OleDb.OleDbType.VarWChar, 28, "備考10"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("工事項目11", System.Data.OleDb.OleDbType.VarWChar, 24, "工事項目11"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("住宅工事費11", System.Data.OleDb.OleDbType.[Double], 0, "住宅工事費11"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("施設工事費11", System.Data.OleDb.OleDbType.[Double], 0, "施設工事費11"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("備考11", System.Data.OleDb.OleDbType.VarWChar, 28, "備考11"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Index", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Index", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅工事費1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅工事費1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅工事費11", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅工事費1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅工事費10", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅工事費10", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅工事費101", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅工事費10", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅工事費111", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅工事費11", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅工事費112", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅工事費11", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅工事費2", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅工事費2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅工事費21", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅工事費2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅工事費3", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅工事費3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅工事費31", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅工事費3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅工事費4", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅工事費4", System.Data.DataRowVersion.Original, Nothing))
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
        'odaManagePlan6
        '
        Me.odaManagePlan6.DeleteCommand = Me.OleDbDeleteCommand3
        Me.odaManagePlan6.InsertCommand = Me.OleDbInsertCommand3
        Me.odaManagePlan6.SelectCommand = Me.OleDbSelectCommand3
        Me.odaManagePlan6.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "TABLE6", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("Index", "Index"), New System.Data.Common.DataColumnMapping("返済年", "返済年"), New System.Data.Common.DataColumnMapping("住宅金利1", "住宅金利1"), New System.Data.Common.DataColumnMapping("住宅金利2", "住宅金利2"), New System.Data.Common.DataColumnMapping("施設金利", "施設金利"), New System.Data.Common.DataColumnMapping("住宅返済年", "住宅返済年"), New System.Data.Common.DataColumnMapping("施設返済年", "施設返済年")})})
        Me.odaManagePlan6.UpdateCommand = Me.OleDbUpdateCommand3
        '
        'OleDbDeleteCommand3
        '
        Me.OleDbDeleteCommand3.CommandText = "DELETE FROM TABLE6 WHERE ([Index] = ?) AND (住宅返済年 = ? OR ? IS NULL AND 住宅返済年 IS N" & _
        "ULL) AND (住宅金利1 = ? OR ? IS NULL AND 住宅金利1 IS NULL) AND (住宅金利2 = ? OR ? IS NUL" & _
        "L AND 住宅金利2 IS NULL) AND (施設返済年 = ? OR ? IS NULL AND 施設返済年 IS NULL) AND (施設" & _
        "金利 = ? OR ? IS NULL AND 施設金利 IS NULL) AND (返済年 = ? OR ? IS NULL AND 返済年 IS NUL" & _
        "L)"
        Me.OleDbDeleteCommand3.Connection = Me.ocnManagePlan
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Index", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Index", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅返済年", System.Data.OleDb.OleDbType.[SmallInt], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅返済年", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅返済年1", System.Data.OleDb.OleDbType.[SmallInt], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅返済年", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅金利1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅金利1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅金利11", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅金利1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅金利2", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅金利2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅金利21", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅金利2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_施設返済年", System.Data.OleDb.OleDbType.[SmallInt], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "施設返済年", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_施設返済年1", System.Data.OleDb.OleDbType.[SmallInt], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "施設返済年", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_施設金利", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "施設金利", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_施設金利1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "施設金利", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_返済年", System.Data.OleDb.OleDbType.[SmallInt], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "返済年", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_返済年1", System.Data.OleDb.OleDbType.[SmallInt], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "返済年", System.Data.DataRowVersion.Original, Nothing))
        '
        'OleDbInsertCommand3
        '
        Me.OleDbInsertCommand3.CommandText = "INSERT INTO TABLE6([Index], 返済年, 住宅金利1, 住宅金利2, 施設金利, 住宅返済年, 施設返済年) VAL" & _
        "UES (?, ?, ?, ?, ?, ?, ?)"
        Me.OleDbInsertCommand3.Connection = Me.ocnManagePlan
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Index", System.Data.OleDb.OleDbType.[Integer], 0, "Index"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("返済年", System.Data.OleDb.OleDbType.[SmallInt], 0, "返済年"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("住宅金利1", System.Data.OleDb.OleDbType.[Double], 0, "住宅金利1"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("住宅金利2", System.Data.OleDb.OleDbType.[Double], 0, "住宅金利2"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("施設金利", System.Data.OleDb.OleDbType.[Double], 0, "施設金利"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("住宅返済年", System.Data.OleDb.OleDbType.[SmallInt], 0, "住宅返済年"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("施設返済年", System.Data.OleDb.OleDbType.[SmallInt], 0, "施設返済年"))
        '
        'OleDbSelectCommand3
        '
        Me.OleDbSelectCommand3.CommandText = "SELECT [Index], 返済年, 住宅金利1, 住宅金利2, 施設金利, 住宅返済年, 施設返済年 FROM TABLE6"
        Me.OleDbSelectCommand3.Connection = Me.ocnManagePlan
        '
        'OleDbUpdateCommand3
        '
        Me.OleDbUpdateCommand3.CommandText = "UPDATE TABLE6 SET [Index] = ?, 返済年 = ?, 住宅金利1 = ?, 住宅金利2 = ?, 施設金利 = ?, 住宅" & _
        "返済年 = ?, 施設返済年 = ? WHERE ([Index] = ?) AND (住宅返済年 = ? OR ? IS NULL AND 住宅返済" & _
        "年 IS NULL) AND (住宅金利1 = ? OR ? IS NULL AND 住宅金利1 IS NULL) AND (住宅金利2 = ? OR ?" & _
        " IS NULL AND 住宅金利2 IS NULL) AND (施設返済年 = ? OR ? IS NULL AND 施設返済年 IS NULL) AN" & _
        "D (施設金利 = ? OR ? IS NULL AND 施設金利 IS NULL) AND (返済年 = ? OR ? IS NULL AND 返済年 I" & _
        "S NULL)"
        Me.OleDbUpdateCommand3.Connection = Me.ocnManagePlan
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Index", System.Data.OleDb.OleDbType.[Integer], 0, "Index"))
    End Sub

End Class
