' Lets the user choose a paper size (A4, B4 or A3) and top and left margins, then either commit
' them to the shared settings or cancel. Load copies the shared PaperSize and margins into working
' fields, and the control handlers change only those copies. PrintScale is the exception: the
' paper-size handler writes it at once, and cancel restores it from the value captured at load.
' Confirm writes the working values back and calls SysSave only when something differs. Both
' buttons and the Closed event go through QuitSub, which QuitFlag keeps to a single Close.
Option Strict Off
Option Explicit On 

Imports System.Drawing.Printing

Public Class SetPrinter

    Inherits System.Windows.Forms.Form

#Region " コンストラクタ "

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

#End Region

#Region " データメンバー宣言 "

    ''' <summary>
    ''' Working copies the controls edit, so the shared settings stay untouched until the confirm
    ''' button is pressed.
    ''' </summary>
    Private wPaperSize As String
    Private wLeftMargin, wTopMargin As Single
    ''' <summary>
    ''' PrintScale as it stood once load finished, kept for the cancel button to restore.
    ''' </summary>
    Private wPrintScale As Single
    ''' <summary>
    ''' Set when closing starts, so that the later call from the Closed event returns without
    ''' calling Close again.
    ''' </summary>
    Private QuitFlag As Boolean      '  終了用ﾌﾗｸﾞ

#End Region

#Region " フォーム読込処理 "

    Private Sub SetPrinter_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'フォームのロード

        Me.Visible = False
        Cursor.Current = System.Windows.Forms.Cursors.WaitCursor


        '　ボタンのヒント設定
        Me.ToolTip1.SetToolTip(Button1, "キャンセルして元の画面に戻る")
        Me.ToolTip1.SetToolTip(Button2, "設定値を確定して元の画面に戻る")
        Me.ToolTip1.SetToolTip(Button3, "ヘルプ画面の表示")

        '  コンボボックスの設定
        Me.Combo1.Shortcuts.Add(Keys.Enter, GrapeCity.Win.Input.KeyActions.Tab)

        Number2.Shortcuts.Add(Keys.Enter, GrapeCity.Win.Input.KeyActions.Tab)
        Number3.Shortcuts.Add(Keys.Enter, GrapeCity.Win.Input.KeyActions.Tab)

        '********* ﾎﾟｲﾝﾄ1   'ワークしておくことでキャンセル時に影響を避ける
        wPaperSize = PaperSize
        wLeftMargin = LeftMargin
        wTopMargin = TopMargin
        '　コンボボックスへの設定
        Combo1.Items.Add("A4")
        Combo1.Items.Add("B4")
        Combo1.Items.Add("A3")

        ' Setting SelectedIndex raises Combo1_SelectedIndexChanged, which sets wPaperSize and
        ' PrintScale to the same values; a PaperSize other than these three leaves the combo
        ' unselected and PrintScale unchanged.
        Select Case PaperSize
            Case "A4"
                Combo1.SelectedIndex = 0
                PrintScale = 1
            Case "B4"
                Combo1.SelectedIndex = 1
                PrintScale = 1.226
            Case "A3"
                Combo1.SelectedIndex = 2
                PrintScale = 1.414

        End Select
        wPrintScale = PrintScale
        '********** ﾎﾟｲﾝﾄ2   設定値の取り込み表示
        Me.Number2.Value = TopMargin
        Me.Number3.Value = LeftMargin
        Cursor.Current = System.Windows.Forms.Cursors.Default
        Me.Visible = True
    End Sub

#End Region

#Region " ヘルプボタン関連 "
    Private Sub Button3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button3.Click
        'ヘルプコマンド
        Help.ShowHelp(New Control(), HelpProvider1.HelpNamespace, HelpNavigator.Topic, "html\PaperSize.html")
    End Sub
#End Region

#Region " ボタン制御関連 "
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        '確定ボタン クリック
        Dim flag As Boolean
        flag = CheckSystemChange()
        ' CheckSystemChange returns True when nothing differs, so saving happens only on False:
        ' changing A4 to B4 saves, while confirming unchanged values does not.
        If flag = False Then     '記録値との変更チェック
            PaperSize = wPaperSize  'システム値の更新
            LeftMargin = wLeftMargin
            TopMargin = wTopMargin
            SysSave()
        End If
        QuitSub()
        QuitFlag = True
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        '中止ボタン クリック
        PrintScale = wPrintScale
        QuitSub()
        QuitFlag = True
    End Sub

    ''' <summary>
    ''' After a button has run QuitSub, QuitFlag is already True and this call returns at once.
    ''' </summary>
    Private Sub SetPrinter_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        'フォームのクローズ
        QuitSub()
    End Sub

    Private Sub QuitSub()
        '終了処理
        If QuitFlag = True Then Exit Sub
        ' Mono raises Closed inside Close, so the flag is set first to end QuitSub there.
        QuitFlag = True
        Close()
    End Sub
#End Region

#Region " 画面入力チェック関連 "

    Private Sub Combo1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Combo1.SelectedIndexChanged
        wPaperSize = Combo1.Text
        Select Case wPaperSize
            Case "A4"
                PrintScale = 1
            Case "B4"
                PrintScale = 1.226
            Case "A3"
                PrintScale = 1.414

        End Select
    End Sub
    Private Sub MixedControls_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Number3.ValueChanged, Number2.ValueChanged
        ' With Option Strict Off, TabIndex is read late-bound to tell the fields apart: 2 maps to
        ' the top margin and 3 to the left; any other index is ignored, so a changed tab order
        ' breaks this mapping.
        Select Case sender.tabindex
            Case Is = 2
                wTopMargin = Number2.Value
            Case Is = 3
                wLeftMargin = Number3.Value
        End Select

    End Sub

    Private Function CheckSystemChange() As Boolean
        Dim NotChangeFlag As Boolean = True
        ' Gives True only when all three working values equal the shared ones; any single
        ' difference yields False.
        If wPaperSize = PaperSize And wLeftMargin = LeftMargin And wTopMargin = TopMargin Then
        Else
            NotChangeFlag = False
        End If
        Return NotChangeFlag
    End Function
#End Region

End Class
