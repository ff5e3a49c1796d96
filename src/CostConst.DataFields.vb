Partial Class CostConst
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declared WithEvents so that methods in the class can handle their events with Handles
    ''' clauses, so renaming or removing one of these fields breaks any Handles clause that names
    ''' it.
    ''' </summary>
    Friend WithEvents Edit111 As GrapeCity.Win.Input.Edit
    Friend WithEvents Number113 As GrapeCity.Win.Input.Number
    Friend WithEvents Number114 As GrapeCity.Win.Input.Number
    Friend WithEvents Edit115 As GrapeCity.Win.Input.Edit
    Friend WithEvents Number122 As GrapeCity.Win.Input.Number
    Friend WithEvents Number132 As GrapeCity.Win.Input.Number
    Friend WithEvents Number123 As GrapeCity.Win.Input.Number
    Friend WithEvents Number133 As GrapeCity.Win.Input.Number
    Friend WithEvents Number124 As GrapeCity.Win.Input.Number
    Friend WithEvents Number134 As GrapeCity.Win.Input.Number
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    ''' <summary>
    ''' A HelpProvider attaches help text or a help topic to each control it is set on, and shows it
    ''' when that control has focus and the user presses F1.
    ''' </summary>
    Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    ''' <summary>
    ''' An OleDbDataAdapter's Fill runs its select command, and its Update runs the insert, update
    ''' or delete command for each changed row according to that row's state.
    ''' </summary>
    Friend WithEvents odaManagePlan3 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents OleDbSelectCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand1 As System.Data.OleDb.OleDbCommand
    ''' <summary>
    ''' An OleDbDataAdapter opens a closed connection for the length of Fill or Update and then
    ''' closes it again.
    ''' </summary>
    Friend WithEvents ocnManagePlan As System.Data.OleDb.OleDbConnection
    Friend WithEvents dsManagePlan As ManagePlan.dsManagePlan
    ''' <summary>
    ''' A DataView sorts and filters the rows of one DataTable without copying them, so edits made
    ''' through the view change the table itself.
    ''' </summary>
    Friend WithEvents DataView3 As System.Data.DataView
End Class
