' Draws two fixed-layout pages of a calculation sheet onto the graphics of the PrintPageEventArgs
' passed in by the caller. All drawing goes through the shared helpers DrawKeisen, DrawKeisen3,
' DrawKeisenBox3, DrawLeftStr and DrawMidStr, using constant coordinates and the class fields
' pnt8, pnt12 and col. PrintPage6 is pure static layout and reads no data. PrintPage7 must first
' read flags and coefficients from the first row of three data views into the class fields below,
' because its management-fee section only draws the rows whose flag is 1. Option Strict Off lets
' those Object values be converted to Integer and Double implicitly.
Option Strict Off
Option Explicit On

Imports System.Drawing.Printing

Partial Public Class PrintForm
    Inherits System.Windows.Forms.Form
#Region "Windows フォーム デザイナによって生成されたコード "

#End Region

    ''' <summary>
    ''' Inclusion flags for the four management-fee rows of PrintPage7, read from DataView8 計上,
    ''' DataView1 家賃計上, and DataView2 施設賃貸料計上 and 駐車場賃貸料計上. Only the exact value 1 prints a row.
    ''' Each PrintPage7 call resets them to 0 first, so an empty view or a DBNull value leaves the
    ''' row out.
    ''' </summary>
    Private KeijoSW1 As Integer
    Private KeijoSW2 As Integer
    Private KeijoSW3 As Integer
    Private KeijoSW4 As Integer


    ''' <summary>
    ''' Coefficients read alongside the flags, with DBNull read as 0. Unlike the flags, they are not
    ''' reset at the start of PrintPage7, so when a view has no rows the field keeps whatever value
    ''' it held before.
    ''' </summary>
    Private Keisu1 As Double
    Private Keisu2 As Double
    Private Keisu3 As Double
    Private Keisu4 As Double


#Region "印刷 OK"

    '---------------------------------------------------------------------------------------
    ' Procedure	: PrintPage6
    ' DateTime	: 2005/09/16 09:41
    ' Purpose	:   5. 公租公課計算表
    '---------------------------------------------------------------------------------------
    '
    Private Sub PrintPage6(ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        ' Lays out page 5, the tax table. The left side holds formula templates of blank boxes,
        ' operators and fraction bars, for fixed asset tax and acquisition tax. The right side
        ' holds a summary grid by year. Every position is a constant and nothing is read from
        ' data.
        Dim i As Integer
        Dim xx, yy As Single
        Dim s0, s5, s6, s8, s8_5 As Single

        ' These values are passed as the last Single argument of the text helpers, and each
        ' matches the height of the cell its text sits in. s8_5 goes with the 8.5-tall boxes (51.5
        ' to 60), s6 with the 6-tall fraction halves, s5 and s8 with grid rows, and s0 with
        ' free-standing labels.
        s0 = 0
        s5 = 5
        s6 = 6
        s8 = 8
        s8_5 = 8.5

        ' The summary grid spans x 163 to 268. Double lines from DrawKeisen3 sit at y 43 and 55
        ' (i=1 gives 1*12+43=55) and at 87 and 95 around the total row. A plain line at 79
        ' separates the building rows from the acquisition tax row.
        xx = 163 : yy = 268
        For i = 0 To 1
            Call DrawKeisen3(e, xx, i * 12 + 43, yy, i * 12 + 43)
        Next i
        Call DrawKeisen(e, xx, 79, yy, 79)
        For i = 0 To 1
            Call DrawKeisen3(e, xx, i * 8 + 87, yy, i * 8 + 87)
        Next i
        ' These inner horizontal lines start further right so the row headers nest. The line at y
        ' 63 starts at 169.5 and closes the 土地分 row (55 to 63). The line at 71 starts at 176 and
        ' splits 住宅部分 (63 to 71) from 施設部分 (71 to 79).
        xx = 169.5 : Call DrawKeisen(e, xx, 63, yy, 63)
        xx = 176 : Call DrawKeisen(e, xx, 71, yy, 71)

        ' Columns are double at 163, 193 and 268, with plain lines from the loop at 218 (i=0) and
        ' 243 (i=1). This gives three 25-wide year columns, matching the width argument 25 used
        ' for their headings below.
        xx = 163 : yy = 43 : Call DrawKeisen3(e, xx, yy, xx, 95)
        xx = 193 : Call DrawKeisen3(e, xx, yy, xx, 95)
        For i = 0 To 1
            xx = i * 25 + 218 : Call DrawKeisen(e, xx, yy, xx, 95)
        Next i
        xx = 268 : Call DrawKeisen3(e, xx, yy, xx, 95)

        ' These verticals bound the nested header columns. The line at 169.5 runs from 55 to 79,
        ' beside the vertical 固定資産税 label. The line at 176 runs from 63 to 79, beside 建物.
        xx = 169.5 : Call DrawKeisen(e, xx, 55, xx, 79)
        xx = 176 : Call DrawKeisen(e, xx, 63, xx, 79)
        ' A diagonal from (163,43) to (193,55) crosses the empty corner cell of the grid header.
        xx = 163 : Call DrawKeisen(e, xx, 43, 193, 55)


        '公租公課 
        '	土地の　数値

        xx = 26 : yy = 51.5 : Call DrawKeisenBox3(e, xx, yy, 69, 60)
        ' This is a fraction bar at y 55.75, the midpoint of the 51.5 to 60 box row. "100" is
        ' centred under it in the same 13-wide span, and the numerator is left blank. The second
        ' bar at 94.5 gets "1" above it at 49.75, which is 55.75 minus 6 with s6 as the height,
        ' and "4" below it.
        xx = 74.5 : yy = 55.75 : Call DrawKeisen(e, xx, yy, 87.5, yy)
        xx = 94.5 : Call DrawKeisen(e, xx, yy, 107.5, yy)
        xx = 113.5 : yy = 51.5 : Call DrawKeisenBox3(e, xx, yy, 143.5, 60)
        '	住宅の　数値
        xx = 26 : yy = 72 : Call DrawKeisenBox3(e, xx, yy, 54, 80.5)
        xx = 61 : Call DrawKeisenBox3(e, xx, yy, 92, 80.5)
        xx = 97.5 : yy = 76.25 : Call DrawKeisen(e, xx, yy, 110.5, yy)
        xx = 116.5 : yy = 72 : Call DrawKeisenBox3(e, xx, yy, 146.5, 80.5)
        '	施設の　数値
        xx = 26 : yy = 87.5 : Call DrawKeisenBox3(e, xx, yy, 54, 96.5)
        xx = 61 : Call DrawKeisenBox3(e, xx, yy, 92, 96.5)
        xx = 97.5 : yy = 91.75 : Call DrawKeisen(e, xx, yy, 110.5, yy)
        xx = 116.5 : yy = 87.5 : Call DrawKeisenBox3(e, xx, yy, 146.5, 96)

        '不動産取得税
        '	住宅の　数値
        xx = 26 : yy = 123 : Call DrawKeisenBox3(e, xx, yy, 54, 131.5)
        xx = 61 : Call DrawKeisenBox3(e, xx, yy, 92, 131.5)
        xx = 124.5 : Call DrawKeisenBox3(e, xx, yy, 148, 131.5)
        xx = 156 : yy = 127.25 : Call DrawKeisen(e, xx, yy, 169, yy)
        xx = 175 : yy = 123 : Call DrawKeisenBox3(e, xx, yy, 205, 131.5)
        '	施設の　数値
        xx = 26 : yy = 138.5 : Call DrawKeisenBox3(e, xx, yy, 54, 147)
        xx = 61 : Call DrawKeisenBox3(e, xx, yy, 92, 147)
        xx = 97.5 : yy = 142.75 : Call DrawKeisen(e, xx, yy, 110.5, yy)
        xx = 116.5 : yy = 138.5 : Call DrawKeisenBox3(e, xx, yy, 146.5, 147)

        '************************************************************
        ' タイトル
        Call DrawMidStr(e, "5. 公租公課計算表", 20, 19, 248, s0, pnt12, col)

        '************************************************************
        '記載例  全角３文字目から書く
        Call DrawLeftStr(e, "固定資産税", 20, 33, s0, pnt8, col)

        Call DrawLeftStr(e, "土地分", 20, 39, s0, pnt8, col)
        Call DrawLeftStr(e, "土地の固定資産税評価", 27, 47.5, s0, pnt8, col)
        Call DrawLeftStr(e, "固定資産税", 114.5, 47.5, s0, pnt8, col)
        Call DrawLeftStr(e, "千円", 61, 51.5, s8_5, pnt8, col)
        Call DrawLeftStr(e, "×", 70.5, 51.5, s8_5, pnt8, col)
        Call DrawLeftStr(e, "×", 89.5, 51.5, s8_5, pnt8, col)
        Call DrawLeftStr(e, "＝", 109, 51.5, s8_5, pnt8, col)
        Call DrawLeftStr(e, "千円", 135.5, 51.5, s8_5, pnt8, col)
        ' Fraction numbers are centred with DrawMidStr over the same x and 13 width as their bar,
        ' so moving a bar means moving its numbers too.
        Call DrawMidStr(e, "1", 94.5, 49.75, 13, s6, pnt8, col)
        Call DrawMidStr(e, "100", 74.5, 55.75, 13, s6, pnt8, col)
        Call DrawMidStr(e, "4", 94.5, 55.75, 13, s6, pnt8, col)

        Call DrawLeftStr(e, "建物分", 20, 63, s0, pnt8, col)
        Call DrawLeftStr(e, "住宅部分の床面積", 27, 68, s0, pnt8, col)
        Call DrawLeftStr(e, "ｍ2当たりの評価額", 62, 68, s0, pnt8, col)
        Call DrawLeftStr(e, "固定資産税", 117.5, 68, s0, pnt8, col)
        Call DrawLeftStr(e, "ｍ2", 48, 72, s8_5, pnt8, col)
        Call DrawLeftStr(e, "×", 56, 72, s8_5, pnt8, col)
        Call DrawLeftStr(e, "円/ｍ2", 82, 72, s8_5, pnt8, col)
        Call DrawLeftStr(e, "×", 93.5, 72, s8_5, pnt8, col)
        Call DrawLeftStr(e, "＝", 112, 72, s8_5, pnt8, col)
        Call DrawLeftStr(e, "千円", 139, 72, s8_5, pnt8, col)
        Call DrawMidStr(e, "100", 97.5, 76.25, 13, s6, pnt8, col)
        Call DrawLeftStr(e, "施設部分の床面積", 27, 83.5, s0, pnt8, col)
        Call DrawLeftStr(e, "ｍ2当たりの評価額", 62, 83.5, s0, pnt8, col)
        Call DrawLeftStr(e, "固定資産税", 117.5, 83.5, s0, pnt8, col)
        Call DrawLeftStr(e, "ｍ2", 48, 87.5, s8_5, pnt8, col)
        Call DrawLeftStr(e, "×", 56, 87.5, s8_5, pnt8, col)
        Call DrawLeftStr(e, "円/ｍ2", 82, 87.5, s8_5, pnt8, col)
        Call DrawLeftStr(e, "×", 93.5, 87.5, s8_5, pnt8, col)
        Call DrawLeftStr(e, "＝", 112, 87.5, s8_5, pnt8, col)
        Call DrawLeftStr(e, "千円", 139, 87.5, s8_5, pnt8, col)
        Call DrawMidStr(e, "100", 97.5, 91.75, 13, s6, pnt8, col)

        Call DrawLeftStr(e, "1. ｍ2当たりの評価額は建設地、住宅形式により差異があります。", 25, 101, s0, pnt8, col)
        Call DrawLeftStr(e, "2. 税率は、市町村により異なります。", 25, 105.5, s0, pnt8, col)

        Call DrawLeftStr(e, "不動産取得税（初年度のみ）", 20, 114, s0, pnt8, col)
        Call DrawLeftStr(e, "住宅部分の床面積", 27, 119, s0, pnt8, col)
        Call DrawLeftStr(e, "ｍ2当たりの評価額", 62, 119, s0, pnt8, col)
        Call DrawLeftStr(e, "( 控除額 )", 102, 121, s0, pnt8, col)
        ' The "（" at x 23 and "） ×" at 149.5 bracket the term area × unit value − deduction ×
        ' units, which is then multiplied by the /100 bar at 156.
        Call DrawLeftStr(e, "（", 23, 123, s8_5, pnt8, col)
        Call DrawLeftStr(e, "ｍ2", 48, 123, s8_5, pnt8, col)
        Call DrawLeftStr(e, "×", 56, 123, s8_5, pnt8, col)
        Call DrawLeftStr(e, "円/ｍ2", 82, 123, s8_5, pnt8, col)
        Call DrawLeftStr(e, "－", 93.5, 123, s8_5, pnt8, col)
        Call DrawLeftStr(e, "円 ×", 116.5, 123, s8_5, pnt8, col)
        Call DrawLeftStr(e, "戸", 143, 123, s8_5, pnt8, col)
        Call DrawLeftStr(e, "） ×", 149.5, 123, s8_5, pnt8, col)
        Call DrawLeftStr(e, "＝", 170.5, 123, s8_5, pnt8, col)
        Call DrawLeftStr(e, "千円", 197.5, 123, s8_5, pnt8, col)
        Call DrawMidStr(e, "100", 156, 127.25, 13, s6, pnt8, col)

        Call DrawLeftStr(e, "施設部分の床面積", 27, 134.5, s0, pnt8, col)
        Call DrawLeftStr(e, "ｍ2当たりの評価額", 62, 134.5, s0, pnt8, col)
        Call DrawLeftStr(e, "ｍ2", 48, 138.5, s8_5, pnt8, col)
        Call DrawLeftStr(e, "×", 56, 138.5, s8_5, pnt8, col)
        Call DrawLeftStr(e, "円/ｍ2", 82, 138.5, s8_5, pnt8, col)
        Call DrawLeftStr(e, "×", 93.5, 138.5, s8_5, pnt8, col)
        Call DrawLeftStr(e, "＝", 112, 138.5, s8_5, pnt8, col)
        Call DrawLeftStr(e, "千円", 139, 138.5, s8_5, pnt8, col)
        Call DrawMidStr(e, "100", 97.5, 142.75, 13, s6, pnt8, col)

        ' Year headings are centred in 25-wide spans that start at each column's left edge (193,
        ' 218, 243). The "（千円）" line sits 5 lower, matching s5.
        Call DrawMidStr(e, "１年次", 193, 44, 25, s5, pnt8, col)
        Call DrawMidStr(e, "２～５年次", 218, 44, 25, s5, pnt8, col)
        Call DrawMidStr(e, "６年次以降", 243, 44, 25, s5, pnt8, col)
        Call DrawMidStr(e, "（千円）", 193, 49, 25, s5, pnt8, col)
        Call DrawMidStr(e, "（千円）", 218, 49, 25, s5, pnt8, col)
        Call DrawMidStr(e, "（千円）", 243, 49, 25, s5, pnt8, col)
        Call DrawMidStr(e, "土地分", 169.5, 55, 23.5, s8, pnt8, col)
        Call DrawMidStr(e, "住宅部分", 176, 63, 17, s8, pnt8, col)
        Call DrawMidStr(e, "施設部分", 176, 71, 17, s8, pnt8, col)
        Call DrawMidStr(e, "不動産取得税", 163, 79, 30, s8, pnt8, col)
        Call DrawMidStr(e, "合　計", 163, 87, 30, s8, pnt8, col)

        ' Single characters stacked in the 6.5-wide column between x 163 and 169.5, stepping 4
        ' from 57.5 to 73.5, print 固定資産税 vertically. 建 and 物 do the same in the 169.5 to 176
        ' column.
        Call DrawMidStr(e, "固", 163, 57.5, 6.5, s0, pnt8, col)
        Call DrawMidStr(e, "定", 163, 61.5, 6.5, s0, pnt8, col)
        Call DrawMidStr(e, "資", 163, 65.5, 6.5, s0, pnt8, col)
        Call DrawMidStr(e, "産", 163, 69.5, 6.5, s0, pnt8, col)
        Call DrawMidStr(e, "税", 163, 73.5, 6.5, s0, pnt8, col)

        Call DrawMidStr(e, "建", 169.5, 66.5, 6.5, s0, pnt8, col)
        Call DrawMidStr(e, "物", 169.5, 73, 6.5, s0, pnt8, col)

    End Sub

    '---------------------------------------------------------------------------------------
    ' Procedure	: PrintPage7
    ' DateTime	: 2005/09/16 09:41
    ' Purpose	:   6. 修繕費計算　、7. 管理費計算
    '---------------------------------------------------------------------------------------
    '
    Private Sub PrintPage7(ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        ' Draws page 6/7: the repair-cost tables and year grid, then section 7. The flag and
        ' coefficient reads come first because the section 7 rows depend on the flags.
        Dim i As Integer
        Dim xx, yy As Single
        Dim s0, s4, s5, s6, s8 As Single
        Dim x2, y2 As Single
        '印刷キー
        Dim m As Integer
        Dim n As Integer

        ' The flags are cleared on every call so that a previous page's values never decide which
        ' rows print when a view is empty.
        KeijoSW1 = 0
        KeijoSW2 = 0
        KeijoSW3 = 0
        KeijoSW4 = 0
        '計上区分  初期化
        m = DataView8.Count
        ' Only row 0 of each view is consulted, and an empty view skips the block. IsDBNull is
        ' checked before converting, because the implicit Object-to-Integer or Double conversion
        ' allowed by Option Strict Off would fail on DBNull. A non-numeric value would still raise
        ' an InvalidCastException.
        If m > 0 Then
            If IsDBNull(DataView8.Item(0).Item("計上")) Then
                KeijoSW1 = 0
            Else
                KeijoSW1 = DataView8.Item(0).Item("計上")
            End If
            If IsDBNull(DataView8.Item(0).Item("管理係数")) Then
                Keisu1 = 0
            Else
                Keisu1 = DataView8.Item(0).Item("管理係数")
            End If
        End If
        '計上区分  初期化
        m = DataView1.Count
        If m > 0 Then
            If IsDBNull(DataView1.Item(0).Item("家賃計上")) Then
                KeijoSW2 = 0
            Else
                KeijoSW2 = DataView1.Item(0).Item("家賃計上")
            End If
            If IsDBNull(DataView1.Item(0).Item("家賃収入管理係数")) Then
                Keisu2 = 0
            Else
                Keisu2 = DataView1.Item(0).Item("家賃収入管理係数")
            End If
        End If
        '計上区分  初期化
        m = DataView2.Count
        ' DataView2 supplies two flag and coefficient pairs, one for facility rent and one for
        ' parking rent, both read from its first row.
        If m > 0 Then
            If IsDBNull(DataView2.Item(0).Item("施設賃貸料計上")) Then
                KeijoSW3 = 0
            Else
                KeijoSW3 = DataView2.Item(0).Item("施設賃貸料計上")
            End If
            If IsDBNull(DataView2.Item(0).Item("施設賃貸料管理係数")) Then
                Keisu3 = 0
            Else
                Keisu3 = DataView2.Item(0).Item("施設賃貸料管理係数")
            End If

            If IsDBNull(DataView2.Item(0).Item("駐車場賃貸料計上")) Then
                KeijoSW4 = 0
            Else
                KeijoSW4 = DataView2.Item(0).Item("駐車場賃貸料計上")
            End If
            If IsDBNull(DataView2.Item(0).Item("駐車場賃貸料管理係数")) Then
                Keisu4 = 0
            Else
                Keisu4 = DataView2.Item(0).Item("駐車場賃貸料管理係数")
            End If
        End If


        s0 = 0
        s4 = 4
        s5 = 5
        s6 = 6
        s8 = 8

        '印字項目は　表示 OK

        '大項目
        '*****************************************************************
        ' 修繕費
        '****************************************************************
        '6. 修繕費計算　　
        '	（単位（千円））
        xx = 20 : yy = 138
        ' The left repair table spans x 20 to 138. It has double lines at y 33 and 39 (i*6+33), a
        ' plain line at 45, and double lines at 51 and 57. These give the heading row, two cost
        ' rows and the 計Ａ row, with the column split at 79.
        For i = 0 To 1
            Call DrawKeisen3(e, xx, i * 6 + 33, yy, i * 6 + 33)
        Next i
        Call DrawKeisen(e, xx, 45, yy, 45)
        For i = 0 To 1
            Call DrawKeisen3(e, xx, i * 6 + 51, yy, i * 6 + 51)
        Next i
        xx = 20 : yy = 33 : Call DrawKeisen3(e, xx, yy, xx, 57)
        xx = 79 : Call DrawKeisen(e, xx, yy, xx, 57)
        xx = 138 : Call DrawKeisen3(e, xx, yy, xx, 57)

        ' The right table repeats the same rows at x 150 to 268 with its split at 209, for the 計Ｂ
        ' costs.
        xx = 150 : yy = 268
        For i = 0 To 1
            Call DrawKeisen3(e, xx, i * 6 + 33, yy, i * 6 + 33)
        Next i
        Call DrawKeisen(e, xx, 45, yy, 45)
        For i = 0 To 1
            Call DrawKeisen3(e, xx, i * 6 + 51, yy, i * 6 + 51)
        Next i
        xx = 150 : yy = 33 : Call DrawKeisen3(e, xx, yy, xx, 57)
        xx = 209 : Call DrawKeisen(e, xx, yy, xx, 57)
        xx = 268 : Call DrawKeisen3(e, xx, yy, xx, 57)


        '********
        '7. 管理費計算　　
        xx = 20 : yy = 268 : Call DrawKeisen3(e, xx, 65, yy, 65)
        Call DrawKeisen3(e, xx, 71, yy, 71)
        Call DrawKeisen(e, xx, 83, yy, 83)
        Call DrawKeisen3(e, xx, 95, yy, 95)
        Call DrawKeisen3(e, xx, 101, yy, 101)

        xx = 47.5 : yy = 236 : Call DrawKeisen(e, xx, 77, yy, 77)
        Call DrawKeisen(e, xx, 89, yy, 89)
        xx = 47.5 : Call DrawKeisen(e, xx, 71, xx, 95)

        xx = 20 : yy = 101 : Call DrawKeisen3(e, xx, 65, xx, yy)
        xx = 68 : Call DrawKeisen3(e, xx, 65, xx, yy)
        ' i from 0 to 6 gives x = 92, 116, 140, 164, 188, 212 and 236. With 68 and 268, this makes
        ' seven 24-wide year columns and a 32-wide 備考 column, matching the widths passed at the
        ' headings below.
        For i = 0 To 6
            xx = i * 24 + 92 : Call DrawKeisen(e, xx, 65, xx, yy)
        Next i
        xx = 268 : Call DrawKeisen3(e, xx, 65, xx, yy)



        '*********
        '6. 修繕費計算　　
        Call DrawMidStr(e, "6. 修繕費計算", 20, 19, 248, s0, pnt12, col)
        Call DrawMidStr(e, "項　　　目", 20, 33, 40, s6, pnt8, col)
        Call DrawMidStr(e, "金　　　額　　（千円）", 79, 33, 59, s6, pnt8, col)
        Call DrawMidStr(e, "項　　　目", 150, 33, 40, s6, pnt8, col)
        Call DrawMidStr(e, "金　　　額　　（千円）", 209, 33, 59, s6, pnt8, col)
        Call DrawLeftStr(e, "主 体 工 事 費", 25, 39, s6, pnt8, col)
        Call DrawLeftStr(e, "屋外付帯工事費", 25, 45, s6, pnt8, col)
        Call DrawMidStr(e, "計　　　Ａ", 20, 51, 40, s6, pnt8, col)
        Call DrawLeftStr(e, "エレベータ工事費", 154.5, 39, s6, pnt8, col)
        Call DrawLeftStr(e, "空 調 工 事 費", 154.5, 45, s6, pnt8, col)
        Call DrawMidStr(e, "計　　　Ｂ", 150, 51, 40, s6, pnt8, col)
        Call DrawLeftStr(e, "単位（千円）", 23, 61, s0, pnt8, col)
        Call DrawMidStr(e, "項　　　目", 20, 65, 48, s6, pnt8, col)
        Call DrawMidStr(e, "１年次", 68, 65, 24, s6, pnt8, col)
        Call DrawMidStr(e, "２年次", 92, 65, 24, s6, pnt8, col)
        Call DrawMidStr(e, "３年次", 116, 65, 24, s6, pnt8, col)
        Call DrawMidStr(e, "４年次", 140, 65, 24, s6, pnt8, col)
        Call DrawMidStr(e, "５年次", 164, 65, 24, s6, pnt8, col)
        Call DrawMidStr(e, "６～１０年次", 188, 65, 24, s6, pnt8, col)
        Call DrawMidStr(e, "１１年次～", 212, 65, 24, s6, pnt8, col)
        Call DrawMidStr(e, "備　　考", 236, 65, 32, s6, pnt8, col)
        Call DrawLeftStr(e, "主　体　及　び", 23.5, 72, s5, pnt8, col)
        Call DrawLeftStr(e, "屋 外 付 帯 分", 23.5, 77, s5, pnt8, col)
        Call DrawLeftStr(e, "エレベータ及び", 23.5, 84, s5, pnt8, col)
        Call DrawLeftStr(e, "空 調 工 事 分", 23.5, 89, s5, pnt8, col)
        ' These labels use x 48 and width 20.5 to centre in the sub-column between 47.5 and 68,
        ' next to each half-row formed by the lines at 77 and 89.
        Call DrawMidStr(e, "算　　式", 48, 71, 20.5, s6, pnt8, col)
        Call DrawMidStr(e, "修 繕 費", 48, 77, 20.5, s6, pnt8, col)
        Call DrawMidStr(e, "算　　式", 48, 83, 20.5, s6, pnt8, col)
        Call DrawMidStr(e, "修 繕 費", 48, 89, 20.5, s6, pnt8, col)
        Call DrawMidStr(e, "年 次 別 修 繕 費 計", 20, 95, 48, s6, pnt8, col)

        '*********
        '7. 管理費計算　　　
        Call DrawMidStr(e, "7. 管理費計算", 20, 110, 248, s0, pnt12, col)
        '     計上区分を見て印字を行う
        y2 = 121
        '****************主体　及び　屋外付帯
        If KeijoSW1 = 1 Then
            ' Each printed row draws an 8-tall input box from 20 to 90, a bar at y2+4 with "100"
            ' under it, and an 8-tall result box from 119 to 174. It then advances y2 by 15. A row
            ' whose flag is 0 or any value other than 1 is skipped, and later rows move up into
            ' its place.
            x2 = 20 : Call DrawKeisenBox3(e, x2, y2, 90, y2 + 8)
            x2 = 97 : Call DrawKeisen(e, x2, y2 + 4, 110, y2 + 4)
            x2 = 119 : Call DrawKeisenBox3(e, x2, y2, 174, y2 + 8)
            Call DrawLeftStr(e, "主体工事費＋屋外付帯工事費", 21, y2, s8, pnt8, col)
            Call DrawLeftStr(e, "千円", 81.5, y2, s8, pnt8, col)
            Call DrawLeftStr(e, "×", 92, y2, s8, pnt8, col)
            Call DrawMidStr(e, "100", 97, y2 + 4, 13, s6, pnt8, col)
            Call DrawLeftStr(e, " ＝", 112, y2, s8, pnt8, col)
            Call DrawLeftStr(e, "年次管理費", 120, y2, s8, pnt8, col)
            Call DrawLeftStr(e, "千円", 165.5, y2, s8, pnt8, col)
            y2 = y2 + 15
        End If

        '******************家賃収入
        If KeijoSW2 = 1 Then
            ' Same row layout as above, placed at whatever y2 the earlier flags left.
            x2 = 20 : Call DrawKeisenBox3(e, x2, y2, 90, y2 + 8)
            x2 = 97 : Call DrawKeisen(e, x2, y2 + 4, 110, y2 + 4)
            x2 = 119 : Call DrawKeisenBox3(e, x2, y2, 174, y2 + 8)

            Call DrawLeftStr(e, "家賃収入", 21, y2, s8, pnt8, col)
            Call DrawLeftStr(e, "千円", 81.5, y2, s8, pnt8, col)
            Call DrawLeftStr(e, "×", 92, y2, s8, pnt8, col)
            Call DrawMidStr(e, "100", 97, y2 + 4, 13, s6, pnt8, col)
            Call DrawLeftStr(e, " ＝", 112, y2, s8, pnt8, col)

            Call DrawLeftStr(e, "年次管理費", 120, y2, s8, pnt8, col)
            Call DrawLeftStr(e, "千円", 165.5, y2, s8, pnt8, col)
            y2 = y2 + 15
        End If

        '******************施設賃貸料収入
        If KeijoSW3 = 1 Then
            ' Facility rent row, drawn only when KeijoSW3 is 1.
            x2 = 20 : Call DrawKeisenBox3(e, x2, y2, 90, y2 + 8)
            x2 = 97 : Call DrawKeisen(e, x2, y2 + 4, 110, y2 + 4)
            x2 = 119 : Call DrawKeisenBox3(e, x2, y2, 174, y2 + 8)

            Call DrawLeftStr(e, "施設賃貸料収入", 21, y2, s8, pnt8, col)
            Call DrawLeftStr(e, "千円", 81.5, y2, s8, pnt8, col)
            Call DrawLeftStr(e, "×", 92, y2, s8, pnt8, col)
            Call DrawMidStr(e, "100", 97, y2 + 4, 13, s6, pnt8, col)
            Call DrawLeftStr(e, " ＝", 112, y2, s8, pnt8, col)
            Call DrawLeftStr(e, "年次管理費", 120, y2, s8, pnt8, col)
            Call DrawLeftStr(e, "千円", 165.5, y2, s8, pnt8, col)
            y2 = y2 + 15
        End If

        '******************駐車場賃貸料収入
        If KeijoSW4 = 1 Then
            ' Parking rent row, drawn only when KeijoSW4 is 1, as the last possible row.
            x2 = 20 : Call DrawKeisenBox3(e, x2, y2, 90, y2 + 8)
            x2 = 97 : Call DrawKeisen(e, x2, y2 + 4, 110, y2 + 4)
            x2 = 119 : Call DrawKeisenBox3(e, x2, y2, 174, y2 + 8)

            Call DrawLeftStr(e, "駐車場賃貸料収入", 21, y2, s8, pnt8, col)
            Call DrawLeftStr(e, "千円", 81.5, y2, s8, pnt8, col)
            Call DrawLeftStr(e, "×", 92, y2, s8, pnt8, col)
            Call DrawMidStr(e, "100", 97, y2 + 4, 13, s6, pnt8, col)
            Call DrawLeftStr(e, " ＝", 112, y2, s8, pnt8, col)
            Call DrawLeftStr(e, "年次管理費", 120, y2, s8, pnt8, col)
            Call DrawLeftStr(e, "千円", 165.5, y2, s8, pnt8, col)
            y2 = y2 + 15
        End If

        ' For flags 1, 0, 1, 1, the rows sit at 121, 136 and 151, and y2 ends at 166. The note
        ' prints at 163, 4 below the last box's bottom at 159. With no flags set, y2 stays 121 and
        ' the note lands at 118, just under the section title at 110.
        Call DrawLeftStr(e, "※ 自己管理する場合は計上しない。", 21, y2 - 3, s0, pnt8, col)

        '** 次になし

    End Sub

#End Region

End Class
