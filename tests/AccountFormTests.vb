Imports System.Collections.Generic

' 8. 収支試算表, opened from the main window for a property with rents, costs, loan terms and fees.
Public Class AccountFormTests

    ''' <summary>
    ''' Builds property ビル1 as row 1 with a loan of the given years in TABLE6 and, when asked, a
    ''' TABLE9 plan row with rents, deposits, instalments, taxes, repair costs and rent-increase
    ''' steps, then opens the main window on it.
    ''' </summary>
    Private Function MainWithPlan(ByVal years As Integer, ByVal withTable9 As Boolean) As FileManage
        StartMain().Close()
        Sql("INSERT INTO 物件Ｍ([Index], 物件名) VALUES (1, 'ビル1')",
            "INSERT INTO TABLE3([Index], 住宅工事費2) VALUES (1, 10000)",
            "INSERT INTO TABLE8([Index], 管理係数, 計上) VALUES (1, 1, 1)",
            "INSERT INTO TABLE6([Index], 返済年, 住宅返済年, 施設返済年) VALUES (1, " & years & ", 10, 10)")
        If withTable9 Then
            Sql("INSERT INTO TABLE9([Index], 住宅家賃, 住宅敷金, 住宅礼金, 施設賃貸料, 駐車場賃貸料, 住宅割賦金1, 住宅割賦金2, 施設割賦金, " &
                "公租公課1, 公租公課2, 公租公課3, 修繕費1, 修繕費2, 修繕費3, 修繕費4, 修繕費5, 修繕費6, 修繕費7, " &
                "住宅年数, 住宅上げ幅, 施設年数, 施設上げ幅, 駐車場年数, 駐車場上げ幅) " &
                "VALUES (1, 1200, 300, 100, 0, 0, 500, 400, 0, 50, 40, 60, 10, 10, 10, 10, 10, 10, 10, 2, 10, 3, 0, 3, 0)")
        End If
        Return OpenMain()
    End Function

    <Fact>
    Public Sub YearCellsBalanceAndFundFollowCalcBesideTheRowCaptions()
        Dim main As FileManage = MainWithPlan(20, True)
        Try
            Dim cells As New List(Of Object)
            Dim columns As Integer
            ' The cells are read as (row, column) pairs inside the form stage, and unlike the test
            ' below no Reply stage follows Button1, since TABLE9 already holds the plan row.
            Run(Sub() main.MenuAccountForm.PerformClick(),
                OnForm(Of AccountForm)(Sub(f)
                                           columns = f.Sheet1.MaxColumns
                                           For Each cell As Integer() In {New Integer() {0, 0}, New Integer() {0, 8}, New Integer() {0, 9}, New Integer() {0, 13},
                                                                         New Integer() {0, 15}, New Integer() {0, 16}, New Integer() {1, 17},
                                                                         New Integer() {2, 0}, New Integer() {2, 16}, New Integer() {2, 17}, New Integer() {10, 9}}
                                               cells.Add(f.Sheet1(cell(0), cell(1)).Value)
                                           Next
                                           cells.Add(f.Sheet1.Rows(0).HeaderCell.Value)
                                           cells.Add(f.Sheet1.Rows(17).HeaderCell.Value)
                                           f.Button1.PerformClick()
                                       End Sub))
            ' The values come in the order read above, followed by the captions of rows 0 and 17,
            ' where row 0 is the house rent and row 17 the carried-over fund.
            Assert.Equal(New Object() {1200.0, 1600.0, 500.0, 100.0, 660.0, 940.0, 1490.0, 1320.0, 670.0, 2160.0, 400.0, "住宅家賃", "繰り越し資金残"}, cells.ToArray())
            ' A 20-year loan still gives 30 columns, while the 40-year case below gives 40.
            Assert.Equal(30, columns)
        Finally
            main.Close()
        End Try
    End Sub

    <Fact>
    Public Sub ALongerLoanWidensTheSheetAndAPropertyWithoutTable9GetsOneOnSave()
        Dim main As FileManage = MainWithPlan(40, False)
        Try
            Dim columns As Integer
            Dim caption As String = Nothing
            Run(Sub() main.MenuAccountForm.PerformClick(),
                OnForm(Of AccountForm)(Sub(f)
                                           columns = f.Sheet1.MaxColumns
                                           ' Column headers are zero-based, so column 39 is the
                                           ' fortieth year.
                                           caption = f.Sheet1.ColumnHeaders(39, 0).Caption
                                           f.Button1.PerformClick()
                                       End Sub),
                Reply(DialogResult.Yes))
            Assert.Equal(40, columns)
            Assert.Equal("40年次", caption)
            ' The Yes reply to the question raised after Button1 creates exactly one TABLE9 row
            ' for property 1.
            Assert.Equal(1L, Scalar("SELECT COUNT(*) FROM TABLE9 WHERE [Index] = 1"))
        Finally
            main.Close()
        End Try
    End Sub
End Class
