' Computes a year-by-year rental income and expense projection from the first row of DataView9 and
' prints it ten years per page. PrintData8 fills the class-level income, expense, InExp and fund
' arrays only when num is 7. Every call then draws the ten-year slice that num selects, so the num
' 7 page must be printed before the later pages of the same job. Figures are formatted with
' Module1.NumericFmt(3) and placed right-aligned by Module1.DrawRightStr. SetMenuItem moves a
' single check mark among seven menu items.
Imports System.Data.OleDb
Imports System.Drawing.Printing

Partial Public Class PrintForm
    Inherits System.Windows.Forms.Form

#Region " Windows フォーム デザイナで生成されたコード "

    ''' <summary>
    ''' These seven menu items form one group in which SetMenuItem leaves at most one checked.
    ''' </summary>
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem3 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem4 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem5 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem6 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem7 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem

#End Region

    ''' <summary>
    ''' Yearly income table: the first index is the item row and the second is the year index from
    ''' 0. Rows 0 to 7 are filled from DataView9, and row 8 holds each year's sum of rows 0 to 7.
    ''' </summary>
    Dim income(9, 50) As Double
    ''' <summary>
    ''' Yearly expense table, laid out like income: rows 0 to 5 are the items and row 6 is each
    ''' year's sum of them.
    ''' </summary>
    Dim expense(7, 50) As Double
    ''' <summary>
    ''' Each year's income total minus its expense total, that is income row 8 minus expense row 6.
    ''' </summary>
    Dim InExp(50) As Double
    ''' <summary>
    ''' Running sum of InExp, so fund(j) is the balance carried through year j.
    ''' </summary>
    Dim fund(50) As Double

    ''' <summary>
    ''' Draws one page of the table into e, with at most ten year columns chosen by num. The arrays
    ''' are rebuilt only when num is 7, so pages 8 and up rely on that page having run earlier in
    ''' the same job.
    ''' </summary>
    Private Sub PrintData8(ByVal e As System.Drawing.Printing.PrintPageEventArgs)

        Dim siz8 As Single
        siz8 = 7
        Dim i0 As Integer
        Dim y0 As Integer
        Dim y As Double
        Dim z As Double
        Dim item As Double

        Dim i As Integer
        Dim j As Integer
        Dim k As Integer
        Dim yr As Integer
        Dim ns As String
        Dim num_y As Double
        Dim x0 As Single
        Dim pp As Integer
        Dim y1For As Integer
        Dim yForNum As Single
        Dim year_num1 As Integer

        ' Only the first table page, num 7, rebuilds the arrays; the other pages just read what it
        ' left.
        If num = 7 Then
            ' The arrays outlive a print job. Clearing them keeps years past a loan term, or left
            ' from a longer earlier plan, from showing old figures. Total rows 8 and 6, the
            ' yearly balance and the fund are cleared too.
            For i = 0 To 8
                For j = 0 To totalYear - 1
                    income(i, j) = 0
                Next
            Next

            For i = 0 To 6
                For j = 0 To totalYear - 1
                    expense(i, j) = 0
                Next
            Next

            For j = 0 To totalYear - 1
                InExp(j) = 0
                fund(j) = 0
            Next

            ' The step terms are zeroed first, so with no row in DataView9 they hold 0 rather than
            ' values from an earlier job.
            Nensu1 = 0
            Agehaba1 = 0
            Nensu2 = 0
            Agehaba2 = 0
            Nensu3 = 0
            Agehaba3 = 0

            ' Only the first row of DataView9 is read. With no rows, every array keeps the zeros
            ' set above, and the page prints zeros in the total, balance and fund rows.
            yr = DataView9.Count
            If yr > 0 Then
                ' A DBNull column is read as 0, here and in every read below.
                If IsDBNull(DataView9(0)("住宅年数")) Then
                    Nensu1 = 0
                Else
                    Nensu1 = DataView9(0)("住宅年数")
                End If

                If IsDBNull(DataView9(0)("住宅上げ幅")) Then
                    Agehaba1 = 0
                Else
                    Agehaba1 = DataView9(0)("住宅上げ幅")
                End If

                If IsDBNull(DataView9(0)("住宅家賃")) Then
                    num_y = 0
                Else
                    num_y = DataView9(0)("住宅家賃")

                End If

                If IsDBNull(DataView9(0)("施設年数")) Then
                    Nensu2 = 0
                Else
                    Nensu2 = DataView9(0)("施設年数")
                End If

                If IsDBNull(DataView9(0)("施設上げ幅")) Then
                    Agehaba2 = 0
                Else
                    Agehaba2 = DataView9(0)("施設上げ幅")
                End If

                If IsDBNull(DataView9(0)("駐車場年数")) Then
                    Nensu3 = 0
                Else
                    Nensu3 = DataView9(0)("駐車場年数")
                End If

                If IsDBNull(DataView9(0)("駐車場上げ幅")) Then
                    Agehaba3 = 0
                Else
                    Agehaba3 = DataView9(0)("駐車場上げ幅")
                End If

                income(0, 0) = num_y
                ' Each Keisu is the growth factor per step: an Agehaba of 5 gives 1.05, and an
                ' Agehaba of 0 gives 1, which keeps the rent flat.
                Keisu1 = 1 + (Agehaba1 / 100)
                Keisu2 = 1 + (Agehaba2 / 100)
                Keisu3 = 1 + (Agehaba3 / 100)
                ' y0 counts the years spent at the current rate, and once it passes Nensu1 the
                ' rent is raised. With Nensu1 = 3 and Agehaba1 = 5, years 0 to 2 hold the base
                ' rent, years 3 to 5 hold 1.05 times it and years 6 to 8 hold 1.1025 times it. A
                ' Nensu1 of 0 or 1 raises the rent every year.
                i0 = 1
                y0 = 2
                Do While i0 < totalYear
                    If y0 > Nensu1 Then
                        y0 = 1
                        num_y = num_y * Keisu1
                    End If
                    income(0, i0) = num_y
                    y0 = y0 + 1
                    i0 = i0 + 1
                Loop

                ' One-off amounts go into year 0 only; later years of rows 1, 2, 4, 5 and 7 stay
                ' at the zeros set above.
                If IsDBNull(DataView9(0)("住宅敷金")) Then
                    income(1, 0) = 0
                Else
                    income(1, 0) = DataView9(0)("住宅敷金")
                End If
                If IsDBNull(DataView9(0)("住宅礼金")) Then
                    income(2, 0) = 0
                Else
                    income(2, 0) = DataView9(0)("住宅礼金")
                End If
                ' When Tax_SW is 1, VAT(0) is read as a percent and added to 住宅礼金; with VAT(0) =
                ' 10, an amount of 200000 becomes 220000.
                If Module1.Tax_SW = 1 Then
                    income(2, 0) = income(2, 0) + income(2, 0) * Module1.VAT(0) * 0.01
                End If

                If IsDBNull(DataView9(0)("施設賃貸料")) Then
                    num_y = 0
                Else
                    num_y = DataView9(0)("施設賃貸料")
                End If
                ' Tax is added before the escalation loop, so it rises with the rent in every
                ' later year; the same holds for the parking rent below.
                If Module1.Tax_SW = 1 Then
                    num_y = num_y + num_y * Module1.VAT(0) * 0.01
                End If
                income(3, 0) = num_y
                ' Same stepping as the row 0 rent, using Nensu2 and Keisu2.
                i0 = 1
                y0 = 2
                Do While i0 < totalYear
                    If y0 > Nensu2 Then
                        y0 = 1
                        num_y = num_y * Keisu2
                    End If
                    income(3, i0) = num_y
                    y0 = y0 + 1
                    i0 = i0 + 1
                Loop

                If IsDBNull(DataView9(0)("施設敷金")) Then
                    income(4, 0) = 0
                Else
                    income(4, 0) = DataView9(0)("施設敷金")
                End If
                If IsDBNull(DataView9(0)("施設権利金")) Then
                    income(5, 0) = 0
                Else
                    income(5, 0) = DataView9(0)("施設権利金")
                End If

                If IsDBNull(DataView9(0)("駐車場賃貸料")) Then
                    num_y = 0
                Else
                    num_y = DataView9(0)("駐車場賃貸料")
                End If
                If Module1.Tax_SW = 1 Then
                    num_y = num_y + num_y * Module1.VAT(0) * 0.01
                End If
                income(6, 0) = num_y
                ' Same stepping again, using Nensu3 and Keisu3.
                i0 = 1
                y0 = 2
                Do While i0 < totalYear
                    If y0 > Nensu3 Then
                        y0 = 1
                        num_y = num_y * Keisu3
                    End If
                    income(6, i0) = num_y
                    y0 = y0 + 1
                    i0 = i0 + 1
                Loop

                If IsDBNull(DataView9(0)("駐車場敷金")) Then
                    income(7, 0) = 0
                Else
                    income(7, 0) = DataView9(0)("駐車場敷金")
                End If
                ' Row 8 is the yearly income total over rows 0 to 7.
                For i = 0 To totalYear - 1
                    item = 0
                    For j = 0 To 7
                        item = item + income(j, i)
                    Next
                    income(8, i) = item
                Next

                ' Row 0 holds 住宅割賦金1 for years 0 to Year2 - 1, then 住宅割賦金2 for years Year2 to
                ' Year1 - 1. For example, Year2 = 10 and Year1 = 25 give 10 years of the first
                ' amount and 15 of the second, and years from Year1 on stay 0.
                If IsDBNull(DataView9(0)("住宅割賦金1")) Then
                    num_y = 0
                Else
                    num_y = DataView9(0)("住宅割賦金1")
                End If
                year_num1 = Year2 - 1
                For j = 0 To year_num1
                    expense(0, j) = num_y
                Next
                If IsDBNull(DataView9(0)("住宅割賦金2")) Then
                    num_y = 0
                Else
                    num_y = DataView9(0)("住宅割賦金2")
                End If
                ' The second amount is written only when Year1 is past Year2; otherwise only the
                ' first amount appears.
                If year_num1 + 1 < Year1 Then
                    year_num1 = year_num1 + 1
                    For j = year_num1 To Year1 - 1
                        expense(0, j) = num_y
                    Next
                End If
                If IsDBNull(DataView9(0)("施設割賦金")) Then
                    num_y = 0
                Else
                    num_y = DataView9(0)("施設割賦金")
                End If
                ' Row 1 holds 施設割賦金 for years 0 to Year4 - 1 and 0 after that.
                year_num1 = Year4 - 1
                For j = 0 To year_num1
                    expense(1, j) = num_y
                Next

                ' Row 2 uses three amounts: 公租公課1 for year 0, 公租公課2 for years 1 to 4, and 公租公課3
                ' from year 5 to the last year.
                If IsDBNull(DataView9(0)("公租公課1")) Then
                    num_y = 0
                Else
                    num_y = DataView9(0)("公租公課1")
                End If
                expense(2, 0) = num_y

                If IsDBNull(DataView9(0)("公租公課2")) Then
                    num_y = 0
                Else
                    num_y = DataView9(0)("公租公課2")
                End If
                For j = 1 To 4
                    expense(2, j) = num_y
                Next

                If IsDBNull(DataView9(0)("公租公課3")) Then
                    num_y = 0
                Else
                    num_y = DataView9(0)("公租公課3")
                End If
                For j = 5 To totalYear - 1
                    expense(2, j) = num_y
                Next
                ' Row 3 takes 修繕費1 to 修繕費5 for years 0 to 4 in turn, then 修繕費6 for each of years 5
                ' to 9 and 修繕費7 for every year from 10 on.
                If IsDBNull(DataView9(0)("修繕費1")) Then
                    expense(3, 0) = 0
                Else
                    expense(3, 0) = DataView9(0)("修繕費1")
                End If
                If IsDBNull(DataView9(0)("修繕費2")) Then
                    expense(3, 1) = 0
                Else
                    expense(3, 1) = DataView9(0)("修繕費2")
                End If
                If IsDBNull(DataView9(0)("修繕費3")) Then
                    expense(3, 2) = 0
                Else
                    expense(3, 2) = DataView9(0)("修繕費3")
                End If
                If IsDBNull(DataView9(0)("修繕費4")) Then
                    expense(3, 3) = 0
                Else
                    expense(3, 3) = DataView9(0)("修繕費4")
                End If
                If IsDBNull(DataView9(0)("修繕費5")) Then
                    expense(3, 4) = 0
                Else
                    expense(3, 4) = DataView9(0)("修繕費5")
                End If
                If IsDBNull(DataView9(0)("修繕費6")) Then
                    num_y = 0
                Else
                    num_y = DataView9(0)("修繕費6")
                End If
                For i = 5 To 9
                    expense(3, i) = num_y
                Next
                If IsDBNull(DataView9(0)("修繕費7")) Then
                    num_y = 0
                Else
                    num_y = DataView9(0)("修繕費7")
                End If
                For i = 10 To totalYear - 1
                    expense(3, i) = num_y
                Next
                ' Row 4 carries the same Kanrihi amount in every year.
                For i = 0 To totalYear - 1
                    expense(4, i) = Kanrihi
                Next

                ' Row 5 is the tax contained in the taxed amounts: y - y / (1 + rate) takes the
                ' tax back out, so with a rate of 10 an amount of 110 gives 110 - 100 = 10. Year 0
                ' also includes the tax in 住宅礼金. Every year uses the year-0 facility and parking
                ' rents together with that year's VAT(i) rate.
                For i = 0 To totalYear - 1
                    num_y = 0
                    If i = 0 Then
                        y = income(2, 0)
                        z = y / (1 + (Module1.VAT(0) * 0.01))
                        num_y = num_y + (y - z)
                    End If
                    y = income(3, 0)
                    z = y / (1 + (Module1.VAT(i) * 0.01))
                    num_y = num_y + (y - z)
                    y = income(6, 0)
                    z = y / (1 + (Module1.VAT(i) * 0.01))
                    num_y = num_y + (y - z)
                    expense(5, i) = num_y
                Next
                ' Row 6 is the yearly expense total over rows 0 to 5.
                For i = 0 To totalYear - 1
                    item = 0
                    For j = 0 To 5
                        item = item + expense(j, i)
                    Next
                    expense(6, i) = item
                Next
                For i = 0 To totalYear - 1
                    InExp(i) = income(8, i) - expense(6, i)
                Next
                ' fund accumulates the yearly balances: balances of 100, -30 and 50 give 100, 70
                ' and 120.
                fund(0) = InExp(0)
                For i = 1 To totalYear - 1
                    fund(i) = fund(i - 1) + InExp(i)
                Next
            End If
        End If

        ' Page k = num - 7 shows years pp to pp + y1For - 1, ten per page, with the last page cut
        ' at totalYear. For example, totalYear = 25 and num = 9 give k = 2, pp = 20, i0 = 30
        ' capped to 25, and y1For = 5 columns.
        k = num - 7
        pp = k * 10
        i0 = (k + 1) * 10
        If i0 > totalYear Then i0 = totalYear
        y1For = i0 - (k * 10)
        ' Each value is drawn right-aligned at x0 = 73 + 22 per column, so columns end at 73, 95,
        ' 117 and so on. Item rows start at 40 and step 7, and item values of zero are left blank.
        For i = 0 To 7
            yForNum = 40 + i * 7
            For j = 0 To y1For - 1
                If income(i, pp + j) <> 0 Then
                    x0 = j * 22 + 73
                    ns = String.Format(Module1.NumericFmt(3), income(i, pp + j))
                    Module1.DrawRightStr(e, ns, x0, yForNum, siz8, pnt8, col)
                End If
            Next
        Next
        ' The income total sits at 96, the row right below the eight items (40 + 8 * 7), and is
        ' printed even when it is zero.
        yForNum = 96
        For j = 0 To y1For - 1
            x0 = j * 22 + 73
            ns = String.Format(Module1.NumericFmt(3), income(8, pp + j))
            Module1.DrawRightStr(e, ns, x0, yForNum, siz8, pnt8, col)
        Next
        ' Expense items start at 103 and step 7, and zero values are left blank.
        For i = 0 To 5
            yForNum = 103 + i * 7
            For j = 0 To y1For - 1
                If expense(i, pp + j) <> 0 Then
                    x0 = j * 22 + 73
                    ns = String.Format(Module1.NumericFmt(3), expense(i, pp + j))
                    Module1.DrawRightStr(e, ns, x0, yForNum, siz8, pnt8, col)
                End If
            Next
        Next
        ' The expense total, balance and fund rows at 145, 152 and 159 follow 7 apart and are
        ' always printed, zeros included.
        yForNum = 145
        For j = 0 To y1For - 1
            x0 = j * 22 + 73
            ns = String.Format(Module1.NumericFmt(3), expense(6, pp + j))
            Module1.DrawRightStr(e, ns, x0, yForNum, siz8, pnt8, col)
        Next

        yForNum = 152
        For j = 0 To y1For - 1
            x0 = j * 22 + 73
            ns = String.Format(Module1.NumericFmt(3), InExp(pp + j))
            Module1.DrawRightStr(e, ns, x0, yForNum, siz8, pnt8, col)
        Next
        yForNum = 159
        For j = 0 To y1For - 1
            x0 = j * 22 + 73
            ns = String.Format(Module1.NumericFmt(3), fund(pp + j))
            Module1.DrawRightStr(e, ns, x0, yForNum, siz8, pnt8, col)
        Next

    End Sub

    ''' <summary>
    ''' Makes the menu items act as a single choice: all seven are cleared, then only the one
    ''' numbered n is checked. An n outside 1 to 7 leaves none checked.
    ''' </summary>
    Private Sub SetMenuItem(ByVal n As Integer)

        MenuItem1.Checked = False
        MenuItem2.Checked = False
        MenuItem3.Checked = False
        MenuItem4.Checked = False
        MenuItem5.Checked = False
        MenuItem6.Checked = False
        MenuItem7.Checked = False

        Select Case n
            Case 1
                MenuItem1.Checked = True
            Case 2
                MenuItem2.Checked = True
            Case 3
                MenuItem3.Checked = True
            Case 4
                MenuItem4.Checked = True
            Case 5
                MenuItem5.Checked = True
            Case 6
                MenuItem6.Checked = True
            Case 7
                MenuItem7.Checked = True
        End Select

    End Sub

End Class
