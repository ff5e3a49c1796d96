' Confirms and carries out deletion of the currently selected item and all of its rows across nine
' tables. The delete button asks the user to confirm, then opens the shared connection
' ocnManagePlan. It enlists every adapter's select and delete commands in one transaction and
' calls DeleteDataBase. DeleteDataBase fills each table into dsManagePlan, removes the rows whose
' Index equals SelectIndex and writes those deletions back through the matching adapter. The
' shared DeleteFlag stays 1 only when the commit succeeds; it becomes 0 after Cancel, the back
' button or any exception, and both buttons close the form.
Partial Public Class DeleteDB
    Inherits System.Windows.Forms.Form

    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    ''' <summary>
    ''' Typed dataset that receives all nine tables; the rows marked deleted in it are what each
    ''' adapter's Update sends as deletes.
    ''' </summary>
    Friend WithEvents dsManagePlan As ManagePlan.dsManagePlan
    ''' <summary>
    ''' Adapters one to nine each serve the table of the same number; the click handler needs both
    ''' SelectCommand and DeleteCommand set on each of them.
    ''' </summary>
    Friend WithEvents odaManagePlan3 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents odaManagePlan4 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents odaManagePlan5 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents odaManagePlan6 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents odaManagePlan7 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents odaManagePlan8 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents odaManagePlan9 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents odaManagePlan1 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents odaManagePlan2 As System.Data.OleDb.OleDbDataAdapter

#Region "フォームロード時の処理"
    Private Sub DeleteDB_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The caption uses the same Bukkenmei text that titles the message boxes below.
        Me.Text = Bukkenmei
        ToolTip1.SetToolTip(Button1, "現在選択されている物件と、この物件に関する全てのデータを削除する")
        ToolTip1.SetToolTip(Button2, "前の画面に戻る")

    End Sub
#End Region

#Region "いいえボタンをクリック"
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        ' Going back counts as declining, so DeleteFlag reads 0 after this form closes.
        DeleteFlag = 0
        Me.Close()

    End Sub
#End Region

#Region "削除ボタンをクリック"
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim WAns As Integer
        ' Set before asking so that the only ways back to 0 are Cancel or a failure inside the
        ' transaction.
        DeleteFlag = 1
        WAns = MsgBox("この物件データと、この物件に関する全てのデータを削除します。", MsgBoxStyle.Exclamation + MsgBoxStyle.OKCancel, Bukkenmei)
        If WAns = MsgBoxResult.Cancel Then
            DeleteFlag = 0
        End If

        If DeleteFlag = 1 Then
            System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
            ' All nine tables are deleted in one transaction, so a failed update leaves every table as it was.
            ocnManagePlan.Open()
            ' Transaction is begun on the already opened connection; the Fill and Update calls in
            ' DeleteDataBase then run on that open connection.
            Dim trans As System.Data.Common.DbTransaction = ocnManagePlan.BeginTransaction()
            ' Both commands need the transaction: OleDb refuses to run a command on a connection
            ' with a pending transaction unless that command is enlisted, so the Fill calls would
            ' fail as well as the deletes.
            For Each oda As System.Data.OleDb.OleDbDataAdapter In New System.Data.OleDb.OleDbDataAdapter() {odaManagePlan1, odaManagePlan2, odaManagePlan3, odaManagePlan4, odaManagePlan5, odaManagePlan6, odaManagePlan7, odaManagePlan8, odaManagePlan9}
                oda.SelectCommand.Transaction = trans
                oda.DeleteCommand.Transaction = trans
            Next
            Try
                Call DeleteDataBase()
                trans.Commit()
            Catch ex As Exception
                ' Any exception from a Fill or from any of the nine Updates lands here, so deletes
                ' already sent for earlier tables are undone too.
                trans.Rollback()
                ' Clearing the flag suppresses the completion message and reports the failure
                ' through DeleteFlag.
                DeleteFlag = 0
                MsgBox(ex.Message, MsgBoxStyle.Critical, Bukkenmei)
            End Try
            ' Closed on both the commit and rollback paths, since the catch does not rethrow.
            ocnManagePlan.Close()
            System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
            If DeleteFlag = 1 Then
                WAns = MsgBox("削除が完了しました。", MsgBoxStyle.Information, "削除")
            End If
        End If

        ' Reached on every path, whether the user cancelled, the delete failed or the delete
        ' succeeded.
        Me.Close()
    End Sub
#End Region

#Region "データベース・ファイル削除処理"
    ''' <summary>
    ''' Nine identical blocks, one per table, run in order. Each block removes matching rows through
    ''' the form's BindingContext and then calls Update, which issues the DeleteCommand for each
    ''' removed row. Any exception propagates to the caller's rollback.
    ''' </summary>
    Private Sub DeleteDataBase()
        Dim RecordCount As Integer
        Dim RecordNumber As Integer
        Dim Username As Long


        ' Each table is filled inside the open transaction, so the rows examined are those visible
        ' to it; Fill leaves the connection open because the caller opened it.
        odaManagePlan1.Fill(dsManagePlan, "TABLE1")
        odaManagePlan2.Fill(dsManagePlan, "TABLE2")
        odaManagePlan3.Fill(dsManagePlan, "TABLE3")
        odaManagePlan4.Fill(dsManagePlan, "TABLE4")
        odaManagePlan5.Fill(dsManagePlan, "TABLE5")
        odaManagePlan6.Fill(dsManagePlan, "TABLE6")
        odaManagePlan7.Fill(dsManagePlan, "TABLE7")
        odaManagePlan8.Fill(dsManagePlan, "TABLE8")
        odaManagePlan9.Fill(dsManagePlan, "TABLE9")

        'Table1のデータベースに該当する物件を検索する
        RecordCount = BindingContext(dsManagePlan, "TABLE1").Count
        ' An empty table skips both the scan and its Update.
        If RecordCount > 0 Then
            'データベース件数が現在選択されている物件のデータベース件数ナンバーと一致したら
            For RecordNumber = RecordCount - 1 To 0 Step -1
                ' The loop runs from the last position down so that removing a row never shifts
                ' the rows still to be checked. Example: with three rows where positions 0 and 2
                ' match, position 2 is removed, 1 is kept and 0 is removed. Reading position 0
                ' after the removal at 2 still finds the same row.
                If dsManagePlan.TABLE1(RecordNumber).Item("Index") = SelectIndex Then
                    'そのデータベースを削除する
                    BindingContext(dsManagePlan, "TABLE1").RemoveAt(RecordNumber)
                End If
            Next
            'Table1をアップデートする
            BindingContext(dsManagePlan, "TABLE1").EndCurrentEdit()
            ' Update returns the number of rows it deleted; the count is kept in a local variable
            ' that nothing reads afterwards.
            Username = odaManagePlan1.Update(dsManagePlan, "TABLE1")
        End If

        'Table2のデータベースに該当する物件を検索する
        RecordCount = BindingContext(dsManagePlan, "TABLE2").Count
        If RecordCount > 0 Then
            'データベース件数が現在選択されている物件のデータベース件数ナンバーと一致したら
            For RecordNumber = RecordCount - 1 To 0 Step -1
                If dsManagePlan.TABLE2(RecordNumber).Item("Index") = SelectIndex Then
                    'そのデータベースを削除する
                    BindingContext(dsManagePlan, "TABLE2").RemoveAt(RecordNumber)
                End If
            Next
            'Table2をアップデートする
            BindingContext(dsManagePlan, "TABLE2").EndCurrentEdit()
            Username = odaManagePlan2.Update(dsManagePlan, "TABLE2")
        End If

        'Table3のデータベースに該当する物件を検索する
        RecordCount = BindingContext(dsManagePlan, "TABLE3").Count
        If RecordCount > 0 Then
            'データベース件数が現在選択されている物件のデータベース件数ナンバーと一致したら
            For RecordNumber = RecordCount - 1 To 0 Step -1
                If dsManagePlan.TABLE3(RecordNumber).Item("Index") = SelectIndex Then
                    'そのデータベースを削除する
                    BindingContext(dsManagePlan, "TABLE3").RemoveAt(RecordNumber)
                End If
            Next
            'Table3をアップデートする
            BindingContext(dsManagePlan, "TABLE3").EndCurrentEdit()
            Username = odaManagePlan3.Update(dsManagePlan, "TABLE3")
        End If

        'Table4のデータベースに該当する物件を検索する
        RecordCount = BindingContext(dsManagePlan, "TABLE4").Count
        If RecordCount > 0 Then
            'データベース件数が現在選択されている物件のデータベース件数ナンバーと一致したら
            For RecordNumber = RecordCount - 1 To 0 Step -1
                If dsManagePlan.TABLE4(RecordNumber).Item("Index") = SelectIndex Then
                    'そのデータベースを削除する
                    BindingContext(dsManagePlan, "TABLE4").RemoveAt(RecordNumber)
                End If
            Next
            'Table4をアップデートする
            BindingContext(dsManagePlan, "TABLE4").EndCurrentEdit()
            Username = odaManagePlan4.Update(dsManagePlan, "TABLE4")
        End If

        'Table5のデータベースに該当する物件を検索する
        RecordCount = BindingContext(dsManagePlan, "TABLE5").Count
        If RecordCount > 0 Then
            'データベース件数が現在選択されている物件のデータベース件数ナンバーと一致したら
            For RecordNumber = RecordCount - 1 To 0 Step -1
                If dsManagePlan.TABLE5(RecordNumber).Item("Index") = SelectIndex Then
                    'そのデータベースを削除する
                    BindingContext(dsManagePlan, "TABLE5").RemoveAt(RecordNumber)
                End If
            Next
            'Table5をアップデートする
            BindingContext(dsManagePlan, "TABLE5").EndCurrentEdit()
            Username = odaManagePlan5.Update(dsManagePlan, "TABLE5")
        End If

        'Table6のデータベースに該当する物件を検索する
        RecordCount = BindingContext(dsManagePlan, "TABLE6").Count
        If RecordCount > 0 Then
            'データベース件数が現在選択されている物件のデータベース件数ナンバーと一致したら
            For RecordNumber = RecordCount - 1 To 0 Step -1
                If dsManagePlan.TABLE6(RecordNumber).Item("Index") = SelectIndex Then
                    'そのデータベースを削除する
                    BindingContext(dsManagePlan, "TABLE6").RemoveAt(RecordNumber)
                End If
            Next
            'Table6をアップデートする
            BindingContext(dsManagePlan, "TABLE6").EndCurrentEdit()
            Username = odaManagePlan6.Update(dsManagePlan, "TABLE6")
        End If

        'Table7のデータベースに該当する物件を検索する
        RecordCount = BindingContext(dsManagePlan, "TABLE7").Count
        If RecordCount > 0 Then
            'データベース件数が現在選択されている物件のデータベース件数ナンバーと一致したら
            For RecordNumber = RecordCount - 1 To 0 Step -1
                If dsManagePlan.TABLE7(RecordNumber).Item("Index") = SelectIndex Then
                    'そのデータベースを削除する
                    BindingContext(dsManagePlan, "TABLE7").RemoveAt(RecordNumber)
                End If
            Next
            'Table7をアップデートする
            BindingContext(dsManagePlan, "TABLE7").EndCurrentEdit()
            Username = odaManagePlan7.Update(dsManagePlan, "TABLE7")
        End If

        'Table8のデータベースに該当する物件を検索する
        RecordCount = BindingContext(dsManagePlan, "TABLE8").Count
        If RecordCount > 0 Then
            'データベース件数が現在選択されている物件のデータベース件数ナンバーと一致したら
            For RecordNumber = RecordCount - 1 To 0 Step -1
                If dsManagePlan.TABLE8(RecordNumber).Item("Index") = SelectIndex Then
                    'そのデータベースを削除する
                    BindingContext(dsManagePlan, "TABLE8").RemoveAt(RecordNumber)
                End If
            Next
            'Table8をアップデートする
            BindingContext(dsManagePlan, "TABLE8").EndCurrentEdit()
            Username = odaManagePlan8.Update(dsManagePlan, "TABLE8")
        End If

        'Table9のデータベースに該当する物件を検索する
        RecordCount = BindingContext(dsManagePlan, "TABLE9").Count
        If RecordCount > 0 Then
            'データベース件数が現在選択されている物件のデータベース件数ナンバーと一致したら
            For RecordNumber = RecordCount - 1 To 0 Step -1
                If dsManagePlan.TABLE9(RecordNumber).Item("Index") = SelectIndex Then
                    'そのデータベースを削除する
                    BindingContext(dsManagePlan, "TABLE9").RemoveAt(RecordNumber)
                End If
            Next
            'Table9をアップデートする
            BindingContext(dsManagePlan, "TABLE9").EndCurrentEdit()
            Username = odaManagePlan9.Update(dsManagePlan, "TABLE9")
        End If

        ' All nine adapters are disposed only after every Update has returned. The click handler
        ' commits the transaction and closes the form right after this, so they are not used
        ' again.
        odaManagePlan1.Dispose()
        odaManagePlan2.Dispose()
        odaManagePlan3.Dispose()
        odaManagePlan4.Dispose()
        odaManagePlan5.Dispose()
        odaManagePlan6.Dispose()
        odaManagePlan7.Dispose()
        odaManagePlan8.Dispose()
        odaManagePlan9.Dispose()

    End Sub
#End Region

End Class
