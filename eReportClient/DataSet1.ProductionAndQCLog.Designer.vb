Option Strict Off
Option Explicit On

Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Public Delegate Sub tblXMLProductionRowChangeEventHandler(ByVal sender As Object, ByVal e As tblXMLProductionRowChangeEvent)
    
    Partial Public Class tblXMLProductionDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnPrimaryKey As Global.System.Data.DataColumn
        
        Private columnForeignKey As Global.System.Data.DataColumn
        
        Private columnProdType As Global.System.Data.DataColumn
        
        Private columnProdBeginInventory As Global.System.Data.DataColumn
        
        Private columnProdEndInventory As Global.System.Data.DataColumn
        
        Private columnProdUnits As Global.System.Data.DataColumn
        
        Private columnProdQuantity As Global.System.Data.DataColumn
        
        Private columnProdMaxDailyQuantity As Global.System.Data.DataColumn
        
        Private columnProdDaysProducing As Global.System.Data.DataColumn
        
        Private columnProdDailyAvg As Global.System.Data.DataColumn
        
        Private columnProdReceipts As Global.System.Data.DataColumn
        
        Private columnProdCumulative As Global.System.Data.DataColumn
        
        Private columnProdSource As Global.System.Data.DataColumn
        
        Private columnProdOGRatio As Global.System.Data.DataColumn
        
        Private columnProdLastDate As Global.System.Data.DataColumn
        
        Private columnProdOverUnderVolume As Global.System.Data.DataColumn
        
        Private columnProdDescription As Global.System.Data.DataColumn
        
        Private columnProdComment As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New("tblXMLProduction")
            Me.InitClass
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub
        
        Friend ReadOnly Property PrimaryKeyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrimaryKey
            End Get
        End Property
        
        Friend ReadOnly Property ForeignKeyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnForeignKey
            End Get
        End Property
        
        Friend ReadOnly Property ProdTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProdType
            End Get
        End Property
        
        Friend ReadOnly Property ProdBeginInventoryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProdBeginInventory
            End Get
        End Property
        
        Friend ReadOnly Property ProdEndInventoryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProdEndInventory
            End Get
        End Property
        
        Friend ReadOnly Property ProdUnitsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProdUnits
            End Get
        End Property
        
        Friend ReadOnly Property ProdQuantityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProdQuantity
            End Get
        End Property
        
        Friend ReadOnly Property ProdMaxDailyQuantityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProdMaxDailyQuantity
            End Get
        End Property
        
        Friend ReadOnly Property ProdDaysProducingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProdDaysProducing
            End Get
        End Property
        
        Friend ReadOnly Property ProdDailyAvgColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProdDailyAvg
            End Get
        End Property
        
        Friend ReadOnly Property ProdReceiptsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProdReceipts
            End Get
        End Property
        
        Friend ReadOnly Property ProdCumulativeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProdCumulative
            End Get
        End Property
        
        Friend ReadOnly Property ProdSourceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProdSource
            End Get
        End Property
        
        Friend ReadOnly Property ProdOGRatioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProdOGRatio
            End Get
        End Property
        
        Friend ReadOnly Property ProdLastDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProdLastDate
            End Get
        End Property
        
        Friend ReadOnly Property ProdOverUnderVolumeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProdOverUnderVolume
            End Get
        End Property
        
        Friend ReadOnly Property ProdDescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProdDescription
            End Get
        End Property
        
        Friend ReadOnly Property ProdCommentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProdComment
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblXMLProductionRow
            Get
                Return CType(Me.Rows(index),tblXMLProductionRow)
            End Get
        End Property
        
        Public Event tblXMLProductionRowChanging As tblXMLProductionRowChangeEventHandler
        
        Public Event tblXMLProductionRowDeleting As tblXMLProductionRowChangeEventHandler
        
        Public Event tblXMLProductionRowDeleted As tblXMLProductionRowChangeEventHandler
        
        Public Event tblXMLProductionRowChanged As tblXMLProductionRowChangeEventHandler
        
        Public Overloads Sub AddtblXMLProductionRow(ByVal row As tblXMLProductionRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Overloads Function AddtblXMLProductionRow( _
                    ByVal parenttblXMLFacilityRowBytblXMLFacilitytblXMLProduction As tblXMLFacilityRow,  _
                    ByVal ProdType As String,  _
                    ByVal ProdBeginInventory As Integer,  _
                    ByVal ProdEndInventory As Integer,  _
                    ByVal ProdUnits As String,  _
                    ByVal ProdQuantity As Integer,  _
                    ByVal ProdMaxDailyQuantity As Integer,  _
                    ByVal ProdDaysProducing As Integer,  _
                    ByVal ProdDailyAvg As Integer,  _
                    ByVal ProdReceipts As Integer,  _
                    ByVal ProdCumulative As Integer,  _
                    ByVal ProdSource As String,  _
                    ByVal ProdOGRatio As Integer,  _
                    ByVal ProdLastDate As Date,  _
                    ByVal ProdOverUnderVolume As Integer,  _
                    ByVal ProdDescription As String,  _
                    ByVal ProdComment As String) As tblXMLProductionRow
            Dim rowtblXMLProductionRow As tblXMLProductionRow = CType(Me.NewRow,tblXMLProductionRow)
            rowtblXMLProductionRow.ItemArray = New Object() {Nothing, parenttblXMLFacilityRowBytblXMLFacilitytblXMLProduction(0), ProdType, ProdBeginInventory, ProdEndInventory, ProdUnits, ProdQuantity, ProdMaxDailyQuantity, ProdDaysProducing, ProdDailyAvg, ProdReceipts, ProdCumulative, ProdSource, ProdOGRatio, ProdLastDate, ProdOverUnderVolume, ProdDescription, ProdComment}
            Me.Rows.Add(rowtblXMLProductionRow)
            Return rowtblXMLProductionRow
        End Function
        
        Public Function FindByPrimaryKey(ByVal PrimaryKey As Integer) As tblXMLProductionRow
            Return CType(Me.Rows.Find(New Object() {PrimaryKey}),tblXMLProductionRow)
        End Function
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblXMLProductionDataTable = CType(MyBase.Clone,tblXMLProductionDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblXMLProductionDataTable
        End Function
        
        Friend Sub InitVars()
            Me.columnPrimaryKey = MyBase.Columns("PrimaryKey")
            Me.columnForeignKey = MyBase.Columns("ForeignKey")
            Me.columnProdType = MyBase.Columns("ProdType")
            Me.columnProdBeginInventory = MyBase.Columns("ProdBeginInventory")
            Me.columnProdEndInventory = MyBase.Columns("ProdEndInventory")
            Me.columnProdUnits = MyBase.Columns("ProdUnits")
            Me.columnProdQuantity = MyBase.Columns("ProdQuantity")
            Me.columnProdMaxDailyQuantity = MyBase.Columns("ProdMaxDailyQuantity")
            Me.columnProdDaysProducing = MyBase.Columns("ProdDaysProducing")
            Me.columnProdDailyAvg = MyBase.Columns("ProdDailyAvg")
            Me.columnProdReceipts = MyBase.Columns("ProdReceipts")
            Me.columnProdCumulative = MyBase.Columns("ProdCumulative")
            Me.columnProdSource = MyBase.Columns("ProdSource")
            Me.columnProdOGRatio = MyBase.Columns("ProdOGRatio")
            Me.columnProdLastDate = MyBase.Columns("ProdLastDate")
            Me.columnProdOverUnderVolume = MyBase.Columns("ProdOverUnderVolume")
            Me.columnProdDescription = MyBase.Columns("ProdDescription")
            Me.columnProdComment = MyBase.Columns("ProdComment")
        End Sub
        
        Private Sub InitClass()
            Me.columnPrimaryKey = New Global.System.Data.DataColumn("PrimaryKey", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrimaryKey)
            Me.columnForeignKey = New Global.System.Data.DataColumn("ForeignKey", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForeignKey)
            Me.columnProdType = New Global.System.Data.DataColumn("ProdType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProdType)
            Me.columnProdBeginInventory = New Global.System.Data.DataColumn("ProdBeginInventory", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProdBeginInventory)
            Me.columnProdEndInventory = New Global.System.Data.DataColumn("ProdEndInventory", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProdEndInventory)
            Me.columnProdUnits = New Global.System.Data.DataColumn("ProdUnits", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProdUnits)
            Me.columnProdQuantity = New Global.System.Data.DataColumn("ProdQuantity", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProdQuantity)
            Me.columnProdMaxDailyQuantity = New Global.System.Data.DataColumn("ProdMaxDailyQuantity", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProdMaxDailyQuantity)
            Me.columnProdDaysProducing = New Global.System.Data.DataColumn("ProdDaysProducing", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProdDaysProducing)
            Me.columnProdDailyAvg = New Global.System.Data.DataColumn("ProdDailyAvg", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProdDailyAvg)
            Me.columnProdReceipts = New Global.System.Data.DataColumn("ProdReceipts", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProdReceipts)
            Me.columnProdCumulative = New Global.System.Data.DataColumn("ProdCumulative", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProdCumulative)
            Me.columnProdSource = New Global.System.Data.DataColumn("ProdSource", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProdSource)
            Me.columnProdOGRatio = New Global.System.Data.DataColumn("ProdOGRatio", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProdOGRatio)
            Me.columnProdLastDate = New Global.System.Data.DataColumn("ProdLastDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProdLastDate)
            Me.columnProdOverUnderVolume = New Global.System.Data.DataColumn("ProdOverUnderVolume", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProdOverUnderVolume)
            Me.columnProdDescription = New Global.System.Data.DataColumn("ProdDescription", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProdDescription)
            Me.columnProdComment = New Global.System.Data.DataColumn("ProdComment", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProdComment)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnPrimaryKey}, true))
            Me.columnPrimaryKey.AutoIncrement = true
            Me.columnPrimaryKey.AutoIncrementSeed = 1
            Me.columnPrimaryKey.AllowDBNull = false
            Me.columnPrimaryKey.ReadOnly = true
            Me.columnPrimaryKey.Unique = true
        End Sub
        
        Public Function NewtblXMLProductionRow() As tblXMLProductionRow
            Return CType(Me.NewRow,tblXMLProductionRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblXMLProductionRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblXMLProductionRow)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblXMLProductionRowChanged(Me, New tblXMLProductionRowChangeEvent(CType(e.Row,tblXMLProductionRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblXMLProductionRowChanging(Me, New tblXMLProductionRowChangeEvent(CType(e.Row,tblXMLProductionRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblXMLProductionRowDeleted(Me, New tblXMLProductionRowChangeEvent(CType(e.Row,tblXMLProductionRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblXMLProductionRowDeleting(Me, New tblXMLProductionRowChangeEvent(CType(e.Row,tblXMLProductionRow), e.Action))
        End Sub
        
        Public Sub RemovetblXMLProductionRow(ByVal row As tblXMLProductionRow)
            Me.Rows.Remove(row)
        End Sub
    End Class
    
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class tblXMLProductionRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblXMLProduction As tblXMLProductionDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblXMLProduction = CType(Me.Table,tblXMLProductionDataTable)
        End Sub
        
        Public Property PrimaryKey() As Integer
            Get
                Return CType(Me(Me.tabletblXMLProduction.PrimaryKeyColumn),Integer)
            End Get
            Set
                Me(Me.tabletblXMLProduction.PrimaryKeyColumn) = value
            End Set
        End Property
        
        Public Property ForeignKey() As Integer
            Get
                Try
                    Return CType(Me(Me.tabletblXMLProduction.ForeignKeyColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblXMLProduction.ForeignKeyColumn) = value
            End Set
        End Property
        
        Public Property ProdType() As String
            Get
                Try
                    Return CType(Me(Me.tabletblXMLProduction.ProdTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblXMLProduction.ProdTypeColumn) = value
            End Set
        End Property
        
        Public Property ProdBeginInventory() As Integer
            Get
                Try
                    Return CType(Me(Me.tabletblXMLProduction.ProdBeginInventoryColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblXMLProduction.ProdBeginInventoryColumn) = value
            End Set
        End Property
        
        Public Property ProdEndInventory() As Integer
            Get
                Try
                    Return CType(Me(Me.tabletblXMLProduction.ProdEndInventoryColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblXMLProduction.ProdEndInventoryColumn) = value
            End Set
        End Property
        
        Public Property ProdUnits() As String
            Get
                Try
                    Return CType(Me(Me.tabletblXMLProduction.ProdUnitsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblXMLProduction.ProdUnitsColumn) = value
            End Set
        End Property
        
        Public Property ProdQuantity() As Integer
            Get
                Try
                    Return CType(Me(Me.tabletblXMLProduction.ProdQuantityColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblXMLProduction.ProdQuantityColumn) = value
            End Set
        End Property
        
        Public Property ProdMaxDailyQuantity() As Integer
            Get
                Try
                    Return CType(Me(Me.tabletblXMLProduction.ProdMaxDailyQuantityColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblXMLProduction.ProdMaxDailyQuantityColumn) = value
            End Set
        End Property
        
        Public Property ProdDaysProducing() As Integer
            Get
                Try
                    Return CType(Me(Me.tabletblXMLProduction.ProdDaysProducingColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblXMLProduction.ProdDaysProducingColumn) = value
            End Set
        End Property
        
        Public Property ProdDailyAvg() As Integer
            Get
                Try
                    Return CType(Me(Me.tabletblXMLProduction.ProdDailyAvgColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblXMLProduction.ProdDailyAvgColumn) = value
            End Set
        End Property
        
        Public Property ProdReceipts() As Integer
            Get
                Try
                    Return CType(Me(Me.tabletblXMLProduction.ProdReceiptsColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblXMLProduction.ProdReceiptsColumn) = value
            End Set
        End Property
        
        Public Property ProdCumulative() As Integer
            Get
                Try
                    Return CType(Me(Me.tabletblXMLProduction.ProdCumulativeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblXMLProduction.ProdCumulativeColumn) = value
            End Set
        End Property
        
        Public Property ProdSource() As String
            Get
                Try
                    Return CType(Me(Me.tabletblXMLProduction.ProdSourceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblXMLProduction.ProdSourceColumn) = value
            End Set
        End Property
        
        Public Property ProdOGRatio() As Integer
            Get
                Try
                    Return CType(Me(Me.tabletblXMLProduction.ProdOGRatioColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblXMLProduction.ProdOGRatioColumn) = value
            End Set
        End Property
        
        Public Property ProdLastDate() As Date
            Get
                Try
                    Return CType(Me(Me.tabletblXMLProduction.ProdLastDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblXMLProduction.ProdLastDateColumn) = value
            End Set
        End Property
        
        Public Property ProdOverUnderVolume() As Integer
            Get
                Try
                    Return CType(Me(Me.tabletblXMLProduction.ProdOverUnderVolumeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblXMLProduction.ProdOverUnderVolumeColumn) = value
            End Set
        End Property
        
        Public Property ProdDescription() As String
            Get
                Try
                    Return CType(Me(Me.tabletblXMLProduction.ProdDescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblXMLProduction.ProdDescriptionColumn) = value
            End Set
        End Property
        
        Public Property ProdComment() As String
            Get
                Try
                    Return CType(Me(Me.tabletblXMLProduction.ProdCommentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblXMLProduction.ProdCommentColumn) = value
            End Set
        End Property
        
        Public Property tblXMLFacilityRow() As tblXMLFacilityRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("tblXMLFacilitytblXMLProduction")),tblXMLFacilityRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("tblXMLFacilitytblXMLProduction"))
            End Set
        End Property
        
        Public Function IsForeignKeyNull() As Boolean
            Return Me.IsNull(Me.tabletblXMLProduction.ForeignKeyColumn)
        End Function
        
        Public Sub SetForeignKeyNull()
            Me(Me.tabletblXMLProduction.ForeignKeyColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsProdTypeNull() As Boolean
            Return Me.IsNull(Me.tabletblXMLProduction.ProdTypeColumn)
        End Function
        
        Public Sub SetProdTypeNull()
            Me(Me.tabletblXMLProduction.ProdTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsProdBeginInventoryNull() As Boolean
            Return Me.IsNull(Me.tabletblXMLProduction.ProdBeginInventoryColumn)
        End Function
        
        Public Sub SetProdBeginInventoryNull()
            Me(Me.tabletblXMLProduction.ProdBeginInventoryColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsProdEndInventoryNull() As Boolean
            Return Me.IsNull(Me.tabletblXMLProduction.ProdEndInventoryColumn)
        End Function
        
        Public Sub SetProdEndInventoryNull()
            Me(Me.tabletblXMLProduction.ProdEndInventoryColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsProdUnitsNull() As Boolean
            Return Me.IsNull(Me.tabletblXMLProduction.ProdUnitsColumn)
        End Function
        
        Public Sub SetProdUnitsNull()
            Me(Me.tabletblXMLProduction.ProdUnitsColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsProdQuantityNull() As Boolean
            Return Me.IsNull(Me.tabletblXMLProduction.ProdQuantityColumn)
        End Function
        
        Public Sub SetProdQuantityNull()
            Me(Me.tabletblXMLProduction.ProdQuantityColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsProdMaxDailyQuantityNull() As Boolean
            Return Me.IsNull(Me.tabletblXMLProduction.ProdMaxDailyQuantityColumn)
        End Function
        
        Public Sub SetProdMaxDailyQuantityNull()
            Me(Me.tabletblXMLProduction.ProdMaxDailyQuantityColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsProdDaysProducingNull() As Boolean
            Return Me.IsNull(Me.tabletblXMLProduction.ProdDaysProducingColumn)
        End Function
        
        Public Sub SetProdDaysProducingNull()
            Me(Me.tabletblXMLProduction.ProdDaysProducingColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsProdDailyAvgNull() As Boolean
            Return Me.IsNull(Me.tabletblXMLProduction.ProdDailyAvgColumn)
        End Function
        
        Public Sub SetProdDailyAvgNull()
            Me(Me.tabletblXMLProduction.ProdDailyAvgColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsProdReceiptsNull() As Boolean
            Return Me.IsNull(Me.tabletblXMLProduction.ProdReceiptsColumn)
        End Function
        
        Public Sub SetProdReceiptsNull()
            Me(Me.tabletblXMLProduction.ProdReceiptsColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsProdCumulativeNull() As Boolean
            Return Me.IsNull(Me.tabletblXMLProduction.ProdCumulativeColumn)
        End Function
        
        Public Sub SetProdCumulativeNull()
            Me(Me.tabletblXMLProduction.ProdCumulativeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsProdSourceNull() As Boolean
            Return Me.IsNull(Me.tabletblXMLProduction.ProdSourceColumn)
        End Function
        
        Public Sub SetProdSourceNull()
            Me(Me.tabletblXMLProduction.ProdSourceColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsProdOGRatioNull() As Boolean
            Return Me.IsNull(Me.tabletblXMLProduction.ProdOGRatioColumn)
        End Function
        
        Public Sub SetProdOGRatioNull()
            Me(Me.tabletblXMLProduction.ProdOGRatioColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsProdLastDateNull() As Boolean
            Return Me.IsNull(Me.tabletblXMLProduction.ProdLastDateColumn)
        End Function
        
        Public Sub SetProdLastDateNull()
            Me(Me.tabletblXMLProduction.ProdLastDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsProdOverUnderVolumeNull() As Boolean
            Return Me.IsNull(Me.tabletblXMLProduction.ProdOverUnderVolumeColumn)
        End Function
        
        Public Sub SetProdOverUnderVolumeNull()
            Me(Me.tabletblXMLProduction.ProdOverUnderVolumeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsProdDescriptionNull() As Boolean
            Return Me.IsNull(Me.tabletblXMLProduction.ProdDescriptionColumn)
        End Function
        
        Public Sub SetProdDescriptionNull()
            Me(Me.tabletblXMLProduction.ProdDescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsProdCommentNull() As Boolean
            Return Me.IsNull(Me.tabletblXMLProduction.ProdCommentColumn)
        End Function
        
        Public Sub SetProdCommentNull()
            Me(Me.tabletblXMLProduction.ProdCommentColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function GettblXMLDispositionRows() As tblXMLDispositionRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("tblXMLProductiontblXMLDisposition")),tblXMLDispositionRow())
        End Function
    End Class
    
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class tblXMLProductionRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tblXMLProductionRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As tblXMLProductionRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As tblXMLProductionRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    Public Delegate Sub tblQCLogRowChangeEventHandler(ByVal sender As Object, ByVal e As tblQCLogRowChangeEvent)
    
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class tblQCLogDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Public Event tblQCLogRowChanged As tblQCLogRowChangeEventHandler
        
        Public Event tblQCLogRowDeleting As tblQCLogRowChangeEventHandler
        
        Public Event tblQCLogRowDeleted As tblQCLogRowChangeEventHandler
        
        Public Event tblQCLogRowChanging As tblQCLogRowChangeEventHandler
        
        Private columnErrID As Global.System.Data.DataColumn
        
        Private columnFileID As Global.System.Data.DataColumn
        
        Private columnQCGroup As Global.System.Data.DataColumn
        
        Private columnQCMsg As Global.System.Data.DataColumn
        
        Private columnQCSeverity As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New("tblQCLog")
            Me.InitClass
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub
        
        Friend ReadOnly Property ErrIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnErrID
            End Get
        End Property
        
        Friend ReadOnly Property FileIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFileID
            End Get
        End Property
        
        Friend ReadOnly Property QCGroupColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQCGroup
            End Get
        End Property
        
        Friend ReadOnly Property QCMsgColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQCMsg
            End Get
        End Property
        
        Friend ReadOnly Property QCSeverityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQCSeverity
            End Get
        End Property
        
        Public Overloads Sub AddtblQCLogRow(ByVal row As tblQCLogRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblQCLogDataTable = CType(MyBase.Clone,tblQCLogDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblQCLogDataTable
        End Function
        
        Friend Sub InitVars()
            Me.columnErrID = MyBase.Columns("ErrID")
            Me.columnFileID = MyBase.Columns("FileID")
            Me.columnQCGroup = MyBase.Columns("QCGroup")
            Me.columnQCMsg = MyBase.Columns("QCMsg")
            Me.columnQCSeverity = MyBase.Columns("QCSeverity")
        End Sub
        
        Private Sub InitClass()
            Me.columnErrID = New Global.System.Data.DataColumn("ErrID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnErrID)
            Me.columnFileID = New Global.System.Data.DataColumn("FileID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFileID)
            Me.columnQCGroup = New Global.System.Data.DataColumn("QCGroup", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQCGroup)
            Me.columnQCMsg = New Global.System.Data.DataColumn("QCMsg", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQCMsg)
            Me.columnQCSeverity = New Global.System.Data.DataColumn("QCSeverity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQCSeverity)
        End Sub
        
        Public Function NewtblQCLogRow() As tblQCLogRow
            Return CType(Me.NewRow,tblQCLogRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblQCLogRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblQCLogRow)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblQCLogRowChanged(Me, New tblQCLogRowChangeEvent(CType(e.Row,tblQCLogRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblQCLogRowChanging(Me, New tblQCLogRowChangeEvent(CType(e.Row,tblQCLogRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblQCLogRowDeleted(Me, New tblQCLogRowChangeEvent(CType(e.Row,tblQCLogRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblQCLogRowDeleting(Me, New tblQCLogRowChangeEvent(CType(e.Row,tblQCLogRow), e.Action))
        End Sub
    End Class
    
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class tblQCLogRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblQCLog As tblQCLogDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblQCLog = CType(Me.Table,tblQCLogDataTable)
        End Sub
    End Class
    
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class tblQCLogRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tblQCLogRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As tblQCLogRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As tblQCLogRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
End Class
