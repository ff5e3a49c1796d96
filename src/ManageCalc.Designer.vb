Partial Class ManageCalc
    Inherits System.Windows.Forms.Form

    Friend WithEvents LabelKeijo3 As System.Windows.Forms.Label
    Friend WithEvents LabelKeijo4 As System.Windows.Forms.Label
    Friend WithEvents DataView1 As System.Data.DataView
    Friend WithEvents DataView2 As System.Data.DataView
    Friend WithEvents Number11 As GrapeCity.Win.Input.Number
    Friend WithEvents Number12 As GrapeCity.Win.Input.Number
    Friend WithEvents Number13 As GrapeCity.Win.Input.Number
    Friend WithEvents Number22 As GrapeCity.Win.Input.Number
    Friend WithEvents Number21 As GrapeCity.Win.Input.Number
    Friend WithEvents Number23 As GrapeCity.Win.Input.Number
    Friend WithEvents Number32 As GrapeCity.Win.Input.Number
    Friend WithEvents Number31 As GrapeCity.Win.Input.Number
    Friend WithEvents Number33 As GrapeCity.Win.Input.Number
    Friend WithEvents Number42 As GrapeCity.Win.Input.Number
    Friend WithEvents Number41 As GrapeCity.Win.Input.Number
    Friend WithEvents Number43 As GrapeCity.Win.Input.Number
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox20 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox30 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox40 As System.Windows.Forms.GroupBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents OleDbSelectCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents ocnManagePlan As System.Data.OleDb.OleDbConnection
    Friend WithEvents OleDbSelectCommand4 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand4 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand4 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand4 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand2 As System.Data.OleDb.OleDbCommand
End Class
