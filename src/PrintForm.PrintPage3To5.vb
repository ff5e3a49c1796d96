' Draws three fixed paper forms onto the page handed in by a PrintPageEventArgs, one form per
' method: a table of estimated construction costs, a stamp-duty and fire-insurance bracket table
' beside a list of own-fund expense items, and an instalment repayment table with three
' calculation lines. Each method follows the same order. It sets up local coordinates, draws the
' ruled lines through DrawKeisen, DrawKeisen3 or DrawKeisenBox3, and then places the captions with
' DrawLeftStr, DrawMidStr or DrawRightStr, using the form members pnt8 or pnt12 and col. Every
' position is a literal number, so a caption tied to a rule has to be moved by hand together with
' that rule. No amounts are calculated here, and the formulas on the forms are printed text.
Partial Public Class PrintForm
    Inherits System.Windows.Forms.Form

    '3枚目
    Private Sub PrintPage3(ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        ' PrintPage3 lays out a grid between outer edges x 20 and 266.5. It has a header band from
        ' y 33 to 54, eleven item rows of 7 each from 54 to 131, and two summary rows that end at
        ' 145.
        Dim x1, y1, x2, y2 As Single
        Dim w, w1, w2, w3, h As Single
        Dim i As Integer
        Dim s As String

        ' These are caption heights for the text helpers: w = 6 for one header line, w1 = 7 for
        ' one table row, and w3 = 21 for captions that span the whole header band (54 - 33).
        h = 0
        w = 6
        w1 = 7
        w2 = 8
        w3 = 21
        x1 = 20
        ' 38 - 5 gives a top edge of 33. The vertical rules further down also start at 33, so both
        ' values must change together.
        y1 = 38 - 5
        x2 = 266.5
        y2 = y1
        Call DrawKeisen3(e, x1, y1, x2, y2)
        y1 = 54
        y2 = y1
        Call DrawKeisen3(e, x1, y1, x2, y2)
        ' For i = 0 to 2 this gives y = 131, 138 and 145: the rule under the item rows, followed
        ' by the bottoms of the two summary rows.
        For i = 0 To 2
            y1 = i * w1 + 131
            y2 = y1
            Call DrawKeisenBox3(e, x1, y1, x2, y2)
        Next
        ' y = i*7 + 61 gives 61 to 124. Together with 54 and 131 these ten inner rules make eleven
        ' rows, each 7 high.
        For i = 0 To 9
            y1 = i * w1 + 61
            y2 = y1
            Call DrawKeisen(e, x1, y1, x2, y2)
        Next
        x1 = 20
        y1 = 33
        x2 = x1
        ' The verticals reach 145, so they also run through both summary rows.
        y2 = 145
        Call DrawKeisen3(e, x1, y1, x2, y2)
        x1 = 266.5
        x2 = x1
        Call DrawKeisen3(e, x1, y1, x2, y2)
        ' x = i*50.5 + 62 gives 62, 112.5, 163 and 213.5. The caption calls below use these same
        ' edges for their widths, for example 112.5 - 62.
        For i = 0 To 3
            x1 = i * 50.5 + 62
            x2 = x1
            Call DrawKeisen(e, x1, y1, x2, y2)
        Next
        ' The title goes above the grid at y 19 and is given the full table width, 246.5.
        Call DrawMidStr(e, "2. 概　算　工　事　費", 20, 19, 266.5 - 20, h, pnt12, col)

        ' The header captions sit at y 34, 40 and 47 inside the 21-high header band, which has no
        ' inner horizontal rules.
        Call DrawMidStr(e, "工事項目", 20, 38 - 5, 62 - 20, w3, pnt8, col)
        ' The bracket at x 82 and the closing text at 104.5 leave an empty gap inside the
        ' brackets. The same spacing repeats for the facility and total columns.
        Call DrawLeftStr(e, "住　　宅", 66.5, 39 - 5, w, pnt8, col)
        Call DrawLeftStr(e, "（", 82, 39 - 5, w, pnt8, col)
        Call DrawLeftStr(e, "戸）", 104.5, 39 - 5, w, pnt8, col)
        Call DrawMidStr(e, "施　　　設", 112.5, 39 - 5, 163 - 112.5, w, pnt8, col)
        Call DrawMidStr(e, "合　　　計", 163, 39 - 5, 213.5 - 163, w, pnt8, col)
        Call DrawLeftStr(e, "延べ面積", 66.5, 45 - 5, w1, pnt8, col)
        Call DrawLeftStr(e, "（", 82, 45 - 5, w1, pnt8, col)
        Call DrawLeftStr(e, "m2）", 104.5, 45 - 5, w1, pnt8, col)
        Call DrawLeftStr(e, "延べ面積", 117, 45 - 5, w1, pnt8, col)
        Call DrawLeftStr(e, "（", 132.5, 45 - 5, w1, pnt8, col)
        Call DrawLeftStr(e, "m2）", 155, 45 - 5, w1, pnt8, col)
        Call DrawLeftStr(e, "延べ面積", 167.5, 45 - 5, w1, pnt8, col)
        Call DrawLeftStr(e, "（", 183, 45 - 5, w1, pnt8, col)
        Call DrawLeftStr(e, "m2）", 205.5, 45 - 5, w1, pnt8, col)
        Call DrawMidStr(e, "工事費　　（千円）", 62, 52 - 5, 112.5 - 62, w, pnt8, col)
        Call DrawMidStr(e, "工事費　　（千円）", 112.5, 52 - 5, 163 - 112.5, w, pnt8, col)
        Call DrawMidStr(e, "工事費　　（千円）", 163, 52 - 5, 213.5 - 163, w, pnt8, col)
        Call DrawMidStr(e, "備　　考", 213.5, 38 - 5, 266.5 - 213.5, w3, pnt8, col)
        ' Item captions start at x 27. The row numbers below are drawn with DrawRightStr at this
        ' same x.
        x1 = 27
        Call DrawLeftStr(e, "特 殊 基 礎 費", x1, 59 - 5, w1, pnt8, col)
        Call DrawLeftStr(e, "主 体 工 事 費", x1, 66 - 5, w1, pnt8, col)
        Call DrawLeftStr(e, "空 調 工 事 費", x1, 73 - 5, w1, pnt8, col)
        Call DrawLeftStr(e, "エレベータ工事費", x1, 80 - 5, w1, pnt8, col)
        Call DrawLeftStr(e, "屋外付帯工事費", x1, 87 - 5, w1, pnt8, col)
        Call DrawLeftStr(e, "土 地 造 成 費", x1, 94 - 5, w1, pnt8, col)
        Call DrawLeftStr(e, "調査費・設計料", x1, 101 - 5, w1, pnt8, col)
        Call DrawLeftStr(e, "地 質 調 査 費", x1, 108 - 5, w1, pnt8, col)
        Call DrawLeftStr(e, "土 地 取 得 費", x1, 115 - 5, w1, pnt8, col)
        ' i = 0 to 10 draws "1." to "11." at y 54 to 124, one per item row. Only rows 1 to 9 get a
        ' caption above, so rows 10 and 11 carry just their number.
        For i = 0 To 10
            ' CType turns the integer into text, so i = 0 gives "1.".
            s = CType(i + 1, String) & "."
            y1 = i * 7 + 59 - 5
            Call DrawRightStr(e, s, x1, y1, w1, pnt8, col)
        Next
        ' Both summary captions fill the first column (20 to 62), at y 131 and 138.
        Call DrawMidStr(e, "工事費合計", 20, 136 - 5, 62 - 20, w1, pnt8, col)
        Call DrawMidStr(e, "平方メートル当たり単価", 20, 143 - 5, 62 - 20, w1, pnt8, col)

    End Sub
    '4枚目
    Private Sub PrintPage4(ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        ' PrintPage4 draws two tables side by side: a bracket table from x 20 to 144 and an
        ' expense list from x 150 to 268.5. A footnote sits below them.
        Dim x1, y1, x2, y2 As Single
        Dim h, w, w1, w2 As Single
        Dim i As Integer

        ' These are caption heights. w2 = 7 also matches the 7-unit row pitch used in both tables.
        h = 0
        w = 5
        w1 = 6
        w2 = 7
        Dim w3 As Single = 8
        x1 = 20
        y1 = 38 - 5
        x2 = 144
        y2 = y1
        Call DrawKeisen3(e, x1, y1, x2, y2)
        y1 = 40
        y2 = y1
        Call DrawKeisen3(e, x1, y1, x2, y2)
        y1 = 54
        y2 = y1
        Call DrawKeisen3(e, x1, y1, x2, y2)
        ' y = 75, 96 and 117 split the area below the header rule at 54 into bands 21 high. The
        ' last band, from 117 to 145, is 28 high.
        For i = 0 To 2
            y1 = i * 21 + 75
            y2 = y1
            Call DrawKeisen(e, x1, y1, x2, y2)
        Next
        y1 = 145
        y2 = y1
        Call DrawKeisen3(e, x1, y1, x2, y2)
        ' Only from x 66.5 rightwards, each band is split into three 7-high rows (61 and 68, 82
        ' and 89, 103 and 110), and 124 splits the last band. The stamp-duty columns keep the full
        ' band height.
        x1 = 66.5
        For i = 0 To 1
            y1 = i * w2 + 61
            y2 = y1
            Call DrawKeisen(e, x1, y1, x2, y2)
            y1 = i * w2 + 82
            y2 = y1
            Call DrawKeisen(e, x1, y1, x2, y2)
            y1 = i * w2 + 103
            y2 = y1
            Call DrawKeisen(e, x1, y1, x2, y2)
        Next
        y1 = 124
        y2 = y1
        Call DrawKeisen(e, x1, y1, x2, y2)
        x1 = 20
        y1 = 33
        x2 = x1
        y2 = 145
        Call DrawKeisen3(e, x1, y1, x2, y2)
        x1 = 66.5
        x2 = x1
        Call DrawKeisen3(e, x1, y1, x2, y2)
        x1 = 144
        x2 = x1
        Call DrawKeisen3(e, x1, y1, x2, y2)
        ' These verticals start at y 40, not 33, so the top row (33 to 40) stays as two wide
        ' cells, 印紙税 and 火災保険料. y2 is still 145 from the earlier assignment.
        x1 = 41.5
        y1 = 40
        x2 = x1
        Call DrawKeisen(e, x1, y1, x2, y2)
        x1 = 88
        x2 = x1
        Call DrawKeisen(e, x1, y1, x2, y2)
        x1 = 116
        x2 = x1
        Call DrawKeisen(e, x1, y1, x2, y2)
        x1 = 150
        y1 = 33
        x2 = 268.5
        y2 = y1
        Call DrawKeisen3(e, x1, y1, x2, y2)
        y1 = 40
        y2 = y1
        Call DrawKeisen3(e, x1, y1, x2, y2)
        y1 = 138
        y2 = y1
        Call DrawKeisen3(e, x1, y1, x2, y2)
        y1 = 145
        y2 = y1
        Call DrawKeisen3(e, x1, y1, x2, y2)
        x1 = 150
        x2 = 268.5
        ' y = i*7 + 47 gives 47 to 131. With 40 and 138 this makes fourteen rows 7 high; the ten
        ' item captions fill the first ten.
        For i = 0 To 12
            y1 = i * w2 + 47
            y2 = y1
            Call DrawKeisen(e, x1, y1, x2, y2)
        Next
        x1 = 150
        y1 = 33
        x2 = x1
        y2 = 145
        Call DrawKeisen3(e, x1, y1, x2, y2)
        x1 = 231.5
        x2 = x1
        Call DrawKeisen(e, x1, y1, x2, y2)
        x1 = 268.5
        x2 = x1
        Call DrawKeisen3(e, x1, y1, x2, y2)
        ' y2 becomes 138 only after the 231.5 rule has been drawn to 145. The 192.5 rule therefore
        ' stops above the total row, which leaves 150 to 231.5 as one cell, the width given to 合計.
        x1 = 192.5
        x2 = x1
        y2 = 138
        Call DrawKeisen(e, x1, y1, x2, y2)
        Call DrawMidStr(e, "3. 所要自己資金計算表", 20, 19, 268.5 - 20, h, pnt12, col)

        Call DrawMidStr(e, "印紙税", 20, 38 - 5, 66.5 - 20, w2, pnt8, col)
        Call DrawMidStr(e, "火災保険料", 66.5, 38 - 5, 144 - 66.5, w2, pnt8, col)
        Call DrawMidStr(e, "所要", 20, 46 - 5, 41.5 - 20, w1, pnt8, col)
        Call DrawMidStr(e, "印紙税", 41.5, 46 - 5, 66.5 - 41.5, w1, pnt8, col)
        Call DrawMidStr(e, "所要", 66.5, 46 - 5, 88 - 66.5, w1, pnt8, col)
        Call DrawMidStr(e, "住宅の場合", 88, 46 - 5, 116 - 88, w1, pnt8, col)
        Call DrawMidStr(e, "施設付きの場合", 116, 46 - 5, 144 - 116, w1, pnt8, col)
        Call DrawMidStr(e, "工事費", 20, 52 - 5, 41.5 - 20, w1, pnt8, col)
        Call DrawMidStr(e, "（千円）", 41.5, 52 - 5, 66.5 - 41.5, w1, pnt8, col)
        Call DrawMidStr(e, "工事費", 66.5, 52 - 5, 88 - 66.5, w1, pnt8, col)
        Call DrawMidStr(e, "（千円）", 88, 52 - 5, 116 - 88, w1, pnt8, col)
        Call DrawMidStr(e, "（千円）", 116, 52 - 5, 144 - 116, w1, pnt8, col)
        ' Each bracket caption is stacked three lines per band. The y values are written with
        ' varying offsets, for example 67 - 6 = 61 and 118 - 8 = 110.
        Call DrawLeftStr(e, "５千万円を", 22.5, 61 - 5, w, pnt8, col)
        Call DrawLeftStr(e, "超え", 22.5, 67 - 6, w2, pnt8, col)
        Call DrawLeftStr(e, "１億円以下", 22.5, 74 - 6, w, pnt8, col)
        Call DrawLeftStr(e, "１億円を", 22.5, 84 - 7, w, pnt8, col)
        Call DrawLeftStr(e, "超え", 22.5, 89 - 7, w2, pnt8, col)
        Call DrawLeftStr(e, "５億円以下", 22.5, 96 - 7, w, pnt8, col)
        Call DrawLeftStr(e, "５億円を", 22.5, 105 - 7, w, pnt8, col)
        Call DrawLeftStr(e, "超え", 22.5, 110 - 7, w2, pnt8, col)
        Call DrawLeftStr(e, "１０億円以下", 22.5, 118 - 8, w, pnt8, col)
        Call DrawLeftStr(e, "１０億円を", 22.5, 128 - 9, w, pnt8, col)
        Call DrawLeftStr(e, "超え", 22.5, 133 - 9, w2, pnt8, col)
        Call DrawLeftStr(e, "５０億円以下", 22.5, 141 - 10, w, pnt8, col)
        ' Each 7-high row from 54 to 117 gets one upper limit. The last band holds a three-line
        ' caption at y 126, 131 and 138.
        Call DrawLeftStr(e, "１億円まで", 69, 59 - 5, w2, pnt8, col)
        Call DrawLeftStr(e, "２億円まで", 69, 66 - 5, w2, pnt8, col)
        Call DrawLeftStr(e, "３億円まで", 69, 73 - 5, w2, pnt8, col)
        Call DrawLeftStr(e, "４億円まで", 69, 80 - 5, w2, pnt8, col)
        Call DrawLeftStr(e, "５億円まで", 69, 87 - 5, w2, pnt8, col)
        Call DrawLeftStr(e, "６億円まで", 69, 94 - 5, w2, pnt8, col)
        Call DrawLeftStr(e, "７億円まで", 69, 101 - 5, w2, pnt8, col)
        Call DrawLeftStr(e, "８億円まで", 69, 108 - 5, w2, pnt8, col)
        Call DrawLeftStr(e, "９億円まで", 69, 115 - 5, w2, pnt8, col)
        Call DrawLeftStr(e, "１０億円まで", 69, 122 - 5, w2, pnt8, col)
        Call DrawLeftStr(e, "以下１億円", 69, 136 - 10, w, pnt8, col)
        Call DrawLeftStr(e, "単位ごとに", 69, 136 - 5, w2, pnt8, col)
        Call DrawLeftStr(e, "各増加", 69, 143 - 5, w, pnt8, col)
        Call DrawMidStr(e, "出費項目", 150, 38 - 5, 192.5 - 150, w2, pnt8, col)
        Call DrawMidStr(e, "摘　要", 192.5, 38 - 5, 231.5 - 192.5, w2, pnt8, col)
        Call DrawMidStr(e, "金額（千円）", 231.5, 38 - 5, 268.5 - 231.5, w2, pnt8, col)
        Call DrawLeftStr(e, "土 地 造 成 費", 153, 45 - 5, w2, pnt8, col)
        Call DrawLeftStr(e, "既存建物の撤去費", 153, 52 - 5, w2, pnt8, col)
        Call DrawLeftStr(e, "測量・地質調査費", 153, 59 - 5, w2, pnt8, col)
        Call DrawLeftStr(e, "敷地抵当権等の抹消費", 153, 66 - 5, w2, pnt8, col)
        Call DrawLeftStr(e, "電気引き込み負担金", 153, 73 - 5, w2, pnt8, col)
        Call DrawLeftStr(e, "ガス引き込み負担金", 153, 80 - 5, w2, pnt8, col)
        Call DrawLeftStr(e, "上下水道引き込み負担金", 153, 87 - 5, w2, pnt8, col)
        Call DrawLeftStr(e, "印　　紙　　税", 153, 94 - 5, w2, pnt8, col)
        Call DrawLeftStr(e, "火 災 保 険 料", 153, 101 - 5, w2, pnt8, col)
        Call DrawLeftStr(e, "入居者等募集費", 153, 108 - 5, w2, pnt8, col)
        Call DrawMidStr(e, "合　　　計", 150, 143 - 5, 231.5 - 150, w2, pnt8, col)
        ' The footnote sits at y 150, below both tables, which end at 145.
        Call DrawLeftStr(e, "注）火災保険料は所在地、面積、構造、入店業種により変動しますので参考程度にしてください。", 20, 155 - 5, h, pnt8, col)

    End Sub
    '5枚目
    Private Sub PrintPage5(ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        ' PrintPage5 draws the table from x 20 to 266 and y 33 to 73. Beneath it come three
        ' calculation lines, for housing initial, housing later and facility, each with boxes and
        ' a stacked figure.
        Dim x1, y1, x2, y2 As Single
        Dim w, w1, w3 As Single
        ' w1 = 10 is the height of the boxes drawn below. w3 = 8 is the table's row pitch (41, 49,
        ' 57, 65, 73).
        w3 = 8
        w1 = 10
        Dim h As Single
        Dim i As Integer

        h = 0
        w = 5
        x1 = 20
        y1 = 38 - 5
        x2 = 266
        y2 = y1
        Call DrawKeisen3(e, x1, y1, x2, y2)
        y1 = 41
        y2 = y1
        Call DrawKeisen3(e, x1, y1, x2, y2)
        ' For i = 0 to 1 this gives 49 and 57, which separate rows a, b and c. Rules at 65 and 73
        ' then enclose the principal row.
        For i = 0 To 1
            y1 = i * 8 + 49
            y2 = y1
            Call DrawKeisen(e, x1, y1, x2, y2)
        Next
        y1 = 65
        y2 = y1
        Call DrawKeisen3(e, x1, y1, x2, y2)
        y1 = 73
        y2 = y1
        Call DrawKeisen3(e, x1, y1, x2, y2)
        x1 = 20
        y1 = 33
        x2 = x1
        y2 = 73
        Call DrawKeisen3(e, x1, y1, x2, y2)
        x1 = 80
        x2 = x1
        Call DrawKeisen3(e, x1, y1, x2, y2)
        ' For i = 0 to 1 this gives x = 126.5 and 173. With 80 and 219.5 these make four columns,
        ' each 46.5 wide, the same widths the header captions use.
        For i = 0 To 1
            x1 = i * 46.5 + 126.5
            x2 = x1
            Call DrawKeisen(e, x1, y1, x2, y2)
        Next
        x1 = 219.5
        x2 = x1
        Call DrawKeisen3(e, x1, y1, x2, y2)
        x1 = 266
        x2 = x1
        Call DrawKeisen3(e, x1, y1, x2, y2)
        ' A diagonal runs from (20, 33) to (80, 41) across the top-left header cell, which has no
        ' caption.
        x1 = 20
        y1 = 33
        x2 = 80
        y2 = 41
        Call DrawKeisen(e, x1, y1, x2, y2)
        ' y = i*16.5 + 90 gives 90, 106.5 and 123. Each pass draws the top, the bottom at y + 10,
        ' and both sides of a box from 58.5 to 98. The same four-call pattern repeats at 163 to
        ' 196 and 223 to 256.
        x1 = 58.5
        x2 = 98
        For i = 0 To 2
            y1 = i * 16.5 + 90
            Call DrawKeisen3(e, x1, y1, x2, y1)
            Call DrawKeisen3(e, x1, y1 + w1, x2, y1 + w1)
            Call DrawKeisen3(e, x1, y1, x1, y1 + w1)
            Call DrawKeisen3(e, x2, y1, x2, y1 + w1)
        Next
        ' Rules at y 95, 111.5 and 128 lie halfway down each 10-high box row. The 円 captions are
        ' placed at y 90 and 95 (and 106.5/111.5, 123/128), one on each side of the rule.
        x1 = 104.5
        x2 = 156
        For i = 0 To 2
            y1 = i * 16.5 + 95
            y2 = y1
            Call DrawKeisen(e, x1, y1, x2, y2)
        Next
        x1 = 163
        x2 = 196
        For i = 0 To 2
            y1 = i * 16.5 + 90
            Call DrawKeisen3(e, x1, y1, x2, y1)
            Call DrawKeisen3(e, x1, y1 + w1, x2, y1 + w1)
            Call DrawKeisen3(e, x1, y1, x1, y1 + w1)
            Call DrawKeisen3(e, x2, y1, x2, y1 + w1)
        Next
        x1 = 223
        x2 = 256
        For i = 0 To 2
            y1 = i * 16.5 + 90
            Call DrawKeisen3(e, x1, y1, x2, y1)
            Call DrawKeisen3(e, x1, y1 + w1, x2, y1 + w1)
            Call DrawKeisen3(e, x1, y1, x1, y1 + w1)
            Call DrawKeisen3(e, x2, y1, x2, y1 + w1)
        Next
        Call DrawMidStr(e, "4. 割賦償還金計算表", 20, 19, 266 - 20, h, pnt12, col)

        Call DrawMidStr(e, "住宅（千円）", 80, 38 - 5, 126.5 - 80, w3, pnt8, col)
        Call DrawMidStr(e, "施設（千円）", 126.5, 38 - 5, 173 - 126.5, w3, pnt8, col)
        Call DrawMidStr(e, "自己資金工事分（千円）", 173, 38 - 5, 219.5 - 173, w3, pnt8, col)
        Call DrawMidStr(e, "合計（千円）", 219.5, 38 - 5, 266 - 219.5, w3, pnt8, col)
        Call DrawLeftStr(e, "ａ", 23.5, 46 - 5, w3, pnt8, col)
        Call DrawLeftStr(e, "概　算　工　事　費", 32, 46 - 5, w3, pnt8, col)
        Call DrawLeftStr(e, "ｂ", 23.5, 54 - 5, w3, pnt8, col)
        ' The formulas in these captions are printed text only.
        Call DrawLeftStr(e, "建設期間中の事務費（ａ×0.005）", 32, 54 - 5, w3, pnt8, col)
        Call DrawLeftStr(e, "ｃ", 23.5, 62 - 5, w3, pnt8, col)
        Call DrawLeftStr(e, "建設期間中の利息（ａ×0.003）", 32, 62 - 5, w3, pnt8, col)
        Call DrawLeftStr(e, "割賦償還金元金（ａ＋ｂ＋ｃ）", 32, 70 - 5, w3, pnt8, col)
        ' ｄ, ｅ and ｆ are each placed 3.5 right of their column edge: 80 + 3.5 = 83.5, 126.5 + 3.5
        ' = 130, and 173 + 3.5 = 176.5.
        Call DrawLeftStr(e, "ｄ", 83.5, 70 - 5, w3, pnt8, col)
        Call DrawLeftStr(e, "ｅ", 130, 70 - 5, w3, pnt8, col)
        Call DrawLeftStr(e, "ｆ", 176.5, 70 - 5, w3, pnt8, col)
        ' The heading line at y 84 sits above the boxes. Each pair such as "年間 （" at 104 and "％）"
        ' at 122 leaves a gap between its parts.
        Call DrawLeftStr(e, "割賦金月額 （", 20, 89 - 5, h, pnt8, col)
        Call DrawLeftStr(e, "年返済）", 50, 89 - 5, h, pnt8, col)
        Call DrawLeftStr(e, "住宅部分金利　当初", 66, 89 - 5, h, pnt8, col)
        Call DrawLeftStr(e, "年間 （", 104, 89 - 5, h, pnt8, col)
        Call DrawLeftStr(e, "％）", 122, 89 - 5, h, pnt8, col)
        Call DrawLeftStr(e, "その後", 134, 89 - 5, h, pnt8, col)
        Call DrawLeftStr(e, "年間 （", 153, 89 - 5, h, pnt8, col)
        Call DrawLeftStr(e, "％）", 171, 89 - 5, h, pnt8, col)
        Call DrawLeftStr(e, "施設分金利", 184, 89 - 5, h, pnt8, col)
        Call DrawLeftStr(e, "年間 （", 209.5, 89 - 5, h, pnt8, col)
        Call DrawLeftStr(e, "％）", 227.5, 89 - 5, h, pnt8, col)
        ' The three calculation blocks start at y 90, 106.5 and 123, matching the box tops. Each
        ' block repeats the same x positions, so moving a column means editing all three blocks.
        Call DrawLeftStr(e, "住宅", 20, 95 - 5, w1, pnt8, col)
        Call DrawLeftStr(e, "当初の", 31, 95 - 5, w1, pnt8, col)
        Call DrawLeftStr(e, "年間", 50, 95 - 5, w1, pnt8, col)
        Call DrawLeftStr(e, "ｄ", 62, 95 - 5, w1, pnt8, col)
        Call DrawRightStr(e, "千円", 96, 95 - 5, w1, pnt8, col)
        Call DrawLeftStr(e, "×", 100.5, 95 - 5, w1, pnt8, col)
        Call DrawLeftStr(e, "円", 130, 95 - 5, w, pnt8, col)
        Call DrawLeftStr(e, "（", 135, 95 - 5, w, pnt8, col)
        Call DrawLeftStr(e, "％）", 148.5, 95 - 5, w, pnt8, col)
        Call DrawLeftStr(e, "円", 130, 100 - 5, w, pnt8, col)
        Call DrawLeftStr(e, "＝", 158.5, 95 - 5, w1, pnt8, col)
        Call DrawRightStr(e, "千円", 194, 95 - 5, w1, pnt8, col)
        Call DrawLeftStr(e, "／月×１２ヶ月 ＝", 198, 95 - 5, w1, pnt8, col)
        Call DrawRightStr(e, "千円", 254, 95 - 5, w1, pnt8, col)
        Call DrawLeftStr(e, "／年", 258, 95 - 5, w1, pnt8, col)
        Call DrawLeftStr(e, "その後", 31, 111.5 - 5, w1, pnt8, col)
        Call DrawLeftStr(e, "年間", 50, 111.5 - 5, w1, pnt8, col)
        Call DrawLeftStr(e, "ｄ", 62, 111.5 - 5, w1, pnt8, col)
        Call DrawRightStr(e, "千円", 96, 111.5 - 5, w1, pnt8, col)
        Call DrawLeftStr(e, "×", 100.5, 111.5 - 5, w1, pnt8, col)
        Call DrawLeftStr(e, "円", 130, 111.5 - 5, w, pnt8, col)
        Call DrawLeftStr(e, "（", 135, 111.5 - 5, w, pnt8, col)
        Call DrawLeftStr(e, "％）", 148.5, 111.5 - 5, w, pnt8, col)
        Call DrawLeftStr(e, "円", 130, 116.5 - 5, w, pnt8, col)
        Call DrawLeftStr(e, "＝", 158.5, 111 - 5, w1, pnt8, col)
        Call DrawRightStr(e, "千円", 194, 111.5 - 5, w1, pnt8, col)
        Call DrawLeftStr(e, "／月×１２ヶ月 ＝", 198, 111.5 - 5, w1, pnt8, col)
        Call DrawRightStr(e, "千円", 254, 111.5 - 5, w1, pnt8, col)
        Call DrawLeftStr(e, "／年", 258, 111.5 - 5, w1, pnt8, col)
        Call DrawLeftStr(e, "施設", 20, 128 - 5, w1, pnt8, col)
        Call DrawLeftStr(e, "年間", 50, 128 - 5, w1, pnt8, col)
        Call DrawLeftStr(e, "ｅ", 62, 128 - 5, w1, pnt8, col)
        Call DrawRightStr(e, "千円", 96, 128 - 5, w1, pnt8, col)
        Call DrawLeftStr(e, "×", 100.5, 128 - 5, w1, pnt8, col)
        Call DrawLeftStr(e, "円", 130, 128 - 5, w, pnt8, col)
        Call DrawLeftStr(e, "（", 135, 128 - 5, w, pnt8, col)
        Call DrawLeftStr(e, "％）", 148.5, 128 - 5, w, pnt8, col)
        Call DrawLeftStr(e, "円", 130, 133 - 5, w, pnt8, col)
        Call DrawLeftStr(e, "＝", 158.5, 128 - 5, w1, pnt8, col)
        Call DrawRightStr(e, "千円", 194, 128 - 5, w1, pnt8, col)
        Call DrawLeftStr(e, "／月×１２ヶ月 ＝", 198, 128 - 5, w1, pnt8, col)
        Call DrawRightStr(e, "千円", 254, 128 - 5, w1, pnt8, col)
        Call DrawLeftStr(e, "／年", 258, 128 - 5, w1, pnt8, col)
        ' These are drawn at the rule heights 95, 111.5 and 128 themselves, with no - 5 offset, at
        ' x 127, just left of the 円 at 130.
        x1 = 127
        y1 = 95
        Call DrawRightStr(e, "\1,000,000", x1, y1, w, pnt8, col)
        y1 = 111.5
        Call DrawRightStr(e, "\1,000,000", x1, y1, w, pnt8, col)
        y1 = 128
        Call DrawRightStr(e, "\1,000,000", x1, y1, w, pnt8, col)
        ' The footnote sits at y 142, below the third calculation line, whose boxes end at 133.
        Call DrawLeftStr(e, "注）建設期間中の利息、年利率及び百万円当たりの割賦金額については利用銀号により変動します。", 20, 147 - 5, h, pnt8, col)

    End Sub
End Class
