' Loads the construction-cost, rent, parking, coefficient and yearly-plan records for the entry
' picked by SelectIndex, then works out management costs from them and sizes a year-by-year sheet
' before handing off to Calc. Form load fills six tables into the one dataset and calls Init,
' which reads the first matching row of each view into shared module-level totals. Init then runs
' SetWSheet and Calc in that order. Closing by the button, or by the window's own close, passes
' through QuitSub, which offers to save TABLE9, disposes the views and adapters, and uses QuitFlag
' so this runs only once.
Imports System.Data.OleDb
Imports Microsoft.VisualBasic.DateAndTime
Imports ManagePlan.Module1
Imports ManagePlan.ModShisetu
Partial Public Class AccountForm
    Inherits System.Windows.Forms.Form

    '建設費関連

    '営業費関連

    '集計年数

    '年次関連

    Private Sub AccountForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The form stays hidden while the tables load and the totals are computed, so it is first
        ' shown already filled.
        Me.Visible = False              '表示されるまで非表示とする
        Cursor.Current = Cursors.WaitCursor
        '各ボタンのTooltipに内容を表示させる
        ToolTip1.SetToolTip(Button1, "元の画面に戻る")
        ToolTip1.SetToolTip(Button2, "ヘルプ画面の表示")

        '設定値を一旦退避
        wSetupTable8.data1 = SetupTable8.data1
        wSetupTable8.data2 = SetupTable8.data2
        wSetupTable8.data3 = SetupTable8.data3
        wSetupTable8.data4 = SetupTable8.data4
        wSetupTable8.data5 = SetupTable8.data5
        wSetupTable8.data6 = SetupTable8.data6

        ' Every table that Init filters must be filled here first, because Init reads its views at
        ' once and treats a missing row as zero or as a default.
        odaManagePlan1.Fill(dsManagePlan, "TABLE1")
        odaManagePlan2.Fill(dsManagePlan, "TABLE2")
        odaManagePlan3.Fill(dsManagePlan, "TABLE3")
        odaManagePlan6.Fill(dsManagePlan, "TABLE6")
        odaManagePlan8.Fill(dsManagePlan, "TABLE8")
        odaManagePlan9.Fill(dsManagePlan, "TABLE9")

        ' Init also builds the sheet and runs Calc, so the form is made visible only after the
        ' whole calculation has finished.
        Call Init()                     '諸定数初期設定

        Cursor.Current = Cursors.Default
        Me.Visible = True
    End Sub

    ''' <summary>
    ''' Opens the "html\Form8.html" topic from the help file that HelpProvider1 names, with a new
    ''' bare control as the parent.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        System.Windows.Forms.Help.ShowHelp(New Control, HelpProvider1.HelpNamespace, _
                                           HelpNavigator.Topic, "html\Form8.html")
    End Sub

    ''' <summary>
    ''' QuitSub closes the form itself. Setting QuitFlag afterwards keeps any later call to QuitSub
    ''' from running its body again.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Call QuitSub()
        QuitFlag = True
    End Sub

    ''' <summary>
    ''' This handler also fires when the user closes the window directly. QuitSub then returns at
    ''' once if the button path has already set QuitFlag.
    ''' </summary>
    Private Sub AccountForm_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Closed
        Call QuitSub()
    End Sub

    ''' <summary>
    ''' Every closing path runs this: it may save, then disposes the data objects and closes.
    ''' QuitFlag is the guard against doing this twice.
    ''' </summary>
    Private Sub QuitSub()
        'すでに閉じる方法が実行されているかどうか調べ、
        'されている場合は、後続の処理は行わないようにする
        If QuitFlag = True Then
            Exit Sub
        End If
        Dim myFlag As Integer
        Dim intUpdateCount As Long
        Dim ret As Integer
        ' Commits any edit still pending in controls bound to DataView9, so HasChanges below sees
        ' it.
        Me.BindingContext(DataView9).EndCurrentEdit()
        ' HasChanges returns a Boolean, and assigning it to an Integer turns True into -1, so -1
        ' here means the dataset holds unsaved changes.
        myFlag = dsManagePlan.HasChanges()
        If myFlag = -1 Then
            ret = MsgBox("編集結果が保存されていません。保存しますか？", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "閉じる")
            ' On Yes, only TABLE9 is written back through its adapter, even though HasChanges
            ' covers the whole dataset. On No, nothing is saved and the pending changes are lost
            ' when the form closes.
            If ret = vbYes Then
                '### 更新前処理 ###
                System.Windows.Forms.Cursor.Current = Cursors.WaitCursor
                '### 更新後処理 ###
                intUpdateCount = Me.odaManagePlan9.Update(Me.dsManagePlan, "TABLE9")
                System.Windows.Forms.Cursor.Current = Cursors.Default
            End If
        End If
        'オブジェクトの破棄
        With DataView1
            ' The views and adapters are disposed whatever the answer to the save prompt was, so
            ' none of them can be used after this point.
            .Dispose()
        End With
        With DataView2
            .Dispose()
        End With
        With DataView3
            .Dispose()
        End With
        With DataView6
            .Dispose()
        End With
        With DataView8
            .Dispose()
        End With
        With DataView9
            .Dispose()
        End With
        With odaManagePlan1
            .Dispose()
        End With
        With odaManagePlan2
            .Dispose()
        End With
        With odaManagePlan3
            .Dispose()
        End With
        With odaManagePlan6
            .Dispose()
        End With
        With odaManagePlan8
            .Dispose()
        End With
        With odaManagePlan9
            .Dispose()
        End With

        ' Mono raises Closed inside Close, so the flag is set first to end QuitSub there.
        QuitFlag = True
        ' The flag set just above makes the Closed event raised from here return straight away.
        Close()
    End Sub

    ''' <summary>
    ''' Reads the selected record from each table into shared variables. It derives the repayment
    ''' years, the cost groups, the yearly income and the management costs, fixes the number of
    ''' years shown, then builds the sheet and calculates.
    ''' </summary>
    Private Sub Init()
        Dim intCount As Integer
        Dim myRow As DataRowView
        Dim wDo As Double
        Dim wIn As Integer

        ' Every view below uses this same filter, and each step reads only its first matching row.
        con = "Index = " & SelectIndex
        '****  TABLE6 返済年の取得  "基本事項館データ"
        DataView6.RowFilter = con
        intCount = DataView6.Count()
        If intCount > 0 Then
            ' A DB null and an empty value both count as zero repayment years. Only these three
            ' repayment columns check for the empty case.
            If IsDBNull(DataView6.Item(0).Item("返済年")) Then                   '返済年数
                Year1 = 0
            Else
                If Len(DataView6.Item(0).Item("返済年")) = 0 Then                     '返済期間
                    Year1 = 0
                Else
                    Year1 = DataView6.Item(0).Item("返済年")                     '返済期間
                End If
            End If
            If IsDBNull(DataView6.Item(0).Item("住宅返済年")) Then                '住宅返済年数
                Year2 = 0
            Else
                If Len(DataView6.Item(0).Item("住宅返済年")) = 0 Then                  '住宅返済年数
                    Year2 = 0
                Else
                    Year2 = DataView6.Item(0).Item("住宅返済年")                  '住宅返済年数
                End If
            End If
            If IsDBNull(DataView6.Item(0).Item("施設返済年")) Then                '施設返済年数
                Year4 = 0
            Else
                If Len(DataView6.Item(0).Item("施設返済年")) = 0 Then                  '施設返済年数
                    Year4 = 0
                Else
                    Year4 = DataView6.Item(0).Item("施設返済年")                  '施設返済年数
                End If
            End If
        Else
            ' With no basic-data row, all three repayment periods are zero.
            Year1 = 0
            Year2 = 0
            Year4 = 0
        End If
        ' For example, a total repayment of 30 years with 20 years for housing gives Year3 = 10.
        ' If Year2 is larger than Year1, the result is negative.
        Year3 = Year1 - Year2                                               '住宅返済年数の計算
        '****  TABLE9 年次  "資金計画書"
        DataView9.RowFilter = con
        intCount = DataView9.Count()
        If intCount > 0 Then
            ' Each null count falls back to 3 and each null step falls back to 5, checked field by
            ' field.
            If IsDBNull(DataView9.Item(0).Item("住宅年数")) Then
                Nensu1 = 3
            Else
                Nensu1 = DataView9.Item(0).Item("住宅年数")
            End If
            If IsDBNull(DataView9.Item(0).Item("住宅上げ幅")) Then
                Agehaba1 = 5
            Else
                Agehaba1 = DataView9.Item(0).Item("住宅上げ幅")
            End If
            If IsDBNull(DataView9.Item(0).Item("施設年数")) Then
                Nensu2 = 3
            Else
                Nensu2 = DataView9.Item(0).Item("施設年数")
            End If
            If IsDBNull(DataView9.Item(0).Item("施設上げ幅")) Then
                Agehaba2 = 5
            Else
                Agehaba2 = DataView9.Item(0).Item("施設上げ幅")
            End If
            If IsDBNull(DataView9.Item(0).Item("駐車場年数")) Then
                Nensu3 = 3
            Else
                Nensu3 = DataView9.Item(0).Item("駐車場年数")
            End If
            If IsDBNull(DataView9.Item(0).Item("駐車場上げ幅")) Then
                Agehaba3 = 5
            Else
                Agehaba3 = DataView9.Item(0).Item("駐車場上げ幅")
            End If
        Else
            '初期データを作成
            myRow = DataView9.AddNew()
            ' When the record has no TABLE9 row, a new row with only Index set is added to the
            ' dataset. That counts as a change, so the save prompt in QuitSub will appear on
            ' close.
            myRow.Item("Index") = SelectIndex
            myRow.EndEdit()

            ' The new row's plan values come from the SetupTable8 settings. The copy of those
            ' settings taken at load sits in wSetupTable8.
            Nensu1 = SetupTable8.data1
            Agehaba1 = SetupTable8.data2
            Nensu2 = SetupTable8.data3
            Agehaba2 = SetupTable8.data4
            Nensu3 = SetupTable8.data5
            Agehaba3 = SetupTable8.data6
        End If

        '***************************************
        '****  工事費データの取得  "TABLE3:工事費内訳' "補助金区分TABLE1"
        DataView3.RowFilter = con
        intCount = DataView3.Count()
        If intCount > 0 Then
            ' Moves the binding for DataView3 onto the filtered row, so controls bound to it show
            ' the same record read below.
            Me.BindingContext(DataView3).Position = 0
            If IsDBNull(DataView3.Item(0).Item("住宅工事費2")) Then
                wDo = 0
            Else
                wDo = DataView3.Item(0).Item("住宅工事費2")
            End If
            ' Each total adds the housing column and the facility column of the same number, with
            ' null counted as zero. Kojihi1 takes the 2 columns, Kojihi2 the 5 columns, Kojihi3
            ' the 4 columns and Kojihi4 the 3 columns. Each total adds to the value it already
            ' held before this method ran.
            Kojihi1 = Kojihi1 + wDo
            If IsDBNull(DataView3.Item(0).Item("施設工事費2")) Then
                wDo = 0
            Else
                wDo = DataView3.Item(0).Item("施設工事費2")
            End If
            Kojihi1 = Kojihi1 + wDo
            If IsDBNull(DataView3.Item(0).Item("住宅工事費5")) Then
                wDo = 0
            Else
                wDo = DataView3.Item(0).Item("住宅工事費5")
            End If
            Kojihi2 = Kojihi2 + wDo
            If IsDBNull(DataView3.Item(0).Item("施設工事費5")) Then
                wDo = 0
            Else
                wDo = DataView3.Item(0).Item("施設工事費5")
            End If
            Kojihi2 = Kojihi2 + wDo
            If IsDBNull(DataView3.Item(0).Item("住宅工事費4")) Then
                wDo = 0
            Else
                wDo = DataView3.Item(0).Item("住宅工事費4")
            End If
            Kojihi3 = Kojihi3 + wDo
            If IsDBNull(DataView3.Item(0).Item("施設工事費4")) Then
                wDo = 0
            Else
                wDo = DataView3.Item(0).Item("施設工事費4")
            End If
            Kojihi3 = Kojihi3 + wDo
            If IsDBNull(DataView3.Item(0).Item("住宅工事費3")) Then
                wDo = 0
            Else
                wDo = DataView3.Item(0).Item("住宅工事費3")
            End If
            Kojihi4 = Kojihi4 + wDo
            If IsDBNull(DataView3.Item(0).Item("施設工事費3")) Then
                wDo = 0
            Else
                wDo = DataView3.Item(0).Item("施設工事費3")
            End If
            Kojihi4 = Kojihi4 + wDo
        End If
        ' For example, Kojihi1 = 8,000,000 and Kojihi2 = 2,000,000 give KojihiA = 10,000,000.
        ' KojihiA is the base for management cost (1).
        KojihiA = Kojihi1 + Kojihi2                                           '工事費(A)
        KojihiB = Kojihi3 + Kojihi4                                           '工事費(補助金)(B)
        '****  管理費計上スイッチ処理（工事費）  "TABLE8:計算係数設定" ****
        DataView8.RowFilter = con
        intCount = DataView8.Count()
        If intCount > 0 Then
            If IsDBNull(DataView8.Item(0).Item("管理係数")) Then                  '管理係数
                Keisu1 = 0
            Else
                Keisu1 = DataView8.Item(0).Item("管理係数")                  '管理係数
            End If
            If IsDBNull(DataView8.Item(0).Item("計上")) Then                       '工事費計上
                KeijoSW1 = 0
            Else
                KeijoSW1 = DataView8.Item(0).Item("計上")                       '工事費計上
            End If
        Else
            Keisu1 = 0
            KeijoSW1 = 0
        End If

        ' This value is computed again below without checking the switch. The switch only matters
        ' where the costs are summed into KanrihiTT.
        If KeijoSW1 = 0 Then
            Kanrihi1 = 0
        Else
            Kanrihi1 = KojihiA * Keisu1 / 100                                        '管理費(1)の算定
        End If

        '****  家賃収入拡シートの取得  "TABLE1: 家賃収入'"
        Yachin = 0
        DataView1.RowFilter = con
        intCount = DataView1.Count()            '1行以上存在する
        If intCount > 0 Then
            If IsDBNull(DataView1.Item(0).Item("戸数1")) Then
                wIn = 0
            Else
                wIn = DataView1.Item(0).Item("戸数1")                '戸数１
            End If
            If IsDBNull(DataView1.Item(0).Item("戸当たり家賃1")) Then
                wDo = 0
            Else
                wDo = DataView1.Item(0).Item("戸当たり家賃1")        '戸当たり家賃１
            End If
            ' Each of the seven unit types adds monthly rent × units × 12. For example, 10 units
            ' at 50,000 add 6,000,000 a year. A null count or a null rent makes that type's share
            ' zero.
            Yachin = Yachin + wDo * wIn * 12              '家賃収入分
            If IsDBNull(DataView1.Item(0).Item("戸数2")) Then
                wIn = 0
            Else
                wIn = DataView1.Item(0).Item("戸数2")                '戸数2
            End If
            If IsDBNull(DataView1.Item(0).Item("戸当たり家賃2")) Then
                wDo = 0
            Else
                wDo = DataView1.Item(0).Item("戸当たり家賃2")        '戸当たり家賃2
            End If
            Yachin = Yachin + wDo * wIn * 12              '家賃収入分
            If IsDBNull(DataView1.Item(0).Item("戸数3")) Then
                wIn = 0
            Else
                wIn = DataView1.Item(0).Item("戸数3")                '戸数3
            End If
            If IsDBNull(DataView1.Item(0).Item("戸当たり家賃3")) Then
                wDo = 0
            Else
                wDo = DataView1.Item(0).Item("戸当たり家賃3")        '戸当たり家賃3
            End If
            Yachin = Yachin + wDo * wIn * 12              '家賃収入分
            If IsDBNull(DataView1.Item(0).Item("戸数4")) Then
                wIn = 0
            Else
                wIn = DataView1.Item(0).Item("戸数4")                '戸数4
            End If
            If IsDBNull(DataView1.Item(0).Item("戸当たり家賃4")) Then
                wDo = 0
            Else
                wDo = DataView1.Item(0).Item("戸当たり家賃4")        '戸当たり家賃4
            End If
            Yachin = Yachin + wDo * wIn * 12              '家賃収入分
            If IsDBNull(DataView1.Item(0).Item("戸数5")) Then
                wIn = 0
            Else
                wIn = DataView1.Item(0).Item("戸数5")                '戸数5
            End If
            If IsDBNull(DataView1.Item(0).Item("戸当たり家賃5")) Then
                wDo = 0
            Else
                wDo = DataView1.Item(0).Item("戸当たり家賃5")        '戸当たり家賃5
            End If
            Yachin = Yachin + wDo * wIn * 12              '家賃収入分
            If IsDBNull(DataView1.Item(0).Item("戸数6")) Then
                wIn = 0
            Else
                wIn = DataView1.Item(0).Item("戸数6")                '戸数6
            End If
            If IsDBNull(DataView1.Item(0).Item("戸当たり家賃6")) Then
                wDo = 0
            Else
                wDo = DataView1.Item(0).Item("戸当たり家賃6")        '戸当たり家賃6
            End If
            Yachin = Yachin + wDo * wIn * 12              '家賃収入分
            If IsDBNull(DataView1.Item(0).Item("戸数7")) Then
                wIn = 0
            Else
                wIn = DataView1.Item(0).Item("戸数7")                '戸数7
            End If
            If IsDBNull(DataView1.Item(0).Item("戸当たり家賃7")) Then
                wDo = 0
            Else
                wDo = DataView1.Item(0).Item("戸当たり家賃7")        '戸当たり家賃7
            End If
            Yachin = Yachin + wDo * wIn * 12              '家賃収入分

            ' The rent coefficient and switch are read only when a TABLE1 row exists. Otherwise
            ' both are set to zero.
            If IsDBNull(DataView1.Item(0).Item("家賃収入管理係数")) Then
                Keisu2 = 0
            Else
                Keisu2 = DataView1.Item(0).Item("家賃収入管理係数")
            End If
            If IsDBNull(DataView1.Item(0).Item("家賃計上")) Then
                KeijoSW2 = 0
            Else
                KeijoSW2 = DataView1.Item(0).Item("家賃計上")
            End If
        Else
            Keisu2 = 0
            KeijoSW2 = 0
        End If
        Shisetsu = 0
        Parking = 0
        DataView2.RowFilter = con
        intCount = DataView2.Count()                                     '２行存在する
        If intCount > 0 Then
            If IsDBNull(DataView2.Item(0).Item("賃貸料1")) Then
                wDo = 0
            Else
                wDo = DataView2.Item(0).Item("賃貸料1")
            End If
            ' The four facility rents are monthly figures, so each one is multiplied by 12. A null
            ' rent adds nothing.
            Shisetsu = Shisetsu + wDo * 12
            If IsDBNull(DataView2.Item(0).Item("賃貸料2")) Then
                wDo = 0
            Else
                wDo = DataView2.Item(0).Item("賃貸料2")
            End If
            Shisetsu = Shisetsu + wDo * 12
            If IsDBNull(DataView2.Item(0).Item("賃貸料3")) Then
                wDo = 0
            Else
                wDo = DataView2.Item(0).Item("賃貸料3")
            End If
            Shisetsu = Shisetsu + wDo * 12
            If IsDBNull(DataView2.Item(0).Item("賃貸料4")) Then
                wDo = 0
            Else
                wDo = DataView2.Item(0).Item("賃貸料4")
            End If
            Shisetsu = Shisetsu + wDo * 12
            '駐車場賃料を集計
            If IsDBNull(DataView2.Item(0).Item("普通車賃貸料")) Then
                wDo = 0
            Else
                wDo = DataView2.Item(0).Item("普通車賃貸料")
            End If
            If IsDBNull(DataView2.Item(0).Item("普通車台数")) Then
                wIn = 0
            Else
                wIn = DataView2.Item(0).Item("普通車台数")
            End If
            ' For example, 20 standard-car spaces at 5,000 a month add 1,200,000 a year. Light
            ' cars are added the same way.
            Parking = Parking + wDo * wIn * 12
            If IsDBNull(DataView2.Item(0).Item("軽自動車賃貸料")) Then
                wDo = 0
            Else
                wDo = DataView2.Item(0).Item("軽自動車賃貸料")
            End If
            If IsDBNull(DataView2.Item(0).Item("軽自動車台数")) Then
                wIn = 0
            Else
                wIn = DataView2.Item(0).Item("軽自動車台数")
            End If
            Parking = Parking + wDo * wIn * 12
            If IsDBNull(DataView2.Item(0).Item("施設賃貸料管理係数")) Then
                Keisu3 = 0
            Else
                Keisu3 = DataView2.Item(0).Item("施設賃貸料管理係数")
            End If
            If IsDBNull(DataView2.Item(0).Item("施設賃貸料計上")) Then
                KeijoSW3 = 0
            Else
                KeijoSW3 = DataView2.Item(0).Item("施設賃貸料計上")
            End If
            If IsDBNull(DataView2.Item(0).Item("駐車場賃貸料管理係数")) Then
                Keisu4 = 0
            Else
                Keisu4 = DataView2.Item(0).Item("駐車場賃貸料管理係数")
            End If
            If IsDBNull(DataView2.Item(0).Item("駐車場賃貸料計上")) Then
                KeijoSW4 = 0
            Else
                KeijoSW4 = DataView2.Item(0).Item("駐車場賃貸料計上")
            End If
        End If
        ' Each cost is its base times a coefficient given in percent. For example, 10,000,000 × 3
        ' / 100 gives 300,000. When TABLE2 has no row, Keisu3, Keisu4, KeijoSW3 and KeijoSW4 keep
        ' whatever values they held before this method.
        Kanrihi1 = KojihiA * Keisu1 / 100
        Kanrihi2 = Yachin * Keisu2 / 100
        Kanrihi3 = Shisetsu * Keisu3 / 100
        Kanrihi4 = Parking * Keisu4 / 100
        KanrihiTT = 0
        ' A cost is added to KanrihiTT only when its switch equals exactly 1. Zero, or any other
        ' value, leaves it out.
        If KeijoSW1 = 1 Then
            KanrihiTT = KanrihiTT + Kanrihi1                        '工事費計上
        End If
        If KeijoSW2 = 1 Then
            KanrihiTT = KanrihiTT + Kanrihi2                        '家賃計上
        End If
        If KeijoSW3 = 1 Then
            KanrihiTT = KanrihiTT + Kanrihi3                        '施設賃料計上
        End If
        If KeijoSW4 = 1 Then
            KanrihiTT = KanrihiTT + Kanrihi4                        '駐車場賃料計上
        End If

        ' The number of years shown is the larger of Calc_Year and the repayment period. For
        ' example, Calc_Year 20 with Year1 = 30 gives 30 year columns.
        totalYear = Calc_Year
        If totalYear < Year1 Then
            totalYear = Year1
        End If
        '計算用シートの設定
        SetWSheet()
        '計算する
        Me.Calc()
    End Sub

    ''' <summary>
    ''' Sizes Sheet1 to one column per year with a header for each, and puts a number editor on rows
    ''' 0 to 17 of every column. Calc runs only after this, once totalYear is final.
    ''' </summary>
    Private Sub SetWSheet()
        Dim iIndex As Integer
        Dim iCol As Integer
        ' One editor instance is assigned to every numeric cell, so changing its format here
        ' changes all of those cells together.
        Dim Editor1 As New GrapeCity.Win.ElTabelle.Editors.NumberEditor
        Editor1.ShowDropDown = GrapeCity.Win.ElTabelle.Visibility.Never
        Editor1.ShowSpin = GrapeCity.Win.ElTabelle.Visibility.Never
        Sheet1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11)
        Editor1.Separator = ","
        Editor1.CurrencySymbol = "\"
        Editor1.Format = New GrapeCity.Win.ElTabelle.Editors.NumberFormat("##,###,###", "", "", "-", "", "", "")
        Editor1.DisplayFormat = New GrapeCity.Win.ElTabelle.Editors.NumberFormat("##,###,###", "$", "", "$-", "", " ", "")

        ' The column count comes from totalYear, set in Init, so this method has to run after Init
        ' has worked that value out.
        Sheet1.MaxColumns = totalYear
        For iIndex = 0 To totalYear - 1
            ' For example, iIndex 0 gives the header "1年次".
            Sheet1.ColumnHeaders(iIndex, 0).Caption = (iIndex + 1) & "年次"
        Next
        '１行目から１８行目まで数値入力設定
        For iIndex = 0 To totalYear - 1
            ' In Sheet1(iIndex, iCol) the first index is the year column and the second is the
            ' row, so this covers 18 rows in each year.
            For iCol = 0 To 17
                Sheet1(iIndex, iCol).Editor = Editor1
            Next
        Next
    End Sub
End Class
