' Shows the repayment figures for the record picked by SelectIndex, and saves any edits when the
' window closes. Load hides the form and keeps a copy of the shared SetupTable4 settings. Init
' then fills four tables, adds up the land, house and equipment amounts from the filtered rows,
' and runs the three repayment calculations. MixedControl_Leave copies each edited year or rate
' into module variables and into SetupTable4, then recalculates the figures that depend on it.
' QuitSub runs once, from either the return button or the Closed event: it saves the settings if
' they changed, asks before writing TABLE6 and TABLE9, and disposes the views and adapters.
Partial Public Class LoanReturn
    Inherits System.Windows.Forms.Form

    Private Sub LoanReturn_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The form stays hidden while Init fills the tables and controls, so the user never sees a
        ' half-filled screen.
        Me.Visible = False

        Cursor.Current = Cursors.WaitCursor

        ToolTip1.SetToolTip(Button1, "元の画面に戻る")
        ToolTip1.SetToolTip(Button2, "ヘルプ画面の表示")

        'Enterキー
        Number1.Shortcuts.Add(Keys.Enter, GrapeCity.Win.Input.KeyActions.NextControl)
        Number2.Shortcuts.Add(Keys.Enter, GrapeCity.Win.Input.KeyActions.NextControl)
        Number3.Shortcuts.Add(Keys.Enter, GrapeCity.Win.Input.KeyActions.NextControl)
        Number5.Shortcuts.Add(Keys.Enter, GrapeCity.Win.Input.KeyActions.NextControl)
        Number6.Shortcuts.Add(Keys.Enter, GrapeCity.Win.Input.KeyActions.NextControl)
        Number7.Shortcuts.Add(Keys.Enter, GrapeCity.Win.Input.KeyActions.NextControl)

        '初期設定用構造体のコピー
        wSetupTable4.data1 = SetupTable4.data1
        ' With the line above, this keeps the settings as they were when the form opened; the
        ' Leave handler writes new values into SetupTable4, and CheckChange compares the two
        ' copies to decide whether SysSave is needed.
        wSetupTable4.data2 = SetupTable4.data2
        wSetupTable4.data3 = SetupTable4.data3
        wSetupTable4.data4 = SetupTable4.data4
        wSetupTable4.data5 = SetupTable4.data5
        wSetupTable4.data6 = SetupTable4.data6

        Init()

        Cursor.Current = Cursors.Default
        Me.Visible = True

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' The help topic path is resolved against HelpProvider1.HelpNamespace, with a new Control
        ' as the parent.
        Help.ShowHelp(New Control, HelpProvider1.HelpNamespace, HelpNavigator.Topic, "html\Form4.html")
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' QuitSub sets QuitFlag itself and then closes the form, so setting it again here only
        ' confirms that the exit work is done.
        QuitSub()
        QuitFlag = True
    End Sub

    Private Sub LoanReturn_Closed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Closed
        QuitSub()
    End Sub

    ''' <summary>
    ''' This can be reached twice, from the return button and from the Closed event that Me.Close
    ''' raises, so everything after the flag check must run only once.
    ''' </summary>
    Private Sub QuitSub()
        Dim u As Integer
        Dim o As Long
        Dim b As Boolean

        ' On the second entry, from the Closed event raised by Me.Close below, this returns before
        ' any save prompt or Dispose is repeated.
        If QuitFlag Then
            Return
        End If
        QuitFlag = True

        '構造体の変更チェック
        b = CheckChange()
        ' CheckChange returns False when at least one setting differs from the copy taken at load,
        ' so False is the case that needs saving.
        If (b = False) Then
            SysSave() 'システムレコードを更新する
        End If
        '更新用構造体の作成
        Me.BindingContext(DataView3).EndCurrentEdit()
        ' Pending edits in the bound controls are committed first; without this, HasChanges could
        ' miss the value in the control that still has focus.
        Me.BindingContext(DataView5).EndCurrentEdit()
        Me.BindingContext(DataView6).EndCurrentEdit()
        Me.BindingContext(DataView9).EndCurrentEdit()

        '変更の有無をチェック
        u = Me.dsManagePlan.HasChanges

        ' HasChanges is stored in an Integer, so True becomes -1, and this comparison converts
        ' True the same way.
        If (u = True) Then
            '変更されている場合は、データストアの更新
            Dim R As Integer
            R = MsgBox("編集結果が保存されていません。保存しますか？", CType(MsgBoxStyle.YesNo + MsgBoxStyle.Question, MsgBoxStyle), "閉じる")
            If (R = MsgBoxResult.Yes) Then
                Cursor.Current = Cursors.WaitCursor

                ' Only TABLE6 and TABLE9 are written back; the views over TABLE3 and TABLE5 are
                ' only read in Init.
                o = odaManagePlan6.Update(dsManagePlan, "TABLE6")
                o = odaManagePlan9.Update(dsManagePlan, "TABLE9")

                Cursor.Current = Cursors.Default
            End If
        End If

        ' Disposed only after the optional update, because the adapters are still needed for the
        ' Update calls above.
        DataView3.Dispose()
        DataView5.Dispose()
        DataView6.Dispose()
        DataView9.Dispose()
        odaManagePlan3.Dispose()
        odaManagePlan5.Dispose()
        odaManagePlan6.Dispose()
        odaManagePlan9.Dispose()

        ' This raises Closed, which calls QuitSub again; the QuitFlag check makes that call return
        ' at once.
        Me.Close()
    End Sub

    ''' <summary>
    ''' Loads the data for SelectIndex, derives the totals and surcharges, and sets up the year and
    ''' rate inputs, either from the existing TABLE6 row or from the SetupTable4 defaults. It ends
    ''' by running all three calculations.
    ''' </summary>
    Private Sub Init()
        Dim Str As String
        Dim i As Integer
        Dim n As Integer
        Dim Drv As DataRowView
        Dim Total As Double
        Dim Temp As Double

        ' While every input's TabIndex is 0, no Case in MixedControl_Leave matches, so Leave
        ' events fired during setup change nothing; the real indexes are restored at the end of
        ' Init.
        Number1.TabIndex = 0
        Number2.TabIndex = 0
        Number3.TabIndex = 0
        Number5.TabIndex = 0
        Number6.TabIndex = 0
        Number7.TabIndex = 0
        Year1 = 0
        Year2 = 0
        Year3 = 0
        Year4 = 0
        Kinri1 = 0
        Kinri2 = 0
        Kinri3 = 0

        odaManagePlan3.Fill(dsManagePlan, "TABLE3")
        odaManagePlan5.Fill(dsManagePlan, "TABLE5")
        odaManagePlan6.Fill(dsManagePlan, "TABLE6")
        odaManagePlan9.Fill(dsManagePlan, "TABLE9")

        Str = "Index = " & CStr(SelectIndex)
        ' The filter limits each view to the rows whose Index equals SelectIndex; the same string
        ' is reused for DataView3, 5 and 6.
        DataView9.RowFilter = Str

        n = DataView9.Count
        ' If no TABLE9 row exists, an empty one keyed to SelectIndex is added, so the later TABLE9
        ' update always has a row for this record.
        If n = 0 Then
            Drv = DataView9.AddNew
            Drv("Index") = SelectIndex
            Drv.EndEdit()
        End If

        DataView3.RowFilter = Str
        n = DataView3.Count
        If n > 0 Then
            Me.BindingContext(DataView3).Position = 0

            '土地価額
            Total = 0
            ' Adds every third column from 4 to 28 (i=0 gives 4, i=8 gives 28) and skips nulls.
            For i = 0 To 8
                If Not IsDBNull(DataView3(0).Item(i * 3 + 4)) Then
                    Total = Total + DataView3(0).Item(i * 3 + 4)
                End If
            Next i
            'その他
            For i = 0 To 1
                ' Columns 32 and 36 are added only when they are positive, so a zero or negative
                ' value leaves the total unchanged.
                If Not IsDBNull(DataView3(0).Item(i * 4 + 32)) Then
                    Temp = DataView3(0).Item(i * 4 + 32)
                    If Temp > 0 Then
                        Total = Total + Temp
                    End If
                End If
            Next i

            Number101.Value = Total

            '家屋建築価額のうち点検済額
            Total = 0
            ' Same pattern shifted by one column: columns 5 through 29, then columns 33 and 37
            ' only when positive.
            For i = 0 To 8
                If Not IsDBNull(DataView3(0).Item(i * 3 + 5)) Then
                    Total = Total + DataView3(0).Item(i * 3 + 5)
                End If
            Next i
            'その他
            For i = 0 To 1
                If Not IsDBNull(DataView3(0).Item(i * 4 + 33)) Then
                    Temp = DataView3(0).Item(i * 4 + 33)
                    If Temp > 0 Then
                        Total = Total + Temp
                    End If
                End If
            Next i

            Number102.Value = Total

        Else
            'レコードなしの場合
            Number101.Value = 0
            Number102.Value = 0
        End If

        '設備取得価額
        DataView5.RowFilter = Str
        n = DataView5.Count

        If n > 0 Then
            Me.BindingContext(DataView5).Position = 0

            Total = 0
            ' Adds every second column from 2 to 20, then columns 23, 26, 29 and 32 only when
            ' positive.
            For i = 0 To 9
                If Not IsDBNull(DataView5(0).Item(i * 2 + 2)) Then
                    Total = Total + DataView5(0).Item(i * 2 + 2)
                End If
            Next i
            'その他
            For i = 0 To 3
                If Not IsDBNull(DataView5(0).Item(i * 3 + 23)) Then
                    Temp = DataView5(0).Item(i * 3 + 23)
                    If Temp > 0 Then
                        Total = Total + Temp
                    End If
                End If
            Next i

            Number103.Value = Total
        Else
            Number103.Value = 0
        End If

        Number104.Value = Number101.Value + Number102.Value + Number103.Value
        ' The surcharges are 0.5% and 0.3% of the first two totals. For example, 10,000,000 gives
        ' 50,000 and 30,000, so Number113 becomes 10,080,000.
        Number105.Value = Number101.Value * 0.005
        Number106.Value = Number102.Value * 0.005
        Number108.Value = Number105.Value + Number106.Value
        Number109.Value = Number101.Value * 0.003
        Number110.Value = Number102.Value * 0.003
        Number112.Value = Number109.Value + Number110.Value
        Number113.Value = Number101.Value + Number105.Value + Number109.Value
        Number114.Value = Number102.Value + Number106.Value + Number110.Value
        Number115.Value = Number103.Value
        Number116.Value = Number104.Value + Number108.Value + Number112.Value

        ' These grossed-up amounts become the principals below. The equipment principal comes from
        ' Number114, which is built from Number102, not from the DataView5 total in Number103.
        KappuGankinHouse = Number113.Value
        KappuGankinEquip = Number114.Value

        DataView6.RowFilter = Str
        n = DataView6.Count
        ' When a TABLE6 row exists, the years and rates are read from the input controls as they
        ' now stand, with null treated as 0.
        If n > 0 Then
            If IsDBNull(Number1.Value) Then
                Year1 = 0
            Else
                Year1 = CInt(Number1.Value)
            End If

            If IsDBNull(Number2.Value) Then
                Year2 = 0
            Else
                Year2 = CInt(Number2.Value)
            End If

            Year3 = Year1 - Year2

            If IsDBNull(Number3.Value) Then
                Kinri1 = 0
            Else
                Kinri1 = CDbl(Number3.Value)
            End If

            If IsDBNull(Number5.Value) Then
                Kinri2 = 0
            Else
                Kinri2 = CDbl(Number5.Value)
            End If

            If IsDBNull(Number6.Value) Then
                Year4 = 0
            Else
                Year4 = CInt(Number6.Value)
            End If

            If IsDBNull(Number7.Value) Then
                Kinri3 = 0
            Else
                Kinri3 = CDbl(Number7.Value)
            End If

        Else
            '新規レコードの作成
            Drv = DataView6.AddNew
            ' A new TABLE6 row is keyed to SelectIndex, and its inputs are filled from the shared
            ' defaults so the calculations below have values to work with.
            Drv("Index") = SelectIndex
            Drv.EndEdit()

            Year1 = SetupTable4.data1
            Year2 = SetupTable4.data2
            Year3 = Year1 - Year2
            Kinri1 = SetupTable4.data3
            Kinri2 = SetupTable4.data4
            Year4 = SetupTable4.data5
            Kinri3 = SetupTable4.data6

            ' Year3 is the total years minus the years already paid, for example 25 - 5 = 20.
            Number1.Value = Year1
            Number2.Value = Year2
            Number3.Value = Kinri1
            Number5.Value = Kinri2
            Number6.Value = Year4
            Number7.Value = Kinri3

        End If

        Number4.Value = Year3
        Number11.Value = Year2

        Number14.Value = Kinri1
        Number21.Value = Year3
        Number24.Value = Kinri2
        Number31.Value = Year4

        Number34.Value = Kinri3

        ' The land and house calculations both use the grossed-up house amount as their principal.
        Gankin1 = KappuGankinHouse
        Gankin2 = KappuGankinHouse
        Gankin3 = KappuGankinEquip
        Number12.Value = Gankin1
        Number22.Value = Gankin2
        Number32.Value = Gankin3

        '計算結果の表示
        CalcSub1()
        CalcSub2()
        CalcSub3()

        '入力制御解除
        Number1.TabIndex = 1
        ' With the line above, the real tab order is restored, which also makes MixedControl_Leave
        ' respond to each input again.
        Number2.TabIndex = 2
        Number3.TabIndex = 3
        Number5.TabIndex = 5
        Number6.TabIndex = 6
        Number7.TabIndex = 7

    End Sub

    ''' <summary>
    ''' Picks the edited field by TabIndex; 4 has no case, and 0 matches nothing during Init.
    ''' </summary>
    Private Sub MixedControl_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Number1.Leave, Number7.Leave, Number5.Leave, Number3.Leave, Number6.Leave, Number2.Leave

        Select Case CInt(sender.tabindex)
            Case 1 '借入年数(総額)
                If IsDBNull(Number1.Value) = True Then
                    Year1 = 0
                Else
                    Year1 = CInt(Number1.Value)
                End If
                ' Writing to SetupTable4 is what makes CheckChange report a change, which leads to
                ' SysSave on exit.
                SetupTable4.data1 = Year1

                Year3 = Year1 - Year2
                Number4.Value = Year3
                Number21.Value = Year3
                ' Both the land and house calculations use Year1 as their term, so both are rerun.
                CalcSub1()
                CalcSub2()

            Case 2 '既払分年数(総額)

                If IsDBNull(Number2.Value) = True Then
                    Year2 = 0
                Else
                    Year2 = CInt(Number2.Value)
                End If
                SetupTable4.data2 = Year2
                ' Changing the years paid updates only the remaining years shown; no repayment
                ' figure is recalculated.
                Number11.Value = Year2

                Year3 = Year1 - Year2
                Number4.Value = Year3
                Number21.Value = Year3

            Case 3 '金利（総額）
                If IsDBNull(Number3.Value) Then
                    Kinri1 = 0
                Else
                    Kinri1 = CDbl(Number3.Value)
                End If
                Number14.Value = Kinri1
                SetupTable4.data3 = Kinri1
                CalcSub1()

            Case 5 '金利（総額）
                If IsDBNull(Number5.Value) Then
                    Kinri2 = 0
                Else
                    Kinri2 = CDbl(Number5.Value)
                End If
                Number24.Value = Kinri2
                SetupTable4.data4 = Kinri2
                CalcSub2()

            Case 6 '借入年数(設備)
                If IsDBNull(Number6.Value) Then
                    Year4 = 0
                Else
                    Year4 = CInt(Number6.Value)
                End If
                Number31.Value = Year4
                SetupTable4.data5 = Year4
                CalcSub3()

            Case 7 '金利（設備）
                If IsDBNull(Number7.Value) Then
                    Kinri3 = 0
                Else
                    Kinri3 = CDbl(Number7.Value)
                End If
                Number34.Value = Kinri3
                SetupTable4.data6 = Kinri3
                CalcSub3()

        End Select

    End Sub

    ''' <summary>
    ''' Land repayment from Kinri1 (annual percent), Year1 (years) and Gankin1 (principal).
    ''' </summary>
    Private Sub CalcSub1()
        '戸建て用地償還額

        If Kinri1 = 0 Or Year1 = 0 Then
            ' A zero rate or term would make the denominator zero (0/0 for rate 0), so the
            ' previously shown results are left in place.
            Exit Sub
        End If

        ' Level monthly payment per 1,000,000, with r = rate/100/12 and n = years*12. For example,
        ' 2.4% over 10 years gives r=0.002 and n=120, so 2000/(1-1.002^-120) ≈ 9,381.
        Bunshi1 = 1000000 * Kinri1 * 0.01 / 12 / (1 - (1 + Kinri1 * 0.01 / 12) ^ (-Year1 * 12))
        Number13.Value = Bunshi1

        ' Scales the per-million payment to the actual principal; the annual amount below is
        ' simply twelve monthly payments.
        Getsugaku1 = Gankin1 * Bunshi1 / 1000000
        Number16.Value = Getsugaku1

        Shoukankin1 = Getsugaku1 * 12
        Number17.Value = Shoukankin1

    End Sub

    ''' <summary>
    ''' House repayment with the same formula, using Kinri2, Gankin2 and the same term Year1.
    ''' </summary>
    Private Sub CalcSub2()
        '戸建て家屋償還額

        If Kinri2 = 0 Or Year1 = 0 Then
            Exit Sub
        End If

        Bunshi2 = 1000000 * Kinri2 * 0.01 / 12 / (1 - (1 + Kinri2 * 0.01 / 12) ^ (-Year1 * 12))
        Number23.Value = Bunshi2

        Getsugaku2 = Gankin2 * Bunshi2 / 1000000
        Number26.Value = Getsugaku2

        Shoukankin2 = Getsugaku2 * 12
        Number27.Value = Shoukankin2

    End Sub

    ''' <summary>
    ''' Equipment repayment with the same formula, using Kinri3, Gankin3 and its own term Year4.
    ''' </summary>
    Private Sub CalcSub3()
        '設備償還額

        If Kinri3 = 0 Or Year4 = 0 Then
            Exit Sub
        End If

        Bunshi3 = 1000000 * Kinri3 * 0.01 / 12 / (1 - (1 + Kinri3 * 0.01 / 12) ^ (-Year4 * 12))
        Number33.Value = Bunshi3

        Getsugaku3 = Gankin3 * Bunshi3 / 1000000
        Number36.Value = Getsugaku3

        Shoukankin3 = Getsugaku3 * 12
        Number37.Value = Shoukankin3

    End Sub

    ''' <summary>
    ''' Returns True only when all six settings equal the copy taken at load; any difference returns
    ''' False.
    ''' </summary>
    Private Function CheckChange() As Boolean
        Dim Tmp As Boolean

        Tmp = True

        If wSetupTable4.data1 <> SetupTable4.data1 Then
            Tmp = False
        End If
        If wSetupTable4.data2 <> SetupTable4.data2 Then
            Tmp = False
        End If
        If wSetupTable4.data3 <> SetupTable4.data3 Then
            Tmp = False
        End If
        If wSetupTable4.data4 <> SetupTable4.data4 Then
            Tmp = False
        End If
        If wSetupTable4.data5 <> SetupTable4.data5 Then
            Tmp = False
        End If
        If wSetupTable4.data6 <> SetupTable4.data6 Then
            Tmp = False
        End If

        Return Tmp
    End Function

End Class
