' Stand-in for GrapeCity InputMan (GrapeCity.Win.Input), which no package registry serves.
' Number, Edit and Combo are WinForms TextBox and ComboBox controls with the members ManagePlan's
' forms set, call or handle; nothing else of the original library is copied or recalled here.
Imports System.ComponentModel
Imports System.Windows.Forms

Namespace Global.GrapeCity.Win.Input

    Public Enum AlignHorizontal
        General
        Left
        Near
        Center
        Right
        Far
    End Enum

    Public Enum AlignVertical
        Top
        Center
        Middle
        Bottom
    End Enum

    Public Enum AllowSpace
        None
        [Single]
        Charm
    End Enum

    Public Enum ButtonPosition
        [Default]
        [Auto]
        Normal
        Inside
        Outside
        Left
        Right
    End Enum

    Public Enum Visibility
        [Default]
        [Auto]
        Automatic
        NotShown
        ShowAlways
    End Enum

    Public Enum KeyActions
        NextControl
        Tab
    End Enum

    Public Enum ExitOnLeftRightKey
        None
        Both
    End Enum

    Public Enum Orientation
        Horizontal
        Vertical
    End Enum

    ''' <summary>The keys that move the focus on, as Shortcuts.Add(key, action) registers them.</summary>
    Public Class ShortcutCollection
        Private ReadOnly keys As New Generic.Dictionary(Of Keys, KeyActions)

        Public Sub Add(ByVal key As Keys, ByVal action As KeyActions)
            keys(key) = action
        End Sub

        Friend Function Run(ByVal owner As Control, ByVal key As Keys) As Boolean
            If Not keys.ContainsKey(key) Then Return False
            Dim form As Form = owner.FindForm()
            If form IsNot Nothing Then form.SelectNextControl(owner, True, True, True, True)
            Return True
        End Function
    End Class

    ''' <summary>Number pattern with the texts put before and after positive and negative values ("\\" is the yen sign).</summary>
    Public Class NumberFormat
        Public ReadOnly Pattern, PositivePrefix, PositiveSuffix, NegativePrefix, NegativeSuffix As String

        Public Sub New(ByVal pattern As String, ByVal positivePrefix As String, ByVal positiveSuffix As String,
                       ByVal negativePrefix As String, ByVal negativeSuffix As String, ByVal zero As String, ByVal null As String)
            Me.Pattern = pattern
            Me.PositivePrefix = positivePrefix.Replace("\\", "¥")
            Me.PositiveSuffix = positiveSuffix
            Me.NegativePrefix = negativePrefix.Replace("\\", "¥")
            Me.NegativeSuffix = negativeSuffix
        End Sub

        Public Function Apply(ByVal value As Decimal) As String
            If value < 0 Then Return NegativePrefix & (-value).ToString(Pattern) & NegativeSuffix
            Return PositivePrefix & value.ToString(Pattern) & PositiveSuffix
        End Function
    End Class

    Public Class DropDown
        ''' <summary>
        ''' Every argument is dropped in this stub and no drop-down button appears, whereas the
        ''' library's DropDown sets up the control's drop-down button from these settings.
        ''' </summary>
        Public Sub New(ByVal position As ButtonPosition, ByVal flat As Boolean, ByVal visible As Visibility, ByVal style As FlatStyle)
        End Sub
    End Class

    Public Class Spin
        ''' <summary>
        ''' All arguments are ignored in this stub, so no spin buttons appear and arrow keys never
        ''' step the value, unlike the library, where these settings shape the spin buttons and
        ''' their step.
        ''' </summary>
        Public Sub New(ByVal orientation As Orientation, ByVal increment As Integer, ByVal wrap As Boolean, ByVal allowSpin As Boolean,
                       ByVal position As ButtonPosition, ByVal flat As Boolean, ByVal visible As Visibility, ByVal style As FlatStyle)
        End Sub
    End Class

    ''' <summary>
    ''' BackColor and Size are only held in this stub and no calculator ever drops down, whereas the
    ''' library opens a calculator from the Number control.
    ''' </summary>
    Public Class DropDownCalculator
        Public BackColor As System.Drawing.Color
        Public Size As System.Drawing.Size
    End Class

    ''' <summary>Text box base shared by Number and Edit.</summary>
    Public MustInherit Class InputBox
        Inherits TextBox
        Implements ISupportInitialize

        Public ReadOnly Property Shortcuts As New ShortcutCollection
        ''' <summary>
        ''' ExitOnLeftRightKey and TextVAlign are stored but never read in this stub, so arrow keys
        ''' stay inside the box and text keeps the TextBox's vertical placement, unlike the library,
        ''' where they move the focus and align the text.
        ''' </summary>
        Public Property ExitOnLeftRightKey As ExitOnLeftRightKey
        Public Property TextVAlign As AlignVertical

        Public Property TextHAlign As AlignHorizontal
            Get
                Return If(TextAlign = HorizontalAlignment.Right, AlignHorizontal.Right,
                          If(TextAlign = HorizontalAlignment.Center, AlignHorizontal.Center, AlignHorizontal.Left))
            End Get
            Set(ByVal value As AlignHorizontal)
                Select Case value
                    Case AlignHorizontal.Center : TextAlign = HorizontalAlignment.Center
                    Case AlignHorizontal.Right, AlignHorizontal.Far : TextAlign = HorizontalAlignment.Right
                    Case Else : TextAlign = HorizontalAlignment.Left
                End Select
            End Set
        End Property

        Protected Overrides Function ProcessCmdKey(ByRef msg As Message, ByVal keyData As Keys) As Boolean
            If Shortcuts.Run(Me, keyData) Then Return True
            Return MyBase.ProcessCmdKey(msg, keyData)
        End Function

        ''' <summary>
        ''' Writes a changed value to the row the property is bound to at once, as the data binding
        ''' of the original controls does (Mono's Binding does not write values set in code).
        ''' An empty value is DBNull in the row; a value equal to the row's is not written again.
        ''' </summary>
        Protected Sub WriteToSource(ByVal propertyName As String, ByVal value As Object)
            If value Is Nothing OrElse (TypeOf value Is String AndAlso CStr(value) = "") Then value = DBNull.Value
            For Each b As Binding In DataBindings
                If b.PropertyName <> propertyName OrElse b.BindingManagerBase Is Nothing OrElse b.BindingManagerBase.Count = 0 Then Continue For
                Dim row As Data.DataRowView = TryCast(b.BindingManagerBase.Current, Data.DataRowView)
                If row Is Nothing Then Continue For
                Dim field As String = b.BindingMemberInfo.BindingField
                Dim stored As Object = row(field)
                If TypeOf stored Is String AndAlso CStr(stored) = "" Then stored = DBNull.Value
                If Not SameValue(stored, value) Then row.Row(field) = value
            Next
        End Sub

        Private Shared Function SameValue(ByVal stored As Object, ByVal value As Object) As Boolean
            If IsDBNull(stored) OrElse IsDBNull(value) Then Return IsDBNull(stored) AndAlso IsDBNull(value)
            If stored.ToString() = value.ToString() Then Return True
            Return Not TypeOf stored Is String AndAlso Convert.ToDouble(stored) = Convert.ToDouble(value)
        End Function

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>Numeric input: Value is a Decimal, or Nothing when the field is empty; ValueChanged follows each change.</summary>
    Public Class Number
        Inherits InputBox

        Private currentValue As Object
        Private showing As Boolean

        Public Property Format As NumberFormat
        Public Property DisplayFormat As NumberFormat
        Public Property DropDown As DropDown
        Public Property Spin As Spin
        Public ReadOnly Property DropDownCalculator As New DropDownCalculator
        Public Property MaxValue As Decimal = Decimal.MaxValue
        Public Property MinValue As Decimal = Decimal.MinValue

        Public Event ValueChanged As EventHandler

        <Bindable(True)>
        Public Property Value As Object
            Get
                Return currentValue
            End Get
            Set(ByVal newValue As Object)
                Dim oldValue As Object = currentValue
                If newValue Is Nothing OrElse IsDBNull(newValue) OrElse (TypeOf newValue Is String AndAlso CStr(newValue).Trim() = "") Then
                    currentValue = Nothing
                Else
                    currentValue = Convert.ToDecimal(newValue)
                End If
                ShowValue()
                If Not Object.Equals(oldValue, currentValue) Then OnValueChanged(EventArgs.Empty)
            End Set
        End Property

        Public Overrides Property Text As String
            Get
                Return MyBase.Text
            End Get
            Set(ByVal newText As String)
                If showing Then
                    MyBase.Text = newText
                Else
                    Value = ParseText(newText)
                End If
            End Set
        End Property

        Protected Overridable Sub OnValueChanged(ByVal e As EventArgs)
            WriteToSource("Value", currentValue)
            RaiseEvent ValueChanged(Me, e)
        End Sub

        Private Function ParseText(ByVal s As String) As Object
            Dim kept As New System.Text.StringBuilder
            For Each c As Char In s
                If Char.IsDigit(c) OrElse c = "."c OrElse c = "-"c Then kept.Append(c)
            Next
            Dim d As Decimal
            If Decimal.TryParse(kept.ToString(), Globalization.NumberStyles.Number, Globalization.CultureInfo.InvariantCulture, d) Then
                Return Math.Min(Math.Max(d, MinValue), MaxValue)
            End If
            Return Nothing
        End Function

        Private Sub ShowValue()
            Dim fmt As NumberFormat = If(Focused, Format, DisplayFormat)
            showing = True
            If currentValue Is Nothing Then
                MyBase.Text = ""
            ElseIf fmt Is Nothing Then
                MyBase.Text = CDec(currentValue).ToString()
            Else
                MyBase.Text = fmt.Apply(CDec(currentValue))
            End If
            showing = False
        End Sub

        Protected Overrides Sub OnEnter(ByVal e As EventArgs)
            ShowValue()
            MyBase.OnEnter(e)
        End Sub

        ''' <summary>What was typed becomes Value before the form's Leave handlers read it.</summary>
        Protected Overrides Sub OnLeave(ByVal e As EventArgs)
            If Not [ReadOnly] Then
                Dim typed As Object = ParseText(MyBase.Text)
                If Not Object.Equals(typed, currentValue) Then Value = typed
            End If
            MyBase.OnLeave(e)
            ShowValue()
        End Sub
    End Class

    ''' <summary>Text input.</summary>
    Public Class Edit
        Inherits InputBox

        ''' <summary>
        ''' AllowSpace and Format are only stored in this stub and Edit accepts any character,
        ''' whereas the library's Edit limits what can be typed by its Format and its space setting.
        ''' </summary>
        Public Property AllowSpace As AllowSpace
        Public Property ExitOnLastChar As Boolean
        Public Property Format As String

        Protected Overrides Sub OnTextChanged(ByVal e As EventArgs)
            WriteToSource("Text", Text)
            MyBase.OnTextChanged(e)
            If ExitOnLastChar AndAlso Focused AndAlso TextLength >= MaxLength Then
                FindForm()?.SelectNextControl(Me, True, True, True, True)
            End If
        End Sub
    End Class

    ''' <summary>Drop-down list input.</summary>
    Public Class Combo
        Inherits ComboBox
        Implements ISupportInitialize

        Public ReadOnly Property Shortcuts As New ShortcutCollection
        ''' <summary>
        ''' TextHAlign and TextVAlign are only stored here and the combo's text keeps its default
        ''' placement, unlike the library, where they align the shown text.
        ''' </summary>
        Public Property TextHAlign As AlignHorizontal
        Public Property TextVAlign As AlignVertical

        Public Property Value As Object
            Get
                Return Text
            End Get
            Set(ByVal newValue As Object)
                Text = CStr(newValue)
            End Set
        End Property

        Protected Overrides Function ProcessCmdKey(ByRef msg As Message, ByVal keyData As Keys) As Boolean
            If Shortcuts.Run(Me, keyData) Then Return True
            Return MyBase.ProcessCmdKey(msg, keyData)
        End Function

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
