Partial Public Class dsManagePlan
    Inherits Global.System.Data.DataSet

    Partial Public Class TABLE2DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        ''' <summary>
        ''' Builds the table's schema. Columns get ordinals in the order they are added: Index is 0,
        ''' the four five-column groups (階数N, 用途N, 床面積N, 賃貸料N, 備考N) take 1 to 20, and the thirteen
        ''' trailing columns take 21 to 33, for 34 in all. Any code that reads by position, such as
        ''' row(5), depends on this order, so moving an Add call shifts every later ordinal.
        ''' </summary>
        Private Sub InitClass()
            ' Index is the key column. It is the only column that gets a constraint and a non-null
            ' rule below.
            Me.columnIndex = New Global.System.Data.DataColumn("Index", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIndex)
            ' 階数N columns are Short, so they hold only -32768 to 32767. Group N starts at ordinal
            ' 1 + 5 × (N − 1); for example, group 3 starts at 11.
            Me.column階数1 = New Global.System.Data.DataColumn("階数1", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column階数1)
            ' The 用途 and 備考 columns in every group are String, the only text columns inside the
            ' groups.
            Me.column用途1 = New Global.System.Data.DataColumn("用途1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column用途1)
            ' 床面積 and 賃貸料 columns are Double, so a value such as 52.5 is kept with its fraction,
            ' unlike the Short columns.
            Me.column床面積1 = New Global.System.Data.DataColumn("床面積1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column床面積1)
            Me.column賃貸料1 = New Global.System.Data.DataColumn("賃貸料1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column賃貸料1)
            Me.column備考1 = New Global.System.Data.DataColumn("備考1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column備考1)
            ' The second group repeats the first group's five types in the same order. A column at
            ' ordinal k in group 1 matches k + 5 in group 2; for example, 階数1 is at 1 and 階数2 is
            ' at 6.
            Me.column階数2 = New Global.System.Data.DataColumn("階数2", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column階数2)
            Me.column用途2 = New Global.System.Data.DataColumn("用途2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column用途2)
            Me.column床面積2 = New Global.System.Data.DataColumn("床面積2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column床面積2)
            Me.column賃貸料2 = New Global.System.Data.DataColumn("賃貸料2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column賃貸料2)
            Me.column備考2 = New Global.System.Data.DataColumn("備考2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column備考2)
            Me.column階数3 = New Global.System.Data.DataColumn("階数3", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column階数3)
            Me.column用途3 = New Global.System.Data.DataColumn("用途3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column用途3)
            Me.column床面積3 = New Global.System.Data.DataColumn("床面積3", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column床面積3)
            Me.column賃貸料3 = New Global.System.Data.DataColumn("賃貸料3", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column賃貸料3)
            Me.column備考3 = New Global.System.Data.DataColumn("備考3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column備考3)
            ' Group 4 runs from ordinal 16 to 20. The columns after it hold one value per row
            ' rather than one per group.
            Me.column階数4 = New Global.System.Data.DataColumn("階数4", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column階数4)
            Me.column用途4 = New Global.System.Data.DataColumn("用途4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column用途4)
            Me.column床面積4 = New Global.System.Data.DataColumn("床面積4", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column床面積4)
            Me.column賃貸料4 = New Global.System.Data.DataColumn("賃貸料4", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column賃貸料4)
            Me.column備考4 = New Global.System.Data.DataColumn("備考4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column備考4)
            ' 敷金係数 and 権利金係数 are Short, so a fractional coefficient cannot be stored here, whereas
            ' the 管理係数 columns further down are Double.
            Me.column敷金係数 = New Global.System.Data.DataColumn("敷金係数", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column敷金係数)
            Me.column権利金係数 = New Global.System.Data.DataColumn("権利金係数", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column権利金係数)
            ' The 普通車 columns follow a pattern of rent as Double, count as Short and note as
            ' String, at ordinals 23 to 25. The 軽自動車 columns repeat it at 26 to 28.
            Me.column普通車賃貸料 = New Global.System.Data.DataColumn("普通車賃貸料", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column普通車賃貸料)
            Me.column普通車台数 = New Global.System.Data.DataColumn("普通車台数", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column普通車台数)
            Me.column普通車備考 = New Global.System.Data.DataColumn("普通車備考", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column普通車備考)
            Me.column軽自動車賃貸料 = New Global.System.Data.DataColumn("軽自動車賃貸料", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column軽自動車賃貸料)
            Me.column軽自動車台数 = New Global.System.Data.DataColumn("軽自動車台数", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column軽自動車台数)
            Me.column軽自動車備考 = New Global.System.Data.DataColumn("軽自動車備考", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column軽自動車備考)
            ' 駐車場敷金係数 is Short like 敷金係数 and sits at ordinal 29.
            Me.column駐車場敷金係数 = New Global.System.Data.DataColumn("駐車場敷金係数", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column駐車場敷金係数)
            ' 施設賃貸料管理係数 (ordinal 30, Double) pairs with 施設賃貸料計上 (31, Short). The 駐車場 pair repeats
            ' this at 32 and 33.
            Me.column施設賃貸料管理係数 = New Global.System.Data.DataColumn("施設賃貸料管理係数", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column施設賃貸料管理係数)
            Me.column施設賃貸料計上 = New Global.System.Data.DataColumn("施設賃貸料計上", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column施設賃貸料計上)
            Me.column駐車場賃貸料管理係数 = New Global.System.Data.DataColumn("駐車場賃貸料管理係数", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column駐車場賃貸料管理係数)
            Me.column駐車場賃貸料計上 = New Global.System.Data.DataColumn("駐車場賃貸料計上", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column駐車場賃貸料計上)
            ' The final True makes this constraint the table's primary key, so Rows.Find can
            ' locate a row by its Index value. Adding a row whose Index equals an existing row's
            ' Index raises ConstraintException.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnIndex}, true))
            ' No column has a DefaultValue, so a new row's Index starts as DBNull. Adding that row
            ' before setting Index fails with NoNullAllowedException. Every other column accepts
            ' DBNull.
            Me.columnIndex.AllowDBNull = false
            ' Index is already unique through Constraint1, so this restates the rule instead of
            ' adding a second constraint. Only the constraint above makes Index the primary key.
            Me.columnIndex.Unique = true
        End Sub

        ''' <summary>
        ''' Returns a detached row. NewRow builds it through NewRowFromBuilder below, so the cast to
        ''' TABLE2Row always succeeds. The row joins the table only when passed to Rows.Add, and its
        ''' Index must be set first.
        ''' </summary>
        Public Function NewTABLE2Row() As TABLE2Row
            Return CType(Me.NewRow,TABLE2Row)
        End Function

        ''' <summary>
        ''' The base DataTable calls this whenever it creates a row for this table. That is why the
        ''' casts of e.Row in the event overrides below hold.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TABLE2Row(builder)
        End Function

        ''' <summary>
        ''' Tells the base DataTable which row class to use when it builds arrays of rows, such as
        ''' the array returned by Select.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TABLE2Row)
        End Function

        ''' <summary>
        ''' The base handler runs first, so subscribers to the untyped RowChanged event hear of the
        ''' change before subscribers to TABLE2RowChanged. Both receive the same row and action.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' e.Action tells handlers what happened. For example, it is Add when a row joins Rows
            ' and Change when a field assignment on a row already in Rows completes.
            RaiseEvent TABLE2RowChanged(Me, New TABLE2RowChangeEvent(CType(e.Row,TABLE2Row), e.Action))
        End Sub

        ''' <summary>
        ''' Follows the same order as OnRowChanged: the base RowChanging event comes first, then
        ''' TABLE2RowChanging with the typed row.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent TABLE2RowChanging(Me, New TABLE2RowChangeEvent(CType(e.Row,TABLE2Row), e.Action))
        End Sub

        ''' <summary>
        ''' Raised after the base RowDeleted. Both DataRow.Delete and RemoveTABLE2Row below lead
        ''' here.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent TABLE2RowDeleted(Me, New TABLE2RowChangeEvent(CType(e.Row,TABLE2Row), e.Action))
        End Sub

        ''' <summary>
        ''' RowDeleting arrives before the row is marked deleted, so a TABLE2RowDeleting handler can
        ''' still read the row's typed properties.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent TABLE2RowDeleting(Me, New TABLE2RowChangeEvent(CType(e.Row,TABLE2Row), e.Action))
        End Sub

        ''' <summary>
        ''' Rows.Remove deletes the row and accepts that deletion at once. The row leaves Rows and
        ''' no row in Deleted state remains for a later update to send to a database. Calling the
        ''' row's Delete method instead keeps the pending deletion.
        ''' </summary>
        Public Sub RemoveTABLE2Row(ByVal row As TABLE2Row)
            Me.Rows.Remove(row)
        End Sub
    End Class

    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class TABLE2Row
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Holds the owning table as its typed class, so each accessor below reaches its column
        ''' through this reference without casting Me.Table again.
        ''' </summary>
        Private tableTABLE2 As TABLE2DataTable

        ''' <summary>
        ''' Needs a DataRowBuilder, which only the DataTable supplies, so rows come from
        ''' NewRowFromBuilder rather than outside code. The base constructor has already attached
        ''' the table when the cast runs.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTABLE2 = CType(Me.Table,TABLE2DataTable)
        End Sub

        ''' <summary>
        ''' Index has no DBNull handling. Reading it on a new row before it is set makes the Integer
        ''' cast throw InvalidCastException directly, not StrongTypingException.
        ''' </summary>
        Public Property Index() As Integer
            Get
                Return CType(Me(Me.tableTABLE2.IndexColumn),Integer)
            End Get
            Set
                ' On a row already in Rows, the new value is checked against the other rows' Index
                ' values by Constraint1, so a duplicate raises ConstraintException.
                Me(Me.tableTABLE2.IndexColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Getters for the nullable columns catch the InvalidCastException raised by casting DBNull
        ''' and rethrow it as StrongTypingException, keeping the original as InnerException. Calling
        ''' Is階数1Null first avoids the exception.
        ''' </summary>
        Public Property 階数1() As Short
            Get
                Try 
                    ' 階数1 is ordinal 1. The column's Short type means the stored value is already
                    ' Short, so this cast just unboxes it.
                    Return CType(Me(Me.tableTABLE2.階数1Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                ' The setter takes Short, so wider numbers must be narrowed by the caller. For
                ' example, CShort(40000) raises OverflowException before this setter is reached.
                Me(Me.tableTABLE2.階数1Column) = value
            End Set
        End Property

        Public Property 用途1() As String
            Get
                Try 
                    ' DBNull also fails the cast to String, so an empty 用途1 surfaces as
                    ' StrongTypingException, not as Nothing or an empty string.
                    Return CType(Me(Me.tableTABLE2.用途1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                ' The assignment goes through the row indexer. On a row in Rows, that raises
                ' TABLE2RowChanging and then TABLE2RowChanged through the table's overrides.
                Me(Me.tableTABLE2.用途1Column) = value
            End Set
        End Property

        Public Property 床面積1() As Double
            Get
                Try 
                    ' 床面積1 is ordinal 3. A stored 0 reads back as 0, so an empty value has to be
                    ' detected with Is床面積1Null, not by comparing with zero.
                    Return CType(Me(Me.tableTABLE2.床面積1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTABLE2.床面積1Column) = value
            End Set
        End Property

        Public Property 賃貸料1() As Double
            Get
                Try 
                    ' 賃貸料1 is ordinal 4 and Double. A value set as 1500.75 reads back with its
                    ' fraction intact.
                    Return CType(Me(Me.tableTABLE2.賃貸料1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTABLE2.賃貸料1Column) = value
            End Set
        End Property

        Public Property 備考1() As String
            Get
                Try 
                    ' 備考1 at ordinal 5 closes group 1, and it fails on DBNull the same way 用途1
                    ' does.
                    Return CType(Me(Me.tableTABLE2.備考1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTABLE2.備考1Column) = value
            End Set
        End Property

        Public Property 階数2() As Short
            Get
                Try 
                    ' 階数2 opens group 2 at ordinal 6, five places after 階数1, and is read the same
                    ' way.
                    Return CType(Me(Me.tableTABLE2.階数2Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTABLE2.階数2Column) = value
            End Set
        End Property

        Public Property 用途2() As String
            Get
                Try 
                    ' 用途2 is ordinal 7, the String member of group 2.
                    Return CType(Me(Me.tableTABLE2.用途2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTABLE2.用途2Column) = value
            End Set
        End Property

        Public Property 床面積2() As Double
            Get
                Try 
                    ' 床面積2 is ordinal 8. Is床面積2Null further down is the check to make before
                    ' reading it.
                    Return CType(Me(Me.tableTABLE2.床面積2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTABLE2.床面積2Column) = value
            End Set
        End Property

        Public Property 賃貸料2() As Double
            Get
                Try 
                    ' 賃貸料2 is ordinal 9.
                    Return CType(Me(Me.tableTABLE2.賃貸料2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTABLE2.賃貸料2Column) = value
            End Set
        End Property

        Public Property 備考2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTABLE2.備考2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTABLE2.備考2Column) = value
            End Set
        End Property

        Public Property 階数3() As Short
            Get
                Try 
                    ' 階数3 opens group 3 at ordinal 11.
                    Return CType(Me(Me.tableTABLE2.階数3Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTABLE2.階数3Column) = value
            End Set
        End Property

        Public Property 用途3() As String
            Get
                Try 
                    Return CType(Me(Me.tableTABLE2.用途3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTABLE2.用途3Column) = value
            End Set
        End Property

        Public Property 床面積3() As Double
            Get
                Try 
                    ' 床面積3 is ordinal 13, the Double area member of group 3.
                    Return CType(Me(Me.tableTABLE2.床面積3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTABLE2.床面積3Column) = value
            End Set
        End Property

        Public Property 賃貸料3() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTABLE2.賃貸料3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTABLE2.賃貸料3Column) = value
            End Set
        End Property

        Public Property 備考3() As String
            Get
                Try 
                    Return CType(Me(Me.tableTABLE2.備考3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTABLE2.備考3Column) = value
            End Set
        End Property

        Public Property 階数4() As Short
            Get
                Try 
                    ' 階数4 opens the last group at ordinal 16, and 備考4 below ends it at 20.
                    Return CType(Me(Me.tableTABLE2.階数4Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTABLE2.階数4Column) = value
            End Set
        End Property

        Public Property 用途4() As String
            Get
                Try 
                    Return CType(Me(Me.tableTABLE2.用途4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTABLE2.用途4Column) = value
            End Set
        End Property

        Public Property 床面積4() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTABLE2.床面積4Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTABLE2.床面積4Column) = value
            End Set
        End Property

        Public Property 賃貸料4() As Double
            Get
                Try 
                    ' 賃貸料4 is ordinal 19, the final Double member of the groups.
                    Return CType(Me(Me.tableTABLE2.賃貸料4Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTABLE2.賃貸料4Column) = value
            End Set
        End Property

        Public Property 備考4() As String
            Get
                Try 
                    Return CType(Me(Me.tableTABLE2.備考4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTABLE2.備考4Column) = value
            End Set
        End Property

        Public Property 敷金係数() As Short
            Get
                Try 
                    ' 敷金係数 is ordinal 21, the first per-row column, and is read as Short.
                    Return CType(Me(Me.tableTABLE2.敷金係数Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTABLE2.敷金係数Column) = value
            End Set
        End Property

        Public Property 権利金係数() As Short
            Get
                Try 
                    ' 権利金係数 is ordinal 22 and, like 敷金係数, holds only whole Short values.
                    Return CType(Me(Me.tableTABLE2.権利金係数Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTABLE2.権利金係数Column) = value
            End Set
        End Property

        Public Property 普通車賃貸料() As Double
            Get
                Try 
                    ' 普通車賃貸料 is ordinal 23. The rent is Double, while the matching count below is
                    ' Short.
                    Return CType(Me(Me.tableTABLE2.普通車賃貸料Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTABLE2.普通車賃貸料Column) = value
            End Set
        End Property

        Public Property 普通車台数() As Short
            Get
                Try 
                    ' 普通車台数 is ordinal 24. As a Short it cannot hold a count above 32767.
                    Return CType(Me(Me.tableTABLE2.普通車台数Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTABLE2.普通車台数Column) = value
            End Set
        End Property

        Public Property 普通車備考() As String
            Get
                Try 
                    Return CType(Me(Me.tableTABLE2.普通車備考Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTABLE2.普通車備考Column) = value
            End Set
        End Property

        Public Property 軽自動車賃貸料() As Double
            Get
                Try 
                    ' 軽自動車賃貸料 is ordinal 26 and opens the second rent, count and note triple.
                    Return CType(Me(Me.tableTABLE2.軽自動車賃貸料Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTABLE2.軽自動車賃貸料Column) = value
            End Set
        End Property

        Public Property 軽自動車台数() As Short
            Get
                Try 
                    ' 軽自動車台数 is ordinal 27 and has the same Short range as 普通車台数.
                    Return CType(Me(Me.tableTABLE2.軽自動車台数Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTABLE2.軽自動車台数Column) = value
            End Set
        End Property

        Public Property 軽自動車備考() As String
            Get
                Try 
                    Return CType(Me(Me.tableTABLE2.軽自動車備考Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTABLE2.軽自動車備考Column) = value
            End Set
        End Property

        Public Property 駐車場敷金係数() As Short
            Get
                Try 
                    ' 駐車場敷金係数 is ordinal 29 and Short, matching 敷金係数.
                    Return CType(Me(Me.tableTABLE2.駐車場敷金係数Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTABLE2.駐車場敷金係数Column) = value
            End Set
        End Property

        Public Property 施設賃貸料管理係数() As Double
            Get
                Try 
                    ' 施設賃貸料管理係数 is ordinal 30. Being Double, it can hold a fractional factor such
                    ' as 0.05.
                    Return CType(Me(Me.tableTABLE2.施設賃貸料管理係数Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTABLE2.施設賃貸料管理係数Column) = value
            End Set
        End Property

        Public Property 施設賃貸料計上() As Short
            Get
                Try 
                    ' 施設賃貸料計上 is ordinal 31 and Short, stored separately from its Double factor
                    ' above.
                    Return CType(Me(Me.tableTABLE2.施設賃貸料計上Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTABLE2.施設賃貸料計上Column) = value
            End Set
        End Property

        Public Property 駐車場賃貸料管理係数() As Double
            Get
                Try 
                    ' 駐車場賃貸料管理係数 is ordinal 32 and mirrors 施設賃貸料管理係数.
                    Return CType(Me(Me.tableTABLE2.駐車場賃貸料管理係数Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTABLE2.駐車場賃貸料管理係数Column) = value
            End Set
        End Property

        Public Property 駐車場賃貸料計上() As Short
            Get
                Try 
                    ' 駐車場賃貸料計上 is ordinal 33, the last column added in InitClass.
                    Return CType(Me(Me.tableTABLE2.駐車場賃貸料計上Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTABLE2.駐車場賃貸料計上Column) = value
            End Set
        End Property

        ''' <summary>
        ''' DataRow.IsNull tests the stored value for DBNull without casting it, so this check works
        ''' even when the 階数1 getter would throw.
        ''' </summary>
        Public Function Is階数1Null() As Boolean
            Return Me.IsNull(Me.tableTABLE2.階数1Column)
        End Function

        ''' <summary>
        ''' Stores DBNull through the row indexer, which raises the same row change events as a
        ''' normal setter. Reads of 階数1 then throw StrongTypingException until a value is set again.
        ''' </summary>
        Public Sub Set階数1Null()
            Me(Me.tableTABLE2.階数1Column) = Global.System.Convert.DBNull
        End Sub

        Public Function Is用途1Null() As Boolean
            Return Me.IsNull(Me.tableTABLE2.用途1Column)
        End Function

        ''' <summary>
        ''' Clears 用途1 to DBNull. For this String column that differs from setting an empty string,
        ''' which Is用途1Null would report as not null.
        ''' </summary>
        Public Sub Set用途1Null()
            Me(Me.tableTABLE2.用途1Column) = Global.System.Convert.DBNull
        End Sub

        Public Function Is床面積1Null() As Boolean
            Return Me.IsNull(Me.tableTABLE2.床面積1Column)
        End Function

        ''' <summary>
        ''' After this, 床面積1 reads throw rather than return 0, so code summing areas has to check
        ''' Is床面積1Null first.
        ''' </summary>
        Public Sub Set床面積1Null()
            Me(Me.tableTABLE2.床面積1Column) = Global.System.Convert.DBNull
        End Sub

        Public Function Is賃貸料1Null() As Boolean
            Return Me.IsNull(Me.tableTABLE2.賃貸料1Column)
        End Function

        Public Sub Set賃貸料1Null()
            Me(Me.tableTABLE2.賃貸料1Column) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Lets callers check the note column without triggering the getter's exception.
        ''' </summary>
        Public Function Is備考1Null() As Boolean
            Return Me.IsNull(Me.tableTABLE2.備考1Column)
        End Function

        Public Sub Set備考1Null()
            Me(Me.tableTABLE2.備考1Column) = Global.System.Convert.DBNull
        End Sub

        Public Function Is階数2Null() As Boolean
            Return Me.IsNull(Me.tableTABLE2.階数2Column)
        End Function

        Public Sub Set階数2Null()
            Me(Me.tableTABLE2.階数2Column) = Global.System.Convert.DBNull
        End Sub

        Public Function Is用途2Null() As Boolean
            Return Me.IsNull(Me.tableTABLE2.用途2Column)
        End Function

        Public Sub Set用途2Null()
            Me(Me.tableTABLE2.用途2Column) = Global.System.Convert.DBNull
        End Sub

        Public Function Is床面積2Null() As Boolean
            Return Me.IsNull(Me.tableTABLE2.床面積2Column)
        End Function

        ''' <summary>
        ''' Same pattern as Set床面積1Null, applied to ordinal 8 in group 2.
        ''' </summary>
        Public Sub Set床面積2Null()
            Me(Me.tableTABLE2.床面積2Column) = Global.System.Convert.DBNull
        End Sub

    End Class

End Class
