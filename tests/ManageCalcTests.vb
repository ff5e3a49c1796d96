Imports System.Collections.Generic

' 7. 管理費計算, opened from the main window for a property with rents and costs.
Public Class ManageCalcTests

    ''' <summary>
    ''' Monthly rents are 100 × 10 + 80 × 5 = 1400 in TABLE1, with a facility rent of 50 and parking
    ''' of 10 × 5 + 5 × 2 = 60 in TABLE2; TABLE8 gives a coefficient of 3 and sets 計上.
    ''' </summary>
    Private Function MainWithRentsAndCosts() As FileManage
        StartMain().Close()
        Sql("INSERT INTO 物件Ｍ([Index], 物件名) VALUES (1, 'ビル1')",
            "INSERT INTO TABLE3([Index], 住宅工事費2, 施設工事費5, 住宅工事費3) VALUES (1, 10000, 2000, 500)",
            "INSERT INTO TABLE1([Index], 戸当たり家賃1, 戸数1, 戸当たり家賃2, 戸数2) VALUES (1, 100, 10, 80, 5)",
            "INSERT INTO TABLE2([Index], 賃貸料1, 普通車賃貸料, 普通車台数, 軽自動車賃貸料, 軽自動車台数) VALUES (1, 50, 10, 5, 5, 2)",
            "INSERT INTO TABLE8([Index], 管理係数, 計上) VALUES (1, 3, 1)")
        Return OpenMain()
    End Function

    ''' <summary>
    ''' act runs while ManageCalc is open and Button1 follows, and a reply stage is queued only for
    ''' an answer other than None.
    ''' </summary>
    Private Sub WithManageCalc(ByVal main As FileManage, ByVal act As Action(Of ManageCalc), ByVal answer As DialogResult)
        Dim steps As New List(Of Stage) From {
            OnForm(Of ManageCalc)(Sub(f)
                                      act(f)
                                      f.Button1.PerformClick()
                                  End Sub)}
        If answer <> DialogResult.None Then steps.Add(Reply(answer))
        Run(Sub() main.MenuManageCalc.PerformClick(), steps.ToArray())
    End Sub

    <Fact>
    Public Sub EachRowGivesItsBaseAndFeeAndACoefficientChangesItsRowOnly()
        Dim main As FileManage = MainWithRentsAndCosts()
        Try
            WithManageCalc(main, Sub(f)
                                     ' The bases are yearly: Number21 = 1400 × 12, Number31 = 50 ×
                                     ' 12 and Number41 = 60 × 12, while Number11 = 12000 equals
                                     ' 10000 + 2000, and Number13 is 3 % of 12000 = 360.
                                     Assert.Equal(12000D, f.Number11.Value)
                                     Assert.Equal(360D, f.Number13.Value)
                                     Assert.Equal(16800D, f.Number21.Value)
                                     Assert.Equal(600D, f.Number31.Value)
                                     Assert.Equal(720D, f.Number41.Value)
                                     ' CheckBox10 follows TABLE8's 計上, and CheckBox20 is clear
                                     ' because 家賃計上 is not set.
                                     Assert.True(f.CheckBox10.Checked)
                                     Assert.False(f.CheckBox20.Checked)
                                     ' A coefficient of 5 on the rent row gives 16800 × 5 / 100 =
                                     ' 840 and leaves the other rows alone, and emptying it gives
                                     ' 0.
                                     Key(f.Number22, "5")
                                     Assert.Equal(840D, f.Number23.Value)
                                     Assert.Equal(360D, f.Number13.Value)
                                     Assert.Equal(0D, f.Number33.Value)
                                     Key(f.Number22, "")
                                     Assert.Equal(0D, f.Number23.Value)
                                 End Sub, DialogResult.No)
            ' No leaves the rent coefficient NULL in TABLE1.
            Assert.Equal(DBNull.Value, Scalar("SELECT 家賃収入管理係数 FROM TABLE1 WHERE [Index] = 1"))
        Finally
            main.Close()
        End Try
    End Sub

    <Fact>
    Public Sub YesStoresCoefficientsAndFlagsAndTheReopenedFormShowsThem()
        Dim main As FileManage = MainWithRentsAndCosts()
        Try
            WithManageCalc(main, Sub(f)
                                     ' The flags are set directly on the check boxes, while the
                                     ' coefficients are keyed.
                                     f.CheckBox10.Checked = False
                                     f.CheckBox20.Checked = True
                                     Key(f.Number32, "4")
                                     Key(f.Number42, "2.5")
                                 End Sub, DialogResult.Yes)
            ' Yes stores the flags as 0 and 1, and the facility and parking coefficients go into
            ' TABLE2.
            Assert.Equal(0L, Scalar("SELECT 計上 FROM TABLE8 WHERE [Index] = 1"))
            Assert.Equal(1L, Scalar("SELECT 家賃計上 FROM TABLE1 WHERE [Index] = 1"))
            Assert.Equal(4.0, Scalar("SELECT 施設賃貸料管理係数 FROM TABLE2 WHERE [Index] = 1"))
            Assert.Equal(2.5, Scalar("SELECT 駐車場賃貸料管理係数 FROM TABLE2 WHERE [Index] = 1"))
            Dim shown As String = Nothing
            WithManageCalc(main, Sub(f) shown = f.CheckBox10.Checked & "," & f.CheckBox20.Checked & "," & f.Number33.Value, DialogResult.None)
            ' On reopening, Number33 = 600 × 4 / 100 = 24 from the stored coefficient.
            Assert.Equal("False,True,24", shown)
        Finally
            main.Close()
        End Try
    End Sub
End Class
