Partial Public Class DeleteDB
    Inherits System.Windows.Forms.Form

    Friend WithEvents OleDbDeleteCommand9 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand2 As System.Data.OleDb.OleDbCommand
End Class

Partial Public Class DeleteDB

    Private components As System.ComponentModel.IContainer
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ocnManagePlan As System.Data.OleDb.OleDbConnection
    Friend WithEvents OleDbSelectCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand4 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand4 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand4 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand4 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand5 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand5 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand5 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand5 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand6 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand6 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand6 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand6 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand7 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand7 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand7 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand7 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand8 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand8 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand8 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand8 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand9 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand9 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand9 As System.Data.OleDb.OleDbCommand

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.dsManagePlan = New ManagePlan.dsManagePlan
        Me.ocnManagePlan = New System.Data.OleDb.OleDbConnection
        Me.odaManagePlan3 = New System.Data.OleDb.OleDbDataAdapter
        Me.odaManagePlan4 = New System.Data.OleDb.OleDbDataAdapter
        Me.odaManagePlan5 = New System.Data.OleDb.OleDbDataAdapter
        Me.odaManagePlan6 = New System.Data.OleDb.OleDbDataAdapter
        Me.odaManagePlan7 = New System.Data.OleDb.OleDbDataAdapter
        Me.odaManagePlan8 = New System.Data.OleDb.OleDbDataAdapter
        Me.odaManagePlan9 = New System.Data.OleDb.OleDbDataAdapter
        Me.odaManagePlan1 = New System.Data.OleDb.OleDbDataAdapter
        Me.odaManagePlan2 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbSelectCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDeleteCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand2 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand2 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand2 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDeleteCommand2 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand3 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand3 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand3 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDeleteCommand3 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand4 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand4 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand4 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDeleteCommand4 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand5 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand5 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand5 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDeleteCommand5 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand6 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand6 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand6 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDeleteCommand6 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand7 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand7 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand7 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDeleteCommand7 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand8 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand8 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand8 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDeleteCommand8 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand9 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand9 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand9 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDeleteCommand9 = New System.Data.OleDb.OleDbCommand
        CType(Me.dsManagePlan, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.SystemColors.Control
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Button1.Location = New System.Drawing.Point(96, 104)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(88, 28)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "削除"
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.SystemColors.Control
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Button2.Location = New System.Drawing.Point(216, 104)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(88, 28)
        Me.Button2.TabIndex = 1
        Me.Button2.Text = "いいえ"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Label1.Location = New System.Drawing.Point(24, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(352, 24)
        Me.Label1.Text = "選択されている物件を削除しますか？"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Label2.Location = New System.Drawing.Point(24, 56)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(352, 24)
        Me.Label2.Text = "この物件に関する全てのデータが削除されます。"
        '
        'dsManagePlan
        '
        Me.dsManagePlan.DataSetName = "dsManagePlan"
        Me.dsManagePlan.Locale = New System.Globalization.CultureInfo("ja-JP")
        '
        'ocnManagePlan
        '
        Me.ocnManagePlan.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=data\ManagePlan.mdb"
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
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅工事費1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅工事費1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅工事費11", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅工事費1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅工事費10", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅工事費10", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅工事費101", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅工事費10", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅工事費111", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅工事費11", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅工事費112", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅工事費11", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅工事費2", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅工事費2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅工事費21", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅工事費2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅工事費3", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅工事費3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅工事費31", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅工事費3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅工事費4", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅工事費4", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅工事費41", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅工事費4", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅工事費5", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅工事費5", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅工事費51", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅工事費5", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅工事費6", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅工事費6", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅工事費61", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅工事費6", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅工事費7", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅工事費7", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅工事費71", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅工事費7", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅工事費8", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅工事費8", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅工事費81", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅工事費8", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅工事費9", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅工事費9", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅工事費91", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅工事費9", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅延べ面積", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅延べ面積", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅延べ面積1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅延べ面積", System.Data.DataRowVersion.Original, Nothing))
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
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_施設工事費1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "施設工事費1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_施設工事費11", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "施設工事費1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_施設工事費10", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "施設工事費10", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_施設工事費101", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "施設工事費10", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_施設工事費111", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "施設工事費11", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_施設工事費112", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "施設工事費11", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_施設工事費2", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "施設工事費2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_施設工事費21", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "施設工事費2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_施設工事費3", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "施設工事費3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_施設工事費31", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "施設工事費3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_施設工事費4", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "施設工事費4", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_施設工事費41", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "施設工事費4", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_施設工事費5", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "施設工事費5", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_施設工事費51", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "施設工事費5", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_施設工事費6", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "施設工事費6", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_施設工事費61", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "施設工事費6", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_施設工事費7", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "施設工事費7", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_施設工事費71", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "施設工事費7", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_施設工事費8", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "施設工事費8", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_施設工事費81", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "施設工事費8", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_施設工事費9", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "施設工事費9", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_施設工事費91", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "施設工事費9", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_施設延べ面積", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "施設延べ面積", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_施設延べ面積1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "施設延べ面積", System.Data.DataRowVersion.Original, Nothing))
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
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("施設工事費2", System.Data.OleDb.OleDbType.[Double], 0, "施設工事費2"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("備考2", System.Data.OleDb.OleDbType.VarWChar, 28, "備考2"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("住宅工事費3", System.Data.OleDb.OleDbType.[Double], 0, "住宅工事費3"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("施設工事費3", System.Data.OleDb.OleDbType.[Double], 0, "施設工事費3"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("備考3", System.Data.OleDb.OleDbType.VarWChar, 28, "備考3"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("住宅工事費4", System.Data.OleDb.OleDbType.[Double], 0, "住宅工事費4"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("施設工事費4", System.Data.OleDb.OleDbType.[Double], 0, "施設工事費4"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("備考4", System.Data.OleDb.OleDbType.VarWChar, 28, "備考4"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("住宅工事費5", System.Data.OleDb.OleDbType.[Double], 0, "住宅工事費5"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("施設工事費5", System.Data.OleDb.OleDbType.[Double], 0, "施設工事費5"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("備考5", System.Data.OleDb.OleDbType.VarWChar, 28, "備考5"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("住宅工事費6", System.Data.OleDb.OleDbType.[Double], 0, "住宅工事費6"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("施設工事費6", System.Data.OleDb.OleDbType.[Double], 0, "施設工事費6"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("備考6", System.Data.OleDb.OleDbType.VarWChar, 28, "備考6"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("住宅工事費7", System.Data.OleDb.OleDbType.[Double], 0, "住宅工事費7"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("施設工事費7", System.Data.OleDb.OleDbType.[Double], 0, "施設工事費7"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("備考7", System.Data.OleDb.OleDbType.VarWChar, 28, "備考7"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("住宅工事費8", System.Data.OleDb.OleDbType.[Double], 0, "住宅工事費8"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("施設工事費8", System.Data.OleDb.OleDbType.[Double], 0, "施設工事費8"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("備考8", System.Data.OleDb.OleDbType.VarWChar, 28, "備考8"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("住宅工事費9", System.Data.OleDb.OleDbType.[Double], 0, "住宅工事費9"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("施設工事費9", System.Data.OleDb.OleDbType.[Double], 0, "施設工事費9"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("備考9", System.Data.OleDb.OleDbType.VarWChar, 28, "備考9"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("工事項目10", System.Data.OleDb.OleDbType.VarWChar, 24, "工事項目10"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("住宅工事費10", System.Data.OleDb.OleDbType.[Double], 0, "住宅工事費10"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("施設工事費10", System.Data.OleDb.OleDbType.[Double], 0, "施設工事費10"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("備考10", System.Data.OleDb.OleDbType.VarWChar, 28, "備考10"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("工事項目11", System.Data.OleDb.OleDbType.VarWChar, 24, "工事項目11"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("住宅工事費11", System.Data.OleDb.OleDbType.[Double], 0, "住宅工事費11"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("施設工事費11", System.Data.OleDb.OleDbType.[Double], 0, "施設工事費11"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("備考11", System.Data.OleDb.OleDbType.VarWChar, 28, "備考11"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Index", System.Data.OleDb.OleDbType.Integer, 0, "Index"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("戸数", System.Data.OleDb.OleDbType.SmallInt, 0, "戸数"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("住宅延べ面積", System.Data.OleDb.OleDbType.[Double], 0, "住宅延べ面積"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("施設延べ面積", System.Data.OleDb.OleDbType.[Double], 0, "施設延べ面積"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("住宅工事費1", System.Data.OleDb.OleDbType.[Double], 0, "住宅工事費1"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("施設工事費1", System.Data.OleDb.OleDbType.[Double], 0, "施設工事費1"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("備考1", System.Data.OleDb.OleDbType.VarWChar, 28, "備考1"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("住宅工事費2", System.Data.OleDb.OleDbType.[Double], 0, "住宅工事費2"))
        '
        'OleDbSelectCommand3
        '
        Me.OleDbSelectCommand3.CommandText = "SELECT [Index], 戸数, 住宅延べ面積, 施設延べ面積, 住宅工事費1, 施設工事費1, 備考1," & _
        " 住宅工事費2, 施設工事費2, 備考2, 住宅工事費3, 施設工事費3, 備考3, 住宅工事費4, 施設工事費4, 備" & _
        "考4, 住宅工事費5, 施設工事費5, 備考5, 住宅工事費6, 施設工事費6, 備考6, 住宅工事費7, 施設工事費7" & _
        ", 備考7, 住宅工事費8, 施設工事費8, 備考8, 住宅工事費9, 施設工事費9, 備考9, 工事項目10, 住宅工事費10, 施設工事費10, 備考10, 工事項目11, 住宅工事費11, 施設工事費11, 備考11 F" & _
        "ROM TABLE3"
        Me.OleDbSelectCommand3.Connection = Me.ocnManagePlan
        '
        'OleDbUpdateCommand3
        '
        Me.OleDbUpdateCommand3.CommandText = "UPDATE TABLE3 SET [Index] = ?, 戸数 = ?, 住宅延べ面積 = ?, 施設延べ面積 = ?, 住宅工事費1 = ?, 施" & _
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
        Me.OleDbUpdateCommand3.Connection = Me.ocnManagePlan
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Index", System.Data.OleDb.OleDbType.[Integer], 0, "Index"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("戸数", System.Data.OleDb.OleDbType.SmallInt, 0, "戸数"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("住宅延べ面積", System.Data.OleDb.OleDbType.[Double], 0, "住宅延べ面積"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("施設延べ面積", System.Data.OleDb.OleDbType.[Double], 0, "施設延べ面積"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("住宅工事費1", System.Data.OleDb.OleDbType.[Double], 0, "住宅工事費1"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("施設工事費1", System.Data.OleDb.OleDbType.[Double], 0, "施設工事費1"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("備考1", System.Data.OleDb.OleDbType.VarWChar, 28, "備考1"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("住宅工事費2", System.Data.OleDb.OleDbType.[Double], 0, "住宅工事費2"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("施設工事費2", System.Data.OleDb.OleDbType.[Double], 0, "施設工事費2"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("備考2", System.Data.OleDb.OleDbType.VarWChar, 28, "備考2"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("住宅工事費3", System.Data.OleDb.OleDbType.[Double], 0, "住宅工事費3"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("施設工事費3", System.Data.OleDb.OleDbType.[Double], 0, "施設工事費3"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("備考3", System.Data.OleDb.OleDbType.VarWChar, 28, "備考3"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("住宅工事費4", System.Data.OleDb.OleDbType.[Double], 0, "住宅工事費4"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("施設工事費4", System.Data.OleDb.OleDbType.[Double], 0, "施設工事費4"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("備考4", System.Data.OleDb.OleDbType.VarWChar, 28, "備考4"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("住宅工事費5", System.Data.OleDb.OleDbType.[Double], 0, "住宅工事費5"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("施設工事費5", System.Data.OleDb.OleDbType.[Double], 0, "施設工事費5"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("備考5", System.Data.OleDb.OleDbType.VarWChar, 28, "備考5"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("住宅工事費6", System.Data.OleDb.OleDbType.[Double], 0, "住宅工事費6"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("施設工事費6", System.Data.OleDb.OleDbType.[Double], 0, "施設工事費6"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("備考6", System.Data.OleDb.OleDbType.VarWChar, 28, "備考6"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("住宅工事費7", System.Data.OleDb.OleDbType.[Double], 0, "住宅工事費7"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("施設工事費7", System.Data.OleDb.OleDbType.[Double], 0, "施設工事費7"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("備考7", System.Data.OleDb.OleDbType.VarWChar, 28, "備考7"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("住宅工事費8", System.Data.OleDb.OleDbType.[Double], 0, "住宅工事費8"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("施設工事費8", System.Data.OleDb.OleDbType.[Double], 0, "施設工事費8"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("備考8", System.Data.OleDb.OleDbType.VarWChar, 28, "備考8"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("住宅工事費9", System.Data.OleDb.OleDbType.[Double], 0, "住宅工事費9"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("施設工事費9", System.Data.OleDb.OleDbType.[Double], 0, "施設工事費9"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("備考9", System.Data.OleDb.OleDbType.VarWChar, 28, "備考9"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("工事項目10", System.Data.OleDb.OleDbType.VarWChar, 24, "工事項目10"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("住宅工事費10", System.Data.OleDb.OleDbType.[Double], 0, "住宅工事費10"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("施設工事費10", System.Data.OleDb.OleDbType.[Double], 0, "施設工事費10"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("備考10", System.Data.OleDb.OleDbType.VarWChar, 28, "備考10"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("工事項目11", System.Data.OleDb.OleDbType.VarWChar, 24, "工事項目11"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("住宅工事費11", System.Data.OleDb.OleDbType.[Double], 0, "住宅工事費11"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("施設工事費11", System.Data.OleDb.OleDbType.[Double], 0, "施設工事費11"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("備考11", System.Data.OleDb.OleDbType.VarWChar, 28, "備考11"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Index", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Index", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅工事費1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅工事費1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅工事費11", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅工事費1", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅工事費10", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅工事費10", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅工事費101", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅工事費10", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅工事費111", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅工事費11", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅工事費112", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅工事費11", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅工事費2", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅工事費2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅工事費21", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅工事費2", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅工事費3", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅工事費3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅工事費31", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅工事費3", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅工事費4", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅工事費4", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅工事費41", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅工事費4", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅工事費5", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅工事費5", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅工事費51", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅工事費5", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_住宅工事費6", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "住宅工事費6", System.Data.DataRowVersion.Original, Nothing))
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
        InitializeComponentPart7()
        InitializeComponentPart8()
    End Sub

End Class
