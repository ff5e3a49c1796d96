' 建築物経営計画書のメイン画面（ファイル管理）
Public Class FileManage
    Inherits System.Windows.Forms.Form

    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents MenuSetting As System.Windows.Forms.MenuItem
    Friend WithEvents MenuCompany As System.Windows.Forms.MenuItem
    Friend WithEvents MenuPrinter As System.Windows.Forms.MenuItem
    Friend WithEvents MenuBackup As System.Windows.Forms.MenuItem
    Friend WithEvents MenuHelp As System.Windows.Forms.MenuItem
    Friend WithEvents MenuLisence As System.Windows.Forms.MenuItem
    Friend WithEvents MenuVersion As System.Windows.Forms.MenuItem

    <STAThread()> Public Shared Sub Main()
        Application.Run(New FileManage)
    End Sub

    Public Sub New()
        MyBase.New()
        MainMenu1 = New System.Windows.Forms.MainMenu
        MenuCompany = New System.Windows.Forms.MenuItem("自社情報")
        MenuPrinter = New System.Windows.Forms.MenuItem("プリンタ設定")
        MenuBackup = New System.Windows.Forms.MenuItem("バックアップ")
        MenuSetting = New System.Windows.Forms.MenuItem("設定(&S)", New System.Windows.Forms.MenuItem() {MenuCompany, MenuPrinter, MenuBackup})
        MenuLisence = New System.Windows.Forms.MenuItem("ライセンス登録")
        MenuVersion = New System.Windows.Forms.MenuItem("バージョン情報")
        MenuHelp = New System.Windows.Forms.MenuItem("ヘルプ(&H)", New System.Windows.Forms.MenuItem() {MenuLisence, MenuVersion})
        MainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {MenuSetting, MenuHelp})
        Me.Menu = MainMenu1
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
    End Sub

    Private Sub MenuCompany_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuCompany.Click
        Dim frm As New CompanyInfo
        frm.ShowDialog(Me)
    End Sub

    Private Sub MenuPrinter_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuPrinter.Click
        Dim frm As New SetPrinter
        frm.ShowDialog(Me)
    End Sub

    Private Sub MenuBackup_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuBackup.Click
        Dim frm As New Backup
        frm.ShowDialog(Me)
    End Sub

    Private Sub MenuLisence_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuLisence.Click
        Dim frm As New SetLisence
        frm.ShowDialog(Me)
    End Sub

    Private Sub MenuVersion_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuVersion.Click
        Dim frm As New HelpVersion
        frm.ShowDialog(Me)
    End Sub
End Class
