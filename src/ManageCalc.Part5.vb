Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports System.Data.OleDb

Partial Public Class ManageCalc
    Inherits System.Windows.Forms.Form
#Region "Windows フォーム デザイナで生成されたコード "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart5()
		'
		'OleDbUpdateCommand3
		'
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_礼金係数", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "礼金係数", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_礼金係数1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "礼金係数", System.Data.DataRowVersion.Original, Nothing))
		'
		'odaManagePlan2
		'
		Me.odaManagePlan2.DeleteCommand = Me.OleDbDeleteCommand4
		Me.odaManagePlan2.InsertCommand = Me.OleDbInsertCommand4
		Me.odaManagePlan2.SelectCommand = Me.OleDbSelectCommand4
		Me.odaManagePlan2.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "TABLE2", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("Index", "Index"), New System.Data.Common.DataColumnMapping("階数1", "階数1"), New System.Data.Common.DataColumnMapping("用途1", "用途1"), New System.Data.Common.DataColumnMapping("床面積1", "床面積1"), New System.Data.Common.DataColumnMapping("賃貸料1", "賃貸料1"), New System.Data.Common.DataColumnMapping("備考1", "備考1"), New System.Data.Common.DataColumnMapping("階数2", "階数2"), New System.Data.Common.DataColumnMapping("用途2", "用途2"), New System.Data.Common.DataColumnMapping("床面積2", "床面積2"), New System.Data.Common.DataColumnMapping("賃貸料2", "賃貸料2"), New System.Data.Common.DataColumnMapping("備考2", "備考2"), New System.Data.Common.DataColumnMapping("階数3", "階数3"), New System.Data.Common.DataColumnMapping("用途3", "用途3"), New System.Data.Common.DataColumnMapping("床面積3", "床面積3"), New System.Data.Common.DataColumnMapping("賃貸料3", "賃貸料3"), New System.Data.Common.DataColumnMapping("備考3", "備考3"), New System.Data.Common.DataColumnMapping("階数4", "階数4"), New System.Data.Common.DataColumnMapping("用途4", "用途4"), New System.Data.Common.DataColumnMapping("床面積4", "床面積4"), New System.Data.Common.DataColumnMapping("賃貸料4", "賃貸料4"), New System.Data.Common.DataColumnMapping("備考4", "備考4"), New System.Data.Common.DataColumnMapping("敷金係数", "敷金係数"), New System.Data.Common.DataColumnMapping("権利金係数", "権利金係数"), New System.Data.Common.DataColumnMapping("普通車賃貸料", "普通車賃貸料"), New System.Data.Common.DataColumnMapping("普通車台数", "普通車台数"), New System.Data.Common.DataColumnMapping("普通車備考", "普通車備考"), New System.Data.Common.DataColumnMapping("軽自動車賃貸料", "軽自動車賃貸料"), New System.Data.Common.DataColumnMapping("軽自動車台数", "軽自動車台数"), New System.Data.Common.DataColumnMapping("軽自動車備考", "軽自動車備考"), New System.Data.Common.DataColumnMapping("駐車場敷金係数", "駐車場敷金係数"), New System.Data.Common.DataColumnMapping("施設賃貸料管理係数", "施設賃貸料管理係数"), New System.Data.Common.DataColumnMapping("駐車場賃貸料管理係数", "駐車場賃貸料管理係数"), New System.Data.Common.DataColumnMapping("施設賃貸料計上", "施設賃貸料計上"), New System.Data.Common.DataColumnMapping("駐車場賃貸料計上", "駐車場賃貸料計上")})})
		Me.odaManagePlan2.UpdateCommand = Me.OleDbUpdateCommand4
		'
		'OleDbDeleteCommand4
		'
		Me.OleDbDeleteCommand4.CommandText = "DELETE FROM TABLE2 WHERE ([Index] = ?) AND (備考1 = ? OR ? IS NULL AND 備考1 IS NUL" & _
		"L) AND (備考2 = ? OR ? IS NULL AND 備考2 IS NULL) AND (備考3 = ? OR ? IS NULL AND " & _
		"備考3 IS NULL) AND (備考4 = ? OR ? IS NULL AND 備考4 IS NULL) AND (床面積1 = ? OR ?" & _
		" IS NULL AND 床面積1 IS NULL) AND (床面積2 = ? OR ? IS NULL AND 床面積2 IS NULL) AND " & _
		"(床面積3 = ? OR ? IS NULL AND 床面積3 IS NULL) AND (床面積4 = ? OR ? IS NULL AND 床面積4" & _
		" IS NULL) AND (敷金係数 = ? OR ? IS NULL AND 敷金係数 IS NULL) AND (施設賃貸料管理係数 " & _
		"= ? OR ? IS NULL AND 施設賃貸料管理係数 IS NULL) AND (施設賃貸料計上 = ? OR ? IS NUL" & _
		"L AND 施設賃貸料計上 IS NULL) AND (普通車備考 = ? OR ? IS NULL AND 普通車備考 IS NUL" & _
		"L) AND (普通車台数 = ? OR ? IS NULL AND 普通車台数 IS NULL) AND (普通車賃貸料 = ? O" & _
		"R ? IS NULL AND 普通車賃貸料 IS NULL) AND (権利金係数 = ? OR ? IS NULL AND 権利金係数 " & _
		"IS NULL) AND (用途1 = ? OR ? IS NULL AND 用途1 IS NULL) AND (用途2 = ? OR ? IS NUL" & _
		"L AND 用途2 IS NULL) AND (用途3 = ? OR ? IS NULL AND 用途3 IS NULL) AND (用途4 = ?" & _
		" OR ? IS NULL AND 用途4 IS NULL) AND (賃貸料1 = ? OR ? IS NULL AND 賃貸料1 IS NULL) AN" & _
		"D (賃貸料2 = ? OR ? IS NULL AND 賃貸料2 IS NULL) AND (賃貸料3 = ? OR ? IS NULL AND 賃" & _
		"貸料3 IS NULL) AND (賃貸料4 = ? OR ? IS NULL AND 賃貸料4 IS NULL) AND (軽自動車備" & _
		"考 = ? OR ? IS NULL AND 軽自動車備考 IS NULL) AND (軽自動車台数 = ? OR ? IS NULL AN" & _
		"D 軽自動車台数 IS NULL) AND (軽自動車賃貸料 = ? OR ? IS NULL AND 軽自動車賃貸料 IS NU" & _
		"LL) AND (階数1 = ? OR ? IS NULL AND 階数1 IS NULL) AND (階数2 = ? OR ? IS NULL AND 階" & _
		"数2 IS NULL) AND (階数3 = ? OR ? IS NULL AND 階数3 IS NULL) AND (階数4 = ? OR ? IS" & _
		" NULL AND 階数4 IS NULL) AND (駐車場敷金係数 = ? OR ? IS NULL AND 駐車場敷金係数 IS" & _
		" NULL) AND (駐車場賃貸料管理係数 = ? OR ? IS NULL AND 駐車場賃貸料管理係数 IS NULL) A" & _
		"ND (駐車場賃貸料計上 = ? OR ? IS NULL AND 駐車場賃貸料計上 IS NULL)"
		Me.OleDbDeleteCommand4.Connection = Me.ocnManagePlan
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Index", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Index", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_備考1", System.Data.OleDb.OleDbType.VarWChar, 32, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "備考1", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_備考11", System.Data.OleDb.OleDbType.VarWChar, 32, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "備考1", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_備考2", System.Data.OleDb.OleDbType.VarWChar, 32, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "備考2", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_備考21", System.Data.OleDb.OleDbType.VarWChar, 32, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "備考2", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_備考3", System.Data.OleDb.OleDbType.VarWChar, 32, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "備考3", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_備考31", System.Data.OleDb.OleDbType.VarWChar, 32, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "備考3", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_備考4", System.Data.OleDb.OleDbType.VarWChar, 32, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "備考4", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_備考41", System.Data.OleDb.OleDbType.VarWChar, 32, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "備考4", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_床面積1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "床面積1", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_床面積11", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "床面積1", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_床面積2", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "床面積2", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_床面積21", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "床面積2", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_床面積3", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "床面積3", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_床面積31", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "床面積3", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_床面積4", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "床面積4", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_床面積41", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "床面積4", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_敷金係数", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "敷金係数", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_敷金係数1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "敷金係数", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_施設賃貸料管理係数", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "施設賃貸料管理係数", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_施設賃貸料管理係数1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "施設賃貸料管理係数", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_施設賃貸料計上", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "施設賃貸料計上", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_施設賃貸料計上1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "施設賃貸料計上", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_普通車備考", System.Data.OleDb.OleDbType.VarWChar, 32, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "普通車備考", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_普通車備考1", System.Data.OleDb.OleDbType.VarWChar, 32, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "普通車備考", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_普通車台数", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "普通車台数", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_普通車台数1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "普通車台数", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_普通車賃貸料", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "普通車賃貸料", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_普通車賃貸料1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "普通車賃貸料", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_権利金係数", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "権利金係数", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_権利金係数1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "権利金係数", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_用途1", System.Data.OleDb.OleDbType.VarWChar, 18, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "用途1", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_用途11", System.Data.OleDb.OleDbType.VarWChar, 18, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "用途1", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_用途2", System.Data.OleDb.OleDbType.VarWChar, 18, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "用途2", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_用途21", System.Data.OleDb.OleDbType.VarWChar, 18, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "用途2", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_用途3", System.Data.OleDb.OleDbType.VarWChar, 18, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "用途3", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_用途31", System.Data.OleDb.OleDbType.VarWChar, 18, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "用途3", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_用途4", System.Data.OleDb.OleDbType.VarWChar, 18, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "用途4", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_用途41", System.Data.OleDb.OleDbType.VarWChar, 18, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "用途4", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_賃貸料1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "賃貸料1", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_賃貸料11", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "賃貸料1", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_賃貸料2", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "賃貸料2", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_賃貸料21", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "賃貸料2", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_賃貸料3", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "賃貸料3", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_賃貸料31", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "賃貸料3", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_賃貸料4", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "賃貸料4", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_賃貸料41", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "賃貸料4", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_軽自動車備考", System.Data.OleDb.OleDbType.VarWChar, 32, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "軽自動車備考", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_軽自動車備考1", System.Data.OleDb.OleDbType.VarWChar, 32, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "軽自動車備考", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_軽自動車台数", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "軽自動車台数", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_軽自動車台数1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "軽自動車台数", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_軽自動車賃貸料", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "軽自動車賃貸料", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_軽自動車賃貸料1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "軽自動車賃貸料", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_階数1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "階数1", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_階数11", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "階数1", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_階数2", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "階数2", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_階数21", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "階数2", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_階数3", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "階数3", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_階数31", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "階数3", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_階数4", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "階数4", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_階数41", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "階数4", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_駐車場敷金係数", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "駐車場敷金係数", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_駐車場敷金係数1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "駐車場敷金係数", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_駐車場賃貸料管理係数", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "駐車場賃貸料管理係数", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_駐車場賃貸料管理係数1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "駐車場賃貸料管理係数", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_駐車場賃貸料計上", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "駐車場賃貸料計上", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_駐車場賃貸料計上1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "駐車場賃貸料計上", System.Data.DataRowVersion.Original, Nothing))
		'
		'OleDbInsertCommand4
		'
		Me.OleDbInsertCommand4.CommandText = "INSERT INTO TABLE2([Index], 階数1, 用途1, 床面積1, 賃貸料1, 備考1, 階数2, 用途2, 床" & _
		"面積2, 賃貸料2, 備考2, 階数3, 用途3, 床面積3, 賃貸料3, 備考3, 階数4, 用途4, 床面積4," & _
		" 賃貸料4, 備考4, 敷金係数, 権利金係数, 普通車賃貸料, 普通車台数, 普通車備考, 軽自動車賃貸料" & _
		", 軽自動車台数, 軽自動車備考, 駐車場敷金係数, 施設賃貸料管理係数, 駐車場賃貸料管理係数, 施設賃貸料計上," & _
		" 駐車場賃貸料計上) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?," & _
		" ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)"
		Me.OleDbInsertCommand4.Connection = Me.ocnManagePlan
		Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Index", System.Data.OleDb.OleDbType.[Integer], 0, "Index"))
		Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("階数1", System.Data.OleDb.OleDbType.SmallInt, 0, "階数1"))
		Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("用途1", System.Data.OleDb.OleDbType.VarWChar, 18, "用途1"))
		Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("床面積1", System.Data.OleDb.OleDbType.[Double], 0, "床面積1"))
		Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("賃貸料1", System.Data.OleDb.OleDbType.[Double], 0, "賃貸料1"))
		Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("備考1", System.Data.OleDb.OleDbType.VarWChar, 32, "備考1"))
		Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("階数2", System.Data.OleDb.OleDbType.SmallInt, 0, "階数2"))
		Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("用途2", System.Data.OleDb.OleDbType.VarWChar, 18, "用途2"))
		Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("床面積2", System.Data.OleDb.OleDbType.[Double], 0, "床面積2"))
		Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("賃貸料2", System.Data.OleDb.OleDbType.[Double], 0, "賃貸料2"))
		Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("備考2", System.Data.OleDb.OleDbType.VarWChar, 32, "備考2"))
		Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("階数3", System.Data.OleDb.OleDbType.SmallInt, 0, "階数3"))
		Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("用途3", System.Data.OleDb.OleDbType.VarWChar, 18, "用途3"))
		Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("床面積3", System.Data.OleDb.OleDbType.[Double], 0, "床面積3"))
		Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("賃貸料3", System.Data.OleDb.OleDbType.[Double], 0, "賃貸料3"))
		Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("備考3", System.Data.OleDb.OleDbType.VarWChar, 32, "備考3"))
		Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("階数4", System.Data.OleDb.OleDbType.SmallInt, 0, "階数4"))
		Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("用途4", System.Data.OleDb.OleDbType.VarWChar, 18, "用途4"))
		Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("床面積4", System.Data.OleDb.OleDbType.[Double], 0, "床面積4"))
		Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("賃貸料4", System.Data.OleDb.OleDbType.[Double], 0, "賃貸料4"))
		Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("備考4", System.Data.OleDb.OleDbType.VarWChar, 32, "備考4"))
		Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("敷金係数", System.Data.OleDb.OleDbType.SmallInt, 0, "敷金係数"))
		Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("権利金係数", System.Data.OleDb.OleDbType.SmallInt, 0, "権利金係数"))
		Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("普通車賃貸料", System.Data.OleDb.OleDbType.[Double], 0, "普通車賃貸料"))
		Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("普通車台数", System.Data.OleDb.OleDbType.SmallInt, 0, "普通車台数"))
		Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("普通車備考", System.Data.OleDb.OleDbType.VarWChar, 32, "普通車備考"))
		Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("軽自動車賃貸料", System.Data.OleDb.OleDbType.[Double], 0, "軽自動車賃貸料"))
		Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("軽自動車台数", System.Data.OleDb.OleDbType.SmallInt, 0, "軽自動車台数"))
		Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("軽自動車備考", System.Data.OleDb.OleDbType.VarWChar, 32, "軽自動車備考"))
		Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("駐車場敷金係数", System.Data.OleDb.OleDbType.SmallInt, 0, "駐車場敷金係数"))
		Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("施設賃貸料管理係数", System.Data.OleDb.OleDbType.[Double], 0, "施設賃貸料管理係数"))
		Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("駐車場賃貸料管理係数", System.Data.OleDb.OleDbType.[Double], 0, "駐車場賃貸料管理係数"))
		Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("施設賃貸料計上", System.Data.OleDb.OleDbType.SmallInt, 0, "施設賃貸料計上"))
		Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("駐車場賃貸料計上", System.Data.OleDb.OleDbType.SmallInt, 0, "駐車場賃貸料計上"))
		'
		'OleDbSelectCommand4
		'
		Me.OleDbSelectCommand4.CommandText = "SELECT [Index], 階数1, 用途1, 床面積1, 賃貸料1, 備考1, 階数2, 用途2, 床面積2, 賃貸料2, 備考2," & _
		" 階数3, 用途3, 床面積3, 賃貸料3, 備考3, 階数4, 用途4, 床面積4, 賃貸料4, 備考4, 敷金係数, 権利金係数, 普通車賃貸料, " & _
		"普通車台数, 普通車備考, 軽自動車賃貸料, 軽自動車台数, 軽自動車備考, 駐車場敷金係数, 施設賃貸料管理係数, 駐車場賃貸料管理係数, 施設賃貸料計上," & _
		" 駐車場賃貸料計上 FROM TABLE2"
		Me.OleDbSelectCommand4.Connection = Me.ocnManagePlan
		'
		'OleDbUpdateCommand4
		'
		Me.OleDbUpdateCommand4.CommandText = "UPDATE TABLE2 SET [Index] = ?, 階数1 = ?, 用途1 = ?, 床面積1 = ?, 賃貸料1 = ?, 備考" & _
		"1 = ?, 階数2 = ?, 用途2 = ?, 床面積2 = ?, 賃貸料2 = ?, 備考2 = ?, 階数3 = ?, 用途3 = ?, 床面積" & _
		"3 = ?, 賃貸料3 = ?, 備考3 = ?, 階数4 = ?, 用途4 = ?, 床面積4 = ?, 賃貸料4 = ?, 備考4 = ?, 敷金係" & _
		"数 = ?, 権利金係数 = ?, 普通車賃貸料 = ?, 普通車台数 = ?, 普通車備考 = ?, 軽自動車賃貸料 = ?, 軽自" & _
		"動車台数 = ?, 軽自動車備考 = ?, 駐車場敷金係数 = ?, 施設賃貸料管理係数 = ?, 駐車場賃貸料管理係数 = ?, 施" & _
		"設賃貸料計上 = ?, 駐車場賃貸料計上 = ? WHERE ([Index] = ?) AND (備考1 = ? OR ? IS NULL AND 備考1 " & _
		"IS NULL) AND (備考2 = ? OR ? IS NULL AND 備考2 IS NULL) AND (備考3 = ? OR ? IS NULL A" & _
		"ND 備考3 IS NULL) AND (備考4 = ? OR ? IS NULL AND 備考4 IS NULL) AND (床面積1 = ? OR " & _
		"? IS NULL AND 床面積1 IS NULL) AND (床面積2 = ? OR ? IS NULL AND 床面積2 IS NULL) AND (床面" & _
		"積3 = ? OR ? IS NULL AND 床面積3 IS NULL) AND (床面積4 = ? OR ? IS NULL AND 床面積4 IS " & _
		"NULL) AND (敷金係数 = ? OR ? IS NULL AND 敷金係数 IS NULL) AND (施設賃貸料管理係数 = ? OR ?" & _
		" IS NULL AND 施設賃貸料管理係数 IS NULL) AND (施設賃貸料計上 = ? OR ? IS NULL AND 施設賃貸料計上 IS N" & _
		"ULL) AND (普通車備考 = ? OR ? IS NULL AND 普通車備考 IS NULL) AND (普通車台数 = ? OR ? " & _
		"IS NULL AND 普通車台数 IS NULL) AND (普通車賃貸料 = ? OR ? IS NULL AND 普通車賃貸料 IS N" & _
		"ULL) AND (権利金係数 = ? OR ? IS NULL AND 権利金係数 IS NULL) AND (用途1 = ? OR ? IS NULL " & _
		"AND 用途1 IS NULL) AND (用途2 = ? OR ? IS NULL AND 用途2 IS NULL) AND (用途3 = ? OR ?" & _
		" IS NULL AND 用途3 IS NULL) AND (用途4 = ? OR ? IS NULL AND 用途4 IS NULL) AND (賃貸" & _
		"料1 = ? OR ? IS NULL AND 賃貸料1 IS NULL) AND (賃貸料2 = ? OR ? IS NULL AND 賃貸料2 IS NUL" & _
		"L) AND (賃貸料3 = ? OR ? IS NULL AND 賃貸料3 IS NULL) AND (賃貸料4 = ? OR ? IS NULL AND 賃" & _
		"貸料4 IS NULL) AND (軽自動車備考 = ? OR ? IS NULL AND 軽自動車備考 IS NULL) AND (軽自動車台数 =" & _
		" ? OR ? IS NULL AND 軽自動車台数 IS NULL) AND (軽自動車賃貸料 = ? OR ? IS NULL AND 軽自動車賃貸料 IS N" & _
		"ULL) AND (階数1 = ? OR ? IS NULL AND 階数1 IS NULL) AND (階数2 = ? OR ? IS NULL AND 階" & _
		"数2 IS NULL) AND (階数3 = ? OR ? IS NULL AND 階数3 IS NULL) AND (階数4 = ? OR ? IS NUL" & _
		"L AND 階数4 IS NULL) AND (駐車場敷金係数 = ? OR ? IS NULL AND 駐車場敷金係数 IS NULL) AND (" & _
		"駐車場賃貸料管理係数 = ? OR ? IS NULL AND 駐車場賃貸料管理係数 IS NULL) AND (駐車場賃貸料計上 = ? OR ? IS N" & _
		"ULL AND 駐車場賃貸料計上 IS NULL)"
		Me.OleDbUpdateCommand4.Connection = Me.ocnManagePlan
		Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Index", System.Data.OleDb.OleDbType.[Integer], 0, "Index"))
		Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("階数1", System.Data.OleDb.OleDbType.SmallInt, 0, "階数1"))
		Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("用途1", System.Data.OleDb.OleDbType.VarWChar, 18, "用途1"))
		Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("床面積1", System.Data.OleDb.OleDbType.[Double], 0, "床面積1"))
		Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("賃貸料1", System.Data.OleDb.OleDbType.[Double], 0, "賃貸料1"))
		Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("備考1", System.Data.OleDb.OleDbType.VarWChar, 32, "備考1"))
		Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("階数2", System.Data.OleDb.OleDbType.SmallInt, 0, "階数2"))
		Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("用途2", System.Data.OleDb.OleDbType.VarWChar, 18, "用途2"))
		Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("床面積2", System.Data.OleDb.OleDbType.[Double], 0, "床面積2"))
		Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("賃貸料2", System.Data.OleDb.OleDbType.[Double], 0, "賃貸料2"))
		Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("備考2", System.Data.OleDb.OleDbType.VarWChar, 32, "備考2"))
		Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("階数3", System.Data.OleDb.OleDbType.SmallInt, 0, "階数3"))
		Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("用途3", System.Data.OleDb.OleDbType.VarWChar, 18, "用途3"))
		Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("床面積3", System.Data.OleDb.OleDbType.[Double], 0, "床面積3"))
		Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("賃貸料3", System.Data.OleDb.OleDbType.[Double], 0, "賃貸料3"))
		Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("備考3", System.Data.OleDb.OleDbType.VarWChar, 32, "備考3"))
		Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("階数4", System.Data.OleDb.OleDbType.SmallInt, 0, "階数4"))
		Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("用途4", System.Data.OleDb.OleDbType.VarWChar, 18, "用途4"))
		Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("床面積4", System.Data.OleDb.OleDbType.[Double], 0, "床面積4"))
		Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("賃貸料4", System.Data.OleDb.OleDbType.[Double], 0, "賃貸料4"))
		Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("備考4", System.Data.OleDb.OleDbType.VarWChar, 32, "備考4"))
		Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("敷金係数", System.Data.OleDb.OleDbType.SmallInt, 0, "敷金係数"))
		Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("権利金係数", System.Data.OleDb.OleDbType.SmallInt, 0, "権利金係数"))
		Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("普通車賃貸料", System.Data.OleDb.OleDbType.[Double], 0, "普通車賃貸料"))
		Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("普通車台数", System.Data.OleDb.OleDbType.SmallInt, 0, "普通車台数"))
		Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("普通車備考", System.Data.OleDb.OleDbType.VarWChar, 32, "普通車備考"))
		Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("軽自動車賃貸料", System.Data.OleDb.OleDbType.[Double], 0, "軽自動車賃貸料"))
		Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("軽自動車台数", System.Data.OleDb.OleDbType.SmallInt, 0, "軽自動車台数"))
		Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("軽自動車備考", System.Data.OleDb.OleDbType.VarWChar, 32, "軽自動車備考"))
		Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("駐車場敷金係数", System.Data.OleDb.OleDbType.SmallInt, 0, "駐車場敷金係数"))
		Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("施設賃貸料管理係数", System.Data.OleDb.OleDbType.[Double], 0, "施設賃貸料管理係数"))
		Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("駐車場賃貸料管理係数", System.Data.OleDb.OleDbType.[Double], 0, "駐車場賃貸料管理係数"))
		Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("施設賃貸料計上", System.Data.OleDb.OleDbType.SmallInt, 0, "施設賃貸料計上"))
		Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("駐車場賃貸料計上", System.Data.OleDb.OleDbType.SmallInt, 0, "駐車場賃貸料計上"))
		Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Index", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Index", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_備考1", System.Data.OleDb.OleDbType.VarWChar, 32, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "備考1", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_備考11", System.Data.OleDb.OleDbType.VarWChar, 32, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "備考1", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_備考2", System.Data.OleDb.OleDbType.VarWChar, 32, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "備考2", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_備考21", System.Data.OleDb.OleDbType.VarWChar, 32, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "備考2", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_備考3", System.Data.OleDb.OleDbType.VarWChar, 32, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "備考3", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_備考31", System.Data.OleDb.OleDbType.VarWChar, 32, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "備考3", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_備考4", System.Data.OleDb.OleDbType.VarWChar, 32, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "備考4", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_備考41", System.Data.OleDb.OleDbType.VarWChar, 32, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "備考4", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_床面積1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "床面積1", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_床面積11", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "床面積1", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_床面積2", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "床面積2", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_床面積21", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "床面積2", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_床面積3", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "床面積3", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_床面積31", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "床面積3", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_床面積4", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "床面積4", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_床面積41", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "床面積4", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_敷金係数", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "敷金係数", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_敷金係数1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "敷金係数", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_施設賃貸料管理係数", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "施設賃貸料管理係数", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_施設賃貸料管理係数1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "施設賃貸料管理係数", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_施設賃貸料計上", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "施設賃貸料計上", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_施設賃貸料計上1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "施設賃貸料計上", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_普通車備考", System.Data.OleDb.OleDbType.VarWChar, 32, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "普通車備考", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_普通車備考1", System.Data.OleDb.OleDbType.VarWChar, 32, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "普通車備考", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_普通車台数", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "普通車台数", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_普通車台数1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "普通車台数", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_普通車賃貸料", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "普通車賃貸料", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_普通車賃貸料1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "普通車賃貸料", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_権利金係数", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "権利金係数", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_権利金係数1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "権利金係数", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_用途1", System.Data.OleDb.OleDbType.VarWChar, 18, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "用途1", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_用途11", System.Data.OleDb.OleDbType.VarWChar, 18, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "用途1", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_用途2", System.Data.OleDb.OleDbType.VarWChar, 18, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "用途2", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_用途21", System.Data.OleDb.OleDbType.VarWChar, 18, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "用途2", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_用途3", System.Data.OleDb.OleDbType.VarWChar, 18, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "用途3", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_用途31", System.Data.OleDb.OleDbType.VarWChar, 18, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "用途3", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_用途4", System.Data.OleDb.OleDbType.VarWChar, 18, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "用途4", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_用途41", System.Data.OleDb.OleDbType.VarWChar, 18, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "用途4", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_賃貸料1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "賃貸料1", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_賃貸料11", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "賃貸料1", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_賃貸料2", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "賃貸料2", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_賃貸料21", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "賃貸料2", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_賃貸料3", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "賃貸料3", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_賃貸料31", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "賃貸料3", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_賃貸料4", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "賃貸料4", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_賃貸料41", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "賃貸料4", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_軽自動車備考", System.Data.OleDb.OleDbType.VarWChar, 32, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "軽自動車備考", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_軽自動車備考1", System.Data.OleDb.OleDbType.VarWChar, 32, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "軽自動車備考", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_軽自動車台数", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "軽自動車台数", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_軽自動車台数1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "軽自動車台数", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_軽自動車賃貸料", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "軽自動車賃貸料", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_軽自動車賃貸料1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "軽自動車賃貸料", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_階数1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "階数1", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_階数11", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "階数1", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_階数2", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "階数2", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_階数21", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "階数2", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_階数3", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "階数3", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_階数31", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "階数3", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_階数4", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "階数4", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_階数41", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "階数4", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_駐車場敷金係数", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "駐車場敷金係数", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_駐車場敷金係数1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "駐車場敷金係数", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_駐車場賃貸料管理係数", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "駐車場賃貸料管理係数", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_駐車場賃貸料管理係数1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "駐車場賃貸料管理係数", System.Data.DataRowVersion.Original, Nothing))

	End Sub

#End Region

End Class
