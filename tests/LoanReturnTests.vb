Imports System.Collections.Generic

' 4. 割賦償還金計算表, opened from the main window for a property with costs in TABLE3 and TABLE5.
Public Class LoanReturnTests

    ''' <summary>
    ''' Property 1 gets house costs of 10000, 5000 and 1000 and a facility cost of 2000 in TABLE3,
    ''' plus an amount of 3000 in TABLE5, but no TABLE6 terms.
    ''' </summary>
    Private Function MainWithCosts() As FileManage
        StartMain().Close()
        Sql("INSERT INTO 物件Ｍ([Index], 物件名) VALUES (1, 'ビル1')",
            "INSERT INTO TABLE3([Index], 住宅工事費1, 住宅工事費2, 住宅工事費10, 施設工事費1) VALUES (1, 10000, 5000, 1000, 2000)",
            "INSERT INTO TABLE5([Index], 金額1) VALUES (1, 3000)")
        Return OpenMain()
    End Function

    ''' <summary>
    ''' act runs while LoanReturn is open and Button1 follows, and a reply stage is added only for
    ''' an answer other than None.
    ''' </summary>
    Private Sub WithLoanReturn(ByVal main As FileManage, ByVal act As Action(Of LoanReturn), ByVal answer As DialogResult)
        Dim steps As New List(Of Stage) From {
            OnForm(Of LoanReturn)(Sub(f)
                                      act(f)
                                      f.Button1.PerformClick()
                                  End Sub)}
        If answer <> DialogResult.None Then steps.Add(Reply(answer))
        Run(Sub() main.MenuLoanReturn.PerformClick(), steps.ToArray())
    End Sub

    <Fact>
    Public Sub PrincipalsAndRepaymentsComeFromTheCostsYearsAndRates()
        Dim main As FileManage = MainWithCosts()
        Try
            WithLoanReturn(main, Sub(f)
                                     ' Number101 = 10000 + 5000 + 1000 and Number102 = 2000 come
                                     ' from TABLE3, and Number103 = 3000 comes from TABLE5;
                                     ' Number113 and Number114 are those principals times 1.008
                                     ' (16000 × 1.008 = 16128, 2000 × 1.008 = 2016).
                                     Assert.Equal(16000D, f.Number101.Value)
                                     Assert.Equal(2000D, f.Number102.Value)
                                     Assert.Equal(3000D, f.Number103.Value)
                                     Assert.Equal(16128D, f.Number113.Value)
                                     Assert.Equal(2016D, f.Number114.Value)
                                     Key(f.Number1, "20")
                                     Key(f.Number3, "2.5")
                                     ' Number13 is the level monthly payment per 1,000,000 at 2.5
                                     ' % a year over 20 × 12 = 240 months, and Number17 scales it
                                     ' to the 16128 principal and to twelve months.
                                     Dim factor As Double = 1000000 * 0.025 / 12 / (1 - (1 + 0.025 / 12) ^ (-240))
                                     Assert.Equal(factor, CDbl(f.Number13.Value), 6)
                                     Assert.Equal(16128 * factor / 1000000 * 12, CDbl(f.Number17.Value), 6)
                                     ' The other two repayment rows are already positive before
                                     ' any of their inputs are keyed.
                                     Assert.True(CDbl(f.Number27.Value) > 0)
                                     Assert.True(CDbl(f.Number37.Value) > 0)
                                 End Sub, DialogResult.No)
        Finally
            main.Close()
        End Try
    End Sub

    <Fact>
    Public Sub YesStoresResultsAndInputsAndAZeroRateLeavesTheRow()
        Dim main As FileManage = MainWithCosts()
        Try
            Dim before As Object = Nothing
            WithLoanReturn(main, Sub(f)
                                     ' Setting Number7 to 0 keeps Number37 at the value computed
                                     ' for 2 %, and 2 is keyed back before saving.
                                     Key(f.Number6, "15")
                                     Key(f.Number7, "2")
                                     before = f.Number37.Value
                                     Key(f.Number7, "0")
                                     Assert.Equal(before, f.Number37.Value)
                                     Key(f.Number7, "2")
                                 End Sub, DialogResult.Yes)
            ' Yes writes the keyed term and rate into TABLE6 and the repayment into TABLE9, and
            ' the house repayment is stored as well although nothing was keyed for it.
            Assert.Equal(15L, Scalar("SELECT 施設返済年 FROM TABLE6 WHERE [Index] = 1"))
            Assert.Equal(2.0, Scalar("SELECT 施設金利 FROM TABLE6 WHERE [Index] = 1"))
            Assert.Equal(CDbl(before), CDbl(Scalar("SELECT 施設割賦金 FROM TABLE9 WHERE [Index] = 1")), 6)
            Assert.True(CDbl(Scalar("SELECT 住宅割賦金1 FROM TABLE9 WHERE [Index] = 1")) > 0)
            Dim shown As Object = Nothing
            WithLoanReturn(main, Sub(f) shown = f.Number6.Value & "," & f.Number7.Value, DialogResult.None)
            Assert.Equal("15,2", shown)
        Finally
            main.Close()
        End Try
    End Sub

    <Fact>
    Public Sub ATermAloneRecalculatesTheRepaymentsThatYesSaves()
        Dim main As FileManage = MainWithCosts()
        Try
            ' The stored terms are a 25-year house loan at 2.5 % and a 15-year facility loan at 2
            ' %.
            Sql("INSERT INTO TABLE6([Index], 返済年, 住宅金利1, 施設返済年, 施設金利) VALUES (1, 25, 2.5, 15, 2)")
            Dim shown As New List(Of Double)
            WithLoanReturn(main, Sub(f)
                                     ' Only the terms are keyed, so each repayment is recomputed
                                     ' with its stored rate: 30 years gives 360 months for the
                                     ' house, and 20 years gives 240 months for the facility.
                                     Key(f.Number1, "30")
                                     Key(f.Number6, "20")
                                     shown.Add(CDbl(f.Number17.Value))
                                     shown.Add(CDbl(f.Number37.Value))
                                 End Sub, DialogResult.Yes)
            Dim house As Double = 16128 * 0.025 / 12 / (1 - (1 + 0.025 / 12) ^ (-360)) * 12
            Dim equipment As Double = 2016 * 0.02 / 12 / (1 - (1 + 0.02 / 12) ^ (-240)) * 12
            Assert.Equal(house, shown(0), 6)
            Assert.Equal(equipment, shown(1), 6)
            Assert.Equal(house, CDbl(Scalar("SELECT 住宅割賦金1 FROM TABLE9 WHERE [Index] = 1")), 6)
            Assert.Equal(equipment, CDbl(Scalar("SELECT 施設割賦金 FROM TABLE9 WHERE [Index] = 1")), 6)
        Finally
            main.Close()
        End Try
    End Sub
End Class
