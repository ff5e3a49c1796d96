' Builds a year-by-year cash-flow table from the first row of DataView9 and writes it into Sheet1.
' Calc first clears the shared income, expense, InExp and fund arrays through TblClear. It then
' fills income rows 0 to 7 and expense rows 0 to 5 for each year index. After that it derives the
' totals, the yearly balance and the running carry-over, in that order, because each step reads
' the one before it. Three income rows grow in steps set by Nensu1–3 and Agehaba1–3, and
' consumption tax is applied through Tax_SW and the VAT array. CheckChange compares six fields of
' wSetupTable8 with SetupTable8.
Partial Public Class AccountForm
    Inherits System.Windows.Forms.Form

#Region "計算処理"
    Private Sub Calc()
        Dim intData As Double
        Dim i As Integer
        Dim j As Integer
        Dim tempdata As Double
        Dim n As Integer
        Dim preNensu As Integer
        Dim preAgehaba As Double
        Dim pregaku1 As Double
        Dim pregaku2 As Double
        Dim pregaku3 As Double

        Dim w As Integer

        Dim wt1, wt2, wt3 As Double
        Dim s As Integer

        'テ－ブルクリア
        TblClear()

        ' Only the first row matching the filter con is read; when no row matches, the arrays stay
        ' as TblClear left them and the sheet shows zeros.
        DataView9.RowFilter = con
        n = DataView9.Count
        If n > 0 Then

            'データセット
            'テ－ブル０の上昇経過年数項目
            'record
            If IsDBNull(DataView9.Item(0).Item("住宅家賃")) Then
                tempdata = 0.0
            Else
                tempdata = CDbl(DataView9.Item(0).Item("住宅家賃"))
            End If
            income(0, 0) = tempdata
            pregaku1 = tempdata
            ' Growth factors come from percent rates, so Agehaba1 = 3 gives 1.03. wt1 is reused
            ' later as a scratch variable in the tax loop.
            wt1 = 1.0 + CDbl(Agehaba1 / 100.0)

            'column
            wt2 = 1.0 + CDbl(Agehaba2 / 100.0)
            wt3 = 1.0 + CDbl(Agehaba3 / 100.0)

            i = 1
            ' Starting preNensu at 2 raises the amount every Nensu1 years: with Nensu1 = 2, base
            ' 100000 and wt1 = 1.03, years 0 and 1 hold 100000, years 2 and 3 hold 103000, and
            ' years 4 and 5 hold 106090. A Nensu1 of 1 or less raises it every year.
            preNensu = 2
            Do Until i >= totalYear
                If preNensu > Nensu1 Then
                    preNensu = 1
                    pregaku1 = pregaku1 * wt1
                End If
                income(0, i) = pregaku1
                preNensu = preNensu + 1
                i = i + 1
            Loop

            'テ－ブル０の上昇経過年数項目以外
            'record
            If IsDBNull(DataView9.Item(0).Item("住宅敷金")) Then
                ' Deposit-type rows are set only for year 0; later years stay zero from TblClear.
                income(1, 0) = 0
            Else
                income(1, 0) = CDbl(DataView9.Item(0).Item("住宅敷金"))
            End If
            If IsDBNull(DataView9.Item(0).Item("住宅礼金")) Then
                income(2, 0) = 0
            Else
                income(2, 0) = CDbl(DataView9.Item(0).Item("住宅礼金"))
            End If
            'consumption_tax 5% 1-10-29
            If Tax_SW = 1 Then
                ' Adds tax at the year-0 rate: 100000 with VAT(0) = 5 becomes 105000.
                income(2, 0) = income(2, 0) + income(2, 0) * VAT(0) * 0.01
            End If

            '施設賃貸料
            If IsDBNull(DataView9.Item(0).Item("施設賃貸料")) Then
                tempdata = 0.0
            Else
                tempdata = CDbl(DataView9.Item(0).Item("施設賃貸料"))
            End If
            'consumption_tax 5% 1-10-29
            If Tax_SW = 1 Then
                tempdata = tempdata + tempdata * VAT(0) * 0.01
            End If
            income(3, 0) = tempdata
            pregaku2 = tempdata

            'column
            i = 1
            ' Same stepping as the 住宅家賃 row, using Nensu2 and wt2.
            preNensu = 2
            Do Until i >= totalYear
                If preNensu > Nensu2 Then
                    preNensu = 1
                    pregaku2 = pregaku2 * wt2
                End If
                income(3, i) = pregaku2
                preNensu = preNensu + 1
                i = i + 1
            Loop

            If IsDBNull(DataView9.Item(0).Item("施設敷金")) Then
                income(4, 0) = 0
            Else
                income(4, 0) = CDbl(DataView9.Item(0).Item("施設敷金"))
            End If
            If IsDBNull(DataView9.Item(0).Item("施設権利金")) Then
                income(5, 0) = 0
            Else
                income(5, 0) = CDbl(DataView9.Item(0).Item("施設権利金"))
            End If

            '駐車場賃貸料
            If IsDBNull(DataView9.Item(0).Item("駐車場賃貸料")) Then
                tempdata = 0.0
            Else
                tempdata = CDbl(DataView9.Item(0).Item("駐車場賃貸料"))
            End If
            If Tax_SW = 1 Then
                tempdata = tempdata + tempdata * VAT(0) * 0.01
            End If
            income(6, 0) = tempdata
            pregaku3 = tempdata

            'column
            i = 1
            preNensu = 2
            Do Until i >= totalYear
                If preNensu > Nensu3 Then
                    preNensu = 1
                    pregaku3 = pregaku3 * wt3
                End If
                income(6, i) = pregaku3
                preNensu = preNensu + 1
                i = i + 1
            Loop

            If IsDBNull(DataView9.Item(0).Item("駐車場敷金")) Then
                income(7, 0) = 0
            Else
                income(7, 0) = CDbl(DataView9.Item(0).Item("駐車場敷金"))
            End If

            '収入合計
            For i = 0 To totalYear - 1
                intData = 0
                ' Row 8 sums rows 0 to 7 of the same year, so it must run after every income row
                ' is filled.
                For j = 0 To 7
                    intData = intData + income(j, i)
                Next j
                income(8, i) = intData
            Next i

            If IsDBNull(DataView9.Item(0).Item("住宅割賦金1")) Then
                tempdata = 0.0
            Else
                tempdata = CDbl(DataView9.Item(0).Item("住宅割賦金1"))
            End If

            'first year(expense[0,0])
            w = Year2 - 1
            For i = 0 To w
                expense(0, i) = tempdata
            Next

            If IsDBNull(DataView9.Item(0).Item("住宅割賦金2")) Then
                tempdata = 0.0
            Else
                tempdata = CDbl(DataView9.Item(0).Item("住宅割賦金2"))
            End If
            'removal house year.
            If w + 1 < Year1 Then
                w = w + 1
                For i = w To Year1 - 1
                    expense(0, i) = tempdata
                Next
            End If

            If IsDBNull(DataView9.Item(0).Item("施設割賦金")) Then
                tempdata = 0.0
            Else
                tempdata = CDbl(DataView9.Item(0).Item("施設割賦金"))
            End If
            'first year(expense[1,0])
            w = Year4 - 1
            For i = 0 To w
                expense(1, i) = tempdata
            Next

            If IsDBNull(DataView9.Item(0).Item("公租公課1")) Then
                tempdata = 0.0
            Else
                tempdata = CDbl(DataView9.Item(0).Item("公租公課1"))
            End If
            expense(2, 0) = tempdata 'first year real estate
            If IsDBNull(DataView9.Item(0).Item("公租公課2")) Then
                tempdata = 0.0
            Else
                tempdata = CDbl(DataView9.Item(0).Item("公租公課2"))
            End If
            ' 公租公課 is staged: 公租公課2 covers indexes 1 to 4 and 公租公課3 runs from index 5 to the last
            ' year.
            For i = 1 To 4 'second year real estate
                expense(2, i) = tempdata
            Next

            If IsDBNull(DataView9.Item(0).Item("公租公課3")) Then
                tempdata = 0.0
            Else
                tempdata = CDbl(DataView9.Item(0).Item("公租公課3"))
            End If
            For i = 5 To (totalYear - 1)
                expense(2, i) = tempdata
            Next

            '修繕費
            If IsDBNull(DataView9.Item(0).Item("修繕費1")) Then
                expense(3, 0) = 0.0
            Else
                expense(3, 0) = CDbl(DataView9.Item(0).Item("修繕費1"))
            End If
            If IsDBNull(DataView9.Item(0).Item("修繕費2")) Then
                expense(3, 1) = 0.0
            Else
                expense(3, 1) = CDbl(DataView9.Item(0).Item("修繕費2"))
            End If
            If IsDBNull(DataView9.Item(0).Item("修繕費3")) Then
                expense(3, 2) = 0.0
            Else
                expense(3, 2) = CDbl(DataView9.Item(0).Item("修繕費3"))
            End If
            If IsDBNull(DataView9.Item(0).Item("修繕費4")) Then
                expense(3, 3) = 0.0
            Else
                expense(3, 3) = CDbl(DataView9.Item(0).Item("修繕費4"))
            End If
            If IsDBNull(DataView9.Item(0).Item("修繕費5")) Then
                expense(3, 4) = 0.0
            Else
                expense(3, 4) = CDbl(DataView9.Item(0).Item("修繕費5"))
            End If
            If IsDBNull(DataView9.Item(0).Item("修繕費6")) Then
                tempdata = 0.0
            Else
                tempdata = CDbl(DataView9.Item(0).Item("修繕費6"))
            End If
            ' 修繕費6 fills indexes 5 to 9 and 修繕費7 fills index 10 onward; with totalYear of 10 or
            ' less the second loop does not run.
            For i = 5 To 9
                expense(3, i) = tempdata
            Next
            If IsDBNull(DataView9.Item(0).Item("修繕費7")) Then
                tempdata = 0.0
            Else
                tempdata = CDbl(DataView9.Item(0).Item("修繕費7"))
            End If
            For i = 10 To (totalYear - 1)
                expense(3, i) = tempdata
            Next

            ' KanrihiTT is one flat amount for every year.
            tempdata = KanrihiTT
            '管理費
            For i = 0 To (totalYear - 1)
                expense(4, i) = tempdata
            Next

            For i = 0 To totalYear - 1
                '損益関連費
                'Consumption_tax5% 1-10-29
                tempdata = 0.0
                ' Row 5 holds the tax contained in the grossed-up amounts, computed as amount
                ' minus amount / (1 + rate). 住宅礼金 counts only in year 0, while 施設賃貸料 and 駐車場賃貸料
                ' use their year-0 values with year i's VAT rate; for example, 105000 at 5% gives
                ' 5000.
                If i = 0 Then
                    wt1 = income(2, 0)
                    preAgehaba = wt1 / (1.0 + VAT(0) * 0.01)
                    tempdata = tempdata + (wt1 - preAgehaba)
                End If
                wt1 = income(3, 0)
                preAgehaba = wt1 / (1.0 + VAT(i) * 0.01)
                tempdata = tempdata + (wt1 - preAgehaba)

                wt1 = income(6, 0)
                preAgehaba = wt1 / (1.0 + VAT(i) * 0.01)
                tempdata = tempdata + (wt1 - preAgehaba)

                expense(5, i) = tempdata
            Next i

            '支出合計
            For i = 0 To totalYear - 1
                intData = 0
                ' The sum stops at row 4, so row 5 is displayed but not included in the expense
                ' total.
                For j = 0 To 4
                    intData = intData + expense(j, i)
                Next j
                expense(6, i) = intData
            Next i


            '収入-支出 
            For i = 0 To totalYear - 1
                InExp(i) = income(8, i) - expense(6, i)
            Next i

            ' The carry-over is a running sum: InExp values of 200, -50 and 100 give fund values
            ' of 200, 150 and 250.
            fund(0) = InExp(0)
            For s = 1 To totalYear - 1
                fund(s) = fund(s - 1) + InExp(s)
            Next s
        End If

        '描画
        For i = 0 To totalYear - 1
            For j = 0 To 7
                Sheet1(i, j).Value = income(j, i)
            Next j
        Next i

        '収入合計
        For i = 0 To totalYear - 1
            Sheet1(i, 8).Value = income(8, i)
        Next i

        '支出・支出合計
        For i = 0 To totalYear - 1
            ' Expense rows 0 to 5 go to columns 9 to 14, the expense total to column 15, the
            ' balance to 16 and the carry-over to 17.
            For j = 0 To 5
                Sheet1(i, j + 9).Value = expense(j, i)
            Next j
        Next i

        For i = 0 To totalYear - 1
            Sheet1(i, 15).Value = expense(6, i)
        Next i

        '収入-支出
        For i = 0 To totalYear - 1
            Sheet1(i, 16).Value = InExp(i)
        Next i

        '繰越金
        For i = 0 To totalYear - 1
            Sheet1(i, 17).Value = fund(i)
        Next i

    End Sub
#End Region

#Region "テ－ブルクリア"
    ''' <summary>
    ''' Calc fills only some year cells (deposits in year 0 only, for example), so it relies on this
    ''' zeroing to drop values left from an earlier run.
    ''' </summary>
    Private Sub TblClear()
        Dim i As Integer
        Dim j As Integer

        ' Clears year columns 0 to 49, and all of InExp and fund.
        For i = 0 To 8
            For j = 0 To 49
                income(i, j) = 0
            Next j
        Next i
        For i = 0 To 6
            For j = 0 To 49
                expense(i, j) = 0
            Next j
        Next i
        Array.Clear(InExp, 0, InExp.Length)
        Array.Clear(fund, 0, fund.Length)

    End Sub
#End Region

#Region "ComboBox1使用時、変更チェック"
    ''' <summary>
    ''' Returns True only when all six data fields of wSetupTable8 equal those of SetupTable8; any
    ''' single difference makes it False.
    ''' </summary>
    Private Function CheckChange() As Boolean

        CheckChange = True

        '住宅関連
        If wSetupTable8.data1 <> SetupTable8.data1 Then
            CheckChange = False
        End If
        If wSetupTable8.data2 <> SetupTable8.data2 Then
            CheckChange = False
        End If
        If wSetupTable8.data3 <> SetupTable8.data3 Then
            CheckChange = False
        End If

        '施設関連
        If wSetupTable8.data4 <> SetupTable8.data4 Then
            CheckChange = False
        End If
        If wSetupTable8.data5 <> SetupTable8.data5 Then
            CheckChange = False
        End If

        '駐車場関連
        If wSetupTable8.data6 <> SetupTable8.data6 Then
            CheckChange = False
        End If

    End Function
#End Region

End Class
