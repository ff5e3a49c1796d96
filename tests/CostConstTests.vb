Imports System.Collections.Generic

' 2. 概算工事費, opened from the main window for the selected property.
Public Class CostConstTests

    ''' <summary>
    ''' Opens CostConst from the main menu, runs act inside the form, then clicks Button1; an answer
    ''' other than None is queued as the reply to the save question that follows, and None queues no
    ''' reply.
    ''' </summary>
    Private Sub WithCostConst(ByVal main As FileManage, ByVal act As Action(Of CostConst), ByVal answer As DialogResult)
        Dim steps As New List(Of Stage) From {
            OnForm(Of CostConst)(Sub(f)
                                     act(f)
                                     f.Button1.PerformClick()
                                 End Sub)}
        If answer <> DialogResult.None Then steps.Add(Reply(answer))
        Run(Sub() main.MenuCostConst.PerformClick(), steps.ToArray())
    End Sub

    <Fact>
    Public Sub CostRowsGiveTotalsAndUnitPrices()
        Dim main As FileManage = MainWithProperty()
        Try
            WithCostConst(main, Sub(f)
                                    Key(f.Number2, "500")
                                    Key(f.Number3, "100")
                                    Key(f.Number12, "30000")
                                    Key(f.Number13, "5000")
                                    Key(f.Number22, "20000")
                                    Key(f.Number113, "1000")
                                    ' Traced sums and unit prices: Number4 = 500 + 100, Number14 =
                                    ' 30000 + 5000, Number122 = 30000 + 20000, Number123 = 5000 +
                                    ' 1000, Number124 = 50000 + 6000, Number132 = 50000 / 500,
                                    ' Number133 = 6000 / 100, and Number134 = 56000 / 600,
                                    ' compared to six places.
                                    Assert.Equal(600D, f.Number4.Value)
                                    Assert.Equal(35000D, f.Number14.Value)
                                    Assert.Equal(50000D, f.Number122.Value)
                                    Assert.Equal(6000D, f.Number123.Value)
                                    Assert.Equal(56000D, f.Number124.Value)
                                    Assert.Equal(100D, f.Number132.Value)
                                    Assert.Equal(60D, f.Number133.Value)
                                    Assert.Equal(56000D / 600D, CDec(f.Number134.Value), 6)
                                End Sub, DialogResult.No)
        Finally
            main.Close()
        End Try
    End Sub

    <Fact>
    Public Sub YesSavesTable3AndTheReopenedFormShowsIt()
        Dim main As FileManage = MainWithProperty()
        Try
            WithCostConst(main, Sub(f)
                                    Key(f.Number1, "12")
                                    Key(f.Number2, "500")
                                    Key(f.Number12, "30000")
                                    Key(f.Edit101, "外構工事費")
                                    Key(f.Number102, "700")
                                    Key(f.Edit15, "RC造")
                                End Sub, DialogResult.Yes)
            ' SQLite concatenation prints the values stored as reals with .0, so 500 shows as
            ' 500.0, while the count 12 stays an integer.
            Assert.Equal("12,500.0,30000.0,外構工事費,700.0,RC造", Scalar("SELECT 戸数 || ',' || 住宅延べ面積 || ',' || 住宅工事費1 || ',' || 工事項目10 || ',' || 住宅工事費10 || ',' || 備考1 FROM TABLE3 WHERE [Index] = 1"))
            Dim shown As String = Nothing
            ' The reopened form makes no edits and takes None, and Number122 shows 30000 + 700, so
            ' the extra item 工事項目10 counts toward the same total as Number12 and Number22.
            WithCostConst(main, Sub(f) shown = f.Number122.Value & "," & f.Edit101.Text, DialogResult.None)
            Assert.Equal("30700,外構工事費", shown)
        Finally
            main.Close()
        End Try
    End Sub

    <Fact>
    Public Sub NoSavesNothingAndAnEmptyCellCountsAsNoValue()
        Dim main As FileManage = MainWithProperty()
        Try
            WithCostConst(main, Sub(f)
                                    Key(f.Number12, "30000")
                                    Key(f.Number13, "5000")
                                    ' Clearing Number12 takes it out of every sum: Number14 keeps
                                    ' only 5000, Number122 falls to 0, and the unit price
                                    ' Number132 shows 0 instead of failing.
                                    Key(f.Number12, "")
                                    Assert.Equal(5000D, f.Number14.Value)
                                    Assert.Equal(0D, f.Number122.Value)
                                    Assert.Equal(0D, f.Number132.Value)
                                End Sub, DialogResult.No)
            ' No leaves TABLE3 without any row for the new property.
            Assert.Equal(0L, Scalar("SELECT COUNT(*) FROM TABLE3"))
        Finally
            main.Close()
        End Try
    End Sub
End Class
