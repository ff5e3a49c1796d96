Partial Class TaxCalc
    Inherits System.Windows.Forms.Form

#Region " Windows フォーム デザイナで必要です "
    Friend WithEvents OleDbDeleteCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents ocnManagePlan As System.Data.OleDb.OleDbConnection
    Friend WithEvents OleDbDeleteCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand2 As System.Data.OleDb.OleDbCommand

    Friend WithEvents Number2 As GrapeCity.Win.Input.Number
    Friend WithEvents Number6 As GrapeCity.Win.Input.Number
    Friend WithEvents Number10 As GrapeCity.Win.Input.Number
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox14 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
    Friend WithEvents odaManagePlan7 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents DataView7 As System.Data.DataView
    Friend WithEvents odaManagePlan3 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents DataView3 As System.Data.DataView
    Friend WithEvents odaManagePlan9 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents DataView9 As System.Data.DataView
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents Number21 As GrapeCity.Win.Input.Number
    Friend WithEvents Number20 As GrapeCity.Win.Input.Number
    Friend WithEvents Number19 As GrapeCity.Win.Input.Number
    Friend WithEvents Number18 As GrapeCity.Win.Input.Number
    Friend WithEvents Number17 As GrapeCity.Win.Input.Number
    Friend WithEvents Number16 As GrapeCity.Win.Input.Number
    Friend WithEvents Number15 As GrapeCity.Win.Input.Number
    Friend WithEvents Number14 As GrapeCity.Win.Input.Number
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents Label77 As System.Windows.Forms.Label
#End Region

End Class
