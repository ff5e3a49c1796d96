' A form that copies the application's two data files from the relative data folder into a folder
' the user picks. Load records the shared DataBackupPath as the starting target and shows it in
' Edit1. Edit1's text is the folder that Button3 copies into. QuitSub runs from the close button
' and from the Closed event, and calls SysSave only if DataBackupPath changed while the form was
' open.
Imports VB = Microsoft.VisualBasic
Public Class Backup
    Inherits System.Windows.Forms.Form
    '=======================================================
    'データのバックアップ画面
    '処理内容：システムデータをバックアップする
    '=======================================================
    Dim SaveFolderName As String    '選択した対象のフォルダー
    Dim wDataBackupPath As String
    Dim QuitFlag As Boolean
    Private Sub Backup_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Me.Visible = False
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor

        ToolTip1.SetToolTip(Button1, "元の画面に戻る")
        ToolTip1.SetToolTip(Button2, "ヘルプ画面の表示")
        ToolTip1.SetToolTip(Button3, "バックアップ処理の実行")
        ToolTip1.SetToolTip(Button4, "保存先のフォルダーを指定する")

        ' This snapshot is compared in QuitSub, so a folder that was browsed to but left unchanged
        ' is not saved again.
        wDataBackupPath = DataBackupPath
        ' Setting the text raises Edit1_TextChanged, so SaveFolderName starts as the stored path.
        Edit1.Text = DataBackupPath

        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
        Me.Visible = True
    End Sub
    Private Sub Button3_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Button3.Click
        On Error GoTo ErrorHandler
        Dim PresentCurDir As String 'カレントディレクトリの保存
        Dim SrcFileName As String
        Dim DstFileName As String
        Dim StrWork As String
        Dim buttonPressed As Integer

        ' An empty target ends the backup silently, for example after the folder dialog was
        ' cancelled.
        If SaveFolderName = "" Then
            Exit Sub
        End If
        buttonPressed = MsgBox("指定したフォルダーへデータをバックアップします。", MsgBoxStyle.OkCancel + MsgBoxStyle.Exclamation, "バックアップ")
        If buttonPressed = MsgBoxResult.Cancel Then
            Exit Sub
        End If

        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
        PresentCurDir = CurDir()
        StrWork = SaveFolderName
        If Not System.IO.Directory.Exists(StrWork) Then
            MkDir(StrWork)
        End If
        ' The sources are relative, so they resolve against the current directory. With the folder
        ' "D:\Bk", the copy goes from data\ManagePlan.mdb to D:\Bk\ManagePlan.mdb. If this copy
        ' fails, SYSTEM.DAT is not copied.
        StrWork = "ManagePlan.mdb"
        DstFileName = SaveFolderName & "\" & StrWork
        SrcFileName = "data\" & StrWork
        FileCopy(SrcFileName, DstFileName)    'システムデータを所定のフォルダーにコピーする
        StrWork = "SYSTEM.DAT"
        DstFileName = SaveFolderName & "\" & StrWork
        SrcFileName = "data\" & StrWork
        FileCopy(SrcFileName, DstFileName)    'システムデータを所定のフォルダーにコピーする
        ChDir(PresentCurDir)
        MsgBox("バックアップが終了しました。", MsgBoxStyle.Information)
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
        Exit Sub
' On any error, the backup stops and the error is shown. An existing folder is reused rather
' than created again.
ErrorHandler:         '例外処理
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
        MsgBox(Err.Description, MsgBoxStyle.Critical)
    End Sub
    Private Sub Button4_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Button4.Click
        ' A cancelled dialog returns "", which also clears DataBackupPath and Edit1.
        SaveFolderName = SetFolderSub()
        DataBackupPath = SaveFolderName
        Edit1.Text = DataBackupPath
    End Sub
    Private Sub Button2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Button2.Click
        System.Windows.Forms.Help.ShowHelp(New System.Windows.Forms.Control, Me.HelpProvider1.HelpNamespace, System.Windows.Forms.HelpNavigator.Topic, "html\" & "Backup.html")
    End Sub
    Private Sub Button1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Button1.Click
        QuitSub()
        QuitFlag = True
    End Sub
    Private Sub Backup_Closed(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Closed
        QuitSub()
    End Sub
    Private Sub QuitSub()
        If QuitFlag = True Then Exit Sub
        ' Only a browsed folder changes DataBackupPath. A path typed into Edit1 changes
        ' SaveFolderName alone, so it never triggers SysSave.
        If DataBackupPath <> wDataBackupPath Then
            SysSave()
        End If
        ' Mono raises Closed inside Close, so the flag is set first to end QuitSub there.
        QuitFlag = True
        Me.Close()
    End Sub
    Private Sub Edit1_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Edit1.TextChanged
        ' Typing here changes the backup target directly, without going through the folder dialog.
        SaveFolderName = Edit1.Text
    End Sub
    Private Function SetFolderSub() As String
        Dim FolderName As String
        FolderName = ""

        ' Any result other than OK leaves FolderName empty.
        If FolderBrowserDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            FolderName = FolderBrowserDialog1.SelectedPath
        End If
        SetFolderSub = FolderName
    End Function
End Class
