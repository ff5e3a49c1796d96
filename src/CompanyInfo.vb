''' <summary>
''' Edits the company name, address, telephone and fax in a form. The form copies the shared values
''' CompanyNamae, CompanyAddress, CompanyTel and CompanyFax into working fields and shows them in
''' Edit1 to Edit4. Each edit updates its working field. Button1 writes the working fields back and
''' calls SysSave only when CheckSystemChange finds a difference, then closes the form. QuitFlag
''' lets QuitSub run once, whether it is reached from Button1 or from the Closed event.
''' </summary>
Public Class CompanyInfo

#Region "定数定義"

#End Region
#Region "構造体定義"

#End Region
#Region "変数定義"
    ''' <summary>
    ''' Working copies of the shared company values; they are written back only through Button1.
    ''' </summary>
    Private wCompanyNamae As String
    Private wCompanyAddress As String
    Private wCompanyTel As String
    Private wCompanyFax As String
    Private QuitFlag As Boolean
#End Region
#Region "APIの宣言"

#End Region

    Private Sub CompanyInfo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '初期処理
        '非表示にしてから、ロード終了後に表示に切り替える
        Me.Visible = False

        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor 'カーソルを砂時計にする
        Me.ToolTip1.SetToolTip(Me.Button1, "元の画面に戻る")
        Me.ToolTip1.SetToolTip(Me.Button2, "ヘルプ画面の表示")

        ' With these shortcuts, Enter moves focus to the next control instead of being taken as
        ' input.
        Edit1.Shortcuts.Add(Keys.Enter, GrapeCity.Win.Input.KeyActions.NextControl)
        Edit2.Shortcuts.Add(Keys.Enter, GrapeCity.Win.Input.KeyActions.NextControl)
        Edit3.Shortcuts.Add(Keys.Enter, GrapeCity.Win.Input.KeyActions.NextControl)
        Edit4.Shortcuts.Add(Keys.Enter, GrapeCity.Win.Input.KeyActions.NextControl)

        '戻るボタンのトゥールチップテキストの設定
        ToolTip1.SetToolTip(Button1, "元の画面に戻る")

        ' The copies are taken before the edits are filled, so the TextChanged events raised below
        ' store the same text again.
        wCompanyNamae = CompanyNamae
        wCompanyAddress = CompanyAddress
        wCompanyTel = CompanyTel
        wCompanyFax = CompanyFax

        Edit1.Text = wCompanyNamae
        Edit2.Text = wCompanyAddress
        Edit3.Text = wCompanyTel
        Edit4.Text = wCompanyFax

        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default

        '処理が終わったのち表示する
        Me.Visible = True
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' The topic is a path inside the help file named by HelpProvider1.HelpNamespace.
        System.Windows.Forms.Help.ShowHelp(New Control, HelpProvider1.HelpNamespace, HelpNavigator.Topic, "html\" + "Company.html")
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim rc As Boolean

        ' False means at least one field differs, so an unchanged form closes without saving.
        rc = CheckSystemChange()
        If rc = False Then
            CompanyNamae = wCompanyNamae
            CompanyAddress = wCompanyAddress
            CompanyTel = wCompanyTel
            CompanyFax = wCompanyFax
            Call SysSave()
        End If
        QuitSub()
        QuitFlag = True
    End Sub

    Private Sub CompanyInfo_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        QuitSub()
    End Sub

    Private Sub QuitSub()
        If QuitFlag Then
            Exit Sub
        End If
        ' Mono raises Closed inside Close, so the flag is set first to end QuitSub there.
        QuitFlag = True
        Me.Close()
    End Sub
    Private Sub MixedControl_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Edit1.TextChanged, Edit2.TextChanged, Edit3.TextChanged, Edit4.TextChanged
        ' The sender's tab index picks the field, so Edit1 to Edit4 must keep tab indexes 1 to 4;
        ' any other index changes nothing.
        Select Case sender.tabindex
            Case 1
                wCompanyNamae = Edit1.Text
            Case 2
                wCompanyAddress = Edit2.Text
            Case 3
                wCompanyTel = Edit3.Text
            Case 4
                wCompanyFax = Edit4.Text
        End Select
    End Sub
    Private Function CheckSystemChange() As Boolean
        Dim rc As Boolean
        rc = True
        ' Example: if only the telephone was edited, the third test is true and the function
        ' returns False.
        If wCompanyNamae <> CompanyNamae _
            Or wCompanyAddress <> CompanyAddress _
            Or wCompanyTel <> CompanyTel _
            Or wCompanyFax <> CompanyFax Then

            rc = False
        End If
        CheckSystemChange = rc
    End Function

End Class
