' A Windows Forms form class that declares its labels, button, group boxes and one GrapeCity
' Number input, plus private state: a SetupTBL4 record, Year fields, numbered Double groups and a
' QuitFlag. The constructor builds the controls and Dispose releases the component container
' before the base form's cleanup.
Imports System.ComponentModel


Partial Public Class LoanReturn
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Number1 As GrapeCity.Win.Input.Number
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label

    Private components As System.ComponentModel.IContainer

    Private wSetupTable4 As Module1.SetupTBL4

    Private Year1 As Integer
    Private Year2 As Integer
    Private Year3 As Integer
    Private Year4 As Integer
    ''' <summary>
    ''' Kinri, Gankin, Bunshi, Getsugaku and Shoukankin each have three Double fields suffixed 1 to
    ''' 3, while Year has four.
    ''' </summary>
    Private Kinri1 As Double
    Private Kinri2 As Double
    Private Kinri3 As Double
    Private Gankin1 As Double
    Private Gankin2 As Double
    Private Gankin3 As Double
    Private Bunshi1 As Double
    Private Bunshi2 As Double
    Private Bunshi3 As Double
    Private Getsugaku1 As Double
    Private Getsugaku2 As Double
    Private Getsugaku3 As Double
    Private Shoukankin1 As Double
    Private Shoukankin2 As Double
    Private Shoukankin3 As Double

    Private QuitFlag As Boolean

    ''' <summary>
    ''' The WithEvents fields are Nothing until assigned, so InitializeComponent must run before any
    ''' control is touched.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' AndAlso keeps components.Dispose from running on Nothing; when disposing is False, the
        ' container is left alone.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs in both cases.
        MyBase.Dispose(disposing)
    End Sub

End Class
