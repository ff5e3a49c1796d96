' The designer half of a Windows Forms form, declaring its controls, OLE DB data objects and
' private working state. An OleDbConnection, several OleDbDataAdapters with select, insert, update
' and delete commands, a typed dataset, DataViews and a GrapeCity ElTabelle workbook and sheet are
' declared alongside buttons, labels, a tooltip and a help provider. The private Double and
' Integer fields and four arrays hold numbers the form's other code fills and reads. The
' constructor must run InitializeComponent before any of these controls is touched, and Dispose
' releases whatever the components container owns.
Partial Public Class AccountForm
    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods attach to these objects' events through Handles clauses, and
    ''' assigning a new instance to one of these fields moves those handlers from the old object to
    ''' the new one.
    ''' </summary>
    Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents DataView9 As System.Data.DataView
    Friend WithEvents dsManagePlan As ManagePlan.dsManagePlan
    Friend WithEvents DataView1 As System.Data.DataView
    Friend WithEvents odaManagePlan2 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents odaManagePlan1 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents odaManagePlan9 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents DataView3 As System.Data.DataView
    Friend WithEvents odaManagePlan3 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents DataView2 As System.Data.DataView
    Friend WithEvents DataView8 As System.Data.DataView
    Friend WithEvents odaManagePlan6 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents DataView6 As System.Data.DataView
    Friend WithEvents odaManagePlan8 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents WorkBook1 As GrapeCity.Win.ElTabelle.WorkBook
    Friend WithEvents OleDbSelectCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents ocnManagePlan As System.Data.OleDb.OleDbConnection
    Friend WithEvents OleDbSelectCommand4 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand4 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand4 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand4 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand5 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand5 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand5 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand5 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand6 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand6 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand6 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand6 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Sheet1 As GrapeCity.Win.ElTabelle.Sheet

    '内部変数定義
    Private wSetupTable8 As Module1.SetupTBL8
    ''' <summary>
    ''' These Double and Integer fields have no initializers, so each starts at 0 until the form's
    ''' code assigns it.
    ''' </summary>
    Private Kojihi1 As Double
    Private Kojihi2 As Double
    Private Kojihi3 As Double
    Private Kojihi4 As Double
    Private KojihiA As Double
    Private KojihiB As Double
    Private Yachin As Double
    Private Shisetsu As Double
    Private Parking As Double
    Private KeijoSW1 As Integer
    Private KeijoSW2 As Integer
    Private KeijoSW3 As Integer
    Private KeijoSW4 As Integer
    Private Kanrihi1 As Double
    Private Kanrihi2 As Double
    Private Kanrihi3 As Double
    Private Kanrihi4 As Double
    Private KanrihiTT As Double
    Private Keisu1 As Double
    Private Keisu2 As Double
    Private Keisu3 As Double
    Private Keisu4 As Double
    Private totalYear As Integer
    Private Year1 As Integer
    Private Year2 As Integer
    Private Year3 As Integer
    Private Year4 As Integer
    Private Nensu1 As Integer
    Private Agehaba1 As Integer
    Private Nensu2 As Integer
    Private Agehaba2 As Integer
    Private Nensu3 As Integer
    Private Agehaba3 As Integer
    Private con As String

    ''' <summary>
    ''' Starts as False because it has no initializer.
    ''' </summary>
    Private QuitFlag As Boolean

    ''' <summary>
    ''' VB array bounds are inclusive, so this array is 10 by 51, indices 0 to 9 and 0 to 50, and
    ''' the expense array below is 8 by 51. The second index of both runs 0 to 50, the same range as
    ''' InExp and fund, so one index can address all four arrays.
    ''' </summary>
    Private income(9, 50) As Double
    Private expense(7, 50) As Double
    Private InExp(50) As Double
    Private fund(50) As Double

    ''' <summary>
    ''' The WithEvents fields hold Nothing until assigned, so InitializeComponent runs first and any
    ''' setup added here must come after it.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The components container can be Nothing when no component was created in it. It is
        ' disposed only when disposing is True, not on the finalizer path.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Called on both paths so the base Form always releases its own resources.
        MyBase.Dispose(disposing)
    End Sub

End Class
