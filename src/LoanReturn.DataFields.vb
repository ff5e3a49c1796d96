Partial Class LoanReturn
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' Declared WithEvents, so any method in this class with a Handles clause naming one of these
	''' fields is attached to whatever object the field currently holds, and reassigning a field
	''' moves those handlers to the new object. Friend access lets other code in the same assembly
	''' reach them.
	''' </summary>
	Friend WithEvents DataView6 As System.Data.DataView
	''' <summary>
	''' An OleDbDataAdapter reads rows through its SelectCommand and, on Update, writes added,
	''' changed and deleted rows through its InsertCommand, UpdateCommand and DeleteCommand.
	''' </summary>
	Friend WithEvents odaManagePlan5 As System.Data.OleDb.OleDbDataAdapter
	Friend WithEvents DataView5 As System.Data.DataView
	Friend WithEvents odaManagePlan3 As System.Data.OleDb.OleDbDataAdapter
	Friend WithEvents DataView3 As System.Data.DataView
	Friend WithEvents odaManagePlan9 As System.Data.OleDb.OleDbDataAdapter
	Friend WithEvents DataView9 As System.Data.DataView
	''' <summary>
	''' ToolTip and HelpProvider attach hover text and help to other controls through per-control
	''' setter methods, not through properties of those controls.
	''' </summary>
	Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
	Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider
	Friend WithEvents Label58 As System.Windows.Forms.Label
	Friend WithEvents Label59 As System.Windows.Forms.Label
	Friend WithEvents Label57 As System.Windows.Forms.Label
	Friend WithEvents Label60 As System.Windows.Forms.Label
	''' <summary>
	''' GrapeCity.Win.Input.Number fields are numeric entry controls from that library.
	''' </summary>
	Friend WithEvents Number7 As GrapeCity.Win.Input.Number
	Friend WithEvents Number5 As GrapeCity.Win.Input.Number
	Friend WithEvents Number3 As GrapeCity.Win.Input.Number
	Friend WithEvents Number6 As GrapeCity.Win.Input.Number
	Friend WithEvents Number4 As GrapeCity.Win.Input.Number
	Friend WithEvents Number2 As GrapeCity.Win.Input.Number
	Friend WithEvents Label61 As System.Windows.Forms.Label
	Friend WithEvents Label62 As System.Windows.Forms.Label
	Friend WithEvents Label63 As System.Windows.Forms.Label
	Friend WithEvents Button2 As System.Windows.Forms.Button
	Friend WithEvents Label64 As System.Windows.Forms.Label
	Friend WithEvents Label65 As System.Windows.Forms.Label
	Friend WithEvents Label66 As System.Windows.Forms.Label
	''' <summary>
	''' Each numbered group of four commands covers the four roles an OleDbDataAdapter can use:
	''' select, insert, update and delete.
	''' </summary>
	Friend WithEvents OleDbSelectCommand1 As System.Data.OleDb.OleDbCommand
	Friend WithEvents OleDbInsertCommand1 As System.Data.OleDb.OleDbCommand
	Friend WithEvents OleDbUpdateCommand1 As System.Data.OleDb.OleDbCommand
	Friend WithEvents OleDbDeleteCommand1 As System.Data.OleDb.OleDbCommand
	''' <summary>
	''' An OleDbCommand runs only on an open OleDbConnection, and an adapter's Fill and Update open
	''' a closed connection themselves and close it again afterwards.
	''' </summary>
	Friend WithEvents ocnManagePlan As System.Data.OleDb.OleDbConnection
	Friend WithEvents OleDbSelectCommand2 As System.Data.OleDb.OleDbCommand
	Friend WithEvents OleDbInsertCommand2 As System.Data.OleDb.OleDbCommand
	Friend WithEvents OleDbUpdateCommand2 As System.Data.OleDb.OleDbCommand
	Friend WithEvents OleDbDeleteCommand2 As System.Data.OleDb.OleDbCommand
	Friend WithEvents OleDbSelectCommand3 As System.Data.OleDb.OleDbCommand
	Friend WithEvents OleDbInsertCommand3 As System.Data.OleDb.OleDbCommand
	Friend WithEvents OleDbUpdateCommand3 As System.Data.OleDb.OleDbCommand
	Friend WithEvents OleDbDeleteCommand3 As System.Data.OleDb.OleDbCommand
	Friend WithEvents OleDbSelectCommand4 As System.Data.OleDb.OleDbCommand
	Friend WithEvents OleDbInsertCommand4 As System.Data.OleDb.OleDbCommand
	Friend WithEvents OleDbUpdateCommand4 As System.Data.OleDb.OleDbCommand
	Friend WithEvents OleDbDeleteCommand4 As System.Data.OleDb.OleDbCommand
End Class
