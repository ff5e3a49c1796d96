' Lets the user enter a license key in five fields, check it and store it. On load the form is
' hidden and the cursor set to wait while tooltips, Enter-key navigation and the prompt are
' prepared. The confirm button calls InputLisenceKey, which joins the five fields, passes them to
' mfCheckKey and sets the shared RunMode from the result. An accepted key is written out and
' closes the form, while a rejected key keeps the form open so the user can retry. QuitFlag makes
' QuitSub skip Close once a button has already closed the form.
Option Strict On

Public Class SetLisence
    ''' <summary>
    ''' Set to True after a button has called QuitSub, so the QuitSub call made by the Closed
    ''' handler does nothing.
    ''' </summary>
    Dim QuitFlag As Boolean


    Private Sub SetLisence_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Visible = False
        Cursor.Current = System.Windows.Forms.Cursors.WaitCursor

        '画面のセット
        '割り込みボタン
        ToolTip1.SetToolTip(Me.Button1, "キャンセルして前の画面に戻る")
        ToolTip1.SetToolTip(Me.Button2, "設定値を確定して前の画面に戻る")

        ToolTip1.SetToolTip(Button3, "ヘルプ画面の表示")

        ' Pressing Enter in any of the five key fields moves focus to the next control.
        Edit1.Shortcuts.Add(System.Windows.Forms.Keys.Enter, GrapeCity.Win.Input.KeyActions.NextControl)
        Edit2.Shortcuts.Add(System.Windows.Forms.Keys.Enter, GrapeCity.Win.Input.KeyActions.NextControl)
        Edit3.Shortcuts.Add(System.Windows.Forms.Keys.Enter, GrapeCity.Win.Input.KeyActions.NextControl)
        Edit4.Shortcuts.Add(System.Windows.Forms.Keys.Enter, GrapeCity.Win.Input.KeyActions.NextControl)
        Edit5.Shortcuts.Add(System.Windows.Forms.Keys.Enter, GrapeCity.Win.Input.KeyActions.NextControl)


        'ツールチップ
        ToolTip1.SetToolTip(Button1, "キャンセルして元の画面に戻る")
        ToolTip1.SetToolTip(Button2, "設定値を確定して元の画面に戻る")

        'メッセージ
        LabelMSG.Text = "ライセンスキーを入力して確定ボタンを押して下さい。"


        Cursor.Current = System.Windows.Forms.Cursors.Default
        Me.Visible = True

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Shows the License.html topic from the help file named by HelpProvider1.HelpNamespace.
        Help.ShowHelp(New Control, HelpProvider1.HelpNamespace, HelpNavigator.Topic, "html\License.html")
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Call QuitSub()
        QuitFlag = True
    End Sub


    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim Ret As Boolean
        Ret = InputLisenceKey()
        If Ret = False Then
            LabelMSG.Text = "正規のライセンスキーを入力して下さい。"
        Else
            Call QuitSub()
            QuitFlag = True
        End If
    End Sub

    Private Sub SetLisence_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        Call QuitSub()
    End Sub

    Private Sub QuitSub()
        If QuitFlag Then
            Exit Sub
        End If
        Me.Close()

    End Sub

    ''' <summary>
    ''' Returns True only when mfCheckKey returns -1; any other value counts as a rejected key.
    ''' </summary>
    Private Function InputLisenceKey() As Boolean
        Dim InitData As MF_INITIAL
        InitData.nVersion = &H10000000
        Dim Ret As Integer
        Dim Result As Boolean
        Dim RetStr As String
        Dim NotesServer As Integer
        NotesServer = -1
        Dim Key As String
        Dim SubKey As String


        mfInitial(InitData)
        SubKey = "Software\ManagePlan"
        Key = "LisenceKey"
        RetStr = New String(CChar(Chr(0)), 24)

        ' The segments are joined with no separator, so "12" and "34" become "1234".
        RetStr = Edit1.Text _
               & Edit2.Text _
               & Edit3.Text _
               & Edit4.Text _
               & Edit5.Text

        Ret = CInt(mfCheckKey(0, IDkey, SubID, RetStr))

        If Ret = -1 Then
            ' RunMode is set to 1 on an accepted key and to 0 otherwise.
            RunMode = 1
            SubKey = "Software\ManagePlan"
            Key = "LisenceKey"
            mfWriteCode(3, SubKey, Key, 0, RetStr, IDkey, SubID)
            Result = True
            ' Once the key is accepted and stored, the fields are locked so the stored key can no
            ' longer be edited.
            Edit1.ReadOnly = True
            Edit2.ReadOnly = True
            Edit3.ReadOnly = True
            Edit4.ReadOnly = True
            Edit5.ReadOnly = True
        Else
            RunMode = 0
            Result = False
        End If
        InputLisenceKey = Result
    End Function


End Class
