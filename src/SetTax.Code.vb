Imports GrapeCity.Win.Input

' 消費税のセット：計算する年数（Calc_Year）と各年次の消費税率（VAT）
Partial Public Class SetTax
    Inherits System.Windows.Forms.Form

    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label100 As System.Windows.Forms.Label
    Friend WithEvents Label101 As System.Windows.Forms.Label
    Friend WithEvents LabelMSG As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Set before Close is called, so the Closed handler, which calls QuitSub again, returns at
    ''' once instead of closing a second time.
    ''' </summary>
    Private QuitFlag As Boolean      '  終了用ﾌﾗｸﾞ

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    ''' <summary>
    ''' The form stays hidden while keys are wired and values loaded, so the user never sees
    ''' half-filled rate boxes; it is shown again at the end.
    ''' </summary>
    Private Sub SetTax_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim i As Integer

        Me.Visible = False
        Cursor.Current = Cursors.WaitCursor

        Me.ToolTip1.SetToolTip(Button1, "キャンセルして元の画面に戻る")
        Me.ToolTip1.SetToolTip(Button2, "設定値を確定して元の画面に戻る")
        Me.ToolTip1.SetToolTip(Button3, "ヘルプ画面の表示")

        ' Enter moves focus to the next control, both in the year-count box and in every rate box
        ' from year 1 to YEAR_MAX, the same range ScrInit walks.
        Number100.Shortcuts.Add(Keys.Enter, KeyActions.NextControl)
        For i = 1 To YEAR_MAX
            RateInput(i).Shortcuts.Add(Keys.Enter, KeyActions.NextControl)
        Next

        '作業用の年数と税率（VAT とは別の配列）
        wCalc_Year = Calc_Year
        ' Because this copy is separate, Cancel (Button1) leaves VAT as it was; only Button2
        ' writes the working values back.
        wVAT = CType(VAT.Clone(), Single())
        ' The count box shows the stored value; ScrInit must run after wCalc_Year is set, since it
        ' decides which rate boxes are enabled.
        Number100.Value = Calc_Year
        ScrInit()

        Cursor.Current = Cursors.Default
        Me.Visible = True
    End Sub

    'N年次の税率の入力欄
    Private Function RateInput(ByVal n As Integer) As Number
        ' Finds the box by name, so boxes named Number1 to Number(YEAR_MAX) must sit directly on
        ' the form; the string lookup of the control collection does not search inside containers
        ' and yields Nothing for a missing name.
        Return CType(Me.Controls("Number" & n), Number)
    End Function

    '1～wCalc_Year 年次の入力欄は作業用の税率を表示して入力可、それ以降は入力不可
    Private Sub ScrInit()
        Dim i As Integer
        For i = 1 To YEAR_MAX
            ' Rate boxes are one-based while wVAT is zero-based. Example: wCalc_Year = 3 enables
            ' boxes 1 to 3 showing wVAT(0) to wVAT(2); every later box is disabled and cleared.
            If i <= wCalc_Year Then
                RateInput(i).Enabled = True
                RateInput(i).Value = wVAT(i - 1)
            Else
                RateInput(i).Enabled = False
                RateInput(i).Value = Nothing
            End If
        Next
    End Sub

    Private Sub Button3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button3.Click
        Help.ShowHelp(New Control(), HelpProvider1.HelpNamespace, HelpNavigator.Topic, "html\SetTax.html")
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim i As Integer
        ' Saves only when CheckChange returns False. Just the first Calc_Year entries are copied
        ' back; VAT entries past that count keep their old values.
        If CheckChange() = False Then     '記録値との変更チェック
            Calc_Year = wCalc_Year  'システム値の更新
            For i = 0 To Calc_Year - 1
                VAT(i) = wVAT(i)
            Next
            SysSave()
        End If
        ' Reached for both outcomes, so the form closes whether or not anything was saved.
        QuitSub()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        QuitSub()
    End Sub

    ''' <summary>
    ''' Covers closing from the title bar; when QuitSub has already run, the flag makes this call
    ''' return without doing anything.
    ''' </summary>
    Private Sub SetTax_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        QuitSub()
    End Sub

    Private Sub QuitSub()
        If QuitFlag = True Then Exit Sub
        QuitFlag = True
        Me.Close()
    End Sub
End Class
