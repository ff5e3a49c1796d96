Partial Public Class dsManagePlan
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TABLE1DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private Sub InitClass()
            Me.columnIndex = New Global.System.Data.DataColumn("Index", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIndex)
            Me.column住宅形式1 = New Global.System.Data.DataColumn("住宅形式1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column住宅形式1)
            Me.column床面積1 = New Global.System.Data.DataColumn("床面積1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column床面積1)
            Me.column戸数1 = New Global.System.Data.DataColumn("戸数1", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column戸数1)
            Me.column戸当たり家賃1 = New Global.System.Data.DataColumn("戸当たり家賃1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column戸当たり家賃1)
            Me.column備考1 = New Global.System.Data.DataColumn("備考1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column備考1)
            Me.column住宅形式2 = New Global.System.Data.DataColumn("住宅形式2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column住宅形式2)
            Me.column床面積2 = New Global.System.Data.DataColumn("床面積2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column床面積2)
            Me.column戸数2 = New Global.System.Data.DataColumn("戸数2", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column戸数2)
            Me.column戸当たり家賃2 = New Global.System.Data.DataColumn("戸当たり家賃2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column戸当たり家賃2)
            Me.column備考2 = New Global.System.Data.DataColumn("備考2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column備考2)
            Me.column住宅形式3 = New Global.System.Data.DataColumn("住宅形式3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column住宅形式3)
            Me.column床面積3 = New Global.System.Data.DataColumn("床面積3", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column床面積3)
            Me.column戸数3 = New Global.System.Data.DataColumn("戸数3", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column戸数3)
            Me.column戸当たり家賃3 = New Global.System.Data.DataColumn("戸当たり家賃3", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column戸当たり家賃3)
            Me.column備考3 = New Global.System.Data.DataColumn("備考3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column備考3)
            Me.column住宅形式4 = New Global.System.Data.DataColumn("住宅形式4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column住宅形式4)
            Me.column床面積4 = New Global.System.Data.DataColumn("床面積4", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column床面積4)
            Me.column戸数4 = New Global.System.Data.DataColumn("戸数4", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column戸数4)
            Me.column戸当たり家賃4 = New Global.System.Data.DataColumn("戸当たり家賃4", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column戸当たり家賃4)
            Me.column備考4 = New Global.System.Data.DataColumn("備考4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column備考4)
            Me.column住宅形式5 = New Global.System.Data.DataColumn("住宅形式5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column住宅形式5)
            Me.column床面積5 = New Global.System.Data.DataColumn("床面積5", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column床面積5)
            Me.column戸数5 = New Global.System.Data.DataColumn("戸数5", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column戸数5)
            Me.column戸当たり家賃5 = New Global.System.Data.DataColumn("戸当たり家賃5", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column戸当たり家賃5)
            Me.column備考5 = New Global.System.Data.DataColumn("備考5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column備考5)
            Me.column住宅形式6 = New Global.System.Data.DataColumn("住宅形式6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column住宅形式6)
            Me.column床面積6 = New Global.System.Data.DataColumn("床面積6", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column床面積6)
            Me.column戸数6 = New Global.System.Data.DataColumn("戸数6", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column戸数6)
            Me.column戸当たり家賃6 = New Global.System.Data.DataColumn("戸当たり家賃6", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column戸当たり家賃6)
            Me.column備考6 = New Global.System.Data.DataColumn("備考6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column備考6)
            Me.column住宅形式7 = New Global.System.Data.DataColumn("住宅形式7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column住宅形式7)
            Me.column床面積7 = New Global.System.Data.DataColumn("床面積7", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column床面積7)
            Me.column戸数7 = New Global.System.Data.DataColumn("戸数7", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column戸数7)
            Me.column戸当たり家賃7 = New Global.System.Data.DataColumn("戸当たり家賃7", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column戸当たり家賃7)
            Me.column備考7 = New Global.System.Data.DataColumn("備考7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column備考7)
            Me.column敷金係数 = New Global.System.Data.DataColumn("敷金係数", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column敷金係数)
            Me.column礼金係数 = New Global.System.Data.DataColumn("礼金係数", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column礼金係数)
            Me.column家賃計上 = New Global.System.Data.DataColumn("家賃計上", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column家賃計上)
            Me.column家賃収入管理係数 = New Global.System.Data.DataColumn("家賃収入管理係数", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column家賃収入管理係数)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnIndex}, True))
            Me.columnIndex.AllowDBNull = False
            Me.columnIndex.Unique = True
        End Sub
        
        Public Function NewTABLE1Row() As TABLE1Row
            Return CType(Me.NewRow,TABLE1Row)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TABLE1Row(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TABLE1Row)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent TABLE1RowChanged(Me, New TABLE1RowChangeEvent(CType(e.Row,TABLE1Row), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent TABLE1RowChanging(Me, New TABLE1RowChangeEvent(CType(e.Row,TABLE1Row), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent TABLE1RowDeleted(Me, New TABLE1RowChangeEvent(CType(e.Row,TABLE1Row), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent TABLE1RowDeleting(Me, New TABLE1RowChangeEvent(CType(e.Row,TABLE1Row), e.Action))
        End Sub
        
        Public Sub RemoveTABLE1Row(ByVal row As TABLE1Row)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class TABLE1Row
        Inherits Global.System.Data.DataRow
        
        Private tableTABLE1 As TABLE1DataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTABLE1 = CType(Me.Table,TABLE1DataTable)
        End Sub
        
        Public Property Index() As Integer
            Get
                Return CType(Me(Me.tableTABLE1.IndexColumn),Integer)
            End Get
            Set
                Me(Me.tableTABLE1.IndexColumn) = value
            End Set
        End Property
        
        Public Property 住宅形式1() As String
            Get
                Try 
                    Return CType(Me(Me.tableTABLE1.住宅形式1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTABLE1.住宅形式1Column) = value
            End Set
        End Property
        
        Public Property 床面積1() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTABLE1.床面積1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTABLE1.床面積1Column) = value
            End Set
        End Property
        
        Public Property 戸数1() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTABLE1.戸数1Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTABLE1.戸数1Column) = value
            End Set
        End Property
        
        Public Property 戸当たり家賃1() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTABLE1.戸当たり家賃1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTABLE1.戸当たり家賃1Column) = value
            End Set
        End Property
        
        Public Property 備考1() As String
            Get
                Try 
                    Return CType(Me(Me.tableTABLE1.備考1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTABLE1.備考1Column) = value
            End Set
        End Property
        
        Public Property 住宅形式2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTABLE1.住宅形式2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTABLE1.住宅形式2Column) = value
            End Set
        End Property
        
        Public Property 床面積2() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTABLE1.床面積2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTABLE1.床面積2Column) = value
            End Set
        End Property
        
        Public Property 戸数2() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTABLE1.戸数2Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTABLE1.戸数2Column) = value
            End Set
        End Property
        
        Public Property 戸当たり家賃2() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTABLE1.戸当たり家賃2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTABLE1.戸当たり家賃2Column) = value
            End Set
        End Property
        
        Public Property 備考2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTABLE1.備考2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTABLE1.備考2Column) = value
            End Set
        End Property
        
        Public Property 住宅形式3() As String
            Get
                Try 
                    Return CType(Me(Me.tableTABLE1.住宅形式3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTABLE1.住宅形式3Column) = value
            End Set
        End Property
        
        Public Property 床面積3() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTABLE1.床面積3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTABLE1.床面積3Column) = value
            End Set
        End Property
        
        Public Property 戸数3() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTABLE1.戸数3Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTABLE1.戸数3Column) = value
            End Set
        End Property
        
        Public Property 戸当たり家賃3() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTABLE1.戸当たり家賃3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTABLE1.戸当たり家賃3Column) = value
            End Set
        End Property
        
        Public Property 備考3() As String
            Get
                Try 
                    Return CType(Me(Me.tableTABLE1.備考3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTABLE1.備考3Column) = value
            End Set
        End Property
        
        Public Property 住宅形式4() As String
            Get
                Try 
                    Return CType(Me(Me.tableTABLE1.住宅形式4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTABLE1.住宅形式4Column) = value
            End Set
        End Property
        
        Public Property 床面積4() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTABLE1.床面積4Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTABLE1.床面積4Column) = value
            End Set
        End Property
        
        Public Property 戸数4() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTABLE1.戸数4Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTABLE1.戸数4Column) = value
            End Set
        End Property
        
        Public Property 戸当たり家賃4() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTABLE1.戸当たり家賃4Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTABLE1.戸当たり家賃4Column) = value
            End Set
        End Property
        
        Public Property 備考4() As String
            Get
                Try 
                    Return CType(Me(Me.tableTABLE1.備考4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTABLE1.備考4Column) = value
            End Set
        End Property
        
        Public Property 住宅形式5() As String
            Get
                Try 
                    Return CType(Me(Me.tableTABLE1.住宅形式5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTABLE1.住宅形式5Column) = value
            End Set
        End Property
        
        Public Property 床面積5() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTABLE1.床面積5Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTABLE1.床面積5Column) = value
            End Set
        End Property
        
        Public Property 戸数5() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTABLE1.戸数5Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTABLE1.戸数5Column) = value
            End Set
        End Property
        
        Public Property 戸当たり家賃5() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTABLE1.戸当たり家賃5Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTABLE1.戸当たり家賃5Column) = value
            End Set
        End Property
        
        Public Property 備考5() As String
            Get
                Try 
                    Return CType(Me(Me.tableTABLE1.備考5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTABLE1.備考5Column) = value
            End Set
        End Property
        
        Public Property 住宅形式6() As String
            Get
                Try 
                    Return CType(Me(Me.tableTABLE1.住宅形式6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTABLE1.住宅形式6Column) = value
            End Set
        End Property
        
        Public Property 床面積6() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTABLE1.床面積6Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTABLE1.床面積6Column) = value
            End Set
        End Property
        
        Public Property 戸数6() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTABLE1.戸数6Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTABLE1.戸数6Column) = value
            End Set
        End Property
        
        Public Property 戸当たり家賃6() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTABLE1.戸当たり家賃6Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTABLE1.戸当たり家賃6Column) = value
            End Set
        End Property
        
        Public Property 備考6() As String
            Get
                Try 
                    Return CType(Me(Me.tableTABLE1.備考6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTABLE1.備考6Column) = value
            End Set
        End Property
        
        Public Property 住宅形式7() As String
            Get
                Try 
                    Return CType(Me(Me.tableTABLE1.住宅形式7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTABLE1.住宅形式7Column) = value
            End Set
        End Property
        
        Public Property 床面積7() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTABLE1.床面積7Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTABLE1.床面積7Column) = value
            End Set
        End Property
        
        Public Property 戸数7() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTABLE1.戸数7Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTABLE1.戸数7Column) = value
            End Set
        End Property
        
        Public Property 戸当たり家賃7() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTABLE1.戸当たり家賃7Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTABLE1.戸当たり家賃7Column) = value
            End Set
        End Property
        
        Public Property 備考7() As String
            Get
                Try 
                    Return CType(Me(Me.tableTABLE1.備考7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableTABLE1.備考7Column) = value
            End Set
        End Property
        
    End Class
    
End Class
