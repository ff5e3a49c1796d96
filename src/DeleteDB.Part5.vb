Partial Class DeleteDB
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        '
        'OleDbUpdateCommand8
        '
        Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_備考A", System.Data.OleDb.OleDbType.VarWChar, 18, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "備考A", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_備考A1", System.Data.OleDb.OleDbType.VarWChar, 18, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "備考A", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_備考B", System.Data.OleDb.OleDbType.VarWChar, 18, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "備考B", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_備考B1", System.Data.OleDb.OleDbType.VarWChar, 18, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "備考B", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_算式A1", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "算式A1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_算式A11", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "算式A1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_算式A2", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "算式A2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_算式A21", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "算式A2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_算式A3", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "算式A3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_算式A31", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "算式A3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_算式A4", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "算式A4", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_算式A41", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "算式A4", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_算式A5", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "算式A5", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_算式A51", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "算式A5", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_算式A6", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "算式A6", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_算式A61", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "算式A6", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_算式A7", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "算式A7", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_算式A71", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "算式A7", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_算式B1", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "算式B1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_算式B11", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "算式B1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_算式B2", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "算式B2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_算式B21", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "算式B2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_算式B3", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "算式B3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_算式B31", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "算式B3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_算式B4", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "算式B4", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_算式B41", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "算式B4", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_算式B5", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "算式B5", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_算式B51", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "算式B5", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_算式B6", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "算式B6", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_算式B61", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "算式B6", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_算式B7", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "算式B7", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_算式B71", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "算式B7", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_管理係数", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "管理係数", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_管理係数1", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "管理係数", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_計上", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "計上", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand8.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_計上1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "計上", System.Data.DataRowVersion.Original, Nothing))
        '
        'odaManagePlan9
        '
        Me.odaManagePlan9.DeleteCommand = Me.OleDbDeleteCommand9
        Me.odaManagePlan9.InsertCommand = Me.OleDbInsertCommand9
        Me.odaManagePlan9.SelectCommand = Me.OleDbSelectCommand9
        Me.odaManagePlan9.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "TABLE9", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("Index", "Index"), New System.Data.Common.DataColumnMapping("住宅家賃", "住宅家賃"), New System.Data.Common.DataColumnMapping("住宅敷金", "住宅敷金"), New System.Data.Common.DataColumnMapping("住宅礼金", "住宅礼金"), New System.Data.Common.DataColumnMapping("施設賃貸料", "施設賃貸料"), New System.Data.Common.DataColumnMapping("施設敷金", "施設敷金"), New System.Data.Common.DataColumnMapping("施設権利金", "施設権利金"), New System.Data.Common.DataColumnMapping("駐車場賃貸料", "駐車場賃貸料"), New System.Data.Common.DataColumnMapping("駐車場敷金", "駐車場敷金"), New System.Data.Common.DataColumnMapping("住宅割賦金1", "住宅割賦金1"), New System.Data.Common.DataColumnMapping("住宅割賦金2", "住宅割賦金2"), New System.Data.Common.DataColumnMapping("施設割賦金", "施設割賦金"), New System.Data.Common.DataColumnMapping("公租公課1", "公租公課1"), New System.Data.Common.DataColumnMapping("公租公課2", "公租公課2"), New System.Data.Common.DataColumnMapping("公租公課3", "公租公課3"), New System.Data.Common.DataColumnMapping("修繕費1", "修繕費1"), New System.Data.Common.DataColumnMapping("修繕費2", "修繕費2"), New System.Data.Common.DataColumnMapping("修繕費3", "修繕費3"), New System.Data.Common.DataColumnMapping("修繕費4", "修繕費4"), New System.Data.Common.DataColumnMapping("修繕費5", "修繕費5"), New System.Data.Common.DataColumnMapping("修繕費6", "修繕費6"), New System.Data.Common.DataColumnMapping("修繕費7", "修繕費7"), New System.Data.Common.DataColumnMapping("年数", "年数"), New System.Data.Common.DataColumnMapping("上げ幅", "上げ幅")})})
        Me.odaManagePlan9.UpdateCommand = Me.OleDbUpdateCommand9
        '
        'OleDbDeleteCommand9
        '
        Me.OleDbDeleteCommand9.CommandText = "DELETE FROM TABLE9 WHERE ([Index] = ?) AND (上げ幅 = ? OR ? IS NULL AND 上げ幅 IS NUL" & _
            "L) AND (住宅割賦金1 = ? OR ? IS NULL AND 住宅割賦金1 IS NULL) AND (住宅割賦金2 = ? OR ? " & _
            "IS NULL AND 住宅割賦金2 IS NULL) AND (住宅家賃 = ? OR ? IS NULL AND 住宅家賃 IS NULL) AND" & _
            " (住宅敷金 = ? OR ? IS NULL AND 住宅敷金 IS NULL) AND (住宅礼金 = ? OR ? IS NULL AND 住宅礼金" & _
            " IS NULL) AND (修繕費1 = ? OR ? IS NULL AND 修繕費1 IS NULL) AND (修繕費2 = ? OR ? IS NUL" & _
            "L AND 修繕費2 IS NULL) AND (修繕費3 = ? OR ? IS NULL AND 修繕費3 IS NULL) AND (修繕費4 = ?" & _
            " OR ? IS NULL AND 修繕費4 IS NULL) AND (修繕費5 = ? OR ? IS NULL AND 修繕費5 IS NULL) AN" & _
            "D (修繕費6 = ? OR ? IS NULL AND 修繕費6 IS NULL) AND (修繕費7 = ? OR ? IS NULL AND 修繕費7 I" & _
            "S NULL) AND (公租公課1 = ? OR ? IS NULL AND 公租公課1 IS NULL) AND (公租公課2 = ? OR ? IS " & _
            "NULL AND 公租公課2 IS NULL) AND (公租公課3 = ? OR ? IS NULL AND 公租公課3 IS NULL) AND (年" & _
            "数 = ? OR ? IS NULL AND 年数 IS NULL) AND (施設割賦金 = ? OR ? IS NULL AND 施設割賦金 IS N" & _
            "ULL) AND (施設敷金 = ? OR ? IS NULL AND 施設敷金 IS NULL) AND (施設権利金 = ? OR ? IS NULL" & _
            " AND 施設権利金 IS NULL) AND (施設賃貸料 = ? OR ? IS NULL AND 施設賃貸料 IS NULL) AND (駐車" & _
            "場敷金 = ? OR ? IS NULL AND 駐車場敷金 IS NULL) AND (駐車場賃貸料 = ? OR ? IS NULL AND 駐" & _
            "車場賃貸料 IS NULL)"
        Me.OleDbDeleteCommand9.Connection = Me.ocnManagePlan
        Me.OleDbDeleteCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Index", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Index", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_上げ幅", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "上げ幅", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_上げ幅1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "上げ幅", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅割賦金1", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅割賦金1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅割賦金11", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅割賦金1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅割賦金2", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅割賦金2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅割賦金21", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅割賦金2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅家賃", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅家賃", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅家賃1", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅家賃", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅敷金", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅敷金", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅敷金1", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅敷金", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅礼金", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅礼金", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅礼金1", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅礼金", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_修繕費1", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "修繕費1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_修繕費11", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "修繕費1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_修繕費2", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "修繕費2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_修繕費21", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "修繕費2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_修繕費3", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "修繕費3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_修繕費31", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "修繕費3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_修繕費4", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "修繕費4", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_修繕費41", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "修繕費4", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_修繕費5", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "修繕費5", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_修繕費51", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "修繕費5", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_修繕費6", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "修繕費6", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_修繕費61", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "修繕費6", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_修繕費7", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "修繕費7", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_修繕費71", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "修繕費7", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_公租公課1", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "公租公課1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_公租公課11", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "公租公課1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_公租公課2", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "公租公課2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_公租公課21", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "公租公課2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_公租公課3", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "公租公課3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_公租公課31", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "公租公課3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_年数", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "年数", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_年数1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "年数", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_施設割賦金", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "施設割賦金", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_施設割賦金1", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "施設割賦金", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_施設敷金", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "施設敷金", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_施設敷金1", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "施設敷金", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_施設権利金", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "施設権利金", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_施設権利金1", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "施設権利金", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_施設賃貸料", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "施設賃貸料", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_施設賃貸料1", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "施設賃貸料", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_駐車場敷金", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "駐車場敷金", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_駐車場敷金1", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "駐車場敷金", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_駐車場賃貸料", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "駐車場賃貸料", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_駐車場賃貸料1", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "駐車場賃貸料", System.Data.DataRowVersion.Original, Nothing))
        '
        'OleDbInsertCommand9
        '
        Me.OleDbInsertCommand9.CommandText = "INSERT INTO TABLE9([Index], 住宅家賃, 住宅敷金, 住宅礼金, 施設賃貸料, 施設敷" & _
            "金, 施設権利金, 駐車場賃貸料, 駐車場敷金, 住宅割賦金1, 住宅割賦金2, 施設割賦金, 公租公課1," & _
            " 公租公課2, 公租公課3, 修繕費1, 修繕費2, 修繕費3, 修繕費4, 修繕費5, 修繕費6, 修繕費7, 年数" & _
            ", 上げ幅) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?" & _
            ", ?, ?, ?)"
        Me.OleDbInsertCommand9.Connection = Me.ocnManagePlan
        Me.OleDbInsertCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Index", System.Data.OleDb.OleDbType.[Integer], 0, "Index"))
        Me.OleDbInsertCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("住宅家賃", System.Data.OleDb.OleDbType.[Single], 0, "住宅家賃"))
        Me.OleDbInsertCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("住宅敷金", System.Data.OleDb.OleDbType.[Single], 0, "住宅敷金"))
        Me.OleDbInsertCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("住宅礼金", System.Data.OleDb.OleDbType.[Single], 0, "住宅礼金"))
        Me.OleDbInsertCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("施設賃貸料", System.Data.OleDb.OleDbType.[Single], 0, "施設賃貸料"))
        Me.OleDbInsertCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("施設敷金", System.Data.OleDb.OleDbType.[Single], 0, "施設敷金"))
        Me.OleDbInsertCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("施設権利金", System.Data.OleDb.OleDbType.[Single], 0, "施設権利金"))
        Me.OleDbInsertCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("駐車場賃貸料", System.Data.OleDb.OleDbType.[Single], 0, "駐車場賃貸料"))
        Me.OleDbInsertCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("駐車場敷金", System.Data.OleDb.OleDbType.[Single], 0, "駐車場敷金"))
        Me.OleDbInsertCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("住宅割賦金1", System.Data.OleDb.OleDbType.[Single], 0, "住宅割賦金1"))
        Me.OleDbInsertCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("住宅割賦金2", System.Data.OleDb.OleDbType.[Single], 0, "住宅割賦金2"))
        Me.OleDbInsertCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("施設割賦金", System.Data.OleDb.OleDbType.[Single], 0, "施設割賦金"))
        Me.OleDbInsertCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("公租公課1", System.Data.OleDb.OleDbType.[Single], 0, "公租公課1"))
        Me.OleDbInsertCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("公租公課2", System.Data.OleDb.OleDbType.[Single], 0, "公租公課2"))
        Me.OleDbInsertCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("公租公課3", System.Data.OleDb.OleDbType.[Single], 0, "公租公課3"))
        Me.OleDbInsertCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("修繕費1", System.Data.OleDb.OleDbType.[Single], 0, "修繕費1"))
        Me.OleDbInsertCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("修繕費2", System.Data.OleDb.OleDbType.[Single], 0, "修繕費2"))
        Me.OleDbInsertCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("修繕費3", System.Data.OleDb.OleDbType.[Single], 0, "修繕費3"))
        Me.OleDbInsertCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("修繕費4", System.Data.OleDb.OleDbType.[Single], 0, "修繕費4"))
        Me.OleDbInsertCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("修繕費5", System.Data.OleDb.OleDbType.[Single], 0, "修繕費5"))
        Me.OleDbInsertCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("修繕費6", System.Data.OleDb.OleDbType.[Single], 0, "修繕費6"))
        Me.OleDbInsertCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("修繕費7", System.Data.OleDb.OleDbType.[Single], 0, "修繕費7"))
        Me.OleDbInsertCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("年数", System.Data.OleDb.OleDbType.SmallInt, 0, "年数"))
        Me.OleDbInsertCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("上げ幅", System.Data.OleDb.OleDbType.SmallInt, 0, "上げ幅"))
        '
        'OleDbSelectCommand9
        '
        Me.OleDbSelectCommand9.CommandText = "SELECT [Index], 住宅家賃, 住宅敷金, 住宅礼金, 施設賃貸料, 施設敷金, 施設権利金, 駐車場賃貸料, 駐" & _
            "車場敷金, 住宅割賦金1, 住宅割賦金2, 施設割賦金, 公租公課1, 公租公課2, 公租公課3, 修繕費1, " & _
            "修繕費2, 修繕費3, 修繕費4, 修繕費5, 修繕費6, 修繕費7, 年数, 上げ幅 FROM TABLE9"
        Me.OleDbSelectCommand9.Connection = Me.ocnManagePlan
        '
        'OleDbUpdateCommand9
        '
        Me.OleDbUpdateCommand9.CommandText = "UPDATE TABLE9 SET [Index] = ?, 住宅家賃 = ?, 住宅敷金 = ?, 住宅礼金 = ?, 施設賃貸料" & _
            " = ?, 施設敷金 = ?, 施設権利金 = ?, 駐車場賃貸料 = ?, 駐車場敷金 = ?, 住宅割賦金1 = ?, 住宅割" & _
            "賦金2 = ?, 施設割賦金 = ?, 公租公課1 = ?, 公租公課2 = ?, 公租公課3 = ?, 修繕費1 = ?, 修繕費" & _
            "2 = ?, 修繕費3 = ?, 修繕費4 = ?, 修繕費5 = ?, 修繕費6 = ?, 修繕費7 = ?, 年数 = ?, 上げ幅 = " & _
            "? WHERE ([Index] = ?) AND (上げ幅 = ? OR ? IS NULL AND 上げ幅 IS NULL) AND (住宅割賦金1 = ?" & _
            " OR ? IS NULL AND 住宅割賦金1 IS NULL) AND (住宅割賦金2 = ? OR ? IS NULL AND 住宅割賦金2 IS N" & _
            "ULL) AND (住宅家賃 = ? OR ? IS NULL AND 住宅家賃 IS NULL) AND (住宅敷金 = ? OR ? IS NULL AND " & _
            "住宅敷金 IS NULL) AND (住宅礼金 = ? OR ? IS NULL AND 住宅礼金 IS NULL) AND (修繕費1 = ? OR ? " & _
            "IS NULL AND 修繕費1 IS NULL) AND (修繕費2 = ? OR ? IS NULL AND 修繕費2 IS NULL) AND (修繕費" & _
            "3 = ? OR ? IS NULL AND 修繕費3 IS NULL) AND (修繕費4 = ? OR ? IS NULL AND 修繕費4 IS NULL)" & _
            " AND (修繕費5 = ? OR ? IS NULL AND 修繕費5 IS NULL) AND (修繕費6 = ? OR ? IS NULL AND 修繕費6" & _
            " IS NULL) AND (修繕費7 = ? OR ? IS NULL AND 修繕費7 IS NULL) AND (公租公課1 = ? OR ? IS NUL" & _
            "L AND 公租公課1 IS NULL) AND (公租公課2 = ? OR ? IS NULL AND 公租公課2 IS NULL) AND (公租" & _
            "公課3 = ? OR ? IS NULL AND 公租公課3 IS NULL) AND (年数 = ? OR ? IS NULL AND 年数 IS NULL)" & _
            " AND (施設割賦金 = ? OR ? IS NULL AND 施設割賦金 IS NULL) AND (施設敷金 = ? OR ? IS NULL AND " & _
            "施設敷金 IS NULL) AND (施設権利金 = ? OR ? IS NULL AND 施設権利金 IS NULL) AND (施設賃貸料 " & _
            "= ? OR ? IS NULL AND 施設賃貸料 IS NULL) AND (駐車場敷金 = ? OR ? IS NULL AND 駐車場敷金 IS " & _
            "NULL) AND (駐車場賃貸料 = ? OR ? IS NULL AND 駐車場賃貸料 IS NULL)"
        Me.OleDbUpdateCommand9.Connection = Me.ocnManagePlan
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Index", System.Data.OleDb.OleDbType.[Integer], 0, "Index"))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("住宅家賃", System.Data.OleDb.OleDbType.[Single], 0, "住宅家賃"))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("住宅敷金", System.Data.OleDb.OleDbType.[Single], 0, "住宅敷金"))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("住宅礼金", System.Data.OleDb.OleDbType.[Single], 0, "住宅礼金"))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("施設賃貸料", System.Data.OleDb.OleDbType.[Single], 0, "施設賃貸料"))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("施設敷金", System.Data.OleDb.OleDbType.[Single], 0, "施設敷金"))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("施設権利金", System.Data.OleDb.OleDbType.[Single], 0, "施設権利金"))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("駐車場賃貸料", System.Data.OleDb.OleDbType.[Single], 0, "駐車場賃貸料"))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("駐車場敷金", System.Data.OleDb.OleDbType.[Single], 0, "駐車場敷金"))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("住宅割賦金1", System.Data.OleDb.OleDbType.[Single], 0, "住宅割賦金1"))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("住宅割賦金2", System.Data.OleDb.OleDbType.[Single], 0, "住宅割賦金2"))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("施設割賦金", System.Data.OleDb.OleDbType.[Single], 0, "施設割賦金"))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("公租公課1", System.Data.OleDb.OleDbType.[Single], 0, "公租公課1"))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("公租公課2", System.Data.OleDb.OleDbType.[Single], 0, "公租公課2"))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("公租公課3", System.Data.OleDb.OleDbType.[Single], 0, "公租公課3"))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("修繕費1", System.Data.OleDb.OleDbType.[Single], 0, "修繕費1"))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("修繕費2", System.Data.OleDb.OleDbType.[Single], 0, "修繕費2"))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("修繕費3", System.Data.OleDb.OleDbType.[Single], 0, "修繕費3"))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("修繕費4", System.Data.OleDb.OleDbType.[Single], 0, "修繕費4"))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("修繕費5", System.Data.OleDb.OleDbType.[Single], 0, "修繕費5"))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("修繕費6", System.Data.OleDb.OleDbType.[Single], 0, "修繕費6"))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("修繕費7", System.Data.OleDb.OleDbType.[Single], 0, "修繕費7"))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("年数", System.Data.OleDb.OleDbType.SmallInt, 0, "年数"))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("上げ幅", System.Data.OleDb.OleDbType.SmallInt, 0, "上げ幅"))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Index", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Index", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_上げ幅", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "上げ幅", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_上げ幅1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "上げ幅", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅割賦金1", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅割賦金1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅割賦金11", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅割賦金1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅割賦金2", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅割賦金2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅割賦金21", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅割賦金2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅家賃", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅家賃", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅家賃1", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅家賃", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅敷金", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅敷金", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅敷金1", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅敷金", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅礼金", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅礼金", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅礼金1", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅礼金", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_修繕費1", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "修繕費1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_修繕費11", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "修繕費1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_修繕費2", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "修繕費2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_修繕費21", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "修繕費2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_修繕費3", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "修繕費3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_修繕費31", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "修繕費3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_修繕費4", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "修繕費4", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_修繕費41", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "修繕費4", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_修繕費5", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "修繕費5", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_修繕費51", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "修繕費5", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_修繕費6", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "修繕費6", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_修繕費61", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "修繕費6", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_修繕費7", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "修繕費7", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_修繕費71", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "修繕費7", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_公租公課1", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "公租公課1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_公租公課11", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "公租公課1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_公租公課2", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "公租公課2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_公租公課21", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "公租公課2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_公租公課3", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "公租公課3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_公租公課31", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "公租公課3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_年数", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "年数", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_年数1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "年数", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_施設割賦金", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "施設割賦金", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_施設割賦金1", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "施設割賦金", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_施設敷金", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "施設敷金", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_施設敷金1", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "施設敷金", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_施設権利金", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "施設権利金", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_施設権利金1", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "施設権利金", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_施設賃貸料", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "施設賃貸料", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_施設賃貸料1", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "施設賃貸料", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_駐車場敷金", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "駐車場敷金", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_駐車場敷金1", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "駐車場敷金", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_駐車場賃貸料", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "駐車場賃貸料", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand9.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_駐車場賃貸料1", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "駐車場賃貸料", System.Data.DataRowVersion.Original, Nothing))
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
    End Sub
End Class
