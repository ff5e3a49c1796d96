Imports System.Collections.Generic
Imports System.IO

' 印刷プレビュー and 印刷 from the main window, on a property with data in every table.
Public Class PrintFormTests

    ''' <summary>
    ''' Starting and closing the main window before the inserts, then opening it again, lets the new
    ''' window list the property these rows describe. Every row uses [Index] 1, so they all belong
    ''' to that one property.
    ''' </summary>
    Private Function MainWithFullPlan() As FileManage
        StartMain().Close()
        Sql("INSERT INTO 物件Ｍ([Index], 物件名) VALUES (1, 'テストビル')",
            "INSERT INTO TABLE1([Index], 住宅形式1, 床面積1, 戸数1, 戸当たり家賃1, 敷金係数, 礼金係数, 家賃収入管理係数, 家賃計上) VALUES (1, '2LDK', 50, 10, 100, 3, 1, 5, 1)",
            "INSERT INTO TABLE2([Index], 階数1, 用途1, 床面積1, 賃貸料1, 敷金係数, 権利金係数, 普通車賃貸料, 普通車台数, 駐車場敷金係数) VALUES (1, 1, '店舗', 100, 200, 10, 3, 10, 5, 3)",
            "INSERT INTO TABLE3([Index], 戸数, 住宅延べ面積, 施設延べ面積, 住宅工事費2, 施設工事費2) VALUES (1, 10, 500, 100, 43210, 5000)",
            "INSERT INTO TABLE4([Index], 印紙税1) VALUES (1, 20)",
            "INSERT INTO TABLE5([Index], 摘要1, 金額1) VALUES (1, '登記費用', 300)",
            "INSERT INTO TABLE6([Index], 返済年, 住宅金利1, 住宅金利2, 施設金利, 住宅返済年, 施設返済年) VALUES (1, 20, 2, 3, 2.5, 10, 15)",
            "INSERT INTO TABLE7([Index], 土地評価額, 土地税率, 住宅評価額, 住宅税率, 施設評価額, 施設税率, 戸数, 控除額, 住宅取得税率, 施設取得税率) VALUES (1, 10000, 1.4, 100000, 1.4, 120000, 1.4, 10, 12000, 3, 4)",
            "INSERT INTO TABLE8([Index], 算式A1, 管理係数, 計上) VALUES (1, 0.5, 3, 1)",
            "INSERT INTO TABLE9([Index], 住宅家賃, 住宅敷金, 住宅礼金, 住宅割賦金1, 住宅割賦金2, 公租公課1, 住宅年数, 住宅上げ幅) VALUES (1, 12000, 3000, 1000, 500, 400, 50, 2, 10)")
        Dim main As FileManage = OpenMain()
        ' Putting the current cell on row 0 selects property 1, and the preview and print menus
        ' act on that property.
        main.GridBukken.CurrentCell = main.GridBukken.Rows(0).Cells(0)
        Return main
    End Function

    <Fact>
    Public Sub PreviewPagesZoomsPrintsAndGivesBackTheMainWindow()
        Dim main As FileManage = MainWithFullPlan()
        Try
            ' Each page label read from TextBox1, and the final state of MenuItem4, is collected
            ' here and checked in one assertion after the form has closed.
            Dim shown As New List(Of String)
            Dim pdf As String = PrintedPdf(
                Sub() Run(Sub() main.MenuPreview.PerformClick(),
                          OnForm(Of PrintForm)(Sub(f)
                                                   ' The preview opens on the first of ten pages, so
                                                   ' this reads "1/10".
                                                   shown.Add(f.TextBox1.Text)
                                                   ClickTool(f, 4)
                                                   ClickTool(f, 4)
                                                   ' Tool 4 twice and then tool 3 goes from page 1 to 3
                                                   ' and back to 2, so the label reads "2/10".
                                                   ClickTool(f, 3)
                                                   shown.Add(f.TextBox1.Text)
                                                   f.MenuItem2.PerformClick()
                                                   ' MenuItem2 and tool 0 leave the page where it was,
                                                   ' so one more tool 4 shows "3/10".
                                                   ClickTool(f, 0)
                                                   ClickTool(f, 4)
                                                   shown.Add(f.TextBox1.Text)
                                                   f.MenuItem4.PerformClick()
                                                   ' Refresh repaints the form after MenuItem4 has been
                                                   ' toggled and before its Checked state is read.
                                                   f.Refresh()
                                                   shown.Add(CStr(f.MenuItem4.Checked))
                                                   f.Button1.PerformClick()
                                               End Sub),
                          Type("1")))  ' 印刷: OK in the print dialog
            Assert.Equal(New String() {"1/10", "2/10", "3/10", "True"}, shown.ToArray())
            Assert.Contains("テストビル", PdfPage(pdf, 1))
            AssertMainUsable(main)
        Finally
            main.Close()
        End Try
    End Sub

    ''' <summary>
    ''' ToolBar raises ButtonClick only through its non-public OnButtonClick. The method is found by
    ''' reflection and invoked with the button at the given index, as a user's click would do.
    ''' </summary>
    Private Sub ClickTool(ByVal f As PrintForm, ByVal index As Integer)
        Dim click As Reflection.MethodInfo = GetType(ToolBar).GetMethod("OnButtonClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
        click.Invoke(f.ToolBar1, New Object() {New ToolBarButtonClickEventArgs(f.ToolBar1.Buttons(index))})
    End Sub

    <Fact>
    Public Sub PrintingWritesEverySectionWithItsFigures()
        Dim main As FileManage = MainWithFullPlan()
        Try
            ' The print tests need a default printer. An empty name takes the no-printer path that
            ' WithNoPrinterTheFormSaysSoAndCloses covers.
            Assert.NotEqual("", CurrentPrinterName)
            Dim pdf As String = PrintedPdf(Sub() main.MenuPrintOut.PerformClick())
            Assert.Contains("テストビル", PdfPage(pdf, 1))
            ' The cover is dated in the current era.
            Assert.Contains("令和", PdfPage(pdf, 1))
            Assert.DoesNotContain("平成", PdfPage(pdf, 1))
            ' 12,000 is 住宅家賃 from TABLE9, printed with a thousands separator.
            Assert.Contains("12,000", PdfPage(pdf, 2))
            ' 43,210 is 住宅工事費2 from TABLE3.
            Assert.Contains("43,210", PdfPage(pdf, 3))
            Assert.Contains("登記費用", PdfPage(pdf, 4))
            ' 35 matches the amount TaxCalcTests reads in Number3 for the same TABLE3 and TABLE7
            ' rows.
            Assert.Contains("35", PdfPage(pdf, 6))
            Assert.Contains("収支試算表", PdfPage(pdf, 8))
            ' 13,200 is 12,000 raised by 10 percent, which matches 住宅上げ幅 10 in TABLE9.
            Assert.Contains("13,200", PdfPage(pdf, 8))
            AssertMainUsable(main)

            ' A rate of 0 prints no payment figure that is not a number.
            Sql("UPDATE TABLE6 SET 施設金利 = 0")
            pdf = PrintedPdf(Sub() main.MenuPrintOut.PerformClick())
            ' Ten pages is the page count the preview shows for this plan.
            For page As Integer = 1 To 10
                Assert.DoesNotContain("NaN", PdfPage(pdf, page))
            Next
        Finally
            main.Close()
        End Try
    End Sub

    ''' <summary>The new PDF that print makes in ~/PDF, the cups-pdf queue's folder.</summary>
    Private Function PrintedPdf(ByVal print As Action) As String
        Dim folder As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), "PDF")
        Dim before As New List(Of String)
        ' PDFs already in the folder are remembered, so only a file that this print creates can be
        ' picked.
        If Directory.Exists(folder) Then before.AddRange(Directory.GetFiles(folder, "*.pdf"))
        print()
        Dim pdf As String = Nothing
        Dim waited As DateTime = DateTime.Now
        ' The folder is polled every half second for up to 60 seconds. An empty file is skipped.
        ' If several new files appear, the last one listed wins.
        Do While pdf Is Nothing AndAlso (DateTime.Now - waited).TotalSeconds < 60
            Threading.Thread.Sleep(500)
            If Directory.Exists(folder) Then
                For Each f As String In Directory.GetFiles(folder, "*.pdf")
                    If Not before.Contains(f) AndAlso New FileInfo(f).Length > 0 Then pdf = f
                Next
            End If
        Loop
        ' A null here means no new, non-empty PDF appeared within the minute.
        Assert.NotNull(pdf)
        ' A file that is non-empty may still be growing, so one more second passes before it is
        ' read.
        Threading.Thread.Sleep(1000)
        Return pdf
    End Function

    ''' <summary>The main window is enabled again and another menu item still opens its screen.</summary>
    Private Sub AssertMainUsable(ByVal main As FileManage)
        ' Enabled being true shows that the main window was handed back after the modal screen
        ' closed.
        Assert.True(main.Enabled)
        ' Opening and closing the version dialog shows that the window still responds to its
        ' menus.
        Run(Sub() main.MenuVersion.PerformClick(), OnForm(Of HelpVersion)(Sub(f) f.Button1.PerformClick()))
    End Sub

    Private Function PdfPage(ByVal pdf As String, ByVal page As Integer) As String
        ' Passing the same number to -f and -l extracts only that page, and "-" sends the text to
        ' standard output.
        Dim info As New ProcessStartInfo("pdftotext", String.Format("-f {0} -l {0} ""{1}"" -", page, pdf))
        info.UseShellExecute = False
        info.RedirectStandardOutput = True
        Using p As Process = Process.Start(info)
            ' Standard output is read to the end before WaitForExit, so a full pipe cannot stall
            ' pdftotext.
            Dim text As String = p.StandardOutput.ReadToEnd()
            p.WaitForExit()
            ' Spaces and line feeds are removed so that a name or figure split by the page layout
            ' still matches Contains.
            Return text.Replace(" ", "").Replace(vbLf, "")
        End Using
    End Function

    <Fact>
    Public Sub WithNoPrinterTheFormSaysSoAndCloses()
        Dim main As FileManage = MainWithFullPlan()
        Try
            ' With the printer name cleared, the preview does not open. The one message box that
            ' appears is answered OK and its text is kept.
            CurrentPrinterName = ""
            Dim messages As New List(Of String)
            Run(Sub() main.MenuPreview.PerformClick(), Reply(DialogResult.OK, messages))
            Assert.Contains("プリンターが選択されていません", messages(0))
            AssertMainUsable(main)
        Finally
            main.Close()
        End Try
    End Sub
End Class
