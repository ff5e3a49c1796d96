' The typed DataSet's parts that its other files lack: the DataSet itself with its nine tables,
' TABLE4, TABLE6, TABLE7 and TABLE8, and the members the present tables and the forms call.
Partial Public Class dsManagePlan
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' Holds the first table of the set; InitClass assigns it, and the TABLE1 property hands it
    ''' out. Because TABLE1 is added first, it also sits at Tables(0) in the base collection.
    ''' </summary>
    Private tableTABLE1 As TABLE1DataTable
    
    ''' <summary>
    ''' Each of the nine table fields follows the same pattern. InitClass creates the table and adds
    ''' it to MyBase.Tables, and a read-only property returns the same object, so going through the
    ''' property or through Tables reaches one shared instance.
    ''' </summary>
    Private tableTABLE2 As TABLE2DataTable
    
    Private tableTABLE3 As TABLE3DataTable
    
    ''' <summary>
    ''' Added fourth in InitClass, so this table is found at Tables(3) when tables are reached by
    ''' position.
    ''' </summary>
    Private tableTABLE4 As TABLE4DataTable
    
    Private tableTABLE5 As TABLE5DataTable
    
    Private tableTABLE6 As TABLE6DataTable
    
    Private tableTABLE7 As TABLE7DataTable
    
    Private tableTABLE8 As TABLE8DataTable
    
    ''' <summary>
    ''' Added last in InitClass, so this table is Tables(8); it is the highest position in the
    ''' collection of nine.
    ''' </summary>
    Private tableTABLE9 As TABLE9DataTable
    
    ''' <summary>
    ''' Building the set needs this order of steps. BeginInit opens the initialization phase,
    ''' InitClass sets the DataSet-wide settings and creates and adds every table, and
    ''' MyBase.EndInit closes the phase. Moving InitClass after EndInit would run the schema setup
    ''' outside that bracket.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        ' Opens the base initialization phase before any table exists, so the settings and table
        ' additions in InitClass happen within it.
        Me.BeginInit()
        ' Creates all nine tables. When this returns, every table field holds its instance, so the
        ' properties below return a live table rather than Nothing.
        Me.InitClass()
        ' Closes the initialization phase on the base DataSet once all nine tables have been
        ' added.
        MyBase.EndInit()
    End Sub
    
    ''' <summary>
    ''' Returns the instance InitClass stored, not a copy. Rows added through this property
    ''' therefore belong to this DataSet and fall under its constraint and locale settings.
    ''' </summary>
    Public ReadOnly Property TABLE1() As TABLE1DataTable
        Get
            Return Me.tableTABLE1
        End Get
    End Property
    
    ''' <summary>
    ''' Same shape as TABLE1: returns the table InitClass created and added at Tables(1).
    ''' </summary>
    Public ReadOnly Property TABLE2() As TABLE2DataTable
        Get
            Return Me.tableTABLE2
        End Get
    End Property
    
    ''' <summary>
    ''' Returns the table at Tables(2). Its schema is built in TABLE3DataTable.InitClass below, with
    ''' 39 columns and Index as primary key.
    ''' </summary>
    Public ReadOnly Property TABLE3() As TABLE3DataTable
        Get
            Return Me.tableTABLE3
        End Get
    End Property
    
    ''' <summary>
    ''' Returns the table at Tables(3). Its 27 columns are built in TABLE4DataTable.InitClass below.
    ''' </summary>
    Public ReadOnly Property TABLE4() As TABLE4DataTable
        Get
            Return Me.tableTABLE4
        End Get
    End Property
    
    ''' <summary>
    ''' Returns the table at Tables(4); the caller gets the live instance held in tableTABLE5.
    ''' </summary>
    Public ReadOnly Property TABLE5() As TABLE5DataTable
        Get
            Return Me.tableTABLE5
        End Get
    End Property
    
    ''' <summary>
    ''' Returns the table at Tables(5), whose seven columns are defined in
    ''' TABLE6DataTable.InitClass.
    ''' </summary>
    Public ReadOnly Property TABLE6() As TABLE6DataTable
        Get
            Return Me.tableTABLE6
        End Get
    End Property
    
    ''' <summary>
    ''' Returns the table at Tables(6), whose eleven columns are defined in
    ''' TABLE7DataTable.InitClass.
    ''' </summary>
    Public ReadOnly Property TABLE7() As TABLE7DataTable
        Get
            Return Me.tableTABLE7
        End Get
    End Property
    
    ''' <summary>
    ''' Returns the table at Tables(7), whose nineteen columns are defined in
    ''' TABLE8DataTable.InitClass.
    ''' </summary>
    Public ReadOnly Property TABLE8() As TABLE8DataTable
        Get
            Return Me.tableTABLE8
        End Get
    End Property
    
    ''' <summary>
    ''' Returns the table at Tables(8), the last one InitClass adds.
    ''' </summary>
    Public ReadOnly Property TABLE9() As TABLE9DataTable
        Get
            Return Me.tableTABLE9
        End Get
    End Property
    
    ''' <summary>
    ''' Sets the DataSet-wide properties first and then creates and registers the tables. Because
    ''' the locale and constraint mode are in place before the tables join, each table picks up the
    ''' set's locale when it is added, unless it sets its own.
    ''' </summary>
    Private Sub InitClass()
        ' DataSetName is the name the DataSet writes as its root element when it is serialized to
        ' XML, for example through WriteXml or GetXml.
        Me.DataSetName = "dsManagePlan"
        ' An empty Prefix means elements written to XML carry no namespace prefix, only the
        ' Namespace set on the next line.
        Me.Prefix = ""
        ' The XML namespace for the set's schema and serialized data. When XML is read back,
        ' elements are matched to these tables by name and namespace, so changing this value
        ' affects loading of data written with the old value.
        Me.Namespace = "http://www.tempuri.org/dsManagePlan.xsd"
        ' A ja-JP culture governs string comparison in sorting, Select filters, DataView and
        ' unique checks on string columns. Each table added below inherits this locale.
        Me.Locale = New Global.System.Globalization.CultureInfo("ja-JP")
        ' With constraints enforced, a violation throws as soon as a row is added or changed
        ' rather than later. For example, a second row with Index 1 in TABLE3 raises a
        ' ConstraintException on Rows.Add.
        Me.EnforceConstraints = True
        ' Each table's constructor runs its own InitClass, so the table arrives fully shaped, with
        ' columns and primary key, before it is added to the set.
        Me.tableTABLE1 = New TABLE1DataTable()
        ' Adding the table attaches it to this DataSet, so it shares the set's Locale and
        ' EnforceConstraints. Each table passes a distinct name to its base constructor, which
        ' keeps the Tables collection free of duplicate names; adding a second table named TABLE1
        ' would throw.
        MyBase.Tables.Add(Me.tableTABLE1)
        Me.tableTABLE2 = New TABLE2DataTable()
        ' Added second, so Tables(1) and Tables("TABLE2") both reach this instance.
        MyBase.Tables.Add(Me.tableTABLE2)
        Me.tableTABLE3 = New TABLE3DataTable()
        ' TABLE3 is the only table in this part that defines NewTABLE3Row and a typed RowChanged
        ' event, so code creating its rows can use the typed factory.
        MyBase.Tables.Add(Me.tableTABLE3)
        Me.tableTABLE4 = New TABLE4DataTable()
        ' TABLE4 through TABLE8 each declare IEnumerable, so For Each can run over the table
        ' object itself once it is added here.
        MyBase.Tables.Add(Me.tableTABLE4)
        Me.tableTABLE5 = New TABLE5DataTable()
        MyBase.Tables.Add(Me.tableTABLE5)
        Me.tableTABLE6 = New TABLE6DataTable()
        MyBase.Tables.Add(Me.tableTABLE6)
        Me.tableTABLE7 = New TABLE7DataTable()
        MyBase.Tables.Add(Me.tableTABLE7)
        Me.tableTABLE8 = New TABLE8DataTable()
        MyBase.Tables.Add(Me.tableTABLE8)
        Me.tableTABLE9 = New TABLE9DataTable()
        ' TABLE9 goes in last; after this line all nine fields are set, and the DataSet
        ' constructor calls EndInit.
        MyBase.Tables.Add(Me.tableTABLE9)
    End Sub
    
    Partial Public Class TABLE1DataTable
        Inherits Global.System.Data.DataTable
        
        ''' <summary>
        ''' Typed versions of the row events. Their handler type TABLE1RowChangeEventHandler gives
        ''' subscribers a TABLE1RowChangeEvent, so the row arrives as TABLE1Row without a cast.
        ''' </summary>
        Public Event TABLE1RowChanged As TABLE1RowChangeEventHandler
        
        ''' <summary>
        ''' Uses the same handler type as TABLE1RowChanged; its name pairs it with the base
        ''' RowChanging event.
        ''' </summary>
        Public Event TABLE1RowChanging As TABLE1RowChangeEventHandler
        
        Public Event TABLE1RowDeleted As TABLE1RowChangeEventHandler
        
        ''' <summary>
        ''' Fourth of the typed events for this table; every one shares the
        ''' TABLE1RowChangeEventHandler signature.
        ''' </summary>
        Public Event TABLE1RowDeleting As TABLE1RowChangeEventHandler
        
        ''' <summary>
        ''' The column object for Index. IndexColumn exposes it to code in the same assembly, which
        ''' can use it with the row indexer instead of looking the column up by its name string.
        ''' </summary>
        Private columnIndex As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Columns for TABLE1 come in seven numbered groups. Each group repeats the same five
        ''' stems: 住宅形式, 床面積, 戸数, 戸当たり家賃 and 備考. Code that handles group n works with the five
        ''' fields carrying suffix n, so 床面積3 belongs with 住宅形式3 and 戸数3.
        ''' </summary>
        Private column住宅形式1 As Global.System.Data.DataColumn
        
        Private column床面積1 As Global.System.Data.DataColumn
        
        Private column戸数1 As Global.System.Data.DataColumn
        
        Private column戸当たり家賃1 As Global.System.Data.DataColumn
        
        Private column備考1 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Group 2 starts here and has the same five stems as group 1; only the numeric suffix
        ''' differs.
        ''' </summary>
        Private column住宅形式2 As Global.System.Data.DataColumn
        
        Private column床面積2 As Global.System.Data.DataColumn
        
        Private column戸数2 As Global.System.Data.DataColumn
        
        Private column戸当たり家賃2 As Global.System.Data.DataColumn
        
        Private column備考2 As Global.System.Data.DataColumn
        
        Private column住宅形式3 As Global.System.Data.DataColumn
        
        Private column床面積3 As Global.System.Data.DataColumn
        
        Private column戸数3 As Global.System.Data.DataColumn
        
        Private column戸当たり家賃3 As Global.System.Data.DataColumn
        
        Private column備考3 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Group 4 of the seven; the pattern of five stems per group runs unchanged up to group 7.
        ''' </summary>
        Private column住宅形式4 As Global.System.Data.DataColumn
        
        Private column床面積4 As Global.System.Data.DataColumn
        
        Private column戸数4 As Global.System.Data.DataColumn
        
        Private column戸当たり家賃4 As Global.System.Data.DataColumn
        
        Private column備考4 As Global.System.Data.DataColumn
        
        Private column住宅形式5 As Global.System.Data.DataColumn
        
        Private column床面積5 As Global.System.Data.DataColumn
        
        Private column戸数5 As Global.System.Data.DataColumn
        
        Private column戸当たり家賃5 As Global.System.Data.DataColumn
        
        Private column備考5 As Global.System.Data.DataColumn
        
        Private column住宅形式6 As Global.System.Data.DataColumn
        
        Private column床面積6 As Global.System.Data.DataColumn
        
        Private column戸数6 As Global.System.Data.DataColumn
        
        Private column戸当たり家賃6 As Global.System.Data.DataColumn
        
        Private column備考6 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Group 7 is the last numbered group of TABLE1; the fields after it are not numbered.
        ''' </summary>
        Private column住宅形式7 As Global.System.Data.DataColumn
        
        Private column床面積7 As Global.System.Data.DataColumn
        
        Private column戸数7 As Global.System.Data.DataColumn
        
        Private column戸当たり家賃7 As Global.System.Data.DataColumn
        
        Private column備考7 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' These four fields are not numbered, so a TABLE1 row holds just one value for each of
        ''' them, apart from the seven numbered groups above.
        ''' </summary>
        Private column敷金係数 As Global.System.Data.DataColumn
        
        Private column礼金係数 As Global.System.Data.DataColumn
        
        Private column家賃計上 As Global.System.Data.DataColumn
        
        Private column家賃収入管理係数 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Friend, so only code in this assembly can build the table; the DataSet's InitClass does
        ''' so. The base constructor receives "TABLE1", the name that Tables("TABLE1") looks up and
        ''' that XML serialization uses for this table's elements.
        ''' </summary>
        Friend Sub New()
            MyBase.New("TABLE1")
            ' Brackets the table's own InitClass in the DataTable initialization phase, in the
            ' same way the DataSet constructor brackets its tables.
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub
        
        ''' <summary>
        ''' Counts every row in the Rows collection, including rows marked Deleted that are still
        ''' waiting for AcceptChanges. With three accepted rows, one of them deleted, Count is 3
        ''' until AcceptChanges runs and 2 afterwards.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Friend accessor: gives code in this assembly the DataColumn object, for use with
        ''' row(column) or with expressions, without exposing it outside the assembly.
        ''' </summary>
        Friend ReadOnly Property IndexColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIndex
            End Get
        End Property
        
        ''' <summary>
        ''' The 住宅形式, 床面積, 戸数, 戸当たり家賃 and 備考 accessors repeat for each group number 1 to 7. Each one
        ''' returns the field of the same name and suffix, so choosing the accessor with suffix n
        ''' picks the column of group n.
        ''' </summary>
        Friend ReadOnly Property 住宅形式1Column() As Global.System.Data.DataColumn
            Get
                Return Me.column住宅形式1
            End Get
        End Property
        
        Friend ReadOnly Property 床面積1Column() As Global.System.Data.DataColumn
            Get
                Return Me.column床面積1
            End Get
        End Property
        
        Friend ReadOnly Property 戸数1Column() As Global.System.Data.DataColumn
            Get
                Return Me.column戸数1
            End Get
        End Property
        
        Friend ReadOnly Property 戸当たり家賃1Column() As Global.System.Data.DataColumn
            Get
                Return Me.column戸当たり家賃1
            End Get
        End Property
        
        Friend ReadOnly Property 備考1Column() As Global.System.Data.DataColumn
            Get
                Return Me.column備考1
            End Get
        End Property
        
        ''' <summary>
        ''' Accessors for group 2 start here, in the same stem order as group 1.
        ''' </summary>
        Friend ReadOnly Property 住宅形式2Column() As Global.System.Data.DataColumn
            Get
                Return Me.column住宅形式2
            End Get
        End Property
        
        Friend ReadOnly Property 床面積2Column() As Global.System.Data.DataColumn
            Get
                Return Me.column床面積2
            End Get
        End Property
        
        Friend ReadOnly Property 戸数2Column() As Global.System.Data.DataColumn
            Get
                Return Me.column戸数2
            End Get
        End Property
        
        Friend ReadOnly Property 戸当たり家賃2Column() As Global.System.Data.DataColumn
            Get
                Return Me.column戸当たり家賃2
            End Get
        End Property
        
        Friend ReadOnly Property 備考2Column() As Global.System.Data.DataColumn
            Get
                Return Me.column備考2
            End Get
        End Property
        
        Friend ReadOnly Property 住宅形式3Column() As Global.System.Data.DataColumn
            Get
                Return Me.column住宅形式3
            End Get
        End Property
        
        Friend ReadOnly Property 床面積3Column() As Global.System.Data.DataColumn
            Get
                Return Me.column床面積3
            End Get
        End Property
        
        Friend ReadOnly Property 戸数3Column() As Global.System.Data.DataColumn
            Get
                Return Me.column戸数3
            End Get
        End Property
        
        Friend ReadOnly Property 戸当たり家賃3Column() As Global.System.Data.DataColumn
            Get
                Return Me.column戸当たり家賃3
            End Get
        End Property
        
        Friend ReadOnly Property 備考3Column() As Global.System.Data.DataColumn
            Get
                Return Me.column備考3
            End Get
        End Property
        
        ''' <summary>
        ''' Accessors for group 4; they return column fields declared earlier in this class.
        ''' </summary>
        Friend ReadOnly Property 住宅形式4Column() As Global.System.Data.DataColumn
            Get
                Return Me.column住宅形式4
            End Get
        End Property
        
        Friend ReadOnly Property 床面積4Column() As Global.System.Data.DataColumn
            Get
                Return Me.column床面積4
            End Get
        End Property
        
        Friend ReadOnly Property 戸数4Column() As Global.System.Data.DataColumn
            Get
                Return Me.column戸数4
            End Get
        End Property
        
        Friend ReadOnly Property 戸当たり家賃4Column() As Global.System.Data.DataColumn
            Get
                Return Me.column戸当たり家賃4
            End Get
        End Property
        
        Friend ReadOnly Property 備考4Column() As Global.System.Data.DataColumn
            Get
                Return Me.column備考4
            End Get
        End Property
        
        Friend ReadOnly Property 住宅形式5Column() As Global.System.Data.DataColumn
            Get
                Return Me.column住宅形式5
            End Get
        End Property
        
        Friend ReadOnly Property 床面積5Column() As Global.System.Data.DataColumn
            Get
                Return Me.column床面積5
            End Get
        End Property
        
        Friend ReadOnly Property 戸数5Column() As Global.System.Data.DataColumn
            Get
                Return Me.column戸数5
            End Get
        End Property
        
        Friend ReadOnly Property 戸当たり家賃5Column() As Global.System.Data.DataColumn
            Get
                Return Me.column戸当たり家賃5
            End Get
        End Property
        
        Friend ReadOnly Property 備考5Column() As Global.System.Data.DataColumn
            Get
                Return Me.column備考5
            End Get
        End Property
        
        Friend ReadOnly Property 住宅形式6Column() As Global.System.Data.DataColumn
            Get
                Return Me.column住宅形式6
            End Get
        End Property
        
        Friend ReadOnly Property 床面積6Column() As Global.System.Data.DataColumn
            Get
                Return Me.column床面積6
            End Get
        End Property
        
        Friend ReadOnly Property 戸数6Column() As Global.System.Data.DataColumn
            Get
                Return Me.column戸数6
            End Get
        End Property
        
        Friend ReadOnly Property 戸当たり家賃6Column() As Global.System.Data.DataColumn
            Get
                Return Me.column戸当たり家賃6
            End Get
        End Property
        
        Friend ReadOnly Property 備考6Column() As Global.System.Data.DataColumn
            Get
                Return Me.column備考6
            End Get
        End Property
        
        ''' <summary>
        ''' The group 7 accessors end the numbered set; no accessor with a higher suffix exists for
        ''' TABLE1.
        ''' </summary>
        Friend ReadOnly Property 住宅形式7Column() As Global.System.Data.DataColumn
            Get
                Return Me.column住宅形式7
            End Get
        End Property
        
        Friend ReadOnly Property 床面積7Column() As Global.System.Data.DataColumn
            Get
                Return Me.column床面積7
            End Get
        End Property
        
        Friend ReadOnly Property 戸数7Column() As Global.System.Data.DataColumn
            Get
                Return Me.column戸数7
            End Get
        End Property
        
        Friend ReadOnly Property 戸当たり家賃7Column() As Global.System.Data.DataColumn
            Get
                Return Me.column戸当たり家賃7
            End Get
        End Property
        
        Friend ReadOnly Property 備考7Column() As Global.System.Data.DataColumn
            Get
                Return Me.column備考7
            End Get
        End Property
        
        ''' <summary>
        ''' Default indexer: table(2) returns the third row, in the order the rows are held in Rows.
        ''' An index below 0 or at least Count throws from the base collection. The CType succeeds
        ''' only when the stored row is a TABLE1Row.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As TABLE1Row
            Get
                ' Rows(index) returns DataRow, so the cast gives callers direct access to typed
                ' row members.
                Return CType(Me.Rows(index),TABLE1Row)
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the base Rows enumerator, so iteration yields the same rows, in the same order,
        ''' as Item(0) to Item(Count - 1). Each element comes out as Object and needs a cast to
        ''' TABLE1Row.
        ''' </summary>
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
    End Class
    
    ''' <summary>
    ''' The signature every TABLE1 typed event uses. The second argument carries both the affected
    ''' row and the DataRowAction that triggered the event.
    ''' </summary>
    Public Delegate Sub TABLE1RowChangeEventHandler(ByVal sender As Object, ByVal e As TABLE1RowChangeEvent)
    
    ''' <summary>
    ''' Event data for TABLE1 row events. Row and Action are set once in the constructor and only
    ''' read afterwards, so every handler of one raised event sees the same values.
    ''' </summary>
    Public Class TABLE1RowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The row the event concerns; set only by the constructor and returned by Row.
        ''' </summary>
        Private eventRow As TABLE1Row
        
        ''' <summary>
        ''' The DataRowAction, for example Add, Change, Delete or Commit, that caused the event.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores the row and the action as given. No check is made, so a Nothing row passes
        ''' through to the Row property unchanged.
        ''' </summary>
        Public Sub New(ByVal row As TABLE1Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Returns the stored row, already typed as TABLE1Row.
        ''' </summary>
        Public ReadOnly Property Row() As TABLE1Row
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Lets a handler tell apart the actions that reach the same event, such as an added row
        ''' and a committed change.
        ''' </summary>
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    Partial Public Class TABLE2DataTable
        Inherits Global.System.Data.DataTable
        
        ''' <summary>
        ''' Typed row events for TABLE2. Handlers get a TABLE2RowChangeEvent whose Row is already a
        ''' TABLE2Row.
        ''' </summary>
        Public Event TABLE2RowChanged As TABLE2RowChangeEventHandler
        
        Public Event TABLE2RowChanging As TABLE2RowChangeEventHandler
        
        Public Event TABLE2RowDeleted As TABLE2RowChangeEventHandler
        
        Public Event TABLE2RowDeleting As TABLE2RowChangeEventHandler
        
        ''' <summary>
        ''' Column object for Index, exposed by IndexColumn to code in the same assembly.
        ''' </summary>
        Private columnIndex As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' TABLE2 has four numbered groups, each with 階数, 用途, 床面積, 賃貸料 and 備考. The value for group
        ''' n sits in the field with suffix n.
        ''' </summary>
        Private column階数1 As Global.System.Data.DataColumn
        
        Private column用途1 As Global.System.Data.DataColumn
        
        Private column床面積1 As Global.System.Data.DataColumn
        
        Private column賃貸料1 As Global.System.Data.DataColumn
        
        Private column備考1 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Group 2 starts here, with the same five stems as group 1.
        ''' </summary>
        Private column階数2 As Global.System.Data.DataColumn
        
        Private column用途2 As Global.System.Data.DataColumn
        
        Private column床面積2 As Global.System.Data.DataColumn
        
        Private column賃貸料2 As Global.System.Data.DataColumn
        
        Private column備考2 As Global.System.Data.DataColumn
        
        Private column階数3 As Global.System.Data.DataColumn
        
        Private column用途3 As Global.System.Data.DataColumn
        
        Private column床面積3 As Global.System.Data.DataColumn
        
        Private column賃貸料3 As Global.System.Data.DataColumn
        
        Private column備考3 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Group 4 is the last numbered group in TABLE2.
        ''' </summary>
        Private column階数4 As Global.System.Data.DataColumn
        
        Private column用途4 As Global.System.Data.DataColumn
        
        Private column床面積4 As Global.System.Data.DataColumn
        
        Private column賃貸料4 As Global.System.Data.DataColumn
        
        Private column備考4 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Two fields without a number, held once per TABLE2 row rather than once per group.
        ''' </summary>
        Private column敷金係数 As Global.System.Data.DataColumn
        
        Private column権利金係数 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' A set of three fields: 普通車賃貸料, 普通車台数 and 普通車備考. The 軽自動車 set below repeats the same
        ''' three stems.
        ''' </summary>
        Private column普通車賃貸料 As Global.System.Data.DataColumn
        
        Private column普通車台数 As Global.System.Data.DataColumn
        
        Private column普通車備考 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Same three stems as the 普通車 set, with the 軽自動車 prefix.
        ''' </summary>
        Private column軽自動車賃貸料 As Global.System.Data.DataColumn
        
        Private column軽自動車台数 As Global.System.Data.DataColumn
        
        Private column軽自動車備考 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Unnumbered field held once per row, alongside the two sets above.
        ''' </summary>
        Private column駐車場敷金係数 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Two pairs follow, each a 管理係数 field and a 計上 field, one pair with the 施設賃貸料 prefix and
        ''' one with the 駐車場賃貸料 prefix. Each 管理係数 is paired with the 計上 of the same prefix.
        ''' </summary>
        Private column施設賃貸料管理係数 As Global.System.Data.DataColumn
        
        Private column施設賃貸料計上 As Global.System.Data.DataColumn
        
        Private column駐車場賃貸料管理係数 As Global.System.Data.DataColumn
        
        Private column駐車場賃貸料計上 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Friend constructor; passes "TABLE2" as the table name, under which the DataSet's Tables
        ''' collection finds this table.
        ''' </summary>
        Friend Sub New()
            MyBase.New("TABLE2")
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub
        
        ''' <summary>
        ''' Counts the entries in Rows, including rows marked Deleted that have not yet been
        ''' accepted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Column accessors for TABLE2 follow, in the same order as the fields: Index, the four
        ''' numbered groups, then the unnumbered fields.
        ''' </summary>
        Friend ReadOnly Property IndexColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIndex
            End Get
        End Property
        
        ''' <summary>
        ''' The five accessors per group repeat for suffixes 1 to 4; the suffix of the accessor
        ''' decides which group's column comes back.
        ''' </summary>
        Friend ReadOnly Property 階数1Column() As Global.System.Data.DataColumn
            Get
                Return Me.column階数1
            End Get
        End Property
        
        Friend ReadOnly Property 用途1Column() As Global.System.Data.DataColumn
            Get
                Return Me.column用途1
            End Get
        End Property
        
        Friend ReadOnly Property 床面積1Column() As Global.System.Data.DataColumn
            Get
                Return Me.column床面積1
            End Get
        End Property
        
        Friend ReadOnly Property 賃貸料1Column() As Global.System.Data.DataColumn
            Get
                Return Me.column賃貸料1
            End Get
        End Property
        
        Friend ReadOnly Property 備考1Column() As Global.System.Data.DataColumn
            Get
                Return Me.column備考1
            End Get
        End Property
        
        ''' <summary>
        ''' Group 2 accessors; same stems and order as group 1.
        ''' </summary>
        Friend ReadOnly Property 階数2Column() As Global.System.Data.DataColumn
            Get
                Return Me.column階数2
            End Get
        End Property
        
        Friend ReadOnly Property 用途2Column() As Global.System.Data.DataColumn
            Get
                Return Me.column用途2
            End Get
        End Property
        
        Friend ReadOnly Property 床面積2Column() As Global.System.Data.DataColumn
            Get
                Return Me.column床面積2
            End Get
        End Property
        
        Friend ReadOnly Property 賃貸料2Column() As Global.System.Data.DataColumn
            Get
                Return Me.column賃貸料2
            End Get
        End Property
        
        Friend ReadOnly Property 備考2Column() As Global.System.Data.DataColumn
            Get
                Return Me.column備考2
            End Get
        End Property
        
        Friend ReadOnly Property 階数3Column() As Global.System.Data.DataColumn
            Get
                Return Me.column階数3
            End Get
        End Property
        
        Friend ReadOnly Property 用途3Column() As Global.System.Data.DataColumn
            Get
                Return Me.column用途3
            End Get
        End Property
        
        Friend ReadOnly Property 床面積3Column() As Global.System.Data.DataColumn
            Get
                Return Me.column床面積3
            End Get
        End Property
        
        Friend ReadOnly Property 賃貸料3Column() As Global.System.Data.DataColumn
            Get
                Return Me.column賃貸料3
            End Get
        End Property
        
        Friend ReadOnly Property 備考3Column() As Global.System.Data.DataColumn
            Get
                Return Me.column備考3
            End Get
        End Property
        
        ''' <summary>
        ''' Group 4 accessors, the last numbered group in TABLE2.
        ''' </summary>
        Friend ReadOnly Property 階数4Column() As Global.System.Data.DataColumn
            Get
                Return Me.column階数4
            End Get
        End Property
        
        Friend ReadOnly Property 用途4Column() As Global.System.Data.DataColumn
            Get
                Return Me.column用途4
            End Get
        End Property
        
        Friend ReadOnly Property 床面積4Column() As Global.System.Data.DataColumn
            Get
                Return Me.column床面積4
            End Get
        End Property
        
        Friend ReadOnly Property 賃貸料4Column() As Global.System.Data.DataColumn
            Get
                Return Me.column賃貸料4
            End Get
        End Property
        
        Friend ReadOnly Property 備考4Column() As Global.System.Data.DataColumn
            Get
                Return Me.column備考4
            End Get
        End Property
        
        ''' <summary>
        ''' Accessors for the unnumbered fields start here. Each returns the single column of that
        ''' name, which is shared by all groups of the row.
        ''' </summary>
        Friend ReadOnly Property 敷金係数Column() As Global.System.Data.DataColumn
            Get
                Return Me.column敷金係数
            End Get
        End Property
        
        Friend ReadOnly Property 権利金係数Column() As Global.System.Data.DataColumn
            Get
                Return Me.column権利金係数
            End Get
        End Property
        
        ''' <summary>
        ''' Accessors for the 普通車 set: 賃貸料, 台数 and 備考, in that order.
        ''' </summary>
        Friend ReadOnly Property 普通車賃貸料Column() As Global.System.Data.DataColumn
            Get
                Return Me.column普通車賃貸料
            End Get
        End Property
        
        Friend ReadOnly Property 普通車台数Column() As Global.System.Data.DataColumn
            Get
                Return Me.column普通車台数
            End Get
        End Property
        
        Friend ReadOnly Property 普通車備考Column() As Global.System.Data.DataColumn
            Get
                Return Me.column普通車備考
            End Get
        End Property
        
        ''' <summary>
        ''' Accessors for the 軽自動車 set, in the same order as the 普通車 set above.
        ''' </summary>
        Friend ReadOnly Property 軽自動車賃貸料Column() As Global.System.Data.DataColumn
            Get
                Return Me.column軽自動車賃貸料
            End Get
        End Property
        
        Friend ReadOnly Property 軽自動車台数Column() As Global.System.Data.DataColumn
            Get
                Return Me.column軽自動車台数
            End Get
        End Property
        
        Friend ReadOnly Property 軽自動車備考Column() As Global.System.Data.DataColumn
            Get
                Return Me.column軽自動車備考
            End Get
        End Property
        
        Friend ReadOnly Property 駐車場敷金係数Column() As Global.System.Data.DataColumn
            Get
                Return Me.column駐車場敷金係数
            End Get
        End Property
        
        ''' <summary>
        ''' Accessors for the two 管理係数 and 計上 pairs. Code that pairs them should match the prefix,
        ''' 施設賃貸料 or 駐車場賃貸料, rather than the order.
        ''' </summary>
        Friend ReadOnly Property 施設賃貸料管理係数Column() As Global.System.Data.DataColumn
            Get
                Return Me.column施設賃貸料管理係数
            End Get
        End Property
        
        Friend ReadOnly Property 施設賃貸料計上Column() As Global.System.Data.DataColumn
            Get
                Return Me.column施設賃貸料計上
            End Get
        End Property
        
        Friend ReadOnly Property 駐車場賃貸料管理係数Column() As Global.System.Data.DataColumn
            Get
                Return Me.column駐車場賃貸料管理係数
            End Get
        End Property
        
        Friend ReadOnly Property 駐車場賃貸料計上Column() As Global.System.Data.DataColumn
            Get
                Return Me.column駐車場賃貸料計上
            End Get
        End Property
        
        ''' <summary>
        ''' Default indexer returning the row at that position as TABLE2Row; an index outside 0 to
        ''' Count - 1 throws.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As TABLE2Row
            Get
                Return CType(Me.Rows(index),TABLE2Row)
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the Rows enumerator; items come out as Object, in row order.
        ''' </summary>
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
    End Class
    
    ''' <summary>
    ''' Handler signature for TABLE2 typed events; pairs the typed row with its DataRowAction.
    ''' </summary>
    Public Delegate Sub TABLE2RowChangeEventHandler(ByVal sender As Object, ByVal e As TABLE2RowChangeEvent)
    
    ''' <summary>
    ''' Read-only event data for TABLE2 rows, filled once by the constructor.
    ''' </summary>
    Public Class TABLE2RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TABLE2Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores the row and action without checking either.
        ''' </summary>
        Public Sub New(ByVal row As TABLE2Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Returns the TABLE2Row the event refers to.
        ''' </summary>
        Public ReadOnly Property Row() As TABLE2Row
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the action that raised the event.
        ''' </summary>
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    Partial Public Class TABLE3DataTable
        Inherits Global.System.Data.DataTable
        
        ''' <summary>
        ''' The only typed event this part declares for TABLE3. OnRowChanged below raises it after
        ''' each base RowChanged.
        ''' </summary>
        Public Event TABLE3RowChanged As TABLE3RowChangeEventHandler
        
        ''' <summary>
        ''' Index column, made the primary key in InitClass below, so every TABLE3 row needs a
        ''' distinct, non-null Index.
        ''' </summary>
        Private columnIndex As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Three single columns: the Short 戸数 and the Double columns 住宅延べ面積 and 施設延べ面積. They sit at
        ''' ordinals 1 to 3, right after Index.
        ''' </summary>
        Private column戸数 As Global.System.Data.DataColumn
        
        Private column住宅延べ面積 As Global.System.Data.DataColumn
        
        Private column施設延べ面積 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Groups 1 to 9 each hold 住宅工事費, 施設工事費 and 備考, three columns per group. Group n starts at
        ''' ordinal 3n + 1; for example, group 1 is at 4 to 6 and group 9 at 28 to 30.
        ''' </summary>
        Private column住宅工事費1 As Global.System.Data.DataColumn
        
        Private column施設工事費1 As Global.System.Data.DataColumn
        
        Private column備考1 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Group 2 starts at ordinal 7, as 3 × 2 + 1 gives.
        ''' </summary>
        Private column住宅工事費2 As Global.System.Data.DataColumn
        
        Private column施設工事費2 As Global.System.Data.DataColumn
        
        Private column備考2 As Global.System.Data.DataColumn
        
        Private column住宅工事費3 As Global.System.Data.DataColumn
        
        Private column施設工事費3 As Global.System.Data.DataColumn
        
        Private column備考3 As Global.System.Data.DataColumn
        
        Private column住宅工事費4 As Global.System.Data.DataColumn
        
        Private column施設工事費4 As Global.System.Data.DataColumn
        
        Private column備考4 As Global.System.Data.DataColumn
        
        Private column住宅工事費5 As Global.System.Data.DataColumn
        
        Private column施設工事費5 As Global.System.Data.DataColumn
        
        Private column備考5 As Global.System.Data.DataColumn
        
        Private column住宅工事費6 As Global.System.Data.DataColumn
        
        Private column施設工事費6 As Global.System.Data.DataColumn
        
        Private column備考6 As Global.System.Data.DataColumn
        
        Private column住宅工事費7 As Global.System.Data.DataColumn
        
        Private column施設工事費7 As Global.System.Data.DataColumn
        
        Private column備考7 As Global.System.Data.DataColumn
        
        Private column住宅工事費8 As Global.System.Data.DataColumn
        
        Private column施設工事費8 As Global.System.Data.DataColumn
        
        Private column備考8 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Group 9 is the last three-column group, at ordinals 28 to 30.
        ''' </summary>
        Private column住宅工事費9 As Global.System.Data.DataColumn
        
        Private column施設工事費9 As Global.System.Data.DataColumn
        
        Private column備考9 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Groups 10 and 11 add a fourth, String column, 工事項目, ahead of the other three. Group 10
        ''' takes ordinals 31 to 34 and group 11 takes 35 to 38, so the table has 39 columns in all.
        ''' </summary>
        Private column工事項目10 As Global.System.Data.DataColumn
        
        Private column住宅工事費10 As Global.System.Data.DataColumn
        
        Private column施設工事費10 As Global.System.Data.DataColumn
        
        Private column備考10 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Group 11, the last group, at ordinals 35 to 38.
        ''' </summary>
        Private column工事項目11 As Global.System.Data.DataColumn
        
        Private column住宅工事費11 As Global.System.Data.DataColumn
        
        Private column施設工事費11 As Global.System.Data.DataColumn
        
        Private column備考11 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Friend constructor: gives the name "TABLE3" and builds the columns and primary key in
        ''' InitClass, within BeginInit and EndInit.
        ''' </summary>
        Friend Sub New()
            MyBase.New("TABLE3")
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub
        
        ''' <summary>
        ''' Counts the rows in Rows, deleted but unaccepted rows included.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the primary-key column, for use with the row indexer or with expressions from
        ''' inside this assembly.
        ''' </summary>
        Friend ReadOnly Property IndexColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIndex
            End Get
        End Property
        
        ''' <summary>
        ''' Accessor for the Short 戸数 column at ordinal 1.
        ''' </summary>
        Friend ReadOnly Property 戸数Column() As Global.System.Data.DataColumn
            Get
                Return Me.column戸数
            End Get
        End Property
        
        Friend ReadOnly Property 住宅延べ面積Column() As Global.System.Data.DataColumn
            Get
                Return Me.column住宅延べ面積
            End Get
        End Property
        
        Friend ReadOnly Property 施設延べ面積Column() As Global.System.Data.DataColumn
            Get
                Return Me.column施設延べ面積
            End Get
        End Property
        
        ''' <summary>
        ''' Accessors for groups 1 to 9 follow in the same order as the columns: 住宅工事費n, 施設工事費n,
        ''' 備考n.
        ''' </summary>
        Friend ReadOnly Property 住宅工事費1Column() As Global.System.Data.DataColumn
            Get
                Return Me.column住宅工事費1
            End Get
        End Property
        
        Friend ReadOnly Property 施設工事費1Column() As Global.System.Data.DataColumn
            Get
                Return Me.column施設工事費1
            End Get
        End Property
        
        Friend ReadOnly Property 備考1Column() As Global.System.Data.DataColumn
            Get
                Return Me.column備考1
            End Get
        End Property
        
        ''' <summary>
        ''' Group 2 accessors; the same order repeats for each group up to 9.
        ''' </summary>
        Friend ReadOnly Property 住宅工事費2Column() As Global.System.Data.DataColumn
            Get
                Return Me.column住宅工事費2
            End Get
        End Property
        
        Friend ReadOnly Property 施設工事費2Column() As Global.System.Data.DataColumn
            Get
                Return Me.column施設工事費2
            End Get
        End Property
        
        Friend ReadOnly Property 備考2Column() As Global.System.Data.DataColumn
            Get
                Return Me.column備考2
            End Get
        End Property
        
        Friend ReadOnly Property 住宅工事費3Column() As Global.System.Data.DataColumn
            Get
                Return Me.column住宅工事費3
            End Get
        End Property
        
        Friend ReadOnly Property 施設工事費3Column() As Global.System.Data.DataColumn
            Get
                Return Me.column施設工事費3
            End Get
        End Property
        
        Friend ReadOnly Property 備考3Column() As Global.System.Data.DataColumn
            Get
                Return Me.column備考3
            End Get
        End Property
        
        Friend ReadOnly Property 住宅工事費4Column() As Global.System.Data.DataColumn
            Get
                Return Me.column住宅工事費4
            End Get
        End Property
        
        Friend ReadOnly Property 施設工事費4Column() As Global.System.Data.DataColumn
            Get
                Return Me.column施設工事費4
            End Get
        End Property
        
        Friend ReadOnly Property 備考4Column() As Global.System.Data.DataColumn
            Get
                Return Me.column備考4
            End Get
        End Property
        
        Friend ReadOnly Property 住宅工事費5Column() As Global.System.Data.DataColumn
            Get
                Return Me.column住宅工事費5
            End Get
        End Property
        
        Friend ReadOnly Property 施設工事費5Column() As Global.System.Data.DataColumn
            Get
                Return Me.column施設工事費5
            End Get
        End Property
        
        Friend ReadOnly Property 備考5Column() As Global.System.Data.DataColumn
            Get
                Return Me.column備考5
            End Get
        End Property
        
        Friend ReadOnly Property 住宅工事費6Column() As Global.System.Data.DataColumn
            Get
                Return Me.column住宅工事費6
            End Get
        End Property
        
        Friend ReadOnly Property 施設工事費6Column() As Global.System.Data.DataColumn
            Get
                Return Me.column施設工事費6
            End Get
        End Property
        
        Friend ReadOnly Property 備考6Column() As Global.System.Data.DataColumn
            Get
                Return Me.column備考6
            End Get
        End Property
        
        Friend ReadOnly Property 住宅工事費7Column() As Global.System.Data.DataColumn
            Get
                Return Me.column住宅工事費7
            End Get
        End Property
        
        Friend ReadOnly Property 施設工事費7Column() As Global.System.Data.DataColumn
            Get
                Return Me.column施設工事費7
            End Get
        End Property
        
        Friend ReadOnly Property 備考7Column() As Global.System.Data.DataColumn
            Get
                Return Me.column備考7
            End Get
        End Property
        
        Friend ReadOnly Property 住宅工事費8Column() As Global.System.Data.DataColumn
            Get
                Return Me.column住宅工事費8
            End Get
        End Property
        
        Friend ReadOnly Property 施設工事費8Column() As Global.System.Data.DataColumn
            Get
                Return Me.column施設工事費8
            End Get
        End Property
        
        Friend ReadOnly Property 備考8Column() As Global.System.Data.DataColumn
            Get
                Return Me.column備考8
            End Get
        End Property
        
        Friend ReadOnly Property 住宅工事費9Column() As Global.System.Data.DataColumn
            Get
                Return Me.column住宅工事費9
            End Get
        End Property
        
        Friend ReadOnly Property 施設工事費9Column() As Global.System.Data.DataColumn
            Get
                Return Me.column施設工事費9
            End Get
        End Property
        
        Friend ReadOnly Property 備考9Column() As Global.System.Data.DataColumn
            Get
                Return Me.column備考9
            End Get
        End Property
        
        ''' <summary>
        ''' From group 10 on, each group's accessors start with 工事項目n, matching the extra column
        ''' those groups have.
        ''' </summary>
        Friend ReadOnly Property 工事項目10Column() As Global.System.Data.DataColumn
            Get
                Return Me.column工事項目10
            End Get
        End Property
        
        Friend ReadOnly Property 住宅工事費10Column() As Global.System.Data.DataColumn
            Get
                Return Me.column住宅工事費10
            End Get
        End Property
        
        Friend ReadOnly Property 施設工事費10Column() As Global.System.Data.DataColumn
            Get
                Return Me.column施設工事費10
            End Get
        End Property
        
        Friend ReadOnly Property 備考10Column() As Global.System.Data.DataColumn
            Get
                Return Me.column備考10
            End Get
        End Property
        
        ''' <summary>
        ''' Accessors for group 11, the last group in TABLE3.
        ''' </summary>
        Friend ReadOnly Property 工事項目11Column() As Global.System.Data.DataColumn
            Get
                Return Me.column工事項目11
            End Get
        End Property
        
        Friend ReadOnly Property 住宅工事費11Column() As Global.System.Data.DataColumn
            Get
                Return Me.column住宅工事費11
            End Get
        End Property
        
        Friend ReadOnly Property 施設工事費11Column() As Global.System.Data.DataColumn
            Get
                Return Me.column施設工事費11
            End Get
        End Property
        
        Friend ReadOnly Property 備考11Column() As Global.System.Data.DataColumn
            Get
                Return Me.column備考11
            End Get
        End Property
        
        ''' <summary>
        ''' Default indexer: table(0) is the first row in Rows. The cast succeeds because
        ''' NewRowFromBuilder below creates every row of this table as a TABLE3Row.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As TABLE3Row
            Get
                Return CType(Me.Rows(index),TABLE3Row)
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the Rows enumerator; each element is a TABLE3Row typed as Object.
        ''' </summary>
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' Builds the schema. Columns are added in order, so their ordinals run from 0 for Index to
        ''' 38 for 備考11. The unique constraint comes last and turns Index into the primary key. Each
        ''' column is created with no expression and is written to XML as an element.
        ''' </summary>
        Private Sub InitClass()
            ' Index is an Integer column. The Nothing expression makes it a stored column rather
            ' than a computed one, and MappingType.Element writes it as a child element in XML.
            Me.columnIndex = New Global.System.Data.DataColumn("Index", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIndex)
            ' Short column: assigning a value outside −32768 to 32767, for example 40000, makes
            ' the assignment throw.
            Me.column戸数 = New Global.System.Data.DataColumn("戸数", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column戸数)
            ' Double columns take fractional values. They have no AllowDBNull setting, so they
            ' accept DBNull, and an unset value stays DBNull.
            Me.column住宅延べ面積 = New Global.System.Data.DataColumn("住宅延べ面積", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column住宅延べ面積)
            Me.column施設延べ面積 = New Global.System.Data.DataColumn("施設延べ面積", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column施設延べ面積)
            ' Group 1's three columns are added here, and the same three steps repeat for groups 2
            ' to 9. The ordinal of each column comes from this order.
            Me.column住宅工事費1 = New Global.System.Data.DataColumn("住宅工事費1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column住宅工事費1)
            Me.column施設工事費1 = New Global.System.Data.DataColumn("施設工事費1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column施設工事費1)
            ' 備考 columns are String, so they take text, not numbers.
            Me.column備考1 = New Global.System.Data.DataColumn("備考1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column備考1)
            Me.column住宅工事費2 = New Global.System.Data.DataColumn("住宅工事費2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column住宅工事費2)
            Me.column施設工事費2 = New Global.System.Data.DataColumn("施設工事費2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column施設工事費2)
            Me.column備考2 = New Global.System.Data.DataColumn("備考2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column備考2)
            Me.column住宅工事費3 = New Global.System.Data.DataColumn("住宅工事費3", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column住宅工事費3)
            Me.column施設工事費3 = New Global.System.Data.DataColumn("施設工事費3", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column施設工事費3)
            Me.column備考3 = New Global.System.Data.DataColumn("備考3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column備考3)
            Me.column住宅工事費4 = New Global.System.Data.DataColumn("住宅工事費4", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column住宅工事費4)
            Me.column施設工事費4 = New Global.System.Data.DataColumn("施設工事費4", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column施設工事費4)
            Me.column備考4 = New Global.System.Data.DataColumn("備考4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column備考4)
            Me.column住宅工事費5 = New Global.System.Data.DataColumn("住宅工事費5", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column住宅工事費5)
            Me.column施設工事費5 = New Global.System.Data.DataColumn("施設工事費5", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column施設工事費5)
            Me.column備考5 = New Global.System.Data.DataColumn("備考5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column備考5)
            Me.column住宅工事費6 = New Global.System.Data.DataColumn("住宅工事費6", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column住宅工事費6)
            Me.column施設工事費6 = New Global.System.Data.DataColumn("施設工事費6", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column施設工事費6)
            Me.column備考6 = New Global.System.Data.DataColumn("備考6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column備考6)
            Me.column住宅工事費7 = New Global.System.Data.DataColumn("住宅工事費7", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column住宅工事費7)
            Me.column施設工事費7 = New Global.System.Data.DataColumn("施設工事費7", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column施設工事費7)
            Me.column備考7 = New Global.System.Data.DataColumn("備考7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column備考7)
            Me.column住宅工事費8 = New Global.System.Data.DataColumn("住宅工事費8", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column住宅工事費8)
            Me.column施設工事費8 = New Global.System.Data.DataColumn("施設工事費8", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column施設工事費8)
            Me.column備考8 = New Global.System.Data.DataColumn("備考8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column備考8)
            Me.column住宅工事費9 = New Global.System.Data.DataColumn("住宅工事費9", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column住宅工事費9)
            Me.column施設工事費9 = New Global.System.Data.DataColumn("施設工事費9", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column施設工事費9)
            Me.column備考9 = New Global.System.Data.DataColumn("備考9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column備考9)
            ' Only groups 10 and 11 add this String column ahead of their three others, which
            ' moves each following column one place further than the three-column pattern
            ' predicts.
            Me.column工事項目10 = New Global.System.Data.DataColumn("工事項目10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column工事項目10)
            Me.column住宅工事費10 = New Global.System.Data.DataColumn("住宅工事費10", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column住宅工事費10)
            Me.column施設工事費10 = New Global.System.Data.DataColumn("施設工事費10", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column施設工事費10)
            Me.column備考10 = New Global.System.Data.DataColumn("備考10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column備考10)
            ' Group 11 repeats group 10's four-column layout, at ordinals 35 to 38.
            Me.column工事項目11 = New Global.System.Data.DataColumn("工事項目11", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column工事項目11)
            Me.column住宅工事費11 = New Global.System.Data.DataColumn("住宅工事費11", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column住宅工事費11)
            Me.column施設工事費11 = New Global.System.Data.DataColumn("施設工事費11", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column施設工事費11)
            Me.column備考11 = New Global.System.Data.DataColumn("備考11", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column備考11)
            ' The third argument, True, marks the constraint as the primary key. Once it is added,
            ' Rows.Find can look rows up by Index, and two rows with the same Index are rejected.
            ' For example, adding a second row with Index 5 throws while constraints are enforced.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnIndex}, True))
            ' A row whose Index is DBNull is rejected when it is added. A new row therefore needs
            ' Index set before Rows.Add.
            Me.columnIndex.AllowDBNull = False
            ' Declares that Index values must be distinct, the same rule the primary-key
            ' constraint above already carries.
            Me.columnIndex.Unique = True
        End Sub
        
        ''' <summary>
        ''' Returns a new, detached row with all 39 columns of this table. It joins the table only
        ''' after Rows.Add, which is when the Index checks run.
        ''' </summary>
        Public Function NewTABLE3Row() As TABLE3Row
            ' NewRow goes through NewRowFromBuilder, so the object really is a TABLE3Row and the
            ' cast succeeds.
            Return CType(Me.NewRow,TABLE3Row)
        End Function
        
        ''' <summary>
        ''' The base DataTable calls this whenever it needs a row object, so every row this table
        ''' creates, loads or copies in is a TABLE3Row.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TABLE3Row(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base table which row type to use when it builds row arrays, so arrays returned
        ''' by the table hold TABLE3Row objects.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TABLE3Row)
        End Function
        
        ''' <summary>
        ''' Runs on every row change the base table reports. The base handler runs first, so general
        ''' RowChanged subscribers are notified before subscribers of the typed event.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Keeps the base behaviour, including raising the untyped RowChanged event; leaving
            ' this call out would stop those subscribers from being notified.
            MyBase.OnRowChanged(e)
            ' TABLE3RowChangedEvent is the field behind the event. Checking it for Nothing skips
            ' building the event object when no handler is attached.
            If (Not (Me.TABLE3RowChangedEvent) Is Nothing) Then
                ' Wraps the base arguments: the row is cast to TABLE3Row, and the DataRowAction,
                ' such as Add, Change or Commit, passes through unchanged.
                RaiseEvent TABLE3RowChanged(Me, New TABLE3RowChangeEvent(CType(e.Row,TABLE3Row), e.Action))
            End If
        End Sub
        
    End Class
    
    ''' <summary>
    ''' Handler signature for TABLE3RowChanged; the handler receives the table as sender and the
    ''' typed arguments.
    ''' </summary>
    Public Delegate Sub TABLE3RowChangeEventHandler(ByVal sender As Object, ByVal e As TABLE3RowChangeEvent)
    
    ''' <summary>
    ''' Read-only event data for TABLE3, built by OnRowChanged each time the typed event fires.
    ''' </summary>
    Public Class TABLE3RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TABLE3Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores the cast row and the action passed in by OnRowChanged.
        ''' </summary>
        Public Sub New(ByVal row As TABLE3Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Returns the changed row, already a TABLE3Row.
        ''' </summary>
        Public ReadOnly Property Row() As TABLE3Row
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the action, so a handler can, for example, act only on Add and ignore Commit.
        ''' </summary>
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    Partial Public Class TABLE4DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Primary-key column of TABLE4, made so by the constraint in InitClass below.
        ''' </summary>
        Private columnIndex As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Four Double columns, 印紙税1 to 印紙税4, at ordinals 1 to 4. They are not tied to the 保険料
        ''' numbering that follows.
        ''' </summary>
        Private column印紙税1 As Global.System.Data.DataColumn
        
        Private column印紙税2 As Global.System.Data.DataColumn
        
        Private column印紙税3 As Global.System.Data.DataColumn
        
        Private column印紙税4 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Eleven pairs alternate, 住宅 then 施設: pair n takes ordinals 3 + 2n and 4 + 2n. Pair 1 is
        ''' at 5 and 6, and pair 11 is at 25 and 26, the last two of the 27 columns.
        ''' </summary>
        Private column保険料住宅1 As Global.System.Data.DataColumn
        
        Private column保険料施設1 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Pair 2, 住宅 then 施設, at ordinals 7 and 8.
        ''' </summary>
        Private column保険料住宅2 As Global.System.Data.DataColumn
        
        Private column保険料施設2 As Global.System.Data.DataColumn
        
        Private column保険料住宅3 As Global.System.Data.DataColumn
        
        Private column保険料施設3 As Global.System.Data.DataColumn
        
        Private column保険料住宅4 As Global.System.Data.DataColumn
        
        Private column保険料施設4 As Global.System.Data.DataColumn
        
        Private column保険料住宅5 As Global.System.Data.DataColumn
        
        Private column保険料施設5 As Global.System.Data.DataColumn
        
        Private column保険料住宅6 As Global.System.Data.DataColumn
        
        Private column保険料施設6 As Global.System.Data.DataColumn
        
        Private column保険料住宅7 As Global.System.Data.DataColumn
        
        Private column保険料施設7 As Global.System.Data.DataColumn
        
        Private column保険料住宅8 As Global.System.Data.DataColumn
        
        Private column保険料施設8 As Global.System.Data.DataColumn
        
        Private column保険料住宅9 As Global.System.Data.DataColumn
        
        Private column保険料施設9 As Global.System.Data.DataColumn
        
        Private column保険料住宅10 As Global.System.Data.DataColumn
        
        Private column保険料施設10 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Pair 11 closes the table at ordinals 25 and 26.
        ''' </summary>
        Private column保険料住宅11 As Global.System.Data.DataColumn
        
        Private column保険料施設11 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Friend constructor: names the table "TABLE4" and builds its 27 columns and key in
        ''' InitClass.
        ''' </summary>
        Friend Sub New()
            MyBase.New("TABLE4")
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub
        
        ''' <summary>
        ''' Counts the entries in Rows, deleted but unaccepted rows included.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Default indexer. The cast relies on NewRowFromBuilder below, which creates every row of
        ''' this table as a TABLE4Row.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As TABLE4Row
            Get
                Return CType(Me.Rows(index),TABLE4Row)
            End Get
        End Property
        
        ''' <summary>
        ''' The class declares IEnumerable, and this method fulfils it, so For Each over the table
        ''' itself walks Rows in order and yields each row as Object.
        ''' </summary>
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' Builds the 27 columns in ordinal order and then makes Index the primary key. All value
        ''' columns are Double without an expression, so each stores the number it is given.
        ''' </summary>
        Private Sub InitClass()
            ' Integer key column at ordinal 0, written to XML as an element.
            Me.columnIndex = New Global.System.Data.DataColumn("Index", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIndex)
            ' The four 印紙税 columns are added first, so they come right after Index.
            Me.column印紙税1 = New Global.System.Data.DataColumn("印紙税1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column印紙税1)
            Me.column印紙税2 = New Global.System.Data.DataColumn("印紙税2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column印紙税2)
            Me.column印紙税3 = New Global.System.Data.DataColumn("印紙税3", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column印紙税3)
            Me.column印紙税4 = New Global.System.Data.DataColumn("印紙税4", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column印紙税4)
            ' From here the 住宅 and 施設 columns of each pair are added one after the other, which
            ' gives the alternating ordinals 3 + 2n and 4 + 2n.
            Me.column保険料住宅1 = New Global.System.Data.DataColumn("保険料住宅1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column保険料住宅1)
            Me.column保険料施設1 = New Global.System.Data.DataColumn("保険料施設1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column保険料施設1)
            Me.column保険料住宅2 = New Global.System.Data.DataColumn("保険料住宅2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column保険料住宅2)
            Me.column保険料施設2 = New Global.System.Data.DataColumn("保険料施設2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column保険料施設2)
            Me.column保険料住宅3 = New Global.System.Data.DataColumn("保険料住宅3", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column保険料住宅3)
            Me.column保険料施設3 = New Global.System.Data.DataColumn("保険料施設3", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column保険料施設3)
            Me.column保険料住宅4 = New Global.System.Data.DataColumn("保険料住宅4", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column保険料住宅4)
            Me.column保険料施設4 = New Global.System.Data.DataColumn("保険料施設4", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column保険料施設4)
            Me.column保険料住宅5 = New Global.System.Data.DataColumn("保険料住宅5", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column保険料住宅5)
            Me.column保険料施設5 = New Global.System.Data.DataColumn("保険料施設5", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column保険料施設5)
            Me.column保険料住宅6 = New Global.System.Data.DataColumn("保険料住宅6", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column保険料住宅6)
            Me.column保険料施設6 = New Global.System.Data.DataColumn("保険料施設6", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column保険料施設6)
            Me.column保険料住宅7 = New Global.System.Data.DataColumn("保険料住宅7", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column保険料住宅7)
            Me.column保険料施設7 = New Global.System.Data.DataColumn("保険料施設7", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column保険料施設7)
            Me.column保険料住宅8 = New Global.System.Data.DataColumn("保険料住宅8", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column保険料住宅8)
            Me.column保険料施設8 = New Global.System.Data.DataColumn("保険料施設8", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column保険料施設8)
            Me.column保険料住宅9 = New Global.System.Data.DataColumn("保険料住宅9", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column保険料住宅9)
            Me.column保険料施設9 = New Global.System.Data.DataColumn("保険料施設9", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column保険料施設9)
            Me.column保険料住宅10 = New Global.System.Data.DataColumn("保険料住宅10", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column保険料住宅10)
            Me.column保険料施設10 = New Global.System.Data.DataColumn("保険料施設10", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column保険料施設10)
            Me.column保険料住宅11 = New Global.System.Data.DataColumn("保険料住宅11", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column保険料住宅11)
            ' The last column added, ordinal 26.
            Me.column保険料施設11 = New Global.System.Data.DataColumn("保険料施設11", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column保険料施設11)
            ' Marks Index as the primary key, so each TABLE4 row needs its own Index and lookups
            ' by key work. A duplicate Index throws when constraints are enforced.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnIndex}, True))
            ' Rows with a DBNull Index are refused when added to the table.
            Me.columnIndex.AllowDBNull = False
            ' Restates the uniqueness the primary key already imposes.
            Me.columnIndex.Unique = True
        End Sub
        
        ''' <summary>
        ''' Lets the base table produce TABLE4Row objects for every row it creates.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TABLE4Row(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base table the row type, so arrays of rows it builds are TABLE4Row arrays.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TABLE4Row)
        End Function
        
    End Class
    
    Partial Public Class TABLE4Row
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Friend constructor that takes the builder the table supplies. Rows are therefore
        ''' obtained from the table, through NewRow, and not created directly by outside code.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    
    Partial Public Class TABLE5DataTable
        Inherits Global.System.Data.DataTable
        
        ''' <summary>
        ''' Typed row events for TABLE5. Handlers receive a TABLE5RowChangeEvent carrying a
        ''' TABLE5Row.
        ''' </summary>
        Public Event TABLE5RowChanged As TABLE5RowChangeEventHandler
        
        Public Event TABLE5RowChanging As TABLE5RowChangeEventHandler
        
        Public Event TABLE5RowDeleted As TABLE5RowChangeEventHandler
        
        Public Event TABLE5RowDeleting As TABLE5RowChangeEventHandler
        
        ''' <summary>
        ''' Index column object, exposed by IndexColumn.
        ''' </summary>
        Private columnIndex As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Pairs 1 to 10 each hold 摘要n and 金額n.
        ''' </summary>
        Private column摘要1 As Global.System.Data.DataColumn
        
        Private column金額1 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Pair 2; the 摘要 and 金額 stems repeat up to suffix 10.
        ''' </summary>
        Private column摘要2 As Global.System.Data.DataColumn
        
        Private column金額2 As Global.System.Data.DataColumn
        
        Private column摘要3 As Global.System.Data.DataColumn
        
        Private column金額3 As Global.System.Data.DataColumn
        
        Private column摘要4 As Global.System.Data.DataColumn
        
        Private column金額4 As Global.System.Data.DataColumn
        
        Private column摘要5 As Global.System.Data.DataColumn
        
        Private column金額5 As Global.System.Data.DataColumn
        
        Private column摘要6 As Global.System.Data.DataColumn
        
        Private column金額6 As Global.System.Data.DataColumn
        
        Private column摘要7 As Global.System.Data.DataColumn
        
        Private column金額7 As Global.System.Data.DataColumn
        
        Private column摘要8 As Global.System.Data.DataColumn
        
        Private column金額8 As Global.System.Data.DataColumn
        
        Private column摘要9 As Global.System.Data.DataColumn
        
        Private column金額9 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Pair 10, the last group without a 出費項目 field.
        ''' </summary>
        Private column摘要10 As Global.System.Data.DataColumn
        
        Private column金額10 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Groups 11 to 14 add a 出費項目 field ahead of 摘要 and 金額, so these four groups have three
        ''' fields while groups 1 to 10 have two.
        ''' </summary>
        Private column出費項目11 As Global.System.Data.DataColumn
        
        Private column摘要11 As Global.System.Data.DataColumn
        
        Private column金額11 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Group 12, laid out like group 11: 出費項目, 摘要 and 金額.
        ''' </summary>
        Private column出費項目12 As Global.System.Data.DataColumn
        
        Private column摘要12 As Global.System.Data.DataColumn
        
        Private column金額12 As Global.System.Data.DataColumn
        
        Private column出費項目13 As Global.System.Data.DataColumn
        
        Private column摘要13 As Global.System.Data.DataColumn
        
        Private column金額13 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Group 14, the last group in TABLE5.
        ''' </summary>
        Private column出費項目14 As Global.System.Data.DataColumn
        
        Private column摘要14 As Global.System.Data.DataColumn
        
        Private column金額14 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Friend constructor; names the table "TABLE5" and runs its InitClass within BeginInit and
        ''' EndInit.
        ''' </summary>
        Friend Sub New()
            MyBase.New("TABLE5")
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub
        
        ''' <summary>
        ''' Counts the entries in Rows, including deleted rows not yet accepted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Friend accessor for the Index column object.
        ''' </summary>
        Friend ReadOnly Property IndexColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIndex
            End Get
        End Property
        
        ''' <summary>
        ''' Accessors for pairs 1 to 10 follow, 摘要n then 金額n for each number.
        ''' </summary>
        Friend ReadOnly Property 摘要1Column() As Global.System.Data.DataColumn
            Get
                Return Me.column摘要1
            End Get
        End Property
        
        Friend ReadOnly Property 金額1Column() As Global.System.Data.DataColumn
            Get
                Return Me.column金額1
            End Get
        End Property
        
        Friend ReadOnly Property 摘要2Column() As Global.System.Data.DataColumn
            Get
                Return Me.column摘要2
            End Get
        End Property
        
        Friend ReadOnly Property 金額2Column() As Global.System.Data.DataColumn
            Get
                Return Me.column金額2
            End Get
        End Property
        
        Friend ReadOnly Property 摘要3Column() As Global.System.Data.DataColumn
            Get
                Return Me.column摘要3
            End Get
        End Property
        
        Friend ReadOnly Property 金額3Column() As Global.System.Data.DataColumn
            Get
                Return Me.column金額3
            End Get
        End Property
        
        Friend ReadOnly Property 摘要4Column() As Global.System.Data.DataColumn
            Get
                Return Me.column摘要4
            End Get
        End Property
        
        Friend ReadOnly Property 金額4Column() As Global.System.Data.DataColumn
            Get
                Return Me.column金額4
            End Get
        End Property
        
        Friend ReadOnly Property 摘要5Column() As Global.System.Data.DataColumn
            Get
                Return Me.column摘要5
            End Get
        End Property
        
        Friend ReadOnly Property 金額5Column() As Global.System.Data.DataColumn
            Get
                Return Me.column金額5
            End Get
        End Property
        
        Friend ReadOnly Property 摘要6Column() As Global.System.Data.DataColumn
            Get
                Return Me.column摘要6
            End Get
        End Property
        
        Friend ReadOnly Property 金額6Column() As Global.System.Data.DataColumn
            Get
                Return Me.column金額6
            End Get
        End Property
        
        Friend ReadOnly Property 摘要7Column() As Global.System.Data.DataColumn
            Get
                Return Me.column摘要7
            End Get
        End Property
        
        Friend ReadOnly Property 金額7Column() As Global.System.Data.DataColumn
            Get
                Return Me.column金額7
            End Get
        End Property
        
        Friend ReadOnly Property 摘要8Column() As Global.System.Data.DataColumn
            Get
                Return Me.column摘要8
            End Get
        End Property
        
        Friend ReadOnly Property 金額8Column() As Global.System.Data.DataColumn
            Get
                Return Me.column金額8
            End Get
        End Property
        
        Friend ReadOnly Property 摘要9Column() As Global.System.Data.DataColumn
            Get
                Return Me.column摘要9
            End Get
        End Property
        
        Friend ReadOnly Property 金額9Column() As Global.System.Data.DataColumn
            Get
                Return Me.column金額9
            End Get
        End Property
        
        Friend ReadOnly Property 摘要10Column() As Global.System.Data.DataColumn
            Get
                Return Me.column摘要10
            End Get
        End Property
        
        Friend ReadOnly Property 金額10Column() As Global.System.Data.DataColumn
            Get
                Return Me.column金額10
            End Get
        End Property
        
        ''' <summary>
        ''' Accessors for groups 11 to 14 start here. Each group returns its 出費項目, 摘要 and 金額 columns
        ''' in that order.
        ''' </summary>
        Friend ReadOnly Property 出費項目11Column() As Global.System.Data.DataColumn
            Get
                Return Me.column出費項目11
            End Get
        End Property
        
        Friend ReadOnly Property 摘要11Column() As Global.System.Data.DataColumn
            Get
                Return Me.column摘要11
            End Get
        End Property
        
        Friend ReadOnly Property 金額11Column() As Global.System.Data.DataColumn
            Get
                Return Me.column金額11
            End Get
        End Property
        
        Friend ReadOnly Property 出費項目12Column() As Global.System.Data.DataColumn
            Get
                Return Me.column出費項目12
            End Get
        End Property
        
        Friend ReadOnly Property 摘要12Column() As Global.System.Data.DataColumn
            Get
                Return Me.column摘要12
            End Get
        End Property
        
        Friend ReadOnly Property 金額12Column() As Global.System.Data.DataColumn
            Get
                Return Me.column金額12
            End Get
        End Property
        
        Friend ReadOnly Property 出費項目13Column() As Global.System.Data.DataColumn
            Get
                Return Me.column出費項目13
            End Get
        End Property
        
        Friend ReadOnly Property 摘要13Column() As Global.System.Data.DataColumn
            Get
                Return Me.column摘要13
            End Get
        End Property
        
        Friend ReadOnly Property 金額13Column() As Global.System.Data.DataColumn
            Get
                Return Me.column金額13
            End Get
        End Property
        
        ''' <summary>
        ''' Group 14's accessors, the last of TABLE5.
        ''' </summary>
        Friend ReadOnly Property 出費項目14Column() As Global.System.Data.DataColumn
            Get
                Return Me.column出費項目14
            End Get
        End Property
        
        Friend ReadOnly Property 摘要14Column() As Global.System.Data.DataColumn
            Get
                Return Me.column摘要14
            End Get
        End Property
        
        Friend ReadOnly Property 金額14Column() As Global.System.Data.DataColumn
            Get
                Return Me.column金額14
            End Get
        End Property
        
        ''' <summary>
        ''' Default indexer returning the row at that position as TABLE5Row; an out-of-range index
        ''' throws.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As TABLE5Row
            Get
                Return CType(Me.Rows(index),TABLE5Row)
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the Rows enumerator, which yields rows as Object in row order.
        ''' </summary>
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
    End Class
    
    ''' <summary>
    ''' Handler signature shared by the four TABLE5 typed events.
    ''' </summary>
    Public Delegate Sub TABLE5RowChangeEventHandler(ByVal sender As Object, ByVal e As TABLE5RowChangeEvent)
    
    ''' <summary>
    ''' Read-only event data for TABLE5 rows.
    ''' </summary>
    Public Class TABLE5RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TABLE5Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores the row and the action as given, without validation.
        ''' </summary>
        Public Sub New(ByVal row As TABLE5Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Returns the TABLE5Row the event refers to.
        ''' </summary>
        Public ReadOnly Property Row() As TABLE5Row
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the DataRowAction that caused the event.
        ''' </summary>
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    Partial Public Class TABLE6DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Primary-key column of TABLE6, per InitClass below.
        ''' </summary>
        Private columnIndex As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' 返済年 is a Short, at ordinal 1. It is followed by three Double columns (住宅金利1, 住宅金利2,
        ''' 施設金利) and two more Short columns (住宅返済年, 施設返済年), seven columns in all.
        ''' </summary>
        Private column返済年 As Global.System.Data.DataColumn
        
        Private column住宅金利1 As Global.System.Data.DataColumn
        
        Private column住宅金利2 As Global.System.Data.DataColumn
        
        Private column施設金利 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The two Short columns at ordinals 5 and 6.
        ''' </summary>
        Private column住宅返済年 As Global.System.Data.DataColumn
        
        Private column施設返済年 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Friend constructor: names the table "TABLE6" and builds its seven columns.
        ''' </summary>
        Friend Sub New()
            MyBase.New("TABLE6")
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub
        
        ''' <summary>
        ''' Counts the entries in Rows, deleted but unaccepted rows included.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Default indexer; TABLE6Row is the type NewRowFromBuilder below creates.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As TABLE6Row
            Get
                Return CType(Me.Rows(index),TABLE6Row)
            End Get
        End Property
        
        ''' <summary>
        ''' Fulfils the IEnumerable the class declares, so For Each can run directly over the table.
        ''' </summary>
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' Adds the seven columns in ordinal order, then makes Index the primary key.
        ''' </summary>
        Private Sub InitClass()
            Me.columnIndex = New Global.System.Data.DataColumn("Index", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIndex)
            ' Short column, so a value outside −32768 to 32767 is refused on assignment.
            Me.column返済年 = New Global.System.Data.DataColumn("返済年", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column返済年)
            ' Double columns without an expression; each stores the value it is given.
            Me.column住宅金利1 = New Global.System.Data.DataColumn("住宅金利1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column住宅金利1)
            Me.column住宅金利2 = New Global.System.Data.DataColumn("住宅金利2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column住宅金利2)
            Me.column施設金利 = New Global.System.Data.DataColumn("施設金利", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column施設金利)
            ' The other two Short columns, with the same range as 返済年.
            Me.column住宅返済年 = New Global.System.Data.DataColumn("住宅返済年", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column住宅返済年)
            Me.column施設返済年 = New Global.System.Data.DataColumn("施設返済年", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column施設返済年)
            ' Index becomes the primary key, so TABLE6 rows need distinct Index values.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnIndex}, True))
            ' A DBNull Index is refused when a row is added.
            Me.columnIndex.AllowDBNull = False
            ' Same uniqueness the primary key already carries.
            Me.columnIndex.Unique = True
        End Sub
        
        ''' <summary>
        ''' Makes every row of this table a TABLE6Row, so the indexer cast succeeds.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TABLE6Row(builder)
        End Function
        
        ''' <summary>
        ''' Row type the base table uses when it builds row arrays.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TABLE6Row)
        End Function
        
    End Class
    
    Partial Public Class TABLE6Row
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Friend constructor taking the builder the table supplies; rows come from the table's
        ''' NewRow.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    
    Partial Public Class TABLE7DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Primary-key column of TABLE7.
        ''' </summary>
        Private columnIndex As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Three pairs of Double columns, an 評価額 followed by a 税率, for 土地, 住宅 and 施設, at ordinals 1
        ''' to 6.
        ''' </summary>
        Private column土地評価額 As Global.System.Data.DataColumn
        
        Private column土地税率 As Global.System.Data.DataColumn
        
        Private column住宅評価額 As Global.System.Data.DataColumn
        
        Private column住宅税率 As Global.System.Data.DataColumn
        
        Private column施設評価額 As Global.System.Data.DataColumn
        
        Private column施設税率 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' 戸数 is the only Short column here, at ordinal 7. The three Double columns after it fill
        ''' ordinals 8 to 10, eleven columns in all.
        ''' </summary>
        Private column戸数 As Global.System.Data.DataColumn
        
        Private column控除額 As Global.System.Data.DataColumn
        
        Private column住宅取得税率 As Global.System.Data.DataColumn
        
        Private column施設取得税率 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Friend constructor: names the table "TABLE7" and builds its eleven columns.
        ''' </summary>
        Friend Sub New()
            MyBase.New("TABLE7")
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub
        
        ''' <summary>
        ''' Counts the entries in Rows, including deleted but unaccepted rows.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Default indexer returning TABLE7Row; the cast relies on NewRowFromBuilder below.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As TABLE7Row
            Get
                Return CType(Me.Rows(index),TABLE7Row)
            End Get
        End Property
        
        ''' <summary>
        ''' Fulfils IEnumerable, so the table can be the target of For Each.
        ''' </summary>
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' Adds the eleven columns in ordinal order, then the Index primary key.
        ''' </summary>
        Private Sub InitClass()
            Me.columnIndex = New Global.System.Data.DataColumn("Index", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIndex)
            ' Each 評価額 column is added directly before its 税率 column, so a pair sits at adjacent
            ' ordinals; 土地 takes 1 and 2.
            Me.column土地評価額 = New Global.System.Data.DataColumn("土地評価額", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column土地評価額)
            Me.column土地税率 = New Global.System.Data.DataColumn("土地税率", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column土地税率)
            Me.column住宅評価額 = New Global.System.Data.DataColumn("住宅評価額", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column住宅評価額)
            Me.column住宅税率 = New Global.System.Data.DataColumn("住宅税率", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column住宅税率)
            Me.column施設評価額 = New Global.System.Data.DataColumn("施設評価額", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column施設評価額)
            Me.column施設税率 = New Global.System.Data.DataColumn("施設税率", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column施設税率)
            ' Short column: values above 32767 or below −32768 are refused.
            Me.column戸数 = New Global.System.Data.DataColumn("戸数", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column戸数)
            ' The last three columns are Double, at ordinals 8 to 10.
            Me.column控除額 = New Global.System.Data.DataColumn("控除額", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column控除額)
            Me.column住宅取得税率 = New Global.System.Data.DataColumn("住宅取得税率", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column住宅取得税率)
            Me.column施設取得税率 = New Global.System.Data.DataColumn("施設取得税率", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column施設取得税率)
            ' Primary key on Index; duplicate Index values are refused while constraints are
            ' enforced.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnIndex}, True))
            ' A DBNull Index is refused when a row is added.
            Me.columnIndex.AllowDBNull = False
            ' Repeats the uniqueness the primary key gives.
            Me.columnIndex.Unique = True
        End Sub
        
        ''' <summary>
        ''' Makes every row of this table a TABLE7Row.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TABLE7Row(builder)
        End Function
        
        ''' <summary>
        ''' Row type the base table uses when it builds row arrays.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TABLE7Row)
        End Function
        
    End Class
    
    Partial Public Class TABLE7Row
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Friend constructor; rows are obtained through the table rather than built directly.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    
    Partial Public Class TABLE8DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Primary-key column of TABLE8.
        ''' </summary>
        Private columnIndex As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Two blocks of the same shape, A and B. Each has seven Double 算式 columns followed by a
        ''' String 備考, so A takes ordinals 1 to 8 and B takes 9 to 16.
        ''' </summary>
        Private column算式A1 As Global.System.Data.DataColumn
        
        Private column算式A2 As Global.System.Data.DataColumn
        
        Private column算式A3 As Global.System.Data.DataColumn
        
        Private column算式A4 As Global.System.Data.DataColumn
        
        Private column算式A5 As Global.System.Data.DataColumn
        
        Private column算式A6 As Global.System.Data.DataColumn
        
        Private column算式A7 As Global.System.Data.DataColumn
        
        Private column備考A As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Block B starts at ordinal 9, right after 備考A.
        ''' </summary>
        Private column算式B1 As Global.System.Data.DataColumn
        
        Private column算式B2 As Global.System.Data.DataColumn
        
        Private column算式B3 As Global.System.Data.DataColumn
        
        Private column算式B4 As Global.System.Data.DataColumn
        
        Private column算式B5 As Global.System.Data.DataColumn
        
        Private column算式B6 As Global.System.Data.DataColumn
        
        Private column算式B7 As Global.System.Data.DataColumn
        
        Private column備考B As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Two trailing columns: the Double 管理係数 at ordinal 17 and the Short 計上 at 18, nineteen
        ''' columns in all.
        ''' </summary>
        Private column管理係数 As Global.System.Data.DataColumn
        
        Private column計上 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Friend constructor: names the table "TABLE8" and builds its nineteen columns.
        ''' </summary>
        Friend Sub New()
            MyBase.New("TABLE8")
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub
        
        ''' <summary>
        ''' Counts the entries in Rows, deleted but unaccepted rows included.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Default indexer; rows are TABLE8Row because of NewRowFromBuilder below.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As TABLE8Row
            Get
                Return CType(Me.Rows(index),TABLE8Row)
            End Get
        End Property
        
        ''' <summary>
        ''' Fulfils the IEnumerable the class declares, allowing For Each over the table.
        ''' </summary>
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' Adds block A, block B and the two trailing columns in ordinal order, then makes Index
        ''' the primary key.
        ''' </summary>
        Private Sub InitClass()
            Me.columnIndex = New Global.System.Data.DataColumn("Index", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIndex)
            ' 算式A1 to 算式A7 are added one after another at ordinals 1 to 7, and 備考A follows at 8.
            Me.column算式A1 = New Global.System.Data.DataColumn("算式A1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column算式A1)
            Me.column算式A2 = New Global.System.Data.DataColumn("算式A2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column算式A2)
            Me.column算式A3 = New Global.System.Data.DataColumn("算式A3", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column算式A3)
            Me.column算式A4 = New Global.System.Data.DataColumn("算式A4", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column算式A4)
            Me.column算式A5 = New Global.System.Data.DataColumn("算式A5", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column算式A5)
            Me.column算式A6 = New Global.System.Data.DataColumn("算式A6", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column算式A6)
            Me.column算式A7 = New Global.System.Data.DataColumn("算式A7", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column算式A7)
            ' String column that closes block A.
            Me.column備考A = New Global.System.Data.DataColumn("備考A", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column備考A)
            ' Block B repeats block A's layout eight ordinals later: 算式Bn sits at 8 + n.
            Me.column算式B1 = New Global.System.Data.DataColumn("算式B1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column算式B1)
            Me.column算式B2 = New Global.System.Data.DataColumn("算式B2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column算式B2)
            Me.column算式B3 = New Global.System.Data.DataColumn("算式B3", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column算式B3)
            Me.column算式B4 = New Global.System.Data.DataColumn("算式B4", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column算式B4)
            Me.column算式B5 = New Global.System.Data.DataColumn("算式B5", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column算式B5)
            Me.column算式B6 = New Global.System.Data.DataColumn("算式B6", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column算式B6)
            Me.column算式B7 = New Global.System.Data.DataColumn("算式B7", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column算式B7)
            Me.column備考B = New Global.System.Data.DataColumn("備考B", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column備考B)
            Me.column管理係数 = New Global.System.Data.DataColumn("管理係数", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column管理係数)
            ' Short column, so values outside −32768 to 32767 are refused.
            Me.column計上 = New Global.System.Data.DataColumn("計上", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column計上)
            ' Primary key on Index, so TABLE8 rows need distinct Index values.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnIndex}, True))
            ' A DBNull Index is refused when a row is added.
            Me.columnIndex.AllowDBNull = False
            ' Same uniqueness the primary key already carries.
            Me.columnIndex.Unique = True
        End Sub
        
        ''' <summary>
        ''' Makes every row of this table a TABLE8Row.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TABLE8Row(builder)
        End Function
        
        ''' <summary>
        ''' Row type the base table uses for row arrays.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TABLE8Row)
        End Function
        
    End Class
    
    Partial Public Class TABLE8Row
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Friend constructor; only the table creates TABLE8Row objects, through its row builder.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    
    Partial Public Class TABLE9DataTable
        Inherits Global.System.Data.DataTable
        
        ''' <summary>
        ''' Friend constructor: names the table "TABLE9", the last table the DataSet adds, and
        ''' builds it inside BeginInit and EndInit.
        ''' </summary>
        Friend Sub New()
            MyBase.New("TABLE9")
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub
        
        ''' <summary>
        ''' Counts the entries in Rows, deleted but unaccepted rows included.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Friend accessor for the Index column object.
        ''' </summary>
        Friend ReadOnly Property IndexColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIndex
            End Get
        End Property
        
        ''' <summary>
        ''' Accessors for the 住宅, 施設 and 駐車場 fields follow. Each returns the column object of the
        ''' same name, for use with the row indexer.
        ''' </summary>
        Friend ReadOnly Property 住宅家賃Column() As Global.System.Data.DataColumn
            Get
                Return Me.column住宅家賃
            End Get
        End Property
        
        Friend ReadOnly Property 住宅敷金Column() As Global.System.Data.DataColumn
            Get
                Return Me.column住宅敷金
            End Get
        End Property
        
        Friend ReadOnly Property 住宅礼金Column() As Global.System.Data.DataColumn
            Get
                Return Me.column住宅礼金
            End Get
        End Property
        
        Friend ReadOnly Property 施設賃貸料Column() As Global.System.Data.DataColumn
            Get
                Return Me.column施設賃貸料
            End Get
        End Property
        
        Friend ReadOnly Property 施設敷金Column() As Global.System.Data.DataColumn
            Get
                Return Me.column施設敷金
            End Get
        End Property
        
        Friend ReadOnly Property 施設権利金Column() As Global.System.Data.DataColumn
            Get
                Return Me.column施設権利金
            End Get
        End Property
        
        Friend ReadOnly Property 駐車場賃貸料Column() As Global.System.Data.DataColumn
            Get
                Return Me.column駐車場賃貸料
            End Get
        End Property
        
        Friend ReadOnly Property 駐車場敷金Column() As Global.System.Data.DataColumn
            Get
                Return Me.column駐車場敷金
            End Get
        End Property
        
        ''' <summary>
        ''' Three 割賦金 accessors: two for 住宅, numbered 1 and 2, and one for 施設.
        ''' </summary>
        Friend ReadOnly Property 住宅割賦金1Column() As Global.System.Data.DataColumn
            Get
                Return Me.column住宅割賦金1
            End Get
        End Property
        
        Friend ReadOnly Property 住宅割賦金2Column() As Global.System.Data.DataColumn
            Get
                Return Me.column住宅割賦金2
            End Get
        End Property
        
        Friend ReadOnly Property 施設割賦金Column() As Global.System.Data.DataColumn
            Get
                Return Me.column施設割賦金
            End Get
        End Property
        
        ''' <summary>
        ''' 公租公課 accessors numbered 1 to 3; each suffix selects its own column.
        ''' </summary>
        Friend ReadOnly Property 公租公課1Column() As Global.System.Data.DataColumn
            Get
                Return Me.column公租公課1
            End Get
        End Property
        
        Friend ReadOnly Property 公租公課2Column() As Global.System.Data.DataColumn
            Get
                Return Me.column公租公課2
            End Get
        End Property
        
        Friend ReadOnly Property 公租公課3Column() As Global.System.Data.DataColumn
            Get
                Return Me.column公租公課3
            End Get
        End Property
        
        ''' <summary>
        ''' 修繕費 accessors numbered 1 to 7, in suffix order.
        ''' </summary>
        Friend ReadOnly Property 修繕費1Column() As Global.System.Data.DataColumn
            Get
                Return Me.column修繕費1
            End Get
        End Property
        
        Friend ReadOnly Property 修繕費2Column() As Global.System.Data.DataColumn
            Get
                Return Me.column修繕費2
            End Get
        End Property
        
        Friend ReadOnly Property 修繕費3Column() As Global.System.Data.DataColumn
            Get
                Return Me.column修繕費3
            End Get
        End Property
        
        Friend ReadOnly Property 修繕費4Column() As Global.System.Data.DataColumn
            Get
                Return Me.column修繕費4
            End Get
        End Property
        
        Friend ReadOnly Property 修繕費5Column() As Global.System.Data.DataColumn
            Get
                Return Me.column修繕費5
            End Get
        End Property
        
        Friend ReadOnly Property 修繕費6Column() As Global.System.Data.DataColumn
            Get
                Return Me.column修繕費6
            End Get
        End Property
        
        Friend ReadOnly Property 修繕費7Column() As Global.System.Data.DataColumn
            Get
                Return Me.column修繕費7
            End Get
        End Property
        
        ''' <summary>
        ''' Three 年数 and 上げ幅 pairs follow, for 住宅, 施設 and 駐車場. Each 年数 accessor comes directly
        ''' before the 上げ幅 accessor of the same prefix.
        ''' </summary>
        Friend ReadOnly Property 住宅年数Column() As Global.System.Data.DataColumn
            Get
                Return Me.column住宅年数
            End Get
        End Property
        
        Friend ReadOnly Property 住宅上げ幅Column() As Global.System.Data.DataColumn
            Get
                Return Me.column住宅上げ幅
            End Get
        End Property
        
        Friend ReadOnly Property 施設年数Column() As Global.System.Data.DataColumn
            Get
                Return Me.column施設年数
            End Get
        End Property
        
        Friend ReadOnly Property 施設上げ幅Column() As Global.System.Data.DataColumn
            Get
                Return Me.column施設上げ幅
            End Get
        End Property
        
        Friend ReadOnly Property 駐車場年数Column() As Global.System.Data.DataColumn
            Get
                Return Me.column駐車場年数
            End Get
        End Property
        
        Friend ReadOnly Property 駐車場上げ幅Column() As Global.System.Data.DataColumn
            Get
                Return Me.column駐車場上げ幅
            End Get
        End Property
        
        ''' <summary>
        ''' Default indexer returning the row at that position as TABLE9Row; an out-of-range index
        ''' throws.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As TABLE9Row
            Get
                Return CType(Me.Rows(index),TABLE9Row)
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the Rows enumerator; rows come out as Object, in row order.
        ''' </summary>
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
    End Class
    
    ''' <summary>
    ''' Handler signature for TABLE9 typed events, carrying a TABLE9RowChangeEvent.
    ''' </summary>
    Public Delegate Sub TABLE9RowChangeEventHandler(ByVal sender As Object, ByVal e As TABLE9RowChangeEvent)
    
    ''' <summary>
    ''' Read-only event data for TABLE9 rows, set once by its constructor.
    ''' </summary>
    Public Class TABLE9RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TABLE9Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores the row and the action exactly as passed in.
        ''' </summary>
        Public Sub New(ByVal row As TABLE9Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Returns the TABLE9Row the event concerns.
        ''' </summary>
        Public ReadOnly Property Row() As TABLE9Row
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the DataRowAction that caused the event.
        ''' </summary>
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
End Class
