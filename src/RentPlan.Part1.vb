Partial Public Class RentPlan
    Inherits System.Windows.Forms.Form

#Region " Windows フォーム デザイナで生成されたコード "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.Button1 = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Number12 = New GrapeCity.Win.Input.Number
        Me.DataView1 = New System.Data.DataView
        Me.dsManagePlan = New dsManagePlan
        Me.Edit11 = New GrapeCity.Win.Input.Edit
        Me.Edit21 = New GrapeCity.Win.Input.Edit
        Me.Edit31 = New GrapeCity.Win.Input.Edit
        Me.Edit41 = New GrapeCity.Win.Input.Edit
        Me.Edit51 = New GrapeCity.Win.Input.Edit
        Me.Edit61 = New GrapeCity.Win.Input.Edit
        Me.Edit71 = New GrapeCity.Win.Input.Edit
        Me.Label14 = New System.Windows.Forms.Label
        Me.Number22 = New GrapeCity.Win.Input.Number
        Me.Number32 = New GrapeCity.Win.Input.Number
        Me.Number42 = New GrapeCity.Win.Input.Number
        Me.Number52 = New GrapeCity.Win.Input.Number
        Me.Number62 = New GrapeCity.Win.Input.Number
        Me.Number72 = New GrapeCity.Win.Input.Number
        Me.Label15 = New System.Windows.Forms.Label
        Me.Number13 = New GrapeCity.Win.Input.Number
        Me.Number23 = New GrapeCity.Win.Input.Number
        Me.Number33 = New GrapeCity.Win.Input.Number
        Me.Number43 = New GrapeCity.Win.Input.Number
        Me.Number53 = New GrapeCity.Win.Input.Number
        Me.Number63 = New GrapeCity.Win.Input.Number
        Me.Number73 = New GrapeCity.Win.Input.Number
        Me.Number83 = New GrapeCity.Win.Input.Number
        Me.Number14 = New GrapeCity.Win.Input.Number
        Me.Number24 = New GrapeCity.Win.Input.Number
        Me.Number34 = New GrapeCity.Win.Input.Number
        Me.Number44 = New GrapeCity.Win.Input.Number
        Me.Number54 = New GrapeCity.Win.Input.Number
        Me.Number64 = New GrapeCity.Win.Input.Number
        Me.Number74 = New GrapeCity.Win.Input.Number
        Me.Label16 = New System.Windows.Forms.Label
        Me.Number15 = New GrapeCity.Win.Input.Number
        Me.Number25 = New GrapeCity.Win.Input.Number
        Me.Number35 = New GrapeCity.Win.Input.Number
        Me.Number45 = New GrapeCity.Win.Input.Number
        Me.Number55 = New GrapeCity.Win.Input.Number
        Me.Number65 = New GrapeCity.Win.Input.Number
        Me.Number75 = New GrapeCity.Win.Input.Number
        Me.Label17 = New System.Windows.Forms.Label
        Me.Number16 = New GrapeCity.Win.Input.Number
        Me.Number26 = New GrapeCity.Win.Input.Number
        Me.Number36 = New GrapeCity.Win.Input.Number
        Me.Number46 = New GrapeCity.Win.Input.Number
        Me.Number56 = New GrapeCity.Win.Input.Number
        Me.Number66 = New GrapeCity.Win.Input.Number
        Me.Number76 = New GrapeCity.Win.Input.Number
        Me.Number86 = New GrapeCity.Win.Input.Number
        Me.Number17 = New GrapeCity.Win.Input.Number
        Me.Number27 = New GrapeCity.Win.Input.Number
        Me.Number37 = New GrapeCity.Win.Input.Number
        Me.Number47 = New GrapeCity.Win.Input.Number
        Me.Number57 = New GrapeCity.Win.Input.Number
        Me.Number67 = New GrapeCity.Win.Input.Number
        Me.Number77 = New GrapeCity.Win.Input.Number
        Me.Number87 = New GrapeCity.Win.Input.Number
        Me.DataView9 = New System.Data.DataView
        Me.Number18 = New GrapeCity.Win.Input.Number
        Me.Number28 = New GrapeCity.Win.Input.Number
        Me.Number38 = New GrapeCity.Win.Input.Number
        Me.Number48 = New GrapeCity.Win.Input.Number
        Me.Number58 = New GrapeCity.Win.Input.Number
        Me.Number68 = New GrapeCity.Win.Input.Number
        Me.Number78 = New GrapeCity.Win.Input.Number
        Me.Number88 = New GrapeCity.Win.Input.Number
        Me.Edit20 = New GrapeCity.Win.Input.Edit
        Me.Edit30 = New GrapeCity.Win.Input.Edit
        Me.Edit40 = New GrapeCity.Win.Input.Edit
        Me.Edit50 = New GrapeCity.Win.Input.Edit
        Me.Edit60 = New GrapeCity.Win.Input.Edit
        Me.Edit70 = New GrapeCity.Win.Input.Edit
        Me.Edit80 = New GrapeCity.Win.Input.Edit
        Me.Label18 = New System.Windows.Forms.Label
        Me.Number111 = New GrapeCity.Win.Input.Number
        Me.DataView2 = New System.Data.DataView
        Me.Edit112 = New GrapeCity.Win.Input.Edit
        Me.Number113 = New GrapeCity.Win.Input.Number
        Me.Number114 = New GrapeCity.Win.Input.Number
        Me.Number115 = New GrapeCity.Win.Input.Number
        Me.Number116 = New GrapeCity.Win.Input.Number
        Me.Number117 = New GrapeCity.Win.Input.Number
        Me.Number118 = New GrapeCity.Win.Input.Number
        Me.Edit119 = New GrapeCity.Win.Input.Edit
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Number121 = New GrapeCity.Win.Input.Number
        Me.Edit122 = New GrapeCity.Win.Input.Edit
        Me.Number123 = New GrapeCity.Win.Input.Number
        Me.Number124 = New GrapeCity.Win.Input.Number
        Me.Number125 = New GrapeCity.Win.Input.Number
        Me.Number126 = New GrapeCity.Win.Input.Number
        Me.Number127 = New GrapeCity.Win.Input.Number
        Me.Number128 = New GrapeCity.Win.Input.Number
        Me.Edit129 = New GrapeCity.Win.Input.Edit
        Me.Number131 = New GrapeCity.Win.Input.Number
        Me.Edit132 = New GrapeCity.Win.Input.Edit
        Me.Number133 = New GrapeCity.Win.Input.Number
        Me.Number134 = New GrapeCity.Win.Input.Number
        Me.Number135 = New GrapeCity.Win.Input.Number
        Me.Number136 = New GrapeCity.Win.Input.Number
        Me.Number137 = New GrapeCity.Win.Input.Number
        Me.Number138 = New GrapeCity.Win.Input.Number
        Me.Edit139 = New GrapeCity.Win.Input.Edit
        Me.Number141 = New GrapeCity.Win.Input.Number
        Me.Edit142 = New GrapeCity.Win.Input.Edit
        Me.Number143 = New GrapeCity.Win.Input.Number
        Me.Number144 = New GrapeCity.Win.Input.Number
        Me.Number145 = New GrapeCity.Win.Input.Number
        Me.Number146 = New GrapeCity.Win.Input.Number
        Me.Number147 = New GrapeCity.Win.Input.Number
        Me.Number148 = New GrapeCity.Win.Input.Number
        Me.Edit149 = New GrapeCity.Win.Input.Edit
        Me.Number212 = New GrapeCity.Win.Input.Number
        Me.Number213 = New GrapeCity.Win.Input.Number
        Me.Number215 = New GrapeCity.Win.Input.Number
        Me.Number214 = New GrapeCity.Win.Input.Number
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label164 = New System.Windows.Forms.Label
        Me.Number156 = New GrapeCity.Win.Input.Number
        Me.Number155 = New GrapeCity.Win.Input.Number
        Me.Number157 = New GrapeCity.Win.Input.Number
        Me.Label38 = New System.Windows.Forms.Label
        Me.Number216 = New GrapeCity.Win.Input.Number
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.Label46 = New System.Windows.Forms.Label
        Me.Label47 = New System.Windows.Forms.Label
        Me.Label48 = New System.Windows.Forms.Label
        Me.Number3 = New GrapeCity.Win.Input.Number
        Me.Number103 = New GrapeCity.Win.Input.Number
        Me.Number203 = New GrapeCity.Win.Input.Number
        Me.Edit217 = New GrapeCity.Win.Input.Edit
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider
        Me.Number104 = New GrapeCity.Win.Input.Number
        Me.Number222 = New GrapeCity.Win.Input.Number
        Me.Number223 = New GrapeCity.Win.Input.Number
        Me.Edit227 = New GrapeCity.Win.Input.Edit
        Me.Number225 = New GrapeCity.Win.Input.Number
        Me.Number224 = New GrapeCity.Win.Input.Number
        Me.Label44 = New System.Windows.Forms.Label
        Me.Number226 = New GrapeCity.Win.Input.Number
        Me.Label49 = New System.Windows.Forms.Label
        Me.Label50 = New System.Windows.Forms.Label
        Me.Number233 = New GrapeCity.Win.Input.Number
        Me.Number235 = New GrapeCity.Win.Input.Number
        Me.Number236 = New GrapeCity.Win.Input.Number
        Me.Number234 = New GrapeCity.Win.Input.Number
        Me.Label51 = New System.Windows.Forms.Label
        Me.Number158 = New GrapeCity.Win.Input.Number
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label52 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label53 = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.Label54 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Button2 = New System.Windows.Forms.Button
        Me.Label55 = New System.Windows.Forms.Label
        Me.Label56 = New System.Windows.Forms.Label
        Me.Label57 = New System.Windows.Forms.Label
        Me.Label58 = New System.Windows.Forms.Label
        Me.Label59 = New System.Windows.Forms.Label
        Me.Label60 = New System.Windows.Forms.Label
        Me.Label61 = New System.Windows.Forms.Label
        Me.Label62 = New System.Windows.Forms.Label
        Me.Label63 = New System.Windows.Forms.Label
        Me.Label64 = New System.Windows.Forms.Label
        Me.Label65 = New System.Windows.Forms.Label
        Me.Label66 = New System.Windows.Forms.Label
        Me.Label67 = New System.Windows.Forms.Label
        Me.Label68 = New System.Windows.Forms.Label
        Me.Label69 = New System.Windows.Forms.Label
        Me.Label70 = New System.Windows.Forms.Label
        Me.Label71 = New System.Windows.Forms.Label
        Me.Label72 = New System.Windows.Forms.Label
        Me.Label73 = New System.Windows.Forms.Label
        Me.Label74 = New System.Windows.Forms.Label
        Me.Label75 = New System.Windows.Forms.Label
        Me.Label76 = New System.Windows.Forms.Label
        Me.Label77 = New System.Windows.Forms.Label
        Me.Label78 = New System.Windows.Forms.Label
        Me.Label79 = New System.Windows.Forms.Label
        Me.Label80 = New System.Windows.Forms.Label
        Me.Number19 = New GrapeCity.Win.Input.Number
        Me.Number29 = New GrapeCity.Win.Input.Number
        Me.Number39 = New GrapeCity.Win.Input.Number
        Me.Number49 = New GrapeCity.Win.Input.Number
        Me.Number59 = New GrapeCity.Win.Input.Number
        Me.Number69 = New GrapeCity.Win.Input.Number
        Me.Number79 = New GrapeCity.Win.Input.Number
        Me.Number89 = New GrapeCity.Win.Input.Number
        Me.Label81 = New System.Windows.Forms.Label
        Me.Label82 = New System.Windows.Forms.Label
        Me.Label83 = New System.Windows.Forms.Label
        Me.Number1 = New GrapeCity.Win.Input.Number
        Me.Label84 = New System.Windows.Forms.Label
        Me.Label85 = New System.Windows.Forms.Label
        Me.Number2 = New GrapeCity.Win.Input.Number
        Me.Number101 = New GrapeCity.Win.Input.Number
        Me.Label86 = New System.Windows.Forms.Label
        Me.Label87 = New System.Windows.Forms.Label
        Me.Label88 = New System.Windows.Forms.Label
        Me.Number202 = New GrapeCity.Win.Input.Number
        Me.Number201 = New GrapeCity.Win.Input.Number
        Me.Label89 = New System.Windows.Forms.Label
        Me.Number102 = New GrapeCity.Win.Input.Number
        Me.Number4 = New GrapeCity.Win.Input.Number
        Me.Label90 = New System.Windows.Forms.Label
        Me.odaManagePlan1 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand1 = New System.Data.OleDb.OleDbCommand
        Me.ocnManagePlan = New System.Data.OleDb.OleDbConnection
        Me.OleDbInsertCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand1 = New System.Data.OleDb.OleDbCommand
        Me.odaManagePlan2 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand2 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand2 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand2 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand2 = New System.Data.OleDb.OleDbCommand
        Me.odaManagePlan9 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand3 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand3 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand3 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand3 = New System.Data.OleDb.OleDbCommand
        Me.RadioButton2 = New System.Windows.Forms.RadioButton
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        CType(Me.Number12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsManagePlan, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Edit11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Edit21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Edit31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Edit41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Edit51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Edit61, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Edit71, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number52, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number62, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number72, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number53, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number63, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number73, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number83, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number54, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number64, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number74, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number55, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number65, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number75, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number56, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number66, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number76, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number86, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number57, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number67, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number77, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number87, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataView9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number58, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number68, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number78, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number88, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Edit20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Edit30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Edit40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Edit50, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Edit60, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Edit70, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Edit80, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number111, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Edit112, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number113, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number114, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number115, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number116, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number117, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number118, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Edit119, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number121, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Edit122, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number123, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number124, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number125, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number126, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number127, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number128, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Edit129, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number131, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Edit132, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number133, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number134, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number135, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number136, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number137, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number138, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Edit139, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number141, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Edit142, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number143, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number144, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number145, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number146, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number147, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number148, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Edit149, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number212, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number213, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number215, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number214, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number156, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number155, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number157, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number216, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number103, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number203, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Edit217, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number104, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number222, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number223, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Edit227, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number225, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number224, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number226, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number233, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number235, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number236, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number234, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number158, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number49, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number59, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number69, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number79, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number89, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number101, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number202, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number201, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number102, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Number4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.SystemColors.Control
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Button1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button1.Location = New System.Drawing.Point(816, 24)
        Me.Button1.Name = "Button1"
        Me.HelpProvider1.SetShowHelp(Me.Button1, False)
        Me.Button1.Size = New System.Drawing.Size(56, 23)
        Me.Button1.TabIndex = 0
        Me.Button1.TabStop = False
        Me.Button1.Text = "戻る"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Bold)
        Me.Label1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label1.Location = New System.Drawing.Point(320, 24)
        Me.Label1.Name = "Label1"
        Me.HelpProvider1.SetShowHelp(Me.Label1, False)
        Me.Label1.Size = New System.Drawing.Size(193, 24)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "1. 家 賃 等 計 画 表"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Label2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label2.Location = New System.Drawing.Point(24, 44)
        Me.Label2.Name = "Label2"
        Me.HelpProvider1.SetShowHelp(Me.Label2, False)
        Me.Label2.Size = New System.Drawing.Size(32, 16)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "住宅"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Label3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label3.Location = New System.Drawing.Point(24, 271)
        Me.Label3.Name = "Label3"
        Me.HelpProvider1.SetShowHelp(Me.Label3, False)
        Me.Label3.Size = New System.Drawing.Size(32, 16)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "施設"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.SystemColors.Control
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label4.Location = New System.Drawing.Point(16, 64)
        Me.Label4.Name = "Label4"
        Me.HelpProvider1.SetShowHelp(Me.Label4, False)
        Me.Label4.Size = New System.Drawing.Size(97, 39)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "住宅の形式"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.SystemColors.Control
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label5.Location = New System.Drawing.Point(112, 64)
        Me.Label5.Name = "Label5"
        Me.HelpProvider1.SetShowHelp(Me.Label5, False)
        Me.Label5.Size = New System.Drawing.Size(75, 39)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "戸当たり専用床面積（m2）"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.SystemColors.Control
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label6.Location = New System.Drawing.Point(186, 64)
        Me.Label6.Name = "Label6"
        Me.HelpProvider1.SetShowHelp(Me.Label6, False)
        Me.Label6.Size = New System.Drawing.Size(71, 39)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "戸数（戸）"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.SystemColors.Control
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label7.Location = New System.Drawing.Point(256, 64)
        Me.Label7.Name = "Label7"
        Me.HelpProvider1.SetShowHelp(Me.Label7, False)
        Me.Label7.Size = New System.Drawing.Size(81, 39)
        Me.Label7.TabIndex = 0
        Me.Label7.Text = "専用床面積当たり家賃（円）"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.SystemColors.Control
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label8.Location = New System.Drawing.Point(336, 64)
        Me.Label8.Name = "Label8"
        Me.HelpProvider1.SetShowHelp(Me.Label8, False)
        Me.Label8.Size = New System.Drawing.Size(81, 39)
        Me.Label8.TabIndex = 0
        Me.Label8.Text = "戸当たり家賃（千円）"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.SystemColors.Control
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label9.Location = New System.Drawing.Point(416, 64)
        Me.Label9.Name = "Label9"
        Me.HelpProvider1.SetShowHelp(Me.Label9, False)
        Me.Label9.Size = New System.Drawing.Size(161, 20)
        Me.Label9.TabIndex = 0
        Me.Label9.Text = "家賃収入"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.SystemColors.Control
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label10.Location = New System.Drawing.Point(416, 83)
        Me.Label10.Name = "Label10"
        Me.HelpProvider1.SetShowHelp(Me.Label10, False)
        Me.Label10.Size = New System.Drawing.Size(81, 20)
        Me.Label10.TabIndex = 0
        Me.Label10.Text = "月額（千円）"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.SystemColors.Control
        Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label11.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label11.Location = New System.Drawing.Point(496, 83)
        Me.Label11.Name = "Label11"
        Me.HelpProvider1.SetShowHelp(Me.Label11, False)
        Me.Label11.Size = New System.Drawing.Size(81, 20)
        Me.Label11.TabIndex = 0
        Me.Label11.Text = "年額（千円）"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.SystemColors.Control
        Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label12.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label12.Location = New System.Drawing.Point(576, 64)
        Me.Label12.Name = "Label12"
        Me.HelpProvider1.SetShowHelp(Me.Label12, False)
        Me.Label12.Size = New System.Drawing.Size(81, 39)
        Me.Label12.TabIndex = 0
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.SystemColors.Control
        Me.Label13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label13.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label13.Location = New System.Drawing.Point(736, 64)
        Me.Label13.Name = "Label13"
        Me.HelpProvider1.SetShowHelp(Me.Label13, False)
        Me.Label13.Size = New System.Drawing.Size(166, 39)
        Me.Label13.TabIndex = 0
        Me.Label13.Text = "備　　考"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Number12
        '
        Me.Number12.BackColor = System.Drawing.Color.LightCyan
        Me.Number12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number12.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView1, "床面積1"))
        Me.Number12.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("###,##0.00", "", "", "-", "", "", "")
        Me.Number12.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Normal, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number12.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number12.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number12.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number12.Format = New GrapeCity.Win.Input.NumberFormat("###,##0.00", "", "", "-", "", "", "")
        Me.Number12.Location = New System.Drawing.Point(112, 102)
        Me.Number12.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 131072})
        Me.Number12.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number12.Name = "Number12"
        Me.HelpProvider1.SetShowHelp(Me.Number12, False)
        Me.Number12.Size = New System.Drawing.Size(75, 20)
        Me.Number12.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Normal, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number12.TabIndex = 12
        Me.Number12.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.Number12.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.Number12.Value = Nothing
        '
        'DataView1
        '
        Me.DataView1.Table = Me.dsManagePlan.TABLE1
        '
        'dsManagePlan
        '
        Me.dsManagePlan.DataSetName = "dsManagePlan"
        Me.dsManagePlan.Locale = New System.Globalization.CultureInfo("ja-JP")
        '
        'Edit11
        '
        Me.Edit11.BackColor = System.Drawing.Color.LightCyan
        Me.Edit11.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Edit11.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView1, "住宅形式1"))
        Me.Edit11.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Edit11.Location = New System.Drawing.Point(22, 103)
        Me.Edit11.MaxLength = 8
        Me.Edit11.Name = "Edit11"
        Me.HelpProvider1.SetShowHelp(Me.Edit11, False)
        Me.Edit11.Size = New System.Drawing.Size(90, 18)
        Me.Edit11.TabIndex = 11
        Me.Edit11.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Near
        Me.Edit11.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        '
        'Edit21
        '
        Me.Edit21.BackColor = System.Drawing.Color.LightCyan
        Me.Edit21.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Edit21.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView1, "住宅形式2"))
        Me.Edit21.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Edit21.Location = New System.Drawing.Point(22, 122)
        Me.Edit21.MaxLength = 8
        Me.Edit21.Name = "Edit21"
        Me.HelpProvider1.SetShowHelp(Me.Edit21, False)
        Me.Edit21.Size = New System.Drawing.Size(90, 18)
        Me.Edit21.TabIndex = 21
        Me.Edit21.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Near
        Me.Edit21.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        '
        'Edit31
        '
        Me.Edit31.BackColor = System.Drawing.Color.LightCyan
        Me.Edit31.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Edit31.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView1, "住宅形式3"))
        Me.Edit31.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Edit31.Location = New System.Drawing.Point(22, 141)
        Me.Edit31.MaxLength = 8
        Me.Edit31.Name = "Edit31"
        Me.HelpProvider1.SetShowHelp(Me.Edit31, False)
        Me.Edit31.Size = New System.Drawing.Size(90, 18)
        Me.Edit31.TabIndex = 31
        Me.Edit31.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Near
        Me.Edit31.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        '
        'Edit41
        '
        Me.Edit41.BackColor = System.Drawing.Color.LightCyan
        Me.Edit41.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Edit41.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView1, "住宅形式4"))
        Me.Edit41.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Edit41.Location = New System.Drawing.Point(22, 160)
        Me.Edit41.MaxLength = 8
        Me.Edit41.Name = "Edit41"
        Me.HelpProvider1.SetShowHelp(Me.Edit41, False)
        Me.Edit41.Size = New System.Drawing.Size(90, 18)
        Me.Edit41.TabIndex = 41
        Me.Edit41.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Near
        Me.Edit41.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        '
        'Edit51
        '
        Me.Edit51.BackColor = System.Drawing.Color.LightCyan
        Me.Edit51.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Edit51.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView1, "住宅形式5"))
        Me.Edit51.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Edit51.Location = New System.Drawing.Point(22, 179)
        Me.Edit51.MaxLength = 8
        Me.Edit51.Name = "Edit51"
        Me.HelpProvider1.SetShowHelp(Me.Edit51, False)
        Me.Edit51.Size = New System.Drawing.Size(90, 18)
        Me.Edit51.TabIndex = 51
        Me.Edit51.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Near
        Me.Edit51.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        '
        'Edit61
        '
        Me.Edit61.BackColor = System.Drawing.Color.LightCyan
        Me.Edit61.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Edit61.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView1, "住宅形式6"))
        Me.Edit61.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Edit61.Location = New System.Drawing.Point(22, 198)
        Me.Edit61.MaxLength = 8
        Me.Edit61.Name = "Edit61"
        Me.HelpProvider1.SetShowHelp(Me.Edit61, False)
        Me.Edit61.Size = New System.Drawing.Size(90, 18)
        Me.Edit61.TabIndex = 61
        Me.Edit61.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Near
        Me.Edit61.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        '
        'Edit71
        '
        Me.Edit71.BackColor = System.Drawing.Color.LightCyan
        Me.Edit71.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Edit71.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView1, "住宅形式7"))
        Me.Edit71.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Edit71.Location = New System.Drawing.Point(22, 217)
        Me.Edit71.MaxLength = 8
        Me.Edit71.Name = "Edit71"
        Me.HelpProvider1.SetShowHelp(Me.Edit71, False)
        Me.Edit71.Size = New System.Drawing.Size(90, 18)
        Me.Edit71.TabIndex = 71
        Me.Edit71.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Near
        Me.Edit71.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.SystemColors.Window
        Me.Label14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label14.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label14.Location = New System.Drawing.Point(16, 235)
        Me.Label14.Name = "Label14"
        Me.HelpProvider1.SetShowHelp(Me.Label14, False)
        Me.Label14.Size = New System.Drawing.Size(97, 20)
        Me.Label14.TabIndex = 0
        Me.Label14.Text = "合　計"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Number22
        '
        Me.Number22.BackColor = System.Drawing.Color.LightCyan
        Me.Number22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number22.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView1, "床面積2"))
        Me.Number22.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("###,##0.00", "", "", "-", "", "", "")
        Me.Number22.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Normal, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number22.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number22.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number22.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number22.Format = New GrapeCity.Win.Input.NumberFormat("###,##0.00", "", "", "-", "", "", "")
        Me.Number22.Location = New System.Drawing.Point(112, 121)
        Me.Number22.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 131072})
        Me.Number22.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number22.Name = "Number22"
        Me.HelpProvider1.SetShowHelp(Me.Number22, False)
        Me.Number22.Size = New System.Drawing.Size(75, 20)
        Me.Number22.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Normal, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number22.TabIndex = 22
        Me.Number22.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.Number22.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.Number22.Value = Nothing
        '
        'Number32
        '
        Me.Number32.BackColor = System.Drawing.Color.LightCyan
        Me.Number32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number32.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView1, "床面積3"))
        Me.Number32.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("###,##0.00", "", "", "-", "", "", "")
        Me.Number32.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Normal, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number32.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number32.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number32.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number32.Format = New GrapeCity.Win.Input.NumberFormat("###,##0.00", "", "", "-", "", "", "")
        Me.Number32.Location = New System.Drawing.Point(112, 140)
        Me.Number32.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 131072})
        Me.Number32.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number32.Name = "Number32"
        Me.HelpProvider1.SetShowHelp(Me.Number32, False)
        Me.Number32.Size = New System.Drawing.Size(75, 20)
        Me.Number32.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Normal, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number32.TabIndex = 32
        Me.Number32.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.Number32.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.Number32.Value = Nothing
        '
        'Number42
        '
        Me.Number42.BackColor = System.Drawing.Color.LightCyan
        Me.Number42.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number42.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView1, "床面積4"))
        Me.Number42.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("###,##0.00", "", "", "-", "", "", "")
        Me.Number42.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Normal, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number42.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.Number42.DropDownCalculator.Size = New System.Drawing.Size(210, 185)
        Me.Number42.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Number42.Format = New GrapeCity.Win.Input.NumberFormat("###,##0.00", "", "", "-", "", "", "")
        Me.Number42.Location = New System.Drawing.Point(112, 159)
        Me.Number42.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 131072})
        Me.Number42.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Number42.Name = "Number42"
        Me.HelpProvider1.SetShowHelp(Me.Number42, False)
        Me.Number42.Size = New System.Drawing.Size(75, 20)
        Me.Number42.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Normal, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number42.TabIndex = 42
        Me.Number42.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.Number42.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.Number42.Value = Nothing
        '
        'Number52
        '
        Me.Number52.BackColor = System.Drawing.Color.LightCyan
        Me.Number52.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Number52.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DataView1, "床面積5"))
        Me.Number52.DisplayFormat = New GrapeCity.Win.Input.NumberFormat("###,##0.00", "", "", "-", "", "", "")
        Me.Number52.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Normal, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.Number52.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
        Me.InitializeComponentPart6()
        Me.InitializeComponentPart7()
        Me.InitializeComponentPart8()
        Me.InitializeComponentPart9()
        Me.InitializeComponentPart10()
        Me.InitializeComponentPart11()
    End Sub

#End Region

End Class
