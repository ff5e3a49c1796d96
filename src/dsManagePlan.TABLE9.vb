Partial Public Class dsManagePlan
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TABLE9DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Raised from OnRowChanged after the base DataTable has notified its own RowChanged
        ''' handlers. It carries the row already cast to TABLE9Row, together with the DataRowAction
        ''' that caused the change.
        ''' </summary>
        Public Event TABLE9RowChanged As TABLE9RowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowChanging before a change is committed to the row. An exception thrown
        ''' by a handler here propagates back to the code that assigned the value.
        ''' </summary>
        Public Event TABLE9RowChanging As TABLE9RowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowDeleted once the row has been marked deleted. Its current values can no
        ''' longer be read through the typed properties at that point, so handlers should rely on
        ''' the Action or on original row versions.
        ''' </summary>
        Public Event TABLE9RowDeleted As TABLE9RowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowDeleting while the row is still readable. This is the last typed
        ''' notification in which the row's properties below return its values before deletion.
        ''' </summary>
        Public Event TABLE9RowDeleting As TABLE9RowChangeEventHandler
        
        ''' <summary>
        ''' Integer key column. InitClass makes it non-null and the table's primary key, and
        ''' TABLE9Row reaches it through the table's IndexColumn member.
        ''' </summary>
        Private columnIndex As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' First of 21 Double columns, at ordinals 1 to 21. InitClass creates each one without an
        ''' expression, so a new row holds DBNull in them until a value is assigned.
        ''' </summary>
        Private column住宅家賃 As Global.System.Data.DataColumn
        
        Private column住宅敷金 As Global.System.Data.DataColumn
        
        Private column住宅礼金 As Global.System.Data.DataColumn
        
        Private column施設賃貸料 As Global.System.Data.DataColumn
        
        Private column施設敷金 As Global.System.Data.DataColumn
        
        Private column施設権利金 As Global.System.Data.DataColumn
        
        Private column駐車場賃貸料 As Global.System.Data.DataColumn
        
        Private column駐車場敷金 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' First of two numbered Double columns, at ordinals 9 and 10. The digit in the name is
        ''' part of the column name, not an index into an array.
        ''' </summary>
        Private column住宅割賦金1 As Global.System.Data.DataColumn
        
        Private column住宅割賦金2 As Global.System.Data.DataColumn
        
        Private column施設割賦金 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' First of three numbered Double columns, at ordinals 12 to 14. Each has its own accessor
        ''' and null check on TABLE9Row.
        ''' </summary>
        Private column公租公課1 As Global.System.Data.DataColumn
        
        Private column公租公課2 As Global.System.Data.DataColumn
        
        Private column公租公課3 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' First of seven numbered Double columns, at ordinals 15 to 21. They are the last of the
        ''' Double block before the Short columns begin.
        ''' </summary>
        Private column修繕費1 As Global.System.Data.DataColumn
        
        Private column修繕費2 As Global.System.Data.DataColumn
        
        Private column修繕費3 As Global.System.Data.DataColumn
        
        Private column修繕費4 As Global.System.Data.DataColumn
        
        Private column修繕費5 As Global.System.Data.DataColumn
        
        Private column修繕費6 As Global.System.Data.DataColumn
        
        Private column修繕費7 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' First of six Short columns, at ordinals 22 to 27. Their values are limited to the range
        ''' -32768 to 32767.
        ''' </summary>
        Private column住宅年数 As Global.System.Data.DataColumn
        
        Private column住宅上げ幅 As Global.System.Data.DataColumn
        
        Private column施設年数 As Global.System.Data.DataColumn
        
        Private column施設上げ幅 As Global.System.Data.DataColumn
        
        Private column駐車場年数 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Last column added by InitClass, so it sits at ordinal 27, giving 28 columns in all.
        ''' </summary>
        Private column駐車場上げ幅 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Builds the schema in one fixed order. Each Columns.Add appends, so the sequence here
        ''' fixes every ordinal: for example Index is at 0, 住宅家賃 at 1 and 駐車場上げ幅 at 27. Code that
        ''' reads rows by position or through ItemArray depends on this order. It must run before
        ''' any row is created, because typed rows reach their columns through these fields.
        ''' </summary>
        Private Sub InitClass()
            ' MappingType.Element makes the column a child element when the DataSet is written to
            ' or read from XML. The Nothing argument means no computed expression, so the value is
            ' stored rather than derived from other columns.
            Me.columnIndex = New Global.System.Data.DataColumn("Index", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIndex)
            ' Every Double column below follows the same pattern as this one: stored, no
            ' expression, no AllowDBNull restriction. That is why the row accessors have to handle
            ' DBNull.
            Me.column住宅家賃 = New Global.System.Data.DataColumn("住宅家賃", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column住宅家賃)
            Me.column住宅敷金 = New Global.System.Data.DataColumn("住宅敷金", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column住宅敷金)
            Me.column住宅礼金 = New Global.System.Data.DataColumn("住宅礼金", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column住宅礼金)
            Me.column施設賃貸料 = New Global.System.Data.DataColumn("施設賃貸料", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column施設賃貸料)
            Me.column施設敷金 = New Global.System.Data.DataColumn("施設敷金", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column施設敷金)
            Me.column施設権利金 = New Global.System.Data.DataColumn("施設権利金", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column施設権利金)
            Me.column駐車場賃貸料 = New Global.System.Data.DataColumn("駐車場賃貸料", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column駐車場賃貸料)
            Me.column駐車場敷金 = New Global.System.Data.DataColumn("駐車場敷金", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column駐車場敷金)
            Me.column住宅割賦金1 = New Global.System.Data.DataColumn("住宅割賦金1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column住宅割賦金1)
            Me.column住宅割賦金2 = New Global.System.Data.DataColumn("住宅割賦金2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column住宅割賦金2)
            Me.column施設割賦金 = New Global.System.Data.DataColumn("施設割賦金", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column施設割賦金)
            Me.column公租公課1 = New Global.System.Data.DataColumn("公租公課1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column公租公課1)
            Me.column公租公課2 = New Global.System.Data.DataColumn("公租公課2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column公租公課2)
            Me.column公租公課3 = New Global.System.Data.DataColumn("公租公課3", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column公租公課3)
            Me.column修繕費1 = New Global.System.Data.DataColumn("修繕費1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column修繕費1)
            Me.column修繕費2 = New Global.System.Data.DataColumn("修繕費2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column修繕費2)
            Me.column修繕費3 = New Global.System.Data.DataColumn("修繕費3", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column修繕費3)
            Me.column修繕費4 = New Global.System.Data.DataColumn("修繕費4", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column修繕費4)
            Me.column修繕費5 = New Global.System.Data.DataColumn("修繕費5", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column修繕費5)
            Me.column修繕費6 = New Global.System.Data.DataColumn("修繕費6", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column修繕費6)
            Me.column修繕費7 = New Global.System.Data.DataColumn("修繕費7", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column修繕費7)
            ' From here on the columns are Short rather than Double, so stored values must fit in
            ' 16 bits. For example, 40000 cannot be held.
            Me.column住宅年数 = New Global.System.Data.DataColumn("住宅年数", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column住宅年数)
            Me.column住宅上げ幅 = New Global.System.Data.DataColumn("住宅上げ幅", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column住宅上げ幅)
            Me.column施設年数 = New Global.System.Data.DataColumn("施設年数", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column施設年数)
            Me.column施設上げ幅 = New Global.System.Data.DataColumn("施設上げ幅", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column施設上げ幅)
            Me.column駐車場年数 = New Global.System.Data.DataColumn("駐車場年数", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column駐車場年数)
            Me.column駐車場上げ幅 = New Global.System.Data.DataColumn("駐車場上げ幅", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column駐車場上げ幅)
            ' The final True marks this constraint as the primary key on Index, which lets
            ' Rows.Find look rows up by Index. Adding two rows that both have Index 5 throws
            ' ConstraintException on the second Add.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnIndex}, true))
            ' A row whose Index is still DBNull is rejected when it is added to the table, so
            ' every attached row carries a key value.
            Me.columnIndex.AllowDBNull = false
            Me.columnIndex.Unique = true
        End Sub
        
        ''' <summary>
        ''' NewRow goes through NewRowFromBuilder below, so this cast succeeds. The row returned is
        ''' detached, with DBNull in every column, and must be given an unused Index before it is
        ''' added to Rows.
        ''' </summary>
        Public Function NewTABLE9Row() As TABLE9Row
            Return CType(Me.NewRow,TABLE9Row)
        End Function
        
        ''' <summary>
        ''' The DataTable calls this whenever it creates a row for this table. That is why each row
        ''' here is a TABLE9Row and why the casts in the event overrides and in NewTABLE9Row
        ''' succeed.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TABLE9Row(builder)
        End Function
        
        ''' <summary>
        ''' Tells DataTable which type to use when it builds row arrays for this table, so arrays it
        ''' creates hold TABLE9Row elements.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TABLE9Row)
        End Function
        
        ''' <summary>
        ''' Calls the base first, so handlers on the generic RowChanged event run before the typed
        ''' ones. The Nothing check skips building a TABLE9RowChangeEvent when nobody has
        ''' subscribed.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' TABLE9RowChangedEvent is the delegate field Visual Basic generates for the
            ' TABLE9RowChanged event. It stays Nothing until the first handler is attached.
            If (Not (Me.TABLE9RowChangedEvent) Is Nothing) Then
                RaiseEvent TABLE9RowChanged(Me, New TABLE9RowChangeEvent(CType(e.Row,TABLE9Row), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Same pattern for the before-change notification. Because the base runs first, a generic
        ''' RowChanging handler that throws stops the typed handlers from ever seeing the change.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.TABLE9RowChangingEvent) Is Nothing) Then
                RaiseEvent TABLE9RowChanging(Me, New TABLE9RowChangeEvent(CType(e.Row,TABLE9Row), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Mirrors OnRowChanged for deletion. The row passed on is the deleted row, so handlers
        ''' should not read its current values through the typed properties.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.TABLE9RowDeletedEvent) Is Nothing) Then
                RaiseEvent TABLE9RowDeleted(Me, New TABLE9RowChangeEvent(CType(e.Row,TABLE9Row), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Typed handlers here run after generic RowDeleting handlers and before the row's state
        ''' becomes Deleted.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.TABLE9RowDeletingEvent) Is Nothing) Then
                RaiseEvent TABLE9RowDeleting(Me, New TABLE9RowChangeEvent(CType(e.Row,TABLE9Row), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out of the table instead of only marking it Deleted as
        ''' row.Delete would. As a result, no pending deletion stays in the table for a later save
        ''' to pick up.
        ''' </summary>
        Public Sub RemoveTABLE9Row(ByVal row As TABLE9Row)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    <System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class TABLE9Row
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Set once in the constructor, so each property reaches its column objects without casting
        ''' Me.Table on every access.
        ''' </summary>
        Private tableTABLE9 As TABLE9DataTable
        
        ''' <summary>
        ''' Declared Friend, so outside code obtains rows through NewTABLE9Row rather than
        ''' constructing them. The builder already ties the row to its table, which is why Me.Table
        ''' is set when the cast runs.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTABLE9 = CType(Me.Table,TABLE9DataTable)
        End Sub
        
        ''' <summary>
        ''' The key accessor has no DBNull handling, because an attached row cannot hold DBNull in
        ''' Index. On a fresh row from NewTABLE9Row whose Index was never set, CType of DBNull
        ''' raises InvalidCastException directly rather than StrongTypingException.
        ''' </summary>
        Public Property Index() As Integer
            Get
                Return CType(Me(Me.tableTABLE9.IndexColumn),Integer)
            End Get
            Set
                ' For an attached row, assigning an Index already used by another row is checked
                ' against the primary-key constraint. Outside an edit begun with BeginEdit, that
                ' check throws ConstraintException on this assignment.
                Me(Me.tableTABLE9.IndexColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reading a column that holds DBNull makes CType throw InvalidCastException, which is
        ''' rethrown as StrongTypingException with the original as the inner exception. Callers
        ''' check Is住宅家賃Null first: a row whose 住宅家賃 was never assigned returns True there and
        ''' throws here.
        ''' </summary>
        Public Property 住宅家賃() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTABLE9.住宅家賃Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                ' The Double is boxed into the row. For an attached row this runs the change
                ' notifications, so TABLE9RowChanging and TABLE9RowChanged fire with Action
                ' Change. A Double cannot carry null, so clearing the value goes through
                ' Set住宅家賃Null instead.
                Me(Me.tableTABLE9.住宅家賃Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same read pattern as 住宅家賃: a stored value comes back as a Double, and DBNull becomes
        ''' StrongTypingException.
        ''' </summary>
        Public Property 住宅敷金() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTABLE9.住宅敷金Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTABLE9.住宅敷金Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reads and writes only its own column. Setting it never touches 住宅家賃 or 住宅敷金, so related
        ''' values must be kept in step by the caller.
        ''' </summary>
        Public Property 住宅礼金() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTABLE9.住宅礼金Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTABLE9.住宅礼金Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The value is stored exactly as the Double given. For example, 1250.5 reads back as
        ''' 1250.5, with no rounding applied by this accessor.
        ''' </summary>
        Public Property 施設賃貸料() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTABLE9.施設賃貸料Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTABLE9.施設賃貸料Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' No range check is made, so negative amounts or zero are stored as given. Zero is a real
        ''' value here, distinct from the DBNull reported by Is施設敷金Null.
        ''' </summary>
        Public Property 施設敷金() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTABLE9.施設敷金Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTABLE9.施設敷金Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same DBNull-to-StrongTypingException rule. The getter never substitutes zero for a
        ''' missing value.
        ''' </summary>
        Public Property 施設権利金() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTABLE9.施設権利金Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTABLE9.施設権利金Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Backed by the Double column at ordinal 7. Reading by position with row(7) returns the
        ''' same boxed value this getter casts.
        ''' </summary>
        Public Property 駐車場賃貸料() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTABLE9.駐車場賃貸料Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTABLE9.駐車場賃貸料Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Backed by ordinal 8, the last of the unnumbered Double columns before the numbered
        ''' groups begin.
        ''' </summary>
        Public Property 駐車場敷金() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTABLE9.駐車場敷金Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTABLE9.駐車場敷金Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' First of the two numbered accessors in this group. Each reads its own column
        ''' independently, so one may be set while the other is still DBNull.
        ''' </summary>
        Public Property 住宅割賦金1() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTABLE9.住宅割賦金1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTABLE9.住宅割賦金1Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A row may hold a value here while 住宅割賦金1 is still DBNull. Check each one with its own
        ''' Is...Null function.
        ''' </summary>
        Public Property 住宅割賦金2() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTABLE9.住宅割賦金2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTABLE9.住宅割賦金2Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Ordinal 11. Same cast and rethrow rule as the other Double accessors.
        ''' </summary>
        Public Property 施設割賦金() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTABLE9.施設割賦金Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTABLE9.施設割賦金Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' First of three numbered accessors at ordinals 12 to 14. Summing them requires each to be
        ''' checked for DBNull first, or the first unset one throws.
        ''' </summary>
        Public Property 公租公課1() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTABLE9.公租公課1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTABLE9.公租公課1Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same pattern. Assigning a value here raises the typed change events once for this column
        ''' only.
        ''' </summary>
        Public Property 公租公課2() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTABLE9.公租公課2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTABLE9.公租公課2Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Last of its group, at ordinal 14.
        ''' </summary>
        Public Property 公租公課3() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTABLE9.公租公課3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTABLE9.公租公課3Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' First of seven numbered accessors at ordinals 15 to 21. A loop over them by name has to
        ''' handle DBNull column by column, since any one may be unset.
        ''' </summary>
        Public Property 修繕費1() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTABLE9.修繕費1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTABLE9.修繕費1Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same pattern. The value is boxed as Double on set and unboxed by CType on get.
        ''' </summary>
        Public Property 修繕費2() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTABLE9.修繕費2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTABLE9.修繕費2Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same pattern, ordinal 17.
        ''' </summary>
        Public Property 修繕費3() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTABLE9.修繕費3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTABLE9.修繕費3Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same pattern, ordinal 18.
        ''' </summary>
        Public Property 修繕費4() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTABLE9.修繕費4Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTABLE9.修繕費4Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same pattern, ordinal 19.
        ''' </summary>
        Public Property 修繕費5() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTABLE9.修繕費5Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTABLE9.修繕費5Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same pattern, ordinal 20.
        ''' </summary>
        Public Property 修繕費6() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTABLE9.修繕費6Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTABLE9.修繕費6Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Last Double accessor, at ordinal 21.
        ''' </summary>
        Public Property 修繕費7() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTABLE9.修繕費7Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTABLE9.修繕費7Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' First Short accessor. The setter takes a Short, so a caller holding an Integer such as
        ''' 40000 fails in its own conversion with OverflowException before reaching the row.
        ''' Reading DBNull throws StrongTypingException as with the Double columns.
        ''' </summary>
        Public Property 住宅年数() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTABLE9.住宅年数Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTABLE9.住宅年数Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Stored as Short at ordinal 23. Negative values down to -32768 are accepted, since no
        ''' range check is made.
        ''' </summary>
        Public Property 住宅上げ幅() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTABLE9.住宅上げ幅Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTABLE9.住宅上げ幅Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same Short pattern, ordinal 24.
        ''' </summary>
        Public Property 施設年数() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTABLE9.施設年数Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTABLE9.施設年数Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same Short pattern, ordinal 25.
        ''' </summary>
        Public Property 施設上げ幅() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTABLE9.施設上げ幅Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTABLE9.施設上げ幅Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same Short pattern, ordinal 26.
        ''' </summary>
        Public Property 駐車場年数() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTABLE9.駐車場年数Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTABLE9.駐車場年数Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Last column accessor, at ordinal 27.
        ''' </summary>
        Public Property 駐車場上げ幅() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTABLE9.駐車場上げ幅Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTABLE9.駐車場上げ幅Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' IsNull tests the stored value for DBNull without casting, so it does not throw for an
        ''' unset column. It is the check to make before reading 住宅家賃.
        ''' </summary>
        Public Function Is住宅家賃Null() As Boolean
            Return Me.IsNull(Me.tableTABLE9.住宅家賃Column)
        End Function
        
        ''' <summary>
        ''' Convert.DBNull is DBNull.Value. Storing it is the way to clear the column, and on an
        ''' attached row it runs the same change events as a normal assignment.
        ''' </summary>
        Public Sub Set住宅家賃Null()
            Me(Me.tableTABLE9.住宅家賃Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Each Is...Null and Set...Null pair below works on exactly one column and does not affect
        ''' the others in the row.
        ''' </summary>
        Public Function Is住宅敷金Null() As Boolean
            Return Me.IsNull(Me.tableTABLE9.住宅敷金Column)
        End Function
        
        Public Sub Set住宅敷金Null()
            Me(Me.tableTABLE9.住宅敷金Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is住宅礼金Null() As Boolean
            Return Me.IsNull(Me.tableTABLE9.住宅礼金Column)
        End Function
        
        Public Sub Set住宅礼金Null()
            Me(Me.tableTABLE9.住宅礼金Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is施設賃貸料Null() As Boolean
            Return Me.IsNull(Me.tableTABLE9.施設賃貸料Column)
        End Function
        
        Public Sub Set施設賃貸料Null()
            Me(Me.tableTABLE9.施設賃貸料Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is施設敷金Null() As Boolean
            Return Me.IsNull(Me.tableTABLE9.施設敷金Column)
        End Function
        
        Public Sub Set施設敷金Null()
            Me(Me.tableTABLE9.施設敷金Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is施設権利金Null() As Boolean
            Return Me.IsNull(Me.tableTABLE9.施設権利金Column)
        End Function
        
        Public Sub Set施設権利金Null()
            Me(Me.tableTABLE9.施設権利金Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is駐車場賃貸料Null() As Boolean
            Return Me.IsNull(Me.tableTABLE9.駐車場賃貸料Column)
        End Function
        
        Public Sub Set駐車場賃貸料Null()
            Me(Me.tableTABLE9.駐車場賃貸料Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is駐車場敷金Null() As Boolean
            Return Me.IsNull(Me.tableTABLE9.駐車場敷金Column)
        End Function
        
        Public Sub Set駐車場敷金Null()
            Me(Me.tableTABLE9.駐車場敷金Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' After Set住宅割賦金1Null, this returns True and the 住宅割賦金1 getter throws until a new value is
        ''' assigned.
        ''' </summary>
        Public Function Is住宅割賦金1Null() As Boolean
            Return Me.IsNull(Me.tableTABLE9.住宅割賦金1Column)
        End Function
        
        Public Sub Set住宅割賦金1Null()
            Me(Me.tableTABLE9.住宅割賦金1Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is住宅割賦金2Null() As Boolean
            Return Me.IsNull(Me.tableTABLE9.住宅割賦金2Column)
        End Function
        
        Public Sub Set住宅割賦金2Null()
            Me(Me.tableTABLE9.住宅割賦金2Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is施設割賦金Null() As Boolean
            Return Me.IsNull(Me.tableTABLE9.施設割賦金Column)
        End Function
        
        Public Sub Set施設割賦金Null()
            Me(Me.tableTABLE9.施設割賦金Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Pair for the first of the three numbered columns at ordinals 12 to 14.
        ''' </summary>
        Public Function Is公租公課1Null() As Boolean
            Return Me.IsNull(Me.tableTABLE9.公租公課1Column)
        End Function
        
        Public Sub Set公租公課1Null()
            Me(Me.tableTABLE9.公租公課1Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is公租公課2Null() As Boolean
            Return Me.IsNull(Me.tableTABLE9.公租公課2Column)
        End Function
        
        Public Sub Set公租公課2Null()
            Me(Me.tableTABLE9.公租公課2Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is公租公課3Null() As Boolean
            Return Me.IsNull(Me.tableTABLE9.公租公課3Column)
        End Function
        
        Public Sub Set公租公課3Null()
            Me(Me.tableTABLE9.公租公課3Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Pair for the first of the seven numbered columns at ordinals 15 to 21.
        ''' </summary>
        Public Function Is修繕費1Null() As Boolean
            Return Me.IsNull(Me.tableTABLE9.修繕費1Column)
        End Function
        
        Public Sub Set修繕費1Null()
            Me(Me.tableTABLE9.修繕費1Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is修繕費2Null() As Boolean
            Return Me.IsNull(Me.tableTABLE9.修繕費2Column)
        End Function
        
        Public Sub Set修繕費2Null()
            Me(Me.tableTABLE9.修繕費2Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is修繕費3Null() As Boolean
            Return Me.IsNull(Me.tableTABLE9.修繕費3Column)
        End Function
        
        Public Sub Set修繕費3Null()
            Me(Me.tableTABLE9.修繕費3Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is修繕費4Null() As Boolean
            Return Me.IsNull(Me.tableTABLE9.修繕費4Column)
        End Function
        
        Public Sub Set修繕費4Null()
            Me(Me.tableTABLE9.修繕費4Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is修繕費5Null() As Boolean
            Return Me.IsNull(Me.tableTABLE9.修繕費5Column)
        End Function
        
        Public Sub Set修繕費5Null()
            Me(Me.tableTABLE9.修繕費5Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is修繕費6Null() As Boolean
            Return Me.IsNull(Me.tableTABLE9.修繕費6Column)
        End Function
        
        Public Sub Set修繕費6Null()
            Me(Me.tableTABLE9.修繕費6Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Pair for ordinal 21, the last Double column.
        ''' </summary>
        Public Function Is修繕費7Null() As Boolean
            Return Me.IsNull(Me.tableTABLE9.修繕費7Column)
        End Function
        
        Public Sub Set修繕費7Null()
            Me(Me.tableTABLE9.修繕費7Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Works on the Short column the same way. When this returns True, reading 住宅年数 throws
        ''' StrongTypingException.
        ''' </summary>
        Public Function Is住宅年数Null() As Boolean
            Return Me.IsNull(Me.tableTABLE9.住宅年数Column)
        End Function
        
    End Class
    
End Class
