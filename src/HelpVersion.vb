''' <summary>
''' Shows a version dialog: on load it puts the fixed version text into Label2, and Button1 closes
''' the form.
''' </summary>
Public Class HelpVersion

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub HelpVersion_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Label2.Text = "Version 1.7.2"
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub
End Class
