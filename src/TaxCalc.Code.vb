Imports GrapeCity.Win.Input

' 公租公課計算表：固定資産税と不動産取得税を計算し、年次別の合計を TABLE9 の公租公課1～3 に置く
Partial Public Class TaxCalc
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Set on the first QuitSub call; the Closed handler calls QuitSub again after Me.Close, and
    ''' the flag keeps the save prompt and the disposals from running twice.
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

    Private Sub TaxCalc_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Visible = False
        Cursor.Current = Cursors.WaitCursor

        ToolTip1.SetToolTip(Button1, "元の画面に戻る")
        ToolTip1.SetToolTip(Button2, "ヘルプ画面の表示")

        ' Enter jumps to the next control only in the ten editable boxes, the same ones whose
        ' Leave events drive recalculation.
        Number1.Shortcuts.Add(Keys.Enter, KeyActions.NextControl)
        Number2.Shortcuts.Add(Keys.Enter, KeyActions.NextControl)
        Number5.Shortcuts.Add(Keys.Enter, KeyActions.NextControl)
        Number6.Shortcuts.Add(Keys.Enter, KeyActions.NextControl)
        Number9.Shortcuts.Add(Keys.Enter, KeyActions.NextControl)
        Number10.Shortcuts.Add(Keys.Enter, KeyActions.NextControl)
        Number14.Shortcuts.Add(Keys.Enter, KeyActions.NextControl)
        Number15.Shortcuts.Add(Keys.Enter, KeyActions.NextControl)
        Number16.Shortcuts.Add(Keys.Enter, KeyActions.NextControl)
        Number20.Shortcuts.Add(Keys.Enter, KeyActions.NextControl)

        Init()

        Cursor.Current = Cursors.Default
        Me.Visible = True
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Help.ShowHelp(New Control, HelpProvider1.HelpNamespace, HelpNavigator.Topic, "html\Form5.html")
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        QuitSub()
    End Sub

    Private Sub TaxCalc_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Closed
        QuitSub()
    End Sub

    ''' <summary>
    ''' Both the Close button and the Closed event end here, so the unsaved-changes prompt appears
    ''' once however the form is closed.
    ''' </summary>
    Private Sub QuitSub()
        Dim R As Integer
        Dim o As Long

        If QuitFlag Then
            Return
        End If
        QuitFlag = True

        ' Pushes any value still being edited in a bound control into the dataset first; without
        ' this, HasChanges could miss the last edit.
        Me.BindingContext(DataView7).EndCurrentEdit()
        Me.BindingContext(DataView9).EndCurrentEdit()

        '変更の有無をチェック
        If Me.dsManagePlan.HasChanges Then
            R = MsgBox("編集結果が保存されていません。保存しますか？", CType(MsgBoxStyle.YesNo + MsgBoxStyle.Question, MsgBoxStyle), "閉じる")
            ' Only TABLE7 and TABLE9 are written; TABLE3 is read here for floor areas and never
            ' saved. Answering No discards every change.
            If (R = MsgBoxResult.Yes) Then
                Cursor.Current = Cursors.WaitCursor
                o = odaManagePlan7.Update(dsManagePlan, "TABLE7")
                o = odaManagePlan9.Update(dsManagePlan, "TABLE9")
                Cursor.Current = Cursors.Default
            End If
        End If

        ' The views and adapters are disposed before Close, which is why a second QuitSub call
        ' must return early.
        DataView3.Dispose()
        DataView7.Dispose()
        DataView9.Dispose()
        odaManagePlan3.Dispose()
        odaManagePlan7.Dispose()
        odaManagePlan9.Dispose()

        Me.Close()
    End Sub

    ''' <summary>
    ''' Loading first sets every editable box's TabIndex to 0, so any Leave raised meanwhile reaches
    ''' Case Else in MixedControl_Leave; the numbers restored at the end are exactly the ones that
    ''' handler switches on, so changing them changes which calculation runs.
    ''' </summary>
    Private Sub Init()
        Dim Str As String
        Dim Drv As DataRowView

        '入力制御（読込み中の Leave では計算しない）
        Number1.TabIndex = 0
        Number2.TabIndex = 0
        Number5.TabIndex = 0
        Number6.TabIndex = 0
        Number9.TabIndex = 0
        Number10.TabIndex = 0
        Number14.TabIndex = 0
        Number15.TabIndex = 0
        Number16.TabIndex = 0
        Number20.TabIndex = 0

        ' All three tables go into the one dataset that QuitSub later checks with HasChanges.
        odaManagePlan3.Fill(dsManagePlan, "TABLE3")
        odaManagePlan7.Fill(dsManagePlan, "TABLE7")
        odaManagePlan9.Fill(dsManagePlan, "TABLE9")

        ' Example: SelectIndex 5 gives the filter "Index = 5", so each view holds only the rows of
        ' the selected plan.
        Str = "Index = " & CStr(SelectIndex)
        DataView3.RowFilter = Str
        DataView7.RowFilter = Str
        ' An empty view gets a new row keyed by SelectIndex; that added row itself counts as a
        ' change, so closing a plan opened for the first time still asks whether to save.
        If DataView7.Count = 0 Then
            '新規レコードの作成
            Drv = DataView7.AddNew
            Drv("Index") = SelectIndex
            Drv.EndEdit()
        End If
        DataView9.RowFilter = Str
        If DataView9.Count = 0 Then
            Drv = DataView9.AddNew
            Drv("Index") = SelectIndex
            Drv.EndEdit()
        End If

        '床面積は概算工事費（TABLE3）から
        Number4.Value = 0
        Number8.Value = 0
        ' Areas stay 0 when there is no TABLE3 row or the column is DBNull; only the first row of
        ' the filtered view is read.
        If DataView3.Count > 0 Then
            If Not IsDBNull(DataView3(0)("住宅延べ面積")) Then Number4.Value = DataView3(0)("住宅延べ面積")
            If Not IsDBNull(DataView3(0)("施設延べ面積")) Then Number8.Value = DataView3(0)("施設延べ面積")
        End If
        ' The acquisition-tax area boxes start from the same floor areas.
        Number12.Value = Number4.Value
        Number18.Value = Number8.Value

        ' Order matters: CalcTotal sums boxes filled by the five calls before it.
        CalcLand()
        CalcHouse()
        CalcEquip()
        CalcHouseAcquire()
        CalcEquipAcquire()
        CalcTotal()

        '入力制御解除
        Number1.TabIndex = 1
        Number2.TabIndex = 2
        Number5.TabIndex = 5
        Number6.TabIndex = 6
        Number9.TabIndex = 9
        Number10.TabIndex = 10
        Number14.TabIndex = 14
        Number15.TabIndex = 15
        Number16.TabIndex = 16
        Number20.TabIndex = 20
    End Sub

    Private Sub MixedControl_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Number1.Leave, Number2.Leave, Number5.Leave, Number6.Leave, Number9.Leave, Number10.Leave, Number14.Leave, Number15.Leave, Number16.Leave, Number20.Leave
        ' Dispatch is by the sender's TabIndex, read late-bound, not by which control it is.
        ' Example: leaving Number5 (5) runs CalcHouse, which copies Number5 into Number13, and
        ' then CalcHouseAcquire, which reads Number13.
        Select Case CInt(sender.tabindex)
            Case 1, 2 '土地
                CalcLand()
            Case 5, 6 '住宅部分
                CalcHouse()
                CalcHouseAcquire()
            Case 9, 10 '施設部分
                CalcEquip()
                CalcEquipAcquire()
            Case 14, 15, 16 '不動産取得税（住宅）
                CalcHouseAcquire()
            Case 20 '不動産取得税（施設）
                CalcEquipAcquire()
            ' Also reached while Init holds the TabIndex values at 0, so CalcTotal is skipped as
            ' well.
            Case Else
                Exit Sub
        End Select
        CalcTotal()
    End Sub

    '空欄は 0
    Private Function NumValue(ByVal n As Number) As Double
        ' Keeps the formulas below from failing on DBNull; a Nothing value converts to 0 through
        ' CDbl as well.
        If IsDBNull(n.Value) Then
            Return 0
        End If
        Return CDbl(n.Value)
    End Function

    '固定資産税（土地）＝評価額×税率×1/4
    Private Sub CalcLand()
        ' Example: valuation 10,000,000 and rate 1.4 give 10,000,000 × 1.4 / 100 / 4 = 35,000,
        ' shown unchanged in all three periods.
        Number3.Value = NumValue(Number1) * NumValue(Number2) / 100 / 4
        Number111.Value = Number3.Value
        Number112.Value = Number3.Value
        Number113.Value = Number3.Value
    End Sub

    '固定資産税（住宅部分）＝床面積×評価額／1000×税率、5年次までは1/2
    Private Sub CalcHouse()
        ' Example: area 100, value 200,000, rate 1.4: 100 × 200,000 / 1000 = 20,000, then × 1.4 /
        ' 100 = 280; the first two periods get 140 and the last 280. Number13 is refreshed here,
        ' so the acquisition tax must be recomputed afterwards.
        Number7.Value = NumValue(Number4) * NumValue(Number5) / 1000 * NumValue(Number6) / 100
        Number13.Value = Number5.Value
        Number121.Value = Number7.Value / 2
        Number122.Value = Number7.Value / 2
        Number123.Value = Number7.Value
    End Sub

    '固定資産税（施設部分）
    Private Sub CalcEquip()
        ' Same shape as CalcHouse for the facility part; Number19 takes Number9 for
        ' CalcEquipAcquire.
        Number11.Value = NumValue(Number8) * NumValue(Number9) / 1000 * NumValue(Number10) / 100
        Number19.Value = Number9.Value
        Number131.Value = Number11.Value / 2
        Number132.Value = Number11.Value / 2
        Number133.Value = Number11.Value
    End Sub

    '不動産取得税（住宅）＝（床面積×評価額－控除額×戸数）／1000×税率
    Private Sub CalcHouseAcquire()
        ' Example: area 100 and value 200,000 give 20,000; deduction 12,000 × 1 unit gives 12;
        ' (20,000 − 12) × 3 / 100 = 599.64. The result goes negative when the deduction is larger,
        ' and CalcTotal leaves it out then.
        Number17.Value = (NumValue(Number12) * NumValue(Number13) / 1000 - NumValue(Number14) * NumValue(Number15) / 1000) * NumValue(Number16) / 100
    End Sub

    '不動産取得税（施設）
    Private Sub CalcEquipAcquire()
        Number21.Value = NumValue(Number18) * NumValue(Number19) / 1000 * NumValue(Number20) / 100
    End Sub

    '１年次、２～５年次、６年次以降の合計（住宅の控除額が課税標準を超えるときは住宅分は非課税）
    Private Sub CalcTotal()
        ' Compares before the division by 1000, which gives the same answer. Example: 100 ×
        ' 200,000 = 20,000,000 is not below 12,000 × 1, so the housing part is included.
        If NumValue(Number12) * NumValue(Number13) < NumValue(Number14) * NumValue(Number15) Then
            Number141.Value = NumValue(Number21)
        Else
            Number141.Value = NumValue(Number17) + NumValue(Number21)
        End If
        ' Only the first-year total includes acquisition tax; the two later periods hold property
        ' tax alone.
        Number151.Value = Number111.Value + Number121.Value + Number131.Value + Number141.Value
        Number152.Value = Number112.Value + Number122.Value + Number132.Value
        Number153.Value = Number113.Value + Number123.Value + Number133.Value
    End Sub
End Class
