' Computes and draws the figures for two printed input sheets onto the page given by the
' PrintPageEventArgs, reading only the first row of each DataView used. PrintData6 combines one
' DataView7 row with the form-level Common1 and Common2 values into five tax amounts. It then
' spreads those amounts over three column arrays with a total row and draws every input and result
' at fixed page coordinates. PrintData7 multiplies two base sums by seven pairs of multipliers
' from DataView8 and draws that grid. It then draws up to four optional rows selected by KeijoSW1
' to KeijoSW4, accumulating their computed amounts into the shared Kanrihi field.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports System.Drawing.Printing
Imports System.Data.SqlClient
Imports GrapeCity.Win.ElTabelle

Partial Public Class PrintForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Form-level running total: PrintData7 resets it to zero and adds the computed amount of each
    ''' enabled optional row, so after that method it holds the sum of the amounts it drew;
    ''' PrintData6 never touches it.
    ''' </summary>
    Private Kanrihi As Double


    '[特別区財産貸付収入入力表]印刷処理
    Private Sub PrintData6(e As PrintPageEventArgs)

        ' Index 0 to 3 hold the land, housing, facility and other rows, and index 4 receives their
        ' sum; the arrays are declared with upper bound 5, giving six slots.
        Dim si(5) As Double
        Dim sv(5) As Double
        Dim sd(5) As Double
        Dim Fsize1 As Single = 6
        Dim Fsize2 As Single = 8
        Dim Fsize3 As Single = 8.5
        Dim vTkti As Double = 0
        Dim vJKti As Double = 0
        Dim vSkti As Double = 0
        Dim vCntHyouka As Double = 0
        Dim vCntZeiritsu As Double = 0
        Dim tmpGakuH As Double = 0
        Dim tmpGakuJI As Double = 0
        Dim tmpGakuSi As Double = 0
        Dim tmpZeirituT As Double = 0
        Dim tmpZeirituH As Double = 0
        Dim tmpZeirituS As Double = 0
        Dim tmpKazeiH As Double = 0
        Dim tmpKazeiJ As Double = 0
        Dim i As Integer
        Dim wKei As Integer               '戸数
        Dim cntKazei As Integer
        Dim tmpStr As String
        Dim x As Single, y As Single
        Dim KazeiH As Double, KazeiJ As Double, KazeiS As Double, KazeiSI As Double, Kazeiji As Double
        Dim tmpSyutokuH As Double = 0
        Dim tmpSyutokuS As Double = 0

        KazeiH = 0 : KazeiJ = 0 : KazeiS = 0 : KazeiSI = 0 : Kazeiji = 0
        tmpGakuSi = 0 : wKei = 0
        For i = 0 To 4
            si(i) = 0 : sv(i) = 0 : sd(i) = 0
        Next

        ' Only row 0 of DataView7 is read; when the view is empty every value below stays zero, so
        ' all five computed amounts print as zero while Common1 and Common2 are still printed.
        cntKazei = DataView7.Count
        If cntKazei > 0 Then
            '土地評価額
            If IsDBNull(DataView7(0)("土地評価額")) Then
                vTkti = 0
            Else
                vTkti = DataView7(0)("土地評価額")
            End If
            '土地税率
            If IsDBNull(DataView7(0)("土地税率")) Then
                tmpZeirituT = 0
            Else
                tmpZeirituT = DataView7(0)("土地税率")
            End If
            '住宅評価額
            If IsDBNull(DataView7(0)("住宅評価額")) Then
                vJKti = 0
            Else
                vJKti = DataView7(0)("住宅評価額")
            End If
            '住宅税率
            If IsDBNull(DataView7(0)("住宅税率")) Then
                tmpZeirituH = 0
            Else
                tmpZeirituH = DataView7(0)("住宅税率")
            End If
            '施設評価額
            If IsDBNull(DataView7(0)("施設評価額")) Then
                vSkti = 0
            Else
                vSkti = DataView7(0)("施設評価額")
            End If
            '施設税率
            If IsDBNull(DataView7(0)("施設税率")) Then
                tmpZeirituS = 0
            Else
                tmpZeirituS = DataView7(0)("施設税率")
            End If

            '課税標準額
            '控除額
            If IsDBNull(DataView7(0)("控除額")) Then
                tmpGakuSi = 0
            Else
                tmpGakuSi = DataView7(0)("控除額")
            End If
            '戸数
            If IsDBNull(DataView7(0)("戸数")) Then
                wKei = 0
            Else
                ' wKei is an Integer, so a fractional database value is rounded by the implicit
                ' Double-to-Integer conversion (half to even) before it enters the deduction term.
                wKei = DataView7(0)("戸数")
            End If
            '住宅取得税率
            If IsDBNull(DataView7(0)("住宅取得税率")) Then
                tmpSyutokuH = 0
            Else
                tmpSyutokuH = DataView7(0)("住宅取得税率")
            End If
            '施設取得税率
            If IsDBNull(DataView7(0)("施設取得税率")) Then
                tmpSyutokuS = 0
            Else
                tmpSyutokuS = DataView7(0)("施設取得税率")
            End If

        End If

        ' Common1 feeds both the housing and the other-housing rows and Common2 both the facility
        ' and other-facility rows; the other rows also reuse the housing and facility valuations,
        ' so those rows print the same base figures.
        tmpGakuH = Common1
        tmpGakuJI = Common2
        tmpKazeiH = Common1
        tmpKazeiJ = Common2
        vCntHyouka = vJKti
        vCntZeiritsu = vSkti

        '算出
        '固定資産税(土地) --答申区分"00"の金額
        KazeiH = vTkti * tmpZeirituT / 100 / 4
        '固定資産税(住宅) -- 答申区分"01"の金額
        KazeiJ = tmpGakuH * vJKti / 1000 * tmpZeirituH / 100
        '固定資産税(施設) -- 答申区分"02"の金額
        KazeiS = tmpGakuJI * vSkti / 1000 * tmpZeirituS / 100
        '固定資産税(その他: 住宅) -- 答申区分"03"の金額
        KazeiSI = (tmpKazeiH * vCntHyouka / 1000 - tmpGakuSi * wKei / 1000) * tmpSyutokuH / 100
        '固定資産税(その他: 施設) -- 答申区分"05"の金額
        Kazeiji = tmpKazeiJ * vCntZeiritsu / 1000 * tmpSyutokuS / 100

        '[土地]
        si(0) = KazeiH
        ' Land adds its full amount to all three columns.
        sv(0) = KazeiH
        sd(0) = KazeiH
        '[住宅]
        si(1) = KazeiJ / 2
        sv(1) = KazeiJ / 2
        sd(1) = KazeiJ

        '[施設]
        si(2) = KazeiS / 2
        sv(2) = KazeiS / 2
        sd(2) = KazeiS

        '[その他]=住宅非課税の場合
        If tmpGakuH * vCntHyouka < tmpGakuSi * wKei Then         'その他(住宅)が非課税の場合
            si(3) = Kazeiji
        Else '課税の場合
            si(3) = KazeiSI + Kazeiji
        End If

        ' Index 4 must start at zero because the loop adds rows 0 to 3 onto it.
        For i = 0 To 3
            si(4) = si(4) + si(i)
            sv(4) = sv(4) + sv(i)
            sd(4) = sd(4) + sd(i)
        Next

        '固定資産税(土地)
        x = 59.5 : y = 51.5
        ' Positions are fixed form coordinates in the units used by the draw helpers; the
        ' NumericFmt index varies by field kind: 3 for amounts and valuations, 1 for rates, 0 for
        ' the Common values and 2 for the unit count.
        tmpStr = String.Format(NumericFmt(3), vTkti)
        DrawRightStr(e, tmpStr, x, y, Fsize3, pnt8, col)

        '固定資産税(土地)
        x = 74.5 : y = 49.75
        tmpStr = String.Format(NumericFmt(1), tmpZeirituT)
        ' Rate cells use DrawMidStr with an extra width argument of 13 and the smaller Fsize1,
        ' placed 1.75 above the amount line of the same row.
        DrawMidStr(e, tmpStr, x, y, 13, Fsize1, pnt8, col)

        '固定資産税(土地)
        x = 134 : y = 51.5
        tmpStr = String.Format(NumericFmt(3), KazeiH)
        DrawRightStr(e, tmpStr, x, y, Fsize3, pnt8, col)

        '固定資産税(住宅)
        x = 46.5 : y = 72
        tmpStr = String.Format(NumericFmt(0), tmpGakuH)
        DrawRightStr(e, tmpStr, x, y, Fsize3, pnt8, col)

        '固定資産税(住宅)
        x = 80.5 : y = 72
        tmpStr = String.Format(NumericFmt(3), vJKti)
        DrawRightStr(e, tmpStr, x, y, Fsize3, pnt8, col)

        '固定資産税(住宅)
        x = 97.5 : y = 70.25
        tmpStr = String.Format(NumericFmt(1), tmpZeirituH)
        DrawMidStr(e, tmpStr, x, y, 13, Fsize1, pnt8, col)

        '固定資産税(住宅)
        x = 137.5 : y = 72
        tmpStr = String.Format(NumericFmt(3), KazeiJ)
        DrawRightStr(e, tmpStr, x, y, Fsize3, pnt8, col)

        '固定資産税(施設)
        x = 46.5 : y = 87.5
        tmpStr = String.Format(NumericFmt(0), tmpGakuJI)
        DrawRightStr(e, tmpStr, x, y, Fsize3, pnt8, col)

        '固定資産税(施設)
        x = 80.5 : y = 87.5
        tmpStr = String.Format(NumericFmt(3), vSkti)
        DrawRightStr(e, tmpStr, x, y, Fsize3, pnt8, col)

        '固定資産税(施設)
        x = 97.5 : y = 85.75
        tmpStr = String.Format(NumericFmt(1), tmpZeirituS)
        DrawMidStr(e, tmpStr, x, y, 13, Fsize1, pnt8, col)

        '固定資産税(施設)
        x = 137.5 : y = 87.5
        tmpStr = String.Format(NumericFmt(3), KazeiS)
        DrawRightStr(e, tmpStr, x, y, Fsize3, pnt8, col)

        '固定資産税(その他：住宅)
        x = 46.5 : y = 123
        tmpStr = String.Format(NumericFmt(0), tmpKazeiH)
        DrawRightStr(e, tmpStr, x, y, Fsize3, pnt8, col)

        '固定資産税(その他：住宅)
        x = 80.5 : y = 123
        tmpStr = String.Format(NumericFmt(3), vCntHyouka)
        DrawRightStr(e, tmpStr, x, y, Fsize3, pnt8, col)

        '固定資産税(その他：住宅)
        x = 116 : y = 123
        tmpStr = String.Format(NumericFmt(3), tmpGakuSi)
        DrawRightStr(e, tmpStr, x, y, Fsize3, pnt8, col)

        '固定資産税(その他：住宅)
        x = 141.5 : y = 123
        ' wKei is formatted as the rounded Integer, not the raw database value.
        tmpStr = String.Format(NumericFmt(2), wKei)
        DrawRightStr(e, tmpStr, x, y, Fsize3, pnt8, col)

        '固定資産税(その他：住宅)
        x = 156 : y = 121.25
        tmpStr = String.Format(NumericFmt(1), tmpSyutokuH)
        DrawMidStr(e, tmpStr, x, y, 13, Fsize1, pnt8, col)

        '固定資産税(その他：住宅)
        x = 196 : y = 123
        tmpStr = String.Format(NumericFmt(3), KazeiSI)
        DrawRightStr(e, tmpStr, x, y, Fsize3, pnt8, col)

        '固定資産税(その他：施設)
        x = 46.5 : y = 138.5
        tmpStr = String.Format(NumericFmt(0), tmpKazeiJ)
        DrawRightStr(e, tmpStr, x, y, Fsize3, pnt8, col)

        '固定資産税(その他：施設)
        x = 80.5 : y = 138.5
        tmpStr = String.Format(NumericFmt(3), vCntZeiritsu)
        DrawRightStr(e, tmpStr, x, y, Fsize3, pnt8, col)

        '固定資産税(その他：施設)
        x = 97.5 : y = 136.75
        tmpStr = String.Format(NumericFmt(1), tmpSyutokuS)
        DrawMidStr(e, tmpStr, x, y, 13, Fsize1, pnt8, col)

        '固定資産税(その他：施設)
        x = 137.5 : y = 138.5
        tmpStr = String.Format(NumericFmt(3), Kazeiji)
        DrawRightStr(e, tmpStr, x, y, Fsize3, pnt8, col)

        ' Rows 0 to 2 go at y = 55, 63 and 71, with the three columns at x = 216, 241 and 266.
        For i = 0 To 2
            y = (i * 8) + 55
            x = 216
            tmpStr = String.Format(NumericFmt(3), si(i)) '計
            DrawRightStr(e, tmpStr, x, y, Fsize2, pnt8, col)
            x = 241
            tmpStr = String.Format(NumericFmt(3), sv(i)) '住宅
            DrawRightStr(e, tmpStr, x, y, Fsize2, pnt8, col)
            x = 266
            tmpStr = String.Format(NumericFmt(3), sd(i)) '施設
            DrawRightStr(e, tmpStr, x, y, Fsize2, pnt8, col)
        Next

        'その他計
        x = 216
        ' Row 3 continues the 8-unit step at y 79 and prints only the si column, since the other
        ' two are always zero for this row.
        y = 79
        tmpStr = String.Format(NumericFmt(3), si(3)) '計
        DrawRightStr(e, tmpStr, x, y, Fsize2, pnt8, col)

        '合計計
        y = 87
        x = 216
        tmpStr = String.Format(NumericFmt(3), si(4)) '計
        DrawRightStr(e, tmpStr, x, y, Fsize2, pnt8, col)
        x = 241
        tmpStr = String.Format(NumericFmt(3), sv(4)) '住宅
        DrawRightStr(e, tmpStr, x, y, Fsize2, pnt8, col)
        x = 266
        tmpStr = String.Format(NumericFmt(3), sd(4)) '施設
        DrawRightStr(e, tmpStr, x, y, Fsize2, pnt8, col)

    End Sub

    '[特別区財産貸付収入入力表（Ⅱ）]印刷処理
    Private Sub PrintData7(e As PrintPageEventArgs)

        ' Only indices 0 to 6 are used, giving seven grid columns.
        Dim sa(7) As Double
        Dim sb(7) As Double
        Dim sc(7) As Double
        Dim day1 As Double
        Dim cnt2 As Integer
        Dim x1 As Single, y1 As Single
        Dim Fontsize1 As Single
        Dim Fontsize2 As Single
        Dim Fontsize3 As Single
        Dim Fontsize4 As Single

        Dim j As Integer
        Dim LeaseC1 As Double, LeaseB1 As Double, LeaseH As Double, LeaseJ As Double
        Dim Keisya4 As Double
        Dim cntDV5 As Integer
        Dim SyuunyuA(7) As Double, SyuunyuB(7) As Double
        Dim Syuunyu1 As Double
        Dim t_a(7) As String
        Dim t_b(7) As String

        Dim Biko As String
        Dim tmpGakuStr(2) As String

        Fontsize1 = 4
        Fontsize2 = 6
        Fontsize3 = 8
        Fontsize4 = 12

        For j = 0 To 6
            sa(j) = 0 : sb(j) = 0 : sc(j) = 0
        Next j

        ' The multipliers are read by column ordinal: ordinals 1 to 7 feed the A side and 9 to 15
        ' the B side. Reordering the columns of DataView8 therefore shifts the values silently.
        cntDV5 = DataView8.Count
        If cntDV5 > 0 Then
            For j = 0 To 6
                If IsDBNull(DataView8(0)(j + 1)) Then
                    SyuunyuA(j) = 0
                Else
                    SyuunyuA(j) = DataView8(0)(j + 1)
                End If
                If IsDBNull(DataView8(0)(j + 9)) Then
                    SyuunyuB(j) = 0
                Else
                    SyuunyuB(j) = DataView8(0)(j + 9)
                End If
            Next

            If IsDBNull(DataView8(0)("備考A")) Then
                tmpGakuStr(0) = ""
            Else
                tmpGakuStr(0) = DataView8(0)("備考A")
            End If
            If IsDBNull(DataView8(0)("備考B")) Then
                tmpGakuStr(1) = ""
            Else
                tmpGakuStr(1) = DataView8(0)("備考B")
            End If

        Else
            ' With no DataView8 row every multiplier is zero, so all grid amounts print as zero.
            For j = 0 To 6
                SyuunyuA(j) = 0
                SyuunyuB(j) = 0
            Next
        End If

        For j = 0 To 6
            ' The label appends the multiplier through default Double-to-String conversion, not
            ' NumericFmt, e.g. 1.5 gives "Ａ×1.5".
            t_a(j) = "Ａ×" & SyuunyuA(j)
            t_b(j) = "Ｂ×" & SyuunyuB(j)
        Next

        '従前の土地の実勢価格
        LeaseC1 = Common3
        ' The A base is Common3 + Common6 and the B base is Common5 + Common4; both sums are drawn
        ' beneath their parts.
        LeaseB1 = Common6
        Syuunyu1 = LeaseC1 + LeaseB1

        'その他
        LeaseH = Common5
        LeaseJ = Common4
        Keisya4 = LeaseH + LeaseJ

        For j = 0 To 6
            ' Each column multiplies the base by its multiplier, e.g. base 1,000 × 0.5 = 500 on
            ' the A side and 200 × 2 = 400 on the B side, and sc then holds 900.
            sa(j) = Syuunyu1 * SyuunyuA(j)      '一時貸付
            sb(j) = Keisya4 * SyuunyuB(j)      '普通財産貸付
        Next

        For j = 0 To 6
            sc(j) = sa(j) + sb(j)
        Next

        'A合計
        day1 = Syuunyu1 * Keisu1 / 100

        ' A-side figures sit at x 135 and B-side figures at x 265, stacked at y 39, 45 and 51 as
        ' the two parts and their sum.
        x1 = 135 : y1 = 39
        Biko = String.Format(NumericFmt(3), LeaseC1)
        DrawRightStr(e, Biko, x1, y1, Fontsize2, pnt8, col)

        y1 = 45
        Biko = String.Format(NumericFmt(3), LeaseB1)
        DrawRightStr(e, Biko, x1, y1, Fontsize2, pnt8, col)

        y1 = 51
        Biko = String.Format(NumericFmt(3), Syuunyu1)
        DrawRightStr(e, Biko, x1, y1, Fontsize2, pnt8, col)

        'B合計
        x1 = 265 : y1 = 39
        Biko = String.Format(NumericFmt(3), LeaseH)
        DrawRightStr(e, Biko, x1, y1, Fontsize2, pnt8, col)

        y1 = 45
        Biko = String.Format(NumericFmt(3), LeaseJ)
        DrawRightStr(e, Biko, x1, y1, Fontsize2, pnt8, col)

        y1 = 51
        Biko = String.Format(NumericFmt(3), Keisya4)
        DrawRightStr(e, Biko, x1, y1, Fontsize2, pnt8, col)

        For j = 0 To 6
            ' The seven columns are 24 units apart; labels start at x 68 with a width argument of
            ' 24, and amounts are drawn at x = 90 + 24 × j.
            x1 = (j * 24) + 68

            y1 = 71
            DrawMidStr(e, t_a(j), x1, y1, 24, Fontsize2, pnt8, col)
            y1 = 83
            DrawMidStr(e, t_b(j), x1, y1, 24, Fontsize2, pnt8, col)
        Next

        y1 = 77
        For j = 0 To 6
            x1 = (j * 24) + 90
            Biko = String.Format(NumericFmt(3), sa(j))
            DrawRightStr(e, Biko, x1, y1, Fontsize2, pnt8, col)
        Next

        y1 = 89
        For j = 0 To 6
            x1 = (j * 24) + 90
            Biko = String.Format(NumericFmt(3), sb(j))
            DrawRightStr(e, Biko, x1, y1, Fontsize2, pnt8, col)
        Next

        y1 = 95
        For j = 0 To 6
            x1 = (j * 24) + 90
            Biko = String.Format(NumericFmt(3), sc(j))
            DrawRightStr(e, Biko, x1, y1, Fontsize2, pnt8, col)
        Next

        ' The two note strings stay Nothing when DataView8 is empty.
        x1 = 238 : y1 = 71
        DrawLeftStr(e, tmpGakuStr(0), x1, y1, Fontsize4, pnt8, col)
        y1 = 83
        DrawLeftStr(e, tmpGakuStr(1), x1, y1, Fontsize4, pnt8, col)

        '標題
        y1 = 121   'Y座標初期化
        Kanrihi = 0 '合計初期化

        ' Only the value 1 enables a row; any other flag value skips its drawing and its share of
        ' Kanrihi.
        If KeijoSW1 = 1 Then
            x1 = 79.5
            Biko = String.Format(NumericFmt(3), Syuunyu1)
            DrawRightStr(e, Biko, x1, y1, Fontsize3, pnt8, col)                 '金額

            x1 = 97
            Biko = String.Format(NumericFmt(0), Keisu1)
            ' The percentage is drawn 2 units above the amount line of its row.
            DrawMidStr(e, Biko, x1, y1 - 2, 13, Fontsize2, pnt8, col)         '含み資産の額に乗ずる%

            x1 = 163.5
            Biko = String.Format(NumericFmt(3), day1)
            DrawRightStr(e, Biko, x1, y1, Fontsize3, pnt8, col)             '算定された額

            Kanrihi = Kanrihi + day1

            y1 = y1 + 15
        End If

        If KeijoSW2 = 1 Then

            'Ｂ計
            Dim tmpday As Double, tmpKei4 As Double
            tmpKei4 = 0
            ' With no DataView1 row the yearly total stays zero and the row still prints zeros.
            cntDV5 = DataView1.Count
            If cntDV5 > 0 Then
                If IsDBNull(DataView1(0)("戸数1")) Then
                    cnt2 = 0
                Else
                    cnt2 = DataView1(0)("戸数1")
                End If
                If IsDBNull(DataView1(0)("戸当たり家賃1")) Then
                    tmpday = 0
                Else
                    tmpday = DataView1(0)("戸当たり家賃1")
                End If
                ' Each of the seven unit types adds rent × count × 12, e.g. 50,000 × 3 × 12 =
                ' 1,800,000; cnt2 is an Integer, so counts are rounded on assignment.
                tmpKei4 = tmpKei4 + (tmpday * cnt2 * 12)
                If IsDBNull(DataView1(0)("戸数2")) Then
                    cnt2 = 0
                Else
                    cnt2 = DataView1(0)("戸数2")
                End If
                If IsDBNull(DataView1(0)("戸当たり家賃2")) Then
                    tmpday = 0
                Else
                    tmpday = DataView1(0)("戸当たり家賃2")
                End If
                tmpKei4 = tmpKei4 + (tmpday * cnt2 * 12)
                If IsDBNull(DataView1(0)("戸数3")) Then
                    cnt2 = 0
                Else
                    cnt2 = DataView1(0)("戸数3")
                End If
                If IsDBNull(DataView1(0)("戸当たり家賃3")) Then
                    tmpday = 0
                Else
                    tmpday = DataView1(0)("戸当たり家賃3")
                End If
                tmpKei4 = tmpKei4 + (tmpday * cnt2 * 12)
                If IsDBNull(DataView1(0)("戸数4")) Then
                    cnt2 = 0
                Else
                    cnt2 = DataView1(0)("戸数4")
                End If
                If IsDBNull(DataView1(0)("戸当たり家賃4")) Then
                    tmpday = 0
                Else
                    tmpday = DataView1(0)("戸当たり家賃4")
                End If
                tmpKei4 = tmpKei4 + (tmpday * cnt2 * 12)
                If IsDBNull(DataView1(0)("戸数5")) Then
                    cnt2 = 0
                Else
                    cnt2 = DataView1(0)("戸数5")
                End If
                If IsDBNull(DataView1(0)("戸当たり家賃5")) Then
                    tmpday = 0
                Else
                    tmpday = DataView1(0)("戸当たり家賃5")
                End If
                tmpKei4 = tmpKei4 + (tmpday * cnt2 * 12)
                If IsDBNull(DataView1(0)("戸数6")) Then
                    cnt2 = 0
                Else
                    cnt2 = DataView1(0)("戸数6")
                End If
                If IsDBNull(DataView1(0)("戸当たり家賃6")) Then
                    tmpday = 0
                Else
                    tmpday = DataView1(0)("戸当たり家賃6")
                End If
                tmpKei4 = tmpKei4 + (tmpday * cnt2 * 12)
                If IsDBNull(DataView1(0)("戸数7")) Then
                    cnt2 = 0
                Else
                    cnt2 = DataView1(0)("戸数7")
                End If
                If IsDBNull(DataView1(0)("戸当たり家賃7")) Then
                    tmpday = 0
                Else
                    tmpday = DataView1(0)("戸当たり家賃7")
                End If
                tmpKei4 = tmpKei4 + (tmpday * cnt2 * 12)
            End If

            ' Keisu2 is applied as a percentage of the yearly total, e.g. 1,800,000 × 5 / 100 =
            ' 90,000.
            day1 = tmpKei4 * Keisu2 / 100

            x1 = 79.5
            Biko = String.Format(NumericFmt(3), tmpKei4)
            DrawRightStr(e, Biko, x1, y1, Fontsize3, pnt8, col)                 '金額

            x1 = 97
            Biko = String.Format(NumericFmt(0), Keisu2)
            DrawMidStr(e, Biko, x1, y1 - 2, 13, Fontsize2, pnt8, col)         '上げ率

            x1 = 163.5
            Biko = String.Format(NumericFmt(3), day1)
            DrawRightStr(e, Biko, x1, y1, Fontsize3, pnt8, col)             '算定された額

            Kanrihi = Kanrihi + day1
            y1 = y1 + 15
        End If

        If KeijoSW3 = 1 Then
            '駐車場
            Dim tmpKei1 As Double, LeaseE As Double
            tmpKei1 = 0
            ' Both this row and the garage row read DataView2, each using only its first row.
            cntDV5 = DataView2.Count
            If cntDV5 > 0 Then
                If IsDBNull(DataView2(0)("賃貸料1")) Then
                    LeaseE = 0
                Else
                    LeaseE = DataView2(0)("賃貸料1")
                End If
                ' Each of the four monthly rents is multiplied by 12 with no count, e.g. 10,000
                ' and 20,000 give 360,000.
                tmpKei1 = tmpKei1 + (LeaseE * 12)
                If IsDBNull(DataView2(0)("賃貸料2")) Then
                    LeaseE = 0
                Else
                    LeaseE = DataView2(0)("賃貸料2")
                End If
                tmpKei1 = tmpKei1 + (LeaseE * 12)
                If IsDBNull(DataView2(0)("賃貸料3")) Then
                    LeaseE = 0
                Else
                    LeaseE = DataView2(0)("賃貸料3")
                End If
                tmpKei1 = tmpKei1 + (LeaseE * 12)
                If IsDBNull(DataView2(0)("賃貸料4")) Then
                    LeaseE = 0
                Else
                    LeaseE = DataView2(0)("賃貸料4")
                End If
                tmpKei1 = tmpKei1 + (LeaseE * 12)
            End If

            day1 = tmpKei1 * Keisu3 / 100

            x1 = 79.5
            Biko = String.Format(NumericFmt(3), tmpKei1)
            DrawRightStr(e, Biko, x1, y1, Fontsize3, pnt8, col)                 '金額

            x1 = 97
            Biko = String.Format(NumericFmt(0), Keisu3)
            DrawMidStr(e, Biko, x1, y1 - 2, 13, Fontsize2, pnt8, col)         '上げ率

            x1 = 163.5
            Biko = String.Format(NumericFmt(3), day1)
            DrawRightStr(e, Biko, x1, y1, Fontsize3, pnt8, col)             '算定された額

            Kanrihi = Kanrihi + day1
            y1 = y1 + 15
        End If

        If KeijoSW4 = 1 Then
            '車庫
            Dim tmpKei2 As Double, LeaseC As Double
            tmpKei2 = 0
            cntDV5 = DataView2.Count
            If cntDV5 > 0 Then
                If IsDBNull(DataView2(0)("普通車賃貸料")) Then
                    LeaseC = 0
                Else
                    LeaseC = DataView2(0)("普通車賃貸料")
                End If
                If IsDBNull(DataView2(0)("普通車台数")) Then
                    cnt2 = 0
                Else
                    cnt2 = DataView2(0)("普通車台数")
                End If
                ' Standard and light vehicles each add monthly rent × count × 12, e.g. 8,000 × 2 ×
                ' 12 = 192,000.
                tmpKei2 = tmpKei2 + (LeaseC * cnt2 * 12)
                If IsDBNull(DataView2(0)("軽自動車賃貸料")) Then
                    LeaseC = 0
                Else
                    LeaseC = DataView2(0)("軽自動車賃貸料")
                End If
                If IsDBNull(DataView2(0)("軽自動車台数")) Then
                    cnt2 = 0
                Else
                    cnt2 = DataView2(0)("軽自動車台数")
                End If
                tmpKei2 = tmpKei2 + (LeaseC * cnt2 * 12)
            End If

            day1 = tmpKei2 * Keisu4 / 100

            x1 = 79.5
            Biko = String.Format(NumericFmt(3), tmpKei2)
            DrawRightStr(e, Biko, x1, y1, Fontsize3, pnt8, col)                 '金額

            x1 = 97
            Biko = String.Format(NumericFmt(0), Keisu4)
            DrawMidStr(e, Biko, x1, y1 - 2, 13, Fontsize2, pnt8, col)         '上げ率

            x1 = 163.5
            Biko = String.Format(NumericFmt(3), day1)
            DrawRightStr(e, Biko, x1, y1, Fontsize3, pnt8, col)             '算定された額

            ' y1 is not advanced after this row because no further row is drawn.
            Kanrihi = Kanrihi + day1
        End If

    End Sub

End Class
