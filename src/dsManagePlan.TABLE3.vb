Option Strict Off
Option Explicit On

Partial Public Class dsManagePlan
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TABLE3DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Raised from OnRowChanging before a row of this table is added, changed, committed or
        ''' rolled back. The row is already cast to TABLE3Row, and e.Action tells which of these
        ''' cases applies.
        ''' </summary>
        Public Event TABLE3RowChanging As TABLE3RowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowDeleted once a delete has taken effect. By then the row's current
        ''' values cannot be read, so a handler must ask for DataRowVersion.Original to see what was
        ''' removed.
        ''' </summary>
        Public Event TABLE3RowDeleted As TABLE3RowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowDeleting before the delete is applied, while the row's values can still
        ''' be read as the current version.
        ''' </summary>
        Public Event TABLE3RowDeleting As TABLE3RowChangeEventHandler
        
        ''' <summary>
        ''' The base call comes first, so the DataTable's own untyped RowChanging event reaches its
        ''' listeners before TABLE3RowChanging; both see the same row and the same action.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            ' TABLE3RowChangingEvent is the delegate field that Visual Basic declares behind the
            ' event. Testing it for Nothing skips building a TABLE3RowChangeEvent when nobody has
            ' subscribed.
            If (Not (Me.TABLE3RowChangingEvent) Is Nothing) Then
                ' The CType cast assumes each row of this table is a TABLE3Row. e.Action passes
                ' through unchanged, so a handler can tell an add from a change or a commit; if a
                ' handler throws, the exception leaves the DataTable call that started the change.
                RaiseEvent TABLE3RowChanging(Me, New TABLE3RowChangeEvent(CType(e.Row,TABLE3Row), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Runs after the base class has finished a delete. The typed event follows the untyped
        ''' RowDeleted event and is skipped when TABLE3RowDeleted has no handlers.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.TABLE3RowDeletedEvent) Is Nothing) Then
                RaiseEvent TABLE3RowDeleted(Me, New TABLE3RowChangeEvent(CType(e.Row,TABLE3Row), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Runs before a delete is applied. If a TABLE3RowDeleting handler throws, the Delete call
        ''' that triggered it throws too.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.TABLE3RowDeletingEvent) Is Nothing) Then
                RaiseEvent TABLE3RowDeleting(Me, New TABLE3RowChangeEvent(CType(e.Row,TABLE3Row), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove acts like Delete followed by AcceptChanges. The row leaves the table at once
        ''' and is not kept in the Deleted state, so a later database update sees no pending delete
        ''' for it. The deleting and deleted events above are still raised.
        ''' </summary>
        Public Sub RemoveTABLE3Row(ByVal row As TABLE3Row)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class TABLE3Row
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Holds the typed table this row belongs to. The constructor caches it once, so every
        ''' column property reaches its DataColumn without recasting Me.Table on each access.
        ''' </summary>
        Private tableTABLE3 As TABLE3DataTable
        
        ''' <summary>
        ''' Friend, so code outside the assembly cannot build rows directly; the DataRowBuilder
        ''' comes from the table when it creates a row. MyBase.New(rb) must run first because
        ''' Me.Table is only known after it.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The cast throws InvalidCastException if the builder belongs to a table that is not a
            ' TABLE3DataTable, so this row type cannot be created for another table.
            Me.tableTABLE3 = CType(Me.Table,TABLE3DataTable)
        End Sub
        
        ''' <summary>
        ''' The getter has no Try block, unlike the other column properties here. A DBNull in the
        ''' Index column therefore surfaces as the plain InvalidCastException from CType, not as a
        ''' StrongTypingException.
        ''' </summary>
        Public Property Index() As Integer
            Get
                Return CType(Me(Me.tableTABLE3.IndexColumn),Integer)
            End Get
            Set
                ' Assigning through the row indexer converts the value to the column's DataType.
                ' Outside BeginEdit it also raises the table's row-changing path at once, so
                ' TABLE3RowChanging handlers see each assignment.
                Me(Me.tableTABLE3.IndexColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Stored as a Short, so values run from -32768 to 32767. With Option Strict Off, an
        ''' Integer 40000 passed to this setter fails at the implicit narrowing with an
        ''' OverflowException before the row is touched.
        ''' </summary>
        Public Property 戸数() As Short
            Get
                ' Call Is戸数Null first when the cell may be empty. CType of DBNull.Value to Short
                ' throws InvalidCastException, and the Catch turns it into a StrongTypingException
                ' that keeps the original error as InnerException.
                Try 
                    Return CType(Me(Me.tableTABLE3.戸数Column),Short)
                Catch e As Global.System.InvalidCastException
                    ' Any InvalidCastException from the conversion lands here and is reported with
                    ' the same fixed message. The actual cause survives only in InnerException.
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                ' The setter takes a Short and so cannot store DBNull; use Set戸数Null to empty this
                ' column through the typed row.
                Me(Me.tableTABLE3.戸数Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' If the column holds 120.5, the getter returns 120.5. If it holds DBNull, Is住宅延べ面積Null
        ''' returns True and the getter throws a StrongTypingException rather than returning 0.
        ''' </summary>
        Public Property 住宅延べ面積() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTABLE3.住宅延べ面積Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTABLE3.住宅延べ面積Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Uses the same read and write path as 住宅延べ面積, against 施設延べ面積Column. The two areas are
        ''' separate columns, and nothing here sums or compares them.
        ''' </summary>
        Public Property 施設延べ面積() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTABLE3.施設延べ面積Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTABLE3.施設延べ面積Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' 住宅工事費N and 施設工事費N for N from 1 to 11 sit beside 備考N. Each property maps to its own
        ''' column with no link between them, so setting one never changes another.
        ''' </summary>
        Public Property 住宅工事費1() As Double
            Get
                Try 
                    ' A Double getter never falls back to a default for an empty cell; a missing
                    ' cost shows up only as the exception below. Code that totals these costs must
                    ' test the matching Is...Null method first.
                    Return CType(Me(Me.tableTABLE3.住宅工事費1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                ' Setting 0 stores a real zero, which Is住宅工事費1Null reports as not null. To clear
                ' the cost, call Set住宅工事費1Null instead.
                Me(Me.tableTABLE3.住宅工事費1Column) = value
            End Set
        End Property
        
        Public Property 施設工事費1() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTABLE3.施設工事費1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTABLE3.施設工事費1Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A String getter also throws on DBNull rather than returning Nothing. CType of
        ''' DBNull.Value to String is an invalid cast under the Visual Basic runtime conversion, so
        ''' the same Catch applies.
        ''' </summary>
        Public Property 備考1() As String
            Get
                Try 
                    Return CType(Me(Me.tableTABLE3.備考1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                ' The string is stored as given. If the column has a MaxLength, a longer value
                ' makes the DataColumn throw an ArgumentException and leaves the row unchanged.
                Me(Me.tableTABLE3.備考1Column) = value
            End Set
        End Property
        
        Public Property 住宅工事費2() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTABLE3.住宅工事費2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTABLE3.住宅工事費2Column) = value
            End Set
        End Property
        
        Public Property 施設工事費2() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTABLE3.施設工事費2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTABLE3.施設工事費2Column) = value
            End Set
        End Property
        
        Public Property 備考2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTABLE3.備考2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTABLE3.備考2Column) = value
            End Set
        End Property
        
        Public Property 住宅工事費3() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTABLE3.住宅工事費3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                ' Setters such as this one can be grouped between BeginEdit and EndEdit. The
                ' row-changing event then fires once at EndEdit instead of after each assignment,
                ' and CancelEdit drops all of them together.
                Me(Me.tableTABLE3.住宅工事費3Column) = value
            End Set
        End Property
        
        Public Property 施設工事費3() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTABLE3.施設工事費3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTABLE3.施設工事費3Column) = value
            End Set
        End Property
        
        Public Property 備考3() As String
            Get
                Try 
                    Return CType(Me(Me.tableTABLE3.備考3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTABLE3.備考3Column) = value
            End Set
        End Property
        
        Public Property 住宅工事費4() As Double
            Get
                Try 
                    ' On a row in the Deleted state, this getter and its setter throw
                    ' DeletedRowInaccessibleException. That exception is not an
                    ' InvalidCastException, so it passes the Catch untouched.
                    Return CType(Me(Me.tableTABLE3.住宅工事費4Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTABLE3.住宅工事費4Column) = value
            End Set
        End Property
        
        Public Property 施設工事費4() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTABLE3.施設工事費4Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTABLE3.施設工事費4Column) = value
            End Set
        End Property
        
        Public Property 備考4() As String
            Get
                Try 
                    Return CType(Me(Me.tableTABLE3.備考4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTABLE3.備考4Column) = value
            End Set
        End Property
        
        Public Property 住宅工事費5() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTABLE3.住宅工事費5Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTABLE3.住宅工事費5Column) = value
            End Set
        End Property
        
        Public Property 施設工事費5() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTABLE3.施設工事費5Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTABLE3.施設工事費5Column) = value
            End Set
        End Property
        
        Public Property 備考5() As String
            Get
                Try 
                    Return CType(Me(Me.tableTABLE3.備考5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTABLE3.備考5Column) = value
            End Set
        End Property
        
        Public Property 住宅工事費6() As Double
            Get
                Try 
                    ' Reads the row's default version, which is the current value for a committed
                    ' row. It is the proposed value while the row is between BeginEdit and
                    ' EndEdit, so a read during an edit already sees the edit's assignments.
                    Return CType(Me(Me.tableTABLE3.住宅工事費6Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTABLE3.住宅工事費6Column) = value
            End Set
        End Property
        
        Public Property 施設工事費6() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTABLE3.施設工事費6Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTABLE3.施設工事費6Column) = value
            End Set
        End Property
        
        Public Property 備考6() As String
            Get
                Try 
                    Return CType(Me(Me.tableTABLE3.備考6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTABLE3.備考6Column) = value
            End Set
        End Property
        
        Public Property 住宅工事費7() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTABLE3.住宅工事費7Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTABLE3.住宅工事費7Column) = value
            End Set
        End Property
        
        Public Property 施設工事費7() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTABLE3.施設工事費7Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTABLE3.施設工事費7Column) = value
            End Set
        End Property
        
        Public Property 備考7() As String
            Get
                Try 
                    Return CType(Me(Me.tableTABLE3.備考7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTABLE3.備考7Column) = value
            End Set
        End Property
        
        Public Property 住宅工事費8() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTABLE3.住宅工事費8Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTABLE3.住宅工事費8Column) = value
            End Set
        End Property
        
        Public Property 施設工事費8() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTABLE3.施設工事費8Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTABLE3.施設工事費8Column) = value
            End Set
        End Property
        
        Public Property 備考8() As String
            Get
                Try 
                    Return CType(Me(Me.tableTABLE3.備考8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTABLE3.備考8Column) = value
            End Set
        End Property
        
        Public Property 住宅工事費9() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTABLE3.住宅工事費9Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTABLE3.住宅工事費9Column) = value
            End Set
        End Property
        
        Public Property 施設工事費9() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTABLE3.施設工事費9Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTABLE3.施設工事費9Column) = value
            End Set
        End Property
        
        Public Property 備考9() As String
            Get
                Try 
                    Return CType(Me(Me.tableTABLE3.備考9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTABLE3.備考9Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' 工事項目10 is a String column, read and written like the 備考 columns. It stands beside
        ''' 住宅工事費10, 施設工事費10 and 備考10 as an independent column.
        ''' </summary>
        Public Property 工事項目10() As String
            Get
                Try 
                    Return CType(Me(Me.tableTABLE3.工事項目10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTABLE3.工事項目10Column) = value
            End Set
        End Property
        
        Public Property 住宅工事費10() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTABLE3.住宅工事費10Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTABLE3.住宅工事費10Column) = value
            End Set
        End Property
        
        Public Property 施設工事費10() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTABLE3.施設工事費10Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTABLE3.施設工事費10Column) = value
            End Set
        End Property
        
        Public Property 備考10() As String
            Get
                Try 
                    Return CType(Me(Me.tableTABLE3.備考10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTABLE3.備考10Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same path as 工事項目10 against 工事項目11Column: DBNull on read becomes a
        ''' StrongTypingException, and a write goes through the indexer with its change events.
        ''' </summary>
        Public Property 工事項目11() As String
            Get
                Try 
                    Return CType(Me(Me.tableTABLE3.工事項目11Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTABLE3.工事項目11Column) = value
            End Set
        End Property
        
        Public Property 住宅工事費11() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTABLE3.住宅工事費11Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTABLE3.住宅工事費11Column) = value
            End Set
        End Property
        
        Public Property 施設工事費11() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTABLE3.施設工事費11Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTABLE3.施設工事費11Column) = value
            End Set
        End Property
        
        Public Property 備考11() As String
            Get
                Try 
                    Return CType(Me(Me.tableTABLE3.備考11Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTABLE3.備考11Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Tests the row's current value for DBNull. Call it before the 戸数 getter, which throws for
        ''' an empty cell instead of returning a value.
        ''' </summary>
        Public Function Is戸数Null() As Boolean
            Return Me.IsNull(Me.tableTABLE3.戸数Column)
        End Function
        
        ''' <summary>
        ''' Convert.DBNull is DBNull.Value. Assigning it uses the same indexer as the setter, so
        ''' change events fire, and a column with AllowDBNull set to False throws
        ''' NoNullAllowedException here.
        ''' </summary>
        Public Sub Set戸数Null()
            Me(Me.tableTABLE3.戸数Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is住宅延べ面積Null() As Boolean
            Return Me.IsNull(Me.tableTABLE3.住宅延べ面積Column)
        End Function
        
        Public Sub Set住宅延べ面積Null()
            Me(Me.tableTABLE3.住宅延べ面積Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is施設延べ面積Null() As Boolean
            Return Me.IsNull(Me.tableTABLE3.施設延べ面積Column)
        End Function
        
        Public Sub Set施設延べ面積Null()
            Me(Me.tableTABLE3.施設延べ面積Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Paired with 住宅工事費1. If the column holds 2500.0, this returns False and the getter
        ''' returns 2500.0; after Set住宅工事費1Null it returns True and the getter throws.
        ''' </summary>
        Public Function Is住宅工事費1Null() As Boolean
            Return Me.IsNull(Me.tableTABLE3.住宅工事費1Column)
        End Function
        
        ''' <summary>
        ''' Empties the cost column through the indexer, so a row that was Unchanged becomes
        ''' Modified just as it would after a normal assignment.
        ''' </summary>
        Public Sub Set住宅工事費1Null()
            Me(Me.tableTABLE3.住宅工事費1Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is施設工事費1Null() As Boolean
            Return Me.IsNull(Me.tableTABLE3.施設工事費1Column)
        End Function
        
        Public Sub Set施設工事費1Null()
            Me(Me.tableTABLE3.施設工事費1Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is備考1Null() As Boolean
            Return Me.IsNull(Me.tableTABLE3.備考1Column)
        End Function
        
        Public Sub Set備考1Null()
            Me(Me.tableTABLE3.備考1Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is住宅工事費2Null() As Boolean
            Return Me.IsNull(Me.tableTABLE3.住宅工事費2Column)
        End Function
        
        Public Sub Set住宅工事費2Null()
            Me(Me.tableTABLE3.住宅工事費2Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is施設工事費2Null() As Boolean
            Return Me.IsNull(Me.tableTABLE3.施設工事費2Column)
        End Function
        
        Public Sub Set施設工事費2Null()
            Me(Me.tableTABLE3.施設工事費2Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is備考2Null() As Boolean
            Return Me.IsNull(Me.tableTABLE3.備考2Column)
        End Function
        
        Public Sub Set備考2Null()
            Me(Me.tableTABLE3.備考2Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Checks only 住宅工事費3Column. A True here says nothing about 施設工事費3 or 備考3, which have their
        ''' own checks.
        ''' </summary>
        Public Function Is住宅工事費3Null() As Boolean
            Return Me.IsNull(Me.tableTABLE3.住宅工事費3Column)
        End Function
        
        Public Sub Set住宅工事費3Null()
            Me(Me.tableTABLE3.住宅工事費3Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is施設工事費3Null() As Boolean
            Return Me.IsNull(Me.tableTABLE3.施設工事費3Column)
        End Function
        
        Public Sub Set施設工事費3Null()
            Me(Me.tableTABLE3.施設工事費3Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is備考3Null() As Boolean
            Return Me.IsNull(Me.tableTABLE3.備考3Column)
        End Function
        
        Public Sub Set備考3Null()
            Me(Me.tableTABLE3.備考3Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is住宅工事費4Null() As Boolean
            Return Me.IsNull(Me.tableTABLE3.住宅工事費4Column)
        End Function
        
        Public Sub Set住宅工事費4Null()
            Me(Me.tableTABLE3.住宅工事費4Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is施設工事費4Null() As Boolean
            Return Me.IsNull(Me.tableTABLE3.施設工事費4Column)
        End Function
        
        Public Sub Set施設工事費4Null()
            Me(Me.tableTABLE3.施設工事費4Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is備考4Null() As Boolean
            Return Me.IsNull(Me.tableTABLE3.備考4Column)
        End Function
        
        Public Sub Set備考4Null()
            Me(Me.tableTABLE3.備考4Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Like every Is...Null method here, it uses DataRow.IsNull with the DataColumn object
        ''' cached on the table, not a column name, so the test does not depend on a name lookup.
        ''' </summary>
        Public Function Is住宅工事費5Null() As Boolean
            Return Me.IsNull(Me.tableTABLE3.住宅工事費5Column)
        End Function
        
        Public Sub Set住宅工事費5Null()
            Me(Me.tableTABLE3.住宅工事費5Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is施設工事費5Null() As Boolean
            Return Me.IsNull(Me.tableTABLE3.施設工事費5Column)
        End Function
        
        Public Sub Set施設工事費5Null()
            Me(Me.tableTABLE3.施設工事費5Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Is備考5Null() As Boolean
            Return Me.IsNull(Me.tableTABLE3.備考5Column)
        End Function
        
        Public Sub Set備考5Null()
            Me(Me.tableTABLE3.備考5Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Lets callers decide, before reading 住宅工事費6, whether to skip the cell or treat it as
        ''' absent, since the getter offers no default value.
        ''' </summary>
        Public Function Is住宅工事費6Null() As Boolean
            Return Me.IsNull(Me.tableTABLE3.住宅工事費6Column)
        End Function
        
        Public Sub Set住宅工事費6Null()
            Me(Me.tableTABLE3.住宅工事費6Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' IsNull reads the row's current version, so on a row in the Deleted state this throws
        ''' DeletedRowInaccessibleException instead of returning True or False.
        ''' </summary>
        Public Function Is施設工事費6Null() As Boolean
            Return Me.IsNull(Me.tableTABLE3.施設工事費6Column)
        End Function
        
    End Class
    
End Class
