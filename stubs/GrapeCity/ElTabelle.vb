' Stand-in for GrapeCity ElTabelle (GrapeCity.Win.ElTabelle), which no package registry serves.
' WorkBook is a panel holding its sheets; Sheet is a read-only WinForms DataGridView indexed
' Sheet(column, row), whose cells show their values through a number editor's display format.
' Only the members ManagePlan's forms use are here; nothing of the original library is copied.
Imports System.ComponentModel
Imports System.Windows.Forms

Namespace Global.GrapeCity.Win.ElTabelle

    Public Enum Visibility
        Always
        Never
    End Enum

    ''' <summary>A sheet's saved layout (the forms load it from their resources): its row captions.</summary>
    <Serializable(), TypeConverter(GetType(SheetDataConverter))>
    Public Class SheetData
        Public RowCaptions() As String
    End Class

    ''' <summary>Reads a sheet's layout from its resource text, the row captions separated by commas.</summary>
    Public Class SheetDataConverter
        Inherits TypeConverter

        Public Overrides Function ConvertFrom(ByVal context As ITypeDescriptorContext, ByVal culture As Globalization.CultureInfo, ByVal value As Object) As Object
            If TypeOf value Is String Then Return New SheetData With {.RowCaptions = CStr(value).Split(","c)}
            Return MyBase.ConvertFrom(context, culture, value)
        End Function
    End Class

    Public Class WorkBook
        Inherits Panel

        ''' <summary>
        ''' In this stub the panel draws no sheet tabs, so ShowTabs and TabFont are only stored and
        ''' change nothing on screen, whereas ElTabelle's WorkBook uses them for its sheet tabs.
        ''' </summary>
        Public Property ShowTabs As Boolean
        Public Property TabFont As System.Drawing.Font

        Public Property ScrollBars As ScrollBars
            Get
                Return If(AutoScroll, ScrollBars.Both, ScrollBars.None)
            End Get
            Set(ByVal value As ScrollBars)
                AutoScroll = value <> ScrollBars.None
            End Set
        End Property
    End Class

    Public Class ColumnHeader
        Private ReadOnly column As DataGridViewColumn

        Friend Sub New(ByVal column As DataGridViewColumn)
            Me.column = column
        End Sub

        Public Property Caption As String
            Get
                Return column.HeaderText
            End Get
            Set(ByVal value As String)
                column.HeaderText = value
            End Set
        End Property
    End Class

    ''' <summary>One cell of a sheet: its value and the editor that formats it.</summary>
    Public Class Cell
        Private ReadOnly gridCell As DataGridViewCell

        Friend Sub New(ByVal gridCell As DataGridViewCell)
            Me.gridCell = gridCell
        End Sub

        Public Property Value As Object
            Get
                Return gridCell.Value
            End Get
            Set(ByVal newValue As Object)
                gridCell.Value = newValue
            End Set
        End Property

        Public Property Editor As Editors.NumberEditor
            Get
                Return TryCast(gridCell.Tag, Editors.NumberEditor)
            End Get
            Set(ByVal value As Editors.NumberEditor)
                gridCell.Tag = value
            End Set
        End Property
    End Class

    Public Class Sheet
        Inherits DataGridView
        Implements ISupportInitialize

        Private layout As SheetData
        Public Property DisabledBackColor As System.Drawing.Color

        Public Sub New()
            [ReadOnly] = True
            AllowUserToAddRows = False
            AllowUserToDeleteRows = False
            AllowUserToResizeRows = False
        End Sub

        Public Property MaxColumns As Integer
            Get
                Return ColumnCount
            End Get
            Set(ByVal value As Integer)
                ColumnCount = value
                For Each c As DataGridViewColumn In Columns
                    c.SortMode = DataGridViewColumnSortMode.NotSortable
                    c.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                Next
            End Set
        End Property

        Public Property MaxRows As Integer
            Get
                Return RowCount
            End Get
            Set(ByVal value As Integer)
                RowCount = value
                ShowRowCaptions()
            End Set
        End Property

        ''' <summary>The saved layout; its captions head the sheet's rows.</summary>
        Public Property Data As SheetData
            Get
                Return layout
            End Get
            Set(ByVal value As SheetData)
                layout = value
                ShowRowCaptions()
            End Set
        End Property

        Private Sub ShowRowCaptions()
            If layout Is Nothing OrElse RowCount = 0 Then Return
            For i As Integer = 0 To Math.Min(RowCount, layout.RowCaptions.Length) - 1
                Rows(i).HeaderCell.Value = layout.RowCaptions(i)
            Next
            AutoResizeRowHeadersWidth(DataGridViewRowHeadersWidthSizeMode.AutoSizeToAllHeaders)
        End Sub

        ' The captions' width follows the sheet's font.
        Protected Overrides Sub OnFontChanged(ByVal e As EventArgs)
            MyBase.OnFontChanged(e)
            ShowRowCaptions()
        End Sub

        Public ReadOnly Property ColumnHeaders(ByVal column As Integer, ByVal row As Integer) As ColumnHeader
            Get
                Return New ColumnHeader(Columns(column))
            End Get
        End Property

        Default Public Shadows ReadOnly Property Item(ByVal column As Integer, ByVal row As Integer) As Cell
            Get
                Return New Cell(Rows(row).Cells(column))
            End Get
        End Property

        Protected Overrides Sub OnCellFormatting(ByVal e As DataGridViewCellFormattingEventArgs)
            Dim editor As Editors.NumberEditor = TryCast(Rows(e.RowIndex).Cells(e.ColumnIndex).Tag, Editors.NumberEditor)
            If editor IsNot Nothing AndAlso e.Value IsNot Nothing AndAlso Not IsDBNull(e.Value) Then
                e.Value = editor.Show(Convert.ToDecimal(e.Value))
                e.FormattingApplied = True
            End If
            MyBase.OnCellFormatting(e)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace

Namespace Global.GrapeCity.Win.ElTabelle.Editors

    ''' <summary>Number pattern, texts before and after positive and negative values ("$" is the currency symbol), and the text of zero.</summary>
    Public Class NumberFormat
        Public ReadOnly Pattern, PositivePrefix, PositiveSuffix, NegativePrefix, NegativeSuffix, Zero As String

        Public Sub New(ByVal pattern As String, ByVal positivePrefix As String, ByVal positiveSuffix As String,
                       ByVal negativePrefix As String, ByVal negativeSuffix As String, ByVal zero As String, ByVal null As String)
            Me.Pattern = pattern
            Me.PositivePrefix = positivePrefix
            Me.PositiveSuffix = positiveSuffix
            Me.NegativePrefix = negativePrefix
            Me.NegativeSuffix = negativeSuffix
            Me.Zero = zero
        End Sub
    End Class

    Public Class NumberEditor
        ''' <summary>
        ''' ShowDropDown and ShowSpin are only stored in this stub and no button is ever drawn in a
        ''' cell, while the library's editor shows or hides its drop-down and spin buttons by them.
        ''' </summary>
        Public Property ShowDropDown As Visibility
        Public Property ShowSpin As Visibility
        Public Property Separator As String = ","
        Public Property CurrencySymbol As String = ""
        Public Property Format As NumberFormat
        Public Property DisplayFormat As NumberFormat

        Friend Function Show(ByVal value As Decimal) As String
            If DisplayFormat Is Nothing Then Return value.ToString()
            Dim symbol As String = CurrencySymbol.Replace("\", "¥")
            Dim rounded As Decimal = Math.Round(value)
            If rounded = 0 AndAlso DisplayFormat.Zero <> "" Then Return DisplayFormat.Zero
            If rounded < 0 Then
                Return DisplayFormat.NegativePrefix.Replace("$", symbol) & (-rounded).ToString(DisplayFormat.Pattern) & DisplayFormat.NegativeSuffix.Replace("$", symbol)
            End If
            Return DisplayFormat.PositivePrefix.Replace("$", symbol) & rounded.ToString(DisplayFormat.Pattern) & DisplayFormat.PositiveSuffix.Replace("$", symbol)
        End Function
    End Class

End Namespace

