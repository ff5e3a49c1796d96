' Computes the derived cells of the rent table on the RentPlan form and lets the Up and Down arrow
' keys move focus between cells of the same column. Rows 13x and 14x each turn a monthly amount
' and a divisor into a per-unit figure, a ×12 figure and figures scaled by Keisu03 and Keisu04.
' Cells 155–158 total these per column. Rows 21x and 22x multiply two inputs and scale the product
' by 12 and Keisu05, and cells 233–236 add the two rows together. The Calc routines share state
' only through the form's controls and Keisu fields, so a total is current only if the row
' routines it reads have run before it.
Partial Public Class RentPlan
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Rent per m² of this row in 円: the rent (千円) × 1000 divided by the floor area, for
    ''' example 100 / 50 m² = 2,000. An empty input counts as zero.
    ''' </summary>
    Private Sub Calc134()
        Dim MorT_zandaka As Double
        Dim Konpartment_MorT As Double

        If IsDBNull(Number133.Value) Then
            MorT_zandaka = 0
        Else
            MorT_zandaka = CDbl(Number133.Value)
        End If

        If IsDBNull(Number135.Value) Then
            Konpartment_MorT = 0
        Else
            Konpartment_MorT = CDbl(Number135.Value)
        End If


        ' Without this guard a blank or zero divisor with a non-zero amount would give Infinity,
        ' since Double division by zero does not throw, and that value would be written to the
        ' cell.
        If MorT_zandaka = 0 Then
            Number134.Value = 0
        Else
            Number134.Value = Konpartment_MorT * 1000 / MorT_zandaka
        End If

        ' A zero result, including the divisor-is-zero case above, has its Text cleared rather
        ' than left showing 0.
        If Number134.Value = 0 Then
            Number134.Text = ""
        End If

    End Sub

    ''' <summary>
    ''' Yearly figure for row 13x: the monthly amount in Number135 × 12, for example 85 → 1,020. A
    ''' blank input gives 0, and the cell's text is then cleared.
    ''' </summary>
    Private Sub Calc136()
        Dim Konpartment_MorT As Double

        If IsDBNull(Number135.Value) Then
            Konpartment_MorT = 0
        Else
            Konpartment_MorT = CDbl(Number135.Value)
        End If

        Number136.Value = Konpartment_MorT * 12

        If Number136.Value = 0 Then
            Number136.Text = ""
        End If

    End Sub

    Private Sub Calc137()
        Dim Konpartment_MorT As Double

        If IsDBNull(Number135.Value) Then
            Konpartment_MorT = 0
        Else
            Konpartment_MorT = CDbl(Number135.Value)
        End If


        ' Keisu03 is a form-level multiplier that is not set here, so this result reflects
        ' whatever Keisu03 holds when the routine runs.
        Number137.Value = Konpartment_MorT * Keisu03
        If Number137.Value = 0 Then
            Number137.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Same step as Calc137, but it scales Number135 by Keisu04 and writes the result to Number138.
    ''' Calc158 later reads Number138 for its total.
    ''' </summary>
    Private Sub Calc138()
        Dim Konpartment_MorT As Double

        If IsDBNull(Number135.Value) Then
            Konpartment_MorT = 0
        Else
            Konpartment_MorT = CDbl(Number135.Value)
        End If


        Number138.Value = Konpartment_MorT * Keisu04
        If Number138.Value = 0 Then
            Number138.Text = ""
        End If
    End Sub
    ''' <summary>
    ''' Same per-m² rent, yearly and multi-year steps as row 13x, applied to the inputs Number143 and
    ''' Number145.
    ''' </summary>
    Private Sub Calc144()
        Dim MorT_zandaka As Double
        Dim Konpartment_MorT As Double

        If IsDBNull(Number143.Value) Then
            MorT_zandaka = 0
        Else
            MorT_zandaka = CDbl(Number143.Value)
        End If

        If IsDBNull(Number145.Value) Then
            Konpartment_MorT = 0
        Else
            Konpartment_MorT = CDbl(Number145.Value)
        End If


        ' Worked case: Number145 = 90 and Number143 = 30 give 90 × 1000 / 30 = 3,000. A blank
        ' Number143 gives 0, and Number144's text is cleared below.
        If MorT_zandaka = 0 Then
            Number144.Value = 0
        Else
            Number144.Value = Konpartment_MorT * 1000 / MorT_zandaka
        End If

        If Number144.Value = 0 Then
            Number144.Text = ""
        End If

    End Sub

    ''' <summary>
    ''' Row 14x counterpart of Calc136: Number145 × 12 goes into Number146, and Calc156 reads
    ''' Number146.
    ''' </summary>
    Private Sub Calc146()
        Dim Konpartment_MorT As Double

        If IsDBNull(Number145.Value) Then
            Konpartment_MorT = 0
        Else
            Konpartment_MorT = CDbl(Number145.Value)
        End If

        Number146.Value = Konpartment_MorT * 12

        If Number146.Value = 0 Then
            Number146.Text = ""
        End If

    End Sub

    ''' <summary>
    ''' Row 14x counterpart of Calc137, using the same Keisu03 multiplier, so rows 13x and 14x
    ''' always scale by the same factor.
    ''' </summary>
    Private Sub Calc147()
        Dim Konpartment_MorT As Double

        If IsDBNull(Number145.Value) Then
            Konpartment_MorT = 0
        Else
            Konpartment_MorT = CDbl(Number145.Value)
        End If


        Number147.Value = Konpartment_MorT * Keisu03
        If Number147.Value = 0 Then
            Number147.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Row 14x counterpart of Calc138. Its result in Number148 is one of the four terms Calc158
    ''' adds.
    ''' </summary>
    Private Sub Calc148()
        Dim Konpartment_MorT As Double

        If IsDBNull(Number145.Value) Then
            Konpartment_MorT = 0
        Else
            Konpartment_MorT = CDbl(Number145.Value)
        End If


        Number148.Value = Konpartment_MorT * Keisu04
        If Number148.Value = 0 Then
            Number148.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Totals the four monthly input cells of rows 11x–14x. Each blank (DBNull) cell counts as 0,
    ''' so an all-blank column gives 0.
    ''' </summary>
    Private Sub Calc155()
        Dim Konpartment_Mdate(3) As Double
        Dim i As Integer, Kei As Double

        '１年目の月次支払額の合計
        If IsDBNull(Number115.Value) Then
            Konpartment_Mdate(0) = 0
        Else
            Konpartment_Mdate(0) = CDbl(Number115.Value)
        End If

        If IsDBNull(Number125.Value) Then
            Konpartment_Mdate(1) = 0
        Else
            Konpartment_Mdate(1) = CDbl(Number125.Value)
        End If

        If IsDBNull(Number135.Value) Then
            Konpartment_Mdate(2) = 0
        Else
            Konpartment_Mdate(2) = CDbl(Number135.Value)
        End If

        If IsDBNull(Number145.Value) Then
            Konpartment_Mdate(3) = 0
        Else
            Konpartment_Mdate(3) = CDbl(Number145.Value)
        End If

        ' Adds the four values in order; for example 100 + 80 + 0 + 50 = 230.
        Kei = 0
        For i = 0 To 3
            Kei = Kei + Konpartment_Mdate(i)
        Next

        ' This total is not blanked when it is zero, so a zero sum is written as a value, unlike
        ' the per-row cells.
        Number155.Value = Kei

    End Sub

    ''' <summary>
    ''' Sums the ×12 cells of the four rows. Calc136 and Calc146 must run first, or this adds stale
    ''' values. These cells are read with CDbl directly, without the DBNull check that Calc155 uses.
    ''' </summary>
    Private Sub Calc156()
        Dim Konpartment_Mdate(3) As Double
        Dim i As Integer, Kei As Double

        'Ｎ年目の月次支払額の合計
        Konpartment_Mdate(0) = CDbl(Number116.Value)
        Konpartment_Mdate(1) = CDbl(Number126.Value)
        Konpartment_Mdate(2) = CDbl(Number136.Value)
        Konpartment_Mdate(3) = CDbl(Number146.Value)

        Kei = 0
        For i = 0 To 3
            Kei = Kei + Konpartment_Mdate(i)
        Next

        Number156.Value = Kei

    End Sub

    ''' <summary>
    ''' Sums the Keisu03-scaled cells of the four rows. Number137 and Number147 come from Calc137
    ''' and Calc147, which must run before this routine.
    ''' </summary>
    Private Sub Calc157()
        Dim Konpartment_Mdate(3) As Double
        Dim i As Integer, Kei As Double

        'Ｎ年目の月次支払額の合計
        Konpartment_Mdate(0) = CDbl(Number117.Value)
        Konpartment_Mdate(1) = CDbl(Number127.Value)
        Konpartment_Mdate(2) = CDbl(Number137.Value)
        Konpartment_Mdate(3) = CDbl(Number147.Value)

        Kei = 0
        For i = 0 To 3
            Kei = Kei + Konpartment_Mdate(i)
        Next

        Number157.Value = Kei

    End Sub

    ''' <summary>
    ''' Sums the Keisu04-scaled cells. Number138 and Number148 are written by Calc138 and Calc148,
    ''' so those routines must run before this one.
    ''' </summary>
    Private Sub Calc158()
        Dim Konpartment_Mdate(3) As Double
        Dim i As Integer, Kei As Double

        'Ｎ年目の月次支払額の合計
        Konpartment_Mdate(0) = CDbl(Number118.Value)
        Konpartment_Mdate(1) = CDbl(Number128.Value)
        Konpartment_Mdate(2) = CDbl(Number138.Value)
        Konpartment_Mdate(3) = CDbl(Number148.Value)

        Kei = 0
        For i = 0 To 3
            Kei = Kei + Konpartment_Mdate(i)
        Next

        Number158.Value = Kei

    End Sub
    ''' <summary>
    ''' First cell of row 21x: the product of Number212 and Number213. A blank in either input
    ''' counts as 0, which makes the product 0.
    ''' </summary>
    Private Sub Calc214()
        Dim MorT_zandaka As Double
        Dim Konpartment_MorT As Double

        If IsDBNull(Number212.Value) Then
            MorT_zandaka = 0
        Else
            MorT_zandaka = CDbl(Number212.Value)
        End If

        If IsDBNull(Number213.Value) Then
            Konpartment_MorT = 0
        Else
            Konpartment_MorT = CDbl(Number213.Value)
        End If


        ' For example 3 × 5,000 = 15,000. Calc215 and Calc216 read this cell, so this routine has
        ' to run before them.
        Number214.Value = MorT_zandaka * Konpartment_MorT

        If Number214.Value = 0 Then
            Number214.Text = ""
        End If

    End Sub
    ''' <summary>
    ''' Reads the product already stored in Number214 rather than recomputing it, so it follows
    ''' Calc214. For example 15,000 × 12 = 180,000.
    ''' </summary>
    Private Sub Calc215()

        Number215.Value = Number214.Value * 12

        If Number215.Value = 0 Then
            Number215.Text = ""
        End If

    End Sub
    ''' <summary>
    ''' Scales the row 21x product by Keisu05, a form-level factor that row 22x also uses in
    ''' Calc226.
    ''' </summary>
    Private Sub Calc216()

        Number216.Value = Number214.Value * Keisu05

        If Number216.Value = 0 Then
            Number216.Text = ""
        End If

    End Sub
    ''' <summary>
    ''' Row 22x counterpart of Calc214: Number222 × Number223, with blanks counted as 0 and a zero
    ''' result shown empty.
    ''' </summary>
    Private Sub Calc224()
        Dim MorT_zandaka As Double
        Dim Konpartment_MorT As Double

        If IsDBNull(Number222.Value) Then
            MorT_zandaka = 0
        Else
            MorT_zandaka = CDbl(Number222.Value)
        End If

        If IsDBNull(Number223.Value) Then
            Konpartment_MorT = 0
        Else
            Konpartment_MorT = CDbl(Number223.Value)
        End If

        Number224.Value = MorT_zandaka * Konpartment_MorT

        If Number224.Value = 0 Then
            Number224.Text = ""
        End If

    End Sub
    ''' <summary>
    ''' Depends on Calc224 having stored the product in Number224 first.
    ''' </summary>
    Private Sub Calc225()
        Number225.Value = Number224.Value * 12
        If Number225.Value = 0 Then
            Number225.Text = ""
        End If
    End Sub
    ''' <summary>
    ''' Uses the same Keisu05 factor as Calc216, so the two rows stay comparable in Calc236.
    ''' </summary>
    Private Sub Calc226()
        Number226.Value = Number224.Value * Keisu05

        If Number226.Value = 0 Then
            Number226.Text = ""
        End If

    End Sub

    ''' <summary>
    ''' Adds the second inputs of rows 21x and 22x, not their products. Cells 234–236 below hold the
    ''' product-based totals.
    ''' </summary>
    Private Sub Calc233()
        Number233.Value = Number213.Value + Number223.Value
    End Sub

    ''' <summary>
    ''' Monthly total of the two rows. Calc214 and Calc224 must run first.
    ''' </summary>
    Private Sub Calc234()
        Number234.Value = Number214.Value + Number224.Value
    End Sub

    ''' <summary>
    ''' Yearly total of the two rows. Calc215 and Calc225 must run first.
    ''' </summary>
    Private Sub Calc235()
        Number235.Value = Number215.Value + Number225.Value
    End Sub

    ''' <summary>
    ''' Keisu05-scaled total of the two rows. Calc216 and Calc226 must run first.
    ''' </summary>
    Private Sub Calc236()
        Number236.Value = Number216.Value + Number226.Value
    End Sub

    ''' <summary>
    ''' Compares five fields of wSetupTable1 and wTax_SW with SetupTable1 and Tax_SW. It returns
    ''' True only when all six pairs are equal, so False means at least one differs.
    ''' </summary>
    Private Function CheckChange() As Boolean

        ' Starts at True and is only ever set to False. Every comparison still runs after a
        ' mismatch, but the result is the same as stopping at the first one.
        Dim result As Boolean = True
        If Me.wSetupTable1.data1 <> SetupTable1.data1 Then
            result = False
        End If
        If Me.wSetupTable1.data2 <> SetupTable1.data2 Then
            result = False
        End If
        If Me.wSetupTable1.data3 <> SetupTable1.data3 Then
            result = False
        End If
        If Me.wSetupTable1.data4 <> SetupTable1.data4 Then
            result = False
        End If
        If Me.wSetupTable1.data5 <> SetupTable1.data5 Then
            result = False
        End If
        If Me.wTax_SW <> Tax_SW Then
            result = False
        End If

        Return result

    End Function

    ''' <summary>
    ''' Moves focus with the arrow keys in the upper grid (columns of tab index 11–71, 12–72, 13–73,
    ''' 15–75 and 20–80). The target is chosen from the sender's TabIndex, so each handled control's
    ''' TabIndex must match these case values, or the key does nothing.
    ''' </summary>
    Private Sub MixedControl_KeyDown1(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Number12.KeyDown, Edit11.KeyDown, Edit21.KeyDown, Edit31.KeyDown, Edit41.KeyDown, Edit51.KeyDown, Edit61.KeyDown, Edit71.KeyDown, Number22.KeyDown, Number32.KeyDown, Number42.KeyDown, Number52.KeyDown, Number62.KeyDown, Number72.KeyDown, Number13.KeyDown, Number23.KeyDown, Number33.KeyDown, Number43.KeyDown, Number53.KeyDown, Number63.KeyDown, Number73.KeyDown, Number15.KeyDown, Number25.KeyDown, Number35.KeyDown, Number45.KeyDown, Number55.KeyDown, Number65.KeyDown, Number75.KeyDown, Edit20.KeyDown, Edit30.KeyDown, Edit40.KeyDown, Edit50.KeyDown, Edit60.KeyDown, Edit70.KeyDown, Edit80.KeyDown

        ' sender is held as Object, so tabindex below is resolved by late binding at run time.
        Dim tBox As Object = sender

        Select Case e.KeyCode
            ' Key code 40 is the Down arrow in System.Windows.Forms.Keys. Tab indexes 71, 72, 73,
            ' 75 and 80 have no case, so Down does nothing in the last row.
            Case 40
                Select Case tBox.tabindex
                    Case 11
                        Edit21.Focus()
                    Case 21
                        Edit31.Focus()
                    Case 31
                        Edit41.Focus()
                    Case 41
                        Edit51.Focus()
                    Case 51
                        Edit61.Focus()
                    Case 61
                        Edit71.Focus()
                    Case 12
                        Number22.Focus()
                    Case 22
                        Number32.Focus()
                    Case 32
                        Number42.Focus()
                    Case 42
                        Number52.Focus()
                    Case 52
                        Number62.Focus()
                    Case 62
                        Number72.Focus()

                    Case 13
                        Number23.Focus()
                    Case 23
                        Number33.Focus()
                    Case 33
                        Number43.Focus()
                    Case 43
                        Number53.Focus()
                    Case 53
                        Number63.Focus()
                    Case 63
                        Number73.Focus()

                    Case 15
                        Number25.Focus()
                    Case 25
                        Number35.Focus()
                    Case 35
                        Number45.Focus()
                    Case 45
                        Number55.Focus()
                    Case 55
                        Number65.Focus()
                    Case 65
                        Number75.Focus()

                    ' This Case 40 tests the TabIndex of the top cell of the last column, not the
                    ' key code. Down from tab index 40 goes to Edit50.
                    Case 20
                        Edit30.Focus()
                    Case 30
                        Edit40.Focus()
                    Case 40
                        Edit50.Focus()
                    Case 50
                        Edit60.Focus()
                    Case 60
                        Edit70.Focus()
                    Case 70
                        Edit80.Focus()

                End Select
            ' Key code 38 is the Up arrow. Each case reverses a Down step above, and tab indexes
            ' 11, 12, 13, 15 and 20 have no case, so Up does nothing in the first row.
            Case 38
                Select Case tBox.tabindex
                    Case 21
                        Edit11.Focus()
                    Case 31
                        Edit21.Focus()
                    Case 41
                        Edit31.Focus()
                    Case 51
                        Edit41.Focus()
                    Case 61
                        Edit51.Focus()
                    Case 71
                        Edit61.Focus()
                    Case 22
                        Number12.Focus()
                    Case 32
                        Number22.Focus()
                    Case 42
                        Number32.Focus()
                    Case 52
                        Number42.Focus()
                    Case 62
                        Number52.Focus()
                    Case 72
                        Number62.Focus()

                    Case 23
                        Number13.Focus()
                    Case 33
                        Number23.Focus()
                    Case 43
                        Number33.Focus()
                    Case 53
                        Number43.Focus()
                    Case 63
                        Number53.Focus()
                    Case 73
                        Number63.Focus()

                    Case 25
                        Number15.Focus()
                    Case 35
                        Number25.Focus()
                    Case 45
                        Number35.Focus()
                    Case 55
                        Number45.Focus()
                    Case 65
                        Number55.Focus()
                    Case 75
                        Number65.Focus()

                    Case 30
                        Edit20.Focus()
                    Case 40
                        Edit30.Focus()
                    Case 50
                        Edit40.Focus()
                    Case 60
                        Edit50.Focus()
                    Case 70
                        Edit60.Focus()
                    Case 80
                        Edit70.Focus()

                End Select

        End Select
    End Sub

    ''' <summary>
    ''' Same arrow-key navigation for the lower grid. The columns run 111→121→131→141 (and likewise
    ''' for tab indexes 112, 113, 115, 118 and 119), plus the two-row pairs 212/222, 213/223 and
    ''' 217/227.
    ''' </summary>
    Private Sub MixedControl_KeyDown2(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Number111.KeyDown, Edit112.KeyDown, Number113.KeyDown, Number115.KeyDown, Number118.KeyDown, Edit119.KeyDown, Number121.KeyDown, Edit122.KeyDown, Number123.KeyDown, Number125.KeyDown, Number128.KeyDown, Edit129.KeyDown, Number131.KeyDown, Edit132.KeyDown, Number133.KeyDown, Number135.KeyDown, Number138.KeyDown, Edit139.KeyDown, Number141.KeyDown, Edit142.KeyDown, Number143.KeyDown, Number145.KeyDown, Number148.KeyDown, Edit149.KeyDown, Number212.KeyDown, Number213.KeyDown, Edit217.KeyDown, Number222.KeyDown, Number223.KeyDown, Edit227.KeyDown

        Dim tBox As Object = sender

        Select Case e.KeyCode
            Case 40
                ' Down: the tab index rises by 10 within rows 11x–14x and within the 21x/22x
                ' pairs. The last row (14x or 22x) has no case, so focus stays put.
                Select Case tBox.tabindex
                    Case 111
                        Number121.Focus()
                    Case 121
                        Number131.Focus()
                    Case 131
                        Number141.Focus()

                    Case 112
                        Edit122.Focus()
                    Case 122
                        Edit132.Focus()
                    Case 132
                        Edit142.Focus()

                    Case 113
                        Number123.Focus()
                    Case 123
                        Number133.Focus()
                    Case 133
                        Number143.Focus()

                    Case 115
                        Number125.Focus()
                    Case 125
                        Number135.Focus()
                    Case 135
                        Number145.Focus()

                    Case 118
                        Number128.Focus()
                    Case 128
                        Number138.Focus()
                    Case 138
                        Number148.Focus()

                    Case 119
                        Edit129.Focus()
                    Case 129
                        Edit139.Focus()
                    Case 139
                        Edit149.Focus()

                    ' Only tab indexes 212, 213 and 217 step into row 22x. The computed cells
                    ' 214–216 are not in this handler's Handles list.
                    Case 212
                        Number222.Focus()
                    Case 213
                        Number223.Focus()
                    Case 217
                        Edit227.Focus()

                End Select
            ' Up: the mirror of the Down table. The first row (11x or 21x) has no case, so
            ' pressing Up there leaves focus where it is.
            Case 38
                Select Case tBox.tabindex
                    Case 121
                        Number111.Focus()
                    Case 131
                        Number121.Focus()
                    Case 141
                        Number131.Focus()

                    Case 122
                        Edit112.Focus()
                    Case 132
                        Edit122.Focus()
                    Case 142
                        Edit132.Focus()

                    Case 123
                        Number113.Focus()
                    Case 133
                        Number123.Focus()
                    Case 143
                        Number133.Focus()

                    Case 125
                        Number115.Focus()
                    Case 135
                        Number125.Focus()
                    Case 145
                        Number135.Focus()

                    Case 128
                        Number118.Focus()
                    Case 138
                        Number128.Focus()
                    Case 148
                        Number138.Focus()

                    Case 129
                        Edit119.Focus()
                    Case 139
                        Edit129.Focus()
                    Case 149
                        Edit139.Focus()

                    Case 222
                        Number212.Focus()
                    Case 223
                        Number213.Focus()
                    Case 227
                        Edit217.Focus()

                End Select

        End Select
    End Sub
End Class
