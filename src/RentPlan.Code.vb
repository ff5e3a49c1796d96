' Drives a rent and expense calculation form that loads, edits and saves the records for the plan
' picked by SelectIndex. Load takes working copies of the shared setup values and tax switch, then
' Init fills three tables, makes sure each filtered view has a row for the current index, and runs
' the Calc routines once to fill the derived fields. The Leave handlers identify the edited
' control by its TabIndex and rerun only the Calc routines that depend on it, while the radio
' buttons toggle the working tax switch. QuitSub is reached from Button1 or the Closed event and
' guarded by QuitFlag. It copies setup values back, offers to write pending dataset changes
' through the three adapters, disposes the views and adapters and closes the form.
Imports GrapeCity.Win.Input

Partial Public Class RentPlan

    Inherits System.Windows.Forms.Form

    '経費計算表画面で使用
    Private Sub RentPlan_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The form stays hidden with a wait cursor while shortcuts, working copies and Init are
        ' set up, and becomes visible only at the end, so half-filled fields and the TabIndex
        ' changes in Init are never seen.
        Me.Visible = False
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor

        'ツールチップに表示する文字列を指定する
        ToolTip1.SetToolTip(Button1, "元の画面に戻る")
        ToolTip1.SetToolTip(Button2, "ヘルプ画面の表示")

        'エンターキーでの移動
        Number1.Shortcuts.Add(Keys.Enter, KeyActions.NextControl)
        ' Each GrapeCity input control gets Enter mapped to NextControl, so Enter moves focus like
        ' Tab; leaving a control raises Leave, which is what starts recalculation in the Leave
        ' handlers below, so a new input control needs its own line here.
        Number2.Shortcuts.Add(Keys.Enter, KeyActions.NextControl)
        Number3.Shortcuts.Add(Keys.Enter, KeyActions.NextControl)
        Number4.Shortcuts.Add(Keys.Enter, KeyActions.NextControl)
        Edit11.Shortcuts.Add(Keys.Enter, KeyActions.NextControl)
        Number12.Shortcuts.Add(Keys.Enter, KeyActions.NextControl)
        Number13.Shortcuts.Add(Keys.Enter, KeyActions.NextControl)
        Number15.Shortcuts.Add(Keys.Enter, KeyActions.NextControl)
        Edit20.Shortcuts.Add(Keys.Enter, KeyActions.NextControl)
        Edit21.Shortcuts.Add(Keys.Enter, KeyActions.NextControl)
        Number22.Shortcuts.Add(Keys.Enter, KeyActions.NextControl)
        Number23.Shortcuts.Add(Keys.Enter, KeyActions.NextControl)
        Number25.Shortcuts.Add(Keys.Enter, KeyActions.NextControl)
        Edit30.Shortcuts.Add(Keys.Enter, KeyActions.NextControl)
        Edit31.Shortcuts.Add(Keys.Enter, KeyActions.NextControl)
        Number32.Shortcuts.Add(Keys.Enter, KeyActions.NextControl)
        Number33.Shortcuts.Add(Keys.Enter, KeyActions.NextControl)
        Number35.Shortcuts.Add(Keys.Enter, KeyActions.NextControl)
        Edit40.Shortcuts.Add(Keys.Enter, KeyActions.NextControl)
        Edit41.Shortcuts.Add(Keys.Enter, KeyActions.NextControl)
        Number42.Shortcuts.Add(Keys.Enter, KeyActions.NextControl)
        Number43.Shortcuts.Add(Keys.Enter, KeyActions.NextControl)
        Number45.Shortcuts.Add(Keys.Enter, KeyActions.NextControl)
        Edit50.Shortcuts.Add(Keys.Enter, KeyActions.NextControl)
        Edit51.Shortcuts.Add(Keys.Enter, KeyActions.NextControl)
        Number52.Shortcuts.Add(Keys.Enter, KeyActions.NextControl)
        Number53.Shortcuts.Add(Keys.Enter, KeyActions.NextControl)
        Number55.Shortcuts.Add(Keys.Enter, KeyActions.NextControl)
        Edit60.Shortcuts.Add(Keys.Enter, KeyActions.NextControl)
        Edit61.Shortcuts.Add(Keys.Enter, KeyActions.NextControl)
        Number62.Shortcuts.Add(Keys.Enter, KeyActions.NextControl)
        Number63.Shortcuts.Add(Keys.Enter, KeyActions.NextControl)
        Number65.Shortcuts.Add(Keys.Enter, KeyActions.NextControl)
        Edit70.Shortcuts.Add(Keys.Enter, KeyActions.NextControl)
        Edit71.Shortcuts.Add(Keys.Enter, KeyActions.NextControl)
        Number72.Shortcuts.Add(Keys.Enter, KeyActions.NextControl)
        Number73.Shortcuts.Add(Keys.Enter, KeyActions.NextControl)
        Number75.Shortcuts.Add(Keys.Enter, KeyActions.NextControl)
        Edit80.Shortcuts.Add(Keys.Enter, KeyActions.NextControl)
        Number101.Shortcuts.Add(Keys.Enter, KeyActions.NextControl)
        Number102.Shortcuts.Add(Keys.Enter, KeyActions.NextControl)
        Number103.Shortcuts.Add(Keys.Enter, KeyActions.NextControl)
        Number104.Shortcuts.Add(Keys.Enter, KeyActions.NextControl)
        Number111.Shortcuts.Add(Keys.Enter, KeyActions.NextControl)
        Edit112.Shortcuts.Add(Keys.Enter, KeyActions.NextControl)
        Number113.Shortcuts.Add(Keys.Enter, KeyActions.NextControl)
        Number115.Shortcuts.Add(Keys.Enter, KeyActions.NextControl)
        Edit119.Shortcuts.Add(Keys.Enter, KeyActions.NextControl)
        Number121.Shortcuts.Add(Keys.Enter, KeyActions.NextControl)
        Edit122.Shortcuts.Add(Keys.Enter, KeyActions.NextControl)
        Number123.Shortcuts.Add(Keys.Enter, KeyActions.NextControl)
        Number125.Shortcuts.Add(Keys.Enter, KeyActions.NextControl)
        Edit129.Shortcuts.Add(Keys.Enter, KeyActions.NextControl)
        Number131.Shortcuts.Add(Keys.Enter, KeyActions.NextControl)
        Edit132.Shortcuts.Add(Keys.Enter, KeyActions.NextControl)
        Number133.Shortcuts.Add(Keys.Enter, KeyActions.NextControl)
        Number135.Shortcuts.Add(Keys.Enter, KeyActions.NextControl)
        Edit139.Shortcuts.Add(Keys.Enter, KeyActions.NextControl)
        Number141.Shortcuts.Add(Keys.Enter, KeyActions.NextControl)
        Edit142.Shortcuts.Add(Keys.Enter, KeyActions.NextControl)
        Number143.Shortcuts.Add(Keys.Enter, KeyActions.NextControl)
        Number145.Shortcuts.Add(Keys.Enter, KeyActions.NextControl)
        Edit149.Shortcuts.Add(Keys.Enter, KeyActions.NextControl)
        Number201.Shortcuts.Add(Keys.Enter, KeyActions.NextControl)
        Number202.Shortcuts.Add(Keys.Enter, KeyActions.NextControl)
        Number203.Shortcuts.Add(Keys.Enter, KeyActions.NextControl)
        Number212.Shortcuts.Add(Keys.Enter, KeyActions.NextControl)
        Number213.Shortcuts.Add(Keys.Enter, KeyActions.NextControl)
        Edit217.Shortcuts.Add(Keys.Enter, KeyActions.NextControl)
        Number222.Shortcuts.Add(Keys.Enter, KeyActions.NextControl)
        Number223.Shortcuts.Add(Keys.Enter, KeyActions.NextControl)
        Edit227.Shortcuts.Add(Keys.Enter, KeyActions.NextControl)

        ' The working copies are taken before Init because Init reads wTax_SW to set the radio
        ' buttons, and QuitSub later copies these values back to SetupTable1 and Tax_SW.
        wSetupTable1.data1 = SetupTable1.data1
        wSetupTable1.data2 = SetupTable1.data2
        wSetupTable1.data3 = SetupTable1.data3
        wSetupTable1.data4 = SetupTable1.data4
        wSetupTable1.data5 = SetupTable1.data5
        wTax_SW = Tax_SW
        'ON/OFF初期設定
        Init()

        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
        Me.Visible = True

    End Sub

    '経費計算表画面のヘルプボタンで使用
    Private Sub Button2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' A new throwaway Control serves as the parent of the help window, and the topic path is
        ' resolved inside the file named by HelpProvider1.HelpNamespace.
        System.Windows.Forms.Help.ShowHelp(New System.Windows.Forms.Control, HelpProvider1.HelpNamespace, _
        HelpNavigator.Topic, "html\Form1.html")
    End Sub

    '経費計算表画面で使用
    Private Sub Button1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' QuitSub ends with Me.Close, whose Closed event calls QuitSub again; the flag that
        ' QuitSub sets makes that second call return at once.
        QuitSub()
        QuitFlag = True
    End Sub

    '経費計算表画面の閉じるボタンで使用
    Private Sub RentPlan_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Closed
        '終了処理
        QuitSub()
    End Sub

    '経費計算表画面の終了処理で使用
    Private Sub QuitSub()


        '二重処理防止
        If QuitFlag Then
            ' Returns early once QuitSub has run, so saving, prompting and disposing happen a
            ' single time even though both Button1 and the Closed event lead here.
            Exit Sub
        End If

        Dim CheckFlag As Integer
        Dim RecCount As Long
        Dim RetVal As Boolean
        ' CheckChange decides whether the working setup copies and tax switch are written back and
        ' persisted with SysSave; when it returns True, that step is skipped.
        RetVal = CheckChange()
        If Not (RetVal) Then
            'システムファイルの保存
            SetupTable1.data1 = wSetupTable1.data1
            SetupTable1.data2 = wSetupTable1.data2
            SetupTable1.data3 = wSetupTable1.data3
            SetupTable1.data4 = wSetupTable1.data4
            SetupTable1.data5 = wSetupTable1.data5
            Tax_SW = wTax_SW
            Call SysSave()
        End If

        'ビューの編集を終了する
        BindingContext(DataView1).EndCurrentEdit()
        ' EndCurrentEdit commits the current row edit held by each view's currency manager into
        ' dsManagePlan, so the HasChanges check and the updates below include the last edited
        ' field.
        BindingContext(DataView2).EndCurrentEdit()
        BindingContext(DataView9).EndCurrentEdit()
        '更新チェック
        CheckFlag = CInt(Me.dsManagePlan.HasChanges())
        If CheckFlag = -1 Then
            Dim RetValue As Integer
            ' Answering No skips the adapter updates and goes straight to disposal.
            RetValue = MsgBox("編集結果が保存されていません。保存しますか？", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "閉じる")
            If RetValue = vbYes Then
                Cursor.Current = Cursors.WaitCursor
                ' Each adapter writes back only its own table, in the order TABLE1, TABLE2,
                ' TABLE9; RecCount receives each affected-row count in turn, so only the last
                ' count remains.
                RecCount = odaManagePlan1.Update(dsManagePlan, "TABLE1")
                RecCount = odaManagePlan2.Update(dsManagePlan, "TABLE2")
                RecCount = odaManagePlan9.Update(dsManagePlan, "TABLE9")
                Cursor.Current = Cursors.Default
            End If
        End If

        '開放
        DataView1.Dispose()
        ' Disposal comes after the updates because the adapters are needed to save; after this
        ' point the views and adapters must not be used again, which is another reason the
        ' QuitFlag guard matters.
        DataView2.Dispose()
        DataView9.Dispose()
        odaManagePlan1.Dispose()
        odaManagePlan2.Dispose()
        odaManagePlan9.Dispose()
        ' Mono raises Closed inside Close, so the flag is set first to end QuitSub there.
        QuitFlag = True
        Me.Close()
    End Sub

    '初期設定
    Private Sub Init()

        ' Expects SelectIndex and wTax_SW to be set before it runs; Load sets wTax_SW just before
        ' the call.
        Dim RecCount As Integer
        Dim RowView As DataRowView
        Dim SS As String

        'ON/OFF初期設定
        If wTax_SW = 1 Then
            ' Any value other than 1, including 0, selects RadioButton2.
            RadioButton1.Checked = True
            RadioButton2.Checked = False
        Else
            RadioButton2.Checked = True
            RadioButton1.Checked = False
        End If

        ' Parking these input controls at TabIndex 0 makes both Leave handlers fall through their
        ' Select Case while tables are filled and rows added, so no Leave during setup reruns a
        ' calculation or writes to SetupTable1; the real values are restored at the end of Init.
        Number3.TabIndex = 0
        Number4.TabIndex = 0
        Number103.TabIndex = 0
        Number104.TabIndex = 0
        Number203.TabIndex = 0

        Number12.TabIndex = 0
        Number13.TabIndex = 0
        Number15.TabIndex = 0
        Number22.TabIndex = 0
        Number23.TabIndex = 0
        Number25.TabIndex = 0
        Number32.TabIndex = 0
        Number33.TabIndex = 0
        Number35.TabIndex = 0
        Number42.TabIndex = 0
        Number43.TabIndex = 0
        Number45.TabIndex = 0
        Number52.TabIndex = 0
        Number53.TabIndex = 0
        Number55.TabIndex = 0
        Number62.TabIndex = 0
        Number63.TabIndex = 0
        Number65.TabIndex = 0
        Number72.TabIndex = 0
        Number73.TabIndex = 0
        Number75.TabIndex = 0

        Number113.TabIndex = 0
        Number115.TabIndex = 0
        Number123.TabIndex = 0
        Number125.TabIndex = 0
        Number133.TabIndex = 0
        Number135.TabIndex = 0
        Number143.TabIndex = 0
        Number145.TabIndex = 0
        Number212.TabIndex = 0
        Number213.TabIndex = 0
        Number222.TabIndex = 0
        Number223.TabIndex = 0

        '編集用データテーブルの中身を入れる
        odaManagePlan1.Fill(dsManagePlan, "TABLE1")
        ' Fill loads TABLE1, TABLE2 and TABLE9 into dsManagePlan before the three views are
        ' filtered.
        odaManagePlan2.Fill(dsManagePlan, "TABLE2")
        odaManagePlan9.Fill(dsManagePlan, "TABLE9")

        'GridからINDEXを取得左表
        SS = "Index" & " = " & CStr(SelectIndex)
        ' The filter has the form Index = n; for SelectIndex 7 it is "Index = 7", so each view
        ' shows only the rows for the current plan.
        DataView1.RowFilter = SS
        ' When a row exists, Keisu01 and Keisu02 are read from Number3 and Number4, with DBNull
        ' counted as 0; otherwise a new row is added for the index and the defaults 3 and 1 go
        ' into Keisu01, Keisu02 and their controls.
        RecCount = DataView1.Count
        If RecCount > 0 Then
            'レコードが存在している
            If IsDBNull(Number3.Value) = True Then
                Keisu01 = 0
            Else
                Keisu01 = CInt(Number3.Value)
            End If
            If IsDBNull(Number4.Value) = True Then
                Keisu02 = 0
            Else
                Keisu02 = CInt(Number4.Value)
            End If
        Else
            'レコードが存在していない
            RowView = DataView1.AddNew
            ' Only the Index column is set on the new row, and EndEdit commits it so it stays in
            ' the view under the filter; the added row also makes HasChanges True, so QuitSub will
            ' ask about saving even if nothing was typed.
            RowView.Item("Index") = SelectIndex
            RowView.EndEdit()
            Keisu01 = 3
            Number3.Value = Keisu01
            Keisu02 = 1
            Number4.Value = Keisu02
        End If

        '右表
        DataView2.RowFilter = SS
        ' Same pattern for the second table: existing values come from Number103, Number104 and
        ' Number203 with DBNull as 0, or a new row gets the defaults 10, 3 and 3.
        RecCount = DataView2.Count
        If RecCount > 0 Then
            'レコードが存在している
            If IsDBNull(Number103.Value) = True Then
                Keisu03 = 0
            Else
                Keisu03 = CInt(Number103.Value)
            End If
            If IsDBNull(Number104.Value) = True Then
                Keisu04 = 0
            Else
                Keisu04 = CInt(Number104.Value)
            End If
            If IsDBNull(Number203.Value) = True Then
                Keisu05 = 0
            Else
                Keisu05 = CInt(Number203.Value)
            End If
        Else
            'レコードが存在していない
            RowView = DataView2.AddNew
            RowView.Item("Index") = SelectIndex
            RowView.EndEdit()
            Keisu03 = 10
            Keisu04 = 3
            Keisu05 = 3
            Number103.Value = Keisu03
            Number104.Value = Keisu04
            Number203.Value = Keisu05
        End If

        'その他データの読込み
        DataView9.RowFilter = SS
        RecCount = DataView9.Count
        ' The third table only needs a row to exist for the index; no Keisu value is taken from
        ' it.
        If RecCount = 0 Then
            'レコードが存在していない
            RowView = DataView9.AddNew
            RowView.Item("Index") = SelectIndex
            RowView.EndEdit()
        End If


        ' Runs the first group of calculations once so the derived fields show values on open,
        ' keeping the same relative order that MixedControl_Leave1 uses.
        Call Calc14()
        Call Calc16()
        Call Calc17()
        Call Calc18()
        Call Calc19()
        Call Calc24()
        Call Calc26()
        Call Calc27()
        Call Calc28()
        Call Calc29()
        Call Calc34()
        Call Calc36()
        Call Calc37()
        Call Calc38()
        Call Calc39()
        Call Calc44()
        Call Calc46()
        Call Calc47()
        Call Calc48()
        Call Calc49()
        Call Calc54()
        Call Calc56()
        Call Calc57()
        Call Calc58()
        Call Calc59()
        Call Calc64()
        Call Calc66()
        Call Calc67()
        Call Calc68()
        Call Calc69()
        Call Calc74()
        Call Calc76()
        Call Calc77()
        Call Calc78()
        Call Calc79()
        Call Calc83()
        Call Calc86()
        Call Calc87()
        Call Calc88()
        Call Calc89()

        ' These groups cover the fields handled by MixedControl_Leave2, again in the order that
        ' handler uses.
        Call Calc114()
        Call Calc116()
        Call Calc117()
        Call Calc118()
        Call Calc124()
        Call Calc126()
        Call Calc127()
        Call Calc128()
        Call Calc134()
        Call Calc136()
        Call Calc137()
        Call Calc138()
        Call Calc144()
        Call Calc146()
        Call Calc147()
        Call Calc148()
        Call Calc155()
        Call Calc156()
        Call Calc157()
        Call Calc158()

        Call Calc214()
        Call Calc215()
        Call Calc216()
        Call Calc224()
        Call Calc225()
        Call Calc226()
        Call Calc233()
        Call Calc234()
        Call Calc235()
        Call Calc236()

        ' The restored TabIndex values must equal the Case labels in the Leave handlers, because
        ' those handlers identify a control only by its TabIndex; renumbering a control here or in
        ' the designer breaks its recalculation.
        Number3.TabIndex = 3
        Number4.TabIndex = 4
        Number103.TabIndex = 103
        Number104.TabIndex = 104
        Number203.TabIndex = 203

        Number12.TabIndex = 12
        Number13.TabIndex = 13
        Number15.TabIndex = 15
        Number22.TabIndex = 22
        Number23.TabIndex = 23
        Number25.TabIndex = 25
        Number32.TabIndex = 32
        Number33.TabIndex = 33
        Number35.TabIndex = 35
        Number42.TabIndex = 42
        Number43.TabIndex = 43
        Number45.TabIndex = 45
        Number52.TabIndex = 52
        Number53.TabIndex = 53
        Number55.TabIndex = 55
        Number62.TabIndex = 62
        Number63.TabIndex = 63
        Number65.TabIndex = 65
        Number72.TabIndex = 72
        Number73.TabIndex = 73
        Number75.TabIndex = 75

        Number113.TabIndex = 113
        Number115.TabIndex = 115
        Number123.TabIndex = 123
        Number125.TabIndex = 125
        Number133.TabIndex = 133
        Number135.TabIndex = 135
        Number143.TabIndex = 143
        Number145.TabIndex = 145
        Number212.TabIndex = 212
        Number213.TabIndex = 213
        Number222.TabIndex = 222
        Number223.TabIndex = 223

    End Sub

    '経費計算表画面のクリック処理で使用
    Private Sub MixedControl_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton2.Click, RadioButton1.Click
        Dim index As Integer 'インデックスを取得
        ' Dispatch depends on the radio buttons having TabIndex 401 and 402; sender.tabindex is a
        ' late-bound lookup, which compiles only with Option Strict Off.
        index = CInt(sender.tabindex)
        Select Case index
            'ON/OFF
            Case 401
                ' wTax_SW changes only from 2 to 1 or from 1 to 2, and the other button is
                ' unchecked by hand. Example: wTax_SW 0 at load checks RadioButton2, and a later
                ' click on RadioButton1 leaves wTax_SW at 0.
                If wTax_SW = 2 Then
                    wTax_SW = 1
                End If
                RadioButton2.Checked = False
            Case 402
                If wTax_SW = 1 Then
                    wTax_SW = 2
                End If
                RadioButton1.Checked = False
        End Select
    End Sub

    '経費計算表画面のリーブ処理で使用
    Private Sub MixedControl_Leave1(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
    Number3.Leave, _
    Number4.Leave, _
    Number12.Leave, _
    Number13.Leave, _
    Number15.Leave, _
    Number22.Leave, _
    Number23.Leave, _
    Number25.Leave, _
    Number32.Leave, _
    Number33.Leave, _
    Number35.Leave, _
    Number42.Leave, _
    Number43.Leave, _
    Number45.Leave, _
    Number52.Leave, _
    Number53.Leave, _
    Number55.Leave, _
    Number62.Leave, _
    Number63.Leave, _
    Number65.Leave, _
    Number72.Leave, _
    Number73.Leave, _
    Number75.Leave
        Dim index As Integer 'インデックスを取得
        ' Each case reruns only the routines that depend on the field just left; a TabIndex of 0,
        ' as set during Init, matches no case.
        index = CInt(sender.tabindex)
        Select Case index
            ' Keisu01 is taken from Number3 and written straight into SetupTable1.data1, not
            ' wSetupTable1, and then the routine ending in 8 of each row group, Calc18 to Calc88,
            ' reruns; Number3 must hold a value here, since CInt of DBNull throws.
            Case 3 '回数
                Keisu01 = CInt(Number3.Value)
                SetupTable1.data1 = Keisu01 '当月レコード値更新
                Call Calc18()
                Call Calc28()
                Call Calc38()
                Call Calc48()
                Call Calc58()
                Call Calc68()
                Call Calc78()
                Call Calc88()
            Case 4 '表示単位
                ' Keisu02 goes into SetupTable1.data2 and the routine ending in 9 of each row
                ' group, Calc19 to Calc89, reruns.
                Keisu02 = CInt(Number4.Value)
                SetupTable1.data2 = Keisu02 '当月レコード値更新
                Call Calc19()
                Call Calc29()
                Call Calc39()
                Call Calc49()
                Call Calc59()
                Call Calc69()
                Call Calc79()
                Call Calc89()
            ' Only Calc14 reads the area, as Number15 times 1000 divided by Number12.
            Case 12 '賃貸面積
                Call Calc14()
            ' A change to the 年額単価 field reruns the row's Calc16 to Calc19, then Calc83 and Calc86
            ' to Calc89; the 年額賃料 case reruns Calc14 instead of Calc83. Cases 22 to 75 repeat this
            ' pattern with the tens digit moved to the next row.
            Case 13 '年額単価
                Call Calc16()
                Call Calc17()
                Call Calc18()
                Call Calc19()
                Call Calc83()
                Call Calc86()
                Call Calc87()
                Call Calc88()
                Call Calc89()
            Case 15 '年額賃料
                Call Calc14()
                Call Calc16()
                Call Calc17()
                Call Calc18()
                Call Calc19()
                Call Calc86()
                Call Calc87()
                Call Calc88()
                Call Calc89()
            Case 22 '賃貸面積
                Call Calc24()
            Case 23 '年額単価
                Call Calc26()
                Call Calc27()
                Call Calc28()
                Call Calc29()
                Call Calc83()
                Call Calc86()
                Call Calc87()
                Call Calc88()
                Call Calc89()
            Case 25 '年額賃料
                Call Calc24()
                Call Calc26()
                Call Calc27()
                Call Calc28()
                Call Calc29()
                Call Calc86()
                Call Calc87()
                Call Calc88()
                Call Calc89()
            Case 32 '賃貸面積
                Call Calc34()
            Case 33 '年額単価
                Call Calc36()
                Call Calc37()
                Call Calc38()
                Call Calc39()
                Call Calc83()
                Call Calc86()
                Call Calc87()
                Call Calc88()
                Call Calc89()
            Case 35 '年額賃料
                Call Calc34()
                Call Calc36()
                Call Calc37()
                Call Calc38()
                Call Calc39()
                Call Calc86()
                Call Calc87()
                Call Calc88()
                Call Calc89()
            Case 42 '賃貸面積
                Call Calc44()
            Case 43 '年額単価
                Call Calc46()
                Call Calc47()
                Call Calc48()
                Call Calc49()
                Call Calc83()
                Call Calc86()
                Call Calc87()
                Call Calc88()
                Call Calc89()
            Case 45 '年額賃料
                Call Calc44()
                Call Calc46()
                Call Calc47()
                Call Calc48()
                Call Calc49()
                Call Calc86()
                Call Calc87()
                Call Calc88()
                Call Calc89()
            Case 52 '賃貸面積
                Call Calc54()
            Case 53 '年額単価
                Call Calc56()
                Call Calc57()
                Call Calc58()
                Call Calc59()
                Call Calc83()
                Call Calc86()
                Call Calc87()
                Call Calc88()
                Call Calc89()
            Case 55 '年額賃料
                Call Calc54()
                Call Calc56()
                Call Calc57()
                Call Calc58()
                Call Calc59()
                Call Calc86()
                Call Calc87()
                Call Calc88()
                Call Calc89()
            Case 62 '賃貸面積
                Call Calc64()
            Case 63 '年額単価
                Call Calc66()
                Call Calc67()
                Call Calc68()
                Call Calc69()
                Call Calc83()
                Call Calc86()
                Call Calc87()
                Call Calc88()
                Call Calc89()
            Case 65 '年額賃料
                Call Calc64()
                Call Calc66()
                Call Calc67()
                Call Calc68()
                Call Calc69()
                Call Calc86()
                Call Calc87()
                Call Calc88()
                Call Calc89()
            Case 72 '賃貸面積
                Call Calc74()
            Case 73 '年額単価
                Call Calc76()
                Call Calc77()
                Call Calc78()
                Call Calc79()
                Call Calc83()
                Call Calc86()
                Call Calc87()
                Call Calc88()
                Call Calc89()
            Case 75 '年額賃料
                Call Calc74()
                Call Calc76()
                Call Calc77()
                Call Calc78()
                Call Calc79()
                Call Calc86()
                Call Calc87()
                Call Calc88()
                Call Calc89()
        End Select
    End Sub

    '経費計算表画面のリーブ処理で使用
    Private Sub MixedControl_Leave2(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
    Number103.Leave, _
    Number104.Leave, _
    Number203.Leave, _
    Number113.Leave, _
    Number115.Leave, _
    Number123.Leave, _
    Number125.Leave, _
    Number133.Leave, _
    Number135.Leave, _
    Number143.Leave, _
    Number145.Leave, _
    Number212.Leave, _
    Number213.Leave, _
    Number222.Leave, _
    Number223.Leave
        ' The late-bound TabIndex is converted to Integer on assignment, and the rule from Init
        ' applies here too: 0 matches no case.
        Dim index As Integer = sender.tabindex '配置順に採番された番号を取得

        Select Case index
            Case 103 '支出回数
                ' Keisu03 goes into SetupTable1.data3 and the routines ending in 7 rerun; case 104
                ' does the same with Keisu04, data4 and the routines ending in 8, and case 203
                ' with Keisu05, data5 and Calc216, Calc226, Calc236.
                Keisu03 = CInt(Number103.Value)
                SetupTable1.data3 = Keisu03 '当月レコード値更新
                Call Calc117() '再計算
                Call Calc127() '再計算
                Call Calc137() '再計算
                Call Calc147() '再計算
                Call Calc157() '再計算
            Case 104 '表示単位
                Keisu04 = CInt(Number104.Value)
                SetupTable1.data4 = Keisu04 '当月レコード値更新
                Call Calc118() '再計算
                Call Calc128() '再計算
                Call Calc138() '再計算
                Call Calc148() '再計算
                Call Calc158() '再計算
            Case 203 '表示単位
                Keisu05 = CInt(Number203.Value)
                SetupTable1.data5 = Keisu05 '当月レコード値更新
                Call Calc216()
                Call Calc226()
                Call Calc236()
            ' Fields ending in 3 rerun only their row's routine ending in 4; fields ending in 5
            ' rerun the whole row and then Calc155 to Calc158.
            Case 113
                Call Calc114()
            Case 115
                Call Calc114()
                Call Calc116()
                Call Calc117()
                Call Calc118()
                Call Calc155()
                Call Calc156()
                Call Calc157()
                Call Calc158()
            Case 123
                Call Calc124()
            Case 125
                Call Calc124()
                Call Calc126()
                Call Calc127()
                Call Calc128()
                Call Calc155()
                Call Calc156()
                Call Calc157()
                Call Calc158()
            Case 133
                Call Calc134()
            Case 135
                Call Calc134()
                Call Calc136()
                Call Calc137()
                Call Calc138()
                Call Calc155()
                Call Calc156()
                Call Calc157()
                Call Calc158()
            Case 143
                Call Calc144()
            Case 145
                Call Calc144()
                Call Calc146()
                Call Calc147()
                Call Calc148()
                Call Calc155()
                Call Calc156()
                Call Calc157()
                Call Calc158()
            ' Cases 212 and 222 rerun their own row and then Calc234 to Calc236, while 213 and 223
            ' also run Calc233 before those.
            Case 212
                Call Calc214()
                Call Calc215()
                Call Calc216()
                Call Calc234()
                Call Calc235()
                Call Calc236()

            Case 213
                Call Calc214()
                Call Calc215()
                Call Calc216()
                Call Calc233()
                Call Calc234()
                Call Calc235()
                Call Calc236()
            Case 222
                Call Calc224()
                Call Calc225()
                Call Calc226()
                Call Calc234()
                Call Calc235()
                Call Calc236()
            Case 223
                Call Calc224()
                Call Calc225()
                Call Calc226()
                Call Calc233()
                Call Calc234()
                Call Calc235()
                Call Calc236()
        End Select
    End Sub

    '経費計算表画面の計算で使用
    Private Sub Calc14()
        ' Number14 is set to Number15 times 1000 divided by Number12, with DBNull read as 0.
        ' Example: Number15 = 1,200,000 and Number12 = 400 give 1,200,000 × 1000 / 400 =
        ' 3,000,000.
        Dim v1 As Double
        Dim v2 As Double
        If IsDBNull(Number12.Value) = True Then
            v2 = 0
        Else
            v2 = CDbl(Number12.Value)
        End If
        If IsDBNull(Number15.Value) = True Then
            v1 = 0
        Else
            v1 = CDbl(Number15.Value)
        End If
        ' A zero Number12 would cause a division by zero, so the result is set to 0 instead.
        If v2 = 0 Then
            Number14.Value = 0.0
        Else
            Number14.Value = v1 * 1000 / v2
        End If
        ' A zero result, whether from a zero Number12 or a zero Number15, is shown as an empty
        ' field by clearing the text.
        If Number14.Value = 0.0 Then
            Number14.Text = ""
        End If
    End Sub

End Class
