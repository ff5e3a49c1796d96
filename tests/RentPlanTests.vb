Imports System.Collections.Generic

' 1. 家賃等計画表, opened from the main window for the selected property.
Public Class RentPlanTests

    ''' <summary>Opens the form, acts on it and leaves with 戻る, answering the save prompt unless it is None.</summary>
    Private Sub WithRentPlan(ByVal main As FileManage, ByVal act As Action(Of RentPlan), ByVal answer As DialogResult)
        ' The form's own step always comes first and ends with 戻る (Button1). A reply to the save
        ' prompt is added only when an answer is given, so passing None adds no reply stage.
        Dim steps As New List(Of Stage) From {
            OnForm(Of RentPlan)(Sub(f)
                                    act(f)
                                    f.Button1.PerformClick()
                                End Sub)}
        If answer <> DialogResult.None Then steps.Add(Reply(answer))
        Run(Sub() main.MenuRentPlan.PerformClick(), steps.ToArray())
    End Sub

    <Fact>
    Public Sub HousingRowGivesItsAmountsAndTotals()
        Dim main As FileManage = MainWithProperty()
        Try
            WithRentPlan(main, Sub(f)
                                   Key(f.Number12, "50")
                                   Key(f.Number13, "10")
                                   Key(f.Number15, "100")
                                   Key(f.Number22, "40")
                                   Key(f.Number23, "2")
                                   Key(f.Number25, "80")
                                   Assert.Equal(2000D, f.Number14.Value)
                                   ' Number16 is units times monthly rent, 10 × 100 = 1000.
                                   ' Number17 is its yearly figure, 1000 × 12 = 12000.
                                   Assert.Equal(1000D, f.Number16.Value)
                                   Assert.Equal(12000D, f.Number17.Value)
                                   ' Number18 is three times the 1000 monthly amount, and Number19
                                   ' is once that amount.
                                   Assert.Equal(3000D, f.Number18.Value)
                                   Assert.Equal(1000D, f.Number19.Value)
                                   ' The totals add in the second row: 10 + 2 = 12 units and 1000
                                   ' + 2 × 80 = 1160 a month. From that, 1160 × 12 = 13920, 1160 ×
                                   ' 3 = 3480 and 1160 × 1 = 1160.
                                   Assert.Equal(12D, f.Number83.Value)
                                   Assert.Equal(1160D, f.Number86.Value)
                                   Assert.Equal(13920D, f.Number87.Value)
                                   Assert.Equal(3480D, f.Number88.Value)
                                   Assert.Equal(1160D, f.Number89.Value)
                               End Sub, DialogResult.No)
        Finally
            main.Close()
        End Try
    End Sub

    <Fact>
    Public Sub FacilityRowsUseTheCoefficientsTyped()
        Dim main As FileManage = MainWithProperty()
        Try
            WithRentPlan(main, Sub(f)
                                   Key(f.Number113, "50")
                                   Key(f.Number115, "100")
                                   Key(f.Number123, "50")
                                   Key(f.Number125, "100")
                                   ' Number103 and Number104 are coefficients for the facility
                                   ' rows. Number4 is the coefficient that the housing row's
                                   ' Number19 follows.
                                   Key(f.Number103, "6")
                                   Key(f.Number104, "5")
                                   Key(f.Number4, "2")
                                   Key(f.Number15, "100")
                                   Key(f.Number13, "1")
                                   Assert.Equal(2000D, f.Number114.Value)
                                   Assert.Equal(2000D, f.Number124.Value)
                                   ' With rent 100 on the first facility row, Number116 is 100 ×
                                   ' 12 = 1200, Number117 is 100 × 6 = 600 and Number118 is 100 ×
                                   ' 5 = 500.
                                   Assert.Equal(1200D, f.Number116.Value)
                                   Assert.Equal(600D, f.Number117.Value)
                                   Assert.Equal(500D, f.Number118.Value)
                                   ' Number156 to Number158 add up the two identical facility
                                   ' rows, giving twice 1200, 600 and 500.
                                   Assert.Equal(2400D, f.Number156.Value)
                                   Assert.Equal(1200D, f.Number157.Value)
                                   Assert.Equal(1000D, f.Number158.Value)
                                   ' The housing row's Number19 now follows Number4: 1 unit × 100
                                   ' × 2 = 200.
                                   Assert.Equal(200D, f.Number19.Value)
                               End Sub, DialogResult.No)
        Finally
            main.Close()
        End Try
    End Sub

    <Fact>
    Public Sub ParkingGivesItsTotals()
        Dim main As FileManage = MainWithProperty()
        Try
            WithRentPlan(main, Sub(f)
                                   Key(f.Number212, "10")
                                   Key(f.Number213, "3")
                                   Key(f.Number222, "5")
                                   Key(f.Number223, "2")
                                   Key(f.Number203, "2")
                                   ' For the first parking row, 10 × 3 = 30 a month, 30 × 12 = 360
                                   ' a year, and 30 × 2 = 60 using the coefficient in Number203.
                                   Assert.Equal(30D, f.Number214.Value)
                                   Assert.Equal(360D, f.Number215.Value)
                                   Assert.Equal(60D, f.Number216.Value)
                                   ' The totals add in the second row's 5 × 2 = 10: 3 + 2 = 5
                                   ' spaces, 30 + 10 = 40 a month, 40 × 12 = 480 and 40 × 2 = 80.
                                   Assert.Equal(5D, f.Number233.Value)
                                   Assert.Equal(40D, f.Number234.Value)
                                   Assert.Equal(480D, f.Number235.Value)
                                   Assert.Equal(80D, f.Number236.Value)
                               End Sub, DialogResult.No)
        Finally
            main.Close()
        End Try
    End Sub

    <Fact>
    Public Sub YesSavesAndTheReopenedFormShowsTheSameValues()
        Dim main As FileManage = MainWithProperty()
        Try
            WithRentPlan(main, Sub(f)
                                   Key(f.Edit11, "2LDK")
                                   Key(f.Number12, "50")
                                   Key(f.Number13, "10")
                                   Key(f.Number15, "100")
                                   Key(f.Number1, "2")
                                   Key(f.Number2, "3")
                                   Key(f.Number102, "4")
                                   Key(f.Number201, "5")
                                   Key(f.Number202, "6")
                                   ' RadioButton2 selects the setting that reads back as Tax_SW =
                                   ' 2 after SysLoad.
                                   f.RadioButton2.PerformClick()
                               End Sub, DialogResult.Yes)
            Assert.Equal("2LDK", Scalar("SELECT 住宅形式1 FROM TABLE1 WHERE [Index] = 1"))
            Assert.Equal(50.0, Scalar("SELECT 床面積1 FROM TABLE1 WHERE [Index] = 1"))
            ' 住宅家賃 holds the yearly figure, 10 × 100 × 12 = 12000. 住宅敷金 holds three months of the
            ' 1000 monthly rent.
            Assert.Equal(12000.0, Scalar("SELECT 住宅家賃 FROM TABLE9 WHERE [Index] = 1"))
            Assert.Equal(3000.0, Scalar("SELECT 住宅敷金 FROM TABLE9 WHERE [Index] = 1"))
            ' The five typed values are stored in order in 住宅年数, 住宅上げ幅, 施設上げ幅, 駐車場年数 and 駐車場上げ幅.
            Assert.Equal("2,3,4,5,6", Scalar("SELECT 住宅年数 || ',' || 住宅上げ幅 || ',' || 施設上げ幅 || ',' || 駐車場年数 || ',' || 駐車場上げ幅 FROM TABLE9 WHERE [Index] = 1"))
            ' Saving also writes a TABLE2 row for the property, even though no facility field was
            ' typed.
            Assert.Equal(1L, Scalar("SELECT COUNT(*) FROM TABLE2 WHERE [Index] = 1"))
            ' Tax_SW is zeroed first, so the 2 can only come back from SysLoad.
            Tax_SW = 0
            SysLoad()
            Assert.Equal(2, Tax_SW)

            Dim shown As Object = Nothing
            ' The form is reopened with no reply, because nothing is changed. Its values are
            ' joined into one string so a single assertion checks them.
            WithRentPlan(main, Sub(f) shown = f.Number87.Value & "," & f.Number12.Value & "," & f.Edit11.Text & "," & f.RadioButton2.Checked, DialogResult.None)
            Assert.Equal("12000,50,2LDK,True", shown)
        Finally
            main.Close()
        End Try
    End Sub

    <Fact>
    Public Sub NoSavesNothingAndAnEmptiedInputCountsAsNoValue()
        Dim main As FileManage = MainWithProperty()
        Try
            WithRentPlan(main, Sub(f)
                                   Key(f.Number12, "50")
                                   Key(f.Number13, "10")
                                   Key(f.Number15, "100")
                                   ' Emptying Number15 after it was typed must clear the figures
                                   ' derived from it.
                                   Key(f.Number15, "")
                                   Assert.Null(f.Number16.Value)
                                   ' An empty rent gives Number16 no value at all, while the total
                                   ' Number86 drops to 0 instead of going empty.
                                   Assert.Equal(0D, f.Number86.Value)
                                   Assert.Equal("", f.Number17.Text)
                               End Sub, DialogResult.No)
            ' No rows in TABLE1 or TABLE9 shows that answering No wrote nothing for the property.
            Assert.Equal(0L, Scalar("SELECT COUNT(*) FROM TABLE1"))
            Assert.Equal(0L, Scalar("SELECT COUNT(*) FROM TABLE9"))
        Finally
            main.Close()
        End Try
    End Sub
End Class
