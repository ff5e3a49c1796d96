Option Explicit On
Imports System.Drawing.Printing

Partial Public Class PrintForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Year2 to Year4 are written only by PrintData5, which clears them to 0 before reading
    ''' DataView6. Year3 is never read from a column; it is computed as Year1 minus Year2.
    ''' </summary>
    Private Year2 As Integer
    Private Year3 As Integer
    Private Year4 As Integer

    ''' <summary>
    ''' These fields carry totals from one appendix page to the next. PrintData3 sets Common1 to
    ''' Common8, PrintData4 sets Common9, and PrintData5 reads Common7, Common8 and Common9.
    ''' PrintData3 and PrintData4 must run before PrintData5 on the same form, or PrintData5 prints
    ''' zeros (the field defaults) or figures left from an earlier print.
    ''' </summary>
    Private Common1 As Double
    Private Common2 As Double
    Private Common3 As Double
    Private Common4 As Double
    Private Common5 As Double
    Private Common6 As Double
    Private Common7 As Double
    Private Common8 As Double
    Private Common9 As Double


    ''' <summary>
    ''' 第３フェーズの印刷処理　付表３
    ''' </summary>
    ''' <param name="e">印刷イベントデータ</param>
    ''' <remarks></remarks>
    Private Sub PrintData3(ByVal e As PrintPageEventArgs)
        ' Koumoku holds the remark texts for rows 9 and 10. KoumokuSet holds the labels for rows 0
        ' to 10. Space, Space2 and Tmp hold the housing, facility and combined figures for each
        ' row; index 11 holds the column totals and index 12 the ratios.
        Dim Koumoku(2) As String
        Dim KoumokuSet(11) As String
        Dim Space(13) As Double
        Dim Space2(13) As Double
        Dim Tmp(13) As Double
        ' y3, y4 and y5 are passed as the fourth argument of the draw calls. y5 is also the 7-unit
        ' distance between rows in the table loop.
        Dim y3 As Single = 6.0
        Dim y4 As Single = 6.5
        Dim y5 As Single = 7.0
        Dim i As Integer
        Dim Kosuu As Integer = 0
        Dim KeiEnjyou As Double = 0
        Dim KeiTenyou As Double = 0
        Dim KeiTotal As Double = 0

        ' コレクション内容を初期化
        For i = 0 To 1
            Koumoku(i) = ""
        Next i
        For i = 0 To 10
            KoumokuSet(i) = ""
        Next i
        For i = 0 To 12
            Space(i) = 0
            Space2(i) = 0
            Tmp(i) = 0
        Next i
        ' Common1 to Common8 are reset before DataView3 is read. An empty view therefore hands
        ' zeros to PrintData5 instead of figures left from an earlier page.
        Common1 = 0
        Common2 = 0
        Common3 = 0
        Common4 = 0
        Common5 = 0
        Common6 = 0
        Common7 = 0
        Common8 = 0


        '=========================================================
        ' 処理：DataViewの情報を読み込む
        '=========================================================
        Dim iCnt As Integer = DataView3.Count
        ' Only the first row of the view is read. With no rows, every figure stays 0 and every
        ' text stays blank, and the page still prints.
        If iCnt > 0 Then
            ' 戸数
            If IsDBNull(DataView3(0)("戸数")) = True Then
                Kosuu = 0
            Else
                ' Option Strict is not set, so the cell is converted implicitly. A value that
                ' cannot be converted to a number raises an exception here instead of falling back
                ' to 0.
                Kosuu = DataView3(0)("戸数")
            End If

            ' 住宅延べ面積
            If IsDBNull(DataView3(0)("住宅延べ面積")) = True Then
                KeiEnjyou = 0
            Else
                KeiEnjyou = DataView3(0)("住宅延べ面積")
            End If
            Common1 = KeiEnjyou
            ' 施設延べ面積
            If IsDBNull(DataView3(0)("施設延べ面積")) = True Then
                KeiTenyou = 0
            Else
                KeiTenyou = DataView3(0)("施設延べ面積")
            End If
            Common2 = KeiTenyou

            KeiTotal = KeiEnjyou + KeiTenyou
            ' 計画概要、特定共用、認定住宅
            For i = 0 To 1
                ' Each remark sits just before its group of three columns. Koumoku(0) comes from
                ' column 31, which precedes columns 32 to 34, and Koumoku(1) comes from column 35,
                ' which precedes columns 36 to 38.
                If IsDBNull(DataView3(0)(i * 4 + 31)) = True Then
                    Koumoku(i) = ""
                Else
                    Koumoku(i) = DataView3(0)(i * 4 + 31)
                End If
            Next i
            ' 住宅(整備後)・施設(計画)
            For i = 0 To 8
                ' Rows 0 to 8 read three columns each, starting at column 4: housing, facility,
                ' then label. For example, row 2 reads columns 10, 11 and 12, and row 8 reads
                ' columns 28, 29 and 30.
                If IsDBNull(DataView3(0)(i * 3 + 4)) = True Then
                    Space(i) = 0
                Else
                    Space(i) = DataView3(0)(i * 3 + 4)
                End If
                If IsDBNull(DataView3(0)(i * 3 + 5)) = True Then
                    Space2(i) = 0
                Else
                    Space2(i) = DataView3(0)(i * 3 + 5)
                End If
                If IsDBNull(DataView3(0)(i * 3 + 6)) = True Then
                    KoumokuSet(i) = ""
                Else
                    KoumokuSet(i) = DataView3(0)(i * 3 + 6)
                End If
            Next i
            ' 現況戸数・施設、計画戸数・施設
            For i = 0 To 1
                ' Rows 9 and 10 continue the table from columns 32 to 34 and 36 to 38, so the rows
                ' end up in the same Space, Space2 and KoumokuSet arrays as rows 0 to 8.
                If IsDBNull(DataView3(0)(i * 4 + 32)) = True Then
                    Space(i + 9) = 0
                Else
                    Space(i + 9) = DataView3(0)(i * 4 + 32)
                End If
                If IsDBNull(DataView3(0)(i * 4 + 33)) = True Then
                    Space2(i + 9) = 0
                Else
                    Space2(i + 9) = DataView3(0)(i * 4 + 33)
                End If
                If IsDBNull(DataView3(0)(i * 4 + 34)) = True Then
                    KoumokuSet(i + 9) = ""
                Else
                    KoumokuSet(i + 9) = DataView3(0)(i * 4 + 34)
                End If
            Next i
        End If

        ' 小計の算出
        For i = 0 To 10
            ' The combined column is summed from the two arrays after reading. A row whose cells
            ' are all NULL still gets a subtotal of 0 here.
            Tmp(i) = Space(i) + Space2(i)
        Next i
        ' 合計の算出
        For i = 0 To 10
            ' Index 11 starts at 0 from the initialisation loop, so the running sums here are
            ' clean. Tmp(11) always equals Space(11) plus Space2(11); for example, totals of 8,000
            ' and 2,000 give 10,000.
            Space(11) += Space(i)
            Space2(11) += Space2(i)
            Tmp(11) += Tmp(i)
        Next i

        ' Common3 to Common6 take the combined figures of rows 1 to 4. Common7 and Common8 take
        ' the housing and facility totals, which PrintData5 later uses as its row 0 values.
        Common3 = Tmp(1)
        Common4 = Tmp(2)
        Common5 = Tmp(3)
        Common6 = Tmp(4)
        Common7 = Space(11)
        Common8 = Space2(11)

        ' 容積率
        If KeiEnjyou = 0 Then
            Space(12) = 0
        Else
            Space(12) = Space(11) / KeiEnjyou
        End If
        If KeiTenyou = 0 Then
            Space2(12) = 0
        Else
            Space2(12) = Space2(11) / KeiTenyou
        End If
        If KeiTotal = 0 Then
            Tmp(12) = 0
        Else
            Tmp(12) = Tmp(11) / KeiTotal
        End If
        '=========================================================
        ' 項目
        Dim str As String
        Dim x3 As Single
        Dim y6 As Single
        x3 = 101.5
        y6 = 34
        ' The count and the three floor areas are printed even when they are zero. The row figures
        ' below, in contrast, are skipped when zero.
        str = String.Format(NumericFmt(2), Kosuu)
        DrawRightStr(e, str, x3, y6, y3, pnt8, col)
        ' 全体の数値
        y6 = 40
        x3 = 101.5
        str = String.Format(NumericFmt(0), KeiEnjyou)
        DrawRightStr(e, str, x3, y6, y5, pnt8, col)

        x3 = 152
        str = String.Format(NumericFmt(0), KeiTenyou)
        DrawRightStr(e, str, x3, y6, y5, pnt8, col)

        x3 = 202.5
        str = String.Format(NumericFmt(0), KeiTotal)
        DrawRightStr(e, str, x3, y6, y5, pnt8, col)

        ' Rows sit 7 units apart from y 54, so the totals (row 11) land at 131 and the ratios (row
        ' 12) at 138. Zero values are skipped, so an empty cell means zero or NULL.
        For i = 0 To 12
            y6 = i * y5 + 54
            '   備考
            If i > 8 And i < 11 Then
                x3 = 27
                DrawLeftStr(e, Koumoku(i - 9), x3, y6, y4, pnt8, col)
            End If
            ' 住宅(現況)
            If Space(i) <> 0 Then
                x3 = 110.5
                str = String.Format(NumericFmt(3), Space(i))
                DrawRightStr(e, str, x3, y6, y5, pnt8, col)
            End If
            ' 施設(現況)
            If Space2(i) <> 0 Then
                x3 = 161
                str = String.Format(NumericFmt(3), Space2(i))
                DrawRightStr(e, str, x3, y6, y5, pnt8, col)
            End If
            ' 計(現況)
            If Tmp(i) <> 0 Then
                x3 = 211.5
                str = String.Format(NumericFmt(3), Tmp(i))
                DrawRightStr(e, str, x3, y6, y5, pnt8, col)
            End If
            ' 項目名
            If i < 11 Then
                x3 = 215.5
                DrawLeftStr(e, KoumokuSet(i), x3, y6, y5, pnt8, col)
            End If
        Next i
    End Sub

    ''' <summary>
    ''' 第４フェーズの印刷処理　付表４
    ''' </summary>
    ''' <param name="e">印刷イベントデータ</param>
    ''' <remarks></remarks>
    Private Sub PrintData4(ByVal e As PrintPageEventArgs)
        ' NewSpace holds the four shortfall figures. Space and Space2 hold the two columns of rows
        ' 0 to 10. Space3 holds the limit values for rows 0 to 13, with their total at index 14,
        ' and KoumokuSet and Koumoku hold the matching labels and remarks.
        Dim NewSpace(4) As Double
        Dim Space(11) As Double
        Dim Space2(11) As Double
        Dim Space3(15) As Double
        Dim Koumoku(4) As String
        Dim KoumokuSet(14) As String
        Dim SpaceSet As Double
        ' y4 (7) is both the row pitch and the draw height for single rows. y5 (21) is three rows
        ' tall and is used for the shortfall cells and for row 10.
        Dim y4 As Single = 7.0
        Dim y5 As Single = 21.0
        Dim i As Integer

        ' コレクション内容を初期化
        For i = 0 To 3
            NewSpace(i) = 0
        Next i
        For i = 0 To 10
            Space(i) = 0
            Space2(i) = 0
        Next i
        For i = 0 To 3
            Koumoku(i) = ""
        Next i
        For i = 0 To 13
            KoumokuSet(i) = ""
            Space3(i) = 0
        Next i
        Space3(14) = 0

        ' DataVewの読み込み(現在の用途地域毎の不足量)
        Dim iCnt As Integer = DataView4.Count
        If iCnt > 0 Then
            ' Columns 1 to 4 hold the four shortfall figures. Columns 5 to 26 alternate between
            ' Space and Space2 for rows 0 to 10.
            For i = 0 To 3
                If IsDBNull(DataView4(0)(i + 1)) = True Then
                    NewSpace(i) = 0
                Else
                    NewSpace(i) = DataView4(0)(i + 1)
                End If
            Next i
            For i = 0 To 10
                If IsDBNull(DataView4(0)(i * 2 + 5)) = True Then
                    Space(i) = 0
                Else
                    Space(i) = DataView4(0)(i * 2 + 5)
                End If
                If IsDBNull(DataView4(0)(i * 2 + 6)) = True Then
                    Space2(i) = 0
                Else
                    Space2(i) = DataView4(0)(i * 2 + 6)
                End If
            Next i
        End If

        ' DataVewの読み込み(建蔽率・容積率制限)
        iCnt = DataView5.Count
        If iCnt > 0 Then
            ' Columns 1 to 20 alternate label and value for rows 0 to 9. Columns 21 to 32 come in
            ' threes (remark, label, value) for rows 10 to 13.
            For i = 0 To 9
                ' Rows 0 to 9 use paired columns; for example, row 3 reads its label from column 7
                ' and its value from column 8. The second loop starts at column 21, so row 10
                ' reads 21 to 23 and row 13 reads 30 to 32.
                If IsDBNull(DataView5(0)(i * 2 + 1)) = True Then
                    KoumokuSet(i) = ""
                Else
                    KoumokuSet(i) = DataView5(0)(i * 2 + 1)
                End If
                If IsDBNull(DataView5(0)(i * 2 + 2)) = True Then
                    Space3(i) = 0
                Else
                    Space3(i) = DataView5(0)(i * 2 + 2)
                End If
            Next i
            For i = 0 To 3
                If IsDBNull(DataView5(0)(i * 3 + 21)) = True Then
                    Koumoku(i) = ""
                Else
                    Koumoku(i) = DataView5(0)(i * 3 + 21)
                End If
                If IsDBNull(DataView5(0)(i * 3 + 22)) = True Then
                    KoumokuSet(i + 10) = ""
                Else
                    KoumokuSet(i + 10) = DataView5(0)(i * 3 + 22)
                End If
                If IsDBNull(DataView5(0)(i * 3 + 23)) = True Then
                    Space3(i + 10) = 0
                Else
                    Space3(i + 10) = DataView5(0)(i * 3 + 23)
                End If
            Next i
        End If

        ' 合計の算出
        For i = 0 To 13
            ' Values in all fourteen rows, including rows 10 to 13 from the three-column part, are
            ' added into index 14. This sum becomes Common9, which PrintData5 prints as the
            ' land-cost figure in its row 0.
            SpaceSet = Space3(i)
            Space3(14) += SpaceSet
        Next i

        Common9 = Space3(14)

        '=========================================================
        ' 処理：「現在の用途地域毎の不足量」
        '=========================================================
        Dim x3 As Single
        Dim y6 As Single
        Dim str As String


        ' NewSpace rows are y5 (21) apart, at 54, 75, 96 and 117, so each one spans three of the
        ' 7-unit rows used by the other columns.
        x3 = 64.5
        ' A shortfall of zero or NULL leaves its cell blank.
        For i = 0 To 3
            If NewSpace(i) <> 0 Then
                y6 = i * y5 + 54
                str = String.Format(NumericFmt(3), NewSpace(i))
                DrawRightStr(e, str, x3, y6, y5, pnt8, col)
            End If
        Next i

        x3 = 114
        ' Rows 0 to 9 land at y 54, 61 and so on up to 117.
        For i = 0 To 9
            If Space(i) <> 0 Then
                y6 = i * 7 + 54
                str = String.Format(NumericFmt(3), Space(i))
                DrawRightStr(e, str, x3, y6, y4, pnt8, col)
            End If
        Next i
        ' Row 10 sits where the 7-unit pitch puts it (124), but it is drawn with height y5 instead
        ' of y4.
        If Space(10) <> 0 Then
            y6 = 124
            str = String.Format(NumericFmt(3), Space(10))
            DrawRightStr(e, str, x3, y6, y5, pnt8, col)
        End If

        x3 = 142
        For i = 0 To 9
            If Space2(i) <> 0 Then
                y6 = i * 7 + 54
                str = String.Format(NumericFmt(3), Space2(i))
                DrawRightStr(e, str, x3, y6, y4, pnt8, col)
            End If
        Next i
        If Space2(10) <> 0 Then
            y6 = 124
            str = String.Format(NumericFmt(3), Space2(10))
            DrawRightStr(e, str, x3, y6, y5, pnt8, col)
        End If

        x3 = 153
        ' Koumoku(i) is drawn on the same y as KoumokuSet(i + 10) and Space3(i + 10), so the
        ' remark, label and value line up.
        For i = 0 To 3
            ' This gives y 110, 117, 124 and 131, which match the positions of KoumokuSet rows 10
            ' to 13 in the loop below (40 + 7 × 10 = 110).
            y6 = i * 7 + 110
            DrawLeftStr(e, Koumoku(i), x3, y6, y4, pnt8, col)
        Next i

        x3 = 194.5
        ' This block starts at y 40, two rows above the 54 used by the Space and Space2 columns.
        ' Labels are drawn even when blank.
        For i = 0 To 13
            y6 = i * 7 + 40
            DrawLeftStr(e, KoumokuSet(i), x3, y6, y4, pnt8, col)
        Next i

        ' 建蔽・容積
        x3 = 266.5
        ' The total at index 14 falls at y 138, directly under row 13.
        For i = 0 To 14
            If Space3(i) <> 0 Then
                y6 = i * 7 + 40
                str = String.Format(NumericFmt(3), Space3(i))
                DrawRightStr(e, str, x3, y6, y4, pnt8, 0)
            End If
        Next i
    End Sub

    ''' <summary>
    ''' 第5フェーズの印刷処理　付表5
    ''' </summary>
    ''' <param name="e">印刷イベントデータ</param>
    ''' <remarks></remarks>
    Private Sub PrintData5(ByVal e As PrintPageEventArgs)
        ' Each array uses indexes 0 to 3. Row 0 is the base amount, rows 1 and 2 are derived from
        ' it, and row 3 is their total. Space, Space2, Space3 and Space4 feed the four printed
        ' columns from left to right.
        Dim Space(4) As Double
        Dim Space2(4) As Double
        Dim Space3(4) As Double
        Dim Space4(4) As Double

        ' The three Kariiresybtuki values are the principals of three repayment lines. For each
        ' line, a group of three Soukanemynngetu values holds the payment per million, the monthly
        ' payment and the yearly payment.
        Dim Kariiresybtuki As Double
        Dim Soukanemynngetu As Double
        Dim Kariiresybtuki2 As Double
        Dim Soukanemynngetu2 As Double
        Dim Kariiresybtuki3 As Double
        Dim Soukanemynngetu3 As Double
        Dim Soukanemynngetu4 As Double
        Dim Soukanemynngetu5 As Double
        Dim Soukanemynngetu6 As Double
        Dim Soukanemynngetu7 As Double
        Dim Soukanemynngetu8 As Double
        Dim Soukanemynngetu9 As Double

        ' direction, h5, h6 and W4 are the values passed as the fourth argument of DrawRightStr
        ' for the different blocks on this page.
        Dim direction As Single = 0.0
        Dim X3 As Single
        Dim Y6 As Single
        Dim W4 As Single = 5.0
        Dim h5 As Single = 8.0
        Dim h6 As Single = 10.0
        Dim Year1Syukka As Double
        Dim Year1Kenyou As Double
        Dim Year1Sesetu As Double
        Dim parseCnt As Integer
        Dim i As Integer
        Dim Str As String

        ' コレクション内容を初期化
        For i = 0 To 3
            Space(i) = 0.0
            Space2(i) = 0.0
            Space3(i) = 0.0
            Space4(i) = 0.0
        Next i
        ' Row 0 takes its totals from the other pages: Common7 and Common8 from PrintData3, and
        ' Common9 from PrintData4.
        Space(0) = Common7
        Space2(0) = Common8
        Space3(0) = Common9
        ' Rows 1 and 2 are 0.5% and 0.3% of row 0; for example, 100,000 gives 500 and 300. Space3
        ' has only row 0.
        Space(1) = Common7 * 0.005
        Space(2) = Common7 * 0.003
        Space2(1) = Common8 * 0.005
        Space2(2) = Common8 * 0.003
        ' Row 0 of the total column adds all three columns, while rows 1 and 2 add only two. For
        ' example, 100,000, 40,000 and 10,000 give 150,000 in row 0, and 500 + 200 = 700 in row 1.
        Space4(0) = Space(0) + Space2(0) + Space3(0)
        Space4(1) = Space(1) + Space2(1)
        Space4(2) = Space(2) + Space2(2)

        ' Index 3 is the sum of rows 0 to 2. Space3(3) copies row 0 because Space3 has no rows 1
        ' or 2.
        For i = 0 To 2
            ' Space(3) and the other totals start at 0 from the initialisation loop. With a
            ' Common7 of 100,000, Space(3) is 100,000 + 500 + 300 = 100,800.
            Space(3) += Space(i)
            Space2(3) += Space2(i)
            Space4(3) += Space4(i)
        Next i
        Space3(3) = Space3(0)

        ' 表１-１、１-２の表
        Year1 = 0
        Year2 = 0
        Year3 = 0
        Year4 = 0
        Year1Syukka = 0.0
        Year1Kenyou = 0.0
        Year1Sesetu = 0.0

        ' 返済年取得
        parseCnt = DataView6.Count

        If parseCnt > 0 Then
            ' 返済年
            If IsDBNull(DataView6(0)("返済年")) = True Then
                Year1 = 0
            ElseIf Len(DataView6(0)("返済年")) = 0 Then
                Year1 = 0
            Else
                Year1 = DataView6(0)("返済年")
            End If

            ' 住宅返済年
            If IsDBNull(DataView6(0)("住宅返済年")) = True Then
                Year2 = 0
            ElseIf Len(DataView6(0)("住宅返済年")) = 0 Then
                Year2 = 0
            Else
                Year2 = DataView6(0)("住宅返済年")
            End If

            ' This is the remaining term after the housing years; for example, 35 minus 20 gives
            ' 15.
            Year3 = Year1 - Year2
            ' 施設返済年
            If IsDBNull(DataView6(0)("施設返済年")) = True Then
                Year4 = 0
            ElseIf Len(DataView6(0)("施設返済年")) = 0 Then
                Year4 = 0
            Else
                Year4 = DataView6(0)("施設返済年")
            End If
            ' 住宅金利1
            If IsDBNull(DataView6(0)("住宅金利1")) = True Then
                Year1Syukka = 0
            Else
                Year1Syukka = DataView6(0)("住宅金利1")
            End If

            ' 住宅金利2
            If IsDBNull(DataView6(0)("住宅金利2")) = True Then
                Year1Kenyou = 0
            Else
                Year1Kenyou = DataView6(0)("住宅金利2")
            End If

            ' 施設金利
            If IsDBNull(DataView6(0)("施設金利")) = True Then
                Year1Sesetu = 0
            Else
                Year1Sesetu = DataView6(0)("施設金利")
            End If
        End If

        ' 建設費等補助額
        Kariiresybtuki = Space(3)
        Kariiresybtuki2 = Space(3)
        Kariiresybtuki3 = Space2(3)
        ' 建設費等補助額×借入月率
        Soukanemynngetu = PaymentPerMillion(Year1Syukka, Year1)
        ' This scales the per-million payment to the real principal. For example, 50,000,000 at
        ' 9,202 per million is 460,100 a month, and the next line makes that 5,521,200 a year.
        Soukanemynngetu2 = (Kariiresybtuki * Soukanemynngetu) / 1000000
        Soukanemynngetu3 = Soukanemynngetu2 * 12
        ' 建設費等補助額×借入月率
        Soukanemynngetu4 = PaymentPerMillion(Year1Kenyou, Year1)
        ' The second line follows the same scaling as the first: principal times the per-million
        ' payment, divided by 1,000,000, then times 12 for the year.
        Soukanemynngetu5 = (Kariiresybtuki2 * Soukanemynngetu4) / 1000000
        Soukanemynngetu6 = Soukanemynngetu5 * 12
        ' 建設費等補助額×借入月率
        Soukanemynngetu7 = PaymentPerMillion(Year1Sesetu, Year4)
        Soukanemynngetu8 = (Kariiresybtuki3 * Soukanemynngetu7) / 1000000
        Soukanemynngetu9 = Soukanemynngetu8 * 12


        For i = 0 To 3  ' 項目名（住宅、施設・・）
            ' Rows are 8 units apart from y 41, and row 3 is the total row.
            Y6 = i * h5 + 41
            ' 建設費等補助額
            X3 = 124.5
            Str = String.Format(NumericFmt(3), Space(i))
            DrawRightStr(e, Str, X3, Y6, h5, pnt8, col)
            ' 共同施設整備費補助額
            X3 = 171
            Str = String.Format(NumericFmt(3), Space2(i))
            DrawRightStr(e, Str, X3, Y6, h5, pnt8, col)
            ' 土地取得費補助額
            If i = 0 Or i = 3 Then
                X3 = 217.5
                Str = String.Format(NumericFmt(3), Space3(i))
                DrawRightStr(e, Str, X3, Y6, h5, pnt8, col)
            End If
            ' 計
            X3 = 264
            Str = String.Format(NumericFmt(3), Space4(i))
            DrawRightStr(e, Str, X3, Y6, h5, pnt8, col)
        Next i

        'Year
        X3 = 48
        ' Terms are formatted with NumericFmt(2) and rates with NumericFmt(1). All seven values
        ' share y 84 and are printed even when zero.
        Y6 = 84
        Str = String.Format(NumericFmt(2), Year1)
        DrawRightStr(e, Str, X3, Y6, direction, pnt8, col)

        X3 = 102
        Str = String.Format(NumericFmt(2), Year2)
        DrawRightStr(e, Str, X3, Y6, direction, pnt8, col)

        X3 = 120
        Str = String.Format(NumericFmt(1), Year1Syukka)
        DrawRightStr(e, Str, X3, Y6, direction, pnt8, col)

        X3 = 151
        Str = String.Format(NumericFmt(2), Year3)
        DrawRightStr(e, Str, X3, Y6, direction, pnt8, col)

        X3 = 169
        Str = String.Format(NumericFmt(1), Year1Kenyou)
        DrawRightStr(e, Str, X3, Y6, direction, pnt8, col)

        X3 = 207.5
        Str = String.Format(NumericFmt(2), Year4)
        DrawRightStr(e, Str, X3, Y6, direction, pnt8, col)

        X3 = 225.5
        Str = String.Format(NumericFmt(1), Year1Sesetu)
        DrawRightStr(e, Str, X3, Y6, direction, pnt8, col)

        'Year2
        X3 = 48
        ' The three lines at y 90, 106.5 and 123 each show, from left to right: term, principal,
        ' payment per million, rate, monthly payment and yearly payment.
        Y6 = 90
        Str = String.Format(NumericFmt(2), Year2)
        DrawRightStr(e, Str, X3, Y6, h6, pnt8, col)

        X3 = 89
        Str = String.Format(NumericFmt(3), Kariiresybtuki)
        DrawRightStr(e, Str, X3, Y6, h6, pnt8, col)

        X3 = 127
        Str = String.Format(NumericFmt(3), Soukanemynngetu)
        DrawRightStr(e, Str, X3, Y6, W4, pnt8, col)

        X3 = 146.5
        Str = String.Format(NumericFmt(1), Year1Syukka)
        DrawRightStr(e, Str, X3, Y6, W4, pnt8, col)


        X3 = 187
        Str = String.Format(NumericFmt(3), Soukanemynngetu2)
        DrawRightStr(e, Str, X3, Y6, h6, pnt8, col)

        X3 = 247
        Str = String.Format(NumericFmt(3), Soukanemynngetu3)
        DrawRightStr(e, Str, X3, Y6, h6, pnt8, col)

        'Year3
        X3 = 48
        ' This line prints Year3 as its term, although its payment figures were computed with
        ' Year1.
        Y6 = 106.5
        Str = String.Format(NumericFmt(2), Year3)
        DrawRightStr(e, Str, X3, Y6, h6, pnt8, col)

        X3 = 89
        Str = String.Format(NumericFmt(3), Kariiresybtuki2)
        DrawRightStr(e, Str, X3, Y6, h6, pnt8, col)

        X3 = 127
        Str = String.Format(NumericFmt(3), Soukanemynngetu4)
        DrawRightStr(e, Str, X3, Y6, W4, pnt8, col)

        X3 = 146.5
        Str = String.Format(NumericFmt(1), Year1Kenyou)
        DrawRightStr(e, Str, X3, Y6, W4, pnt8, col)

        X3 = 187
        Str = String.Format(NumericFmt(3), Soukanemynngetu5)
        DrawRightStr(e, Str, X3, Y6, h6, pnt8, col)

        X3 = 247
        Str = String.Format(NumericFmt(3), Soukanemynngetu6)
        DrawRightStr(e, Str, X3, Y6, h6, pnt8, col)

        'Year4
        X3 = 48
        Y6 = 123
        Str = String.Format(NumericFmt(2), Year4)
        DrawRightStr(e, Str, X3, Y6, h6, pnt8, col)

        X3 = 89
        Str = String.Format(NumericFmt(3), Kariiresybtuki3)
        DrawRightStr(e, Str, X3, Y6, h6, pnt8, col)

        X3 = 127
        Str = String.Format(NumericFmt(3), Soukanemynngetu7)
        DrawRightStr(e, Str, X3, Y6, W4, pnt8, col)

        X3 = 146.5
        Str = String.Format(NumericFmt(1), Year1Sesetu)
        DrawRightStr(e, Str, X3, Y6, W4, pnt8, col)

        X3 = 187
        Str = String.Format(NumericFmt(3), Soukanemynngetu8)
        DrawRightStr(e, Str, X3, Y6, h6, pnt8, col)

        X3 = 247
        Str = String.Format(NumericFmt(3), Soukanemynngetu9)
        DrawRightStr(e, Str, X3, Y6, h6, pnt8, col)
    End Sub

    ''' <summary>
    ''' 100万円当たりの月額返済額（年利％、返済年数）。金利か返済年数が0のときは、割賦償還金計算表と同じく0を返す。
    ''' </summary>
    Private Function PaymentPerMillion(ByVal rate As Double, ByVal years As Integer) As Double
        ' The guard is required: with a rate of 0 or a term of 0, the power below equals 1, so the
        ' denominator becomes 0.
        If rate = 0 Or years = 0 Then Return 0
        ' This is the level-payment annuity formula, with monthly rate r = rate / 1200 and n =
        ' years × 12 months. For example, 12% over 1 year gives r = 0.01 and n = 12: 10,000 / (1 −
        ' 1.01^−12) = 10,000 / 0.112551, about 88,849 per million.
        Return 1000000 * rate * 0.01 / 12 / (1 - (1 + (rate * 0.01 / 12)) ^ ((-years) * 12))
    End Function

End Class
