Partial Public Class LoanReturn
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Me.odaManagePlan9.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "TABLE9", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("Index", "Index"), New System.Data.Common.DataColumnMapping("住宅家賃", "住宅家賃"), New System.Data.Common.DataColumnMapping("住宅敷金", "住宅敷金"),
                                                                                                                                                            New System.Data.Common.DataColumnMapping("住宅礼金", "住宅礼金"), New System.Data.Common.DataColumnMapping("施設賃貸料", "施設賃貸料"), New System.Data.Common.DataColumnMapping("施設敷金", "施設敷金"), New System.Data.Common.DataColumnMapping("施設権利金", "施設権利金"), New System.Data.Common.DataColumnMapping("駐車場賃貸料", "駐車場賃貸料"),
                                                                                                                                                            New System.Data.Common.DataColumnMapping("駐車場敷金", "駐車場敷金"), New System.Data.Common.DataColumnMapping("住宅割賦金1", "住宅割賦金1"), New System.Data.Common.DataColumnMapping("住宅割賦金2", "住宅割賦金2"), New System.Data.Common.DataColumnMapping("施設割賦金", "施設割賦金"), New System.Data.Common.DataColumnMapping("公租公課1", "公租公課1"),
                                                                                                                                                            New System.Data.Common.DataColumnMapping("公租公課2", "公租公課2"), New System.Data.Common.DataColumnMapping("公租公課3", "公租公課3"), New System.Data.Common.DataColumnMapping("修繕費1", "修繕費1"), New System.Data.Common.DataColumnMapping("修繕費2", "修繕費2"), New System.Data.Common.DataColumnMapping("修繕費3", "修繕費3"), New System.Data.Common.DataColumnMapping("修繕費4", "修繕費4"),
                                                                                                                                                            New System.Data.Common.DataColumnMapping("修繕費5", "修繕費5"), New System.Data.Common.DataColumnMapping("修繕費6", "修繕費6"), New System.Data.Common.DataColumnMapping("修繕費7", "修繕費7"), New System.Data.Common.DataColumnMapping("住宅年数", "住宅年数"), New System.Data.Common.DataColumnMapping("住宅上げ幅", "住宅上げ幅"), New System.Data.Common.DataColumnMapping("施設年数", "施設年数"),
                                                                                                                                                            New System.Data.Common.DataColumnMapping("施設上げ幅", "施設上げ幅"), New System.Data.Common.DataColumnMapping("駐車場年数", "駐車場年数"), New System.Data.Common.DataColumnMapping("駐車場上げ幅", "駐車場上げ幅")})})
        Me.odaManagePlan9.UpdateCommand = Me.OleDbUpdateCommand4
        '
        'OleDbDeleteCommand4
        '
        Me.OleDbDeleteCommand4.CommandText = "DELETE FROM TABLE9 WHERE ([Index] = ?) AND (住宅上げ幅 = ? OR ? IS NULL AND 住宅上げ幅 IS NULL) AND (住宅割賦金1 = ? OR ? IS NULL AND 住宅割賦金1 IS NULL) AND (住宅割賦金2 = ? OR ? IS NULL AND 住宅割賦金2 IS NULL) AND (住宅家賃 = ? OR ? IS NULL AND 住宅家賃 IS NULL) AND (住宅年数 = ? OR ? IS NULL AND 住宅年数 IS NULL) AND (住宅敷金 = ? OR ? IS NULL AND 住宅敷金 IS NULL) AND (住宅礼金 = ? OR ? IS NULL AND 住宅礼金 IS NULL) AND (修繕費1 = ? OR ? IS NULL AND 修繕費1 IS NULL) AND (修繕費2 = ? OR ? IS NULL AND 修繕費2 IS NULL) AND (修繕費3 = ? OR ? IS NULL AND 修繕費3 IS NULL) AND (修繕費4 = ? OR ? IS NULL AND 修繕費4 IS NULL) AND (修繕費5 = ? OR ? IS NULL AND 修繕費5 IS NULL) AND (修繕費6 = ? OR ? IS NULL AND 修繕費6 IS NULL) AND (修繕費7 = ? OR ? IS NULL AND 修繕費7 IS NULL) AND (公租公課1 = ? OR ? IS NULL AND 公租公課1 IS NULL) AND (公租公課2 = ? OR ? IS NULL AND 公租公課2 IS NULL) AND (公租公課3 = ? OR ? IS NULL AND 公租公課3 IS NULL) AND (施設上げ幅 = ? OR ? IS NULL AND 施設上げ幅 IS NULL) AND (施設割賦金 = ? OR ? IS NULL AND 施設割賦金 IS NULL) AND (施設年数 = ? OR ? IS NULL AND 施設年数 IS NULL) AND (施設敷金 = ? OR ? IS NULL AND 施設敷金 IS NULL) AND (施設権利金 = ? OR ? IS NULL AND 施設権利金 IS NULL) AND (施設賃貸料 = ? OR ? IS NULL AND 施設賃貸料 IS NULL) AND (駐車場上げ幅 = ? OR ? IS NULL AND 駐車場上げ幅 IS NULL) AND (駐車場年数 = ? OR ? IS NULL AND 駐車場年数 IS NULL) AND (駐車場敷金 = ? OR ? IS NULL AND 駐車場敷金 IS NULL) AND (駐車場賃貸料 = ? OR ? IS NULL AND 駐車場賃貸料 IS NULL)"
        Me.OleDbDeleteCommand4.Connection = Me.ocnManagePlan
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Index", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Index", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅上げ幅", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅上げ幅", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅上げ幅1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅上げ幅", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅割賦金1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅割賦金1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅割賦金11", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅割賦金1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅割賦金2", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅割賦金2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅割賦金21", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅割賦金2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅家賃", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅家賃", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅家賃1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅家賃", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅年数", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅年数", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅年数1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅年数", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅敷金", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅敷金", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅敷金1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅敷金", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅礼金", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅礼金", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅礼金1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅礼金", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_修繕費1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "修繕費1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_修繕費11", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "修繕費1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_修繕費2", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "修繕費2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_修繕費21", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "修繕費2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_修繕費3", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "修繕費3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_修繕費31", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "修繕費3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_修繕費4", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "修繕費4", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_修繕費41", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "修繕費4", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_修繕費5", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "修繕費5", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_修繕費51", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "修繕費5", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_修繕費6", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "修繕費6", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_修繕費61", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "修繕費6", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_修繕費7", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "修繕費7", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_修繕費71", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "修繕費7", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_公租公課1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "公租公課1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_公租公課11", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "公租公課1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_公租公課2", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "公租公課2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_公租公課21", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "公租公課2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_公租公課3", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "公租公課3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_公租公課31", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "公租公課3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_施設上げ幅", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "施設上げ幅", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_施設上げ幅1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "施設上げ幅", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_施設割賦金", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "施設割賦金", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_施設割賦金1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "施設割賦金", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_施設年数", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "施設年数", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_施設年数1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "施設年数", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_施設敷金", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "施設敷金", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_施設敷金1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "施設敷金", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_施設権利金", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "施設権利金", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_施設権利金1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "施設権利金", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_施設賃貸料", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "施設賃貸料", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_施設賃貸料1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "施設賃貸料", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_駐車場上げ幅", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "駐車場上げ幅", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_駐車場上げ幅1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "駐車場上げ幅", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_駐車場年数", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "駐車場年数", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_駐車場年数1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "駐車場年数", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_駐車場敷金", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "駐車場敷金", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_駐車場敷金1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "駐車場敷金", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_駐車場賃貸料", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "駐車場賃貸料", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_駐車場賃貸料1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "駐車場賃貸料", System.Data.DataRowVersion.Original, Nothing))
        '
        'OleDbInsertCommand4
        '
        Me.OleDbInsertCommand4.CommandText = "INSERT INTO TABLE9([Index], 住宅家賃, 住宅敷金, 住宅礼金, 施設賃貸料, 施設敷金, 施設権利金, 駐車場賃貸料, 駐車場敷金, 住宅割賦金1, 住宅割賦金2, 施設割賦金, 公租公課1, 公租公課2, 公租公課3, 修繕費1, 修繕費2, 修繕費3, 修繕費4, 修繕費5, 修繕費6, 修繕費7, 住宅年数, 住宅上げ幅, 施設年数, 施設上げ幅, 駐車場年数, 駐車場上げ幅) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)"
        Me.OleDbInsertCommand4.Connection = Me.ocnManagePlan
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Index", System.Data.OleDb.OleDbType.[Integer], 0, "Index"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("住宅家賃", System.Data.OleDb.OleDbType.[Double], 0, "住宅家賃"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("住宅敷金", System.Data.OleDb.OleDbType.[Double], 0, "住宅敷金"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("住宅礼金", System.Data.OleDb.OleDbType.[Double], 0, "住宅礼金"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("施設賃貸料", System.Data.OleDb.OleDbType.[Double], 0, "施設賃貸料"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("施設敷金", System.Data.OleDb.OleDbType.[Double], 0, "施設敷金"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("施設権利金", System.Data.OleDb.OleDbType.[Double], 0, "施設権利金"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("駐車場賃貸料", System.Data.OleDb.OleDbType.[Double], 0, "駐車場賃貸料"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("駐車場敷金", System.Data.OleDb.OleDbType.[Double], 0, "駐車場敷金"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("住宅割賦金1", System.Data.OleDb.OleDbType.[Double], 0, "住宅割賦金1"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("住宅割賦金2", System.Data.OleDb.OleDbType.[Double], 0, "住宅割賦金2"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("施設割賦金", System.Data.OleDb.OleDbType.[Double], 0, "施設割賦金"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("公租公課1", System.Data.OleDb.OleDbType.[Double], 0, "公租公課1"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("公租公課2", System.Data.OleDb.OleDbType.[Double], 0, "公租公課2"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("公租公課3", System.Data.OleDb.OleDbType.[Double], 0, "公租公課3"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("修繕費1", System.Data.OleDb.OleDbType.[Double], 0, "修繕費1"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("修繕費2", System.Data.OleDb.OleDbType.[Double], 0, "修繕費2"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("修繕費3", System.Data.OleDb.OleDbType.[Double], 0, "修繕費3"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("修繕費4", System.Data.OleDb.OleDbType.[Double], 0, "修繕費4"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("修繕費5", System.Data.OleDb.OleDbType.[Double], 0, "修繕費5"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("修繕費6", System.Data.OleDb.OleDbType.[Double], 0, "修繕費6"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("修繕費7", System.Data.OleDb.OleDbType.[Double], 0, "修繕費7"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("住宅年数", System.Data.OleDb.OleDbType.SmallInt, 0, "住宅年数"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("住宅上げ幅", System.Data.OleDb.OleDbType.SmallInt, 0, "住宅上げ幅"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("施設年数", System.Data.OleDb.OleDbType.SmallInt, 0, "施設年数"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("施設上げ幅", System.Data.OleDb.OleDbType.SmallInt, 0, "施設上げ幅"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("駐車場年数", System.Data.OleDb.OleDbType.SmallInt, 0, "駐車場年数"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("駐車場上げ幅", System.Data.OleDb.OleDbType.SmallInt, 0, "駐車場上げ幅"))
        '
        'OleDbSelectCommand4
        '
        Me.OleDbSelectCommand4.CommandText = "SELECT [Index], 住宅家賃, 住宅敷金, 住宅礼金, 施設賃貸料, 施設敷金, 施設権利金, 駐車場賃貸料, 駐車場敷金, 住宅割賦金1, 住宅割賦金2, 施設割賦金, 公租公課1, 公租公課2, 公租公課3, 修繕費1, 修繕費2, 修繕費3, 修繕費4, 修繕費5, 修繕費6, 修繕費7, 住宅年数, 住宅上げ幅, 施設年数, 施設上げ幅, 駐車場年数, 駐車場上げ幅 FROM TABLE9"
        Me.OleDbSelectCommand4.Connection = Me.ocnManagePlan
        '
        'OleDbUpdateCommand4
        '
        Me.OleDbUpdateCommand4.CommandText = "UPDATE TABLE9 SET [Index] = ?, 住宅家賃 = ?, 住宅敷金 = ?, 住宅礼金 = ?, 施設賃貸料 = ?, 施設敷金 = ?, 施設権利金 = ?, 駐車場賃貸料 = ?, 駐車場敷金 = ?, 住宅割賦金1 = ?, 住宅割賦金2 = ?, 施設割賦金 = ?, 公租公課1 = ?, 公租公課2 = ?, 公租公課3 = ?, 修繕費1 = ?, 修繕費2 = ?, 修繕費3 = ?, 修繕費4 = ?, 修繕費5 = ?, 修繕費6 = ?, 修繕費7 = ?, 住宅年数 = ?, 住宅上げ幅 = ?, 施設年数 = ?, 施設上げ幅 = ?, 駐車場年数 = ?, 駐車場上げ幅 = ? WHERE ([Index] = ?) AND (住宅上げ幅 = ? OR ? IS NULL AND 住宅上げ幅 IS NULL) AND (住宅割賦金1 = ? OR ? IS NULL AND 住宅割賦金1 IS NULL) AND (住宅割賦金2 = ? OR ? IS NULL AND 住宅割賦金2 IS NULL) AND (住宅家賃 = ? OR ? IS NULL AND 住宅家賃 IS NULL) AND (住宅年数 = ? OR ? IS NULL AND 住宅年数 IS NULL) AND (住宅敷金 = ? OR ? IS NULL AND 住宅敷金 IS NULL) AND (住宅礼金 = ? OR ? IS NULL AND 住宅礼金 IS NULL) AND (修繕費1 = ? OR ? IS NULL AND 修繕費1 IS NULL) AND (修繕費2 = ? OR ? IS NULL AND 修繕費2 IS NULL) AND (修繕費3 = ? OR ? IS NULL AND 修繕費3 IS NULL) AND (修繕費4 = ? OR ? IS NULL AND 修繕費4 IS NULL) AND (修繕費5 = ? OR ? IS NULL AND 修繕費5 IS NULL) AND (修繕費6 = ? OR ? IS NULL AND 修繕費6 IS NULL) AND (修繕費7 = ? OR ? IS NULL AND 修繕費7 IS NULL) AND (公租公課1 = ? OR ? IS NULL AND 公租公課1 IS NULL) AND (公租公課2 = ? OR ? IS NULL AND 公租公課2 IS NULL) AND (公租公課3 = ? OR ? IS NULL AND 公租公課3 IS NULL) AND (施設上げ幅 = ? OR ? IS NULL AND 施設上げ幅 IS NULL) AND (施設割賦金 = ? OR ? IS NULL AND 施設割賦金 IS NULL) AND (施設年数 = ? OR ? IS NULL AND 施設年数 IS NULL) AND (施設敷金 = ? OR ? IS NULL AND 施設敷金 IS NULL) AND (施設権利金 = ? OR ? IS NULL AND 施設権利金 IS NULL) AND (施設賃貸料 = ? OR ? IS NULL AND 施設賃貸料 IS NULL) AND (駐車場上げ幅 = ? OR ? IS NULL AND 駐車場上げ幅 IS NULL) AND (駐車場年数 = ? OR ? IS NULL AND 駐車場年数 IS NULL) AND (駐車場敷金 = ? OR ? IS NULL AND 駐車場敷金 IS NULL) AND (駐車場賃貸料 = ? OR ? IS NULL AND 駐車場賃貸料 IS NULL)"
        Me.OleDbUpdateCommand4.Connection = Me.ocnManagePlan
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Index", System.Data.OleDb.OleDbType.[Integer], 0, "Index"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("住宅家賃", System.Data.OleDb.OleDbType.[Double], 0, "住宅家賃"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("住宅敷金", System.Data.OleDb.OleDbType.[Double], 0, "住宅敷金"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("住宅礼金", System.Data.OleDb.OleDbType.[Double], 0, "住宅礼金"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("施設賃貸料", System.Data.OleDb.OleDbType.[Double], 0, "施設賃貸料"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("施設敷金", System.Data.OleDb.OleDbType.[Double], 0, "施設敷金"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("施設権利金", System.Data.OleDb.OleDbType.[Double], 0, "施設権利金"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("駐車場賃貸料", System.Data.OleDb.OleDbType.[Double], 0, "駐車場賃貸料"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("駐車場敷金", System.Data.OleDb.OleDbType.[Double], 0, "駐車場敷金"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("住宅割賦金1", System.Data.OleDb.OleDbType.[Double], 0, "住宅割賦金1"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("住宅割賦金2", System.Data.OleDb.OleDbType.[Double], 0, "住宅割賦金2"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("施設割賦金", System.Data.OleDb.OleDbType.[Double], 0, "施設割賦金"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("公租公課1", System.Data.OleDb.OleDbType.[Double], 0, "公租公課1"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("公租公課2", System.Data.OleDb.OleDbType.[Double], 0, "公租公課2"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("公租公課3", System.Data.OleDb.OleDbType.[Double], 0, "公租公課3"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("修繕費1", System.Data.OleDb.OleDbType.[Double], 0, "修繕費1"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("修繕費2", System.Data.OleDb.OleDbType.[Double], 0, "修繕費2"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("修繕費3", System.Data.OleDb.OleDbType.[Double], 0, "修繕費3"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("修繕費4", System.Data.OleDb.OleDbType.[Double], 0, "修繕費4"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("修繕費5", System.Data.OleDb.OleDbType.[Double], 0, "修繕費5"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("修繕費6", System.Data.OleDb.OleDbType.[Double], 0, "修繕費6"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("修繕費7", System.Data.OleDb.OleDbType.[Double], 0, "修繕費7"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("住宅年数", System.Data.OleDb.OleDbType.SmallInt, 0, "住宅年数"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("住宅上げ幅", System.Data.OleDb.OleDbType.SmallInt, 0, "住宅上げ幅"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("施設年数", System.Data.OleDb.OleDbType.SmallInt, 0, "施設年数"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("施設上げ幅", System.Data.OleDb.OleDbType.SmallInt, 0, "施設上げ幅"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("駐車場年数", System.Data.OleDb.OleDbType.SmallInt, 0, "駐車場年数"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("駐車場上げ幅", System.Data.OleDb.OleDbType.SmallInt, 0, "駐車場上げ幅"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Index", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Index", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅上げ幅", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅上げ幅", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅上げ幅1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅上げ幅", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅割賦金1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅割賦金1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅割賦金11", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅割賦金1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅割賦金2", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅割賦金2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅割賦金21", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅割賦金2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅家賃", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅家賃", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅家賃1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅家賃", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅年数", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅年数", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅年数1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅年数", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅敷金", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅敷金", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅敷金1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅敷金", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅礼金", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅礼金", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅礼金1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅礼金", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_修繕費1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "修繕費1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_修繕費11", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "修繕費1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_修繕費2", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "修繕費2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_修繕費21", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "修繕費2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_修繕費3", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "修繕費3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_修繕費31", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "修繕費3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_修繕費4", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "修繕費4", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_修繕費41", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "修繕費4", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_修繕費5", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "修繕費5", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_修繕費51", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "修繕費5", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_修繕費6", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "修繕費6", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_修繕費61", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "修繕費6", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_修繕費7", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "修繕費7", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_修繕費71", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "修繕費7", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_公租公課1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "公租公課1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_公租公課11", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "公租公課1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_公租公課2", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "公租公課2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_公租公課21", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "公租公課2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_公租公課3", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "公租公課3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_公租公課31", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "公租公課3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_施設上げ幅", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "施設上げ幅", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_施設上げ幅1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "施設上げ幅", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_施設割賦金", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "施設割賦金", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_施設割賦金1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "施設割賦金", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_施設年数", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "施設年数", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_施設年数1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "施設年数", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_施設敷金", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "施設敷金", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_施設敷金1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "施設敷金", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_施設権利金", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "施設権利金", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_施設権利金1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "施設権利金", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_施設賃貸料", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "施設賃貸料", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_施設賃貸料1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "施設賃貸料", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_駐車場上げ幅", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "駐車場上げ幅", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_駐車場上げ幅1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "駐車場上げ幅", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_駐車場年数", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "駐車場年数", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_駐車場年数1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "駐車場年数", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_駐車場敷金", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "駐車場敷金", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_駐車場敷金1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "駐車場敷金", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_駐車場賃貸料", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "駐車場賃貸料", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_駐車場賃貸料1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "駐車場賃貸料", System.Data.DataRowVersion.Original, Nothing))
        '
        'Label58
        '
        Me.Label58.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label58.Location = New System.Drawing.Point(726, 216)
        Me.Label58.Name = "Label58"
        Me.HelpProvider1.SetShowHelp(Me.Label58, False)
        Me.Label58.Size = New System.Drawing.Size(36, 20)
        Me.Label58.TabIndex = 0
        Me.Label58.Text = "年間（"
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Number7
        '
        Me.Number7.BackColor = System.Drawing.Color.LightCyan
        Me.Number7.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView6, "施設金利"))
        Me.Number7.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#0.0", "", "", "-", "", "", "")
        Me.Number7.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number7.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number7.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number7.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number7.Format = New GrapeCity.Win.Input.NumberFormat("#0.0", "", "", "-", "", "", "")
        Me.Number7.Location = New System.Drawing.Point(762, 216)
        Me.Number7.MaxValue = New Decimal(New Integer() {999, 0, 0, 65536})
        Me.Number7.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number7.Name = "Number7"
        Me.HelpProvider1.SetShowHelp(Me.Number7, False)
        Me.Number7.Size = New System.Drawing.Size(32, 20)
        Me.Number7.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.Orientation.Vertical, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number7.TabIndex = 7
        Me.Number7.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number7.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.Number7.Value = Nothing
        '
        'Label59
        '
        Me.Label59.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label59.Location = New System.Drawing.Point(626, 216)
        Me.Label59.Name = "Label59"
        Me.HelpProvider1.SetShowHelp(Me.Label59, False)
        Me.Label59.Size = New System.Drawing.Size(66, 20)
        Me.Label59.TabIndex = 0
        Me.Label59.Text = "施設分金利"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Number6
        '
        Me.Number6.BackColor = System.Drawing.Color.LightCyan
        Me.Number6.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView6, "施設返済年"))
        Me.Number6.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#0", "", "", "-", "", "", "")
        Me.Number6.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number6.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number6.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number6.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number6.Format = New GrapeCity.Win.Input.NumberFormat("#0", "", "", "-", "", "", "")
        Me.Number6.Location = New System.Drawing.Point(692, 216)
        Me.Number6.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.Number6.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number6.Name = "Number6"
        Me.HelpProvider1.SetShowHelp(Me.Number6, False)
        Me.Number6.Size = New System.Drawing.Size(32, 20)
        Me.Number6.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.Orientation.Vertical, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number6.TabIndex = 6
        Me.Number6.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.Number6.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.Number6.Value = Nothing
        '
        'Label57
        '
        Me.Label57.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label57.Location = New System.Drawing.Point(520, 216)
        Me.Label57.Name = "Label57"
        Me.HelpProvider1.SetShowHelp(Me.Label57, False)
        Me.Label57.Size = New System.Drawing.Size(36, 20)
        Me.Label57.TabIndex = 0
        Me.Label57.Text = "年間（"
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Number4
        '
        Me.Number4.BackColor = System.Drawing.Color.PapayaWhip
        Me.Number4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Number4.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#0", "", "", "-", "", "", "")
        Me.Number4.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number4.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number4.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number4.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number4.Format = New GrapeCity.Win.Input.NumberFormat("#0", "", "", "-", "", "", "")
        Me.Number4.Location = New System.Drawing.Point(492, 216)
        Me.Number4.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.Number4.MinValue = New Decimal(New Integer() {99, 0, 0, -2147483648})
        Me.Number4.Name = "Number4"
        Me.Number4.ReadOnly = True
        Me.HelpProvider1.SetShowHelp(Me.Number4, False)
        Me.Number4.Size = New System.Drawing.Size(24, 20)
        Me.Number4.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.Orientation.Vertical, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number4.TabIndex = 0
        Me.Number4.TabStop = False
        Me.Number4.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.Number4.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.Number4.Value = Nothing
        '
        'Label60
        '
        Me.Label60.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label60.Location = New System.Drawing.Point(344, 216)
        Me.Label60.Name = "Label60"
        Me.HelpProvider1.SetShowHelp(Me.Label60, False)
        Me.Label60.Size = New System.Drawing.Size(36, 20)
        Me.Label60.TabIndex = 0
        Me.Label60.Text = "年間（"
        Me.Label60.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Number2
        '
        Me.Number2.BackColor = System.Drawing.Color.LightCyan
        Me.Number2.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView6, "住宅返済年"))
        Me.Number2.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("#0", "", "", "-", "", "", "")
        Me.Number2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number2.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number2.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number2.Format = New GrapeCity.Win.Input.NumberFormat("#0", "", "", "-", "", "", "")
        Me.Number2.Location = New System.Drawing.Point(310, 216)
        Me.Number2.MaxValue = New Decimal(New Integer() {50, 0, 0, 0})
        Me.Number2.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number2.Name = "Number2"
        Me.HelpProvider1.SetShowHelp(Me.Number2, False)
        Me.Number2.Size = New System.Drawing.Size(32, 20)
        Me.Number2.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.Orientation.Vertical, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.Number2.TabIndex = 2
        Me.Number2.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.Number2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.Number2.Value = Nothing
        '
        'Label61
        '
        Me.Label61.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label61.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label61.Location = New System.Drawing.Point(296, 288)
        Me.Label61.Name = "Label61"
        Me.HelpProvider1.SetShowHelp(Me.Label61, False)
        Me.Label61.Size = New System.Drawing.Size(64, 20)
        Me.Label61.TabIndex = 0
        Me.Label61.Text = "\1,000,000"
        Me.Label61.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label62
        '
        Me.Label62.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label62.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label62.Location = New System.Drawing.Point(296, 360)
        Me.Label62.Name = "Label62"
        Me.HelpProvider1.SetShowHelp(Me.Label62, False)
        Me.Label62.Size = New System.Drawing.Size(64, 20)
        Me.Label62.TabIndex = 0
        Me.Label62.Text = "\1,000,000"
        Me.Label62.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label63
        '
        Me.Label63.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label63.ImeMode = System.Windows.Forms.ImeMode.NoControl

    End Sub
End Class
