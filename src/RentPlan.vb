' Declares the fields of a partial Windows Forms window: labels, one radio button, one button,
' GrapeCity numeric (Number) and text (Edit) input boxes, a help provider and a tooltip, plus a
' few private state fields. Each control is declared WithEvents, so any method in the class can
' bind to its events through a Handles clause. The private fields are shared state across the
' class's methods, and none of them is assigned here, so each starts at its type's default.
Imports System.Drawing.Printing
Imports System.Data
Imports System.Data.OleDb
Imports System
Imports VB = Microsoft.VisualBasic
Imports GrapeCity.Win.Input     'V2.1 追加 2015/01/19 
Imports Grapecity.win.ElTabelle '2016/04/28 追加
Partial Public Class RentPlan
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents fields are Friend, so other code in the same assembly can read or replace these
    ''' controls. Replacing one moves any Handles bindings to the new instance.
    ''' </summary>
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    ''' <summary>
    ''' Number controls hold numeric input and Edit controls hold text. The numeric suffixes come in
    ''' runs (141 to 158, 212 to 236), and their order here does not follow those runs.
    ''' </summary>
    Friend WithEvents Number158 As GrapeCity.Win.Input.Number
    Friend WithEvents Number157 As GrapeCity.Win.Input.Number
    Friend WithEvents Number156 As GrapeCity.Win.Input.Number
    Friend WithEvents Number155 As GrapeCity.Win.Input.Number
    Friend WithEvents Number234 As GrapeCity.Win.Input.Number
    Friend WithEvents Number236 As GrapeCity.Win.Input.Number
    Friend WithEvents Number235 As GrapeCity.Win.Input.Number
    Friend WithEvents Number233 As GrapeCity.Win.Input.Number
    Friend WithEvents Number226 As GrapeCity.Win.Input.Number
    Friend WithEvents Number224 As GrapeCity.Win.Input.Number
    Friend WithEvents Number225 As GrapeCity.Win.Input.Number
    Friend WithEvents Edit227 As GrapeCity.Win.Input.Edit
    Friend WithEvents Number223 As GrapeCity.Win.Input.Number
    Friend WithEvents Number222 As GrapeCity.Win.Input.Number
    Friend WithEvents Edit217 As GrapeCity.Win.Input.Edit
    Friend WithEvents Number216 As GrapeCity.Win.Input.Number
    Friend WithEvents Number215 As GrapeCity.Win.Input.Number
    Friend WithEvents Number214 As GrapeCity.Win.Input.Number
    Friend WithEvents Number213 As GrapeCity.Win.Input.Number
    Friend WithEvents Number212 As GrapeCity.Win.Input.Number
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label164 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Edit149 As GrapeCity.Win.Input.Edit
    Friend WithEvents Number148 As GrapeCity.Win.Input.Number
    Friend WithEvents Number147 As GrapeCity.Win.Input.Number
    Friend WithEvents Number146 As GrapeCity.Win.Input.Number
    Friend WithEvents Number145 As GrapeCity.Win.Input.Number
    Friend WithEvents Number144 As GrapeCity.Win.Input.Number
    Friend WithEvents Number143 As GrapeCity.Win.Input.Number
    Friend WithEvents Edit142 As GrapeCity.Win.Input.Edit
    Friend WithEvents Number141 As GrapeCity.Win.Input.Number
    ''' <summary>
    ''' HelpProvider attaches help text or topics to other controls, and ToolTip shows hover hints.
    ''' Neither is visible on the form itself.
    ''' </summary>
    Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider
    Friend WithEvents Edit139 As GrapeCity.Win.Input.Edit
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip

    ''' <summary>
    ''' A component container for the form's non-visual parts. It is Nothing until something assigns
    ''' it.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Holds one record of the Module1.SetupTBL1 type. Being a field, it keeps its value between
    ''' method calls on the same form instance.
    ''' </summary>
    Private wSetupTable1 As Module1.SetupTBL1
    ''' <summary>
    ''' Integer switch taken from the tax master data. It is 0 until set, so any code that reads it
    ''' before loading sees 0.
    ''' </summary>
    Private wTax_SW As Integer  '消費税マスタデータ Tax_SW 5/3/18

    ''' <summary>
    ''' Boolean that starts False on every new form instance and stays False until some method sets
    ''' it.
    ''' </summary>
    Private QuitFlag As Boolean

End Class
