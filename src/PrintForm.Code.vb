' Shows a print preview of a plan report for the record chosen by SelectIndex, or prints it
' directly, depending on PrintFlag. Load fills nine tables of dsManagePlan, filters every DataView
' to that index and sizes fonts and margins for the chosen paper. It then counts the pages from
' the PrintSW switches and the year count from CalcYear, and either shows the preview or prints
' and closes. PrintPage walks the shared num cursor over the sections and draws one section per
' event. The toolbar and menu items page through and zoom the preview, and QuitSub disposes the
' data objects once, guarded by QuitFlag.
Partial Public Class PrintForm
    Inherits System.Windows.Forms.Form

    Friend WithEvents ToolBar1 As System.Windows.Forms.ToolBar
    Friend WithEvents ToolBarButton2 As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButton3 As System.Windows.Forms.ToolBarButton
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Set up in Load to anti-alias and auto-zoom; StartPage is driven by the page field.
    ''' </summary>
    Private WithEvents PrintPreviewControl1 As System.Windows.Forms.PrintPreviewControl
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider
    ''' <summary>
    ''' Each adapter fills its own table, TABLE1 to TABLE9, of dsManagePlan in Load before any view
    ''' is filtered.
    ''' </summary>
    Friend WithEvents odaManagePlan1 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents dsManagePlan As ManagePlan.dsManagePlan
    Friend WithEvents odaManagePlan2 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents odaManagePlan3 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents odaManagePlan4 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents odaManagePlan5 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents odaManagePlan6 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents odaManagePlan7 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents odaManagePlan8 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents odaManagePlan9 As System.Data.OleDb.OleDbDataAdapter
    ''' <summary>
    ''' All nine views get the same Index row filter in Load; DataView6 also supplies the year count
    ''' in CalcYear.
    ''' </summary>
    Friend WithEvents DataView1 As System.Data.DataView
    Friend WithEvents DataView2 As System.Data.DataView
    Friend WithEvents DataView3 As System.Data.DataView
    Friend WithEvents DataView4 As System.Data.DataView
    Friend WithEvents DataView5 As System.Data.DataView
    Friend WithEvents DataView6 As System.Data.DataView
    Friend WithEvents DataView7 As System.Data.DataView
    Friend WithEvents DataView8 As System.Data.DataView
    Friend WithEvents DataView9 As System.Data.DataView

    ''' <summary>
    ''' Zero-based preview page shown in TextBox1 as page + 1, kept between 0 and pageMax - 1 by the
    ''' toolbar handler.
    ''' </summary>
    Dim page As Integer
    ''' <summary>
    ''' Number of printed pages: one per selected section in PrintSW(0) to PrintSW(7), plus
    ''' calendarYear - 1.
    ''' </summary>
    Dim pageMax As Integer
    ''' <summary>
    ''' Section cursor shared by the PrintPage events; it must be reset to 0 before each print run.
    ''' </summary>
    Dim num As Integer
    ''' <summary>
    ''' Exclusive upper bound for num, fixed in Load as 7 + calendarYear.
    ''' </summary>
    Dim numMax As Integer
    ''' <summary>
    ''' Larger of Calc_Year and Year1, set only when DataView6 has rows.
    ''' </summary>
    Dim totalYear As Integer
    ''' <summary>
    ''' Year value read from the first row of DataView6, or 0 when it is null, empty or there are no
    ''' rows.
    ''' </summary>
    Dim Year1 As Integer
    ''' <summary>
    ''' Font point sizes chosen per paper size in Load so that text grows with the sheet, for
    ''' example 8 becomes 10 on B4 and 11 on A3.
    ''' </summary>
    Dim pnt8 As Integer
    Dim pnt9 As Integer
    Dim pnt10 As Integer
    Dim pnt12 As Integer
    Dim pnt14 As Integer
    ''' <summary>
    ''' Passed to every drawing call; Load sets it to 0.
    ''' </summary>
    Dim col As Integer
    ''' <summary>
    ''' Row filter text shared by all nine views.
    ''' </summary>
    Dim con As String
    ''' <summary>
    ''' Set after QuitSub has run so that later calls to QuitSub return at once.
    ''' </summary>
    Dim QuitFlag As Boolean

    ''' <summary>
    ''' Builds the data, page settings and page counts that PrintPage depends on, then previews or
    ''' prints according to PrintFlag. The printer check must come before any printing because
    ''' printing needs CurrentPrinterName.
    ''' </summary>
    Private Sub PrintForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The form stays hidden and the wait cursor stays on while the nine tables load.
        Me.Visible = False
        Cursor.Current = Cursors.WaitCursor

        ToolTip1.SetToolTip(Me.Button1, "元の画面に戻る")
        ToolTip1.SetToolTip(Me.Button2, "ヘルプ画面の表示")

        PrintPreviewControl1.UseAntiAlias = True
        PrintDocument1.DefaultPageSettings.Landscape = True

        ' Tables must be filled before the row filters are set and before CalcYear reads
        ' DataView6.
        Me.odaManagePlan1.Fill(Me.dsManagePlan, "TABLE1")
        Me.odaManagePlan2.Fill(Me.dsManagePlan, "TABLE2")
        Me.odaManagePlan3.Fill(Me.dsManagePlan, "TABLE3")
        Me.odaManagePlan4.Fill(Me.dsManagePlan, "TABLE4")
        Me.odaManagePlan5.Fill(Me.dsManagePlan, "TABLE5")
        Me.odaManagePlan6.Fill(Me.dsManagePlan, "TABLE6")
        Me.odaManagePlan7.Fill(Me.dsManagePlan, "TABLE7")
        Me.odaManagePlan8.Fill(Me.dsManagePlan, "TABLE8")
        Me.odaManagePlan9.Fill(Me.dsManagePlan, "TABLE9")

        ' SelectIndex is concatenated as is, so an index of 3 gives the filter "Index = 3".
        con = "Index = " & SelectIndex

        DataView1.RowFilter = con
        DataView2.RowFilter = con
        DataView3.RowFilter = con
        DataView4.RowFilter = con
        DataView5.RowFilter = con
        DataView6.RowFilter = con
        DataView7.RowFilter = con
        DataView8.RowFilter = con
        DataView9.RowFilter = con

        Cursor.Current = Cursors.Default
        Me.Visible = True

        PrintPreviewControl1.AutoZoom = True
        SetMenuItem(1)

        Dim pk As System.Drawing.Printing.PaperKind
        Dim psName As System.Drawing.Printing.PaperSize
        ' With no printer selected, the form warns, disposes itself through QuitSub and stops
        ' before any page settings or counts are made.
        If CurrentPrinterName = "" Then
            MsgBox("プリンターが選択されていません。元の画面に戻ってプリンターの選択を行って下さい。", MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, "")
            QuitSub()
            QuitFlag = True
            Exit Sub
        End If
        ' Each case scales the margins by the same factor as PrintScale. A paper size other than
        ' the three listed leaves PrintScale, the offsets and the pnt fields unchanged, and pk
        ' keeps its default value.
        Select Case PaperSize
            Case "A4"
                PrintScale = 1.0!
                pk = Drawing.Printing.PaperKind.A4
                LeftOffset = LeftMargin * 1.0!
                TopOffset = TopMargin * 1.0!
                pnt8 = 8
                pnt9 = 9
                pnt10 = 10
                pnt12 = 12
                pnt14 = 14
            Case "B4"
                ' B4 is about 1.226 times A4 in each dimension, so a 10 mm left margin becomes a
                ' 12.26 mm offset.
                PrintScale = 1.226!
                pk = Drawing.Printing.PaperKind.B4
                LeftOffset = LeftMargin * 1.226!
                TopOffset = TopMargin * 1.226!
                pnt8 = 10
                pnt9 = 11
                pnt10 = 12
                pnt12 = 14
                pnt14 = 17
            Case "A3"
                PrintScale = 1.414!
                pk = Drawing.Printing.PaperKind.A3
                LeftOffset = LeftMargin * 1.414!
                TopOffset = TopMargin * 1.414!
                pnt8 = 11
                pnt9 = 12
                pnt10 = 14
                pnt12 = 17
                pnt14 = 20
        End Select
        col = 0

        PrintDocument1.PrinterSettings.PrinterName = CurrentPrinterName
        ' Takes the printer's paper size whose Kind matches pk; if several match, the last one
        ' wins, and if none does, the default size stays.
        For Each psName In PrintDocument1.PrinterSettings.PaperSizes
            If psName.Kind = pk Then
                PrintDocument1.DefaultPageSettings.PaperSize = psName
            End If
        Next psName

        Dim calendarYear As Integer
        calendarYear = CalcYear()

        pageMax = 0
        Dim i As Integer
        ' Counts the selected sections among the first eight switches. For example, with sections
        ' 0, 1 and 7 selected and calendarYear 3, pageMax is 3 + 3 - 1 = 5.
        For i = 0 To 7
            If PrintSW(i) = 1 Then
                pageMax = pageMax + 1
            End If
        Next i
        ' The extra pages are added only when at least one section is selected, so pageMax stays 0
        ' when nothing is chosen.
        If pageMax > 0 Then
            pageMax = pageMax + calendarYear - 1
        End If
        ' num runs over sections 0 to 6 and the calendarYear pages of section 8, selected or not.
        numMax = 7 + calendarYear

        page = 0

        num = 0

        TextBox1.Text = CStr(page + 1) & "/" & CStr(pageMax)

        ' PrintFlag 0 shows the preview with the back button disabled, since page starts at 0.
        ' PrintFlag 1 prints at once and closes the form.
        Select Case PrintFlag
            Case 0
                ToolBarButton2.Enabled = False
                PrintPreviewControl1.Show()
            Case 1
                ' Direct printing is skipped when no section is selected, but the form still
                ' closes.
                If pageMax > 0 Then
                    num = 0
                    PrintDialog1.Document = PrintDocument1
                    PrintDocument1.Print()
                End If
                QuitSub()
                QuitFlag = True
        End Select

    End Sub

    ''' <summary>
    ''' Only buttons at indexes 0, 3 and 4 act; a click on any other button does nothing.
    ''' </summary>
    Private Sub ToolBar1_ButtonClick(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolBarButtonClickEventArgs) Handles ToolBar1.ButtonClick
        Select Case ToolBar1.Buttons.IndexOf(e.Button)
            Case 0
                ' Cancelling the dialog prints nothing and leaves the preview as it was.
                If PrintDialog1.ShowDialog() = DialogResult.Cancel Then Exit Sub
                ' num must start again at 0 because the preview's own page rendering has already
                ' moved it to the end.
                num = 0
                PrintDialog1.Document = PrintDocument1
                ' Mono's PrintPreviewControl leaves its preview controller on the document, so print through the standard one.
                PrintDocument1.PrintController = New System.Drawing.Printing.StandardPrintController
                PrintDocument1.Print()
            Case 3
                ' Moving back stops at the first page; the buttons are refreshed either way.
                If page > 0 Then
                    page = page - 1
                    TextBox1.Text = CStr(page + 1) & "/" & CStr(pageMax)
                    PrintPreviewControl1.StartPage = page
                End If
                SetForwardReverse()
            Case 4
                ' Moving forward stops at pageMax - 1, so with pageMax 5 the last reachable page
                ' index is 4.
                If page < pageMax - 1 Then
                    page = page + 1
                    TextBox1.Text = CStr(page + 1) & "/" & CStr(pageMax)
                    PrintPreviewControl1.StartPage = page
                End If
                SetForwardReverse()
        End Select
    End Sub

    ''' <summary>
    ''' Each zoom item sets its own zoom and passes its own number to SetMenuItem; this one restores
    ''' the auto zoom that Load starts with.
    ''' </summary>
    Private Sub MenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem1.Click
        PrintPreviewControl1.AutoZoom = True
        SetMenuItem(1)
    End Sub

    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click
        ' Fixed zooms turn AutoZoom off first, because a fixed Zoom value would otherwise not
        ' hold.
        PrintPreviewControl1.AutoZoom = False
        PrintPreviewControl1.Zoom = 2.0
        SetMenuItem(2)
    End Sub

    Private Sub MenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem3.Click
        PrintPreviewControl1.AutoZoom = False
        PrintPreviewControl1.Zoom = 1.5
        SetMenuItem(3)
    End Sub

    Private Sub MenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem4.Click
        PrintPreviewControl1.AutoZoom = False
        PrintPreviewControl1.Zoom = 1.0
        SetMenuItem(4)
    End Sub

    Private Sub MenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem5.Click
        PrintPreviewControl1.AutoZoom = False
        PrintPreviewControl1.Zoom = 0.75
        SetMenuItem(5)
    End Sub

    Private Sub MenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem6.Click
        PrintPreviewControl1.AutoZoom = False
        PrintPreviewControl1.Zoom = 0.5
        SetMenuItem(6)
    End Sub

    Private Sub MenuItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem7.Click
        PrintPreviewControl1.AutoZoom = False
        PrintPreviewControl1.Zoom = 0.25
        SetMenuItem(7)
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Opens the preview help topic inside the help file named by HelpProvider1.
        System.Windows.Forms.Help.ShowHelp(New System.Windows.Forms.Control, HelpProvider1.HelpNamespace, HelpNavigator.Topic, "html\PreView.html")
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The flag is set after QuitSub returns, so this call still runs the disposal.
        QuitSub()
        QuitFlag = True
    End Sub

    Private Sub PrintForm_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Closed
        ' Closing the window runs the disposal too, unless a button or Load has already done it.
        QuitSub()
    End Sub

    ''' <summary>
    ''' Disposes the nine views and nine adapters and then the form itself. The QuitFlag check makes
    ''' any call after the first do nothing.
    ''' </summary>
    Private Sub QuitSub()

        If QuitFlag Then Return

        Me.DataView1.Dispose()
        Me.DataView2.Dispose()
        Me.DataView3.Dispose()
        Me.DataView4.Dispose()
        Me.DataView5.Dispose()
        Me.DataView6.Dispose()
        Me.DataView7.Dispose()
        Me.DataView8.Dispose()
        Me.DataView9.Dispose()

        Me.odaManagePlan1.Dispose()
        Me.odaManagePlan2.Dispose()
        Me.odaManagePlan3.Dispose()
        Me.odaManagePlan4.Dispose()
        Me.odaManagePlan5.Dispose()
        Me.odaManagePlan6.Dispose()
        Me.odaManagePlan7.Dispose()
        Me.odaManagePlan8.Dispose()
        Me.odaManagePlan9.Dispose()

        Me.Dispose()

    End Sub

    ''' <summary>
    ''' Returns the number of year pages as Int(y / 10 + 0.9), where y is the larger of the stored
    ''' year and Calc_Year. It also sets Year1 and totalYear as a side effect, and returns 0 when
    ''' DataView6 has no rows.
    ''' </summary>
    Private Function CalcYear() As Integer

        Dim calendarYear As Integer
        calendarYear = 0

        Year1 = 0

        Dim RowsMax As Integer
        ' Only the first row of the filtered view is read; any further rows are ignored.
        RowsMax = DataView6.Count
        If RowsMax > 0 Then
            Dim y As Integer
            ' Both a database null and an empty value count as year 0, so the conversion never
            ' sees them.
            If IsDBNull(DataView6(0).Item("返済年")) Then
                y = 0
            Else
                If Len(DataView6(0).Item("返済年")) = 0 Then
                    y = 0
                Else
                    y = DataView6(0).Item("返済年")
                End If
            End If
            Year1 = y

            ' Calc_Year acts as a floor, so the page count covers whichever year figure is larger.
            If Calc_Year > y Then
                y = Calc_Year
            End If

            If y = 0 Then
                calendarYear = 0
            Else
                ' Works like rounding up to whole tens: y = 25 gives Int(3.4) = 3 and y = 20 gives
                ' Int(2.9) = 2.
                calendarYear = Int(y / 10 + 0.9)
            End If
            ' totalYear gets the same maximum as y; with no rows in DataView6 it keeps its earlier
            ' value.
            totalYear = Calc_Year
            If totalYear < Year1 Then
                totalYear = Year1
            End If
        End If

        CalcYear = calendarYear

    End Function

    ''' <summary>
    ''' Disables the back button on the first page and the forward button on the last page. With
    ''' pageMax 1, both are disabled.
    ''' </summary>
    Private Sub SetForwardReverse()
        If page = 0 Then
            ToolBarButton2.Enabled = False
        Else
            ToolBarButton2.Enabled = True
        End If
        If page = pageMax - 1 Then
            ToolBarButton3.Enabled = False
        Else
            ToolBarButton3.Enabled = True
        End If

    End Sub

    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage

        ' All coordinates passed to the drawing helpers below are therefore in millimetres.
        e.Graphics.PageUnit = GraphicsUnit.Millimeter

        ' A section that is not selected takes no page.
        Do While num < numMax AndAlso PrintSW(num) = 0
            num = num + 1
        Loop
        ' Although written as a loop, each event draws one section and returns with HasMorePages
        ' True. The loop runs out only once num reaches numMax, after the last page.
        Do While num <= numMax - 1
            ' Sections 0 to 6 each map to one page routine; section 0 draws only a cover with no
            ' data call.
            Select Case num
                Case 0
                    If PrintSW(num) = 1 Then
                        PrintPage1(e)
                    End If
                Case 1
                    If PrintSW(num) = 1 Then
                        PrintPage2(e)
                        PrintData2(e) '	Page2
                    End If
                Case 2
                    If PrintSW(num) = 1 Then
                        PrintPage3(e)
                        PrintData3(e) '	Page3
                    End If
                Case 3
                    If PrintSW(num) = 1 Then
                        PrintPage4(e)
                        PrintData4(e) '	Page4
                    End If
                Case 4
                    If PrintSW(num) = 1 Then
                        PrintPage5(e)
                        PrintData5(e) '	Page5
                    End If
                Case 5
                    If PrintSW(num) = 1 Then
                        PrintPage6(e)
                        PrintData6(e) '	Page6
                    End If
                Case 6
                    If PrintSW(num) = 1 Then
                        PrintPage7(e)
                        PrintData7(e) '	Page7
                    End If
                ' Every num from 7 to numMax - 1 draws through PrintPage8 and PrintData8 when its
                ' own PrintSW switch is set.
                Case Else
                    If PrintSW(num) = 1 Then
                        PrintPage8(e)
                        PrintData8(e)
                    End If
            End Select

            num = num + 1
            Do While num < numMax AndAlso PrintSW(num) = 0
                num = num + 1
            Loop
            ' If no section is selected at all, the first skip loop brings num to numMax, so the
            ' event returns without drawing and HasMorePages keeps its default of False.
            If num < numMax Then
                e.HasMorePages = True
                Exit Sub
            Else
                e.HasMorePages = False
            End If
        Loop

    End Sub

    ' Page 1
    Private Sub PrintPage1(ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        ' Draws the cover page: two boxed areas, the centred property name, the eight section
        ' titles, the current date in the Japanese era and the company details.
        Dim Normal As Single
        Normal = 0.0!
        Dim Normalx1dot5 As Single
        Normalx1dot5 = 7.0!
        Dim Normalx1dot8 As Single
        Normalx1dot8 = 8.0!
        Dim str1(7) As String

        str1(0) = "1.　家　　賃　　等　　計　　画　　表"
        str1(1) = "2.　概　　算　　工　　事　　費"
        str1(2) = "3.　所　要　自　己　資　金　計　算　表"
        str1(3) = "4.　割　賦　償　還　金　計　算　表"
        str1(4) = "5.　公　租　公　課　計　算　表"
        str1(5) = "6.　修　　 繕　　 費　　 計　　 算"
        str1(6) = "7.　管　　 理　　 費　　 計　　 算"
        str1(7) = "8.　収　　 支　　 試　　 算　　 表"
        Dim sKomoku As String

        ' The first box sits behind the list of section titles; the second sits behind the date
        ' and company lines.
        Dim dTateX3 As Single = 38
        Dim dTateY31 As Single = 87
        Dim dTateY32 As Single = 119
        Dim dTateY33 As Single = 151
        DrawKeisenBox3(e, dTateX3, dTateY31, dTateY32, dTateY33)
        dTateX3 = 173.5
        dTateY31 = 130
        dTateY32 = 253.5
        dTateY33 = 151
        DrawKeisenBox3(e, dTateX3, dTateY31, dTateY32, dTateY33)

        ' The property name is centred across the 215.5 mm width, starting at x 38, in the largest
        ' font.
        DrawMidStr(e, Bukkenmei, 38, 40, 215.5, Normal, pnt14, col)

        For i As Integer = 0 To 7
            ' Titles are spaced 8 mm apart from y 87, so the eighth title lands at 7 * 8 + 87 =
            ' 143.
            DrawLeftStr(e, str1(i), 45, i * 8 + 87, 8, pnt10, col)
        Next i

        Dim y As Integer
        Dim m As Integer
        Dim d As Integer
        Dim era As String = "平成"
        ' .Date drops the time of day, so the whole first day of the newer era already switches.
        With System.DateTime.Now
            ' Heisei year: subtracting 1988 turns 2000 into 12. Reiwa, from 1 May 2019, subtracts 2018.
            y = .Year - 1988
            If .Date >= #5/1/2019# Then
                era = "令和"
                y = .Year - 2018
            End If
            m = .Month
            d = .Day
        End With
        DrawLeftStr(e, era, 188.5, 125, Normal, pnt10, col)
        DrawLeftStr(e, "年", 206, 125, Normal, pnt10, col)
        DrawLeftStr(e, "月", 220, 125, Normal, pnt10, col)
        DrawLeftStr(e, "日", 234, 125, Normal, pnt10, col)

        ' Year, month and day are drawn right-aligned, each ending just before its label.
        DrawRightStr(e, y, 204.5, 125, Normal, pnt10, col)
        DrawRightStr(e, m, 218.5, 125, Normal, pnt10, col)
        DrawRightStr(e, d, 232.5, 125, Normal, pnt10, col)
        dTateX3 = 185.5
        ' Company name, address and phone lines are stacked 7 mm apart at y 130, 137 and 144.
        DrawLeftStr(e, CompanyNamae, dTateX3, 130, Normalx1dot5, pnt10, col)
        DrawLeftStr(e, CompanyAddress, dTateX3, 137, Normalx1dot5, pnt10, col)
        sKomoku = ""
        ' TEL is added only when a number is present, with two trailing spaces before FAX. With
        ' neither number, an empty string is drawn.
        If Len(CompanyTel) > 0 Then
            sKomoku = "TEL " & CompanyTel & "  "
        End If
        If Len(CompanyFax) > 0 Then
            sKomoku = sKomoku & "FAX " & CompanyFax
        End If
        DrawLeftStr(e, sKomoku, dTateX3, 144, Normalx1dot5, pnt10, col)

    End Sub

    ' Page 2
    Private Sub PrintPage2(ByVal e As System.Drawing.Printing.PrintPageEventArgs)

        ' Draws the blank ruled forms and headings for the rent plan page: a housing table from y
        ' 33 to 88, a facilities table from 96 to 134.5 and a parking table from 142.5 to 170,
        ' each spanning x 20 to 268.
        Dim dNormal As Single = 0
        Dim dNormal4dot5 As Single = 4.5
        Dim dNormal5dot5 As Single = 5.5
        Dim dNormal6 As Single = 6
        Dim dNormal8 As Single = 8
        Dim dNormal11 As Single = 11

        Dim sKomoku As String
        Dim i As Integer
        Dim dTateX1 As Single
        Dim dTateY11 As Single
        Dim dTateY12 As Single

        ' Horizontal rules use the same y at both ends. DrawKeisen3 draws the frame edges and the
        ' header and total rules, while DrawKeisen draws the inner lines.
        Dim dYokoX3 As Single = 20
        Dim dYokoY31 As Single = 33
        Dim dYokoX32 As Single = 268
        Dim dYokoY32 As Single = dYokoY31
        DrawKeisen3(e, dYokoX3, dYokoY31, dYokoX32, dYokoY32)
        dYokoX3 = 140
        dYokoY31 = 38.5
        dYokoX32 = 190
        dYokoY32 = dYokoY31
        DrawKeisen(e, dYokoX3, dYokoY31, dYokoX32, dYokoY32)
        dYokoX3 = 20
        dYokoX32 = 268
        For i = 0 To 5
            dYokoY31 = i * dNormal5dot5 + 49.5
            dYokoY32 = dYokoY31
            DrawKeisen(e, dYokoX3, dYokoY31, dYokoX32, dYokoY32)
        Next i
        dYokoY31 = 44
        dYokoY32 = dYokoY31
        DrawKeisen3(e, dYokoX3, dYokoY31, dYokoX32, dYokoY32)
        dYokoY31 = 82.5
        dYokoY32 = dYokoY31
        DrawKeisen3(e, dYokoX3, dYokoY31, dYokoX32, dYokoY32)
        dYokoY31 = 88
        dYokoY32 = dYokoY31
        DrawKeisen3(e, dYokoX3, dYokoY31, dYokoX32, dYokoY32)
        ' For vertical rules, dTateY11 carries the end x coordinate, despite its name, so each
        ' call runs from (x, 33) to (x, 88).
        dTateX1 = 20
        dYokoY31 = 33
        dTateY11 = dTateX1
        dTateY12 = 88
        DrawKeisen3(e, dTateX1, dYokoY31, dTateY11, dTateY12)
        dTateX1 = 46
        dTateY11 = dTateX1
        DrawKeisen(e, dTateX1, dYokoY31, dTateY11, dTateY12)
        dTateX1 = 71
        dTateY11 = dTateX1
        DrawKeisen(e, dTateX1, dYokoY31, dTateY11, dTateY12)
        dTateX1 = 90
        dTateY11 = dTateX1
        DrawKeisen(e, dTateX1, dYokoY31, dTateY11, dTateY12)
        dTateX1 = 115
        dTateY11 = dTateX1
        DrawKeisen(e, dTateX1, dYokoY31, dTateY11, dTateY12)
        dTateX1 = 140
        dTateY11 = dTateX1
        DrawKeisen(e, dTateX1, dYokoY31, dTateY11, dTateY12)
        dTateX1 = 190
        dTateY11 = dTateX1
        DrawKeisen(e, dTateX1, dYokoY31, dTateY11, dTateY12)
        dTateX1 = 215
        dTateY11 = dTateX1
        DrawKeisen(e, dTateX1, dYokoY31, dTateY11, dTateY12)
        dTateX1 = 240
        dTateY11 = dTateX1
        DrawKeisen(e, dTateX1, dYokoY31, dTateY11, dTateY12)
        dTateX1 = 268
        dTateY11 = dTateX1
        DrawKeisen3(e, dTateX1, dYokoY31, dTateY11, dTateY12)
        ' Splits only the lower header row under the rent income heading into monthly and yearly
        ' columns, so it starts at y 38.5.
        dTateX1 = 165
        dYokoY31 = 38.5
        dTateY11 = dTateX1
        dTateY12 = 88
        DrawKeisen(e, dTateX1, dYokoY31, dTateY11, dTateY12)

        ' The facilities table repeats the same layout: header rules at 96, 101.5 and 107, three
        ' row lines from 112.5, and totals between 129 and 134.5.
        dYokoX3 = 20
        dYokoY31 = 96
        dYokoX32 = 268
        dYokoY32 = dYokoY31
        DrawKeisen3(e, dYokoX3, dYokoY31, dYokoX32, dYokoY32)
        dYokoX3 = 115.5
        dYokoY31 = 101.5
        dYokoX32 = 168.5
        dYokoY32 = dYokoY31
        DrawKeisen(e, dYokoX3, dYokoY31, dYokoX32, dYokoY32)

        dYokoX3 = 20
        dYokoX32 = 268
        For i = 0 To 2
            dYokoY31 = i * dNormal5dot5 + 112.5
            dYokoY32 = dYokoY31
            DrawKeisen(e, dYokoX3, dYokoY31, dYokoX32, dYokoY32)
        Next i
        dYokoY31 = 107
        dYokoY32 = dYokoY31
        DrawKeisen3(e, dYokoX3, dYokoY31, dYokoX32, dYokoY32)

        dYokoY31 = 129
        dYokoY32 = dYokoY31
        DrawKeisen3(e, dYokoX3, dYokoY31, dYokoX32, dYokoY32)

        dYokoY31 = 134.5
        dYokoY32 = dYokoY31
        DrawKeisen3(e, dYokoX3, dYokoY31, dYokoX32, dYokoY32)
        dTateX1 = 20
        dYokoY31 = 96
        dTateY11 = dTateX1
        dTateY12 = 134.5
        DrawKeisen3(e, dTateX1, dYokoY31, dTateY11, dTateY12)
        dTateX1 = 30.5
        dTateY11 = dTateX1
        DrawKeisen(e, dTateX1, dYokoY31, dTateY11, dTateY12)

        dTateX1 = 58.5
        dTateY11 = dTateX1
        DrawKeisen(e, dTateX1, dYokoY31, dTateY11, dTateY12)

        dTateX1 = 87
        dTateY11 = dTateX1
        DrawKeisen(e, dTateX1, dYokoY31, dTateY11, dTateY12)

        dTateX1 = 115.5
        dTateY11 = dTateX1
        DrawKeisen(e, dTateX1, dYokoY31, dTateY11, dTateY12)

        dTateX1 = 168.5
        dTateY11 = dTateX1
        DrawKeisen(e, dTateX1, dYokoY31, dTateY11, dTateY12)

        dTateX1 = 201.5
        dTateY11 = dTateX1
        DrawKeisen(e, dTateX1, dYokoY31, dTateY11, dTateY12)

        dTateX1 = 232.5
        dTateY11 = dTateX1
        DrawKeisen(e, dTateX1, dYokoY31, dTateY11, dTateY12)

        dTateX1 = 268
        dTateY11 = dTateX1
        DrawKeisen3(e, dTateX1, dYokoY31, dTateY11, dTateY12)

        ' The divider at x 142 starts at 101.5 so that the spanning income heading above it stays
        ' unbroken.
        dTateX1 = 142
        dYokoY31 = 101.5
        dTateY11 = dTateX1
        dTateY12 = 134.5
        DrawKeisen(e, dTateX1, dYokoY31, dTateY11, dTateY12)

        ' The parking table has two fixed data rows, starting at 153.5 and 159, and a total row
        ' from 164.5 to 170.
        dYokoX3 = 20
        dYokoY31 = 142.5
        dYokoX32 = 268
        dYokoY32 = dYokoY31
        DrawKeisen3(e, dYokoX3, dYokoY31, dYokoX32, dYokoY32)
        dYokoX3 = 115.5
        dYokoY31 = 148
        dYokoX32 = 168.5
        dYokoY32 = dYokoY31
        DrawKeisen(e, dYokoX3, dYokoY31, dYokoX32, dYokoY32)
        dYokoX3 = 20
        dYokoY31 = 153.5
        dYokoX32 = 268
        dYokoY32 = dYokoY31
        DrawKeisen3(e, dYokoX3, dYokoY31, dYokoX32, dYokoY32)
        dYokoY31 = 159
        dYokoY32 = dYokoY31
        DrawKeisen(e, dYokoX3, dYokoY31, dYokoX32, dYokoY32)
        dYokoY31 = 164.5
        dYokoY32 = dYokoY31
        DrawKeisen3(e, dYokoX3, dYokoY31, dYokoX32, dYokoY32)
        dYokoY31 = 170
        dYokoY32 = dYokoY31
        DrawKeisen3(e, dYokoX3, dYokoY31, dYokoX32, dYokoY32)
        dTateX1 = 20
        dYokoY31 = 142.5
        dTateY11 = dTateX1
        dTateY12 = 170
        DrawKeisen3(e, dTateX1, dYokoY31, dTateY11, dTateY12)
        dTateX1 = 58.5
        dTateY11 = dTateX1
        DrawKeisen(e, dTateX1, dYokoY31, dTateY11, dTateY12)
        dTateX1 = 87
        dTateY11 = dTateX1
        DrawKeisen(e, dTateX1, dYokoY31, dTateY11, dTateY12)
        dTateX1 = 115.5
        dTateY11 = dTateX1
        DrawKeisen(e, dTateX1, dYokoY31, dTateY11, dTateY12)
        dTateX1 = 168.5
        dTateY11 = dTateX1
        DrawKeisen(e, dTateX1, dYokoY31, dTateY11, dTateY12)
        dTateX1 = 201.5
        dTateY11 = dTateX1
        DrawKeisen(e, dTateX1, dYokoY31, dTateY11, dTateY12)
        dTateX1 = 268
        dTateY11 = dTateX1
        DrawKeisen3(e, dTateX1, dYokoY31, dTateY11, dTateY12)

        dTateX1 = 142
        dYokoY31 = 148
        dTateY11 = dTateX1
        dTateY12 = 170
        DrawKeisen(e, dTateX1, dYokoY31, dTateY11, dTateY12)

        ' Header text is placed after the rules, and each centred call's x and width match the
        ' column borders drawn above.
        DrawMidStr(e, "1. 家 賃 等 計 画 表", 20, 19, 248, dNormal, pnt12, col)
        DrawLeftStr(e, "住宅", 22, 29, dNormal, pnt8, col)
        DrawMidStr(e, "住宅の形式", 20, 33, 26, dNormal11, pnt8, col)
        DrawMidStr(e, "戸当たり", 46, 34, 25, dNormal4dot5, pnt8, col)
        DrawMidStr(e, "専用床面積（m2）", 46, 38.5, 25, dNormal4dot5, pnt8, col)
        DrawMidStr(e, "戸　数", 71, 33, 19, dNormal11, pnt8, col)
        DrawMidStr(e, "専用床面積", 90, 34, 25, dNormal4dot5, pnt8, col)
        DrawMidStr(e, "当たり家賃（円）", 90, 38.5, 25, dNormal4dot5, pnt8, col)
        DrawMidStr(e, "戸当たり家賃", 115, 34, 25, dNormal4dot5, pnt8, col)
        DrawMidStr(e, "（千円）", 115, 38.5, 25, dNormal4dot5, pnt8, col)
        DrawMidStr(e, "家賃収入", 140, 33, 50, dNormal5dot5, pnt8, col)
        DrawMidStr(e, "月額（千円）", 140, 38.5, 25, dNormal5dot5, pnt8, col)
        DrawMidStr(e, "年額（千円）", 165, 38.5, 25, dNormal5dot5, pnt8, col)
        DrawMidStr(e, "（千円）", 190, 38.5, 25, dNormal4dot5, pnt8, col)
        DrawMidStr(e, "（千円）", 215, 38.5, 25, dNormal4dot5, pnt8, col)
        DrawMidStr(e, "備　考", 240, 33, 28, dNormal11, pnt8, col)
        ' The total labels sit in the bottom row of each table, at y 82.5, 129 and 164.5.
        DrawMidStr(e, "合　計", 20, 82.5, 26, dNormal5dot5, pnt8, col)
        DrawLeftStr(e, "施設", 22, 92, dNormal, pnt8, col)
        DrawMidStr(e, "階数", 20, 96, 10.5, dNormal11, pnt8, col)
        DrawMidStr(e, "用　途", 30.5, 96, 28, dNormal11, pnt8, col)
        DrawMidStr(e, "専用床面積", 58.5, 97, 28.5, dNormal4dot5, pnt8, col)
        DrawMidStr(e, "（m2）", 58.5, 101.5, 28.5, dNormal4dot5, pnt8, col)
        DrawMidStr(e, "専用床面積", 87, 97, 28.5, dNormal4dot5, pnt8, col)
        DrawMidStr(e, "当たり賃貸料（千円）", 87, 101.5, 28.5, dNormal4dot5, pnt8, col)
        DrawMidStr(e, "施設賃貸料収入", 115.5, 96, 53, dNormal5dot5, pnt8, col)
        DrawMidStr(e, "月額（千円）", 115.5, 101.5, 26.5, dNormal5dot5, pnt8, col)
        DrawMidStr(e, "年額（千円）", 142, 101.5, 26.5, dNormal5dot5, pnt8, col)
        DrawMidStr(e, "（千円）", 168.5, 101.5, 33, dNormal4dot5, pnt8, col)
        DrawMidStr(e, "（千円）", 201.5, 101.5, 31, dNormal4dot5, pnt8, col)
        DrawMidStr(e, "備　考", 232.5, 96, 35.5, dNormal11, pnt8, col)
        DrawMidStr(e, "合計", 20, 129, 10.5, dNormal6, pnt8, col)
        DrawLeftStr(e, "駐車場", 22, 138.5, dNormal, pnt8, col)
        DrawMidStr(e, "車　種", 20, 142.5, 38.5, dNormal11, pnt8, col)
        DrawMidStr(e, "１台当たり", 58.5, 143.5, 28.5, dNormal4dot5, pnt8, col)
        DrawMidStr(e, "賃貸料（千円）", 58.5, 148, 28.5, dNormal4dot5, pnt8, col)
        DrawMidStr(e, "台　数", 87, 142.5, 28.5, dNormal11, pnt8, col)
        DrawMidStr(e, "駐車場賃貸料収入", 115.5, 142.5, 53, dNormal5dot5, pnt8, col)
        DrawMidStr(e, "月額（千円）", 115.5, 148, 26.5, dNormal5dot5, pnt8, col)
        DrawMidStr(e, "年額（千円）", 142, 148, 26.5, dNormal5dot5, pnt8, col)
        DrawMidStr(e, "（千円）", 168.5, 148, 33, dNormal4dot5, pnt8, col)
        DrawMidStr(e, "備　考", 201.5, 142.5, 66.5, dNormal11, pnt8, col)
        ' The two row labels of the parking table start at x 33, inside the vehicle type column.
        DrawLeftStr(e, "普通車", 33, 153.5, dNormal5dot5, pnt8, col)
        DrawLeftStr(e, "軽自動車", 33, 159, dNormal5dot5, pnt8, col)
        DrawMidStr(e, "合　計", 20, 164.5, 38.5, dNormal5dot5, pnt8, col)

    End Sub

End Class
