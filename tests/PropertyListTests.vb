Imports System.Collections.Generic

' The property list of the main window: 新規 and 削除 through DeleteDB.
Public Class PropertyListTests

    <Fact>
    Public Sub NewPropertyIsListedAndSelectedAndAnEmptyNameAddsNone()
        Dim main As FileManage = StartMain()
        Try
            ' The first 新規 is answered with ビルA. The second is answered with an empty name, and
            ' the row count below shows it added nothing.
            Run(Sub() main.ButtonNew.PerformClick(), Type("ビルA"))
            Run(Sub() main.ButtonNew.PerformClick(), Type(""))
            Assert.Equal(1, main.GridBukken.Rows.Count)
            ' The new property becomes the selection, so SelectIndex and Bukkenmei both point at
            ' it.
            Assert.Equal(1L, SelectIndex)
            Assert.Equal("ビルA", Bukkenmei)
            Assert.Equal("ビルA", Scalar("SELECT 物件名 FROM 物件Ｍ WHERE [Index] = 1"))
        Finally
            main.Close()
        End Try
    End Sub

    ''' <summary>Two properties with a row in every table; the main window shows them, the first selected.</summary>
    Private Function MainWithTwoProperties() As FileManage
        StartMain().Close()
        ' Both properties get a row in each of the nine tables, so RowsOf counts 9 for either
        ' index before a delete.
        Sql("INSERT INTO 物件Ｍ([Index], 物件名) VALUES (1, 'ビルA'), (2, 'ビルB')")
        For n As Integer = 1 To 9
            Sql(String.Format("INSERT INTO TABLE{0}([Index]) VALUES (1), (2)", n))
        Next
        Sql("UPDATE TABLE9 SET 住宅家賃 = 1234.5, 住宅年数 = 3 WHERE [Index] = 1", "UPDATE TABLE1 SET 住宅形式1 = '2LDK', 床面積1 = 55.5 WHERE [Index] = 1")
        Dim main As FileManage = OpenMain()
        main.GridBukken.CurrentCell = main.GridBukken.Rows(0).Cells(0)
        Return main
    End Function

    ''' <summary>
    ''' Adds up the rows with the given [Index] across TABLE1 to TABLE9. A result of 9 means one row
    ''' in each table, and 0 means none are left.
    ''' </summary>
    Private Function RowsOf(ByVal index As Integer) As Integer
        Dim count As Integer = 0
        For n As Integer = 1 To 9
            count += CInt(Scalar(String.Format("SELECT COUNT(*) FROM TABLE{0} WHERE [Index] = {1}", n, index)))
        Next
        Return count
    End Function

    <Fact>
    Public Sub DeleteRemovesTheSelectedPropertyOnly()
        Dim main As FileManage = MainWithTwoProperties()
        Try
            ' Button1 on DeleteDB goes ahead, and the two message boxes that follow are each
            ' answered OK.
            Run(Sub() main.ButtonDelete.PerformClick(),
                OnForm(Of DeleteDB)(Sub(f) f.Button1.PerformClick()),
                Reply(DialogResult.OK),
                Reply(DialogResult.OK))
            Assert.Equal(0, RowsOf(1))
            ' Property 2 keeps all nine rows, so the delete touches only the selected index.
            Assert.Equal(9, RowsOf(2))
            Assert.Equal(1L, Scalar("SELECT COUNT(*) FROM 物件Ｍ"))
            Assert.Equal(1, main.GridBukken.Rows.Count)
            ' The remaining property, ビルB, becomes the selection after the delete.
            Assert.Equal("ビルB", Bukkenmei)
        Finally
            main.Close()
        End Try
    End Sub

    <Fact>
    Public Sub NoCancelAndAFailedDeleteDeleteNothing()
        Dim main As FileManage = MainWithTwoProperties()
        Try
            ' Button2 on DeleteDB backs out before any message box is shown.
            Run(Sub() main.ButtonDelete.PerformClick(),
                OnForm(Of DeleteDB)(Sub(f) f.Button2.PerformClick()))
            ' This time Button1 goes ahead, but the next message box is answered Cancel, which
            ' also leaves the data as it was.
            Run(Sub() main.ButtonDelete.PerformClick(),
                OnForm(Of DeleteDB)(Sub(f) f.Button1.PerformClick()),
                Reply(DialogResult.Cancel))
            Assert.Equal(9, RowsOf(1))
            Assert.Equal(2L, Scalar("SELECT COUNT(*) FROM 物件Ｍ"))
            Assert.Equal(2, main.GridBukken.Rows.Count)

            ' A later table that refuses the delete shows the error and leaves every table and the list as they were.
            Sql("CREATE TRIGGER refuse BEFORE DELETE ON TABLE5 BEGIN SELECT RAISE(ABORT, 'TABLE5 refused'); END")
            Dim texts As New List(Of String)
            ' The second reply keeps the text of the error that the trigger raises.
            Run(Sub() main.ButtonDelete.PerformClick(),
                OnForm(Of DeleteDB)(Sub(f) f.Button1.PerformClick()),
                Reply(DialogResult.OK),
                Reply(DialogResult.OK, texts))
            Assert.Contains("TABLE5 refused", texts(0))
            ' Index 1 still has nine rows, so no table, including those handled before TABLE5,
            ' kept a partial delete.
            Assert.Equal(9, RowsOf(1))
            Assert.Equal(2, main.GridBukken.Rows.Count)
        Finally
            main.Close()
        End Try
    End Sub
End Class
