Imports GrapeCity.Win.Input

' 管理費計算：工事費、家賃収入、施設賃貸料、駐車場賃貸料のそれぞれに管理係数を掛けた年次管理費と、その計上の有無
Partial Public Class ManageCalc
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Guards QuitSub against running twice. Button1 calls QuitSub, which ends in Me.Close and
    ''' raises Closed, which calls QuitSub again. Once set, later calls return at once, so the save
    ''' prompt and the disposals happen only one time.
    ''' </summary>
    Private QuitFlag As Boolean      '  終了用ﾌﾗｸﾞ

    ''' <summary>
    ''' The form stays hidden behind a wait cursor while Init fills the tables and computes the
    ''' totals, then it is shown.
    ''' </summary>
    Private Sub ManageCalc_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Visible = False
        Cursor.Current = Cursors.WaitCursor

        ' Enter moves focus to the next control in the four coefficient inputs, the only fields
        ' the user types into here.
        Number12.Shortcuts.Add(Keys.Enter, KeyActions.NextControl)
        Number22.Shortcuts.Add(Keys.Enter, KeyActions.NextControl)
        Number32.Shortcuts.Add(Keys.Enter, KeyActions.NextControl)
        Number42.Shortcuts.Add(Keys.Enter, KeyActions.NextControl)

        Init()

        Cursor.Current = Cursors.Default
        Me.Visible = True
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Opens one fixed topic inside the help file that HelpProvider1 points to.
        Help.ShowHelp(New Control, HelpProvider1.HelpNamespace, HelpNavigator.Topic, "html\Form7.html")
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        QuitSub()
    End Sub

    Private Sub ManageCalc_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Closed
        QuitSub()
    End Sub

    Private Sub QuitSub()
        Dim R As Integer
        Dim o As Long

        If QuitFlag Then
            Return
        End If
        QuitFlag = True

        ' Commits any value still being edited in a bound control into its row. Without this,
        ' HasChanges below could miss the last value typed.
        Me.BindingContext(DataView8).EndCurrentEdit()
        Me.BindingContext(DataView1).EndCurrentEdit()
        Me.BindingContext(DataView2).EndCurrentEdit()

        '変更の有無をチェック
        If Me.dsManagePlan.HasChanges Then
            ' Yes writes TABLE8, TABLE1 and TABLE2 back through their adapters; TABLE3 is only
            ' read on this form. No discards the edits. The disposals below run in both cases.
            R = MsgBox("編集結果が保存されていません。保存しますか？", CType(MsgBoxStyle.YesNo + MsgBoxStyle.Question, MsgBoxStyle), "閉じる")
            If (R = MsgBoxResult.Yes) Then
                Cursor.Current = Cursors.WaitCursor
                o = odaManagePlan8.Update(dsManagePlan, "TABLE8")
                o = odaManagePlan1.Update(dsManagePlan, "TABLE1")
                o = odaManagePlan2.Update(dsManagePlan, "TABLE2")
                Cursor.Current = Cursors.Default
            End If
        End If

        DataView1.Dispose()
        DataView2.Dispose()
        DataView3.Dispose()
        DataView8.Dispose()
        odaManagePlan1.Dispose()
        odaManagePlan2.Dispose()
        odaManagePlan3.Dispose()
        odaManagePlan8.Dispose()

        ' When reached from Button1, this raises Closed, whose QuitSub call returns at the flag
        ' check.
        Me.Close()
    End Sub

    Private Sub Init()
        Dim Str As String
        Dim Drv As DataRowView
        Dim i As Integer

        '入力制御（読込み中の ValueChanged では計算しない）
        Number12.TabIndex = 0
        Number22.TabIndex = 0
        Number32.TabIndex = 0
        Number42.TabIndex = 0

        odaManagePlan1.Fill(dsManagePlan, "TABLE1")
        odaManagePlan2.Fill(dsManagePlan, "TABLE2")
        odaManagePlan3.Fill(dsManagePlan, "TABLE3")
        odaManagePlan8.Fill(dsManagePlan, "TABLE8")

        ' Restricts each view to the current record. For example, SelectIndex 3 gives the filter
        ' "Index = 3".
        Str = "Index = " & CStr(SelectIndex)
        DataView1.RowFilter = Str
        DataView2.RowFilter = Str
        DataView3.RowFilter = Str
        DataView8.RowFilter = Str
        ' Adds a row with this Index when TABLE8, TABLE1 or TABLE2 has none, so the bound controls
        ' and DataView1(0) and DataView2(0) below always have a row. Such a row is new, so
        ' HasChanges is true and closing asks to save even if nothing was typed.
        If DataView8.Count = 0 Then
            Drv = DataView8.AddNew
            Drv("Index") = SelectIndex
            Drv.EndEdit()
        End If
        If DataView1.Count = 0 Then
            Drv = DataView1.AddNew
            Drv("Index") = SelectIndex
            Drv.EndEdit()
        End If
        If DataView2.Count = 0 Then
            Drv = DataView2.AddNew
            Drv("Index") = SelectIndex
            Drv.EndEdit()
        End If

        '工事費（主体工事費＋屋外付帯工事費）
        Number11.Value = 0
        ' TABLE3 gets no row added, so Number11 stays 0 when the record is absent.
        If DataView3.Count > 0 Then
            ' Only cost columns 2 and 5 are summed, for both housing and facilities; a blank
            ' counts as 0.
            Number11.Value = RowValue(DataView3(0), "住宅工事費2") + RowValue(DataView3(0), "施設工事費2") _
                           + RowValue(DataView3(0), "住宅工事費5") + RowValue(DataView3(0), "施設工事費5")
        End If
        '家賃収入合計（年額）
        Number21.Value = 0
        ' Adds monthly rent × units × 12 for each of the seven slots. For example, 50,000 × 10 ×
        ' 12 adds 6,000,000.
        For i = 1 To 7
            Number21.Value = Number21.Value + RowValue(DataView1(0), "戸当たり家賃" & i) * RowValue(DataView1(0), "戸数" & i) * 12
        Next
        '施設賃貸料合計（年額）
        Number31.Value = 0
        ' Sums four monthly rents and annualises each one.
        For i = 1 To 4
            Number31.Value = Number31.Value + RowValue(DataView2(0), "賃貸料" & i) * 12
        Next
        '駐車場賃貸料合計（年額）
        Number41.Value = RowValue(DataView2(0), "普通車賃貸料") * RowValue(DataView2(0), "普通車台数") * 12 _
                       + RowValue(DataView2(0), "軽自動車賃貸料") * RowValue(DataView2(0), "軽自動車台数") * 12

        ' ValueChanged is suppressed during load, so all four results are computed once here.
        Calc13()
        Calc23()
        Calc33()
        Calc43()

        '計上（1...計上する）
        CheckBox10.Checked = (LabelKeijo1.Text = "1")
        CheckBox20.Checked = (LabelKeijo2.Text = "1")
        CheckBox30.Checked = (LabelKeijo3.Text = "1")
        CheckBox40.Checked = (LabelKeijo4.Text = "1")

        '入力制御解除
        Number12.TabIndex = 12
        Number22.TabIndex = 22
        Number32.TabIndex = 32
        Number42.TabIndex = 42
    End Sub

    '空欄は 0
    Private Function RowValue(ByVal Drv As DataRowView, ByVal Column As String) As Double
        If IsDBNull(Drv(Column)) Then
            Return 0
        End If
        Return CDbl(Drv(Column))
    End Function

    ''' <summary>
    ''' Does the same for an input control's Value, so an empty field counts as 0.
    ''' </summary>
    Private Function NumValue(ByVal n As Number) As Double
        If IsDBNull(n.Value) Then
            Return 0
        End If
        Return CDbl(n.Value)
    End Function

    Private Sub MixedControl_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Number12.ValueChanged, Number22.ValueChanged, Number32.ValueChanged, Number42.ValueChanged
        ' Recalculates only the row whose coefficient changed, picked by the sender's TabIndex.
        Select Case CInt(sender.TabIndex)
            Case 12
                Calc13()
            Case 22
                Calc23()
            Case 32
                Calc33()
            Case 42
                Calc43()
        End Select
    End Sub

    '年次管理費＝基準額×管理係数／100
    Private Sub Calc13()
        Number13.Value = NumValue(Number11) * NumValue(Number12) / 100
    End Sub

    Private Sub Calc23()
        Number23.Value = NumValue(Number21) * NumValue(Number22) / 100
    End Sub

    Private Sub Calc33()
        Number33.Value = NumValue(Number31) * NumValue(Number32) / 100
    End Sub

    Private Sub Calc43()
        Number43.Value = NumValue(Number41) * NumValue(Number42) / 100
    End Sub

    '計上のチェックを計上欄（1/0）に書く
    Private Sub MixedControl_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox10.CheckedChanged, CheckBox20.CheckedChanged, CheckBox30.CheckedChanged, CheckBox40.CheckedChanged
        ' The first three boxes map to their own labels; any other sender maps to LabelKeijo4.
        Dim Keijo As Label
        If sender Is CheckBox10 Then
            Keijo = LabelKeijo1
        ElseIf sender Is CheckBox20 Then
            Keijo = LabelKeijo2
        ElseIf sender Is CheckBox30 Then
            Keijo = LabelKeijo3
        Else
            Keijo = LabelKeijo4
        End If
        ' Writes only when the text differs, so setting the same state does not touch the row.
        ' WriteValue pushes the label's Text into its bound column, which requires the label to
        ' have a "Text" binding.
        If Keijo.Text <> IIf(CType(sender, CheckBox).Checked, "1", "0") Then
            Keijo.Text = IIf(CType(sender, CheckBox).Checked, "1", "0")
            Keijo.DataBindings("Text").WriteValue()
        End If
    End Sub
End Class
