Imports System.Collections.Generic

' 5. 公租公課計算表, opened from the main window for a property with floor areas in TABLE3.
Public Class TaxCalcTests

    ''' <summary>
    ''' Property 1 gets floor areas of 500 and 100 in TABLE3. withInputs adds the TABLE7 valuations
    ''' and rates; without it, the form opens with no inputs.
    ''' </summary>
    Private Function MainWithAreas(ByVal withInputs As Boolean) As FileManage
        StartMain().Close()
        Sql("INSERT INTO 物件Ｍ([Index], 物件名) VALUES (1, 'ビル1')",
            "INSERT INTO TABLE3([Index], 住宅延べ面積, 施設延べ面積) VALUES (1, 500, 100)")
        If withInputs Then
            Sql("INSERT INTO TABLE7([Index], 土地評価額, 土地税率, 住宅評価額, 住宅税率, 施設評価額, 施設税率, 戸数, 控除額, 住宅取得税率, 施設取得税率) " &
                "VALUES (1, 10000, 1.4, 100000, 1.4, 120000, 1.4, 10, 12000, 3, 4)")
        End If
        Return OpenMain()
    End Function

    ''' <summary>
    ''' The form's step ends with Button1, and a reply to the save prompt is added only when the
    ''' answer is not None.
    ''' </summary>
    Private Sub WithTaxCalc(ByVal main As FileManage, ByVal act As Action(Of TaxCalc), ByVal answer As DialogResult)
        Dim steps As New List(Of Stage) From {
            OnForm(Of TaxCalc)(Sub(f)
                                   act(f)
                                   f.Button1.PerformClick()
                               End Sub)}
        If answer <> DialogResult.None Then steps.Add(Reply(answer))
        Run(Sub() main.MenuTaxCalc.PerformClick(), steps.ToArray())
    End Sub

    <Fact>
    Public Sub TaxesAndYearlyTotalsFollowTheInputsAndFloorAreas()
        Dim main As FileManage = MainWithAreas(True)
        Try
            WithTaxCalc(main, Sub(f)
                                  ' Number4 shows TABLE3's housing floor area of 500.
                                  Assert.Equal(500D, f.Number4.Value)
                                  Assert.Equal(35D, f.Number3.Value)
                                  Assert.Equal(700D, f.Number7.Value)
                                  Assert.Equal(168D, f.Number11.Value)
                                  Assert.Equal(1496.4, CDbl(f.Number17.Value), 6)
                                  Assert.Equal(480D, f.Number21.Value)
                                  ' Number141 is Number17 plus Number21, 1496.4 + 480 = 1976.4.
                                  ' Number151 adds Number152 to that, 1976.4 + 469 = 2445.4.
                                  Assert.Equal(1976.4, CDbl(f.Number141.Value), 6)
                                  Assert.Equal(2445.4, CDbl(f.Number151.Value), 6)
                                  Assert.Equal(469D, f.Number152.Value)
                                  ' Number153 is the sum of Number7, Number11 and Number3: 700 +
                                  ' 168 + 35 = 903.
                                  Assert.Equal(903D, f.Number153.Value)
                                  ' Doubling the land rate from 1.4 to 2.8 takes the 35 to 70 in
                                  ' Number113 and raises Number153 by 35, to 938.
                                  Key(f.Number2, "2.8")
                                  Assert.Equal(70D, f.Number113.Value)
                                  Assert.Equal(938D, f.Number153.Value)
                              End Sub, DialogResult.No)
            ' Answering No leaves 公租公課1 in TABLE9 null.
            Assert.Null(Scalar("SELECT 公租公課1 FROM TABLE9 WHERE [Index] = 1"))
        Finally
            main.Close()
        End Try
    End Sub

    <Fact>
    Public Sub ADeductionAboveTheBaseLeavesTheHousingAcquisitionTaxOut()
        Dim main As FileManage = MainWithAreas(True)
        Try
            WithTaxCalc(main, Sub(f)
                                  ' A deduction of 6000000 turns Number17 negative, at -300.
                                  Key(f.Number14, "6000000")
                                  Assert.Equal(-300D, f.Number17.Value)
                                  ' The negative amount is left out rather than subtracted.
                                  ' Number141 is Number21's 480 alone, and Number151 is 480 + 469
                                  ' = 949.
                                  Assert.Equal(480D, f.Number141.Value)
                                  Assert.Equal(949D, f.Number151.Value)
                              End Sub, DialogResult.No)
        Finally
            main.Close()
        End Try
    End Sub

    <Fact>
    Public Sub YesStoresTheInputsAndTheTotals()
        ' With no TABLE7 row, the four inputs are typed into an empty form.
        Dim main As FileManage = MainWithAreas(False)
        Try
            WithTaxCalc(main, Sub(f)
                                  Key(f.Number1, "10000")
                                  Key(f.Number2, "1.4")
                                  Key(f.Number5, "100000")
                                  Key(f.Number6, "1.4")
                              End Sub, DialogResult.Yes)
            ' Answering Yes writes the typed inputs into TABLE7 for index 1.
            Assert.Equal(10000.0, Scalar("SELECT 土地評価額 FROM TABLE7 WHERE [Index] = 1"))
            Assert.Equal(1.4, Scalar("SELECT 住宅税率 FROM TABLE7 WHERE [Index] = 1"))
            ' SQLite's || turns the stored reals into text, so the three yearly totals 385, 385
            ' and 735 each read with ".0".
            Assert.Equal("385.0,385.0,735.0", Scalar("SELECT 公租公課1 || ',' || 公租公課2 || ',' || 公租公課3 FROM TABLE9 WHERE [Index] = 1"))
        Finally
            main.Close()
        End Try
    End Sub
End Class
