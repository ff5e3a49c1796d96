Partial Class RentPlan
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Number12 As GrapeCity.Win.Input.Number
    Friend WithEvents Edit11 As GrapeCity.Win.Input.Edit
    Friend WithEvents Edit21 As GrapeCity.Win.Input.Edit
    Friend WithEvents Edit31 As GrapeCity.Win.Input.Edit
    Friend WithEvents Edit41 As GrapeCity.Win.Input.Edit
    Friend WithEvents Edit51 As GrapeCity.Win.Input.Edit
    Friend WithEvents Edit61 As GrapeCity.Win.Input.Edit
    Friend WithEvents Edit71 As GrapeCity.Win.Input.Edit
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Number22 As GrapeCity.Win.Input.Number
    Friend WithEvents Number32 As GrapeCity.Win.Input.Number
    Friend WithEvents Number42 As GrapeCity.Win.Input.Number
    Friend WithEvents Number52 As GrapeCity.Win.Input.Number
    Friend WithEvents Number62 As GrapeCity.Win.Input.Number
    Friend WithEvents Number72 As GrapeCity.Win.Input.Number
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Number13 As GrapeCity.Win.Input.Number
    Friend WithEvents Number23 As GrapeCity.Win.Input.Number
    Friend WithEvents Number33 As GrapeCity.Win.Input.Number
    Friend WithEvents Number43 As GrapeCity.Win.Input.Number
    Friend WithEvents Number53 As GrapeCity.Win.Input.Number
    Friend WithEvents Number63 As GrapeCity.Win.Input.Number
    Friend WithEvents Number73 As GrapeCity.Win.Input.Number
    Friend WithEvents Number83 As GrapeCity.Win.Input.Number
    Friend WithEvents Number14 As GrapeCity.Win.Input.Number
    Friend WithEvents Number24 As GrapeCity.Win.Input.Number
    Friend WithEvents Number34 As GrapeCity.Win.Input.Number
    Friend WithEvents Number44 As GrapeCity.Win.Input.Number
    Friend WithEvents Number54 As GrapeCity.Win.Input.Number
    Friend WithEvents Number64 As GrapeCity.Win.Input.Number
    Friend WithEvents Number74 As GrapeCity.Win.Input.Number
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Number15 As GrapeCity.Win.Input.Number
    Friend WithEvents Number25 As GrapeCity.Win.Input.Number
    Friend WithEvents Number35 As GrapeCity.Win.Input.Number
    Friend WithEvents Number45 As GrapeCity.Win.Input.Number
    Friend WithEvents Number55 As GrapeCity.Win.Input.Number
End Class
