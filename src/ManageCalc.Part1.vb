Partial Public Class ManageCalc
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds designer components; Dispose releases them along with the form.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents CheckBox10 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox20 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox30 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox40 As System.Windows.Forms.CheckBox
    Friend WithEvents DataView3 As System.Data.DataView
    Friend WithEvents DataView8 As System.Data.DataView
    Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents LabelKeijo1 As System.Windows.Forms.Label
    Friend WithEvents LabelKeijo2 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' A single typed dataset receives all four tables. Each adapter fills and updates its own
    ''' table in it by name.
    ''' </summary>
    Friend WithEvents dsManagePlan As ManagePlan.dsManagePlan
    ''' <summary>
    ''' The adapters for TABLE1, TABLE2 and TABLE8 also write back on close; the TABLE3 adapter is
    ''' only used to fill.
    ''' </summary>
    Friend WithEvents odaManagePlan1 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents odaManagePlan2 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents odaManagePlan8 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents odaManagePlan3 As System.Data.OleDb.OleDbDataAdapter

    ''' <summary>
    ''' Builds the controls, adapters and bindings here; no data is read until the Load event runs
    ''' Init.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Managed components are disposed only on an explicit dispose, not during finalization.
    ''' </summary>
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' The base form then releases its own window and control resources.
        MyBase.Dispose(disposing)
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.CheckBox10 = New System.Windows.Forms.CheckBox
        Me.CheckBox20 = New System.Windows.Forms.CheckBox
        Me.CheckBox30 = New System.Windows.Forms.CheckBox
        Me.CheckBox40 = New System.Windows.Forms.CheckBox
        Me.DataView1 = New System.Data.DataView
        Me.DataView2 = New System.Data.DataView
        Me.DataView3 = New System.Data.DataView
        Me.DataView8 = New System.Data.DataView
        Me.GroupBox10 = New System.Windows.Forms.GroupBox
        Me.GroupBox20 = New System.Windows.Forms.GroupBox
        Me.GroupBox30 = New System.Windows.Forms.GroupBox
        Me.GroupBox40 = New System.Windows.Forms.GroupBox
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.LabelKeijo1 = New System.Windows.Forms.Label
        Me.LabelKeijo2 = New System.Windows.Forms.Label
        Me.LabelKeijo3 = New System.Windows.Forms.Label
        Me.LabelKeijo4 = New System.Windows.Forms.Label
        Me.Number11 = New GrapeCity.Win.Input.Number
        Me.Number12 = New GrapeCity.Win.Input.Number
        Me.Number13 = New GrapeCity.Win.Input.Number
        Me.Number21 = New GrapeCity.Win.Input.Number
        Me.Number22 = New GrapeCity.Win.Input.Number
        Me.Number23 = New GrapeCity.Win.Input.Number
        Me.Number31 = New GrapeCity.Win.Input.Number
        Me.Number32 = New GrapeCity.Win.Input.Number
        Me.Number33 = New GrapeCity.Win.Input.Number
        Me.Number41 = New GrapeCity.Win.Input.Number
        Me.Number42 = New GrapeCity.Win.Input.Number
        Me.Number43 = New GrapeCity.Win.Input.Number
        Me.OleDbDeleteCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDeleteCommand2 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDeleteCommand3 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDeleteCommand4 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand2 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand3 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand4 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand2 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand3 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand4 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand2 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand3 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand4 = New System.Data.OleDb.OleDbCommand
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        Me.dsManagePlan = New ManagePlan.dsManagePlan
        Me.ocnManagePlan = New System.Data.OleDb.OleDbConnection
        Me.odaManagePlan1 = New System.Data.OleDb.OleDbDataAdapter
        Me.odaManagePlan2 = New System.Data.OleDb.OleDbDataAdapter
        Me.odaManagePlan3 = New System.Data.OleDb.OleDbDataAdapter
        Me.odaManagePlan8 = New System.Data.OleDb.OleDbDataAdapter
        CType(Me.DataView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsManagePlan, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataView8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number43, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox20.SuspendLayout()
        Me.GroupBox30.SuspendLayout()
        Me.GroupBox40.SuspendLayout()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.SystemColors.Control
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Button1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button1.Location = New System.Drawing.Point(768, 24)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(56, 23)
        Me.Button1.TabIndex = 0
        Me.Button1.TabStop = False
        Me.Button1.Text = "戻る"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Bold)
        Me.Label1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label1.Location = New System.Drawing.Point(320, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(164, 24)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "7. 管 理 費 計 算"
        '
        'dsManagePlan
        '
        Me.dsManagePlan.DataSetName = "dsManagePlan"
        Me.dsManagePlan.Locale = New System.Globalization.CultureInfo("ja-JP")
        '
        'DataView3
        '
        Me.DataView3.Table = Me.dsManagePlan.TABLE3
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
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
    End Sub

End Class
