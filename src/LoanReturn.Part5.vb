Option Strict Off
Option Explicit On
Partial Public Class LoanReturn
	Inherits System.Windows.Forms.Form
	
#Region " Windows フォーム デザイナで生成されたコード "
	
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart5()
		'
		'OleDbUpdateCommand3
		'
        OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("返済年", System.Data.OleDb.OleDbType.[SmallInt], 0, "返済年"))
        OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("住宅金利1", System.Data.OleDb.OleDbType.[Double], 0, "住宅金利1"))
        OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("住宅金利2", System.Data.OleDb.OleDbType.[Double], 0, "住宅金利2"))
        OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("施設金利", System.Data.OleDb.OleDbType.[Double], 0, "施設金利"))
        OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("住宅返済年", System.Data.OleDb.OleDbType.[SmallInt], 0, "住宅返済年"))
        OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("施設返済年", System.Data.OleDb.OleDbType.[SmallInt], 0, "施設返済年"))
        OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Index", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, System.Convert.ToByte(0), System.Convert.ToByte(0), "Index", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅返済年", System.Data.OleDb.OleDbType.[SmallInt], 0, System.Data.ParameterDirection.Input, False, System.Convert.ToByte(0), System.Convert.ToByte(0), "住宅返済年", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅返済年1", System.Data.OleDb.OleDbType.[SmallInt], 0, System.Data.ParameterDirection.Input, False, System.Convert.ToByte(0), System.Convert.ToByte(0), "住宅返済年", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅金利1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, System.Convert.ToByte(0), System.Convert.ToByte(0), "住宅金利1", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅金利11", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, System.Convert.ToByte(0), System.Convert.ToByte(0), "住宅金利1", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅金利2", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, System.Convert.ToByte(0), System.Convert.ToByte(0), "住宅金利2", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅金利21", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, System.Convert.ToByte(0), System.Convert.ToByte(0), "住宅金利2", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_施設返済年", System.Data.OleDb.OleDbType.[SmallInt], 0, System.Data.ParameterDirection.Input, False, System.Convert.ToByte(0), System.Convert.ToByte(0), "施設返済年", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_施設返済年1", System.Data.OleDb.OleDbType.[SmallInt], 0, System.Data.ParameterDirection.Input, False, System.Convert.ToByte(0), System.Convert.ToByte(0), "施設返済年", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_施設金利", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, System.Convert.ToByte(0), System.Convert.ToByte(0), "施設金利", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_施設金利1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, System.Convert.ToByte(0), System.Convert.ToByte(0), "施設金利", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_返済年", System.Data.OleDb.OleDbType.[SmallInt], 0, System.Data.ParameterDirection.Input, False, System.Convert.ToByte(0), System.Convert.ToByte(0), "返済年", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_返済年1", System.Data.OleDb.OleDbType.[SmallInt], 0, System.Data.ParameterDirection.Input, False, System.Convert.ToByte(0), System.Convert.ToByte(0), "返済年", System.Data.DataRowVersion.Original, Nothing))
        '
        'DataView3
        '
        DataView3.Table = Me.dsManagePlan.TABLE3
        '
        'odaManagePlan5
        '
        odaManagePlan5.DeleteCommand = OleDbDeleteCommand2
        odaManagePlan5.InsertCommand = OleDbInsertCommand2
        odaManagePlan5.SelectCommand = OleDbSelectCommand2
        Me.odaManagePlan5.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "TABLE5", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("Index", "Index"), New System.Data.Common.DataColumnMapping("摘要1", "摘要1"), New System.Data.Common.DataColumnMapping("金額1", "金額1"), New System.Data.Common.DataColumnMapping("摘要2", "摘要2"), New System.Data.Common.DataColumnMapping("金額2", "金額2"), New System.Data.Common.DataColumnMapping("摘要3", "摘要3"), New System.Data.Common.DataColumnMapping("金額3", "金額3"), New System.Data.Common.DataColumnMapping("摘要4", "摘要4"), New System.Data.Common.DataColumnMapping("金額4", "金額4"), New System.Data.Common.DataColumnMapping("摘要5", "摘要5"), New System.Data.Common.DataColumnMapping("金額5", "金額5"), New System.Data.Common.DataColumnMapping("摘要6", "摘要6"), New System.Data.Common.DataColumnMapping("金額6", "金額6"), New System.Data.Common.DataColumnMapping("摘要7", "摘要7"), New System.Data.Common.DataColumnMapping("金額7", "金額7"), New System.Data.Common.DataColumnMapping("摘要8", "摘要8"), New System.Data.Common.DataColumnMapping("金額8", "金額8"), New System.Data.Common.DataColumnMapping("摘要9", "摘要9"), New System.Data.Common.DataColumnMapping("金額9", "金額9"), New System.Data.Common.DataColumnMapping("摘要10", "摘要10"), New System.Data.Common.DataColumnMapping("金額10", "金額10"), New System.Data.Common.DataColumnMapping("出費項目11", "出費項目11"), New System.Data.Common.DataColumnMapping("摘要11", "摘要11"), New System.Data.Common.DataColumnMapping("金額11", "金額11"), New System.Data.Common.DataColumnMapping("出費項目12", "出費項目12"), New System.Data.Common.DataColumnMapping("摘要12", "摘要12"), New System.Data.Common.DataColumnMapping("金額12", "金額12"), New System.Data.Common.DataColumnMapping("出費項目13", "出費項目13"), New System.Data.Common.DataColumnMapping("摘要13", "摘要13"), New System.Data.Common.DataColumnMapping("金額13", "金額13"), New System.Data.Common.DataColumnMapping("出費項目14", "出費項目14"), New System.Data.Common.DataColumnMapping("摘要14", "摘要14"), New System.Data.Common.DataColumnMapping("金額14", "金額14")})})
        odaManagePlan5.UpdateCommand = OleDbUpdateCommand2
        '
        'OleDbDeleteCommand2
        '
        OleDbDeleteCommand2.CommandText = "DELETE FROM TABLE5 WHERE ([Index] = ?) AND (出費項目11 = ? OR ? IS NULL AND 出費項目11 " & _
        "IS NULL) AND (出費項目12 = ? OR ? IS NULL AND 出費項目12 IS NULL) AND (出費項目13 = ? O" & _
        "R ? IS NULL AND 出費項目13 IS NULL) AND (出費項目14 = ? OR ? IS NULL AND 出費項目14 IS N" & _
        "ULL) AND (摘要1 = ? OR ? IS NULL AND 摘要1 IS NULL) AND (摘要10 = ? OR ? IS NULL AND 摘要1" & _
        "0 IS NULL) AND (摘要11 = ? OR ? IS NULL AND 摘要11 IS NULL) AND (摘要12 = ? OR ? IS NULL " & _
        "AND 摘要12 IS NULL) AND (摘要13 = ? OR ? IS NULL AND 摘要13 IS NULL) AND (摘要14 = ? OR ? " & _
        "IS NULL AND 摘要14 IS NULL) AND (摘要2 = ? OR ? IS NULL AND 摘要2 IS NULL) AND (摘要3 = ? OR " & _
        "? IS NULL AND 摘要3 IS NULL) AND (摘要4 = ? OR ? IS NULL AND 摘要4 IS NULL) AND (摘要5 = ? O" & _
        "R ? IS NULL AND 摘要5 IS NULL) AND (摘要6 = ? OR ? IS NULL AND 摘要6 IS NULL) AND (摘要7 = ?" & _
        " OR ? IS NULL AND 摘要7 IS NULL) AND (摘要8 = ? OR ? IS NULL AND 摘要8 IS NULL) AND (摘要9 =" & _
        " ? OR ? IS NULL AND 摘要9 IS NULL) AND (金額1 = ? OR ? IS NULL AND 金額1 IS NULL) AND (金額1" & _
        "0 = ? OR ? IS NULL AND 金額10 IS NULL) AND (金額11 = ? OR ? IS NULL AND 金額11 IS NULL) AND" & _
        " (金額12 = ? OR ? IS NULL AND 金額12 IS NULL) AND (金額13 = ? OR ? IS NULL AND 金額13 IS NUL" & _
        "L) AND (金額14 = ? OR ? IS NULL AND 金額14 IS NULL) AND (金額2 = ? OR ? IS NULL AND 金額2 IS" & _
        " NULL) AND (金額3 = ? OR ? IS NULL AND 金額3 IS NULL) AND (金額4 = ? OR ? IS NULL AND 金額4 IS" & _
        " NULL) AND (金額5 = ? OR ? IS NULL AND 金額5 IS NULL) AND (金額6 = ? OR ? IS NULL AND 金額6 I" & _
        "S NULL) AND (金額7 = ? OR ? IS NULL AND 金額7 IS NULL) AND (金額8 = ? OR ? IS NULL AND 金額8 I" & _
        "S NULL) AND (金額9 = ? OR ? IS NULL AND 金額9 IS NULL)"
        OleDbDeleteCommand2.Connection = ocnManagePlan
        OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Index", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, System.Convert.ToByte(0), System.Convert.ToByte(0), "Index", System.Data.DataRowVersion.Original, Nothing))
        OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_出費項目11", System.Data.OleDb.OleDbType.VarWChar, 24, System.Data.ParameterDirection.Input, False, System.Convert.ToByte(0), System.Convert.ToByte(0), "出費項目11", System.Data.DataRowVersion.Original, Nothing))
        OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_出費項目111", System.Data.OleDb.OleDbType.VarWChar, 24, System.Data.ParameterDirection.Input, False, System.Convert.ToByte(0), System.Convert.ToByte(0), "出費項目11", System.Data.DataRowVersion.Original, Nothing))
        OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_出費項目12", System.Data.OleDb.OleDbType.VarWChar, 24, System.Data.ParameterDirection.Input, False, System.Convert.ToByte(0), System.Convert.ToByte(0), "出費項目12", System.Data.DataRowVersion.Original, Nothing))
        OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_出費項目121", System.Data.OleDb.OleDbType.VarWChar, 24, System.Data.ParameterDirection.Input, False, System.Convert.ToByte(0), System.Convert.ToByte(0), "出費項目12", System.Data.DataRowVersion.Original, Nothing))
        OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_出費項目13", System.Data.OleDb.OleDbType.VarWChar, 24, System.Data.ParameterDirection.Input, False, System.Convert.ToByte(0), System.Convert.ToByte(0), "出費項目13", System.Data.DataRowVersion.Original, Nothing))
        OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_出費項目131", System.Data.OleDb.OleDbType.VarWChar, 24, System.Data.ParameterDirection.Input, False, System.Convert.ToByte(0), System.Convert.ToByte(0), "出費項目13", System.Data.DataRowVersion.Original, Nothing))
        OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_出費項目14", System.Data.OleDb.OleDbType.VarWChar, 24, System.Data.ParameterDirection.Input, False, System.Convert.ToByte(0), System.Convert.ToByte(0), "出費項目14", System.Data.DataRowVersion.Original, Nothing))
        OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_出費項目141", System.Data.OleDb.OleDbType.VarWChar, 24, System.Data.ParameterDirection.Input, False, System.Convert.ToByte(0), System.Convert.ToByte(0), "出費項目14", System.Data.DataRowVersion.Original, Nothing))
        OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_摘要1", System.Data.OleDb.OleDbType.VarWChar, 24, System.Data.ParameterDirection.Input, False, System.Convert.ToByte(0), System.Convert.ToByte(0), "摘要1", System.Data.DataRowVersion.Original, Nothing))
        OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_摘要11", System.Data.OleDb.OleDbType.VarWChar, 24, System.Data.ParameterDirection.Input, False, System.Convert.ToByte(0), System.Convert.ToByte(0), "摘要1", System.Data.DataRowVersion.Original, Nothing))
        OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_摘要10", System.Data.OleDb.OleDbType.VarWChar, 24, System.Data.ParameterDirection.Input, False, System.Convert.ToByte(0), System.Convert.ToByte(0), "摘要10", System.Data.DataRowVersion.Original, Nothing))
        OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_摘要101", System.Data.OleDb.OleDbType.VarWChar, 24, System.Data.ParameterDirection.Input, False, System.Convert.ToByte(0), System.Convert.ToByte(0), "摘要10", System.Data.DataRowVersion.Original, Nothing))
        OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_摘要111", System.Data.OleDb.OleDbType.VarWChar, 24, System.Data.ParameterDirection.Input, False, System.Convert.ToByte(0), System.Convert.ToByte(0), "摘要11", System.Data.DataRowVersion.Original, Nothing))
        OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_摘要112", System.Data.OleDb.OleDbType.VarWChar, 24, System.Data.ParameterDirection.Input, False, System.Convert.ToByte(0), System.Convert.ToByte(0), "摘要11", System.Data.DataRowVersion.Original, Nothing))
        OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_摘要12", System.Data.OleDb.OleDbType.VarWChar, 24, System.Data.ParameterDirection.Input, False, System.Convert.ToByte(0), System.Convert.ToByte(0), "摘要12", System.Data.DataRowVersion.Original, Nothing))
        OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_摘要121", System.Data.OleDb.OleDbType.VarWChar, 24, System.Data.ParameterDirection.Input, False, System.Convert.ToByte(0), System.Convert.ToByte(0), "摘要12", System.Data.DataRowVersion.Original, Nothing))
        OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_摘要13", System.Data.OleDb.OleDbType.VarWChar, 24, System.Data.ParameterDirection.Input, False, System.Convert.ToByte(0), System.Convert.ToByte(0), "摘要13", System.Data.DataRowVersion.Original, Nothing))
        OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_摘要131", System.Data.OleDb.OleDbType.VarWChar, 24, System.Data.ParameterDirection.Input, False, System.Convert.ToByte(0), System.Convert.ToByte(0), "摘要13", System.Data.DataRowVersion.Original, Nothing))
        OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_摘要14", System.Data.OleDb.OleDbType.VarWChar, 24, System.Data.ParameterDirection.Input, False, System.Convert.ToByte(0), System.Convert.ToByte(0), "摘要14", System.Data.DataRowVersion.Original, Nothing))
        OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_摘要141", System.Data.OleDb.OleDbType.VarWChar, 24, System.Data.ParameterDirection.Input, False, System.Convert.ToByte(0), System.Convert.ToByte(0), "摘要14", System.Data.DataRowVersion.Original, Nothing))
        OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_摘要2", System.Data.OleDb.OleDbType.VarWChar, 24, System.Data.ParameterDirection.Input, False, System.Convert.ToByte(0), System.Convert.ToByte(0), "摘要2", System.Data.DataRowVersion.Original, Nothing))
        OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_摘要21", System.Data.OleDb.OleDbType.VarWChar, 24, System.Data.ParameterDirection.Input, False, System.Convert.ToByte(0), System.Convert.ToByte(0), "摘要2", System.Data.DataRowVersion.Original, Nothing))
        OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_摘要3", System.Data.OleDb.OleDbType.VarWChar, 24, System.Data.ParameterDirection.Input, False, System.Convert.ToByte(0), System.Convert.ToByte(0), "摘要3", System.Data.DataRowVersion.Original, Nothing))
        OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_摘要31", System.Data.OleDb.OleDbType.VarWChar, 24, System.Data.ParameterDirection.Input, False, System.Convert.ToByte(0), System.Convert.ToByte(0), "摘要3", System.Data.DataRowVersion.Original, Nothing))
        OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_摘要4", System.Data.OleDb.OleDbType.VarWChar, 24, System.Data.ParameterDirection.Input, False, System.Convert.ToByte(0), System.Convert.ToByte(0), "摘要4", System.Data.DataRowVersion.Original, Nothing))
        OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_摘要41", System.Data.OleDb.OleDbType.VarWChar, 24, System.Data.ParameterDirection.Input, False, System.Convert.ToByte(0), System.Convert.ToByte(0), "摘要4", System.Data.DataRowVersion.Original, Nothing))
        OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_摘要5", System.Data.OleDb.OleDbType.VarWChar, 24, System.Data.ParameterDirection.Input, False, System.Convert.ToByte(0), System.Convert.ToByte(0), "摘要5", System.Data.DataRowVersion.Original, Nothing))
        OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_摘要51", System.Data.OleDb.OleDbType.VarWChar, 24, System.Data.ParameterDirection.Input, False, System.Convert.ToByte(0), System.Convert.ToByte(0), "摘要5", System.Data.DataRowVersion.Original, Nothing))
        OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_摘要6", System.Data.OleDb.OleDbType.VarWChar, 24, System.Data.ParameterDirection.Input, False, System.Convert.ToByte(0), System.Convert.ToByte(0), "摘要6", System.Data.DataRowVersion.Original, Nothing))
        OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_摘要61", System.Data.OleDb.OleDbType.VarWChar, 24, System.Data.ParameterDirection.Input, False, System.Convert.ToByte(0), System.Convert.ToByte(0), "摘要6", System.Data.DataRowVersion.Original, Nothing))
        OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_摘要7", System.Data.OleDb.OleDbType.VarWChar, 24, System.Data.ParameterDirection.Input, False, System.Convert.ToByte(0), System.Convert.ToByte(0), "摘要7", System.Data.DataRowVersion.Original, Nothing))
        OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_摘要71", System.Data.OleDb.OleDbType.VarWChar, 24, System.Data.ParameterDirection.Input, False, System.Convert.ToByte(0), System.Convert.ToByte(0), "摘要7", System.Data.DataRowVersion.Original, Nothing))
        OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_摘要8", System.Data.OleDb.OleDbType.VarWChar, 24, System.Data.ParameterDirection.Input, False, System.Convert.ToByte(0), System.Convert.ToByte(0), "摘要8", System.Data.DataRowVersion.Original, Nothing))
        OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_摘要81", System.Data.OleDb.OleDbType.VarWChar, 24, System.Data.ParameterDirection.Input, False, System.Convert.ToByte(0), System.Convert.ToByte(0), "摘要8", System.Data.DataRowVersion.Original, Nothing))
        OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_摘要9", System.Data.OleDb.OleDbType.VarWChar, 24, System.Data.ParameterDirection.Input, False, System.Convert.ToByte(0), System.Convert.ToByte(0), "摘要9", System.Data.DataRowVersion.Original, Nothing))
        OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_摘要91", System.Data.OleDb.OleDbType.VarWChar, 24, System.Data.ParameterDirection.Input, False, System.Convert.ToByte(0), System.Convert.ToByte(0), "摘要9", System.Data.DataRowVersion.Original, Nothing))
        OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_金額1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, System.Convert.ToByte(0), System.Convert.ToByte(0), "金額1", System.Data.DataRowVersion.Original, Nothing))
        OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_金額11", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, System.Convert.ToByte(0), System.Convert.ToByte(0), "金額1", System.Data.DataRowVersion.Original, Nothing))
        OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_金額10", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, System.Convert.ToByte(0), System.Convert.ToByte(0), "金額10", System.Data.DataRowVersion.Original, Nothing))
        OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_金額101", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, System.Convert.ToByte(0), System.Convert.ToByte(0), "金額10", System.Data.DataRowVersion.Original, Nothing))
        OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_金額111", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, System.Convert.ToByte(0), System.Convert.ToByte(0), "金額11", System.Data.DataRowVersion.Original, Nothing))
        OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_金額112", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, System.Convert.ToByte(0), System.Convert.ToByte(0), "金額11", System.Data.DataRowVersion.Original, Nothing))
        OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_金額12", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, System.Convert.ToByte(0), System.Convert.ToByte(0), "金額12", System.Data.DataRowVersion.Original, Nothing))
        OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_金額121", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, System.Convert.ToByte(0), System.Convert.ToByte(0), "金額12", System.Data.DataRowVersion.Original, Nothing))
        OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_金額13", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, System.Convert.ToByte(0), System.Convert.ToByte(0), "金額13", System.Data.DataRowVersion.Original, Nothing))
        OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_金額131", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, System.Convert.ToByte(0), System.Convert.ToByte(0), "金額13", System.Data.DataRowVersion.Original, Nothing))
        OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_金額14", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, System.Convert.ToByte(0), System.Convert.ToByte(0), "金額14", System.Data.DataRowVersion.Original, Nothing))
        OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_金額141", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, System.Convert.ToByte(0), System.Convert.ToByte(0), "金額14", System.Data.DataRowVersion.Original, Nothing))
        OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_金額2", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, System.Convert.ToByte(0), System.Convert.ToByte(0), "金額2", System.Data.DataRowVersion.Original, Nothing))
        OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_金額21", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, System.Convert.ToByte(0), System.Convert.ToByte(0), "金額2", System.Data.DataRowVersion.Original, Nothing))
        OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_金額3", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, System.Convert.ToByte(0), System.Convert.ToByte(0), "金額3", System.Data.DataRowVersion.Original, Nothing))
        OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_金額31", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, System.Convert.ToByte(0), System.Convert.ToByte(0), "金額3", System.Data.DataRowVersion.Original, Nothing))
        OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_金額4", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, System.Convert.ToByte(0), System.Convert.ToByte(0), "金額4", System.Data.DataRowVersion.Original, Nothing))
        OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_金額41", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, System.Convert.ToByte(0), System.Convert.ToByte(0), "金額4", System.Data.DataRowVersion.Original, Nothing))
        OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_金額5", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, System.Convert.ToByte(0), System.Convert.ToByte(0), "金額5", System.Data.DataRowVersion.Original, Nothing))
        OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_金額51", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, System.Convert.ToByte(0), System.Convert.ToByte(0), "金額5", System.Data.DataRowVersion.Original, Nothing))
        OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_金額6", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, System.Convert.ToByte(0), System.Convert.ToByte(0), "金額6", System.Data.DataRowVersion.Original, Nothing))
        OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_金額61", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, System.Convert.ToByte(0), System.Convert.ToByte(0), "金額6", System.Data.DataRowVersion.Original, Nothing))
        OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_金額7", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, System.Convert.ToByte(0), System.Convert.ToByte(0), "金額7", System.Data.DataRowVersion.Original, Nothing))
        OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_金額71", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, System.Convert.ToByte(0), System.Convert.ToByte(0), "金額7", System.Data.DataRowVersion.Original, Nothing))
        OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_金額8", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, System.Convert.ToByte(0), System.Convert.ToByte(0), "金額8", System.Data.DataRowVersion.Original, Nothing))
        OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_金額81", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, System.Convert.ToByte(0), System.Convert.ToByte(0), "金額8", System.Data.DataRowVersion.Original, Nothing))
        OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_金額9", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, System.Convert.ToByte(0), System.Convert.ToByte(0), "金額9", System.Data.DataRowVersion.Original, Nothing))
        OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_金額91", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, System.Convert.ToByte(0), System.Convert.ToByte(0), "金額9", System.Data.DataRowVersion.Original, Nothing))
        '
        'OleDbInsertCommand2
        '
        OleDbInsertCommand2.CommandText = "INSERT INTO TABLE5([Index], 摘要1, 金額1, 摘要2, 金額2, 摘要3, 金額3, 摘要4, 金額4, 摘要5" & _
        ", 金額5, 摘要6, 金額6, 摘要7, 金額7, 摘要8, 金額8, 摘要9, 金額9, 摘要10, 金額10, 出費項目" & _
        "11, 摘要11, 金額11, 出費項目12, 摘要12, 金額12, 出費項目13, 摘要13, 金額13, 出費項目14, 摘" & _
        "要14, 金額14) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?" & _
        ", ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)"
        OleDbInsertCommand2.Connection = ocnManagePlan
        OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Index", System.Data.OleDb.OleDbType.[Integer], 0, "Index"))
        OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("摘要1", System.Data.OleDb.OleDbType.VarWChar, 24, "摘要1"))
        OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("金額1", System.Data.OleDb.OleDbType.[Double], 0, "金額1"))
        OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("摘要2", System.Data.OleDb.OleDbType.VarWChar, 24, "摘要2"))
        OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("金額2", System.Data.OleDb.OleDbType.[Double], 0, "金額2"))
        OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("摘要3", System.Data.OleDb.OleDbType.VarWChar, 24, "摘要3"))
        OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("金額3", System.Data.OleDb.OleDbType.[Double], 0, "金額3"))
        OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("摘要4", System.Data.OleDb.OleDbType.VarWChar, 24, "摘要4"))
        OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("金額4", System.Data.OleDb.OleDbType.[Double], 0, "金額4"))
        OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("摘要5", System.Data.OleDb.OleDbType.VarWChar, 24, "摘要5"))
        OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("金額5", System.Data.OleDb.OleDbType.[Double], 0, "金額5"))
        OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("摘要6", System.Data.OleDb.OleDbType.VarWChar, 24, "摘要6"))
        OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("金額6", System.Data.OleDb.OleDbType.[Double], 0, "金額6"))
        OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("摘要7", System.Data.OleDb.OleDbType.VarWChar, 24, "摘要7"))
        OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("金額7", System.Data.OleDb.OleDbType.[Double], 0, "金額7"))
        OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("摘要8", System.Data.OleDb.OleDbType.VarWChar, 24, "摘要8"))
        OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("金額8", System.Data.OleDb.OleDbType.[Double], 0, "金額8"))
        OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("摘要9", System.Data.OleDb.OleDbType.VarWChar, 24, "摘要9"))
        OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("金額9", System.Data.OleDb.OleDbType.[Double], 0, "金額9"))
        OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("摘要10", System.Data.OleDb.OleDbType.VarWChar, 24, "摘要10"))
        OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("金額10", System.Data.OleDb.OleDbType.[Double], 0, "金額10"))
        OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("出費項目11", System.Data.OleDb.OleDbType.VarWChar, 24, "出費項目11"))
        OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("摘要11", System.Data.OleDb.OleDbType.VarWChar, 24, "摘要11"))
        OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("金額11", System.Data.OleDb.OleDbType.[Double], 0, "金額11"))
        OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("出費項目12", System.Data.OleDb.OleDbType.VarWChar, 24, "出費項目12"))
        OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("摘要12", System.Data.OleDb.OleDbType.VarWChar, 24, "摘要12"))
        OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("金額12", System.Data.OleDb.OleDbType.[Double], 0, "金額12"))
        OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("出費項目13", System.Data.OleDb.OleDbType.VarWChar, 24, "出費項目13"))
        OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("摘要13", System.Data.OleDb.OleDbType.VarWChar, 24, "摘要13"))
        OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("金額13", System.Data.OleDb.OleDbType.[Double], 0, "金額13"))
        OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("出費項目14", System.Data.OleDb.OleDbType.VarWChar, 24, "出費項目14"))
        OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("摘要14", System.Data.OleDb.OleDbType.VarWChar, 24, "摘要14"))
        OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("金額14", System.Data.OleDb.OleDbType.[Double], 0, "金額14"))
        '
        'OleDbSelectCommand2
        '
        OleDbSelectCommand2.CommandText = "SELECT [Index], 摘要1, 金額1, 摘要2, 金額2, 摘要3, 金額3, 摘要4, 金額4, 摘要5, 金額5, 摘要6, 金" & _
        "額6, 摘要7, 金額7, 摘要8, 金額8, 摘要9, 金額9, 摘要10, 金額10, 出費項目11, 摘要11, 金額11, " & _
        "出費項目12, 摘要12, 金額12, 出費項目13, 摘要13, 金額13, 出費項目14, 摘要14, 金額14 FROM TABL" & _
        "E5"
        OleDbSelectCommand2.Connection = ocnManagePlan
        '
        'OleDbUpdateCommand2
        '
        OleDbUpdateCommand2.CommandText = "UPDATE TABLE5 SET [Index] = ?, 摘要1 = ?, 金額1 = ?, 摘要2 = ?, 金額2 = ?, 摘要3 = ?, 金額3 " & _
        "= ?, 摘要4 = ?, 金額4 = ?, 摘要5 = ?, 金額5 = ?, 摘要6 = ?, 金額6 = ?, 摘要7 = ?, 金額7 = ?, " & _
        "摘要8 = ?, 金額8 = ?, 摘要9 = ?, 金額9 = ?, 摘要10 = ?, 金額10 = ?, 出費項目11 = ?, 摘要11 = " & _
        "?, 金額11 = ?, 出費項目12 = ?, 摘要12 = ?, 金額12 = ?, 出費項目13 = ?, 摘要13 = ?, 金額13 = " & _
        "?, 出費項目14 = ?, 摘要14 = ?, 金額14 = ? WHERE ([Index] = ?) AND (出費項目11 = ? OR ? IS NU" & _
        "LL AND 出費項目11 IS NULL) AND (出費項目12 = ? OR ? IS NULL AND 出費項目12 IS NULL) AND (出費項目" & _
        "13 = ? OR ? IS NULL AND 出費項目13 IS NULL) AND (出費項目14 = ? OR ? IS NULL AND 出費項目14 IS N" & _
        "ULL) AND (摘要1 = ? OR ? IS NULL AND 摘要1 IS NULL) AND (摘要10 = ? OR ? IS NULL AND 摘要10 IS " & _
        "NULL) AND (摘要11 = ? OR ? IS NULL AND 摘要11 IS NULL) AND (摘要12 = ? OR ? IS NULL AND 摘要12 " & _
        "IS NULL) AND (摘要13 = ? OR ? IS NULL AND 摘要13 IS NULL) AND (摘要14 = ? OR ? IS NULL AND 摘要1" & _
        "4 IS NULL) AND (摘要2 = ? OR ? IS NULL AND 摘要2 IS NULL) AND (摘要3 = ? OR ? IS NULL AND 摘要3 " & _
        "IS NULL) AND (摘要4 = ? OR ? IS NULL AND 摘要4 IS NULL) AND (摘要5 = ? OR ? IS NULL AND 摘要5 IS" & _
        " NULL) AND (摘要6 = ? OR ? IS NULL AND 摘要6 IS NULL) AND (摘要7 = ? OR ? IS NULL AND 摘要7 IS N" & _
        "ULL) AND (摘要8 = ? OR ? IS NULL AND 摘要8 IS NULL) AND (摘要9 = ? OR ? IS NULL AND 摘要9 IS NUL" & _
        "L) AND (金額1 = ? OR ? IS NULL AND 金額1 IS NULL) AND (金額10 = ? OR ? IS NULL AND 金額10 IS NUL" & _
        "L) AND (金額11 = ? OR ? IS NULL AND 金額11 IS NULL) AND (金額12 = ? OR ? IS NULL AND 金額12 IS NU" & _
        "LL) AND (金額13 = ? OR ? IS NULL AND 金額13 IS NULL) AND (金額14 = ? OR ? IS NULL AND 金額14 IS N" & _
        "ULL) AND (金額2 = ? OR ? IS NULL AND 金額2 IS NULL) AND (金額3 = ? OR ? IS NULL AND 金額3 IS NULL" & _
        ") AND (金額4 = ? OR ? IS NULL AND 金額4 IS NULL) AND (金額5 = ? OR ? IS NULL AND 金額5 IS NULL) A" & _
        "ND (金額6 = ? OR ? IS NULL AND 金額6 IS NULL) AND (金額7 = ? OR ? IS NULL AND 金額7 IS NULL) AND " & _
        "(金額8 = ? OR ? IS NULL AND 金額8 IS NULL) AND (金額9 = ? OR ? IS NULL AND 金額9 IS NULL)"
        OleDbUpdateCommand2.Connection = ocnManagePlan
        OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Index", System.Data.OleDb.OleDbType.[Integer], 0, "Index"))
        OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("摘要1", System.Data.OleDb.OleDbType.VarWChar, 24, "摘要1"))
        OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("金額1", System.Data.OleDb.OleDbType.[Double], 0, "金額1"))
        OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("摘要2", System.Data.OleDb.OleDbType.VarWChar, 24, "摘要2"))
        OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("金額2", System.Data.OleDb.OleDbType.[Double], 0, "金額2"))
        OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("摘要3", System.Data.OleDb.OleDbType.VarWChar, 24, "摘要3"))
        OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("金額3", System.Data.OleDb.OleDbType.[Double], 0, "金額3"))
        OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("摘要4", System.Data.OleDb.OleDbType.VarWChar, 24, "摘要4"))
        OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("金額4", System.Data.OleDb.OleDbType.[Double], 0, "金額4"))
        OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("摘要5", System.Data.OleDb.OleDbType.VarWChar, 24, "摘要5"))
        OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("金額5", System.Data.OleDb.OleDbType.[Double], 0, "金額5"))
        OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("摘要6", System.Data.OleDb.OleDbType.VarWChar, 24, "摘要6"))
        OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("金額6", System.Data.OleDb.OleDbType.[Double], 0, "金額6"))
        OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("摘要7", System.Data.OleDb.OleDbType.VarWChar, 24, "摘要7"))
        OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("金額7", System.Data.OleDb.OleDbType.[Double], 0, "金額7"))
        OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("摘要8", System.Data.OleDb.OleDbType.VarWChar, 24, "摘要8"))
        OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("金額8", System.Data.OleDb.OleDbType.[Double], 0, "金額8"))
        OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("摘要9", System.Data.OleDb.OleDbType.VarWChar, 24, "摘要9"))
        OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("金額9", System.Data.OleDb.OleDbType.[Double], 0, "金額9"))
        OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("摘要10", System.Data.OleDb.OleDbType.VarWChar, 24, "摘要10"))
        OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("金額10", System.Data.OleDb.OleDbType.[Double], 0, "金額10"))
        OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("出費項目11", System.Data.OleDb.OleDbType.VarWChar, 24, "出費項目11"))
        OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("摘要11", System.Data.OleDb.OleDbType.VarWChar, 24, "摘要11"))
        OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("金額11", System.Data.OleDb.OleDbType.[Double], 0, "金額11"))
        OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("出費項目12", System.Data.OleDb.OleDbType.VarWChar, 24, "出費項目12"))
        OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("摘要12", System.Data.OleDb.OleDbType.VarWChar, 24, "摘要12"))
        OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("金額12", System.Data.OleDb.OleDbType.[Double], 0, "金額12"))
        OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("出費項目13", System.Data.OleDb.OleDbType.VarWChar, 24, "出費項目13"))
        OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("摘要13", System.Data.OleDb.OleDbType.VarWChar, 24, "摘要13"))
        OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("金額13", System.Data.OleDb.OleDbType.[Double], 0, "金額13"))
        OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("出費項目14", System.Data.OleDb.OleDbType.VarWChar, 24, "出費項目14"))
        OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("摘要14", System.Data.OleDb.OleDbType.VarWChar, 24, "摘要14"))
        OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("金額14", System.Data.OleDb.OleDbType.[Double], 0, "金額14"))
        OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Index", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, System.Convert.ToByte(0), System.Convert.ToByte(0), "Index", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_出費項目11", System.Data.OleDb.OleDbType.VarWChar, 24, System.Data.ParameterDirection.Input, False, System.Convert.ToByte(0), System.Convert.ToByte(0), "出費項目11", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_出費項目111", System.Data.OleDb.OleDbType.VarWChar, 24, System.Data.ParameterDirection.Input, False, System.Convert.ToByte(0), System.Convert.ToByte(0), "出費項目11", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_出費項目12", System.Data.OleDb.OleDbType.VarWChar, 24, System.Data.ParameterDirection.Input, False, System.Convert.ToByte(0), System.Convert.ToByte(0), "出費項目12", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_出費項目121", System.Data.OleDb.OleDbType.VarWChar, 24, System.Data.ParameterDirection.Input, False, System.Convert.ToByte(0), System.Convert.ToByte(0), "出費項目12", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_出費項目13", System.Data.OleDb.OleDbType.VarWChar, 24, System.Data.ParameterDirection.Input, False, System.Convert.ToByte(0), System.Convert.ToByte(0), "出費項目13", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_出費項目131", System.Data.OleDb.OleDbType.VarWChar, 24, System.Data.ParameterDirection.Input, False, System.Convert.ToByte(0), System.Convert.ToByte(0), "出費項目13", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_出費項目14", System.Data.OleDb.OleDbType.VarWChar, 24, System.Data.ParameterDirection.Input, False, System.Convert.ToByte(0), System.Convert.ToByte(0), "出費項目14", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_出費項目141", System.Data.OleDb.OleDbType.VarWChar, 24, System.Data.ParameterDirection.Input, False, System.Convert.ToByte(0), System.Convert.ToByte(0), "出費項目14", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_摘要1", System.Data.OleDb.OleDbType.VarWChar, 24, System.Data.ParameterDirection.Input, False, System.Convert.ToByte(0), System.Convert.ToByte(0), "摘要1", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_摘要11", System.Data.OleDb.OleDbType.VarWChar, 24, System.Data.ParameterDirection.Input, False, System.Convert.ToByte(0), System.Convert.ToByte(0), "摘要1", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_摘要10", System.Data.OleDb.OleDbType.VarWChar, 24, System.Data.ParameterDirection.Input, False, System.Convert.ToByte(0), System.Convert.ToByte(0), "摘要10", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_摘要101", System.Data.OleDb.OleDbType.VarWChar, 24, System.Data.ParameterDirection.Input, False, System.Convert.ToByte(0), System.Convert.ToByte(0), "摘要10", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_摘要111", System.Data.OleDb.OleDbType.VarWChar, 24, System.Data.ParameterDirection.Input, False, System.Convert.ToByte(0), System.Convert.ToByte(0), "摘要11", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_摘要112", System.Data.OleDb.OleDbType.VarWChar, 24, System.Data.ParameterDirection.Input, False, System.Convert.ToByte(0), System.Convert.ToByte(0), "摘要11", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_摘要12", System.Data.OleDb.OleDbType.VarWChar, 24, System.Data.ParameterDirection.Input, False, System.Convert.ToByte(0), System.Convert.ToByte(0), "摘要12", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_摘要121", System.Data.OleDb.OleDbType.VarWChar, 24, System.Data.ParameterDirection.Input, False, System.Convert.ToByte(0), System.Convert.ToByte(0), "摘要12", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_摘要13", System.Data.OleDb.OleDbType.VarWChar, 24, System.Data.ParameterDirection.Input, False, System.Convert.ToByte(0), System.Convert.ToByte(0), "摘要13", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_摘要131", System.Data.OleDb.OleDbType.VarWChar, 24, System.Data.ParameterDirection.Input, False, System.Convert.ToByte(0), System.Convert.ToByte(0), "摘要13", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_摘要14", System.Data.OleDb.OleDbType.VarWChar, 24, System.Data.ParameterDirection.Input, False, System.Convert.ToByte(0), System.Convert.ToByte(0), "摘要14", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_摘要141", System.Data.OleDb.OleDbType.VarWChar, 24, System.Data.ParameterDirection.Input, False, System.Convert.ToByte(0), System.Convert.ToByte(0), "摘要14", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_摘要2", System.Data.OleDb.OleDbType.VarWChar, 24, System.Data.ParameterDirection.Input, False, System.Convert.ToByte(0), System.Convert.ToByte(0), "摘要2", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_摘要21", System.Data.OleDb.OleDbType.VarWChar, 24, System.Data.ParameterDirection.Input, False, System.Convert.ToByte(0), System.Convert.ToByte(0), "摘要2", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_摘要3", System.Data.OleDb.OleDbType.VarWChar, 24, System.Data.ParameterDirection.Input, False, System.Convert.ToByte(0), System.Convert.ToByte(0), "摘要3", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_摘要31", System.Data.OleDb.OleDbType.VarWChar, 24, System.Data.ParameterDirection.Input, False, System.Convert.ToByte(0), System.Convert.ToByte(0), "摘要3", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_摘要4", System.Data.OleDb.OleDbType.VarWChar, 24, System.Data.ParameterDirection.Input, False, System.Convert.ToByte(0), System.Convert.ToByte(0), "摘要4", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_摘要41", System.Data.OleDb.OleDbType.VarWChar, 24, System.Data.ParameterDirection.Input, False, System.Convert.ToByte(0), System.Convert.ToByte(0), "摘要4", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_摘要5", System.Data.OleDb.OleDbType.VarWChar, 24, System.Data.ParameterDirection.Input, False, System.Convert.ToByte(0), System.Convert.ToByte(0), "摘要5", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_摘要51", System.Data.OleDb.OleDbType.VarWChar, 24, System.Data.ParameterDirection.Input, False, System.Convert.ToByte(0), System.Convert.ToByte(0), "摘要5", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_摘要6", System.Data.OleDb.OleDbType.VarWChar, 24, System.Data.ParameterDirection.Input, False, System.Convert.ToByte(0), System.Convert.ToByte(0), "摘要6", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_摘要61", System.Data.OleDb.OleDbType.VarWChar, 24, System.Data.ParameterDirection.Input, False, System.Convert.ToByte(0), System.Convert.ToByte(0), "摘要6", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_摘要7", System.Data.OleDb.OleDbType.VarWChar, 24, System.Data.ParameterDirection.Input, False, System.Convert.ToByte(0), System.Convert.ToByte(0), "摘要7", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_摘要71", System.Data.OleDb.OleDbType.VarWChar, 24, System.Data.ParameterDirection.Input, False, System.Convert.ToByte(0), System.Convert.ToByte(0), "摘要7", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_摘要8", System.Data.OleDb.OleDbType.VarWChar, 24, System.Data.ParameterDirection.Input, False, System.Convert.ToByte(0), System.Convert.ToByte(0), "摘要8", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_摘要81", System.Data.OleDb.OleDbType.VarWChar, 24, System.Data.ParameterDirection.Input, False, System.Convert.ToByte(0), System.Convert.ToByte(0), "摘要8", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_摘要9", System.Data.OleDb.OleDbType.VarWChar, 24, System.Data.ParameterDirection.Input, False, System.Convert.ToByte(0), System.Convert.ToByte(0), "摘要9", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_摘要91", System.Data.OleDb.OleDbType.VarWChar, 24, System.Data.ParameterDirection.Input, False, System.Convert.ToByte(0), System.Convert.ToByte(0), "摘要9", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_金額1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, System.Convert.ToByte(0), System.Convert.ToByte(0), "金額1", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_金額11", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, System.Convert.ToByte(0), System.Convert.ToByte(0), "金額1", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_金額10", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, System.Convert.ToByte(0), System.Convert.ToByte(0), "金額10", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_金額101", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, System.Convert.ToByte(0), System.Convert.ToByte(0), "金額10", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_金額111", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, System.Convert.ToByte(0), System.Convert.ToByte(0), "金額11", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_金額112", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, System.Convert.ToByte(0), System.Convert.ToByte(0), "金額11", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_金額12", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, System.Convert.ToByte(0), System.Convert.ToByte(0), "金額12", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_金額121", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, System.Convert.ToByte(0), System.Convert.ToByte(0), "金額12", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_金額13", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, System.Convert.ToByte(0), System.Convert.ToByte(0), "金額13", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_金額131", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, System.Convert.ToByte(0), System.Convert.ToByte(0), "金額13", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_金額14", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, System.Convert.ToByte(0), System.Convert.ToByte(0), "金額14", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_金額141", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, System.Convert.ToByte(0), System.Convert.ToByte(0), "金額14", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_金額2", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, System.Convert.ToByte(0), System.Convert.ToByte(0), "金額2", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_金額21", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, System.Convert.ToByte(0), System.Convert.ToByte(0), "金額2", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_金額3", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, System.Convert.ToByte(0), System.Convert.ToByte(0), "金額3", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_金額31", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, System.Convert.ToByte(0), System.Convert.ToByte(0), "金額3", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_金額4", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, System.Convert.ToByte(0), System.Convert.ToByte(0), "金額4", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_金額41", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, System.Convert.ToByte(0), System.Convert.ToByte(0), "金額4", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_金額5", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, System.Convert.ToByte(0), System.Convert.ToByte(0), "金額5", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_金額51", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, System.Convert.ToByte(0), System.Convert.ToByte(0), "金額5", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_金額6", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, System.Convert.ToByte(0), System.Convert.ToByte(0), "金額6", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_金額61", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, System.Convert.ToByte(0), System.Convert.ToByte(0), "金額6", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_金額7", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, System.Convert.ToByte(0), System.Convert.ToByte(0), "金額7", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_金額71", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, System.Convert.ToByte(0), System.Convert.ToByte(0), "金額7", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_金額8", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, System.Convert.ToByte(0), System.Convert.ToByte(0), "金額8", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_金額81", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, System.Convert.ToByte(0), System.Convert.ToByte(0), "金額8", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_金額9", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, System.Convert.ToByte(0), System.Convert.ToByte(0), "金額9", System.Data.DataRowVersion.Original, Nothing))
        OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_金額91", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, System.Convert.ToByte(0), System.Convert.ToByte(0), "金額9", System.Data.DataRowVersion.Original, Nothing))
        '
        'DataView5
        '
        DataView5.Table = Me.dsManagePlan.TABLE5
        '
        'Label54
        '
        Label54.ImeMode = ImeMode.NoControl
        Label54.Location = New System.Drawing.Point(364, 288)
        Label54.Name = "Label54"
        HelpProvider1.SetShowHelp(Label54, False)
        Label54.Size = New System.Drawing.Size(16, 20)
        Label54.TabIndex = 0
        Label54.Text = "円"
        Label54.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label55
        '
        Label55.ImeMode = ImeMode.NoControl
        Label55.Location = New System.Drawing.Point(364, 360)
        Label55.Name = "Label55"
        HelpProvider1.SetShowHelp(Label55, False)
        Label55.Size = New System.Drawing.Size(16, 20)
        Label55.TabIndex = 0
        Label55.Text = "円"
        Label55.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label56
        '
        Label56.ImeMode = ImeMode.NoControl
        Label56.Location = New System.Drawing.Point(364, 432)
        Label56.Name = "Label56"
        HelpProvider1.SetShowHelp(Label56, False)
        Label56.Size = New System.Drawing.Size(16, 20)
        Label56.TabIndex = 0
        Label56.Text = "円"
        Label56.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'odaManagePlan9
        '
        odaManagePlan9.DeleteCommand = OleDbDeleteCommand4
        odaManagePlan9.InsertCommand = OleDbInsertCommand4
        odaManagePlan9.SelectCommand = OleDbSelectCommand4
    End Sub
#End Region
	
End Class
