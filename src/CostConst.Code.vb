' Drives a cost-entry form bound to one row of TABLE3. On load it fills dsManagePlan through
' odaManagePlan3, filters DataView3 to the row whose Index equals SelectIndex (adding that row
' when none exists), and runs the Calc routines once. While the user edits, each input control's
' ValueChanged event is routed by its TabIndex to the Calc routines that depend on it, so TabIndex
' values double as dispatch keys. Closing by button or by the window frame goes through QuitSub,
' which offers to write pending changes back through the adapter and uses QuitFlag so that work
' runs once.
Partial Public Class CostConst
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Hides the form and shows a wait cursor while the shortcuts are set up and Init loads data,
    ''' so half-filled fields are not shown; the form becomes visible again only after Init returns.
    ''' </summary>
    Private Sub CostConst_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Visible = False
        Cursor.Current = Cursors.WaitCursor

        '編集画面のカーソルキー等の設定
        ToolTip1.SetToolTip(Button1, "元の画面に戻る")
        ToolTip1.SetToolTip(Button2, "ヘルプ画面の表示")

        ' Each GrapeCity input control gets Enter mapped to NextControl, so Enter moves focus to
        ' the next field the way Tab does; a newly added input control needs the same line to
        ' behave alike.
        Number1.Shortcuts.Add(Keys.Enter, GrapeCity.Win.Input.KeyActions.NextControl)
        Number2.Shortcuts.Add(Keys.Enter, GrapeCity.Win.Input.KeyActions.NextControl)
        Number3.Shortcuts.Add(Keys.Enter, GrapeCity.Win.Input.KeyActions.NextControl)
        Number12.Shortcuts.Add(Keys.Enter, GrapeCity.Win.Input.KeyActions.NextControl)
        Number13.Shortcuts.Add(Keys.Enter, GrapeCity.Win.Input.KeyActions.NextControl)
        Edit15.Shortcuts.Add(Keys.Enter, GrapeCity.Win.Input.KeyActions.NextControl)
        Number22.Shortcuts.Add(Keys.Enter, GrapeCity.Win.Input.KeyActions.NextControl)
        Number23.Shortcuts.Add(Keys.Enter, GrapeCity.Win.Input.KeyActions.NextControl)
        Edit25.Shortcuts.Add(Keys.Enter, GrapeCity.Win.Input.KeyActions.NextControl)
        Number32.Shortcuts.Add(Keys.Enter, GrapeCity.Win.Input.KeyActions.NextControl)
        Number33.Shortcuts.Add(Keys.Enter, GrapeCity.Win.Input.KeyActions.NextControl)
        Edit35.Shortcuts.Add(Keys.Enter, GrapeCity.Win.Input.KeyActions.NextControl)
        Number42.Shortcuts.Add(Keys.Enter, GrapeCity.Win.Input.KeyActions.NextControl)
        Number43.Shortcuts.Add(Keys.Enter, GrapeCity.Win.Input.KeyActions.NextControl)
        Edit45.Shortcuts.Add(Keys.Enter, GrapeCity.Win.Input.KeyActions.NextControl)
        Number52.Shortcuts.Add(Keys.Enter, GrapeCity.Win.Input.KeyActions.NextControl)
        Number53.Shortcuts.Add(Keys.Enter, GrapeCity.Win.Input.KeyActions.NextControl)
        Edit55.Shortcuts.Add(Keys.Enter, GrapeCity.Win.Input.KeyActions.NextControl)
        Number62.Shortcuts.Add(Keys.Enter, GrapeCity.Win.Input.KeyActions.NextControl)
        Number63.Shortcuts.Add(Keys.Enter, GrapeCity.Win.Input.KeyActions.NextControl)
        Edit65.Shortcuts.Add(Keys.Enter, GrapeCity.Win.Input.KeyActions.NextControl)
        Number72.Shortcuts.Add(Keys.Enter, GrapeCity.Win.Input.KeyActions.NextControl)
        Number73.Shortcuts.Add(Keys.Enter, GrapeCity.Win.Input.KeyActions.NextControl)
        Edit75.Shortcuts.Add(Keys.Enter, GrapeCity.Win.Input.KeyActions.NextControl)
        Number82.Shortcuts.Add(Keys.Enter, GrapeCity.Win.Input.KeyActions.NextControl)
        Number83.Shortcuts.Add(Keys.Enter, GrapeCity.Win.Input.KeyActions.NextControl)
        Edit85.Shortcuts.Add(Keys.Enter, GrapeCity.Win.Input.KeyActions.NextControl)
        Number92.Shortcuts.Add(Keys.Enter, GrapeCity.Win.Input.KeyActions.NextControl)
        Number93.Shortcuts.Add(Keys.Enter, GrapeCity.Win.Input.KeyActions.NextControl)
        Edit95.Shortcuts.Add(Keys.Enter, GrapeCity.Win.Input.KeyActions.NextControl)
        Edit101.Shortcuts.Add(Keys.Enter, GrapeCity.Win.Input.KeyActions.NextControl)
        Number102.Shortcuts.Add(Keys.Enter, GrapeCity.Win.Input.KeyActions.NextControl)
        Number103.Shortcuts.Add(Keys.Enter, GrapeCity.Win.Input.KeyActions.NextControl)
        Edit105.Shortcuts.Add(Keys.Enter, GrapeCity.Win.Input.KeyActions.NextControl)
        Edit111.Shortcuts.Add(Keys.Enter, GrapeCity.Win.Input.KeyActions.NextControl)
        Number112.Shortcuts.Add(Keys.Enter, GrapeCity.Win.Input.KeyActions.NextControl)
        Number113.Shortcuts.Add(Keys.Enter, GrapeCity.Win.Input.KeyActions.NextControl)
        Edit115.Shortcuts.Add(Keys.Enter, GrapeCity.Win.Input.KeyActions.NextControl)

        ' Init runs while the form is still hidden, so the load and the first round of
        ' calculations happen off screen.
        Init() '初期処理

        Cursor.Current = Cursors.Default
        Visible = True
    End Sub

    ''' <summary>
    ''' Opens the help file named by HelpProvider1.HelpNamespace at the html\Form2.html topic,
    ''' passing a new Control as the parent argument.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        System.Windows.Forms.Help.ShowHelp(New System.Windows.Forms.Control(), HelpProvider1.HelpNamespace, System.Windows.Forms.HelpNavigator.Topic, "html\Form2.html") 'ヘルプ
    End Sub

    ''' <summary>
    ''' Closes through QuitSub, which may prompt to save; QuitFlag is also set once QuitSub returns,
    ''' so a later Closed event skips the save logic.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        QuitSub()
        QuitFlag = True '閉じるフラグ
    End Sub

    ''' <summary>
    ''' Handles closing from the window frame; when QuitSub has already run, QuitFlag makes this
    ''' call return at once, so the save prompt appears only once.
    ''' </summary>
    Private Sub CostConst_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Closed
        QuitSub()
    End Sub

    ''' <summary>
    ''' Shared close path: commits the pending control edit, asks to save if the DataSet has
    ''' changes, writes TABLE3 on Yes, disposes DataView3 and the adapter, then closes the form.
    ''' Answering No writes nothing to the database.
    ''' </summary>
    Private Sub QuitSub()
        Dim r As Integer
        Dim j As Long
        Dim Answer1 As Integer

        ' Re-entry guard: once QuitFlag is set, both the Closed handler and a repeated click
        ' return here without prompting again or touching the disposed view and adapter.
        If QuitFlag = True Then
            Exit Sub
        End If

        ' Pushes the value still being edited in a bound control into the current row; without
        ' this step the last edit might not be in the row yet, so HasChanges could miss it and it
        ' would not be saved.
        Me.BindingContext.Item(DataView3).EndCurrentEdit()

        'DataSetの保存
        r = CInt(dsManagePlan.HasChanges)
        ' In Visual Basic, CInt(True) is -1 and CInt(False) is 0, so Case -1 means the DataSet has
        ' changes; with no changes no case matches and the form just closes. A row added in Init
        ' when none matched also counts as a change.
        Select Case r
            Case -1 '更新あり
                Answer1 = MsgBox("編集結果が保存されていません。保存しますか？", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "閉じる")
                If Answer1 = MsgBoxResult.Yes Then
                    '更新処理して閉じる
                    System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
                    ' Update writes the added, changed and deleted rows of TABLE3 through the
                    ' adapter's commands and returns the number of rows affected, which is held in
                    ' j.
                    j = Me.odaManagePlan3.Update(Me.dsManagePlan, "TABLE3")
                    System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
                End If
        End Select

        '終了処理と閉じる
        DataView3.Dispose()
        ' Disposal comes before Close, so nothing after this point may use DataView3 or
        ' odaManagePlan3; the QuitFlag guard keeps the Closed handler from reaching them again.
        odaManagePlan3.Dispose()
        ' Mono raises Closed inside Close, so the flag is set first to end QuitSub there.
        QuitFlag = True
        Me.Close()
    End Sub

    ''' <summary>
    ''' Loads and prepares the single row this form edits, then fills the computed fields once.
    ''' </summary>
    Private Sub Init()
        '－－－－－－－－－－－－－－－－－－－－－－－
        'dsManagePlan  Tableの読み込み:TABLE3
        '－－－－－－－－－－－－－－－－－－－－－－－
        Number1.TabIndex = 0
        ' The tab indexes are set to zero before Fill because the ValueChanged handler dispatches
        ' on TabIndex and has no case for 0. Any ValueChanged raised while the row loads therefore
        ' does nothing, and the explicit Calc calls further down compute each total once instead.
        Number2.TabIndex = 0
        Number3.TabIndex = 0
        Number12.TabIndex = 0
        Number13.TabIndex = 0
        Number22.TabIndex = 0
        Number23.TabIndex = 0
        Number32.TabIndex = 0
        Number33.TabIndex = 0
        Number42.TabIndex = 0
        Number43.TabIndex = 0
        Number52.TabIndex = 0
        Number53.TabIndex = 0
        Number62.TabIndex = 0
        Number63.TabIndex = 0
        Number72.TabIndex = 0
        Number73.TabIndex = 0
        Number82.TabIndex = 0
        Number83.TabIndex = 0
        Number92.TabIndex = 0
        Number93.TabIndex = 0
        Number102.TabIndex = 0
        Number103.TabIndex = 0
        Number112.TabIndex = 0
        Number113.TabIndex = 0

        ' Fill loads TABLE3 into dsManagePlan; the filter below then narrows DataView3, which the
        ' form's BindingContext ties to the controls.
        Me.odaManagePlan3.Fill(Me.dsManagePlan, "TABLE3")

        'データビュー設定
        Dim tempwhere As String
        ' Builds a RowFilter expression such as "Index = 7" when SelectIndex is 7, so the view
        ' holds only rows for the selected index.
        tempwhere = "Index = " & SelectIndex
        Me.DataView3.RowFilter = tempwhere

        Dim Count As Integer
        Dim drv As System.Data.DataRowView
        Count = Me.DataView3.Count
        ' When no row matches, a new row is added with its Index set to SelectIndex and committed
        ' with EndEdit, so the form has a row to edit; when one or more rows match, nothing is
        ' added.
        If Count = 0 Then
            drv = Me.DataView3.AddNew
            drv.Item("Index") = SelectIndex
            drv.EndEdit()
        End If

        '数式設定・計算
        Calc4()
        Calc14()
        Calc24()
        Calc34()
        Calc44()
        Calc54()
        Calc64()
        Calc74()
        Calc84()
        Calc94()
        Calc104()
        Calc114()
        Calc122()
        Calc123()
        Calc124()
        Calc132()
        Calc133()
        Calc134()

        '表示順を戻す
        Number1.TabIndex = 1
        ' Restores the real tab order, and from here on ValueChanged dispatch takes effect. These
        ' numbers must match the Case labels in MixedControl_ValueChanged.
        Number2.TabIndex = 2
        Number3.TabIndex = 3
        Number12.TabIndex = 12
        Number13.TabIndex = 13
        Number22.TabIndex = 22
        Number23.TabIndex = 23
        Number32.TabIndex = 32
        Number33.TabIndex = 33
        Number42.TabIndex = 42
        Number43.TabIndex = 43
        Number52.TabIndex = 52
        Number53.TabIndex = 53
        Number62.TabIndex = 62
        Number63.TabIndex = 63
        Number72.TabIndex = 72
        Number73.TabIndex = 73
        Number82.TabIndex = 82
        Number83.TabIndex = 83
        Number92.TabIndex = 92
        Number93.TabIndex = 93
        Number102.TabIndex = 102
        Number103.TabIndex = 103
        Number112.TabIndex = 112
        Number113.TabIndex = 113
    End Sub

    ''' <summary>
    ''' Recalculates only what depends on the edited control: sender.TabIndex selects the case, and
    ''' each case first recomputes that line's own total, then runs the other Calc routines listed
    ''' for it. Changing a control's TabIndex in Init or in the designer silently changes or drops
    ''' its recalculation.
    ''' </summary>
    Private Sub MixedControl_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
        Number2.ValueChanged, Number3.ValueChanged, Number12.ValueChanged, Number13.ValueChanged, _
        Number22.ValueChanged, Number23.ValueChanged, Number32.ValueChanged, Number33.ValueChanged, _
        Number42.ValueChanged, Number43.ValueChanged, Number52.ValueChanged, Number53.ValueChanged, _
        Number62.ValueChanged, Number63.ValueChanged, Number72.ValueChanged, Number73.ValueChanged, _
        Number82.ValueChanged, Number83.ValueChanged, Number92.ValueChanged, Number93.ValueChanged, _
        Number102.ValueChanged, Number103.ValueChanged, Number112.ValueChanged, Number113.ValueChanged

        ' Controls whose index ends in 2 call Calc122 and Calc132, and those ending in 3 call
        ' Calc123 and Calc133. Number2 skips Calc122 because Calc122 sums only Number12 through
        ' Number112. sender is typed Object, so tabindex is resolved by late binding at run time.
        Select Case CInt(sender.tabindex)
            Case 2
                Calc4()
                Calc132()
                Calc134()
            Case 3
                Calc4()
                Calc123()
                Calc124()
                Calc133()
                Calc134()
            Case 12
                Calc14()
                Calc122()
                Calc124()
                Calc132()
                Calc134()
            Case 13
                Calc14()
                Calc123()
                Calc124()
                Calc133()
                Calc134()
            Case 22
                Calc24()
                Calc122()
                Calc124()
                Calc132()
                Calc134()
            Case 23
                Calc24()
                Calc123()
                Calc124()
                Calc133()
                Calc134()
            Case 32
                Calc34()
                Calc122()
                Calc124()
                Calc132()
                Calc134()
            Case 33
                Calc34()
                Calc123()
                Calc124()
                Calc133()
                Calc134()
            Case 42
                Calc44()
                Calc122()
                Calc124()
                Calc132()
                Calc134()
            Case 43
                Calc44()
                Calc123()
                Calc124()
                Calc133()
                Calc134()
            Case 52
                Calc54()
                Calc122()
                Calc124()
                Calc132()
                Calc134()
            Case 53
                Calc54()
                Calc123()
                Calc124()
                Calc133()
                Calc134()
            Case 62
                Calc64()
                Calc122()
                Calc124()
                Calc132()
                Calc134()
            Case 63
                Calc64()
                Calc123()
                Calc124()
                Calc133()
                Calc134()
            Case 72
                Calc74()
                Calc122()
                Calc124()
                Calc132()
                Calc134()
            Case 73
                Calc74()
                Calc123()
                Calc124()
                Calc133()
                Calc134()
            Case 82
                Calc84()
                Calc122()
                Calc124()
                Calc132()
                Calc134()
            Case 83
                Calc84()
                Calc123()
                Calc124()
                Calc133()
                Calc134()
            Case 92
                Calc94()
                Calc122()
                Calc124()
                Calc132()
                Calc134()
            Case 93
                Calc94()
                Calc123()
                Calc124()
                Calc133()
                Calc134()
            Case 102
                Calc104()
                Calc122()
                Calc124()
                Calc132()
                Calc134()
            Case 103
                Calc104()
                Calc123()
                Calc124()
                Calc133()
                Calc134()
            Case 112
                Calc114()
                Calc122()
                Calc124()
                Calc132()
                Calc134()
            Case 113
                Calc114()
                Calc123()
                Calc124()
                Calc133()
                Calc134()
        End Select
    End Sub

    ''' <summary>
    ''' Adds Number2 and Number3 into Number4 and reads DBNull as 0; for example, 3 and DBNull give
    ''' 3.
    ''' </summary>
    Private Sub Calc4()
        Dim KL2 As Double
        Dim KL3 As Double
        '□委託：旅費　   0 人日 + 0 タクシー
        If IsDBNull(Number2.Value) Then
            KL2 = 0
        Else
            KL2 = Number2.Value
        End If
        If IsDBNull(Number3.Value) Then
            KL3 = 0
        Else
            KL3 = Number3.Value
        End If
        Number4.Value = KL2 + KL3
    End Sub

    ''' <summary>
    ''' Adds Number12 and Number13 into Number14 with DBNull counted as 0; for example, 2.5 and
    ''' DBNull give 2.5.
    ''' </summary>
    Private Sub Calc14()
        Dim KM2 As Double
        Dim KM3 As Double
        '□国内旅費：０人日
        If IsDBNull(Number12.Value) Then
            KM2 = 0
        Else
            KM2 = Number12.Value
        End If
        If IsDBNull(Number13.Value) Then
            KM3 = 0
        Else
            KM3 = Number13.Value
        End If
        Number14.Value = KM2 + KM3
        ' A zero total is shown as empty text instead of 0; for example, two DBNull inputs give 0
        ' and the field appears blank. The line totals below repeat this step.
        If Number14.Value = 0 Then
            Number14.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Sums Number22 and Number23 into Number24, treating DBNull as 0 and blanking a zero total as
    ''' Calc14 does.
    ''' </summary>
    Private Sub Calc24()
        Dim KN2 As Double
        Dim KN3 As Double
        '□海外旅費海外旅費　0 人日
        If IsDBNull(Number22.Value) Then
            KN2 = 0
        Else
            KN2 = Number22.Value
        End If
        If IsDBNull(Number23.Value) Then
            KN3 = 0
        Else
            KN3 = Number23.Value
        End If
        Number24.Value = KN2 + KN3
        If Number24.Value = 0 Then
            Number24.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Sums Number32 and Number33 into Number34, treating DBNull as 0 and blanking a zero total.
    ''' </summary>
    Private Sub Calc34()
        '□消耗品費 (　100 千円×0.1)
        Dim KO2 As Double
        Dim KO3 As Double
        If IsDBNull(Number32.Value) Then
            KO2 = 0
        Else
            KO2 = Number32.Value
        End If
        If IsDBNull(Number33.Value) Then
            KO3 = 0
        Else
            KO3 = Number33.Value
        End If
        Number34.Value = KO2 + KO3
        If Number34.Value = 0 Then
            Number34.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Sums Number42 and Number43 into Number44, treating DBNull as 0 and blanking a zero total.
    ''' </summary>
    Private Sub Calc44()
        '□印刷製本費 　計
        Dim KP2 As Double
        Dim KP3 As Double
        If IsDBNull(Number42.Value) Then
            KP2 = 0
        Else
            KP2 = Number42.Value
        End If
        If IsDBNull(Number43.Value) Then
            KP3 = 0
        Else
            KP3 = Number43.Value
        End If
        Number44.Value = KP2 + KP3
        If Number44.Value = 0 Then
            Number44.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Sums Number52 and Number53 into Number54, treating DBNull as 0 and blanking a zero total.
    ''' </summary>
    Private Sub Calc54()
        '□会議費 　計
        Dim KQ2 As Double
        Dim KQ3 As Double
        If IsDBNull(Number52.Value) Then
            KQ2 = 0
        Else
            KQ2 = Number52.Value
        End If
        If IsDBNull(Number53.Value) Then
            KQ3 = 0
        Else
            KQ3 = Number53.Value
        End If
        Number54.Value = KQ2 + KQ3
        If Number54.Value = 0 Then
            Number54.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Sums Number62 and Number63 into Number64, treating DBNull as 0 and blanking a zero total.
    ''' </summary>
    Private Sub Calc64()
        '□会議費 　計
        Dim KR2 As Double
        Dim KR3 As Double
        If IsDBNull(Number62.Value) Then
            KR2 = 0
        Else
            KR2 = Number62.Value
        End If
        If IsDBNull(Number63.Value) Then
            KR3 = 0
        Else
            KR3 = Number63.Value
        End If
        Number64.Value = KR2 + KR3
        If Number64.Value = 0 Then
            Number64.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Sums Number72 and Number73 into Number74, treating DBNull as 0 and blanking a zero total.
    ''' </summary>
    Private Sub Calc74()
        '□通信運搬費 　計
        Dim KS2 As Double
        Dim KS3 As Double
        If IsDBNull(Number72.Value) Then
            KS2 = 0
        Else
            KS2 = Number72.Value
        End If
        If IsDBNull(Number73.Value) Then
            KS3 = 0
        Else
            KS3 = Number73.Value
        End If
        Number74.Value = KS2 + KS3
        If Number74.Value = 0 Then
            Number74.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Sums Number82 and Number83 into Number84, treating DBNull as 0 and blanking a zero total.
    ''' </summary>
    Private Sub Calc84()
        '□委託費 　計
        Dim KT2 As Double
        Dim KT3 As Double
        If IsDBNull(Number82.Value) Then
            KT2 = 0
        Else
            KT2 = Number82.Value
        End If
        If IsDBNull(Number83.Value) Then
            KT3 = 0
        Else
            KT3 = Number83.Value
        End If
        Number84.Value = KT2 + KT3
        If Number84.Value = 0 Then
            Number84.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Sums Number92 and Number93 into Number94, treating DBNull as 0 and blanking a zero total.
    ''' </summary>
    Private Sub Calc94()
        '□賃借損料 　計
        Dim KU2 As Double
        Dim KU3 As Double
        If IsDBNull(Number92.Value) Then
            KU2 = 0
        Else
            KU2 = Number92.Value
        End If
        If IsDBNull(Number93.Value) Then
            KU3 = 0
        Else
            KU3 = Number93.Value
        End If
        Number94.Value = KU2 + KU3
        If Number94.Value = 0 Then
            Number94.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Sums Number102 and Number103 into Number104, treating DBNull as 0 and blanking a zero total.
    ''' </summary>
    Private Sub Calc104()
        '□雑役務費 　計
        Dim KV2 As Double
        Dim KV3 As Double
        If IsDBNull(Number102.Value) Then
            KV2 = 0
        Else
            KV2 = Number102.Value
        End If
        If IsDBNull(Number103.Value) Then
            KV3 = 0
        Else
            KV3 = Number103.Value
        End If
        Number104.Value = KV2 + KV3
        If Number104.Value = 0 Then
            Number104.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Sums Number112 and Number113 into Number114, treating DBNull as 0 and blanking a zero total.
    ''' </summary>
    Private Sub Calc114()
        '□その他 　計
        Dim KW2 As Double
        Dim KW3 As Double
        If IsDBNull(Number112.Value) Then
            KW2 = 0
        Else
            KW2 = Number112.Value
        End If
        If IsDBNull(Number113.Value) Then
            KW3 = 0
        Else
            KW3 = Number113.Value
        End If
        Number114.Value = KW2 + KW3
        If Number114.Value = 0 Then
            Number114.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Adds the eleven inputs Number12, Number22 and so on through Number112 into Number122, taking
    ''' DBNull as 0. For example, Number12 = 5, Number32 = 2 and the rest DBNull give 7. Unlike the
    ''' line totals, a zero result stays 0 rather than going blank.
    ''' </summary>
    Private Sub Calc122()
        ' Dim KY2(10) declares indices 0 through 10, one slot per line, so the loop bound of 10
        ' must follow the array size if a line is added.
        Dim KY2(10) As Double
        Dim Total1 As Double
        Dim Calc1 As Integer
        '業務委託費　計
        If IsDBNull(Number12.Value) Then
            KY2(0) = 0
        Else
            KY2(0) = Number12.Value
        End If
        If IsDBNull(Number22.Value) Then
            KY2(1) = 0
        Else
            KY2(1) = Number22.Value
        End If
        If IsDBNull(Number32.Value) Then
            KY2(2) = 0
        Else
            KY2(2) = Number32.Value
        End If
        If IsDBNull(Number42.Value) Then
            KY2(3) = 0
        Else
            KY2(3) = Number42.Value
        End If
        If IsDBNull(Number52.Value) Then
            KY2(4) = 0
        Else
            KY2(4) = Number52.Value
        End If
        If IsDBNull(Number62.Value) Then
            KY2(5) = 0
        Else
            KY2(5) = Number62.Value
        End If
        If IsDBNull(Number72.Value) Then
            KY2(6) = 0
        Else
            KY2(6) = Number72.Value
        End If
        If IsDBNull(Number82.Value) Then
            KY2(7) = 0
        Else
            KY2(7) = Number82.Value
        End If
        If IsDBNull(Number92.Value) Then
            KY2(8) = 0
        Else
            KY2(8) = Number92.Value
        End If
        If IsDBNull(Number102.Value) Then
            KY2(9) = 0
        Else
            KY2(9) = Number102.Value
        End If
        If IsDBNull(Number112.Value) Then
            KY2(10) = 0
        Else
            KY2(10) = Number112.Value
        End If

        ' Total1 starts at 0 and the loop adds all eleven slots in order, so a form with every
        ' input empty yields 0.
        Total1 = 0
        For Calc1 = 0 To 10
            Total1 = Total1 + KY2(Calc1)
        Next Calc1
        Number122.Value = Total1
    End Sub

End Class
