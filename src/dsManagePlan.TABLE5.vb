Partial Public Class dsManagePlan
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TABLE5DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Rebinds each typed column field to the column of the same name already in the base
        ''' Columns collection, so that the row properties and the Is/Set helpers, which all go
        ''' through these fields, work on a table whose columns were built elsewhere. The lookup is
        ''' by exact name, so renaming a column in InitClass without renaming it here leaves the
        ''' field unbound (the string indexer returns Nothing), and later row access then fails.
        ''' </summary>
        Friend Sub InitVars()
            ' Index is the one column that the unique constraint in InitClass depends on, so it
            ' must resolve here as well, or the typed Index property breaks.
            Me.columnIndex = MyBase.Columns("Index")
            Me.column摘要1 = MyBase.Columns("摘要1")
            Me.column金額1 = MyBase.Columns("金額1")
            Me.column摘要2 = MyBase.Columns("摘要2")
            Me.column金額2 = MyBase.Columns("金額2")
            Me.column摘要3 = MyBase.Columns("摘要3")
            Me.column金額3 = MyBase.Columns("金額3")
            Me.column摘要4 = MyBase.Columns("摘要4")
            Me.column金額4 = MyBase.Columns("金額4")
            Me.column摘要5 = MyBase.Columns("摘要5")
            Me.column金額5 = MyBase.Columns("金額5")
            Me.column摘要6 = MyBase.Columns("摘要6")
            Me.column金額6 = MyBase.Columns("金額6")
            Me.column摘要7 = MyBase.Columns("摘要7")
            Me.column金額7 = MyBase.Columns("金額7")
            Me.column摘要8 = MyBase.Columns("摘要8")
            Me.column金額8 = MyBase.Columns("金額8")
            Me.column摘要9 = MyBase.Columns("摘要9")
            Me.column金額9 = MyBase.Columns("金額9")
            Me.column摘要10 = MyBase.Columns("摘要10")
            Me.column金額10 = MyBase.Columns("金額10")
            ' Columns 1 through 10 come in 摘要/金額 pairs. From 11 on, each group gains a leading
            ' 出費項目 column, so the name order here must follow that triple layout.
            Me.column出費項目11 = MyBase.Columns("出費項目11")
            Me.column摘要11 = MyBase.Columns("摘要11")
            Me.column金額11 = MyBase.Columns("金額11")
            Me.column出費項目12 = MyBase.Columns("出費項目12")
            Me.column摘要12 = MyBase.Columns("摘要12")
            Me.column金額12 = MyBase.Columns("金額12")
            Me.column出費項目13 = MyBase.Columns("出費項目13")
            Me.column摘要13 = MyBase.Columns("摘要13")
            Me.column金額13 = MyBase.Columns("金額13")
            Me.column出費項目14 = MyBase.Columns("出費項目14")
            Me.column摘要14 = MyBase.Columns("摘要14")
            Me.column金額14 = MyBase.Columns("金額14")
        End Sub
        
        ''' <summary>
        ''' Builds the schema from scratch in a fixed order. The order sets each column's ordinal:
        ''' Index is 0, 摘要n is 2n-1 and 金額n is 2n for n up to 10 (金額10 is 20), then 出費項目n is 3n-12,
        ''' 摘要n is 3n-11 and 金額n is 3n-10 for n from 11 to 14. That gives 33 columns, ending with
        ''' 金額14 at 32. Anything that reads columns by position depends on this order.
        ''' </summary>
        Private Sub InitClass()
            ' Index is the only Integer column. The 摘要 and 出費項目 columns are String and the 金額
            ' columns are Double, and the typed properties cast to exactly these types.
            Me.columnIndex = New Global.System.Data.DataColumn("Index", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIndex)
            ' Every column is created with no expression and MappingType.Element, so each is a
            ' plain stored value written as an element in XML.
            Me.column摘要1 = New Global.System.Data.DataColumn("摘要1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column摘要1)
            ' The amounts are Double, so a value such as 1200.5 keeps its fraction. Integer input
            ' is widened on assignment, and the getters return Double.
            Me.column金額1 = New Global.System.Data.DataColumn("金額1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column金額1)
            Me.column摘要2 = New Global.System.Data.DataColumn("摘要2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column摘要2)
            Me.column金額2 = New Global.System.Data.DataColumn("金額2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column金額2)
            Me.column摘要3 = New Global.System.Data.DataColumn("摘要3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column摘要3)
            Me.column金額3 = New Global.System.Data.DataColumn("金額3", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column金額3)
            Me.column摘要4 = New Global.System.Data.DataColumn("摘要4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column摘要4)
            Me.column金額4 = New Global.System.Data.DataColumn("金額4", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column金額4)
            Me.column摘要5 = New Global.System.Data.DataColumn("摘要5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column摘要5)
            Me.column金額5 = New Global.System.Data.DataColumn("金額5", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column金額5)
            Me.column摘要6 = New Global.System.Data.DataColumn("摘要6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column摘要6)
            Me.column金額6 = New Global.System.Data.DataColumn("金額6", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column金額6)
            Me.column摘要7 = New Global.System.Data.DataColumn("摘要7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column摘要7)
            Me.column金額7 = New Global.System.Data.DataColumn("金額7", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column金額7)
            Me.column摘要8 = New Global.System.Data.DataColumn("摘要8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column摘要8)
            Me.column金額8 = New Global.System.Data.DataColumn("金額8", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column金額8)
            Me.column摘要9 = New Global.System.Data.DataColumn("摘要9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column摘要9)
            Me.column金額9 = New Global.System.Data.DataColumn("金額9", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column金額9)
            Me.column摘要10 = New Global.System.Data.DataColumn("摘要10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column摘要10)
            Me.column金額10 = New Global.System.Data.DataColumn("金額10", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column金額10)
            ' From here each group adds a String 出費項目 column before its 摘要/金額 pair, which is why
            ' the ordinal formula changes at 11.
            Me.column出費項目11 = New Global.System.Data.DataColumn("出費項目11", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column出費項目11)
            Me.column摘要11 = New Global.System.Data.DataColumn("摘要11", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column摘要11)
            Me.column金額11 = New Global.System.Data.DataColumn("金額11", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column金額11)
            Me.column出費項目12 = New Global.System.Data.DataColumn("出費項目12", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column出費項目12)
            Me.column摘要12 = New Global.System.Data.DataColumn("摘要12", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column摘要12)
            Me.column金額12 = New Global.System.Data.DataColumn("金額12", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column金額12)
            Me.column出費項目13 = New Global.System.Data.DataColumn("出費項目13", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column出費項目13)
            Me.column摘要13 = New Global.System.Data.DataColumn("摘要13", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column摘要13)
            Me.column金額13 = New Global.System.Data.DataColumn("金額13", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column金額13)
            Me.column出費項目14 = New Global.System.Data.DataColumn("出費項目14", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column出費項目14)
            Me.column摘要14 = New Global.System.Data.DataColumn("摘要14", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column摘要14)
            Me.column金額14 = New Global.System.Data.DataColumn("金額14", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column金額14)
            ' The final True argument makes this unique constraint on Index the table's primary
            ' key. As a result, Rows.Find by an Index value works, and two rows with the same
            ' Index cannot both be in the table while constraints are enforced.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnIndex}, true))
            ' Adding a row whose Index is still DBNull is rejected, so a caller must set Index on
            ' a row from NewTABLE5Row before adding it to Rows.
            Me.columnIndex.AllowDBNull = false
            ' Marks the column as unique to match the constraint added just above, so the column's
            ' own Unique flag agrees with the table's constraints.
            Me.columnIndex.Unique = true
        End Sub
        
        ''' <summary>
        ''' NewRow goes through NewRowFromBuilder below, which always builds a TABLE5Row, so this
        ''' cast cannot fail. The returned row is detached until it is added to Rows, and its
        ''' setters raise no table events before then.
        ''' </summary>
        Public Function NewTABLE5Row() As TABLE5Row
            Return CType(Me.NewRow,TABLE5Row)
        End Function
        
        ''' <summary>
        ''' The base class calls this hook for every row it creates, including rows made by NewRow,
        ''' by loading and by merging. That is how every row in this table ends up as a TABLE5Row
        ''' with typed properties.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TABLE5Row(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base table which row class it holds, so arrays of rows it creates (for example
        ''' from Select) are typed as TABLE5Row.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TABLE5Row)
        End Function
        
        ''' <summary>
        ''' The base call runs first and raises the untyped RowChanged event, so its handlers see
        ''' the change before TABLE5RowChanged handlers do. e.Action says whether the change was an
        ''' add, a change, a commit or a rollback.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent TABLE5RowChanged(Me, New TABLE5RowChangeEvent(CType(e.Row,TABLE5Row), e.Action))
        End Sub
        
        ''' <summary>
        ''' Fires before the change is applied. An exception thrown by a handler, untyped or typed,
        ''' cancels the pending change.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent TABLE5RowChanging(Me, New TABLE5RowChangeEvent(CType(e.Row,TABLE5Row), e.Action))
        End Sub
        
        ''' <summary>
        ''' By the time this runs the row is in the Deleted state, so handlers can still read it,
        ''' but reading current values through the typed properties throws. Use the Original version
        ''' if its data is needed.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent TABLE5RowDeleted(Me, New TABLE5RowChangeEvent(CType(e.Row,TABLE5Row), e.Action))
        End Sub
        
        ''' <summary>
        ''' Raised before the deletion takes effect, while the row's current values are still
        ''' readable through the typed properties.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent TABLE5RowDeleting(Me, New TABLE5RowChangeEvent(CType(e.Row,TABLE5Row), e.Action))
        End Sub
        
        ''' <summary>
        ''' Rows.Remove removes the row from the collection outright instead of leaving it marked
        ''' Deleted, so no deletion remains pending for a later update. Passing a row that is not in
        ''' this table throws.
        ''' </summary>
        Public Sub RemoveTABLE5Row(ByVal row As TABLE5Row)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class TABLE5Row
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Cached once in the constructor so that each property reaches its column field without
        ''' recasting Me.Table on every access.
        ''' </summary>
        Private tableTABLE5 As TABLE5DataTable
        
        ''' <summary>
        ''' Rows are created only through the table's NewRowFromBuilder, which is why this
        ''' constructor is Friend. The builder ties the row to its table before the cast below runs.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Holds because NewRowFromBuilder only runs inside a TABLE5DataTable. Every property
            ' and Is/Set helper below reads its column through this field.
            Me.tableTABLE5 = CType(Me.Table,TABLE5DataTable)
        End Sub
        
        ''' <summary>
        ''' Index has no DBNull wrapper and no Is/Set Null helpers, because the column disallows
        ''' nulls once a row is in the table.
        ''' </summary>
        Public Property Index() As Integer
            Get
                Return CType(Me(Me.tableTABLE5.IndexColumn),Integer)
            End Get
            Set
                ' On a row that is already in the table, setting an Index value another row holds
                ' breaks the primary key and raises a ConstraintException while constraints are
                ' enforced. A detached row is checked only when it is added.
                Me(Me.tableTABLE5.IndexColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A DBNull value is wrapped in a StrongTypingException instead of surfacing as an
        ''' InvalidCastException. Callers that expect missing data should test Is摘要1Null first
        ''' instead of catching.
        ''' </summary>
        Public Property 摘要1() As String
            Get
                Try 
                    ' CType from an Object holding DBNull to String throws InvalidCastException,
                    ' which the Catch below turns into the typed exception.
                    Return CType(Me(Me.tableTABLE5.摘要1Column),String)
                Catch e As Global.System.InvalidCastException
                    ' The original InvalidCastException is kept as the inner exception. The
                    ' message reports that the value could not be read because it is DBNull.
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                ' Writing through the row indexer raises RowChanging and RowChanged, and so the
                ' typed events above, unless the row is inside BeginEdit. In that case the events
                ' wait for EndEdit.
                Me(Me.tableTABLE5.摘要1Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' No default value is set for this column, so a new row reads as DBNull until assigned,
        ''' and this getter throws until then.
        ''' </summary>
        Public Property 金額1() As Double
            Get
                Try 
                    ' Unboxes the stored Double. A DBNull here throws the same
                    ' InvalidCastException path as the String columns.
                    Return CType(Me(Me.tableTABLE5.金額1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                ' The Double value is boxed into the row. Use Set金額1Null to store DBNull, because
                ' a Double property cannot take Nothing as null; Nothing becomes 0.
                Me(Me.tableTABLE5.金額1Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same access pattern as 摘要1, on ordinal 3. 摘要n and 金額n for n up to 10 differ only in the
        ''' column field each one uses.
        ''' </summary>
        Public Property 摘要2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTABLE5.摘要2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTABLE5.摘要2Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reads ordinal 4. A DBNull still throws, so check Is金額2Null first when the amount may be
        ''' unset.
        ''' </summary>
        Public Property 金額2() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTABLE5.金額2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                ' Assigning raises the row change events, so handlers of TABLE5RowChanging can
                ' veto an amount by throwing.
                Me(Me.tableTABLE5.金額2Column) = value
            End Set
        End Property
        
        Public Property 摘要3() As String
            Get
                Try 
                    Return CType(Me(Me.tableTABLE5.摘要3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTABLE5.摘要3Column) = value
            End Set
        End Property
        
        Public Property 金額3() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTABLE5.金額3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTABLE5.金額3Column) = value
            End Set
        End Property
        
        Public Property 摘要4() As String
            Get
                Try 
                    Return CType(Me(Me.tableTABLE5.摘要4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTABLE5.摘要4Column) = value
            End Set
        End Property
        
        Public Property 金額4() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTABLE5.金額4Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTABLE5.金額4Column) = value
            End Set
        End Property
        
        Public Property 摘要5() As String
            Get
                Try 
                    Return CType(Me(Me.tableTABLE5.摘要5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTABLE5.摘要5Column) = value
            End Set
        End Property
        
        Public Property 金額5() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTABLE5.金額5Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTABLE5.金額5Column) = value
            End Set
        End Property
        
        Public Property 摘要6() As String
            Get
                Try 
                    Return CType(Me(Me.tableTABLE5.摘要6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTABLE5.摘要6Column) = value
            End Set
        End Property
        
        Public Property 金額6() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTABLE5.金額6Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTABLE5.金額6Column) = value
            End Set
        End Property
        
        Public Property 摘要7() As String
            Get
                Try 
                    Return CType(Me(Me.tableTABLE5.摘要7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTABLE5.摘要7Column) = value
            End Set
        End Property
        
        Public Property 金額7() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTABLE5.金額7Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTABLE5.金額7Column) = value
            End Set
        End Property
        
        Public Property 摘要8() As String
            Get
                Try 
                    Return CType(Me(Me.tableTABLE5.摘要8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTABLE5.摘要8Column) = value
            End Set
        End Property
        
        Public Property 金額8() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTABLE5.金額8Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTABLE5.金額8Column) = value
            End Set
        End Property
        
        Public Property 摘要9() As String
            Get
                Try 
                    Return CType(Me(Me.tableTABLE5.摘要9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTABLE5.摘要9Column) = value
            End Set
        End Property
        
        Public Property 金額9() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTABLE5.金額9Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTABLE5.金額9Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Last of the paired 摘要 columns, at ordinal 19.
        ''' </summary>
        Public Property 摘要10() As String
            Get
                Try 
                    Return CType(Me(Me.tableTABLE5.摘要10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTABLE5.摘要10Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' 金額10, at ordinal 20, is the last amount before the triple layout starts.
        ''' </summary>
        Public Property 金額10() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTABLE5.金額10Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTABLE5.金額10Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' 出費項目 exists only for groups 11 to 14. Its getter follows the same
        ''' DBNull-to-StrongTypingException rule as the other String columns.
        ''' </summary>
        Public Property 出費項目11() As String
            Get
                Try 
                    ' Reads ordinal 21 (3×11-12).
                    Return CType(Me(Me.tableTABLE5.出費項目11Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                ' A String assignment raises the same change events as every other setter on this
                ' row.
                Me(Me.tableTABLE5.出費項目11Column) = value
            End Set
        End Property
        
        Public Property 摘要11() As String
            Get
                Try 
                    Return CType(Me(Me.tableTABLE5.摘要11Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTABLE5.摘要11Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reads ordinal 23 (3×11-10), the amount belonging to the 出費項目11 group.
        ''' </summary>
        Public Property 金額11() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTABLE5.金額11Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTABLE5.金額11Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Second triple, at ordinals 24 to 26.
        ''' </summary>
        Public Property 出費項目12() As String
            Get
                Try 
                    Return CType(Me(Me.tableTABLE5.出費項目12Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTABLE5.出費項目12Column) = value
            End Set
        End Property
        
        Public Property 摘要12() As String
            Get
                Try 
                    Return CType(Me(Me.tableTABLE5.摘要12Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTABLE5.摘要12Column) = value
            End Set
        End Property
        
        Public Property 金額12() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTABLE5.金額12Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTABLE5.金額12Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Third triple, at ordinals 27 to 29.
        ''' </summary>
        Public Property 出費項目13() As String
            Get
                Try 
                    Return CType(Me(Me.tableTABLE5.出費項目13Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTABLE5.出費項目13Column) = value
            End Set
        End Property
        
        Public Property 摘要13() As String
            Get
                Try 
                    Return CType(Me(Me.tableTABLE5.摘要13Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTABLE5.摘要13Column) = value
            End Set
        End Property
        
        Public Property 金額13() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTABLE5.金額13Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTABLE5.金額13Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Last triple: 出費項目14 is at ordinal 30, 摘要14 at 31 and 金額14 at 32, the final column.
        ''' </summary>
        Public Property 出費項目14() As String
            Get
                Try 
                    Return CType(Me(Me.tableTABLE5.出費項目14Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTABLE5.出費項目14Column) = value
            End Set
        End Property
        
        Public Property 摘要14() As String
            Get
                Try 
                    Return CType(Me(Me.tableTABLE5.摘要14Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTABLE5.摘要14Column) = value
            End Set
        End Property
        
        Public Property 金額14() As Double
            Get
                Try 
                    ' Same unboxing as the other amounts. A DBNull in the last column surfaces as
                    ' a StrongTypingException.
                    Return CType(Me(Me.tableTABLE5.金額14Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTABLE5.金額14Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Checks the stored value without casting it, so it never throws for a missing value. This
        ''' is the way to guard a call to the 摘要1 getter.
        ''' </summary>
        Public Function Is摘要1Null() As Boolean
            Return Me.IsNull(Me.tableTABLE5.摘要1Column)
        End Function
        
        ''' <summary>
        ''' Storing DBNull, rather than an empty string, keeps Is摘要1Null true, and it raises the row
        ''' change events like any other assignment.
        ''' </summary>
        Public Sub Set摘要1Null()
            Me(Me.tableTABLE5.摘要1Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Reports whether the amount is unset, which is the one state the Double getter cannot
        ''' represent.
        ''' </summary>
        Public Function Is金額1Null() As Boolean
            Return Me.IsNull(Me.tableTABLE5.金額1Column)
        End Function
        
        ''' <summary>
        ''' Clears the amount to DBNull. This is the only way to mark 金額1 as missing, since the
        ''' Double setter always stores a number.
        ''' </summary>
        Public Sub Set金額1Null()
            Me(Me.tableTABLE5.金額1Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for 摘要2, so its getter can be called without throwing on DBNull.
        ''' </summary>
        Public Function Is摘要2Null() As Boolean
            Return Me.IsNull(Me.tableTABLE5.摘要2Column)
        End Function
        
        ''' <summary>
        ''' After this call, Is摘要2Null returns True and the 摘要2 getter throws until a new value is
        ''' assigned.
        ''' </summary>
        Public Sub Set摘要2Null()
            Me(Me.tableTABLE5.摘要2Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Distinguishes an unset 金額2 from a stored 0.0, which the getter alone cannot do.
        ''' </summary>
        Public Function Is金額2Null() As Boolean
            Return Me.IsNull(Me.tableTABLE5.金額2Column)
        End Function
        
        ''' <summary>
        ''' Marks 金額2 as missing while the rest of the row stays unchanged.
        ''' </summary>
        Public Sub Set金額2Null()
            Me(Me.tableTABLE5.金額2Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for the 摘要3 getter. It reads the current row version, so on a Deleted row it
        ''' throws like the getter.
        ''' </summary>
        Public Function Is摘要3Null() As Boolean
            Return Me.IsNull(Me.tableTABLE5.摘要3Column)
        End Function
        
        ''' <summary>
        ''' Clears 摘要3 to DBNull through the indexer, which raises the same events as the setter.
        ''' </summary>
        Public Sub Set摘要3Null()
            Me(Me.tableTABLE5.摘要3Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests 金額3 for DBNull without unboxing it.
        ''' </summary>
        Public Function Is金額3Null() As Boolean
            Return Me.IsNull(Me.tableTABLE5.金額3Column)
        End Function
        
        ''' <summary>
        ''' Resets 金額3 to DBNull. If the row is in edit mode, the change can be undone with
        ''' CancelEdit.
        ''' </summary>
        Public Sub Set金額3Null()
            Me(Me.tableTABLE5.金額3Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for 摘要4.
        ''' </summary>
        Public Function Is摘要4Null() As Boolean
            Return Me.IsNull(Me.tableTABLE5.摘要4Column)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in 摘要4.
        ''' </summary>
        Public Sub Set摘要4Null()
            Me(Me.tableTABLE5.摘要4Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Reports whether 金額4 holds DBNull.
        ''' </summary>
        Public Function Is金額4Null() As Boolean
            Return Me.IsNull(Me.tableTABLE5.金額4Column)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in 金額4, leaving Is金額4Null True.
        ''' </summary>
        Public Sub Set金額4Null()
            Me(Me.tableTABLE5.金額4Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Checks 摘要5 (ordinal 9) for DBNull before its getter is used.
        ''' </summary>
        Public Function Is摘要5Null() As Boolean
            Return Me.IsNull(Me.tableTABLE5.摘要5Column)
        End Function
        
    End Class
    
End Class
