Option Strict Off
Option Explicit On
Partial Public Class PrintForm
	Inherits System.Windows.Forms.Form
#Region "Windows フォーム デザイナで生成されたコード "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart3()
		'
		'OleDbInsertCommand2
		'
		Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("駐車場賃貸料管理係数", System.Data.OleDb.OleDbType.Currency, 0, "駐車場賃貸料管理係数"))
		Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("施設賃貸料計上", System.Data.OleDb.OleDbType.SmallInt, 0, "施設賃貸料計上"))
		Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("駐車場賃貸料計上", System.Data.OleDb.OleDbType.SmallInt, 0, "駐車場賃貸料計上"))
		'
		'OleDbSelectCommand2
		'
		Me.OleDbSelectCommand2.CommandText = "SELECT [Index], 階数1, 用途1, 床面積1, 賃貸料1, 備考1, 階数2, 用途2, 床面積2, 賃貸料2, " & _
		"備考2, 階数3, 用途3, 床面積3, 賃貸料3, 備考3, 階数4, 用途4, 床面積4, 賃貸料4, 備考4, 敷金" & _
		"係数, 権利金係数, 普通車賃貸料, 普通車台数, 普通車備考, 軽自動車賃貸料, 軽自動車台数, 軽自動車" & _
		"備考, 駐車場敷金係数, 施設賃貸料管理係数, 駐車場賃貸料管理係数, 施設賃貸料計上, 駐車場賃貸" & _
		"料計上 FROM TABLE2"
		Me.OleDbSelectCommand2.Connection = Me.ocnManagePlan
		'
		'OleDbUpdateCommand2
		'
		Me.OleDbUpdateCommand2.CommandText = "UPDATE TABLE2 SET [Index] = ?, 階数1 = ?, 用途1 = ?, 床面積1 = ?, 賃貸料1 = ?, 備考1 = ?," & _
		" 階数2 = ?, 用途2 = ?, 床面積2 = ?, 賃貸料2 = ?, 備考2 = ?, 階数3 = ?, 用途3 = ?, 床面積3 =" & _
		" ?, 賃貸料3 = ?, 備考3 = ?, 階数4 = ?, 用途4 = ?, 床面積4 = ?, 賃貸料4 = ?, 備考4 = ?, 敷金" & _
		"係数 = ?, 権利金係数 = ?, 普通車賃貸料 = ?, 普通車台数 = ?, 普通車備考 = ?, 軽自動車賃貸料 = " & _
		"?, 軽自動車台数 = ?, 軽自動車備考 = ?, 駐車場敷金係数 = ?, 施設賃貸料管理係数 = ?, 駐車場賃貸" & _
		"料管理係数 = ?, 施設賃貸料計上 = ?, 駐車場賃貸料計上 = ? WHERE ([Index] = ?) AND (備考1 = ? " & _
		"OR ? IS NULL AND 備考1 IS NULL) AND (備考2 = ? OR ? IS NULL AND 備考2 IS NULL) AND (備考3 = " & _
		"? OR ? IS NULL AND 備考3 IS NULL) AND (備考4 = ? OR ? IS NULL AND 備考4 IS NULL) AND (床面積1" & _
		" = ? OR ? IS NULL AND 床面積1 IS NULL) AND (床面積2 = ? OR ? IS NULL AND 床面積2 IS NULL) AND" & _
		" (床面積3 = ? OR ? IS NULL AND 床面積3 IS NULL) AND (床面積4 = ? OR ? IS NULL AND 床面積4 IS " & _
		"NULL) AND (敷金係数 = ? OR ? IS NULL AND 敷金係数 IS NULL) AND (施設賃貸料管理係数 = ? OR ? I" & _
		"S NULL AND 施設賃貸料管理係数 IS NULL) AND (施設賃貸料計上 = ? OR ? IS NULL AND 施設賃貸料計上" & _
		" IS NULL) AND (普通車備考 = ? OR ? IS NULL AND 普通車備考 IS NULL) AND (普通車台数 = ? OR ? I" & _
		"S NULL AND 普通車台数 IS NULL) AND (普通車賃貸料 = ? OR ? IS NULL AND 普通車賃貸料 IS NULL) A" & _
		"ND (権利金係数 = ? OR ? IS NULL AND 権利金係数 IS NULL) AND (用途1 = ? OR ? IS NULL AND 用途1" & _
		" IS NULL) AND (用途2 = ? OR ? IS NULL AND 用途2 IS NULL) AND (用途3 = ? OR ? IS NULL AND 用途3" & _
		" IS NULL) AND (用途4 = ? OR ? IS NULL AND 用途4 IS NULL) AND (賃貸料1 = ? OR ? IS NULL AND 賃" & _
		"貸料1 IS NULL) AND (賃貸料2 = ? OR ? IS NULL AND 賃貸料2 IS NULL) AND (賃貸料3 = ? OR ? IS NU" & _
		"LL AND 賃貸料3 IS NULL) AND (賃貸料4 = ? OR ? IS NULL AND 賃貸料4 IS NULL) AND (軽自動車備考 " & _
		"= ? OR ? IS NULL AND 軽自動車備考 IS NULL) AND (軽自動車台数 = ? OR ? IS NULL AND 軽自動車台数" & _
		" IS NULL) AND (軽自動車賃貸料 = ? OR ? IS NULL AND 軽自動車賃貸料 IS NULL) AND (階数1 = ? OR " & _
		"? IS NULL AND 階数1 IS NULL) AND (階数2 = ? OR ? IS NULL AND 階数2 IS NULL) AND (階数3 = ? OR" & _
		" ? IS NULL AND 階数3 IS NULL) AND (階数4 = ? OR ? IS NULL AND 階数4 IS NULL) AND (駐車場敷金係" & _
		"数 = ? OR ? IS NULL AND 駐車場敷金係数 IS NULL) AND (駐車場賃貸料管理係数 = ? OR ? IS NULL AN" & _
		"D 駐車場賃貸料管理係数 IS NULL) AND (駐車場賃貸料計上 = ? OR ? IS NULL AND 駐車場賃貸料計上 IS" & _
		" NULL)"
		Me.OleDbUpdateCommand2.Connection = Me.ocnManagePlan
		Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Index", System.Data.OleDb.OleDbType.Integer, 0, "Index"))
		Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("階数1", System.Data.OleDb.OleDbType.SmallInt, 0, "階数1"))
		Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("用途1", System.Data.OleDb.OleDbType.VarWChar, 18, "用途1"))
		Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("床面積1", System.Data.OleDb.OleDbType.Currency, 0, "床面積1"))
		Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("賃貸料1", System.Data.OleDb.OleDbType.Currency, 0, "賃貸料1"))
		Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("備考1", System.Data.OleDb.OleDbType.VarWChar, 32, "備考1"))
		Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("階数2", System.Data.OleDb.OleDbType.SmallInt, 0, "階数2"))
		Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("用途2", System.Data.OleDb.OleDbType.VarWChar, 18, "用途2"))
		Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("床面積2", System.Data.OleDb.OleDbType.Currency, 0, "床面積2"))
		Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("賃貸料2", System.Data.OleDb.OleDbType.Currency, 0, "賃貸料2"))
		Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("備考2", System.Data.OleDb.OleDbType.VarWChar, 32, "備考2"))
		Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("階数3", System.Data.OleDb.OleDbType.SmallInt, 0, "階数3"))
		Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("用途3", System.Data.OleDb.OleDbType.VarWChar, 18, "用途3"))
		Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("床面積3", System.Data.OleDb.OleDbType.Currency, 0, "床面積3"))
		Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("賃貸料3", System.Data.OleDb.OleDbType.Currency, 0, "賃貸料3"))
		Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("備考3", System.Data.OleDb.OleDbType.VarWChar, 32, "備考3"))
		Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("階数4", System.Data.OleDb.OleDbType.SmallInt, 0, "階数4"))
		Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("用途4", System.Data.OleDb.OleDbType.VarWChar, 18, "用途4"))
		Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("床面積4", System.Data.OleDb.OleDbType.Currency, 0, "床面積4"))
		Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("賃貸料4", System.Data.OleDb.OleDbType.Currency, 0, "賃貸料4"))
		Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("備考4", System.Data.OleDb.OleDbType.VarWChar, 32, "備考4"))
		Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("敷金係数", System.Data.OleDb.OleDbType.SmallInt, 0, "敷金係数"))
		Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("権利金係数", System.Data.OleDb.OleDbType.SmallInt, 0, "権利金係数"))
		Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("普通車賃貸料", System.Data.OleDb.OleDbType.Currency, 0, "普通車賃貸料"))
		Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("普通車台数", System.Data.OleDb.OleDbType.SmallInt, 0, "普通車台数"))
		Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("普通車備考", System.Data.OleDb.OleDbType.VarWChar, 32, "普通車備考"))
		Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("軽自動車賃貸料", System.Data.OleDb.OleDbType.Currency, 0, "軽自動車賃貸料"))
		Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("軽自動車台数", System.Data.OleDb.OleDbType.SmallInt, 0, "軽自動車台数"))
		Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("軽自動車備考", System.Data.OleDb.OleDbType.VarWChar, 32, "軽自動車備考"))
		Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("駐車場敷金係数", System.Data.OleDb.OleDbType.SmallInt, 0, "駐車場敷金係数"))
		Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("施設賃貸料管理係数", System.Data.OleDb.OleDbType.Currency, 0, "施設賃貸料管理係数"))
		Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("駐車場賃貸料管理係数", System.Data.OleDb.OleDbType.Currency, 0, "駐車場賃貸料管理係数"))
		Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("施設賃貸料計上", System.Data.OleDb.OleDbType.SmallInt, 0, "施設賃貸料計上"))
		Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("駐車場賃貸料計上", System.Data.OleDb.OleDbType.SmallInt, 0, "駐車場賃貸料計上"))
		Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Index", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Index", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_備考1", System.Data.OleDb.OleDbType.VarWChar, 32, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "備考1", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_備考11", System.Data.OleDb.OleDbType.VarWChar, 32, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "備考1", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_備考2", System.Data.OleDb.OleDbType.VarWChar, 32, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "備考2", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_備考21", System.Data.OleDb.OleDbType.VarWChar, 32, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "備考2", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_備考3", System.Data.OleDb.OleDbType.VarWChar, 32, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "備考3", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_備考31", System.Data.OleDb.OleDbType.VarWChar, 32, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "備考3", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_備考4", System.Data.OleDb.OleDbType.VarWChar, 32, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "備考4", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_備考41", System.Data.OleDb.OleDbType.VarWChar, 32, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "備考4", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_床面積1", System.Data.OleDb.OleDbType.Currency, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "床面積1", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_床面積11", System.Data.OleDb.OleDbType.Currency, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "床面積1", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_床面積2", System.Data.OleDb.OleDbType.Currency, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "床面積2", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_床面積21", System.Data.OleDb.OleDbType.Currency, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "床面積2", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_床面積3", System.Data.OleDb.OleDbType.Currency, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "床面積3", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_床面積31", System.Data.OleDb.OleDbType.Currency, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "床面積3", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_床面積4", System.Data.OleDb.OleDbType.Currency, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "床面積4", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_床面積41", System.Data.OleDb.OleDbType.Currency, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "床面積4", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_敷金係数", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "敷金係数", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_敷金係数1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "敷金係数", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_施設賃貸料管理係数", System.Data.OleDb.OleDbType.Currency, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "施設賃貸料管理係数", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_施設賃貸料管理係数1", System.Data.OleDb.OleDbType.Currency, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "施設賃貸料管理係数", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_施設賃貸料計上", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "施設賃貸料計上", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_施設賃貸料計上1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "施設賃貸料計上", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_普通車備考", System.Data.OleDb.OleDbType.VarWChar, 32, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "普通車備考", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_普通車備考1", System.Data.OleDb.OleDbType.VarWChar, 32, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "普通車備考", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_普通車台数", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "普通車台数", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_普通車台数1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "普通車台数", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_普通車賃貸料", System.Data.OleDb.OleDbType.Currency, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "普通車賃貸料", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_普通車賃貸料1", System.Data.OleDb.OleDbType.Currency, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "普通車賃貸料", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_権利金係数", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "権利金係数", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_権利金係数1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "権利金係数", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_用途1", System.Data.OleDb.OleDbType.VarWChar, 18, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "用途1", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_用途11", System.Data.OleDb.OleDbType.VarWChar, 18, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "用途1", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_用途2", System.Data.OleDb.OleDbType.VarWChar, 18, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "用途2", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_用途21", System.Data.OleDb.OleDbType.VarWChar, 18, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "用途2", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_用途3", System.Data.OleDb.OleDbType.VarWChar, 18, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "用途3", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_用途31", System.Data.OleDb.OleDbType.VarWChar, 18, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "用途3", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_用途4", System.Data.OleDb.OleDbType.VarWChar, 18, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "用途4", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_用途41", System.Data.OleDb.OleDbType.VarWChar, 18, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "用途4", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_賃貸料1", System.Data.OleDb.OleDbType.Currency, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "賃貸料1", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_賃貸料11", System.Data.OleDb.OleDbType.Currency, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "賃貸料1", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_賃貸料2", System.Data.OleDb.OleDbType.Currency, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "賃貸料2", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_賃貸料21", System.Data.OleDb.OleDbType.Currency, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "賃貸料2", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_賃貸料3", System.Data.OleDb.OleDbType.Currency, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "賃貸料3", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_賃貸料31", System.Data.OleDb.OleDbType.Currency, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "賃貸料3", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_賃貸料4", System.Data.OleDb.OleDbType.Currency, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "賃貸料4", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_賃貸料41", System.Data.OleDb.OleDbType.Currency, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "賃貸料4", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_軽自動車備考", System.Data.OleDb.OleDbType.VarWChar, 32, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "軽自動車備考", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_軽自動車備考1", System.Data.OleDb.OleDbType.VarWChar, 32, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "軽自動車備考", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_軽自動車台数", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "軽自動車台数", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_軽自動車台数1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "軽自動車台数", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_軽自動車賃貸料", System.Data.OleDb.OleDbType.Currency, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "軽自動車賃貸料", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_軽自動車賃貸料1", System.Data.OleDb.OleDbType.Currency, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "軽自動車賃貸料", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_階数1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "階数1", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_階数11", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "階数1", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_階数2", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "階数2", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_階数21", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "階数2", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_階数3", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "階数3", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_階数31", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "階数3", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_階数4", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "階数4", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_階数41", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "階数4", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_駐車場敷金係数", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "駐車場敷金係数", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_駐車場敷金係数1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "駐車場敷金係数", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_駐車場賃貸料管理係数", System.Data.OleDb.OleDbType.Currency, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "駐車場賃貸料管理係数", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_駐車場賃貸料管理係数1", System.Data.OleDb.OleDbType.Currency, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "駐車場賃貸料管理係数", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_駐車場賃貸料計上", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "駐車場賃貸料計上", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_駐車場賃貸料計上1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "駐車場賃貸料計上", System.Data.DataRowVersion.Original, Nothing))
		'
		'odaManagePlan3
		'
		Me.odaManagePlan3.DeleteCommand = Me.OleDbDeleteCommand3
		Me.odaManagePlan3.InsertCommand = Me.OleDbInsertCommand3
		Me.odaManagePlan3.SelectCommand = Me.OleDbSelectCommand3
		Me.odaManagePlan3.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "TABLE3", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("Index", "Index"), New System.Data.Common.DataColumnMapping("戸数", "戸数"), New System.Data.Common.DataColumnMapping("住宅延べ面積", "住宅延べ面積"), New System.Data.Common.DataColumnMapping("施設延べ面積", "施設延べ面積"), New System.Data.Common.DataColumnMapping("住宅工事費1", "住宅工事費1"), New System.Data.Common.DataColumnMapping("施設工事費1", "施設工事費1"), New System.Data.Common.DataColumnMapping("備考1", "備考1"), New System.Data.Common.DataColumnMapping("住宅工事費2", "住宅工事費2"), New System.Data.Common.DataColumnMapping("施設工事費2", "施設工事費2"), New System.Data.Common.DataColumnMapping("備考2", "備考2"), New System.Data.Common.DataColumnMapping("住宅工事費3", "住宅工事費3"), New System.Data.Common.DataColumnMapping("施設工事費3", "施設工事費3"), New System.Data.Common.DataColumnMapping("備考3", "備考3"), New System.Data.Common.DataColumnMapping("住宅工事費4", "住宅工事費4"), New System.Data.Common.DataColumnMapping("施設工事費4", "施設工事費4"), New System.Data.Common.DataColumnMapping("備考4", "備考4"), New System.Data.Common.DataColumnMapping("住宅工事費5", "住宅工事費5"), New System.Data.Common.DataColumnMapping("施設工事費5", "施設工事費5"), New System.Data.Common.DataColumnMapping("備考5", "備考5"), New System.Data.Common.DataColumnMapping("住宅工事費6", "住宅工事費6"), New System.Data.Common.DataColumnMapping("施設工事費6", "施設工事費6"), New System.Data.Common.DataColumnMapping("備考6", "備考6"), New System.Data.Common.DataColumnMapping("住宅工事費7", "住宅工事費7"), New System.Data.Common.DataColumnMapping("施設工事費7", "施設工事費7"), New System.Data.Common.DataColumnMapping("備考7", "備考7"), New System.Data.Common.DataColumnMapping("住宅工事費8", "住宅工事費8"), New System.Data.Common.DataColumnMapping("施設工事費8", "施設工事費8"), New System.Data.Common.DataColumnMapping("備考8", "備考8"), New System.Data.Common.DataColumnMapping("住宅工事費9", "住宅工事費9"), New System.Data.Common.DataColumnMapping("施設工事費9", "施設工事費9"), New System.Data.Common.DataColumnMapping("備考9", "備考9"), New System.Data.Common.DataColumnMapping("工事項目10", "工事項目10"), New System.Data.Common.DataColumnMapping("住宅工事費10", "住宅工事費10"), New System.Data.Common.DataColumnMapping("施設工事費10", "施設工事費10"), New System.Data.Common.DataColumnMapping("備考10", "備考10"), New System.Data.Common.DataColumnMapping("工事項目11", "工事項目11"), New System.Data.Common.DataColumnMapping("住宅工事費11", "住宅工事費11"), New System.Data.Common.DataColumnMapping("施設工事費11", "施設工事費11"), New System.Data.Common.DataColumnMapping("備考11", "備考11")})})
		Me.odaManagePlan3.UpdateCommand = Me.OleDbUpdateCommand3
		'
		'OleDbDeleteCommand3
		'
		Me.OleDbDeleteCommand3.CommandText = "DELETE FROM TABLE3 WHERE ([Index] = ?) AND (住宅工事費1 = ? OR ? IS NULL AND 住宅工事費1 " & _
		"IS NULL) AND (住宅工事費10 = ? OR ? IS NULL AND 住宅工事費10 IS NULL) AND (住宅工事費11 = ? O" & _
		"R ? IS NULL AND 住宅工事費11 IS NULL) AND (住宅工事費2 = ? OR ? IS NULL AND 住宅工事費2 IS NUL" & _
		"L) AND (住宅工事費3 = ? OR ? IS NULL AND 住宅工事費3 IS NULL) AND (住宅工事費4 = ? OR ? IS NU" & _
		"LL AND 住宅工事費4 IS NULL) AND (住宅工事費5 = ? OR ? IS NULL AND 住宅工事費5 IS NULL) AND (住" & _
		"宅工事費6 = ? OR ? IS NULL AND 住宅工事費6 IS NULL) AND (住宅工事費7 = ? OR ? IS NULL AND 住宅" & _
		"工事費7 IS NULL) AND (住宅工事費8 = ? OR ? IS NULL AND 住宅工事費8 IS NULL) AND (住宅工事費9 " & _
		"= ? OR ? IS NULL AND 住宅工事費9 IS NULL) AND (住宅延べ面積 = ? OR ? IS NULL AND 住宅延べ面積 " & _
		"IS NULL) AND (備考1 = ? OR ? IS NULL AND 備考1 IS NULL) AND (備考10 = ? OR ? IS NULL AND 備考1" & _
		"0 IS NULL) AND (備考11 = ? OR ? IS NULL AND 備考11 IS NULL) AND (備考2 = ? OR ? IS NULL AND 備" & _
		"考2 IS NULL) AND (備考3 = ? OR ? IS NULL AND 備考3 IS NULL) AND (備考4 = ? OR ? IS NULL AND 備" & _
		"考4 IS NULL) AND (備考5 = ? OR ? IS NULL AND 備考5 IS NULL) AND (備考6 = ? OR ? IS NULL AND 備" & _
		"考6 IS NULL) AND (備考7 = ? OR ? IS NULL AND 備考7 IS NULL) AND (備考8 = ? OR ? IS NULL AND 備" & _
		"考8 IS NULL) AND (備考9 = ? OR ? IS NULL AND 備考9 IS NULL) AND (工事項目10 = ? OR ? IS NULL A" & _
		"ND 工事項目10 IS NULL) AND (工事項目11 = ? OR ? IS NULL AND 工事項目11 IS NULL) AND (戸数 = ?" & _
		" OR ? IS NULL AND 戸数 IS NULL) AND (施設工事費1 = ? OR ? IS NULL AND 施設工事費1 IS NULL) AN" & _
		"D (施設工事費10 = ? OR ? IS NULL AND 施設工事費10 IS NULL) AND (施設工事費11 = ? OR ? IS NULL" & _
		" AND 施設工事費11 IS NULL) AND (施設工事費2 = ? OR ? IS NULL AND 施設工事費2 IS NULL) AND (施" & _
		"設工事費3 = ? OR ? IS NULL AND 施設工事費3 IS NULL) AND (施設工事費4 = ? OR ? IS NULL AND 施設" & _
		"工事費4 IS NULL) AND (施設工事費5 = ? OR ? IS NULL AND 施設工事費5 IS NULL) AND (施設工事費6 " & _
		"= ? OR ? IS NULL AND 施設工事費6 IS NULL) AND (施設工事費7 = ? OR ? IS NULL AND 施設工事費7 I" & _
		"S NULL) AND (施設工事費8 = ? OR ? IS NULL AND 施設工事費8 IS NULL) AND (施設工事費9 = ? OR ? I" & _
		"S NULL AND 施設工事費9 IS NULL) AND (施設延べ面積 = ? OR ? IS NULL AND 施設延べ面積 IS NULL)"
		Me.OleDbDeleteCommand3.Connection = Me.ocnManagePlan
		Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Index", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Index", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅工事費1", System.Data.OleDb.OleDbType.Currency, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅工事費1", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅工事費11", System.Data.OleDb.OleDbType.Currency, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅工事費1", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅工事費10", System.Data.OleDb.OleDbType.Currency, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅工事費10", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅工事費101", System.Data.OleDb.OleDbType.Currency, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅工事費10", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅工事費111", System.Data.OleDb.OleDbType.Currency, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅工事費11", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅工事費112", System.Data.OleDb.OleDbType.Currency, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅工事費11", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅工事費2", System.Data.OleDb.OleDbType.Currency, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅工事費2", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅工事費21", System.Data.OleDb.OleDbType.Currency, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅工事費2", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅工事費3", System.Data.OleDb.OleDbType.Currency, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅工事費3", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅工事費31", System.Data.OleDb.OleDbType.Currency, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅工事費3", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅工事費4", System.Data.OleDb.OleDbType.Currency, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅工事費4", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅工事費41", System.Data.OleDb.OleDbType.Currency, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅工事費4", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅工事費5", System.Data.OleDb.OleDbType.Currency, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅工事費5", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅工事費51", System.Data.OleDb.OleDbType.Currency, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅工事費5", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅工事費6", System.Data.OleDb.OleDbType.Currency, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅工事費6", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅工事費61", System.Data.OleDb.OleDbType.Currency, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅工事費6", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅工事費7", System.Data.OleDb.OleDbType.Currency, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅工事費7", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅工事費71", System.Data.OleDb.OleDbType.Currency, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅工事費7", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅工事費8", System.Data.OleDb.OleDbType.Currency, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅工事費8", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅工事費81", System.Data.OleDb.OleDbType.Currency, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅工事費8", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅工事費9", System.Data.OleDb.OleDbType.Currency, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅工事費9", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅工事費91", System.Data.OleDb.OleDbType.Currency, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅工事費9", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅延べ面積", System.Data.OleDb.OleDbType.Currency, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅延べ面積", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅延べ面積1", System.Data.OleDb.OleDbType.Currency, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅延べ面積", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_備考1", System.Data.OleDb.OleDbType.VarWChar, 28, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "備考1", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_備考11", System.Data.OleDb.OleDbType.VarWChar, 28, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "備考1", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_備考10", System.Data.OleDb.OleDbType.VarWChar, 28, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "備考10", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_備考101", System.Data.OleDb.OleDbType.VarWChar, 28, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "備考10", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_備考111", System.Data.OleDb.OleDbType.VarWChar, 28, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "備考11", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_備考112", System.Data.OleDb.OleDbType.VarWChar, 28, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "備考11", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_備考2", System.Data.OleDb.OleDbType.VarWChar, 28, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "備考2", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_備考21", System.Data.OleDb.OleDbType.VarWChar, 28, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "備考2", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_備考3", System.Data.OleDb.OleDbType.VarWChar, 28, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "備考3", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_備考31", System.Data.OleDb.OleDbType.VarWChar, 28, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "備考3", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_備考4", System.Data.OleDb.OleDbType.VarWChar, 28, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "備考4", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_備考41", System.Data.OleDb.OleDbType.VarWChar, 28, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "備考4", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_備考5", System.Data.OleDb.OleDbType.VarWChar, 28, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "備考5", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_備考51", System.Data.OleDb.OleDbType.VarWChar, 28, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "備考5", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_備考6", System.Data.OleDb.OleDbType.VarWChar, 28, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "備考6", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_備考61", System.Data.OleDb.OleDbType.VarWChar, 28, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "備考6", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_備考7", System.Data.OleDb.OleDbType.VarWChar, 28, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "備考7", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_備考71", System.Data.OleDb.OleDbType.VarWChar, 28, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "備考7", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_備考8", System.Data.OleDb.OleDbType.VarWChar, 28, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "備考8", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_備考81", System.Data.OleDb.OleDbType.VarWChar, 28, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "備考8", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_備考9", System.Data.OleDb.OleDbType.VarWChar, 28, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "備考9", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_備考91", System.Data.OleDb.OleDbType.VarWChar, 28, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "備考9", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_工事項目10", System.Data.OleDb.OleDbType.VarWChar, 24, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "工事項目10", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_工事項目101", System.Data.OleDb.OleDbType.VarWChar, 24, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "工事項目10", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_工事項目11", System.Data.OleDb.OleDbType.VarWChar, 24, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "工事項目11", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_工事項目111", System.Data.OleDb.OleDbType.VarWChar, 24, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "工事項目11", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_戸数", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "戸数", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_戸数1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "戸数", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_施設工事費1", System.Data.OleDb.OleDbType.Currency, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "施設工事費1", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_施設工事費11", System.Data.OleDb.OleDbType.Currency, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "施設工事費1", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_施設工事費10", System.Data.OleDb.OleDbType.Currency, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "施設工事費10", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_施設工事費101", System.Data.OleDb.OleDbType.Currency, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "施設工事費10", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_施設工事費111", System.Data.OleDb.OleDbType.Currency, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "施設工事費11", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_施設工事費112", System.Data.OleDb.OleDbType.Currency, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "施設工事費11", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_施設工事費2", System.Data.OleDb.OleDbType.Currency, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "施設工事費2", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_施設工事費21", System.Data.OleDb.OleDbType.Currency, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "施設工事費2", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_施設工事費3", System.Data.OleDb.OleDbType.Currency, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "施設工事費3", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_施設工事費31", System.Data.OleDb.OleDbType.Currency, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "施設工事費3", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_施設工事費4", System.Data.OleDb.OleDbType.Currency, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "施設工事費4", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_施設工事費41", System.Data.OleDb.OleDbType.Currency, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "施設工事費4", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_施設工事費5", System.Data.OleDb.OleDbType.Currency, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "施設工事費5", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_施設工事費51", System.Data.OleDb.OleDbType.Currency, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "施設工事費5", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_施設工事費6", System.Data.OleDb.OleDbType.Currency, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "施設工事費6", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_施設工事費61", System.Data.OleDb.OleDbType.Currency, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "施設工事費6", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_施設工事費7", System.Data.OleDb.OleDbType.Currency, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "施設工事費7", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_施設工事費71", System.Data.OleDb.OleDbType.Currency, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "施設工事費7", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_施設工事費8", System.Data.OleDb.OleDbType.Currency, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "施設工事費8", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_施設工事費81", System.Data.OleDb.OleDbType.Currency, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "施設工事費8", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_施設工事費9", System.Data.OleDb.OleDbType.Currency, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "施設工事費9", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_施設工事費91", System.Data.OleDb.OleDbType.Currency, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "施設工事費9", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_施設延べ面積", System.Data.OleDb.OleDbType.Currency, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "施設延べ面積", System.Data.DataRowVersion.Original, Nothing))
		Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_施設延べ面積1", System.Data.OleDb.OleDbType.Currency, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "施設延べ面積", System.Data.DataRowVersion.Original, Nothing))
		'
		'OleDbInsertCommand3
		'
		Me.OleDbInsertCommand3.CommandText = "INSERT INTO TABLE3([Index], 戸数, 住宅延べ面積, 施設延べ面積, 住宅工事費1, 施設工事費1, 備考" & _
		"1, 住宅工事費2, 施設工事費2, 備考2, 住宅工事費3, 施設工事費3, 備考3, 住宅工事費4, 施設工事" & _
		"費4, 備考4, 住宅工事費5, 施設工事費5, 備考5, 住宅工事費6, 施設工事費6, 備考6, 住宅工事費7" & _
		", 施設工事費7, 備考7, 住宅工事費8, 施設工事費8, 備考8, 住宅工事費9, 施設工事費9, 備考9, 工" & _
		"事項目10, 住宅工事費10, 施設工事費10, 備考10, 工事項目11, 住宅工事費11, 施設工事費11, 備考" & _
		"11) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?" & _
		", ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)"
		Me.OleDbInsertCommand3.Connection = Me.ocnManagePlan
		Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Index", System.Data.OleDb.OleDbType.Integer, 0, "Index"))
		Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("戸数", System.Data.OleDb.OleDbType.SmallInt, 0, "戸数"))
		Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("住宅延べ面積", System.Data.OleDb.OleDbType.Currency, 0, "住宅延べ面積"))
		Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("施設延べ面積", System.Data.OleDb.OleDbType.Currency, 0, "施設延べ面積"))
		Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("住宅工事費1", System.Data.OleDb.OleDbType.Currency, 0, "住宅工事費1"))
		Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("施設工事費1", System.Data.OleDb.OleDbType.Currency, 0, "施設工事費1"))
		Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("備考1", System.Data.OleDb.OleDbType.VarWChar, 28, "備考1"))
		Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("住宅工事費2", System.Data.OleDb.OleDbType.Currency, 0, "住宅工事費2"))
	End Sub
#End Region
End Class
