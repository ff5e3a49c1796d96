Partial Class RentPlan
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Number16 is the product of Number15 and Number13, with a null in either counting as zero, so
    ''' an empty field gives zero instead of an error. Calc17, Calc18, Calc19 and Calc86 read
    ''' Number16.Value without checking it, so this must run first whenever Number13 or Number15
    ''' changes.
    ''' </summary>
    Private Sub Calc16()
        Dim tempd1 As Double
        Dim tempi1 As Integer
        If IsDBNull(Number13.Value) Then
            tempi1 = 0
        Else
            ' CInt rounds a fractional count to the nearest whole number before the multiply, with
            ' halves going to the even one: 2.5 becomes 2 and 3.5 becomes 4.
            tempi1 = CInt(Number13.Value)
        End If
        If IsDBNull(Number15.Value) Then
            tempd1 = 0
        Else
            tempd1 = CDbl(Number15.Value)
        End If
        ' With Number15 = 1200 and Number13 = 5, Number16 becomes 6000.
        Number16.Value = tempd1 * tempi1

        If Number16.Value = 0 Then
            Number16.Text = ""   '000または0をブランクにする
        End If
    End Sub

    ''' <summary>
    ''' Number17 is twelve times whatever Calc16 last stored in Number16, so 6000 gives 72000; a
    ''' stale Number16 gives a stale result here.
    ''' </summary>
    Private Sub Calc17()

        Number17.Value = Number16.Value * 12

        If Number17.Value = 0 Then
            Number17.Text = ""   '000または0をブランクにする
        End If

    End Sub

    ''' <summary>
    ''' Keisu01 is a factor shared by Calc18, Calc28, Calc38, Calc48, Calc58, Calc68 and Calc78, so
    ''' changing it needs all seven of them and then Calc88 to be run again.
    ''' </summary>
    Private Sub Calc18()

        Number18.Value = Number16.Value * Keisu01

        If Number18.Value = 0 Then
            Number18.Text = ""   '000または0をブランクにする
        End If

    End Sub

    ''' <summary>
    ''' Keisu02 plays the same part for the x9 fields as Keisu01 does for the x8 fields, and Calc89
    ''' totals the results.
    ''' </summary>
    Private Sub Calc19()

        Number19.Value = Number16.Value * Keisu02

        If Number19.Value = 0 Then
            Number19.Text = ""   '000または0をブランクにする
        End If

    End Sub

    ''' <summary>
    ''' Number24 is Number25 scaled by 1000 and divided by Number22, each null read as zero. With
    ''' Number25 = 1500 and Number22 = 30 the result is 50000.
    ''' </summary>
    Private Sub Calc24()
        Dim tempd1 As Double
        Dim tempd2 As Double
        If IsDBNull(Number22.Value) Then
            tempd2 = 0
        Else
            tempd2 = CDbl(Number22.Value)
        End If
        If IsDBNull(Number25.Value) Then
            tempd1 = 0
        Else
            tempd1 = CDbl(Number25.Value)
        End If

        ' Testing the divisor first means a zero or empty Number22 gives 0, which is then shown
        ' blank, rather than the infinity or NaN that Double division by zero produces.
        If tempd2 = 0 Then
            Number24.Value = 0
        Else
            Number24.Value = tempd1 * 1000 / tempd2

        End If


        If Number24.Value = 0 Then
            Number24.Text = ""   '000または0をブランクにする
        End If
    End Sub
    ''' <summary>
    ''' Calc26 repeats Calc16 for the second row: Number25 times the rounded count Number23 goes
    ''' into Number26. Number25 also feeds Calc24, so a change to it needs both methods.
    ''' </summary>
    Private Sub Calc26()
        Dim tempd1 As Double
        Dim tempi2 As Integer
        If IsDBNull(Number23.Value) Then
            tempi2 = 0
        Else
            tempi2 = CInt(Number23.Value)
        End If
        If IsDBNull(Number25.Value) Then
            tempd1 = 0
        Else
            tempd1 = CDbl(Number25.Value)
        End If
        Number26.Value = tempd1 * tempi2

        If Number26.Value = 0 Then
            Number26.Text = ""   '000または0をブランクにする
        End If
    End Sub

    ''' <summary>
    ''' Number27 is twelve times Number26 and relies on Calc26 having run first.
    ''' </summary>
    Private Sub Calc27()
        Number27.Value = Number26.Value * 12

        If Number27.Value = 0 Then
            Number27.Text = ""   '000または0をブランクにする
        End If
    End Sub
    ''' <summary>
    ''' Number28 uses the same Keisu01 factor as Number18, so the two rows stay on one scale.
    ''' </summary>
    Private Sub Calc28()
        Number28.Value = Number26.Value * Keisu01

        If Number28.Value = 0 Then
            Number28.Text = ""   '000または0をブランクにする
        End If
    End Sub
    ''' <summary>
    ''' Number29 scales Number26 by Keisu02 and feeds the Calc89 total.
    ''' </summary>
    Private Sub Calc29()
        Number29.Value = Number26.Value * Keisu02

        If Number29.Value = 0 Then
            Number29.Text = ""   '000または0をブランクにする
        End If
    End Sub
    ''' <summary>
    ''' Calc34 is the third-row copy of Calc24: Number35 times 1000 divided by Number32, with a zero
    ''' or null divisor giving 0.
    ''' </summary>
    Private Sub Calc34()
        Dim tempd1 As Double
        Dim tempd2 As Double
        If IsDBNull(Number32.Value) Then
            tempd2 = 0
        Else
            tempd2 = CDbl(Number32.Value)
        End If
        If IsDBNull(Number35.Value) Then
            tempd1 = 0
        Else
            tempd1 = CDbl(Number35.Value)
        End If

        If tempd2 = 0 Then
            Number34.Value = 0
        Else
            Number34.Value = tempd1 * 1000 / tempd2

        End If


        If Number34.Value = 0 Then
            Number34.Text = ""   '000または0をブランクにする
        End If
    End Sub

    ''' <summary>
    ''' Number36 is Number35 times the rounded count Number33; Calc37, Calc38, Calc39 and Calc86
    ''' read it afterwards.
    ''' </summary>
    Private Sub Calc36()
        Dim tempd1 As Double
        Dim tempi2 As Integer
        If IsDBNull(Number33.Value) Then
            tempi2 = 0
        Else
            tempi2 = CInt(Number33.Value)
        End If
        If IsDBNull(Number35.Value) Then
            tempd1 = 0
        Else
            tempd1 = CDbl(Number35.Value)
        End If
        Number36.Value = tempd1 * tempi2

        If Number36.Value = 0 Then
            Number36.Text = ""   '000または0をブランクにする
        End If
    End Sub

    ''' <summary>
    ''' Number37 is twelve times Number36, so it must follow Calc36.
    ''' </summary>
    Private Sub Calc37()
        Number37.Value = Number36.Value * 12

        If Number37.Value = 0 Then
            Number37.Text = ""   '000または0をブランクにする
        End If
    End Sub

    ''' <summary>
    ''' Number38 scales Number36 by the shared Keisu01 factor.
    ''' </summary>
    Private Sub Calc38()
        Number38.Value = Number36.Value * Keisu01

        If Number38.Value = 0 Then
            Number38.Text = ""   '000または0をブランクにする
        End If
    End Sub

    ''' <summary>
    ''' Number39 scales Number36 by the shared Keisu02 factor.
    ''' </summary>
    Private Sub Calc39()
        Number39.Value = Number36.Value * Keisu02

        If Number39.Value = 0 Then
            Number39.Text = ""   '000または0をブランクにする
        End If
    End Sub

    ''' <summary>
    ''' Calc44 applies the same ratio to the fourth row: Number45 times 1000 divided by Number42, or
    ''' 0 when Number42 is zero or null.
    ''' </summary>
    Private Sub Calc44()
        Dim tempd1 As Double
        Dim tempd2 As Double
        If IsDBNull(Number42.Value) Then
            tempd2 = 0
        Else
            tempd2 = CDbl(Number42.Value)
        End If
        If IsDBNull(Number45.Value) Then
            tempd1 = 0
        Else
            tempd1 = CDbl(Number45.Value)
        End If

        If tempd2 = 0 Then
            Number44.Value = 0
        Else
            Number44.Value = tempd1 * 1000 / tempd2

        End If


        If Number44.Value = 0 Then
            Number44.Text = ""   '000または0をブランクにする
        End If
    End Sub
    ''' <summary>
    ''' Number46 is Number45 times the rounded count Number43 and is the source for Calc47 to Calc49
    ''' and for the Calc86 total.
    ''' </summary>
    Private Sub Calc46()
        Dim tempd1 As Double
        Dim tempi2 As Integer
        If IsDBNull(Number43.Value) Then
            tempi2 = 0
        Else
            tempi2 = CInt(Number43.Value)
        End If
        If IsDBNull(Number45.Value) Then
            tempd1 = 0
        Else
            tempd1 = CDbl(Number45.Value)
        End If
        Number46.Value = tempd1 * tempi2

        If Number46.Value = 0 Then
            Number46.Text = ""   '000または0をブランクにする
        End If
    End Sub
    ''' <summary>
    ''' Number47 is twelve times Number46, so it must follow Calc46.
    ''' </summary>
    Private Sub Calc47()
        Number47.Value = Number46.Value * 12

        If Number47.Value = 0 Then
            Number47.Text = ""   '000または0をブランクにする
        End If
    End Sub

    ''' <summary>
    ''' Number48 scales Number46 by Keisu01.
    ''' </summary>
    Private Sub Calc48()
        Number48.Value = Number46.Value * Keisu01

        If Number48.Value = 0 Then
            Number48.Text = ""   '000または0をブランクにする
        End If
    End Sub

    ''' <summary>
    ''' Number49 scales Number46 by Keisu02.
    ''' </summary>
    Private Sub Calc49()
        Number49.Value = Number46.Value * Keisu02

        If Number49.Value = 0 Then
            Number49.Text = ""   '000または0をブランクにする
        End If
    End Sub
    ''' <summary>
    ''' Calc54 gives the fifth row its ratio, Number55 times 1000 over Number52, with the same guard
    ''' against a zero divisor.
    ''' </summary>
    Private Sub Calc54()
        Dim tempd1 As Double
        Dim tempd2 As Double
        If IsDBNull(Number52.Value) Then
            tempd2 = 0
        Else
            tempd2 = CDbl(Number52.Value)
        End If
        If IsDBNull(Number55.Value) Then
            tempd1 = 0
        Else
            tempd1 = CDbl(Number55.Value)
        End If

        If tempd2 = 0 Then
            Number54.Value = 0
        Else
            Number54.Value = tempd1 * 1000 / tempd2

        End If


        If Number54.Value = 0 Then
            Number54.Text = ""   '000または0をブランクにする
        End If
    End Sub
    ''' <summary>
    ''' Number56 is Number55 times the rounded count Number53; run it before Calc57 to Calc59.
    ''' </summary>
    Private Sub Calc56()
        Dim tempd1 As Double
        Dim tempi2 As Integer
        If IsDBNull(Number53.Value) Then
            tempi2 = 0
        Else
            tempi2 = CInt(Number53.Value)
        End If
        If IsDBNull(Number55.Value) Then
            tempd1 = 0
        Else
            tempd1 = CDbl(Number55.Value)
        End If
        Number56.Value = tempd1 * tempi2

        If Number56.Value = 0 Then
            Number56.Text = ""   '000または0をブランクにする
        End If
    End Sub
    ''' <summary>
    ''' Number57 is twelve times Number56, so it must follow Calc56.
    ''' </summary>
    Private Sub Calc57()
        Number57.Value = Number56.Value * 12

        If Number57.Value = 0 Then
            Number57.Text = ""   '000または0をブランクにする
        End If
    End Sub
    ''' <summary>
    ''' Number58 scales Number56 by Keisu01.
    ''' </summary>
    Private Sub Calc58()
        Number58.Value = Number56.Value * Keisu01

        If Number58.Value = 0 Then
            Number58.Text = ""   '000または0をブランクにする
        End If
    End Sub
    ''' <summary>
    ''' Number59 scales Number56 by Keisu02.
    ''' </summary>
    Private Sub Calc59()
        Number59.Value = Number56.Value * Keisu02

        If Number59.Value = 0 Then
            Number59.Text = ""   '000または0をブランクにする
        End If
    End Sub

    ''' <summary>
    ''' Calc64 is the sixth-row ratio, Number65 times 1000 divided by Number62, with a zero or null
    ''' Number62 giving 0.
    ''' </summary>
    Private Sub Calc64()
        Dim tempd1 As Double
        Dim tempd2 As Double
        If IsDBNull(Number62.Value) Then
            tempd2 = 0
        Else
            tempd2 = CDbl(Number62.Value)
        End If
        If IsDBNull(Number65.Value) Then
            tempd1 = 0
        Else
            tempd1 = CDbl(Number65.Value)
        End If

        If tempd2 = 0 Then
            Number64.Value = 0
        Else
            Number64.Value = tempd1 * 1000 / tempd2

        End If


        If Number64.Value = 0 Then
            Number64.Text = ""   '000または0をブランクにする
        End If
    End Sub
    ''' <summary>
    ''' Number66 is Number65 times the rounded count Number63 and feeds Calc67 to Calc69.
    ''' </summary>
    Private Sub Calc66()
        Dim tempd1 As Double
        Dim tempi2 As Integer
        If IsDBNull(Number63.Value) Then
            tempi2 = 0
        Else
            tempi2 = CInt(Number63.Value)
        End If
        If IsDBNull(Number65.Value) Then
            tempd1 = 0
        Else
            tempd1 = CDbl(Number65.Value)
        End If
        Number66.Value = tempd1 * tempi2

        If Number66.Value = 0 Then
            Number66.Text = ""   '000または0をブランクにする
        End If
    End Sub
    ''' <summary>
    ''' Number67 is twelve times Number66, so it must follow Calc66.
    ''' </summary>
    Private Sub Calc67()
        Number67.Value = Number66.Value * 12

        If Number67.Value = 0 Then
            Number67.Text = ""   '000または0をブランクにする
        End If
    End Sub
    ''' <summary>
    ''' Number68 scales Number66 by Keisu01.
    ''' </summary>
    Private Sub Calc68()
        Number68.Value = Number66.Value * Keisu01

        If Number68.Value = 0 Then
            Number68.Text = ""   '000または0をブランクにする
        End If
    End Sub
    ''' <summary>
    ''' Number69 scales Number66 by Keisu02.
    ''' </summary>
    Private Sub Calc69()
        Number69.Value = Number66.Value * Keisu02

        If Number69.Value = 0 Then
            Number69.Text = ""   '000または0をブランクにする
        End If
    End Sub
    ''' <summary>
    ''' Calc74 is the seventh-row ratio, Number75 times 1000 divided by Number72, with a zero or
    ''' null Number72 giving 0.
    ''' </summary>
    Private Sub Calc74()
        Dim tempd1 As Double
        Dim tempd2 As Double
        If IsDBNull(Number72.Value) Then
            tempd2 = 0
        Else
            tempd2 = CDbl(Number72.Value)
        End If
        If IsDBNull(Number75.Value) Then
            tempd1 = 0
        Else
            tempd1 = CDbl(Number75.Value)
        End If

        If tempd2 = 0 Then
            Number74.Value = 0
        Else
            Number74.Value = tempd1 * 1000 / tempd2

        End If


        If Number74.Value = 0 Then
            Number74.Text = ""   '000または0をブランクにする
        End If
    End Sub
    ''' <summary>
    ''' Number76 is Number75 times the rounded count Number73, the last of the seven row products
    ''' that Calc86 adds.
    ''' </summary>
    Private Sub Calc76()
        Dim tempd1 As Double
        Dim tempi2 As Integer
        If IsDBNull(Number73.Value) Then
            tempi2 = 0
        Else
            tempi2 = CInt(Number73.Value)
        End If
        If IsDBNull(Number75.Value) Then
            tempd1 = 0
        Else
            tempd1 = CDbl(Number75.Value)
        End If
        Number76.Value = tempd1 * tempi2

        If Number76.Value = 0 Then
            Number76.Text = ""   '000または0をブランクにする
        End If
    End Sub
    ''' <summary>
    ''' Number77 is twelve times Number76, so it must follow Calc76.
    ''' </summary>
    Private Sub Calc77()
        Number77.Value = Number76.Value * 12

        If Number77.Value = 0 Then
            Number77.Text = ""   '000または0をブランクにする
        End If
    End Sub
    ''' <summary>
    ''' Number78 scales Number76 by Keisu01.
    ''' </summary>
    Private Sub Calc78()
        Number78.Value = Number76.Value * Keisu01

        If Number78.Value = 0 Then
            Number78.Text = ""   '000または0をブランクにする
        End If
    End Sub
    ''' <summary>
    ''' Number79 scales Number76 by Keisu02.
    ''' </summary>
    Private Sub Calc79()
        Number79.Value = Number76.Value * Keisu02

        If Number79.Value = 0 Then
            Number79.Text = ""   '000または0をブランクにする
        End If
    End Sub

    ''' <summary>
    ''' Number83 is the sum of the seven row counts Number13 to Number73, each rounded by CInt with
    ''' a null counted as zero, so counts 5, 3 and five empty fields give 8. Unlike the row fields,
    ''' a zero total is not blanked and is shown as zero.
    ''' </summary>
    Private Sub Calc83()
        Dim temp(6) As Integer
        Dim I As Integer
        Dim tempsum As Integer
        If IsDBNull(Number13.Value) Then
            temp(0) = 0
        Else
            temp(0) = CInt(Number13.Value)
        End If
        If IsDBNull(Number23.Value) Then
            temp(1) = 0
        Else
            temp(1) = CInt(Number23.Value)
        End If
        If IsDBNull(Number33.Value) Then
            temp(2) = 0
        Else
            temp(2) = CInt(Number33.Value)
        End If
        If IsDBNull(Number43.Value) Then
            temp(3) = 0
        Else
            temp(3) = CInt(Number43.Value)
        End If
        If IsDBNull(Number53.Value) Then
            temp(4) = 0
        Else
            temp(4) = CInt(Number53.Value)
        End If
        If IsDBNull(Number63.Value) Then
            temp(5) = 0
        Else
            temp(5) = CInt(Number63.Value)
        End If
        If IsDBNull(Number73.Value) Then
            temp(6) = 0
        Else
            temp(6) = CInt(Number73.Value)
        End If
        tempsum = 0
        For I = 0 To 6
            tempsum = tempsum + temp(I)
        Next I
        Number83.Value = tempsum
    End Sub

    ''' <summary>
    ''' Number86 adds the seven row products Number16 to Number76. These are read with no null
    ''' check, so Calc16, Calc26 and the other row methods must have stored values first. Rows of
    ''' 6000 and 4000 with the rest zero give 10000.
    ''' </summary>
    Private Sub Calc86()
        Dim temp(6) As Double
        Dim I As Integer
        Dim tempsum As Double

        temp(0) = CDbl(Number16.Value)
        temp(1) = CDbl(Number26.Value)
        temp(2) = CDbl(Number36.Value)
        temp(3) = CDbl(Number46.Value)
        temp(4) = CDbl(Number56.Value)
        temp(5) = CDbl(Number66.Value)
        temp(6) = CDbl(Number76.Value)
        tempsum = 0
        For I = 0 To 6
            tempsum = tempsum + temp(I)
        Next I
        Number86.Value = tempsum
    End Sub
    ''' <summary>
    ''' Number87 totals the twelve-month fields. When every x7 field is current it equals twelve
    ''' times Number86: rows of 6000 and 4000 give 120000.
    ''' </summary>
    Private Sub Calc87()
        Dim temp(6) As Double
        Dim I As Integer
        Dim tempsum As Double

        temp(0) = CDbl(Number17.Value)
        temp(1) = CDbl(Number27.Value)
        temp(2) = CDbl(Number37.Value)
        temp(3) = CDbl(Number47.Value)
        temp(4) = CDbl(Number57.Value)
        temp(5) = CDbl(Number67.Value)
        temp(6) = CDbl(Number77.Value)
        tempsum = 0
        For I = 0 To 6
            tempsum = tempsum + temp(I)
        Next I
        Number87.Value = tempsum
    End Sub
    ''' <summary>
    ''' Number88 totals the Keisu01 column and depends on Calc18 to Calc78 having run after any
    ''' change to Keisu01.
    ''' </summary>
    Private Sub Calc88()
        Dim temp(6) As Double
        Dim I As Integer
        Dim tempsum As Double

        temp(0) = CDbl(Number18.Value)
        temp(1) = CDbl(Number28.Value)
        temp(2) = CDbl(Number38.Value)
        temp(3) = CDbl(Number48.Value)
        temp(4) = CDbl(Number58.Value)
        temp(5) = CDbl(Number68.Value)
        temp(6) = CDbl(Number78.Value)
        tempsum = 0
        For I = 0 To 6
            tempsum = tempsum + temp(I)
        Next I
        Number88.Value = tempsum
    End Sub
    ''' <summary>
    ''' Number89 totals the Keisu02 column in the same way from Number19 to Number79.
    ''' </summary>
    Private Sub Calc89()
        Dim temp(6) As Double
        Dim I As Integer
        Dim tempsum As Double

        temp(0) = CDbl(Number19.Value)
        temp(1) = CDbl(Number29.Value)
        temp(2) = CDbl(Number39.Value)
        temp(3) = CDbl(Number49.Value)
        temp(4) = CDbl(Number59.Value)
        temp(5) = CDbl(Number69.Value)
        temp(6) = CDbl(Number79.Value)
        tempsum = 0
        For I = 0 To 6
            tempsum = tempsum + temp(I)
        Next I
        Number89.Value = tempsum
    End Sub

    ''' <summary>
    ''' Calc114 uses the same ratio as the row methods above, Number115 times 1000 over Number113,
    ''' and yields 0 when Number113 is zero or null.
    ''' </summary>
    Private Sub Calc114()
        Dim tempd1 As Double
        Dim tempd2 As Double
        If IsDBNull(Number113.Value) Then
            tempd2 = 0
        Else
            tempd2 = CDbl(Number113.Value)
        End If
        If IsDBNull(Number115.Value) Then
            tempd1 = 0
        Else
            tempd1 = CDbl(Number115.Value)
        End If

        If tempd2 = 0 Then
            Number114.Value = 0
        Else
            Number114.Value = tempd1 * 1000 / tempd2

        End If


        If Number114.Value = 0 Then
            Number114.Text = ""   '000または0をブランクにする
        End If
    End Sub
    ''' <summary>
    ''' Number116 is twelve times Number115 itself. The lower section has no count field, so
    ''' Number115 and not a product is the base for Number116 to Number118, and each method reads it
    ''' again directly.
    ''' </summary>
    Private Sub Calc116()
        Dim tempd1 As Double
        If IsDBNull(Number115.Value) Then
            tempd1 = 0
        Else
            tempd1 = CDbl(Number115.Value)
        End If

        Number116.Value = tempd1 * 12

        If Number116.Value = 0 Then
            Number116.Text = ""   '000または0をブランクにする
        End If
    End Sub
    ''' <summary>
    ''' Keisu03 is the factor for this lower section, in the same place as Keisu01 in the upper
    ''' rows; with Number115 = 800 and Keisu03 = 2, Number117 is 1600.
    ''' </summary>
    Private Sub Calc117()
        Dim tempd1 As Double
        If IsDBNull(Number115.Value) Then
            tempd1 = 0
        Else
            tempd1 = CDbl(Number115.Value)
        End If

        Number117.Value = tempd1 * Keisu03

        If Number117.Value = 0 Then
            Number117.Text = ""   '000または0をブランクにする
        End If
    End Sub
    ''' <summary>
    ''' Keisu04 is the second factor for the lower section, applied to Number115 just as Keisu02 is
    ''' applied to the upper row products.
    ''' </summary>
    Private Sub Calc118()
        Dim tempd1 As Double
        If IsDBNull(Number115.Value) Then
            tempd1 = 0
        Else
            tempd1 = CDbl(Number115.Value)
        End If
        Number118.Value = tempd1 * Keisu04

        If Number118.Value = 0 Then
            Number118.Text = ""   '000または0をブランクにする
        End If
    End Sub

    ''' <summary>
    ''' Calc124 repeats Calc114 for the next line: Number125 times 1000 over Number123, or 0 when
    ''' Number123 is zero or null.
    ''' </summary>
    Private Sub Calc124()
        Dim tempd1 As Double
        Dim tempd2 As Double
        If IsDBNull(Number123.Value) Then
            tempd2 = 0
        Else
            tempd2 = CDbl(Number123.Value)
        End If
        If IsDBNull(Number125.Value) Then
            tempd1 = 0
        Else
            tempd1 = CDbl(Number125.Value)
        End If

        If tempd2 = 0 Then
            Number124.Value = 0
        Else
            Number124.Value = tempd1 * 1000 / tempd2

        End If


        If Number124.Value = 0 Then
            Number124.Text = ""   '000または0をブランクにする
        End If
    End Sub
    ''' <summary>
    ''' Number126 is twelve times Number125, read directly with a null counted as zero, so it does
    ''' not need any other method to run first.
    ''' </summary>
    Private Sub Calc126()
        Dim tempd1 As Double
        If IsDBNull(Number125.Value) Then
            tempd1 = 0
        Else
            tempd1 = CDbl(Number125.Value)
        End If
        Number126.Value = tempd1 * 12

        If Number126.Value = 0 Then
            Number126.Text = ""   '000または0をブランクにする
        End If
    End Sub
    ''' <summary>
    ''' Number127 scales Number125 by Keisu03, the same factor that Number117 uses.
    ''' </summary>
    Private Sub Calc127()
        Dim tempd1 As Double
        If IsDBNull(Number125.Value) Then
            tempd1 = 0
        Else
            tempd1 = CDbl(Number125.Value)
        End If
        Number127.Value = tempd1 * Keisu03

        If Number127.Value = 0 Then
            Number127.Text = ""   '000または0をブランクにする
        End If
    End Sub
    ''' <summary>
    ''' Number128 scales Number125 by Keisu04, so a change to Keisu04 needs both Calc118 and this
    ''' method to run again.
    ''' </summary>
    Private Sub Calc128()
        Dim tempd1 As Double
        If IsDBNull(Number125.Value) Then
            tempd1 = 0
        Else
            tempd1 = CDbl(Number125.Value)
        End If
        Number128.Value = tempd1 * Keisu04

        If Number128.Value = 0 Then
            Number128.Text = ""   '000または0をブランクにする
        End If
    End Sub


End Class
