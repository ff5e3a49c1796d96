' 建築物経営計画書のメイン画面（ファイル管理）
Public Class FileManage
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Lists the properties stored in the 物件Ｍ table and hands the chosen one to the plan, delete
    ''' and print screens. The constructor builds the menu, buttons and grid in code, and the Load
    ''' handler prepares the data folder, settings and number formats before the first LoadBukken.
    ''' Every reload of the list ends in SelectBukken, which copies the current row into the shared
    ''' SelectIndex and Bukkenmei that other screens read. Writes go through ExecuteCommand, and
    ''' after a new property or a confirmed delete the list is read again so the grid and the shared
    ''' selection stay in step.
    ''' </summary>
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents MenuPlan As System.Windows.Forms.MenuItem
    Friend WithEvents MenuRentPlan As System.Windows.Forms.MenuItem
    Friend WithEvents MenuCostConst As System.Windows.Forms.MenuItem
    Friend WithEvents MenuLoanReturn As System.Windows.Forms.MenuItem
    Friend WithEvents MenuTaxCalc As System.Windows.Forms.MenuItem
    Friend WithEvents MenuManageCalc As System.Windows.Forms.MenuItem
    Friend WithEvents MenuAccountForm As System.Windows.Forms.MenuItem
    Friend WithEvents MenuPrint As System.Windows.Forms.MenuItem
    Friend WithEvents MenuPreview As System.Windows.Forms.MenuItem
    Friend WithEvents MenuPrintOut As System.Windows.Forms.MenuItem
    Friend WithEvents MenuSetting As System.Windows.Forms.MenuItem
    Friend WithEvents MenuCompany As System.Windows.Forms.MenuItem
    Friend WithEvents MenuPrinter As System.Windows.Forms.MenuItem
    Friend WithEvents MenuBackup As System.Windows.Forms.MenuItem
    Friend WithEvents MenuSetTax As System.Windows.Forms.MenuItem
    Friend WithEvents MenuHelp As System.Windows.Forms.MenuItem
    Friend WithEvents MenuLisence As System.Windows.Forms.MenuItem
    Friend WithEvents MenuVersion As System.Windows.Forms.MenuItem
    Friend WithEvents GridBukken As System.Windows.Forms.DataGridView
    Friend WithEvents ButtonNew As System.Windows.Forms.Button
    Friend WithEvents ButtonDelete As System.Windows.Forms.Button
    ''' <summary>
    ''' The connection is kept closed between uses; ExecuteCommand opens it only for the single
    ''' command it runs.
    ''' </summary>
    Friend WithEvents ocnManagePlan As System.Data.OleDb.OleDbConnection
    ' 物件Ｍ（物件の一覧）
    Private tblBukken As System.Data.DataTable

    <STAThread()> Public Shared Sub Main()
        Application.Run(New FileManage)
    End Sub

    Public Sub New()
        MyBase.New()
        MainMenu1 = New System.Windows.Forms.MainMenu
        MenuRentPlan = New System.Windows.Forms.MenuItem("1. 家賃等計画表")
        MenuCostConst = New System.Windows.Forms.MenuItem("2. 概算工事費")
        MenuLoanReturn = New System.Windows.Forms.MenuItem("4. 割賦償還金計算表")
        MenuTaxCalc = New System.Windows.Forms.MenuItem("5. 公租公課計算表")
        MenuManageCalc = New System.Windows.Forms.MenuItem("7. 管理費計算")
        MenuAccountForm = New System.Windows.Forms.MenuItem("8. 収支試算表")
        MenuPlan = New System.Windows.Forms.MenuItem("計画書(&K)", New System.Windows.Forms.MenuItem() {MenuRentPlan, MenuCostConst, MenuLoanReturn, MenuTaxCalc, MenuManageCalc, MenuAccountForm})
        MenuPreview = New System.Windows.Forms.MenuItem("印刷プレビュー")
        MenuPrintOut = New System.Windows.Forms.MenuItem("印刷")
        MenuPrint = New System.Windows.Forms.MenuItem("印刷(&P)", New System.Windows.Forms.MenuItem() {MenuPreview, MenuPrintOut})
        MenuCompany = New System.Windows.Forms.MenuItem("自社情報")
        MenuPrinter = New System.Windows.Forms.MenuItem("プリンタ設定")
        MenuBackup = New System.Windows.Forms.MenuItem("バックアップ")
        MenuSetTax = New System.Windows.Forms.MenuItem("消費税設定")
        MenuSetting = New System.Windows.Forms.MenuItem("設定(&S)", New System.Windows.Forms.MenuItem() {MenuCompany, MenuPrinter, MenuSetTax, MenuBackup})
        MenuLisence = New System.Windows.Forms.MenuItem("ライセンス登録")
        MenuVersion = New System.Windows.Forms.MenuItem("バージョン情報")
        MenuHelp = New System.Windows.Forms.MenuItem("ヘルプ(&H)", New System.Windows.Forms.MenuItem() {MenuLisence, MenuVersion})
        MainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {MenuPlan, MenuPrint, MenuSetting, MenuHelp})
        Me.Menu = MainMenu1
        ButtonNew = New System.Windows.Forms.Button
        ButtonNew.Text = "新規"
        ButtonNew.Location = New System.Drawing.Point(12, 12)
        ButtonDelete = New System.Windows.Forms.Button
        ButtonDelete.Text = "削除"
        ButtonDelete.Location = New System.Drawing.Point(96, 12)
        GridBukken = New System.Windows.Forms.DataGridView
        GridBukken.Location = New System.Drawing.Point(12, 44)
        GridBukken.Size = New System.Drawing.Size(536, 304)
        GridBukken.ReadOnly = True
        GridBukken.AllowUserToAddRows = False
        GridBukken.AllowUserToDeleteRows = False
        GridBukken.MultiSelect = False
        GridBukken.RowHeadersVisible = False
        GridBukken.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        GridBukken.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
        Me.Controls.AddRange(New Control() {ButtonNew, ButtonDelete, GridBukken})
        ' The Data Source is relative, so it resolves against the current working directory, as
        ' the "data" folder check in Load does, while the schema file is looked up next to the
        ' assembly.
        ocnManagePlan = New System.Data.OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=data\ManagePlan.mdb")
        Me.ClientSize = New System.Drawing.Size(560, 360)
        Me.StartPosition = FormStartPosition.CenterScreen
        Me.Text = SOFT_NAME & VERSION_NO
    End Sub

    Private Sub FileManage_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '起動時の初期設定
        If Not System.IO.Directory.Exists("data") Then MkDir("data")
        SysLoad()
        If Not PrinterCondition() Then NotSetPrinter()
        '数値書式　0...面積・係数、1...率、2...件数・年数、3...金額
        NumericFmt(0) = "{0:#,##0.00}"
        NumericFmt(1) = "{0:0.00}"
        NumericFmt(2) = "{0:#,##0}"
        NumericFmt(3) = "{0:#,##0}"
        'データベースがなければスキーマから空のデータベースを作る
        If Not System.IO.File.Exists(System.IO.Path.Combine("data", "ManagePlan.mdb")) Then
            Dim schema As String = System.IO.Path.Combine(System.IO.Path.GetDirectoryName(GetType(FileManage).Assembly.Location), "ManagePlan.sql")
            ' The whole schema file is sent as the text of one command, and the list is then
            ' loaded from the new empty database.
            ExecuteCommand(New System.Data.OleDb.OleDbCommand(System.IO.File.ReadAllText(schema), ocnManagePlan))
        End If
        LoadBukken()
    End Sub

    'データベースへの書き込み
    Private Sub ExecuteCommand(ByVal cmd As System.Data.OleDb.OleDbCommand)
        ocnManagePlan.Open()
        cmd.ExecuteNonQuery()
        ocnManagePlan.Close()
    End Sub

    '物件一覧の読み込み
    Private Sub LoadBukken()
        Dim oda As New System.Data.OleDb.OleDbDataAdapter
        ' Brackets keep the column name Index from being read as a keyword. Ordering by Index puts
        ' the newest property last, which ButtonNew_Click relies on.
        oda.SelectCommand = New System.Data.OleDb.OleDbCommand("SELECT [Index], 物件名 FROM 物件Ｍ ORDER BY [Index]", ocnManagePlan)
        ' The grid is detached before a new table replaces the old one. The explicit SelectBukken
        ' afterwards sets the shared selection even when rebinding raises no SelectionChanged, for
        ' example when the table is empty.
        GridBukken.DataSource = Nothing
        tblBukken = New System.Data.DataTable
        ' Fill opens the closed connection itself and closes it again when done.
        oda.Fill(tblBukken)
        GridBukken.DataSource = tblBukken
        SelectBukken()
    End Sub

    'グリッドの選択位置を物件の選択とする
    Private Sub SelectBukken() Handles GridBukken.SelectionChanged
        ' With no current row, as with an empty list, the selection falls back to 0 and an empty
        ' name, so no earlier property stays selected.
        If GridBukken.CurrentRow Is Nothing Then
            SelectIndex = 0
            Bukkenmei = ""
        Else
            Dim row As System.Data.DataRowView = CType(GridBukken.CurrentRow.DataBoundItem, System.Data.DataRowView)
            SelectIndex = CLng(row("Index"))
            Bukkenmei = CStr(row("物件名"))
        End If
    End Sub

    '新規物件の登録
    Private Sub ButtonNew_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonNew.Click
        Dim name As String = InputBox("物件名を入力して下さい。", "新規")
        ' InputBox returns an empty string both for an empty entry and for Cancel, so either ends
        ' the click without writing.
        If name = "" Then Exit Sub
        ' The new Index is one more than the largest existing one, and IFNULL turns the null MAX
        ' of an empty table into 0, so the first property gets 1. For example, with Indexes 1, 2
        ' and 5 the new row gets 6.
        Dim cmd As New System.Data.OleDb.OleDbCommand("INSERT INTO 物件Ｍ([Index], 物件名) SELECT IFNULL(MAX([Index]), 0) + 1, ? FROM 物件Ｍ", ocnManagePlan)
        cmd.Parameters.Add(New System.Data.OleDb.OleDbParameter("物件名", System.Data.OleDb.OleDbType.VarWChar, 50, "物件名"))
        cmd.Parameters(0).Value = name
        ExecuteCommand(cmd)
        LoadBukken()
        ' Because the list is ordered by Index, the new row is last. Moving the current cell there
        ' raises SelectionChanged, so SelectIndex and Bukkenmei now name the new property.
        GridBukken.CurrentCell = GridBukken.Rows(GridBukken.Rows.Count - 1).Cells(0)
    End Sub

    '選択物件の削除
    Private Sub ButtonDelete_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonDelete.Click
        If GridBukken.CurrentRow Is Nothing Then Exit Sub
        ' DeleteDB removes this property's rows from its nine tables and leaves DeleteFlag at 1
        ' only when the user confirmed and its transaction committed, so the master row is removed
        ' here only in that case.
        Using frm As New DeleteDB
            frm.ShowDialog(Me)
        End Using
        If DeleteFlag = 1 Then
            Dim cmd As New System.Data.OleDb.OleDbCommand("DELETE FROM 物件Ｍ WHERE [Index] = ?", ocnManagePlan)
            cmd.Parameters.Add(New System.Data.OleDb.OleDbParameter("Index", System.Data.OleDb.OleDbType.Integer, 0, "Index"))
            cmd.Parameters(0).Value = SelectIndex
            ExecuteCommand(cmd)
            ' Reloading after the delete also resets the selection to whatever row the grid now
            ' makes current.
            LoadBukken()
        End If
    End Sub

    '選択物件の計画書の画面を開く
    Private Sub ShowPlan(ByVal frm As Form)
        ' Using disposes the passed-in form when its dialog closes, so each menu click must create
        ' a new instance, as the handlers below do.
        Using frm
            frm.ShowDialog(Me)
        End Using
    End Sub

    ''' <summary>
    ''' Each plan screen opens only while a property row is selected; with an empty list the click
    ''' does nothing.
    ''' </summary>
    Private Sub MenuRentPlan_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuRentPlan.Click
        If GridBukken.CurrentRow IsNot Nothing Then ShowPlan(New RentPlan)
    End Sub

    Private Sub MenuCostConst_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuCostConst.Click
        If GridBukken.CurrentRow IsNot Nothing Then ShowPlan(New CostConst)
    End Sub

    Private Sub MenuLoanReturn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuLoanReturn.Click
        If GridBukken.CurrentRow IsNot Nothing Then ShowPlan(New LoanReturn)
    End Sub

    Private Sub MenuTaxCalc_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuTaxCalc.Click
        If GridBukken.CurrentRow IsNot Nothing Then ShowPlan(New TaxCalc)
    End Sub

    Private Sub MenuManageCalc_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuManageCalc.Click
        If GridBukken.CurrentRow IsNot Nothing Then ShowPlan(New ManageCalc)
    End Sub

    Private Sub MenuAccountForm_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuAccountForm.Click
        If GridBukken.CurrentRow IsNot Nothing Then ShowPlan(New AccountForm)
    End Sub

    '全ての節と年次のページを、0...プレビュー、1...印刷
    Private Sub ShowPrint(ByVal flag As Integer)
        Dim i As Integer
        ' UBound makes the loop cover PrintSW at whatever size it has, and PrintFlag then tells
        ' PrintForm which of the two modes to run.
        For i = 0 To UBound(PrintSW)
            PrintSW(i) = 1
        Next
        PrintFlag = flag
        Try
            '印刷の画面は戻るときに自身を破棄するので、モーダルにせずに開く
            Dim frm As New PrintForm
            ' Show with Me as owner keeps the print window above this one without blocking it, and
            ' since it is not modal, ShowPrint returns right away.
            frm.Show(Me)
        Catch ex As ObjectDisposedException
            '印刷し終えたとき、プリンターがないときは、画面は読込みの中で自身を破棄する
        End Try
    End Sub

    Private Sub MenuPreview_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuPreview.Click
        If GridBukken.CurrentRow IsNot Nothing Then ShowPrint(0)
    End Sub

    Private Sub MenuPrintOut_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuPrintOut.Click
        If GridBukken.CurrentRow IsNot Nothing Then ShowPrint(1)
    End Sub

    ''' <summary>
    ''' The settings and help dialogs open modally and are disposed by Using as soon as they close.
    ''' </summary>
    Private Sub MenuCompany_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuCompany.Click
        Using frm As New CompanyInfo
            frm.ShowDialog(Me)
        End Using
    End Sub

    Private Sub MenuPrinter_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuPrinter.Click
        Using frm As New SetPrinter
            frm.ShowDialog(Me)
        End Using
    End Sub

    Private Sub MenuSetTax_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuSetTax.Click
        Using frm As New SetTax
            frm.ShowDialog(Me)
        End Using
    End Sub

    Private Sub MenuBackup_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuBackup.Click
        Using frm As New Backup
            frm.ShowDialog(Me)
        End Using
    End Sub

    Private Sub MenuLisence_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuLisence.Click
        Using frm As New SetLisence
            frm.ShowDialog(Me)
        End Using
    End Sub

    Private Sub MenuVersion_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuVersion.Click
        Using frm As New HelpVersion
            frm.ShowDialog(Me)
        End Using
    End Sub
End Class
