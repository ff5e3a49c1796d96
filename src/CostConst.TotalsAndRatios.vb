' Fills the calculated cells of a cost table on a Windows form and moves focus between entry cells
' with the up and down arrow keys. Calc123 adds eleven column-3 inputs into Number123, and Calc124
' adds Number122 and Number123 into Number124. Calc132, Calc133 and Calc134 divide Number122,
' Number123 and Number124 by Number2, Number3 and Number4, giving 0.0 when the divisor is empty or
' zero. Calc124 and Calc133 read Number123, and Calc134 reads Number124, so Calc123 has to run
' before Calc124 and Calc133, and Calc124 before Calc134. The key handler picks its target from
' the sender's TabIndex, so the tab indexes set on the controls must match its cases.
Imports System.Data.OleDb
Imports GrapeCity.Win.Input
Imports GrapeCity.Win.ElTabelle
Imports GrapeCity.Win.ElTabelle.Design

Partial Public Class CostConst
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Sums Number13 through Number113 into Number123, with any empty cell counted as 0; for
    ''' example, 100 and 250 with the other nine empty gives 350.
    ''' </summary>
    Private Sub Calc123()
#Region "内容＞行３列３を計算"
        '内容を算出
        Dim data(10) As Double

        ' The DBNull check comes before CDbl because CDbl on DBNull.Value throws
        ' InvalidCastException.
        If IsDBNull(Number13.Value) Then
            data(0) = 0
        Else
            data(0) = CDbl(Number13.Value)
        End If
        If IsDBNull(Number23.Value) Then
            data(1) = 0
        Else
            data(1) = CDbl(Number23.Value)
        End If
        If IsDBNull(Number33.Value) Then
            data(2) = 0
        Else
            data(2) = CDbl(Number33.Value)
        End If
        If IsDBNull(Number43.Value) Then
            data(3) = 0
        Else
            data(3) = CDbl(Number43.Value)
        End If
        If IsDBNull(Number53.Value) Then
            data(4) = 0
        Else
            data(4) = CDbl(Number53.Value)
        End If
        If IsDBNull(Number63.Value) Then
            data(5) = 0
        Else
            data(5) = CDbl(Number63.Value)
        End If
        If IsDBNull(Number73.Value) Then
            data(6) = 0
        Else
            data(6) = CDbl(Number73.Value)
        End If
        If IsDBNull(Number83.Value) Then
            data(7) = 0
        Else
            data(7) = CDbl(Number83.Value)
        End If
        If IsDBNull(Number93.Value) Then
            data(8) = 0
        Else
            data(8) = CDbl(Number93.Value)
        End If
        If IsDBNull(Number103.Value) Then
            data(9) = 0
        Else
            data(9) = CDbl(Number103.Value)
        End If
        If IsDBNull(Number113.Value) Then
            data(10) = 0
        Else
            data(10) = CDbl(Number113.Value)
        End If

        ' Starting at 0 means that when every input is empty the total written is 0 rather than
        ' nothing.
        Dim wkData As Double = 0
        For i As Integer = 0 To 10
            wkData += data(i)

        Next
        ' Calc124 and Calc133 read this value, so it must be written before either of them runs.
        Me.Number123.Value = wkData
#End Region

    End Sub
    ''' <summary>
    ''' Adds the two row totals into Number124 as the values stand, with no DBNull replacement like
    ''' the one Calc123 does; Calc134 divides this result.
    ''' </summary>
    Private Sub Calc124()
#Region "内容＞行３列４を計算"
        '内容を算出
        Me.Number124.Value = Number122.Value + Number123.Value
#End Region

    End Sub
    ''' <summary>
    ''' Ratio of Number122 to Number2; for example, 500 over 200 gives 2.5, and an empty or zero
    ''' Number2 gives 0.0.
    ''' </summary>
    Private Sub Calc132()
#Region "比率＞行３列１を計算"
        '比率を算出
        Dim wkdate As Double
        ' An empty divisor becomes 0, so the single zero test below covers both the empty case and
        ' the zero case.
        If IsDBNull(Number2.Value) Then
            wkdate = 0
        Else
            wkdate = Number2.Value
        End If
        ' This guard skips the division when the divisor is 0 and stores 0.0 as the ratio instead.
        If wkdate = 0 Then
            Me.Number132.Value = 0.0
        Else
            Me.Number132.Value = Number122.Value / wkdate
        End If
#End Region

    End Sub
    ''' <summary>
    ''' Ratio of Number123 to Number3, so Calc123 must have run first or the ratio uses an old
    ''' total.
    ''' </summary>
    Private Sub Calc133()
#Region "比率＞行３列２を計算"
        '比率を算出
        Dim wkdate As Double
        If IsDBNull(Number3.Value) Then
            wkdate = 0
        Else
            wkdate = Number3.Value
        End If
        If wkdate = 0 Then
            Me.Number133.Value = 0.0
        Else
            Me.Number133.Value = Number123.Value / wkdate
        End If
#End Region

    End Sub
    ''' <summary>
    ''' Ratio of Number124 to Number4, which depends on Calc124 and, through it, on Calc123.
    ''' </summary>
    Private Sub Calc134()
#Region "比率＞行３列３を計算"
        '比率を算出
        Dim wkdate As Double
        If IsDBNull(Number4.Value) Then
            wkdate = 0
        Else
            wkdate = Number4.Value
        End If
        If wkdate = 0 Then
            Me.Number134.Value = 0.0
        Else
            Me.Number134.Value = Number124.Value / wkdate
        End If
#End Region

    End Sub
    ''' <summary>
    ''' One handler for every entry cell: it maps the sender's TabIndex to the cell directly above
    ''' or below it, and other keys or unlisted indexes leave focus where it is.
    ''' </summary>
    Private Sub MixedControl_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Number1.KeyDown, Number2.KeyDown, Number3.KeyDown, Number12.KeyDown, Number13.KeyDown, Edit15.KeyDown, Number22.KeyDown, Number23.KeyDown, Edit25.KeyDown, Number32.KeyDown, Number33.KeyDown, Edit35.KeyDown, Number42.KeyDown, Number43.KeyDown, Edit45.KeyDown, Number52.KeyDown, Number53.KeyDown, Edit55.KeyDown, Number62.KeyDown, Number63.KeyDown, Edit65.KeyDown, Number72.KeyDown, Number73.KeyDown, Edit75.KeyDown, Number82.KeyDown, Number83.KeyDown, Edit85.KeyDown, Number92.KeyDown, Number93.KeyDown, Edit95.KeyDown, Number102.KeyDown, Edit101.KeyDown, Number103.KeyDown, Edit105.KeyDown, Number112.KeyDown, Edit111.KeyDown, Number113.KeyDown, Edit115.KeyDown
        '上下キー
        Select Case e.KeyCode
            Case System.Windows.Forms.Keys.Down '下キー
                ' TabIndex is read through late binding on the Object sender, so any control added
                ' to the Handles list must expose it; for example, tab 23 with Down moves to
                ' Number33.
                Select Case CInt(sender.tabindex)
                    ' Number1 (tab 1) moves down to Number2, and Number2 (tab 2) moves down into
                    ' the table at Number12.
                    Case 1
                        Number2.Focus()
                    ' Edit101 moves down to Edit111, and Edit111 moves back up to it below; the
                    ' other column-1 edit cells have no cases in either direction.
                    Case 101
                        Edit111.Focus()
                    Case 2
                        Number12.Focus()
                    Case 3
                        Number13.Focus()
                    Case 12
                        Number22.Focus()
                    Case 13
                        Number23.Focus()
                    Case 15
                        Edit25.Focus()
                    Case 22
                        Number32.Focus()
                    Case 23
                        Number33.Focus()
                    Case 25
                        Edit35.Focus()
                    Case 32
                        Number42.Focus()
                    Case 33
                        Number43.Focus()
                    Case 35
                        Edit45.Focus()
                    Case 42
                        Number52.Focus()
                    Case 43
                        Number53.Focus()
                    Case 45
                        Edit55.Focus()
                    Case 52
                        Number62.Focus()
                    Case 53
                        Number63.Focus()
                    Case 55
                        Edit65.Focus()
                    Case 62
                        Number72.Focus()
                    Case 63
                        Number73.Focus()
                    Case 65
                        Edit75.Focus()
                    Case 72
                        Number82.Focus()
                    Case 73
                        Number83.Focus()
                    Case 75
                        Edit85.Focus()
                    Case 82
                        Number92.Focus()
                    Case 83
                        Number93.Focus()
                    Case 85
                        Edit95.Focus()
                    Case 92
                        Number102.Focus()
                    Case 93
                        Number103.Focus()
                    Case 95
                        Edit105.Focus()
                    ' Tabs 112, 113, 115 and 111 have no Down case, so Down on the bottom row
                    ' leaves focus unchanged.
                    Case 102
                        Number112.Focus()
                    Case 103
                        Number113.Focus()
                    Case 105
                        Edit115.Focus()
                End Select
            ' The Up cases mirror the Down cases, so each pair of cells moves between the same two
            ' controls in both directions; tabs 1, 3 and 15 have no Up case.
            Case System.Windows.Forms.Keys.Up '上キー
                Select Case CInt(sender.tabindex)
                    ' Number2 goes back up to Number1, the reverse of Case 1 in the Down branch.
                    Case 2
                        Number1.Focus()
                    Case 111
                        Edit101.Focus()
                    Case 12
                        Number2.Focus()
                    Case 13
                        Number3.Focus()
                    Case 22
                        Number12.Focus()
                    Case 23
                        Number13.Focus()
                    Case 25
                        Edit15.Focus()
                    Case 32
                        Number22.Focus()
                    Case 33
                        Number23.Focus()
                    Case 35
                        Edit25.Focus()
                    Case 42
                        Number32.Focus()
                    Case 43
                        Number33.Focus()
                    Case 45
                        Edit35.Focus()
                    Case 52
                        Number42.Focus()
                    Case 53
                        Number43.Focus()
                    Case 55
                        Edit45.Focus()
                    Case 62
                        Number52.Focus()
                    Case 63
                        Number53.Focus()
                    Case 65
                        Edit55.Focus()
                    Case 72
                        Number62.Focus()
                    Case 73
                        Number63.Focus()
                    Case 75
                        Edit65.Focus()
                    Case 82
                        Number72.Focus()
                    Case 83
                        Number73.Focus()
                    Case 85
                        Edit75.Focus()
                    Case 92
                        Number82.Focus()
                    Case 93
                        Number83.Focus()
                    Case 95
                        Edit85.Focus()
                    Case 102
                        Number92.Focus()
                    Case 103
                        Number93.Focus()
                    Case 105
                        Edit95.Focus()
                    Case 112
                        Number102.Focus()
                    Case 113
                        Number103.Focus()
                    Case 115
                        Edit105.Focus()
                End Select
        End Select
    End Sub


End Class
