' Lets the user set a count with Number100 and enter one value per index in controls Number1
' through Number50, then compares those entries with Calc_Year and VAT. Number100_ValueChanged
' stores the count in wCalc_Year and calls ScrInit when it differs from Calc_Year. CheckChange
' copies the active controls into wVAT and reports whether anything differs from Calc_Year and
' VAT. Both methods share wCalc_Year, so CheckChange reads as many controls as Number100 last set.
Partial Public Class SetTax
    Inherits System.Windows.Forms.Form

    Friend WithEvents Number100 As GrapeCity.Win.Input.Number

    ''' <summary>
    ''' Working count taken from Number100; it bounds which controls are copied and compared.
    ''' </summary>
    Private wCalc_Year As Integer
    ''' <summary>
    ''' Working copy of the on-screen values, indexed from zero; it must hold at least wCalc_Year
    ''' entries or the copy and compare steps go out of range.
    ''' </summary>
    Private wVAT() As Single

    ''' <summary>
    ''' Returns True only when the count and every active value match Calc_Year and VAT, so False
    ''' means the screen differs.
    ''' </summary>
    Private Function CheckChange() As Boolean

        ' A count mismatch sets False, but the copy below still runs, so wVAT is refreshed either
        ' way.
        Dim wFlg As Boolean = True
        If wCalc_Year <> Calc_Year Then
            wFlg = False
        End If

        ' Control NumberK feeds wVAT(K-1), and only when K is at most wCalc_Year; for a count of
        ' 3, only Number1 to Number3 fill indices 0 to 2.
        If wCalc_Year > 49 Then wVAT(49) = Number50.Value
        If wCalc_Year > 48 Then wVAT(48) = Number49.Value
        If wCalc_Year > 47 Then wVAT(47) = Number48.Value
        If wCalc_Year > 46 Then wVAT(46) = Number47.Value
        If wCalc_Year > 45 Then wVAT(45) = Number46.Value
        If wCalc_Year > 44 Then wVAT(44) = Number45.Value
        If wCalc_Year > 43 Then wVAT(43) = Number44.Value
        If wCalc_Year > 42 Then wVAT(42) = Number43.Value
        If wCalc_Year > 41 Then wVAT(41) = Number42.Value
        If wCalc_Year > 40 Then wVAT(40) = Number41.Value

        If wCalc_Year > 39 Then wVAT(39) = Number40.Value
        If wCalc_Year > 38 Then wVAT(38) = Number39.Value
        If wCalc_Year > 37 Then wVAT(37) = Number38.Value
        If wCalc_Year > 36 Then wVAT(36) = Number37.Value
        If wCalc_Year > 35 Then wVAT(35) = Number36.Value
        If wCalc_Year > 34 Then wVAT(34) = Number35.Value
        If wCalc_Year > 33 Then wVAT(33) = Number34.Value
        If wCalc_Year > 32 Then wVAT(32) = Number33.Value
        If wCalc_Year > 31 Then wVAT(31) = Number32.Value
        If wCalc_Year > 30 Then wVAT(30) = Number31.Value

        If wCalc_Year > 29 Then wVAT(29) = Number30.Value
        If wCalc_Year > 28 Then wVAT(28) = Number29.Value
        If wCalc_Year > 27 Then wVAT(27) = Number28.Value
        If wCalc_Year > 26 Then wVAT(26) = Number27.Value
        If wCalc_Year > 25 Then wVAT(25) = Number26.Value
        If wCalc_Year > 24 Then wVAT(24) = Number25.Value
        If wCalc_Year > 23 Then wVAT(23) = Number24.Value
        If wCalc_Year > 22 Then wVAT(22) = Number23.Value
        If wCalc_Year > 21 Then wVAT(21) = Number22.Value
        If wCalc_Year > 20 Then wVAT(20) = Number21.Value

        If wCalc_Year > 19 Then wVAT(19) = Number20.Value
        If wCalc_Year > 18 Then wVAT(18) = Number19.Value
        If wCalc_Year > 17 Then wVAT(17) = Number18.Value
        If wCalc_Year > 16 Then wVAT(16) = Number17.Value
        If wCalc_Year > 15 Then wVAT(15) = Number16.Value
        If wCalc_Year > 14 Then wVAT(14) = Number15.Value
        If wCalc_Year > 13 Then wVAT(13) = Number14.Value
        If wCalc_Year > 12 Then wVAT(12) = Number13.Value
        If wCalc_Year > 11 Then wVAT(11) = Number12.Value
        If wCalc_Year > 10 Then wVAT(10) = Number11.Value

        If wCalc_Year > 9 Then wVAT(9) = Number10.Value
        If wCalc_Year > 8 Then wVAT(8) = Number9.Value
        If wCalc_Year > 7 Then wVAT(7) = Number8.Value
        If wCalc_Year > 6 Then wVAT(6) = Number7.Value
        If wCalc_Year > 5 Then wVAT(5) = Number6.Value
        If wCalc_Year > 4 Then wVAT(4) = Number5.Value
        If wCalc_Year > 3 Then wVAT(3) = Number4.Value
        If wCalc_Year > 2 Then wVAT(2) = Number3.Value
        If wCalc_Year > 1 Then wVAT(1) = Number2.Value
        If wCalc_Year > 0 Then wVAT(0) = Number1.Value

        ' With a count of zero this loop does nothing, and the result rests only on the count
        ' check.
        For wCou As Integer = 0 To wCalc_Year - 1
            If wVAT(wCou) <> VAT(wCou) Then
                wFlg = False
                Exit For
            End If
        Next

        Return (wFlg)

    End Function

    Private Sub Number100_ValueChanged(sender As System.Object, e As System.EventArgs) Handles Number100.ValueChanged

        ' Each change to Number100 updates the count that CheckChange later reads.
        wCalc_Year = Number100.Value
        If wCalc_Year <> Calc_Year Then
            ScrInit()
        End If
    End Sub

End Class
