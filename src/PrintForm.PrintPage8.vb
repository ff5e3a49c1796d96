' Draws the ruled grid and labels of the multi-year income and expenditure table on page 8, and
' fills a separate data page with rental figures. PrintPage8 works out which block of up to ten
' years this page covers from num and totalYear, rules the grid and labels the rows. PrintData2
' reads the first row of DataView9, DataView1 and DataView2, derives monthly, yearly and deposit
' amounts, and draws them. Both draw only through the DrawKeisen, DrawKeisen3, DrawMidStr,
' DrawLeftStr and DrawRightStr helpers, with the shared fonts and col. PrintData2 also sets the
' Nensu, Agehaba and Keisu values it prints.
Option Strict Off
Option Explicit On
Partial Public Class PrintForm
	Inherits System.Windows.Forms.Form

    '印刷関連
    Dim Nensu1 As Integer
    ''' <summary>
    ''' PrintData2 resets these six fields to 0 and fills them from the first row of DataView9,
    ''' using 0 wherever a column is DBNull. A matching Nensu and Agehaba pair is printed as an
    ''' increase note only when both values are above zero.
    ''' </summary>
    Dim Agehaba1 As Integer
    Dim Nensu2 As Integer
    Dim Agehaba2 As Integer
    Dim Nensu3 As Integer
    Dim Agehaba3 As Integer

    ''' <summary>
    ''' Draws only the empty table for one ten-year block: the ruling, the title, the year headers
    ''' and the row labels. No amounts are drawn here. Each row is i1 = 7 units tall, and the grid
    ''' is drawn before the text.
    ''' </summary>
    Private Sub PrintPage8(ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        Dim y As Single
        Dim i1 As Single
        Dim i2 As Integer, k2 As Integer

        Dim mm As String

        Dim x1 As Single, x2 As Single
        Dim y1 As Single, y2 As Single

        Dim i As Integer
        Dim k1 As Integer

        ' Works out the page's year block from num, so num = 7 gives block 0 (years 1 to 10) and
        ' num = 8 gives block 1 (years 11 to 20). k2 is the last year in the block, capped at
        ' totalYear.
        i2 = num - 7
        k2 = ((i2 + 1) * 10)
        If k2 > totalYear Then
            k2 = totalYear
        End If

        ' k1 is the number of year columns to fill. For example, num = 8 and totalYear = 15 give
        ' i2 = 1 and k2 = 15, so k1 = 5. If totalYear is at or below i2 * 10, k1 is zero or
        ' negative and no year headers are drawn.
        k1 = k2 - (i2 * 10)

        y = 0
        ' i1 is both the row height and the spacing of the horizontal rules, so the labels below
        ' line up with the grid.
        i1 = 7
        x1 = 20
        x2 = 272

        ' Double rules at y = 33 and y = 40 frame the year header row.
        For i = 0 To 1
            y1 = (i * i1) + 33
            y2 = y1
            Call DrawKeisen3(e, x1, y1, x2, y2)		'罫線2本
        Next i
        ' Double rule at y = 103 splits the income rows from the expenditure rows.
        y1 = 103
        y2 = y1
        Call DrawKeisen3(e, x1, y1, x2, y2)			'罫線2本
        ' Double rules at 152, 159 and 166 frame the yearly balance row and the carried-forward
        ' balance row. The rule at 166 is the bottom edge.
        For i = 0 To 2
            y1 = (i * i1) + 152
            y2 = y1
            Call DrawKeisen3(e, x1, y1, x2, y2)		'罫線2本
        Next i
        '横の線
        x1 = 27
        x2 = 272
        ' Single rules at y = 47 through 96 start at x = 27, not 20, so the narrow label column
        ' between 20 and 27 is left unbroken for the stacked characters.
        For i = 0 To 7
            y1 = (i * i1) + 47
            y2 = y1
            Call DrawKeisen(e, x1, y1, x2, y2)		'罫線1本
        Next i
        ' Single rules at y = 110 through 145 divide the expenditure rows the same way.
        For i = 0 To 5
            y1 = (i * i1) + 110
            y2 = y1
            Call DrawKeisen(e, x1, y1, x2, y2)		'罫線1本
        Next i

        ' Left outer edge, drawn as a double line from the top rule to the bottom rule.
        x1 = 20
        y1 = 33
        x2 = x1
        y2 = 166
        Call DrawKeisen3(e, x1, y1, x2, y2)			'罫線2本
        x1 = 27
        y1 = 40
        x2 = x1
        y2 = 152
        ' Divides the narrow label column from the item names. It runs only from 40 to 152, so the
        ' header row and the two balance rows span the full label width.
        Call DrawKeisen(e, x1, y1, x2, y2)			'罫線1本
        x1 = 52
        y1 = 33
        x2 = x1
        y2 = 166
        Call DrawKeisen3(e, x1, y1, x2, y2)			'罫線2本
        ' This loop uses y1 = 33 and y2 = 166, left over from the previous block, so the order of
        ' these steps matters. It rules the nine dividers at x = 74, 96 and so on up to 250, which
        ' gives ten year columns 22 wide between x = 52 and x = 272.
        For i = 0 To 8
            x1 = i * 22 + 74
            x2 = x1
            Call DrawKeisen(e, x1, y1, x2, y2)		'罫線1本
        Next i
        ' Right outer edge. It uses the same y1 and y2 again.
        x1 = 272
        x2 = x1
        Call DrawKeisen3(e, x1, y1, x2, y2)			'罫線2本

        x1 = 20
        y1 = 33
        x2 = 52
        y2 = 40
        ' Diagonal line across the top-left header cell, from (20, 33) to (52, 40).
        Call DrawKeisen(e, x1, y1, x2, y2)			'罫線1本


        ' y is still 0 here and is passed in the height slot for the title and the unit note.
        Call DrawMidStr(e, "8. 収支試算表", 20, 19, 252, y, pnt12, col)
        Call DrawMidStr(e, "単位（千円）", 252, 28, 20, y, pnt8, col)

        ' Year headers use the absolute year number. Block 1 with k1 = 5 labels its columns 11年次
        ' through 15年次, starting at x = 52 in steps of 22.
        For i = 0 To k1 - 1
            mm = CStr((i2 * 10) + i + 1) & "年次"
            Call DrawMidStr(e, mm, i * 22 + 52, 33, 22, i1, pnt8, col)
        Next i

        ' Single characters are centered in the 7-wide column at x = 20, two per section, to spell
        ' out the vertical income and expenditure labels.
        Call DrawMidStr(e, "収", 20, 54, 7, i1, pnt8, col)
        Call DrawMidStr(e, "入", 20, 68, 7, i1, pnt8, col)
        Call DrawMidStr(e, "支", 20, 117, 7, i1, pnt8, col)
        Call DrawMidStr(e, "出", 20, 131, 7, i1, pnt8, col)

        ' Item names sit left-aligned at x = 30. Their y values step by 7 from 40, one per ruled
        ' row.
        Call DrawLeftStr(e, "住 宅 家 賃", 30, 40, i1, pnt8, col)
        Call DrawLeftStr(e, "住 宅 敷 金", 30, 47, i1, pnt8, col)
        Call DrawLeftStr(e, "住 宅 礼 金", 30, 54, i1, pnt8, col)
        Call DrawLeftStr(e, "施設賃貸料", 30, 61, i1, pnt8, col)
        Call DrawLeftStr(e, "施 設 敷 金", 30, 68, i1, pnt8, col)
        Call DrawLeftStr(e, "施設権利金", 30, 75, i1, pnt8, col)
        Call DrawLeftStr(e, "駐車場賃貸料", 30, 82, i1, pnt8, col)
        Call DrawLeftStr(e, "駐車場敷金", 30, 89, i1, pnt8, col)
        ' The subtotal label is centered across the item-name column, from x = 27 to 52.
        Call DrawMidStr(e, "計", 27, 96.0#, 25, i1, pnt8, col)
        Call DrawLeftStr(e, "住宅割賦金", 30, 103.0#, i1, pnt8, col)
        Call DrawLeftStr(e, "施設割賦金", 30, 110.0#, i1, pnt8, col)
        Call DrawLeftStr(e, "公 租 公 課", 30, 117.0#, i1, pnt8, col)
        Call DrawLeftStr(e, "修　繕　費", 30, 124.0#, i1, pnt8, col)
        Call DrawLeftStr(e, "管　理　費", 30, 131.0#, i1, pnt8, col)
        Call DrawLeftStr(e, "消　費　税", 30, 138.0#, i1, pnt8, col)
        Call DrawMidStr(e, "計", 27, 145.0#, 25, i1, pnt8, col)
        ' The two balance rows span both label columns, from x = 20 to 52, which matches the gap
        ' in the x = 27 divider.
        Call DrawMidStr(e, "年次収支", 20, 152.0#, 32, i1, pnt8, col)
        Call DrawMidStr(e, "繰り越し資金残", 20, 159.0#, 32, i1, pnt8, col)
    End Sub
    ''' <summary>
    ''' Loads the first data row of each view, derives the amounts and draws them. x is used as the
    ''' vertical position and mm as the horizontal one. Any numeric cell whose value is 0 is left
    ''' blank, while the text cells are always drawn.
    ''' </summary>
    Private Sub PrintData2(ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        Dim ss As String
        Dim mm As Single
        Dim x As Single
        Dim y As Single

        ' Housing uses 7 rows (index 0 to 6), and index 7 of cc, ee, ff, gg and hh holds their
        ' totals. Facilities use 4 rows, with totals in index 4 of nn, oo, pp and qq. Parking uses
        ' 2 rows, with totals in index 2 of vv, tt, xx1 and SS1.
        Dim aa(7) As String
        Dim bb(7) As Double
        Dim cc(8) As Integer
        Dim xx(7) As Double
        Dim dd(7) As Double
        Dim ee(8) As Double
        Dim ff(8) As Double
        Dim gg(8) As Double
        Dim hh(8) As Double
        Dim ii(7) As String
        Dim jj(4) As Integer
        Dim kk(4) As String
        Dim ll(4) As Double
        Dim mm1(4) As Double
        Dim nn(5) As Double
        Dim oo(5) As Double
        Dim pp(5) As Double
        Dim qq(5) As Double
        Dim rr(4) As String
        Dim uu(2) As Double
        Dim vv(3) As Integer
        Dim SS1(3) As Double
        Dim tt(3) As Double
        Dim xx1(3) As Double
        Dim zz(2) As String
        Dim nn1 As Integer
        ' x starts at 0 and serves as the height argument for the top notes. y = 5.5 is the data
        ' row height and spacing.
        x = 0.0#
        y = 5.5
        Dim i As Integer
        ' Clears every slot the method reads, including the total slots, because the later sums
        ' add into them.
        For i = 0 To 6
            aa(i) = ""
            bb(i) = 0
            cc(i) = 0
            xx(i) = 0
            dd(i) = 0
            ee(i) = 0
            ff(i) = 0
            gg(i) = 0
            hh(i) = 0
            ii(i) = ""
        Next i
        cc(7) = 0
        ee(7) = 0
        ff(7) = 0
        gg(7) = 0
        hh(7) = 0
        For i = 0 To 3
            jj(i) = 0
            kk(i) = ""
            ll(i) = 0
            mm1(i) = 0
            nn(i) = 0
            oo(i) = 0
            pp(i) = 0
            qq(i) = 0
            rr(i) = ""
        Next i
        nn(4) = 0
        oo(4) = 0
        pp(4) = 0
        qq(4) = 0
        For i = 0 To 1
            uu(i) = 0
            vv(i) = 0
            SS1(i) = 0
            tt(i) = 0
            xx1(i) = 0
            zz(i) = ""
        Next i
        vv(2) = 0
        SS1(2) = 0
        tt(2) = 0
        xx1(2) = 0

        Nensu1 = 0
        Agehaba1 = 0
        Nensu2 = 0
        Agehaba2 = 0
        Nensu3 = 0
        Agehaba3 = 0
        ' Only the first row of DataView9 is used. With no rows, all six fields stay at 0 and no
        ' increase notes are printed.
        nn1 = DataView9.Count
        If nn1 > 0 Then
            If IsDBNull(DataView9(0).Item("住宅年数")) = True Then
                Nensu1 = 0
            Else
                Nensu1 = CInt(DataView9(0).Item("住宅年数"))
            End If
            If IsDBNull(DataView9(0).Item("住宅上げ幅")) = True Then
                Agehaba1 = 0
            Else
                Agehaba1 = CInt(DataView9(0).Item("住宅上げ幅"))
            End If
            If IsDBNull(DataView9(0).Item("施設年数")) = True Then
                Nensu2 = 0
            Else
                Nensu2 = CInt(DataView9(0).Item("施設年数"))
            End If
            If IsDBNull(DataView9(0).Item("施設上げ幅")) = True Then
                Agehaba2 = 0
            Else
                Agehaba2 = CInt(DataView9(0).Item("施設上げ幅"))
            End If
            If IsDBNull(DataView9(0).Item("駐車場年数")) = True Then
                Nensu3 = 0
            Else
                Nensu3 = CInt(DataView9(0).Item("駐車場年数"))
            End If
            If IsDBNull(DataView9(0).Item("駐車場上げ幅")) = True Then
                Agehaba3 = 0
            Else
                Agehaba3 = CInt(DataView9(0).Item("駐車場上げ幅"))
            End If
        End If

        ' When DataView1 has no rows, Keisu01 and Keisu02 keep whatever values they already held.
        ' A DBNull column falls back to 3 and 0.
        nn1 = DataView1.Count
        If nn1 > 0 Then
            If IsDBNull(DataView1(0).Item("敷金係数")) = True Then
                Keisu01 = 3
            Else
                Keisu01 = CInt(DataView1(0).Item("敷金係数"))
            End If
            If IsDBNull(DataView1(0).Item("礼金係数")) = True Then
                Keisu02 = 0
            Else
                Keisu02 = CInt(DataView1(0).Item("礼金係数"))
            End If
            ' Each housing row reads five consecutive columns by index. Row i uses columns i*5+1
            ' to i*5+5, so row 0 reads columns 1 to 5 and row 6 reads columns 31 to 35.
            For i = 0 To 6
                If IsDBNull(DataView1(0).Item((i * 5) + 1)) = True Then
                    aa(i) = ""
                Else
                    aa(i) = CStr(DataView1(0).Item((i * 5) + 1))
                End If
                If IsDBNull(DataView1(0).Item((i * 5) + 2)) = True Then
                    bb(i) = 0
                Else
                    bb(i) = CDbl(DataView1(0).Item((i * 5) + 2))
                End If
                If IsDBNull(DataView1(0).Item((i * 5) + 3)) = True Then
                    cc(i) = 0
                Else
                    cc(i) = CInt(DataView1(0).Item((i * 5) + 3))
                End If
                If IsDBNull(DataView1(0).Item((i * 5) + 4)) = True Then
                    xx(i) = 0
                Else
                    xx(i) = CDbl(DataView1(0).Item((i * 5) + 4))
                End If
                If IsDBNull(DataView1(0).Item((i * 5) + 5)) = True Then
                    ii(i) = ""
                Else
                    ii(i) = CStr(DataView1(0).Item((i * 5) + 5))
                End If
            Next i
        End If
        ' When DataView2 has no rows, Keisu03 to Keisu05 keep their earlier values. A DBNull
        ' column falls back to 10, 3 and 3.
        nn1 = DataView2.Count
        If nn1 > 0 Then
            If IsDBNull(DataView2(0).Item("敷金係数")) = True Then
                Keisu03 = 10
            Else
                Keisu03 = CInt(DataView2(0).Item("敷金係数"))
            End If
            If IsDBNull(DataView2(0).Item("権利金係数")) = True Then
                Keisu04 = 3
            Else
                Keisu04 = CInt(DataView2(0).Item("権利金係数"))
            End If
            ' Facility rows use the same five-column stride: columns 1 to 20 for the four rows.
            For i = 0 To 3
                If IsDBNull(DataView2(0).Item((i * 5) + 1)) = True Then
                    jj(i) = 0
                Else
                    jj(i) = CInt(DataView2(0).Item((i * 5) + 1))
                End If
                If IsDBNull(DataView2(0).Item((i * 5) + 2)) = True Then
                    kk(i) = ""
                Else
                    kk(i) = CStr(DataView2(0).Item((i * 5) + 2))
                End If
                If IsDBNull(DataView2(0).Item((i * 5) + 3)) = True Then
                    ll(i) = 0
                Else
                    ll(i) = CDbl(DataView2(0).Item((i * 5) + 3))
                End If
                If IsDBNull(DataView2(0).Item((i * 5) + 4)) = True Then
                    nn(i) = 0
                Else
                    nn(i) = CDbl(DataView2(0).Item((i * 5) + 4))
                End If
                If IsDBNull(DataView2(0).Item((i * 5) + 5)) = True Then
                    rr(i) = ""
                Else
                    rr(i) = CStr(DataView2(0).Item((i * 5) + 5))
                End If
            Next i
            If IsDBNull(DataView2(0).Item("駐車場敷金係数")) = True Then
                Keisu05 = 3
            Else
                Keisu05 = CInt(DataView2(0).Item("駐車場敷金係数"))
            End If
            ' The parking rows use three columns each, starting at index 23, so they read columns
            ' 23 to 25 and 26 to 28.
            For i = 0 To 1
                If IsDBNull(DataView2(0).Item((i * 3) + 23)) = True Then
                    uu(i) = 0
                Else
                    uu(i) = CDbl(DataView2(0).Item((i * 3) + 23))
                End If
                If IsDBNull(DataView2(0).Item((i * 3) + 24)) = True Then
                    vv(i) = 0
                Else
                    vv(i) = CInt(DataView2(0).Item((i * 3) + 24))
                End If
                If IsDBNull(DataView2(0).Item((i * 3) + 25)) = True Then
                    zz(i) = ""
                Else
                    zz(i) = CStr(DataView2(0).Item((i * 3) + 25))
                End If
            Next i
        End If


        ' For each housing row: dd is xx * 1000 / bb (0 when bb is 0, to avoid dividing by zero),
        ' ee = xx * cc, ff = ee * 12, and the deposit and key amounts are ee times the month
        ' counts. For example, xx = 50, cc = 4, bb = 25 and Keisu01 = 3 give dd = 2000, ee = 200,
        ' ff = 2400 and gg = 600.
        For i = 0 To 6
            If bb(i) = 0 Then
                dd(i) = 0
            Else
                dd(i) = (xx(i) * 1000) / bb(i)
            End If
            ee(i) = xx(i) * cc(i)
            ff(i) = ee(i) * 12
            gg(i) = ee(i) * Keisu01
            hh(i) = ee(i) * Keisu02
        Next i

        ' The housing totals are cleared and summed again over rows 0 to 6. bb, xx and dd get no
        ' total.
        cc(7) = 0
        ee(7) = 0
        ff(7) = 0
        gg(7) = 0
        hh(7) = 0
        For i = 0 To 6
            cc(7) = cc(7) + cc(i)
            ee(7) = ee(7) + ee(i)
            ff(7) = ff(7) + ff(i)
            gg(7) = gg(7) + gg(i)
            hh(7) = hh(7) + hh(i)
        Next i

        ' Facility rows follow the same pattern. mm1 is nn * 1000 / ll when ll is not 0, oo is
        ' twelve months of nn, and pp and qq use Keisu03 and Keisu04.
        For i = 0 To 3
            If ll(i) = 0 Then
                mm1(i) = 0
            Else
                mm1(i) = (nn(i) * 1000) / ll(i)
            End If
            oo(i) = nn(i) * 12
            pp(i) = nn(i) * Keisu03
            qq(i) = nn(i) * Keisu04
        Next i

        nn(4) = 0
        oo(4) = 0
        pp(4) = 0
        qq(4) = 0
        For i = 0 To 3
            nn(4) = nn(4) + nn(i)
            oo(4) = oo(4) + oo(i)
            pp(4) = pp(4) + pp(i)
            qq(4) = qq(4) + qq(i)
        Next i
        ' For each parking row: tt = uu * vv per month, xx1 is twelve months of tt, and SS1 is tt
        ' times Keisu05.
        For i = 0 To 1
            tt(i) = uu(i) * vv(i)
            xx1(i) = tt(i) * 12
            SS1(i) = tt(i) * Keisu05
        Next i
        ' The parking totals add into index 2, which is not cleared again here. They start from
        ' the zeroing near the top of the method.
        For i = 0 To 1
            vv(2) = vv(2) + vv(i)
            tt(2) = tt(2) + tt(i)
            xx1(2) = xx1(2) + xx1(i)
            SS1(2) = SS1(2) + SS1(i)
        Next i

        ' The note is printed only when both values are positive. For example, Nensu1 = 3 and
        ' Agehaba1 = 5 print "3 年ごとの上げ幅 5 ％".
        If Nensu1 > 0 And Agehaba1 > 0 Then
            ss = CStr(Nensu1) & " 年ごとの上げ幅 " & CStr(Agehaba1) & " ％"
            Call DrawLeftStr(e, ss, 50, 29, x, pnt9, col)
        End If
        ' Tax_SW = 1 selects the tax-excluded input note. Any other value selects the total-amount
        ' note.
        If Tax_SW = 1 Then
            ss = "賃貸料等 ： 税抜き入力"
        Else
            ss = "賃貸料等 ： 総額入力"
        End If
        Call DrawRightStr(e, ss, 263, 29, x, pnt9, col)

        If Nensu2 > 0 And Agehaba2 > 0 Then
            ss = CStr(Nensu2) & " 年ごとの上げ幅 " & CStr(Agehaba2) & " ％"
            Call DrawLeftStr(e, ss, 50, 92, x, pnt9, col)
        End If

        If Nensu3 > 0 And Agehaba3 > 0 Then
            ss = CStr(Nensu3) & " 年ごとの上げ幅 " & CStr(Agehaba3) & " ％"
            Call DrawLeftStr(e, ss, 50, 138.5, x, pnt9, col)
        End If

        '見出し
        ss = "敷金（" & CStr(Keisu01) & "ヶ月分）"
        ' Each column heading includes the current month count. For example, Keisu01 = 3 prints
        ' 敷金（3ヶ月分）.
        Call DrawMidStr(e, ss, 190, 34, 27, y, pnt8, col)
        ss = "礼金（" & CStr(Keisu02) & "ヶ月分）"
        Call DrawMidStr(e, ss, 215, 34, 27, y, pnt8, col)
        ss = "敷金（" & CStr(Keisu03) & "ヶ月分）"
        Call DrawMidStr(e, ss, 168.5, 97, 33, y, pnt8, col)
        ss = "権利金（" & CStr(Keisu04) & "ヶ月分）"
        Call DrawMidStr(e, ss, 201.5, 97, 31, y, pnt8, col)
        ss = "敷金（" & CStr(Keisu05) & "ヶ月分）"
        Call DrawMidStr(e, ss, 168.5, 143.5, 33, y, pnt8, col)
        For i = 0 To 6
            ' Housing rows start at 44 and step by 5.5, so row 6 sits at 77.
            x = 44 + (i * y)

            mm = 22
            Call DrawLeftStr(e, aa(i), mm, x, y, pnt8, col)
            ' Each amount is right-aligned so that it ends at its mm position. The count columns
            ' use NumericFmt(2) and bb uses NumericFmt(0).
            If bb(i) <> 0 Then
                mm = 69
                ss = String.Format(NumericFmt(0), bb(i))
                Call DrawRightStr(e, ss, mm, x, y, pnt8, col)
            End If
            If cc(i) <> 0 Then
                mm = 88
                ss = String.Format(NumericFmt(2), cc(i))
                Call DrawRightStr(e, ss, mm, x, y, pnt8, col)
            End If
            If dd(i) <> 0 Then
                mm = 113
                ss = String.Format(NumericFmt(3), dd(i))
                Call DrawRightStr(e, ss, mm, x, y, pnt8, col)
            End If
            If xx(i) <> 0 Then
                mm = 138
                ss = String.Format(NumericFmt(3), xx(i))
                Call DrawRightStr(e, ss, mm, x, y, pnt8, col)
            End If
            If ee(i) <> 0 Then
                mm = 163
                ss = String.Format(NumericFmt(3), ee(i))
                Call DrawRightStr(e, ss, mm, x, y, pnt8, col)
            End If
            If ff(i) <> 0 Then
                mm = 188
                ss = String.Format(NumericFmt(3), ff(i))
                Call DrawRightStr(e, ss, mm, x, y, pnt8, col)
            End If
            If gg(i) <> 0 Then
                mm = 213
                ss = String.Format(NumericFmt(3), gg(i))
                Call DrawRightStr(e, ss, mm, x, y, pnt8, col)
            End If
            If hh(i) <> 0 Then
                mm = 238
                ss = String.Format(NumericFmt(3), hh(i))
                Call DrawRightStr(e, ss, mm, x, y, pnt8, col)
            End If
            mm = 242
            Call DrawLeftStr(e, ii(i), mm, x, y, pnt8, col)
        Next i
        ' The housing totals row sits at 82.5, one step after row 6 (44 + 7 * 5.5).
        x = 82.5
        If cc(7) <> 0 Then
            mm = 88
            ss = String.Format(NumericFmt(2), cc(7))
            Call DrawRightStr(e, ss, mm, x, y, pnt8, col)
        End If
        If ee(7) <> 0 Then
            mm = 163
            ss = String.Format(NumericFmt(3), ee(7))
            Call DrawRightStr(e, ss, mm, x, y, pnt8, col)
        End If
        If ff(7) <> 0 Then
            mm = 188
            ss = String.Format(NumericFmt(3), ff(7))
            Call DrawRightStr(e, ss, mm, x, y, pnt8, col)
        End If
        If gg(7) <> 0 Then
            mm = 213
            ss = String.Format(NumericFmt(3), gg(7))
            Call DrawRightStr(e, ss, mm, x, y, pnt8, col)
        End If
        If hh(7) <> 0 Then
            mm = 238
            ss = String.Format(NumericFmt(3), hh(7))
            Call DrawRightStr(e, ss, mm, x, y, pnt8, col)
        End If

        For i = 0 To 3
            ' Facility rows sit at 107, 112.5, 118 and 123.5.
            x = 107 + (i * y)
            If jj(i) <> 0 Then
                mm = 20
                ss = String.Format(NumericFmt(2), jj(i))
                ' jj is centered in a 10.5-wide cell at x = 20, not right-aligned like the other
                ' numbers.
                Call DrawMidStr(e, ss, mm, x, 10.5, y, pnt8, col)
            End If
            mm = 32.5
            Call DrawLeftStr(e, kk(i), mm, x, y, pnt8, col)
            If ll(i) <> 0 Then
                mm = 85
                ss = String.Format(NumericFmt(0), ll(i))
                Call DrawRightStr(e, ss, mm, x, y, pnt8, col)
            End If
            If mm1(i) <> 0 Then
                mm = 113.5
                ss = String.Format(NumericFmt(3), mm1(i))
                Call DrawRightStr(e, ss, mm, x, y, pnt8, col)
            End If
            If nn(i) <> 0 Then
                mm = 140
                ss = String.Format(NumericFmt(3), nn(i))
                Call DrawRightStr(e, ss, mm, x, y, pnt8, col)
            End If
            If oo(i) <> 0 Then
                mm = 166.5
                ss = String.Format(NumericFmt(3), oo(i))
                Call DrawRightStr(e, ss, mm, x, y, pnt8, col)
            End If
            If pp(i) <> 0 Then
                mm = 199.5
                ss = String.Format(NumericFmt(3), pp(i))
                Call DrawRightStr(e, ss, mm, x, y, pnt8, col)
            End If
            If qq(i) <> 0 Then
                mm = 230.5
                ss = String.Format(NumericFmt(3), qq(i))
                Call DrawRightStr(e, ss, mm, x, y, pnt8, col)
            End If
            mm = 234.5
            Call DrawLeftStr(e, rr(i), mm, x, y, pnt8, col)
        Next i
        ' The facility totals row sits at 129, one step after the last facility row.
        x = 129
        If nn(4) <> 0 Then
            mm = 140
            ss = String.Format(NumericFmt(3), nn(4))
            Call DrawRightStr(e, ss, mm, x, y, pnt8, col)
        End If
        If oo(4) <> 0 Then
            mm = 166.5
            ss = String.Format(NumericFmt(3), oo(4))
            Call DrawRightStr(e, ss, mm, x, y, pnt8, col)
        End If
        If pp(4) <> 0 Then
            mm = 199.5
            ss = String.Format(NumericFmt(3), pp(4))
            Call DrawRightStr(e, ss, mm, x, y, pnt8, col)
        End If
        If qq(4) <> 0 Then
            mm = 230.5
            ss = String.Format(NumericFmt(3), qq(4))
            Call DrawRightStr(e, ss, mm, x, y, pnt8, col)
        End If
        For i = 0 To 1
            ' Parking rows sit at 153.5 and 159. Parking has no name column, only the trailing
            ' note.
            x = 153.5 + (i * y)

            If uu(i) <> 0 Then
                mm = 85
                ss = String.Format(NumericFmt(3), uu(i))
                Call DrawRightStr(e, ss, mm, x, y, pnt8, col)
            End If
            If vv(i) <> 0 Then
                mm = 113.5
                ss = String.Format(NumericFmt(2), vv(i))
                Call DrawRightStr(e, ss, mm, x, y, pnt8, col)
            End If
            If tt(i) <> 0 Then
                mm = 140
                ss = String.Format(NumericFmt(3), tt(i))
                Call DrawRightStr(e, ss, mm, x, y, pnt8, col)
            End If
            If xx1(i) <> 0 Then
                mm = 166.5
                ss = String.Format(NumericFmt(3), xx1(i))
                Call DrawRightStr(e, ss, mm, x, y, pnt8, col)
            End If
            If SS1(i) <> 0 Then
                mm = 199.5
                ss = String.Format(NumericFmt(3), SS1(i))
                Call DrawRightStr(e, ss, mm, x, y, pnt8, col)
            End If
            mm = 203.5
            Call DrawLeftStr(e, zz(i), mm, x, y, pnt8, col)
        Next i
        ' The parking totals row sits at 164.5, one step after the second parking row.
        x = 164.5
        If vv(2) <> 0 Then
            mm = 113.5
            ss = String.Format(NumericFmt(2), vv(2))
            Call DrawRightStr(e, ss, mm, x, y, pnt8, col)
        End If
        If tt(2) <> 0 Then
            mm = 140
            ss = String.Format(NumericFmt(3), tt(2))
            Call DrawRightStr(e, ss, mm, x, y, pnt8, col)
        End If
        If xx1(2) <> 0 Then
            mm = 166.5
            ss = String.Format(NumericFmt(3), xx1(2))
            Call DrawRightStr(e, ss, mm, x, y, pnt8, col)
        End If
        If SS1(2) <> 0 Then
            mm = 199.5
            ss = String.Format(NumericFmt(3), SS1(2))
            Call DrawRightStr(e, ss, mm, x, y, pnt8, col)
        End If
    End Sub
End Class
