' Test helpers: a folder of the test's own as the working directory, and a script of steps that
' act on the dialogs a test opens modally, as a user would.
Imports System.Collections.Generic
Imports System.IO

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Module Ui
    ''' <summary>Makes an empty folder with data\ the working directory, as the exe's folder is at start.</summary>
    Public Function NewWorkFolder() As String
        Dim dir As String = Path.Combine(Path.GetTempPath(), "ManagePlanTest" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(Path.Combine(dir, "data"))
        Environment.CurrentDirectory = dir
        Return dir
    End Function

    ''' <summary>The main window as the start shows it, its Load done.</summary>
    Public Function StartMain() As FileManage
        NewWorkFolder()
        Return OpenMain()
    End Function

    ''' <summary>The main window started again in the current folder.</summary>
    Public Function OpenMain() As FileManage
        Dim main As New FileManage
        main.Show()
        Application.DoEvents()
        Return main
    End Function

    ''' <summary>Runs statements on the working folder's database.</summary>
    Public Sub Sql(ByVal ParamArray statements() As String)
        Using connection As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & Path.Combine("data", "ManagePlan.mdb"))
            connection.Open()
            For Each statement As String In statements
                Using command As New Mono.Data.Sqlite.SqliteCommand(statement, connection)
                    command.ExecuteNonQuery()
                End Using
            Next
        End Using
    End Sub

    ''' <summary>The first value a query on the working folder's database gives.</summary>
    Public Function Scalar(ByVal query As String) As Object
        Using connection As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & Path.Combine("data", "ManagePlan.mdb"))
            connection.Open()
            Using command As New Mono.Data.Sqlite.SqliteCommand(query, connection)
                Return command.ExecuteScalar()
            End Using
        End Using
    End Function

    ''' <summary>Types a value into an input and leaves it for the next one, as a user does.</summary>
    Public Sub Key(ByVal box As Control, ByVal text As String)
        box.Focus()
        box.Text = text
        box.FindForm().SelectNextControl(box, True, True, True, True)
    End Sub

    ''' <summary>The main window on a database holding one property (Index 1, ビル1), selected.</summary>
    Public Function MainWithProperty() As FileManage
        StartMain().Close()
        Sql("INSERT INTO 物件Ｍ([Index], 物件名) VALUES (1, 'ビル1')")
        Return OpenMain()
    End Function

    ' Message boxes answered; a box shown modally after the answer was given gets it again.
    Private ReadOnly answered As New Dictionary(Of Form, DialogResult)

    Public Class Stage
        Public Match As Func(Of Form, Boolean)
        Public Act As Action(Of Form)
    End Class

    ''' <summary>A step acting on the first shown form of type T.</summary>
    Public Function OnForm(Of T As Form)(ByVal act As Action(Of T)) As Stage
        Return New Stage With {.Match = Function(f) TypeOf f Is T, .Act = Sub(f) act(CType(f, T))}
    End Function

    ''' <summary>A step answering the next message box; its text goes to the list when one is given.</summary>
    Public Function Reply(ByVal answer As DialogResult, Optional ByVal texts As List(Of String) = Nothing) As Stage
        Return New Stage With {.Match = Function(f) f.GetType().Name = "MessageBoxForm",
                               .Act = Sub(f)
                                          If texts IsNot Nothing Then texts.Add(MessageText(f))
                                          answered(f) = answer
                                          f.DialogResult = answer
                                      End Sub}
    End Function

    Private Function MessageText(ByVal box As Form) As String
        For Each field As Reflection.FieldInfo In box.GetType().GetFields(Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
            If field.FieldType Is GetType(String) AndAlso field.Name.ToLower().Contains("text") Then Return CStr(field.GetValue(box))
        Next
        Return box.Text
    End Function

    ''' <summary>A step typing an answer into the next input box and pressing OK.</summary>
    Public Function Type(ByVal answer As String) As Stage
        Return New Stage With {.Match = Function(f) f.GetType().Namespace <> GetType(FileManage).Namespace AndAlso f.GetType().Name <> "MessageBoxForm",
                               .Act = Sub(f)
                                          For Each c As Control In f.Controls
                                              If TypeOf c Is TextBox Then c.Text = answer
                                          Next
                                          For Each c As Control In f.Controls
                                              If TypeOf c Is Button AndAlso c.Text = "OK" Then CType(c, Button).PerformClick()
                                          Next
                                      End Sub}
    End Function

    ''' <summary>Runs open (which shows a screen) while the steps act in turn on the forms it shows.</summary>
    Public Sub Run(ByVal open As Action, ByVal ParamArray steps() As Stage)
        Dim nextStep As Integer = 0
        Dim acted As Integer = 0
        Dim failure As Exception = Nothing
        Dim started As DateTime = DateTime.Now
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick,
            Sub()
                If failure Is Nothing AndAlso (DateTime.Now - started).TotalSeconds > 30 Then
                    failure = New TimeoutException("step " & nextStep & " found no form")
                End If
                If failure IsNot Nothing Then CloseDialogs() : Return
                For Each box As Form In New List(Of Form)(answered.Keys)
                    If box.Visible Then box.DialogResult = answered(box) Else answered.Remove(box)
                Next
                If nextStep >= steps.Length Then Return
                Dim forms As New List(Of Form)
                For Each f As Form In Application.OpenForms
                    If f.Visible Then forms.Insert(0, f)
                Next
                For Each f As Form In forms
                    Dim s As Stage = steps(nextStep)
                    If s.Match(f) Then
                        nextStep += 1
                        ' Acting later, from the message loop, lets this timer go on ticking in the
                        ' modal loop of a message box that the step opens.
                        Dim target As Form = f
                        target.BeginInvoke(New MethodInvoker(
                            Sub()
                                Try
                                    s.Act(target)
                                Catch ex As Exception
                                    If failure Is Nothing Then failure = ex
                                End Try
                                acted += 1
                            End Sub))
                        Exit For
                    End If
                Next
            End Sub
        timer.Start()
        open()
        ' A screen that open shows without a modal loop (印刷プレビュー) is driven from here.
        Do While acted < steps.Length AndAlso failure Is Nothing
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
        timer.Stop()
        timer.Dispose()
        If failure IsNot Nothing Then Throw New Exception("dialog step failed", failure)
        Assert.Equal(steps.Length, nextStep)
    End Sub

    Private Sub CloseDialogs()
        Dim forms As New List(Of Form)
        For Each f As Form In Application.OpenForms
            If f.Modal Then forms.Add(f)
        Next
        If forms.Count = 0 Then Return
        Dim top As Form = forms(forms.Count - 1)
        top.BeginInvoke(New MethodInvoker(Sub() top.DialogResult = DialogResult.Cancel))
    End Sub
End Module
