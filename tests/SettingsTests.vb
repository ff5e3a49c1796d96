Imports System.Collections.Generic
Imports System.IO

' The start and the settings dialogs, opened from the main window as a user opens them.
Public Class SettingsTests

    <Fact>
    Public Sub StartWritesDefaultSystemFile()
        Dim main As FileManage = StartMain()
        Try
            ' Starting the main window creates data/SYSTEM.DAT relative to the working directory.
            Assert.True(File.Exists(Path.Combine("data", "SYSTEM.DAT")))
            ' The globals are cleared before SysLoad, so the default values must be read from the
            ' file rather than left over in memory.
            Calc_Year = 0
            PaperSize = ""
            SysLoad()
            ' The defaults are KEIKANISSU years, A4 paper and Tax_SW 1.
            Assert.Equal(KEIKANISSU, Calc_Year)
            Assert.Equal("A4", PaperSize)
            Assert.Equal(1, Tax_SW)
            Assert.Equal("建築物経営計画書 Version 1.7.2", main.Text)
            ' NumericFmt(3) is the whole-number format with thousands separators.
            Assert.Equal("{0:#,##0}", NumericFmt(3))
            ' A comma in the backup folder keeps the rest of the file readable.
            DataBackupPath = "/tmp/a,b"
            CompanyNamae = "テスト"
            SysSave()
            ' Both values are cleared before the reload, so the assertions pass only if SysSave
            ' wrote them and SysLoad split the fields back correctly.
            DataBackupPath = "" : CompanyNamae = ""
            SysLoad()
            Assert.Equal("/tmp/a,b", DataBackupPath)
            Assert.Equal("テスト", CompanyNamae)
        Finally
            main.Close()
        End Try
    End Sub

    <Fact>
    Public Sub CompanyInfoSavesTheFourFields()
        Dim main As FileManage = StartMain()
        Try
            ' Button1 on CompanyInfo saves the four edit boxes.
            Run(Sub() main.MenuCompany.PerformClick(),
                OnForm(Of CompanyInfo)(Sub(f)
                                           f.Edit1.Text = "株式会社テスト"
                                           f.Edit2.Text = "東京都千代田区1-1"
                                           f.Edit3.Text = "03-1111-2222"
                                           f.Edit4.Text = "03-3333-4444"
                                           f.Button1.PerformClick()
                                       End Sub))
            ' The four globals are blanked, so the reload shows the values were written to the
            ' file.
            CompanyNamae = "" : CompanyAddress = "" : CompanyTel = "" : CompanyFax = ""
            SysLoad()
            Assert.Equal("株式会社テスト", CompanyNamae)
            Assert.Equal("東京都千代田区1-1", CompanyAddress)
            Assert.Equal("03-1111-2222", CompanyTel)
            Assert.Equal("03-3333-4444", CompanyFax)
        Finally
            main.Close()
        End Try
    End Sub

    <Fact>
    Public Sub SetPrinterSavesPaperAndMarginsAndCancelKeepsThem()
        Dim main As FileManage = StartMain()
        Try
            Run(Sub() main.MenuPrinter.PerformClick(),
                OnForm(Of SetPrinter)(Sub(f)
                                          ' Index 1 of Combo1 reads back as "B4", and Number2 and
                                          ' Number3 become TopMargin and LeftMargin. Button2
                                          ' confirms.
                                          f.Combo1.SelectedIndex = 1
                                          f.Number2.Value = 5
                                          f.Number3.Value = 7
                                          f.Button2.PerformClick()
                                      End Sub))
            PaperSize = "" : TopMargin = 0 : LeftMargin = 0
            SysLoad()
            Assert.Equal("B4", PaperSize)
            Assert.Equal(5.0!, TopMargin)
            Assert.Equal(7.0!, LeftMargin)

            ' The second visit changes the paper and the top margin but leaves with Button1, and
            ' the reload below shows the file was not rewritten.
            Run(Sub() main.MenuPrinter.PerformClick(),
                OnForm(Of SetPrinter)(Sub(f)
                                          f.Combo1.SelectedIndex = 2
                                          f.Number2.Value = 9
                                          f.Button1.PerformClick()
                                      End Sub))
            ' PrintScale is read straight after this dialog closes, before any SysLoad.
            Assert.Equal(1.226!, PrintScale)
            SysLoad()
            Assert.Equal("B4", PaperSize)
            Assert.Equal(5.0!, TopMargin)
        Finally
            main.Close()
        End Try
    End Sub

    <Fact>
    Public Sub BackupCopiesTheDataFiles()
        Dim main As FileManage = StartMain()
        Try
            ' Known text in ManagePlan.mdb lets the backup copy be compared by its contents.
            File.WriteAllText(Path.Combine("data", "ManagePlan.mdb"), "database")
            ' A new GUID folder under the temp path keeps each run's target unused.
            Dim target As String = Path.Combine(Path.GetTempPath(), "ManagePlanBackup" & Guid.NewGuid().ToString("N"))
            Dim messages As New List(Of String)
            ' Button3 starts the backup. Two message boxes follow, and the second one carries the
            ' result. Button1 then closes the dialog.
            Run(Sub() main.MenuBackup.PerformClick(),
                OnForm(Of Backup)(Sub(f)
                                      f.Edit1.Text = target
                                      f.Button3.PerformClick()
                                  End Sub),
                Reply(DialogResult.OK),
                Reply(DialogResult.OK, messages),
                OnForm(Of Backup)(Sub(f) f.Button1.PerformClick()))
            Assert.Equal("database", File.ReadAllText(Path.Combine(target, "ManagePlan.mdb")))
            Assert.Equal(File.ReadAllText(Path.Combine("data", "SYSTEM.DAT")), File.ReadAllText(Path.Combine(target, "SYSTEM.DAT")))
            Assert.Contains("バックアップが終了しました。", messages(0))

            ' A target that cannot be made tells the error instead of a finished backup.
            Dim blocked As String = Path.Combine(target, "ManagePlan.mdb", "sub")
            ' The list is cleared, so messages(0) below is the result of this second backup.
            messages.Clear()
            Run(Sub() main.MenuBackup.PerformClick(),
                OnForm(Of Backup)(Sub(f)
                                      f.Edit1.Text = blocked
                                      f.Button3.PerformClick()
                                  End Sub),
                Reply(DialogResult.OK),
                Reply(DialogResult.OK, messages),
                OnForm(Of Backup)(Sub(f) f.Button1.PerformClick()))
            Assert.DoesNotContain("バックアップが終了しました。", messages(0))
            ' ManagePlan.mdb under the first target is now a file, so no folder can be made
            ' beneath it and the path never exists.
            Assert.False(Directory.Exists(blocked))
        Finally
            main.Close()
        End Try
    End Sub

    <Fact>
    Public Sub LicenceDialogRefusesAKey()
        Dim main As FileManage = StartMain()
        Try
            Dim message As String = Nothing
            Dim stillOpen As Boolean
            ' A key in the wrong form is typed into the five boxes and sent with Button2. The
            ' label text and visibility are taken before Button1 closes the dialog.
            Run(Sub() main.MenuLisence.PerformClick(),
                OnForm(Of SetLisence)(Sub(f)
                                          f.Edit1.Text = "ABCD"
                                          f.Edit2.Text = "12345"
                                          f.Edit3.Text = "12345"
                                          f.Edit4.Text = "12345"
                                          f.Edit5.Text = "12345"
                                          f.Button2.PerformClick()
                                          message = f.LabelMSG.Text
                                          stillOpen = f.Visible
                                          f.Button1.PerformClick()
                                      End Sub))
            Assert.Equal("正規のライセンスキーを入力して下さい。", message)
            ' The dialog stays open after a refused key so the key can be corrected.
            Assert.True(stillOpen)
            ' RunMode stays 0 because the key was not accepted.
            Assert.Equal(0, RunMode)
        Finally
            main.Close()
        End Try
    End Sub

    <Fact>
    Public Sub VersionDialogShowsTheVersion()
        Dim main As FileManage = StartMain()
        Try
            Dim shown As String = Nothing
            Run(Sub() main.MenuVersion.PerformClick(),
                OnForm(Of HelpVersion)(Sub(f)
                                           shown = f.Label2.Text
                                           f.Button1.PerformClick()
                                       End Sub))
            ' The label matches the version in the main window's title, which
            ' StartWritesDefaultSystemFile checks.
            Assert.Equal("Version 1.7.2", shown)
        Finally
            main.Close()
        End Try
    End Sub
End Class

' 消費税設定 (SetTax), opened from the main window.
Public Class SetTaxTests

    <Fact>
    Public Sub ConfirmSavesTheYearsAndRatesAndFewerYearsLockTheLaterInputs()
        Dim main As FileManage = StartMain()
        Try
            Dim usable As String = Nothing
            Run(Sub() main.MenuSetTax.PerformClick(),
                OnForm(Of SetTax)(Sub(f)
                                      ' Number100 sets the year count and Number3 the rate that
                                      ' comes back in VAT(2). Button2 confirms.
                                      Key(f.Number100, "20")
                                      Key(f.Number3, "8")
                                      usable = f.Number20.Enabled & "," & f.Number21.Enabled & "," & f.Number50.Enabled
                                      f.Button2.PerformClick()
                                  End Sub))
            ' With 20 years, only Number20 of the three inputs checked stays enabled, and Number21
            ' and Number50 are locked.
            Assert.Equal("True,False,False", usable)
            ' Calc_Year and VAT(2) are zeroed, so the assertions after SysLoad can only see saved
            ' values.
            Calc_Year = 0
            VAT(2) = 0
            SysLoad()
            Assert.Equal(20, Calc_Year)
            Assert.Equal(8.0!, VAT(2))
        Finally
            main.Close()
        End Try
    End Sub

    <Fact>
    Public Sub CancelKeepsTheOldValues()
        Dim main As FileManage = StartMain()
        Try
            Run(Sub() main.MenuSetTax.PerformClick(),
                OnForm(Of SetTax)(Sub(f)
                                      ' Button1 cancels, so neither the 10 years nor the 5 typed
                                      ' into Number1 is kept.
                                      Key(f.Number100, "10")
                                      Key(f.Number1, "5")
                                      f.Button1.PerformClick()
                                  End Sub))
            ' The year count in memory is still the default before the file is even reread.
            Assert.Equal(KEIKANISSU, Calc_Year)
            SysLoad()
            Assert.Equal(KEIKANISSU, Calc_Year)
            ' VAT(0) is still 0 after the reload, so the 5 typed into Number1 was not saved.
            Assert.Equal(0.0!, VAT(0))
        Finally
            main.Close()
        End Try
    End Sub
End Class
