Partial Public Class PrintForm
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart5()
        '
        'OleDbInsertCommand4
        '
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("保険料施設2", System.Data.OleDb.OleDbType.[Double], 0, "保険料施設2"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("保険料住宅3", System.Data.OleDb.OleDbType.[Double], 0, "保険料住宅3"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("保険料施設3", System.Data.OleDb.OleDbType.[Double], 0, "保険料施設3"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("保険料住宅4", System.Data.OleDb.OleDbType.[Double], 0, "保険料住宅4"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("保険料施設4", System.Data.OleDb.OleDbType.[Double], 0, "保険料施設4"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("保険料住宅5", System.Data.OleDb.OleDbType.[Double], 0, "保険料住宅5"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("保険料施設5", System.Data.OleDb.OleDbType.[Double], 0, "保険料施設5"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("保険料住宅6", System.Data.OleDb.OleDbType.[Double], 0, "保険料住宅6"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("保険料施設6", System.Data.OleDb.OleDbType.[Double], 0, "保険料施設6"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("保険料住宅7", System.Data.OleDb.OleDbType.[Double], 0, "保険料住宅7"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("保険料施設7", System.Data.OleDb.OleDbType.[Double], 0, "保険料施設7"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("保険料住宅8", System.Data.OleDb.OleDbType.[Double], 0, "保険料住宅8"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("保険料施設8", System.Data.OleDb.OleDbType.[Double], 0, "保険料施設8"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("保険料住宅9", System.Data.OleDb.OleDbType.[Double], 0, "保険料住宅9"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("保険料施設9", System.Data.OleDb.OleDbType.[Double], 0, "保険料施設9"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("保険料住宅10", System.Data.OleDb.OleDbType.[Double], 0, "保険料住宅10"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("保険料施設10", System.Data.OleDb.OleDbType.[Double], 0, "保険料施設10"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("保険料住宅11", System.Data.OleDb.OleDbType.[Double], 0, "保険料住宅11"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("保険料施設11", System.Data.OleDb.OleDbType.[Double], 0, "保険料施設11"))
        '
        'OleDbSelectCommand4
        '
        Me.OleDbSelectCommand4.CommandText = "SELECT [Index], 印紙税1, 印紙税2, 印紙税3, 印紙税4, 保険料住宅1, 保険料施設1, 保険料住宅2, 保険料施" & _
    "設2, 保険料住宅3, 保険料施設3, 保険料住宅4, 保険料施設4, 保険料住宅5, 保険料施設5, 保険料" & _
    "住宅6, 保険料施設6, 保険料住宅7, 保険料施設7, 保険料住宅8, 保険料施設8, 保険料住宅9, 保険" & _
    "料施設9, 保険料住宅10, 保険料施設10, 保険料住宅11, 保険料施設11 FROM TABLE4"
        Me.OleDbSelectCommand4.Connection = Me.ocnManagePlan
        '
        'OleDbUpdateCommand4
        '
        Me.OleDbUpdateCommand4.CommandText = "UPDATE TABLE4 SET [Index] = ?, 印紙税1 = ?, 印紙税2 = ?, 印紙税3 = ?, 印紙税4 = ?, 保険料住宅1" & _
    " = ?, 保険料施設1 = ?, 保険料住宅2 = ?, 保険料施設2 = ?, 保険料住宅3 = ?, 保険料施設3 = ?" & _
    ", 保険料住宅4 = ?, 保険料施設4 = ?, 保険料住宅5 = ?, 保険料施設5 = ?, 保険料住宅6 = ?, 保険料施設" & _
    "6 = ?, 保険料住宅7 = ?, 保険料施設7 = ?, 保険料住宅8 = ?, 保険料施設8 = ?, 保険料住宅9 = ?, 保" & _
    "険料施設9 = ?, 保険料住宅10 = ?, 保険料施設10 = ?, 保険料住宅11 = ?, 保険料施設11 = ? WH" & _
    "ERE ([Index] = ?) AND (保険料住宅1 = ? OR ? IS NULL AND 保険料住宅1 IS NULL) AND (保険料住宅10 =" & _
    " ? OR ? IS NULL AND 保険料住宅10 IS NULL) AND (保険料住宅11 = ? OR ? IS NULL AND 保険料住宅11 IS" & _
    " NULL) AND (保険料住宅2 = ? OR ? IS NULL AND 保険料住宅2 IS NULL) AND (保険料住宅3 = ? OR ? IS N" & _
    "ULL AND 保険料住宅3 IS NULL) AND (保険料住宅4 = ? OR ? IS NULL AND 保険料住宅4 IS NULL) AND (保険料" & _
    "住宅5 = ? OR ? IS NULL AND 保険料住宅5 IS NULL) AND (保険料住宅6 = ? OR ? IS NULL AND 保険料住宅6" & _
    " IS NULL) AND (保険料住宅7 = ? OR ? IS NULL AND 保険料住宅7 IS NULL) AND (保険料住宅8 = ? OR ? IS" & _
    " NULL AND 保険料住宅8 IS NULL) AND (保険料住宅9 = ? OR ? IS NULL AND 保険料住宅9 IS NULL) AND (保" & _
    "険料施設1 = ? OR ? IS NULL AND 保険料施設1 IS NULL) AND (保険料施設10 = ? OR ? IS NULL AND 保険料" & _
    "施設10 IS NULL) AND (保険料施設11 = ? OR ? IS NULL AND 保険料施設11 IS NULL) AND (保険料施設2 = ?" & _
    " OR ? IS NULL AND 保険料施設2 IS NULL) AND (保険料施設3 = ? OR ? IS NULL AND 保険料施設3 IS NULL)" & _
    " AND (保険料施設4 = ? OR ? IS NULL AND 保険料施設4 IS NULL) AND (保険料施設5 = ? OR ? IS NULL AN" & _
    "D 保険料施設5 IS NULL) AND (保険料施設6 = ? OR ? IS NULL AND 保険料施設6 IS NULL) AND (保険料施設" & _
    "7 = ? OR ? IS NULL AND 保険料施設7 IS NULL) AND (保険料施設8 = ? OR ? IS NULL AND 保険料施設8 IS " & _
    "NULL) AND (保険料施設9 = ? OR ? IS NULL AND 保険料施設9 IS NULL) AND (印紙税1 = ? OR ? IS NULL AN" & _
    "D 印紙税1 IS NULL) AND (印紙税2 = ? OR ? IS NULL AND 印紙税2 IS NULL) AND (印紙税3 = ? OR ? IS N" & _
    "ULL AND 印紙税3 IS NULL) AND (印紙税4 = ? OR ? IS NULL AND 印紙税4 IS NULL)"
        Me.OleDbUpdateCommand4.Connection = Me.ocnManagePlan
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Index", System.Data.OleDb.OleDbType.[Integer], 0, "Index"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("印紙税1", System.Data.OleDb.OleDbType.[Double], 0, "印紙税1"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("印紙税2", System.Data.OleDb.OleDbType.[Double], 0, "印紙税2"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("印紙税3", System.Data.OleDb.OleDbType.[Double], 0, "印紙税3"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("印紙税4", System.Data.OleDb.OleDbType.[Double], 0, "印紙税4"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("保険料住宅1", System.Data.OleDb.OleDbType.[Double], 0, "保険料住宅1"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("保険料施設1", System.Data.OleDb.OleDbType.[Double], 0, "保険料施設1"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("保険料住宅2", System.Data.OleDb.OleDbType.[Double], 0, "保険料住宅2"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("保険料施設2", System.Data.OleDb.OleDbType.[Double], 0, "保険料施設2"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("保険料住宅3", System.Data.OleDb.OleDbType.[Double], 0, "保険料住宅3"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("保険料施設3", System.Data.OleDb.OleDbType.[Double], 0, "保険料施設3"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("保険料住宅4", System.Data.OleDb.OleDbType.[Double], 0, "保険料住宅4"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("保険料施設4", System.Data.OleDb.OleDbType.[Double], 0, "保険料施設4"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("保険料住宅5", System.Data.OleDb.OleDbType.[Double], 0, "保険料住宅5"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("保険料施設5", System.Data.OleDb.OleDbType.[Double], 0, "保険料施設5"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("保険料住宅6", System.Data.OleDb.OleDbType.[Double], 0, "保険料住宅6"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("保険料施設6", System.Data.OleDb.OleDbType.[Double], 0, "保険料施設6"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("保険料住宅7", System.Data.OleDb.OleDbType.[Double], 0, "保険料住宅7"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("保険料施設7", System.Data.OleDb.OleDbType.[Double], 0, "保険料施設7"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("保険料住宅8", System.Data.OleDb.OleDbType.[Double], 0, "保険料住宅8"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("保険料施設8", System.Data.OleDb.OleDbType.[Double], 0, "保険料施設8"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("保険料住宅9", System.Data.OleDb.OleDbType.[Double], 0, "保険料住宅9"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("保険料施設9", System.Data.OleDb.OleDbType.[Double], 0, "保険料施設9"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("保険料住宅10", System.Data.OleDb.OleDbType.[Double], 0, "保険料住宅10"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("保険料施設10", System.Data.OleDb.OleDbType.[Double], 0, "保険料施設10"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("保険料住宅11", System.Data.OleDb.OleDbType.[Double], 0, "保険料住宅11"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("保険料施設11", System.Data.OleDb.OleDbType.[Double], 0, "保険料施設11"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Index", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Index", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_保険料住宅1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "保険料住宅1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_保険料住宅11", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "保険料住宅1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_保険料住宅10", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "保険料住宅10", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_保険料住宅101", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "保険料住宅10", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_保険料住宅111", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "保険料住宅11", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_保険料住宅112", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "保険料住宅11", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_保険料住宅2", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "保険料住宅2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_保険料住宅21", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "保険料住宅2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_保険料住宅3", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "保険料住宅3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_保険料住宅31", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "保険料住宅3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_保険料住宅4", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "保険料住宅4", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_保険料住宅41", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "保険料住宅4", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_保険料住宅5", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "保険料住宅5", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_保険料住宅51", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "保険料住宅5", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_保険料住宅6", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "保険料住宅6", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_保険料住宅61", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "保険料住宅6", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_保険料住宅7", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "保険料住宅7", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_保険料住宅71", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "保険料住宅7", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_保険料住宅8", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "保険料住宅8", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_保険料住宅81", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "保険料住宅8", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_保険料住宅9", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "保険料住宅9", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_保険料住宅91", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "保険料住宅9", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_保険料施設1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "保険料施設1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_保険料施設11", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "保険料施設1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_保険料施設10", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "保険料施設10", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_保険料施設101", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "保険料施設10", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_保険料施設111", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "保険料施設11", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_保険料施設112", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "保険料施設11", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_保険料施設2", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "保険料施設2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_保険料施設21", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "保険料施設2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_保険料施設3", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "保険料施設3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_保険料施設31", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "保険料施設3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_保険料施設4", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "保険料施設4", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_保険料施設41", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "保険料施設4", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_保険料施設5", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "保険料施設5", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_保険料施設51", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "保険料施設5", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_保険料施設6", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "保険料施設6", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_保険料施設61", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "保険料施設6", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_保険料施設7", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "保険料施設7", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_保険料施設71", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "保険料施設7", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_保険料施設8", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "保険料施設8", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_保険料施設81", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "保険料施設8", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_保険料施設9", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "保険料施設9", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_保険料施設91", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "保険料施設9", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_印紙税1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "印紙税1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_印紙税11", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "印紙税1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_印紙税2", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "印紙税2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_印紙税21", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "印紙税2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_印紙税3", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "印紙税3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_印紙税31", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "印紙税3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_印紙税4", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "印紙税4", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_印紙税41", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "印紙税4", System.Data.DataRowVersion.Original, Nothing))
        '
        'odaManagePlan5
        '
        Me.odaManagePlan5.DeleteCommand = Me.OleDbDeleteCommand5
        Me.odaManagePlan5.InsertCommand = Me.OleDbInsertCommand5
        Me.odaManagePlan5.SelectCommand = Me.OleDbSelectCommand5
        Me.odaManagePlan5.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "TABLE5", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("Index", "Index"), New System.Data.Common.DataColumnMapping("摘要1", "摘要1"), New System.Data.Common.DataColumnMapping("金額1", "金額1"), New System.Data.Common.DataColumnMapping("摘要2", "摘要2"), New System.Data.Common.DataColumnMapping("金額2", "金額2"), New System.Data.Common.DataColumnMapping("摘要3", "摘要3"), New System.Data.Common.DataColumnMapping("金額3", "金額3"), New System.Data.Common.DataColumnMapping("摘要4", "摘要4"), New System.Data.Common.DataColumnMapping("金額4", "金額4"), New System.Data.Common.DataColumnMapping("摘要5", "摘要5"), New System.Data.Common.DataColumnMapping("金額5", "金額5"), New System.Data.Common.DataColumnMapping("摘要6", "摘要6"), New System.Data.Common.DataColumnMapping("金額6", "金額6"), New System.Data.Common.DataColumnMapping("摘要7", "摘要7"), New System.Data.Common.DataColumnMapping("金額7", "金額7"), New System.Data.Common.DataColumnMapping("摘要8", "摘要8"), New System.Data.Common.DataColumnMapping("金額8", "金額8"), New System.Data.Common.DataColumnMapping("摘要9", "摘要9"), New System.Data.Common.DataColumnMapping("金額9", "金額9"), New System.Data.Common.DataColumnMapping("摘要10", "摘要10"), New System.Data.Common.DataColumnMapping("金額10", "金額10"), New System.Data.Common.DataColumnMapping("出費項目11", "出費項目11"), New System.Data.Common.DataColumnMapping("摘要11", "摘要11"), New System.Data.Common.DataColumnMapping("金額11", "金額11"), New System.Data.Common.DataColumnMapping("出費項目12", "出費項目12"), New System.Data.Common.DataColumnMapping("摘要12", "摘要12"), New System.Data.Common.DataColumnMapping("金額12", "金額12"), New System.Data.Common.DataColumnMapping("出費項目13", "出費項目13"), New System.Data.Common.DataColumnMapping("摘要13", "摘要13"), New System.Data.Common.DataColumnMapping("金額13", "金額13"), New System.Data.Common.DataColumnMapping("出費項目14", "出費項目14"), New System.Data.Common.DataColumnMapping("摘要14", "摘要14"), New System.Data.Common.DataColumnMapping("金額14", "金額14")})})
        Me.odaManagePlan5.UpdateCommand = Me.OleDbUpdateCommand5
        '
        'OleDbDeleteCommand5
        '
        Me.OleDbDeleteCommand5.CommandText = "DELETE FROM TABLE5 WHERE ([Index] = ?) AND (出費項目11 = ? OR ? IS NULL AND 出費項目11 IS NUL" & _
    "L) AND (出費項目12 = ? OR ? IS NULL AND 出費項目12 IS NULL) AND (出費項目13 = ? OR ? IS NULL A" & _
    "ND 出費項目13 IS NULL) AND (出費項目14 = ? OR ? IS NULL AND 出費項目14 IS NULL) AND (摘要1 = ?" & _
    " OR ? IS NULL AND 摘要1 IS NULL) AND (摘要10 = ? OR ? IS NULL AND 摘要10 IS NULL) AND (摘要11 =" & _
    " ? OR ? IS NULL AND 摘要11 IS NULL) AND (摘要12 = ? OR ? IS NULL AND 摘要12 IS NULL) AND (摘要13" & _
    " = ? OR ? IS NULL AND 摘要13 IS NULL) AND (摘要14 = ? OR ? IS NULL AND 摘要14 IS NULL) AND (摘要" & _
    "2 = ? OR ? IS NULL AND 摘要2 IS NULL) AND (摘要3 = ? OR ? IS NULL AND 摘要3 IS NULL) AND (摘要4 " & _
    "= ? OR ? IS NULL AND 摘要4 IS NULL) AND (摘要5 = ? OR ? IS NULL AND 摘要5 IS NULL) AND (摘要6 = " & _
    "? OR ? IS NULL AND 摘要6 IS NULL) AND (摘要7 = ? OR ? IS NULL AND 摘要7 IS NULL) AND (摘要8 = ?" & _
    " OR ? IS NULL AND 摘要8 IS NULL) AND (摘要9 = ? OR ? IS NULL AND 摘要9 IS NULL) AND (金額1 = ? O" & _
    "R ? IS NULL AND 金額1 IS NULL) AND (金額10 = ? OR ? IS NULL AND 金額10 IS NULL) AND (金額11 = ?" & _
    " OR ? IS NULL AND 金額11 IS NULL) AND (金額12 = ? OR ? IS NULL AND 金額12 IS NULL) AND (金額13 =" & _
    " ? OR ? IS NULL AND 金額13 IS NULL) AND (金額14 = ? OR ? IS NULL AND 金額14 IS NULL) AND (金額2 " & _
    "= ? OR ? IS NULL AND 金額2 IS NULL) AND (金額3 = ? OR ? IS NULL AND 金額3 IS NULL) AND (金額4 = ?" & _
    " OR ? IS NULL AND 金額4 IS NULL) AND (金額5 = ? OR ? IS NULL AND 金額5 IS NULL) AND (金額6 = ? O" & _
    "R ? IS NULL AND 金額6 IS NULL) AND (金額7 = ? OR ? IS NULL AND 金額7 IS NULL) AND (金額8 = ? OR " & _
    "? IS NULL AND 金額8 IS NULL) AND (金額9 = ? OR ? IS NULL AND 金額9 IS NULL)"
        Me.OleDbDeleteCommand5.Connection = Me.ocnManagePlan
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Index", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Index", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_出費項目11", System.Data.OleDb.OleDbType.VarWChar, 24, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "出費項目11", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_出費項目111", System.Data.OleDb.OleDbType.VarWChar, 24, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "出費項目11", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_出費項目12", System.Data.OleDb.OleDbType.VarWChar, 24, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "出費項目12", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_出費項目121", System.Data.OleDb.OleDbType.VarWChar, 24, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "出費項目12", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_出費項目13", System.Data.OleDb.OleDbType.VarWChar, 24, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "出費項目13", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_出費項目131", System.Data.OleDb.OleDbType.VarWChar, 24, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "出費項目13", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_出費項目14", System.Data.OleDb.OleDbType.VarWChar, 24, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "出費項目14", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_出費項目141", System.Data.OleDb.OleDbType.VarWChar, 24, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "出費項目14", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_摘要1", System.Data.OleDb.OleDbType.VarWChar, 24, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "摘要1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_摘要11", System.Data.OleDb.OleDbType.VarWChar, 24, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "摘要1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_摘要10", System.Data.OleDb.OleDbType.VarWChar, 24, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "摘要10", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_摘要101", System.Data.OleDb.OleDbType.VarWChar, 24, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "摘要10", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_摘要111", System.Data.OleDb.OleDbType.VarWChar, 24, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "摘要11", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_摘要112", System.Data.OleDb.OleDbType.VarWChar, 24, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "摘要11", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_摘要12", System.Data.OleDb.OleDbType.VarWChar, 24, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "摘要12", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_摘要121", System.Data.OleDb.OleDbType.VarWChar, 24, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "摘要12", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_摘要13", System.Data.OleDb.OleDbType.VarWChar, 24, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "摘要13", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_摘要131", System.Data.OleDb.OleDbType.VarWChar, 24, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "摘要13", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_摘要14", System.Data.OleDb.OleDbType.VarWChar, 24, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "摘要14", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_摘要141", System.Data.OleDb.OleDbType.VarWChar, 24, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "摘要14", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_摘要2", System.Data.OleDb.OleDbType.VarWChar, 24, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "摘要2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_摘要21", System.Data.OleDb.OleDbType.VarWChar, 24, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "摘要2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_摘要3", System.Data.OleDb.OleDbType.VarWChar, 24, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "摘要3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_摘要31", System.Data.OleDb.OleDbType.VarWChar, 24, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "摘要3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_摘要4", System.Data.OleDb.OleDbType.VarWChar, 24, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "摘要4", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_摘要41", System.Data.OleDb.OleDbType.VarWChar, 24, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "摘要4", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_摘要5", System.Data.OleDb.OleDbType.VarWChar, 24, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "摘要5", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_摘要51", System.Data.OleDb.OleDbType.VarWChar, 24, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "摘要5", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_摘要6", System.Data.OleDb.OleDbType.VarWChar, 24, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "摘要6", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_摘要61", System.Data.OleDb.OleDbType.VarWChar, 24, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "摘要6", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_摘要7", System.Data.OleDb.OleDbType.VarWChar, 24, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "摘要7", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_摘要71", System.Data.OleDb.OleDbType.VarWChar, 24, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "摘要7", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_摘要8", System.Data.OleDb.OleDbType.VarWChar, 24, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "摘要8", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_摘要81", System.Data.OleDb.OleDbType.VarWChar, 24, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "摘要8", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_摘要9", System.Data.OleDb.OleDbType.VarWChar, 24, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "摘要9", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_摘要91", System.Data.OleDb.OleDbType.VarWChar, 24, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "摘要9", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_金額1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "金額1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_金額11", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "金額1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_金額10", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "金額10", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_金額101", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "金額10", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_金額111", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "金額11", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_金額112", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "金額11", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_金額12", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "金額12", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_金額121", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "金額12", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_金額13", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "金額13", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_金額131", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "金額13", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_金額14", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "金額14", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_金額141", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "金額14", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_金額2", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "金額2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_金額21", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "金額2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_金額3", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "金額3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_金額31", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "金額3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_金額4", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "金額4", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_金額41", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "金額4", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_金額5", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "金額5", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_金額51", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "金額5", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_金額6", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "金額6", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_金額61", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "金額6", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_金額7", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "金額7", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_金額71", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "金額7", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_金額8", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "金額8", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_金額81", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "金額8", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_金額9", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "金額9", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_金額91", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "金額9", System.Data.DataRowVersion.Original, Nothing))
        '
        'OleDbInsertCommand5
        '
        Me.OleDbInsertCommand5.CommandText = "INSERT INTO TABLE5([Index], 摘要1, 金額1, 摘要2, 金額2, 摘要3, 金額3, 摘要4, 金額4, 摘要5, 金額" & _
    "5, 摘要6, 金額6, 摘要7, 金額7, 摘要8, 金額8, 摘要9, 金額9, 摘要10, 金額10, 出費項目11, 摘要11," & _
    " 金額11, 出費項目12, 摘要12, 金額12, 出費項目13, 摘要13, 金額13, 出費項目14, 摘要14, 金額14)" & _
    " VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?" & _
    ", ?, ?, ?, ?)"
        Me.OleDbInsertCommand5.Connection = Me.ocnManagePlan
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Index", System.Data.OleDb.OleDbType.[Integer], 0, "Index"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("摘要1", System.Data.OleDb.OleDbType.VarWChar, 24, "摘要1"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("金額1", System.Data.OleDb.OleDbType.[Double], 0, "金額1"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("摘要2", System.Data.OleDb.OleDbType.VarWChar, 24, "摘要2"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("金額2", System.Data.OleDb.OleDbType.[Double], 0, "金額2"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("摘要3", System.Data.OleDb.OleDbType.VarWChar, 24, "摘要3"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("金額3", System.Data.OleDb.OleDbType.[Double], 0, "金額3"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("摘要4", System.Data.OleDb.OleDbType.VarWChar, 24, "摘要4"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("金額4", System.Data.OleDb.OleDbType.[Double], 0, "金額4"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("摘要5", System.Data.OleDb.OleDbType.VarWChar, 24, "摘要5"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("金額5", System.Data.OleDb.OleDbType.[Double], 0, "金額5"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("摘要6", System.Data.OleDb.OleDbType.VarWChar, 24, "摘要6"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("金額6", System.Data.OleDb.OleDbType.[Double], 0, "金額6"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("摘要7", System.Data.OleDb.OleDbType.VarWChar, 24, "摘要7"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("金額7", System.Data.OleDb.OleDbType.[Double], 0, "金額7"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("摘要8", System.Data.OleDb.OleDbType.VarWChar, 24, "摘要8"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("金額8", System.Data.OleDb.OleDbType.[Double], 0, "金額8"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("摘要9", System.Data.OleDb.OleDbType.VarWChar, 24, "摘要9"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("金額9", System.Data.OleDb.OleDbType.[Double], 0, "金額9"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("摘要10", System.Data.OleDb.OleDbType.VarWChar, 24, "摘要10"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("金額10", System.Data.OleDb.OleDbType.[Double], 0, "金額10"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("出費項目11", System.Data.OleDb.OleDbType.VarWChar, 24, "出費項目11"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("摘要11", System.Data.OleDb.OleDbType.VarWChar, 24, "摘要11"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("金額11", System.Data.OleDb.OleDbType.[Double], 0, "金額11"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("出費項目12", System.Data.OleDb.OleDbType.VarWChar, 24, "出費項目12"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("摘要12", System.Data.OleDb.OleDbType.VarWChar, 24, "摘要12"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("金額12", System.Data.OleDb.OleDbType.[Double], 0, "金額12"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("出費項目13", System.Data.OleDb.OleDbType.VarWChar, 24, "出費項目13"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("摘要13", System.Data.OleDb.OleDbType.VarWChar, 24, "摘要13"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("金額13", System.Data.OleDb.OleDbType.[Double], 0, "金額13"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("出費項目14", System.Data.OleDb.OleDbType.VarWChar, 24, "出費項目14"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("摘要14", System.Data.OleDb.OleDbType.VarWChar, 24, "摘要14"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("金額14", System.Data.OleDb.OleDbType.[Double], 0, "金額14"))
        '
        'OleDbSelectCommand5
        '
        Me.OleDbSelectCommand5.CommandText = "SELECT [Index], 摘要1, 金額1, 摘要2, 金額2, 摘要3, 金額3, 摘要4, 金額4, 摘要5, 金額5, 摘要6, 金額6, 摘要7, 金額7, 摘要8, 金額8, 摘要9, 金額9, 摘要10, 金額10, 出費項目11, 摘" & _
    "要11, 金額11, 出費項目12, 摘要12, 金額12, 出費項目13, 摘要13, 金額13, 出費項目14, 摘要14, 金額14 FR" & _
    "OM TABLE5"
        Me.OleDbSelectCommand5.Connection = Me.ocnManagePlan
        '
        'OleDbUpdateCommand5
        '
        Me.OleDbUpdateCommand5.CommandText = "UPDATE TABLE5 SET [Index] = ?, 摘要1 = ?, 金額1 = ?, 摘要2 = ?, 金額2 = ?, 摘要3 = ?, 金額3 = ?" & _
    ", 摘要4 = ?, 金額4 = ?, 摘要5 = ?, 金額5 = ?, 摘要6 = ?, 金額6 = ?, 摘要7 = ?, 金額7 = ?, 摘要" & _
    "8 = ?, 金額8 = ?, 摘要9 = ?, 金額9 = ?, 摘要10 = ?, 金額10 = ?, 出費項目11 = ?, 摘要11 = ?, 金額" & _
    "11 = ?, 出費項目12 = ?, 摘要12 = ?, 金額12 = ?, 出費項目13 = ?, 摘要13 = ?, 金額13 = ?, 出費項" & _
    "目14 = ?, 摘要14 = ?, 金額14 = ? WHERE ([Index] = ?) AND (出費項目11 = ? OR ? IS NULL AND 出費項" & _
    "目11 IS NULL) AND (出費項目12 = ? OR ? IS NULL AND 出費項目12 IS NULL) AND (出費項目13 = ? OR ?" & _
    " IS NULL AND 出費項目13 IS NULL) AND (出費項目14 = ? OR ? IS NULL AND 出費項目14 IS NULL) AND (摘" & _
    "要1 = ? OR ? IS NULL AND 摘要1 IS NULL) AND (摘要10 = ? OR ? IS NULL AND 摘要10 IS NULL) AND (摘" & _
    "要11 = ? OR ? IS NULL AND 摘要11 IS NULL) AND (摘要12 = ? OR ? IS NULL AND 摘要12 IS NULL) AND " & _
    "(摘要13 = ? OR ? IS NULL AND 摘要13 IS NULL) AND (摘要14 = ? OR ? IS NULL AND 摘要14 IS NULL) A" & _
    "ND (摘要2 = ? OR ? IS NULL AND 摘要2 IS NULL) AND (摘要3 = ? OR ? IS NULL AND 摘要3 IS NULL) AND" & _
    " (摘要4 = ? OR ? IS NULL AND 摘要4 IS NULL) AND (摘要5 = ? OR ? IS NULL AND 摘要5 IS NULL) AND " & _
    "(摘要6 = ? OR ? IS NULL AND 摘要6 IS NULL) AND (摘要7 = ? OR ? IS NULL AND 摘要7 IS NULL) AND (" & _
    "摘要8 = ? OR ? IS NULL AND 摘要8 IS NULL) AND (摘要9 = ? OR ? IS NULL AND 摘要9 IS NULL) AND (金" & _
    "額1 = ? OR ? IS NULL AND 金額1 IS NULL) AND (金額10 = ? OR ? IS NULL AND 金額10 IS NULL) AND (金" & _
    "額11 = ? OR ? IS NULL AND 金額11 IS NULL) AND (金額12 = ? OR ? IS NULL AND 金額12 IS NULL) AND " & _
    "(金額13 = ? OR ? IS NULL AND 金額13 IS NULL) AND (金額14 = ? OR ? IS NULL AND 金額14 IS NULL) AN" & _
    "D (金額2 = ? OR ? IS NULL AND 金額2 IS NULL) AND (金額3 = ? OR ? IS NULL AND 金額3 IS NULL) AND (" & _
    "金額4 = ? OR ? IS NULL AND 金額4 IS NULL) AND (金額5 = ? OR ? IS NULL AND 金額5 IS NULL) AND (金" & _
    "額6 = ? OR ? IS NULL AND 金額6 IS NULL) AND (金額7 = ? OR ? IS NULL AND 金額7 IS NULL) AND (金額8" & _
    " = ? OR ? IS NULL AND 金額8 IS NULL) AND (金額9 = ? OR ? IS NULL AND 金額9 IS NULL)"
        Me.OleDbUpdateCommand5.Connection = Me.ocnManagePlan
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Index", System.Data.OleDb.OleDbType.[Integer], 0, "Index"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("摘要1", System.Data.OleDb.OleDbType.VarWChar, 24, "摘要1"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("金額1", System.Data.OleDb.OleDbType.[Double], 0, "金額1"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("摘要2", System.Data.OleDb.OleDbType.VarWChar, 24, "摘要2"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("金額2", System.Data.OleDb.OleDbType.[Double], 0, "金額2"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("摘要3", System.Data.OleDb.OleDbType.VarWChar, 24, "摘要3"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("金額3", System.Data.OleDb.OleDbType.[Double], 0, "金額3"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("摘要4", System.Data.OleDb.OleDbType.VarWChar, 24, "摘要4"))

    End Sub

End Class
