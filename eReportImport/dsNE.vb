Option Strict Off
Option Explicit On

'''<summary>
'''The operator database's six tables, typed, in the column order of FrmImport's SELECT commands.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Diagnostics.DebuggerStepThrough()>  _
Partial Public Class dsNE
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' The six table fields are assigned once in InitClass, and each table is also registered in
    ''' Tables, so the typed properties below and a lookup such as Tables("Company") return the same
    ''' instance.
    ''' </summary>
    Private tableCompany As CompanyDataTable
    
    ''' <summary>
    ''' Rows here have the single-column key Lease, and neither relation built in InitClass touches
    ''' this table, so it stands alone with no parent or child navigation.
    ''' </summary>
    Private tableProduction As ProductionDataTable
    
    ''' <summary>
    ''' Parent side of the DisposalDisposalActivity relation: its WellID column is matched by value
    ''' against DisposalActivity.WellID when child rows are looked up.
    ''' </summary>
    Private tableDisposal As DisposalDataTable
    
    ''' <summary>
    ''' Child side of DisposalDisposalActivity; a Disposal row can have any number of these rows,
    ''' because the child key is WellID plus InjDate, not WellID alone.
    ''' </summary>
    Private tableDisposalActivity As DisposalActivityDataTable
    
    ''' <summary>
    ''' Parent side of InjectionInjectionWells, joined through the Integer ProjectID column.
    ''' </summary>
    Private tableInjection As InjectionDataTable
    
    ''' <summary>
    ''' Child side of InjectionInjectionWells; its key pairs ProjectID with WellID, so one project
    ''' can list many wells but each well only once per project.
    ''' </summary>
    Private tableInjectionWells As InjectionWellsDataTable
    
    ''' <summary>
    ''' Built with createConstraints False, so the relation adds no ForeignKeyConstraint: a
    ''' DisposalActivity row whose WellID has no Disposal row is still accepted, and deleting or
    ''' rekeying a Disposal row leaves its activity rows in place.
    ''' </summary>
    Private relationDisposalDisposalActivity As Global.System.Data.DataRelation
    
    ''' <summary>
    ''' Also built without constraints, so InjectionWells rows whose ProjectID matches no Injection
    ''' row are accepted, and no delete or key change on an Injection row cascades to its wells.
    ''' </summary>
    Private relationInjectionInjectionWells As Global.System.Data.DataRelation
    
    ''' <summary>
    ''' Builds the whole schema during construction, so a new dsNE already holds all six empty
    ''' tables and both relations when New returns.
    ''' </summary>
    Public Sub New()
        MyBase.New
        ' Every typed table property returns Nothing until InitClass has assigned the fields, so
        ' this call has to stay inside the constructor.
        Me.InitClass
    End Sub
    
    ''' <summary>
    ''' Browsable(False) keeps the table out of property grids, and Content visibility makes a
    ''' designer serialize the table's contents rather than a reference to it; the same pair is
    ''' repeated on each table property.
    ''' </summary>
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Company() As CompanyDataTable
        Get
            ' Returns the instance made in InitClass; there is no setter, so callers fill or clear
            ' this table rather than replace it.
            Return Me.tableCompany
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Production() As ProductionDataTable
        Get
            ' Returns the Production table, whose rows are addressed by Lease through its primary
            ' key, for example Production.Rows.Find(lease).
            Return Me.tableProduction
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Disposal() As DisposalDataTable
        Get
            ' Returns the Disposal table; DisposalActivity rows for one of its rows are reached
            ' through the DisposalDisposalActivity relation by GetChildRows with that relation's
            ' name.
            Return Me.tableDisposal
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DisposalActivity() As DisposalActivityDataTable
        Get
            ' Returns the DisposalActivity table; since its key covers WellID and InjDate,
            ' Rows.Find for it needs both values, in that order.
            Return Me.tableDisposalActivity
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Injection() As InjectionDataTable
        Get
            ' Returns the Injection table, keyed by the Integer ProjectID alone.
            Return Me.tableInjection
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property InjectionWells() As InjectionWellsDataTable
        Get
            ' Returns the InjectionWells table; Rows.Find for it takes ProjectID and then WellID,
            ' the order of its composite key.
            Return Me.tableInjectionWells
        End Get
    End Property
    
    ''' <summary>
    ''' Sets dataset-wide options first, then creates and registers the six tables, and only then
    ''' the two relations, because a relation can only be added once the tables holding its columns
    ''' belong to this DataSet.
    ''' </summary>
    Private Sub InitClass()
        ' DataSetName becomes the root element name when the data is written as XML.
        Me.DataSetName = "dsNE"
        Me.Prefix = ""
        ' Namespace and the empty Prefix are written into the XML produced by WriteXml and
        ' WriteXmlSchema; each table added below keeps this namespace unless it is given its own.
        Me.Namespace = "http://www.tempuri.org/dsNE.xsd"
        ' Fixing the locale to en-US makes string comparisons for keys, sorting and Select use
        ' that culture whatever the machine's culture is.
        Me.Locale = New Global.System.Globalization.CultureInfo("en-US")
        ' Key comparisons ignore case: adding CompanyID "ab-1" after "AB-1" is treated as a
        ' duplicate, and a WellID of "w1" matches "W1" when the relations look up child rows.
        Me.CaseSensitive = false
        ' With constraints enforced, each Rows.Add and each edit of a key column is checked at
        ' once, so a duplicate or null key throws at the row that causes it instead of when the
        ' load ends.
        Me.EnforceConstraints = true
        ' Each table is constructed before it is added; because its own CaseSensitive and Locale
        ' were never set, it follows the values set above once it joins Tables.
        Me.tableCompany = New CompanyDataTable()
        Me.Tables.Add(Me.tableCompany)
        Me.tableProduction = New ProductionDataTable()
        Me.Tables.Add(Me.tableProduction)
        ' Disposal and DisposalActivity both have to be in Tables before the first relation is
        ' added, which is why all table additions come before any relation.
        Me.tableDisposal = New DisposalDataTable()
        Me.Tables.Add(Me.tableDisposal)
        Me.tableDisposalActivity = New DisposalActivityDataTable()
        Me.Tables.Add(Me.tableDisposalActivity)
        Me.tableInjection = New InjectionDataTable()
        Me.Tables.Add(Me.tableInjection)
        Me.tableInjectionWells = New InjectionWellsDataTable()
        Me.Tables.Add(Me.tableInjectionWells)
        ' Links Disposal.WellID (parent) to DisposalActivity.WellID (child), both String columns;
        ' with the final False no constraint is created, so the relation only serves GetChildRows
        ' and GetParentRow, which returns Nothing for an activity row with WellID "W9" when no
        ' Disposal row has "W9".
        Me.relationDisposalDisposalActivity = New Global.System.Data.DataRelation("DisposalDisposalActivity", New Global.System.Data.DataColumn() {Me.tableDisposal.WellIDColumn}, New Global.System.Data.DataColumn() {Me.tableDisposalActivity.WellIDColumn}, false)
        ' Registering the relation under the name DisposalDisposalActivity is what lets rows call
        ' GetChildRows("DisposalDisposalActivity").
        Me.Relations.Add(Me.relationDisposalDisposalActivity)
        ' Links Injection.ProjectID to InjectionWells.ProjectID; both columns are Integer, and
        ' DataRelation rejects parent and child columns of different types, so changing one
        ' column's type requires changing the other.
        Me.relationInjectionInjectionWells = New Global.System.Data.DataRelation("InjectionInjectionWells", New Global.System.Data.DataColumn() {Me.tableInjection.ProjectIDColumn}, New Global.System.Data.DataColumn() {Me.tableInjectionWells.ProjectIDColumn}, false)
        ' Registered under the name InjectionInjectionWells for GetChildRows and GetParentRow
        ' lookups.
        Me.Relations.Add(Me.relationInjectionInjectionWells)
    End Sub
    
    ''' <summary>
    ''' Signature shared by the four typed Company events; the sender is the CompanyDataTable that
    ''' raised the event.
    ''' </summary>
    Public Delegate Sub CompanyRowChangeEventHandler(ByVal sender As Object, ByVal e As CompanyRowChangeEvent)
    
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class CompanyDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' CompanyID is the table's primary key and cannot hold DBNull, as set up in InitClass.
        ''' </summary>
        Private columnCompanyID As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' ReportPeriod is a String that may be DBNull; no typed null helpers exist for it on
        ''' CompanyRow.
        ''' </summary>
        Private columnReportPeriod As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New("Company")
            ' InitClass creates the columns and the key, so a table made through this constructor
            ' is ready to accept CompanyRow objects at once.
            Me.InitClass
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings from another table without creating any columns, so every
        ''' column field stays Nothing until InitVars runs after columns exist; the source table
        ''' must belong to a DataSet, since table.DataSet is read on the next lines.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            ' Only copies case sensitivity when the source overrode its DataSet's value, so a
            ' setting that was merely inherited stays inherited here as well.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Cultures are compared by name: if both the table and its DataSet report "en-US", the
            ' locale is left to follow the DataSet.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix, MinimumCapacity and DisplayExpression are copied every time, whether or not
            ' they differ from any DataSet value.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub
        
        ''' <summary>
        ''' Column accessors are Friend, so the row class and the relation set-up in dsNE can use
        ''' them inside the assembly, while outside code reaches columns through Columns by name.
        ''' </summary>
        Friend ReadOnly Property CompanyIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyID
            End Get
        End Property
        
        Friend ReadOnly Property ReportPeriodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReportPeriod
            End Get
        End Property
        
        ''' <summary>
        ''' Default property, so table(0) returns the first row already typed; the index is
        ''' zero-based, is checked by Rows, and rows marked Deleted still occupy their positions.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As CompanyRow
            Get
                ' The cast succeeds because NewRowFromBuilder makes every row of this table a
                ' CompanyRow.
                Return CType(Me.Rows(index),CompanyRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Raised by OnRowChanging below; a handler that throws stops the add or edit that
        ''' triggered it.
        ''' </summary>
        Public Event CompanyRowChanging As CompanyRowChangeEventHandler
        
        Public Event CompanyRowChanged As CompanyRowChangeEventHandler
        
        Public Event CompanyRowDeleting As CompanyRowChangeEventHandler
        
        Public Event CompanyRowDeleted As CompanyRowChangeEventHandler
        
        ''' <summary>
        ''' The row should come from NewCompanyRow on this same table; a row with a null CompanyID
        ''' throws NoNullAllowedException, and one whose CompanyID matches an existing row, ignoring
        ''' case, throws ConstraintException.
        ''' </summary>
        Public Overloads Sub AddCompanyRow(ByVal row As CompanyRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Lets For Each run over the table itself; items arrive as Object and need a cast to
        ''' CompanyRow, and rows whose RowState is Deleted are included but throw if their fields
        ''' are read.
        ''' </summary>
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' Copies the schema, key constraint and settings but no rows; the copy is a
        ''' CompanyDataTable because the base clone creates it through CreateInstance.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CompanyDataTable = CType(MyBase.Clone,CompanyDataTable)
            ' The cloned table holds its own DataColumn objects, so the cached column fields are
            ' rebound by name; without this step, typed row properties on the clone would index
            ' columns belonging to the original table.
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Called by the base class whenever it needs a fresh table of this type, for example
        ''' during Clone.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CompanyDataTable
        End Function
        
        ''' <summary>
        ''' Columns(name) returns Nothing for a name it cannot find, so a column renamed in
        ''' InitClass but not here leaves its field Nothing and makes the matching typed property
        ''' fail.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnCompanyID = MyBase.Columns("CompanyID")
            Me.columnReportPeriod = MyBase.Columns("ReportPeriod")
        End Sub
        
        ''' <summary>
        ''' Column order fixes the ordinal positions: CompanyID is ItemArray(0) and ReportPeriod is
        ''' ItemArray(1).
        ''' </summary>
        Private Sub InitClass()
            ' MappingType.Element writes each value as a child element when the table is
            ' serialized as XML; every column in this DataSet uses it.
            Me.columnCompanyID = New Global.System.Data.DataColumn("CompanyID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompanyID)
            Me.columnReportPeriod = New Global.System.Data.DataColumn("ReportPeriod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReportPeriod)
            ' Passing True makes CompanyID the table's PrimaryKey as well as unique, which is what
            ' enables Rows.Find(companyId).
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCompanyID}, true))
            ' Key columns reject DBNull, so CompanyID has to be set before the row is added.
            Me.columnCompanyID.AllowDBNull = false
        End Sub
        
        ''' <summary>
        ''' Returns a detached row with every column DBNull; it is not part of the table until
        ''' AddCompanyRow or Rows.Add is called, and its CompanyID must be set first.
        ''' </summary>
        Public Function NewCompanyRow() As CompanyRow
            Return CType(Me.NewRow,CompanyRow)
        End Function
        
        ''' <summary>
        ''' The base class builds every row of this table through this factory, including rows from
        ''' NewRow, which is what makes all rows CompanyRow instances.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CompanyRow(builder)
        End Function
        
        ''' <summary>
        ''' Lets the base class create row arrays of the typed element type, so the arrays returned
        ''' by Select hold CompanyRow objects that can be cast as such.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CompanyRow)
        End Function
        
        ''' <summary>
        ''' The base call runs first, so handlers of the untyped RowChanged event see the change
        ''' before CompanyRowChanged handlers; e.Action tells whether the row was added, changed,
        ''' committed or rolled back.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent CompanyRowChanged(Me, New CompanyRowChangeEvent(CType(e.Row,CompanyRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Fires before the proposed values are committed; an exception from either the base
        ''' event's handlers or the typed event's handlers abandons the change.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent CompanyRowChanging(Me, New CompanyRowChangeEvent(CType(e.Row,CompanyRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Raised after Delete; a row that was only Added is removed outright, while other rows
        ''' stay in Rows with RowState Deleted until AcceptChanges.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent CompanyRowDeleted(Me, New CompanyRowChangeEvent(CType(e.Row,CompanyRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Raised before the delete takes effect, so handlers can still read the row's current
        ''' values here.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent CompanyRowDeleting(Me, New CompanyRowChangeEvent(CType(e.Row,CompanyRow), e.Action))
        End Sub
    End Class
    
    ''' <summary>
    ''' Typed view of one Company row; each property reads or writes the underlying DataRow by
    ''' column object.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class CompanyRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Cached at construction so every property can reach the table's column objects without
        ''' casting Me.Table each time.
        ''' </summary>
        Private tableCompany As CompanyDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The cast is safe only because CompanyDataTable.NewRowFromBuilder is the only place
            ' this constructor is called.
            Me.tableCompany = CType(Me.Table,CompanyDataTable)
        End Sub
        
        ''' <summary>
        ''' A row already in the table always has a CompanyID, but on a detached row from
        ''' NewCompanyRow the column is still DBNull and reading it throws StrongTypingException.
        ''' </summary>
        Public Property CompanyID() As String
            Get
                Try
                    Return CType(Me(Me.tableCompany.CompanyIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' Converting DBNull raises InvalidCastException; rethrowing it as
                    ' StrongTypingException keeps the original as the inner exception and tells
                    ' the caller the value was null rather than of the wrong type.
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' On a row already in the table the new value is checked against the key at once:
                ' a CompanyID equal, ignoring case, to another row's throws ConstraintException.
                Me(Me.tableCompany.CompanyIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reading a DBNull ReportPeriod throws StrongTypingException; with no typed helper,
        ''' callers test IsNull("ReportPeriod") first.
        ''' </summary>
        Public Property ReportPeriod() As String
            Get
                Try
                    Return CType(Me(Me.tableCompany.ReportPeriodColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompany.ReportPeriodColumn) = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Argument object for the Company events, pairing the affected row with the action that caused
    ''' the event; both values are fixed when it is constructed.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class CompanyRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As CompanyRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Takes the row and action from the DataRowChangeEventArgs passed to the table's On...
        ''' overrides.
        ''' </summary>
        Public Sub New(ByVal row As CompanyRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' The stored row reference, so handlers work on the row in the table itself.
        ''' </summary>
        Public ReadOnly Property Row() As CompanyRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Tells handlers which kind of change fired the event, such as Add, Change or Delete.
        ''' </summary>
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Signature shared by the four typed Production events.
    ''' </summary>
    Public Delegate Sub ProductionRowChangeEventHandler(ByVal sender As Object, ByVal e As ProductionRowChangeEvent)
    
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class ProductionDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Lease alone is the Production key, so the table holds at most one row per lease,
        ''' comparing without regard to case.
        ''' </summary>
        Private columnLease As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Amended is Boolean and may be DBNull, but ProductionRow has no typed helper to test it.
        ''' </summary>
        Private columnAmended As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The remaining 22 column fields follow the order of InitClass; six of them hold strings
        ''' and the other sixteen hold Integer values.
        ''' </summary>
        Private columnFacilityName As Global.System.Data.DataColumn
        
        Private columnOilWellsSI As Global.System.Data.DataColumn
        
        Private columnOilWellsPR As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The gas counterpart is spelled DayProdGas, not DaysProdGas; InitVars looks columns up by
        ''' these exact strings, so a rename has to change both places.
        ''' </summary>
        Private columnDaysProdOil As Global.System.Data.DataColumn
        
        Private columnBOM_Inv As Global.System.Data.DataColumn
        
        Private columnOilProd As Global.System.Data.DataColumn
        
        Private columnOilPurchaser As Global.System.Data.DataColumn
        
        Private columnOilSold As Global.System.Data.DataColumn
        
        Private columnOilAdj As Global.System.Data.DataColumn
        
        Private columnOilAdjCode As Global.System.Data.DataColumn
        
        Private columnEOM_Inv As Global.System.Data.DataColumn
        
        Private columnWaterProd As Global.System.Data.DataColumn
        
        Private columnWaterDispCode As Global.System.Data.DataColumn
        
        Private columnWaterDispFacNo As Global.System.Data.DataColumn
        
        Private columnGasWellsSI As Global.System.Data.DataColumn
        
        Private columnGasWellsPR As Global.System.Data.DataColumn
        
        Private columnDayProdGas As Global.System.Data.DataColumn
        
        Private columnGasProd As Global.System.Data.DataColumn
        
        Private columnGasSold As Global.System.Data.DataColumn
        
        Private columnGasPurchaser As Global.System.Data.DataColumn
        
        Private columnGasUsed As Global.System.Data.DataColumn
        
        Private columnGasFlared As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Creates the table named Production with its 24 columns and Lease key already in place.
        ''' </summary>
        Public Sub New()
            MyBase.New("Production")
            Me.InitClass
        End Sub
        
        ''' <summary>
        ''' Settings-only constructor like CompanyDataTable's: it adds no columns, and the table
        ''' passed in must belong to a DataSet.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            ' Case sensitivity, locale and namespace are copied only when the source table
            ' overrode its DataSet's values.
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
        
        ''' <summary>
        ''' Each column accessor returns a field that InitClass or InitVars assigned; it is Nothing
        ''' on a table built by the settings-only constructor until InitVars runs.
        ''' </summary>
        Friend ReadOnly Property LeaseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLease
            End Get
        End Property
        
        Friend ReadOnly Property AmendedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmended
            End Get
        End Property
        
        Friend ReadOnly Property FacilityNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFacilityName
            End Get
        End Property
        
        Friend ReadOnly Property OilWellsSIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOilWellsSI
            End Get
        End Property
        
        Friend ReadOnly Property OilWellsPRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOilWellsPR
            End Get
        End Property
        
        ''' <summary>
        ''' DaysProdOilColumn and DayProdGasColumn differ in spelling as well as subject, so code
        ''' that builds column names by pattern will not find both.
        ''' </summary>
        Friend ReadOnly Property DaysProdOilColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDaysProdOil
            End Get
        End Property
        
        Friend ReadOnly Property BOM_InvColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBOM_Inv
            End Get
        End Property
        
        Friend ReadOnly Property OilProdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOilProd
            End Get
        End Property
        
        Friend ReadOnly Property OilPurchaserColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOilPurchaser
            End Get
        End Property
        
        Friend ReadOnly Property OilSoldColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOilSold
            End Get
        End Property
        
        Friend ReadOnly Property OilAdjColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOilAdj
            End Get
        End Property
        
        Friend ReadOnly Property OilAdjCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOilAdjCode
            End Get
        End Property
        
        Friend ReadOnly Property EOM_InvColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEOM_Inv
            End Get
        End Property
        
        Friend ReadOnly Property WaterProdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWaterProd
            End Get
        End Property
        
        Friend ReadOnly Property WaterDispCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWaterDispCode
            End Get
        End Property
        
        Friend ReadOnly Property WaterDispFacNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWaterDispFacNo
            End Get
        End Property
        
        Friend ReadOnly Property GasWellsSIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGasWellsSI
            End Get
        End Property
        
        Friend ReadOnly Property GasWellsPRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGasWellsPR
            End Get
        End Property
        
        Friend ReadOnly Property DayProdGasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDayProdGas
            End Get
        End Property
        
        Friend ReadOnly Property GasProdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGasProd
            End Get
        End Property
        
        Friend ReadOnly Property GasSoldColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGasSold
            End Get
        End Property
        
        Friend ReadOnly Property GasPurchaserColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGasPurchaser
            End Get
        End Property
        
        Friend ReadOnly Property GasUsedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGasUsed
            End Get
        End Property
        
        Friend ReadOnly Property GasFlaredColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGasFlared
            End Get
        End Property
        
        ''' <summary>
        ''' Raised from OnRowChanging after the base class has raised RowChanging; throwing here
        ''' stops the pending change.
        ''' </summary>
        Public Event ProductionRowChanging As ProductionRowChangeEventHandler
        
        Public Event ProductionRowChanged As ProductionRowChangeEventHandler
        
        Public Event ProductionRowDeleting As ProductionRowChangeEventHandler
        
        Public Event ProductionRowDeleted As ProductionRowChangeEventHandler
        
        ''' <summary>
        ''' A second row whose Lease matches an existing one, ignoring case, throws
        ''' ConstraintException here, and a row with no Lease throws NoNullAllowedException.
        ''' </summary>
        Public Overloads Sub AddProductionRow(ByVal row As ProductionRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Enumerates Rows directly, including rows marked Deleted, whose values throw when read.
        ''' </summary>
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' Schema-only copy that keeps the Lease primary key and all 24 columns but no rows.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ProductionDataTable = CType(MyBase.Clone,ProductionDataTable)
            ' Rebinds the 24 cached column fields to the clone's own columns, so typed properties
            ' on rows of the copy read the copy.
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Supplies a typed instance whenever the base class needs a new Production table.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ProductionDataTable
        End Function
        
        ''' <summary>
        ''' Twenty-four lookups by name; each string must match the name given in InitClass, or the
        ''' matching field becomes Nothing.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnLease = MyBase.Columns("Lease")
            Me.columnAmended = MyBase.Columns("Amended")
            Me.columnFacilityName = MyBase.Columns("FacilityName")
            Me.columnOilWellsSI = MyBase.Columns("OilWellsSI")
            Me.columnOilWellsPR = MyBase.Columns("OilWellsPR")
            Me.columnDaysProdOil = MyBase.Columns("DaysProdOil")
            Me.columnBOM_Inv = MyBase.Columns("BOM_Inv")
            Me.columnOilProd = MyBase.Columns("OilProd")
            Me.columnOilPurchaser = MyBase.Columns("OilPurchaser")
            Me.columnOilSold = MyBase.Columns("OilSold")
            Me.columnOilAdj = MyBase.Columns("OilAdj")
            Me.columnOilAdjCode = MyBase.Columns("OilAdjCode")
            Me.columnEOM_Inv = MyBase.Columns("EOM_Inv")
            Me.columnWaterProd = MyBase.Columns("WaterProd")
            Me.columnWaterDispCode = MyBase.Columns("WaterDispCode")
            Me.columnWaterDispFacNo = MyBase.Columns("WaterDispFacNo")
            Me.columnGasWellsSI = MyBase.Columns("GasWellsSI")
            Me.columnGasWellsPR = MyBase.Columns("GasWellsPR")
            Me.columnDayProdGas = MyBase.Columns("DayProdGas")
            Me.columnGasProd = MyBase.Columns("GasProd")
            Me.columnGasSold = MyBase.Columns("GasSold")
            Me.columnGasPurchaser = MyBase.Columns("GasPurchaser")
            Me.columnGasUsed = MyBase.Columns("GasUsed")
            Me.columnGasFlared = MyBase.Columns("GasFlared")
        End Sub
        
        ''' <summary>
        ''' Columns are added in the order that gives their ordinal positions: Lease is
        ''' ItemArray(0), Amended ItemArray(1) and GasFlared ItemArray(23); inserting a column
        ''' shifts every later position.
        ''' </summary>
        Private Sub InitClass()
            Me.columnLease = New Global.System.Data.DataColumn("Lease", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLease)
            ' Amended is the only Boolean column in this table; all quantity and count columns are
            ' Integer.
            Me.columnAmended = New Global.System.Data.DataColumn("Amended", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmended)
            Me.columnFacilityName = New Global.System.Data.DataColumn("FacilityName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFacilityName)
            ' Integer columns hold whole numbers within the Int32 range; a value that cannot be
            ' converted to Int32 is rejected with an ArgumentException when it is assigned.
            Me.columnOilWellsSI = New Global.System.Data.DataColumn("OilWellsSI", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOilWellsSI)
            Me.columnOilWellsPR = New Global.System.Data.DataColumn("OilWellsPR", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOilWellsPR)
            Me.columnDaysProdOil = New Global.System.Data.DataColumn("DaysProdOil", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDaysProdOil)
            Me.columnBOM_Inv = New Global.System.Data.DataColumn("BOM_Inv", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBOM_Inv)
            Me.columnOilProd = New Global.System.Data.DataColumn("OilProd", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOilProd)
            ' OilPurchaser and GasPurchaser are free-form strings, not keys, so nothing checks
            ' them against any other table.
            Me.columnOilPurchaser = New Global.System.Data.DataColumn("OilPurchaser", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOilPurchaser)
            Me.columnOilSold = New Global.System.Data.DataColumn("OilSold", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOilSold)
            Me.columnOilAdj = New Global.System.Data.DataColumn("OilAdj", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOilAdj)
            Me.columnOilAdjCode = New Global.System.Data.DataColumn("OilAdjCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOilAdjCode)
            Me.columnEOM_Inv = New Global.System.Data.DataColumn("EOM_Inv", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEOM_Inv)
            Me.columnWaterProd = New Global.System.Data.DataColumn("WaterProd", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWaterProd)
            Me.columnWaterDispCode = New Global.System.Data.DataColumn("WaterDispCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWaterDispCode)
            Me.columnWaterDispFacNo = New Global.System.Data.DataColumn("WaterDispFacNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWaterDispFacNo)
            Me.columnGasWellsSI = New Global.System.Data.DataColumn("GasWellsSI", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGasWellsSI)
            Me.columnGasWellsPR = New Global.System.Data.DataColumn("GasWellsPR", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGasWellsPR)
            Me.columnDayProdGas = New Global.System.Data.DataColumn("DayProdGas", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDayProdGas)
            Me.columnGasProd = New Global.System.Data.DataColumn("GasProd", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGasProd)
            Me.columnGasSold = New Global.System.Data.DataColumn("GasSold", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGasSold)
            Me.columnGasPurchaser = New Global.System.Data.DataColumn("GasPurchaser", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGasPurchaser)
            Me.columnGasUsed = New Global.System.Data.DataColumn("GasUsed", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGasUsed)
            Me.columnGasFlared = New Global.System.Data.DataColumn("GasFlared", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGasFlared)
            ' True makes Lease the PrimaryKey, which is what Rows.Find(lease) relies on.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnLease}, true))
            ' Besides the key, every other Production column accepts DBNull, which is why most of
            ' them have Is...Null and Set...Null helpers on ProductionRow.
            Me.columnLease.AllowDBNull = false
        End Sub
        
        ''' <summary>
        ''' Returns a detached row with every column DBNull; Lease has to be set before the row is
        ''' added.
        ''' </summary>
        Public Function NewProductionRow() As ProductionRow
            Return CType(Me.NewRow,ProductionRow)
        End Function
        
        ''' <summary>
        ''' Every row of this table is created here, so the casts to ProductionRow elsewhere in the
        ''' code hold.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ProductionRow(builder)
        End Function
        
        ''' <summary>
        ''' Makes arrays built by the base class, such as Select results, typed as ProductionRow.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ProductionRow)
        End Function
        
        ''' <summary>
        ''' Untyped RowChanged handlers run first, then ProductionRowChanged handlers receive the
        ''' same row and action.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent ProductionRowChanged(Me, New ProductionRowChangeEvent(CType(e.Row,ProductionRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Fires before the proposed values are accepted; a handler that throws leaves the row as
        ''' it was.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent ProductionRowChanging(Me, New ProductionRowChangeEvent(CType(e.Row,ProductionRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' After a delete the row may still be in Rows with RowState Deleted, so handlers should
        ''' not read its current values.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent ProductionRowDeleted(Me, New ProductionRowChangeEvent(CType(e.Row,ProductionRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Last point at which the row's values can still be read before it is marked Deleted or
        ''' removed.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent ProductionRowDeleting(Me, New ProductionRowChangeEvent(CType(e.Row,ProductionRow), e.Action))
        End Sub
    End Class
    
    ''' <summary>
    ''' Typed wrapper for a Production row; every Integer and Boolean getter throws
    ''' StrongTypingException on DBNull instead of returning a default.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class ProductionRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Cached typed table, assigned once from Me.Table at construction.
        ''' </summary>
        Private tableProduction As ProductionDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableProduction = CType(Me.Table,ProductionDataTable)
        End Sub
        
        ''' <summary>
        ''' Always set once the row is in the table, because Lease is a non-null key.
        ''' </summary>
        Public Property Lease() As String
            Get
                Try
                    Return CType(Me(Me.tableProduction.LeaseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' On an attached row a Lease equal, ignoring case, to another row's throws
                ' ConstraintException at once, since constraints are enforced.
                Me(Me.tableProduction.LeaseColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' No IsAmendedNull helper exists: a row whose Lease was set but Amended was not throws
        ''' StrongTypingException here, so callers test IsNull("Amended") first.
        ''' </summary>
        Public Property Amended() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableProduction.AmendedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProduction.AmendedColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nullable string; call IsFacilityNameNull before reading, or a DBNull value throws
        ''' StrongTypingException.
        ''' </summary>
        Public Property FacilityName() As String
            Get
                Try
                    Return CType(Me(Me.tableProduction.FacilityNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProduction.FacilityNameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A count stored as Integer; on DBNull the getter throws instead of returning 0, so a
        ''' missing value and a zero stay distinguishable.
        ''' </summary>
        Public Property OilWellsSI() As Integer
            Get
                Try
                    Return CType(Me(Me.tableProduction.OilWellsSIColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProduction.OilWellsSIColumn) = value
            End Set
        End Property
        
        Public Property OilWellsPR() As Integer
            Get
                Try
                    Return CType(Me(Me.tableProduction.OilWellsPRColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProduction.OilWellsPRColumn) = value
            End Set
        End Property
        
        Public Property DaysProdOil() As Integer
            Get
                Try
                    Return CType(Me(Me.tableProduction.DaysProdOilColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProduction.DaysProdOilColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer column, read under the name as it stands; like the other quantities it throws
        ''' StrongTypingException when DBNull.
        ''' </summary>
        Public Property BOM_Inv() As Integer
            Get
                Try
                    Return CType(Me(Me.tableProduction.BOM_InvColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProduction.BOM_InvColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reading a DBNull OilProd throws; test IsOilProdNull first when the source may leave it
        ''' empty.
        ''' </summary>
        Public Property OilProd() As Integer
            Get
                Try
                    Return CType(Me(Me.tableProduction.OilProdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProduction.OilProdColumn) = value
            End Set
        End Property
        
        Public Property OilPurchaser() As String
            Get
                Try
                    Return CType(Me(Me.tableProduction.OilPurchaserColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProduction.OilPurchaserColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' OilSold is kept independently of OilProd and the two inventory columns; nothing in this
        ''' class computes one from the others.
        ''' </summary>
        Public Property OilSold() As Integer
            Get
                Try
                    Return CType(Me(Me.tableProduction.OilSoldColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProduction.OilSoldColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' OilAdj is an Integer, so negative adjustments can be stored, but only as whole numbers.
        ''' </summary>
        Public Property OilAdj() As Integer
            Get
                Try
                    Return CType(Me(Me.tableProduction.OilAdjColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProduction.OilAdjColumn) = value
            End Set
        End Property
        
        Public Property OilAdjCode() As String
            Get
                Try
                    Return CType(Me(Me.tableProduction.OilAdjCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProduction.OilAdjCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Like BOM_Inv this is a plain Integer column; no check links it to the production, sale
        ''' or adjustment columns.
        ''' </summary>
        Public Property EOM_Inv() As Integer
            Get
                Try
                    Return CType(Me(Me.tableProduction.EOM_InvColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProduction.EOM_InvColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Water volume as Integer; throws StrongTypingException when DBNull, so test
        ''' IsWaterProdNull first.
        ''' </summary>
        Public Property WaterProd() As Integer
            Get
                Try
                    Return CType(Me(Me.tableProduction.WaterProdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProduction.WaterProdColumn) = value
            End Set
        End Property
        
        Public Property WaterDispCode() As String
            Get
                Try
                    Return CType(Me(Me.tableProduction.WaterDispCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProduction.WaterDispCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Stored as String, so values with leading zeros or letters survive unchanged.
        ''' </summary>
        Public Property WaterDispFacNo() As String
            Get
                Try
                    Return CType(Me(Me.tableProduction.WaterDispFacNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProduction.WaterDispFacNoColumn) = value
            End Set
        End Property
        
        Public Property GasWellsSI() As Integer
            Get
                Try
                    Return CType(Me(Me.tableProduction.GasWellsSIColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProduction.GasWellsSIColumn) = value
            End Set
        End Property
        
        Public Property GasWellsPR() As Integer
            Get
                Try
                    Return CType(Me(Me.tableProduction.GasWellsPRColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProduction.GasWellsPRColumn) = value
            End Set
        End Property
        
        Public Property DayProdGas() As Integer
            Get
                Try
                    Return CType(Me(Me.tableProduction.DayProdGasColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProduction.DayProdGasColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Gas quantities use the same Integer column type as the oil quantities; any fractional
        ''' amount has to be handled before it is assigned.
        ''' </summary>
        Public Property GasProd() As Integer
            Get
                Try
                    Return CType(Me(Me.tableProduction.GasProdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProduction.GasProdColumn) = value
            End Set
        End Property
        
        Public Property GasSold() As Integer
            Get
                Try
                    Return CType(Me(Me.tableProduction.GasSoldColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProduction.GasSoldColumn) = value
            End Set
        End Property
        
        Public Property GasPurchaser() As String
            Get
                Try
                    Return CType(Me(Me.tableProduction.GasPurchaserColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProduction.GasPurchaserColumn) = value
            End Set
        End Property
        
        Public Property GasUsed() As Integer
            Get
                Try
                    Return CType(Me(Me.tableProduction.GasUsedColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProduction.GasUsedColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Last of the 24 properties and ItemArray(23); it follows the same DBNull rule as every
        ''' Integer getter.
        ''' </summary>
        Public Property GasFlared() As Integer
            Get
                Try
                    Return CType(Me(Me.tableProduction.GasFlaredColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProduction.GasFlaredColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Checks the column directly, so it works even when reading FacilityName would throw.
        ''' </summary>
        Public Function IsFacilityNameNull() As Boolean
            Return Me.IsNull(Me.tableProduction.FacilityNameColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull explicitly; this is the typed way to clear a nullable column, since
        ''' assigning through the String property stores whatever value is passed.
        ''' </summary>
        Public Sub SetFacilityNameNull()
            Me(Me.tableProduction.FacilityNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Each Is...Null and Set...Null pair below follows this pattern; Lease and Amended are the
        ''' only columns without such a pair.
        ''' </summary>
        Public Function IsOilWellsSINull() As Boolean
            Return Me.IsNull(Me.tableProduction.OilWellsSIColumn)
        End Function
        
        ''' <summary>
        ''' Clearing a count to DBNull records it as unknown, which is different from 0, since
        ''' reading OilWellsSI afterwards throws.
        ''' </summary>
        Public Sub SetOilWellsSINull()
            Me(Me.tableProduction.OilWellsSIColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsOilWellsPRNull() As Boolean
            Return Me.IsNull(Me.tableProduction.OilWellsPRColumn)
        End Function
        
        Public Sub SetOilWellsPRNull()
            Me(Me.tableProduction.OilWellsPRColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsDaysProdOilNull() As Boolean
            Return Me.IsNull(Me.tableProduction.DaysProdOilColumn)
        End Function
        
        Public Sub SetDaysProdOilNull()
            Me(Me.tableProduction.DaysProdOilColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Test before reading BOM_Inv; a true result means the getter would throw
        ''' StrongTypingException.
        ''' </summary>
        Public Function IsBOM_InvNull() As Boolean
            Return Me.IsNull(Me.tableProduction.BOM_InvColumn)
        End Function
        
        Public Sub SetBOM_InvNull()
            Me(Me.tableProduction.BOM_InvColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsOilProdNull() As Boolean
            Return Me.IsNull(Me.tableProduction.OilProdColumn)
        End Function
        
        Public Sub SetOilProdNull()
            Me(Me.tableProduction.OilProdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsOilPurchaserNull() As Boolean
            Return Me.IsNull(Me.tableProduction.OilPurchaserColumn)
        End Function
        
        Public Sub SetOilPurchaserNull()
            Me(Me.tableProduction.OilPurchaserColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsOilSoldNull() As Boolean
            Return Me.IsNull(Me.tableProduction.OilSoldColumn)
        End Function
        
        Public Sub SetOilSoldNull()
            Me(Me.tableProduction.OilSoldColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' OilAdj and OilAdjCode have separate null flags, so either can be set while the other is
        ''' DBNull.
        ''' </summary>
        Public Function IsOilAdjNull() As Boolean
            Return Me.IsNull(Me.tableProduction.OilAdjColumn)
        End Function
        
        Public Sub SetOilAdjNull()
            Me(Me.tableProduction.OilAdjColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsOilAdjCodeNull() As Boolean
            Return Me.IsNull(Me.tableProduction.OilAdjCodeColumn)
        End Function
        
        Public Sub SetOilAdjCodeNull()
            Me(Me.tableProduction.OilAdjCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsEOM_InvNull() As Boolean
            Return Me.IsNull(Me.tableProduction.EOM_InvColumn)
        End Function
        
        Public Sub SetEOM_InvNull()
            Me(Me.tableProduction.EOM_InvColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Check WaterProd for DBNull before arithmetic, since its getter throws rather than
        ''' yielding zero.
        ''' </summary>
        Public Function IsWaterProdNull() As Boolean
            Return Me.IsNull(Me.tableProduction.WaterProdColumn)
        End Function
        
        Public Sub SetWaterProdNull()
            Me(Me.tableProduction.WaterProdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsWaterDispCodeNull() As Boolean
            Return Me.IsNull(Me.tableProduction.WaterDispCodeColumn)
        End Function
        
        Public Sub SetWaterDispCodeNull()
            Me(Me.tableProduction.WaterDispCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' String columns such as WaterDispFacNo can also hold an empty string, which this check
        ''' reports as not null.
        ''' </summary>
        Public Function IsWaterDispFacNoNull() As Boolean
            Return Me.IsNull(Me.tableProduction.WaterDispFacNoColumn)
        End Function
        
        Public Sub SetWaterDispFacNoNull()
            Me(Me.tableProduction.WaterDispFacNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsGasWellsSINull() As Boolean
            Return Me.IsNull(Me.tableProduction.GasWellsSIColumn)
        End Function
        
        Public Sub SetGasWellsSINull()
            Me(Me.tableProduction.GasWellsSIColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsGasWellsPRNull() As Boolean
            Return Me.IsNull(Me.tableProduction.GasWellsPRColumn)
        End Function
        
        Public Sub SetGasWellsPRNull()
            Me(Me.tableProduction.GasWellsPRColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsDayProdGasNull() As Boolean
            Return Me.IsNull(Me.tableProduction.DayProdGasColumn)
        End Function
        
        Public Sub SetDayProdGasNull()
            Me(Me.tableProduction.DayProdGasColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Returns True only for DBNull; a stored 0 returns False.
        ''' </summary>
        Public Function IsGasProdNull() As Boolean
            Return Me.IsNull(Me.tableProduction.GasProdColumn)
        End Function
        
        Public Sub SetGasProdNull()
            Me(Me.tableProduction.GasProdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsGasSoldNull() As Boolean
            Return Me.IsNull(Me.tableProduction.GasSoldColumn)
        End Function
        
        Public Sub SetGasSoldNull()
            Me(Me.tableProduction.GasSoldColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsGasPurchaserNull() As Boolean
            Return Me.IsNull(Me.tableProduction.GasPurchaserColumn)
        End Function
        
        Public Sub SetGasPurchaserNull()
            Me(Me.tableProduction.GasPurchaserColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsGasUsedNull() As Boolean
            Return Me.IsNull(Me.tableProduction.GasUsedColumn)
        End Function
        
        Public Sub SetGasUsedNull()
            Me(Me.tableProduction.GasUsedColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Pair for the last Production column; setting it to DBNull leaves the other 23 columns
        ''' untouched.
        ''' </summary>
        Public Function IsGasFlaredNull() As Boolean
            Return Me.IsNull(Me.tableProduction.GasFlaredColumn)
        End Function
        
        Public Sub SetGasFlaredNull()
            Me(Me.tableProduction.GasFlaredColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    ''' <summary>
    ''' Event argument for the Production events, holding the row and its DataRowAction.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class ProductionRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As ProductionRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores both values unchanged; handlers read them through Row and Action.
        ''' </summary>
        Public Sub New(ByVal row As ProductionRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As ProductionRow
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
    
    ''' <summary>
    ''' Signature shared by the four typed Disposal events.
    ''' </summary>
    Public Delegate Sub DisposalRowChangeEventHandler(ByVal sender As Object, ByVal e As DisposalRowChangeEvent)
    
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class DisposalDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' WellID is both this table's key and the parent column of the DisposalDisposalActivity
        ''' relation.
        ''' </summary>
        Private columnWellID As Global.System.Data.DataColumn
        
        Private columnWellName As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Boolean and nullable, with no typed null helper, as in Production.
        ''' </summary>
        Private columnAmended As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Integer quantity; DBNull until set, and readable only after checking IsInjQuantityNull.
        ''' </summary>
        Private columnInjQuantity As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Creates the Disposal table with its four columns and the WellID key.
        ''' </summary>
        Public Sub New()
            MyBase.New("Disposal")
            Me.InitClass
        End Sub
        
        ''' <summary>
        ''' Settings-only constructor: no columns are added, and the source table must have a
        ''' DataSet.
        ''' </summary>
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
        
        ''' <summary>
        ''' Used by dsNE.InitClass as the parent column of the DisposalDisposalActivity relation, so
        ''' it must be assigned before that relation is built.
        ''' </summary>
        Friend ReadOnly Property WellIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWellID
            End Get
        End Property
        
        Friend ReadOnly Property WellNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWellName
            End Get
        End Property
        
        Friend ReadOnly Property AmendedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmended
            End Get
        End Property
        
        Friend ReadOnly Property InjQuantityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInjQuantity
            End Get
        End Property
        
        ''' <summary>
        ''' Typed event raised from OnRowChanging below, after the untyped RowChanging event.
        ''' </summary>
        Public Event DisposalRowChanging As DisposalRowChangeEventHandler
        
        Public Event DisposalRowChanged As DisposalRowChangeEventHandler
        
        Public Event DisposalRowDeleting As DisposalRowChangeEventHandler
        
        Public Event DisposalRowDeleted As DisposalRowChangeEventHandler
        
        ''' <summary>
        ''' A WellID already present, ignoring case, throws ConstraintException; nothing checks
        ''' whether DisposalActivity rows exist for it.
        ''' </summary>
        Public Overloads Sub AddDisposalRow(ByVal row As DisposalRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Includes rows marked Deleted; skip them by RowState before reading fields.
        ''' </summary>
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' Schema-only copy of this single table; the DisposalDisposalActivity relation belongs to
        ''' dsNE and is not part of a cloned table.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DisposalDataTable = CType(MyBase.Clone,DisposalDataTable)
            ' Rebinds the four column fields to the clone's own columns.
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Typed factory used by the base class when it needs a new Disposal table.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DisposalDataTable
        End Function
        
        ''' <summary>
        ''' Four lookups by name that must match the names used in InitClass.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnWellID = MyBase.Columns("WellID")
            Me.columnWellName = MyBase.Columns("WellName")
            Me.columnAmended = MyBase.Columns("Amended")
            Me.columnInjQuantity = MyBase.Columns("InjQuantity")
        End Sub
        
        ''' <summary>
        ''' Column order gives WellID, WellName, Amended and InjQuantity the positions 0 to 3 in
        ''' ItemArray.
        ''' </summary>
        Private Sub InitClass()
            Me.columnWellID = New Global.System.Data.DataColumn("WellID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWellID)
            Me.columnWellName = New Global.System.Data.DataColumn("WellName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWellName)
            Me.columnAmended = New Global.System.Data.DataColumn("Amended", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmended)
            Me.columnInjQuantity = New Global.System.Data.DataColumn("InjQuantity", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInjQuantity)
            ' True makes WellID the PrimaryKey, so Rows.Find(wellId) returns the parent row used
            ' by the relation.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnWellID}, true))
            ' A Disposal row cannot be added without a WellID, which also guarantees the relation
            ' never has a null parent key.
            Me.columnWellID.AllowDBNull = false
        End Sub
        
        ''' <summary>
        ''' Returns a detached row; WellID must be set before it is added.
        ''' </summary>
        Public Function NewDisposalRow() As DisposalRow
            Return CType(Me.NewRow,DisposalRow)
        End Function
        
        ''' <summary>
        ''' Creates every row of this table as a DisposalRow.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DisposalRow(builder)
        End Function
        
        ''' <summary>
        ''' Makes arrays built by the base class, such as Select results, hold DisposalRow elements.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DisposalRow)
        End Function
        
        ''' <summary>
        ''' Base RowChanged handlers run first, then DisposalRowChanged handlers.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DisposalRowChanged(Me, New DisposalRowChangeEvent(CType(e.Row,DisposalRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Throwing from a handler here cancels the add or edit.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DisposalRowChanging(Me, New DisposalRowChangeEvent(CType(e.Row,DisposalRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Activity rows for a deleted Disposal row are not removed, because the relation has no
        ''' constraint to cascade the delete.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DisposalRowDeleted(Me, New DisposalRowChangeEvent(CType(e.Row,DisposalRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Fires before the delete, while the row's values are still readable.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DisposalRowDeleting(Me, New DisposalRowChangeEvent(CType(e.Row,DisposalRow), e.Action))
        End Sub
    End Class
    
    ''' <summary>
    ''' Typed wrapper for one Disposal row.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class DisposalRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Cached typed table, assigned from Me.Table at construction.
        ''' </summary>
        Private tableDisposal As DisposalDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDisposal = CType(Me.Table,DisposalDataTable)
        End Sub
        
        ''' <summary>
        ''' Set on every row in the table, since WellID is the non-null key.
        ''' </summary>
        Public Property WellID() As String
            Get
                Try
                    Return CType(Me(Me.tableDisposal.WellIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' Changing WellID does not update DisposalActivity rows: they keep the old value,
                ' and GetChildRows for this row then finds only activity rows whose WellID matches
                ' the new value.
                Me(Me.tableDisposal.WellIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nullable string; check IsWellNameNull before reading.
        ''' </summary>
        Public Property WellName() As String
            Get
                Try
                    Return CType(Me(Me.tableDisposal.WellNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDisposal.WellNameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' No typed null helper; use IsNull("Amended") before reading on rows where it may be
        ''' unset.
        ''' </summary>
        Public Property Amended() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableDisposal.AmendedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDisposal.AmendedColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer quantity that throws StrongTypingException when DBNull.
        ''' </summary>
        Public Property InjQuantity() As Integer
            Get
                Try
                    Return CType(Me(Me.tableDisposal.InjQuantityColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDisposal.InjQuantityColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' True when WellName holds DBNull; an empty string returns False.
        ''' </summary>
        Public Function IsWellNameNull() As Boolean
            Return Me.IsNull(Me.tableDisposal.WellNameColumn)
        End Function
        
        ''' <summary>
        ''' Clears WellName to DBNull without touching the key.
        ''' </summary>
        Public Sub SetWellNameNull()
            Me(Me.tableDisposal.WellNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Check before reading InjQuantity, whose getter throws on DBNull instead of returning
        ''' zero.
        ''' </summary>
        Public Function IsInjQuantityNull() As Boolean
            Return Me.IsNull(Me.tableDisposal.InjQuantityColumn)
        End Function
        
        ''' <summary>
        ''' Marks the quantity as unknown, which is distinct from a stored 0.
        ''' </summary>
        Public Sub SetInjQuantityNull()
            Me(Me.tableDisposal.InjQuantityColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    ''' <summary>
    ''' Event argument for the Disposal events.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class DisposalRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As DisposalRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Captures the row and action passed on from the table's On... overrides.
        ''' </summary>
        Public Sub New(ByVal row As DisposalRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As DisposalRow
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
    
    ''' <summary>
    ''' Signature shared by the four typed DisposalActivity events.
    ''' </summary>
    Public Delegate Sub DisposalActivityRowChangeEventHandler(ByVal sender As Object, ByVal e As DisposalActivityRowChangeEvent)
    
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class DisposalActivityDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Child column of DisposalDisposalActivity and the first part of this table's composite
        ''' key.
        ''' </summary>
        Private columnWellID As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Date column and second part of the key; the full date and time is compared, so two
        ''' readings on the same day at different times are different keys.
        ''' </summary>
        Private columnInjDate As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The three pressure columns are Integer and nullable, each with its own Is...Null and
        ''' Set...Null pair.
        ''' </summary>
        Private columnInjPress As Global.System.Data.DataColumn
        
        Private columnAnnPress As Global.System.Data.DataColumn
        
        Private columnSurfPress As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Creates the DisposalActivity table with its five columns and composite key.
        ''' </summary>
        Public Sub New()
            MyBase.New("DisposalActivity")
            Me.InitClass
        End Sub
        
        ''' <summary>
        ''' Settings-only constructor: no columns, and the source table must belong to a DataSet.
        ''' </summary>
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
        
        ''' <summary>
        ''' Used by dsNE.InitClass as the child column of the DisposalDisposalActivity relation.
        ''' </summary>
        Friend ReadOnly Property WellIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWellID
            End Get
        End Property
        
        Friend ReadOnly Property InjDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInjDate
            End Get
        End Property
        
        Friend ReadOnly Property InjPressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInjPress
            End Get
        End Property
        
        Friend ReadOnly Property AnnPressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnnPress
            End Get
        End Property
        
        Friend ReadOnly Property SurfPressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSurfPress
            End Get
        End Property
        
        ''' <summary>
        ''' Raised after the base RowChanging event; throwing from a handler stops the change.
        ''' </summary>
        Public Event DisposalActivityRowChanging As DisposalActivityRowChangeEventHandler
        
        Public Event DisposalActivityRowChanged As DisposalActivityRowChangeEventHandler
        
        Public Event DisposalActivityRowDeleting As DisposalActivityRowChangeEventHandler
        
        Public Event DisposalActivityRowDeleted As DisposalActivityRowChangeEventHandler
        
        ''' <summary>
        ''' The key is WellID plus InjDate: adding ("W1", a date) twice throws ConstraintException,
        ''' and so does ("w1", the same date) because case is ignored, while ("W1", another date) is
        ''' accepted.
        ''' </summary>
        Public Overloads Sub AddDisposalActivityRow(ByVal row As DisposalActivityRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Enumerates every row, including those marked Deleted.
        ''' </summary>
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' Schema-only copy that keeps the two-column key.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DisposalActivityDataTable = CType(MyBase.Clone,DisposalActivityDataTable)
            ' Rebinds the five column fields to the clone's columns.
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Typed factory used by the base class for new tables of this type.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DisposalActivityDataTable
        End Function
        
        ''' <summary>
        ''' Name lookups matching InitClass; a mismatch leaves that field Nothing.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnWellID = MyBase.Columns("WellID")
            Me.columnInjDate = MyBase.Columns("InjDate")
            Me.columnInjPress = MyBase.Columns("InjPress")
            Me.columnAnnPress = MyBase.Columns("AnnPress")
            Me.columnSurfPress = MyBase.Columns("SurfPress")
        End Sub
        
        ''' <summary>
        ''' WellID is ItemArray(0) and InjDate ItemArray(1), matching the column order of the
        ''' composite key.
        ''' </summary>
        Private Sub InitClass()
            Me.columnWellID = New Global.System.Data.DataColumn("WellID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWellID)
            Me.columnInjDate = New Global.System.Data.DataColumn("InjDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInjDate)
            Me.columnInjPress = New Global.System.Data.DataColumn("InjPress", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInjPress)
            Me.columnAnnPress = New Global.System.Data.DataColumn("AnnPress", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnnPress)
            Me.columnSurfPress = New Global.System.Data.DataColumn("SurfPress", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSurfPress)
            ' True makes {WellID, InjDate} the PrimaryKey, so Rows.Find takes an array holding
            ' both values in that order.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnWellID, Me.columnInjDate}, true))
            ' Both key columns reject DBNull, so a row needs a WellID and an InjDate before it can
            ' be added.
            Me.columnWellID.AllowDBNull = false
            Me.columnInjDate.AllowDBNull = false
        End Sub
        
        ''' <summary>
        ''' Returns a detached row; set WellID and InjDate before adding it.
        ''' </summary>
        Public Function NewDisposalActivityRow() As DisposalActivityRow
            Return CType(Me.NewRow,DisposalActivityRow)
        End Function
        
        ''' <summary>
        ''' Creates every row of this table as a DisposalActivityRow.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DisposalActivityRow(builder)
        End Function
        
        ''' <summary>
        ''' Gives base-built row arrays, such as Select results and relation child lookups, the
        ''' DisposalActivityRow element type.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DisposalActivityRow)
        End Function
        
        ''' <summary>
        ''' Untyped handlers run first, then DisposalActivityRowChanged handlers.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DisposalActivityRowChanged(Me, New DisposalActivityRowChangeEvent(CType(e.Row,DisposalActivityRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Fires before the values are committed; a handler that throws leaves the row unchanged.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DisposalActivityRowChanging(Me, New DisposalActivityRowChangeEvent(CType(e.Row,DisposalActivityRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Raised after the row is deleted or marked Deleted.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DisposalActivityRowDeleted(Me, New DisposalActivityRowChangeEvent(CType(e.Row,DisposalActivityRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Raised while the row's values can still be read.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DisposalActivityRowDeleting(Me, New DisposalActivityRowChangeEvent(CType(e.Row,DisposalActivityRow), e.Action))
        End Sub
    End Class
    
    ''' <summary>
    ''' Typed wrapper for one activity reading.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class DisposalActivityRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Cached typed table, assigned once at construction.
        ''' </summary>
        Private tableDisposalActivity As DisposalActivityDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDisposalActivity = CType(Me.Table,DisposalActivityDataTable)
        End Sub
        
        ''' <summary>
        ''' Always set on attached rows because WellID is part of the non-null key.
        ''' </summary>
        Public Property WellID() As String
            Get
                Try
                    Return CType(Me(Me.tableDisposalActivity.WellIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' Moving a reading to another WellID re-checks the composite key and changes which
                ' Disposal row GetParentRow finds; a WellID with no Disposal row gives a parent of
                ' Nothing.
                Me(Me.tableDisposalActivity.WellIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returned as a Date including its time part; both the key and Find compare the full
        ''' value.
        ''' </summary>
        Public Property InjDate() As Date
            Get
                Try
                    Return CType(Me(Me.tableDisposalActivity.InjDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' Changing InjDate on an attached row throws ConstraintException if another row
                ' already has the same WellID and date.
                Me(Me.tableDisposalActivity.InjDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer pressure; throws StrongTypingException when DBNull.
        ''' </summary>
        Public Property InjPress() As Integer
            Get
                Try
                    Return CType(Me(Me.tableDisposalActivity.InjPressColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDisposalActivity.InjPressColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same rule as InjPress: check IsAnnPressNull before reading.
        ''' </summary>
        Public Property AnnPress() As Integer
            Get
                Try
                    Return CType(Me(Me.tableDisposalActivity.AnnPressColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDisposalActivity.AnnPressColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same rule again; SurfPress is independent of the other two pressures.
        ''' </summary>
        Public Property SurfPress() As Integer
            Get
                Try
                    Return CType(Me(Me.tableDisposalActivity.SurfPressColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDisposalActivity.SurfPressColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' True when InjPress holds DBNull; a stored 0 returns False.
        ''' </summary>
        Public Function IsInjPressNull() As Boolean
            Return Me.IsNull(Me.tableDisposalActivity.InjPressColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull so the reading is recorded as missing rather than as zero.
        ''' </summary>
        Public Sub SetInjPressNull()
            Me(Me.tableDisposalActivity.InjPressColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Check before reading AnnPress, whose getter throws on DBNull.
        ''' </summary>
        Public Function IsAnnPressNull() As Boolean
            Return Me.IsNull(Me.tableDisposalActivity.AnnPressColumn)
        End Function
        
        Public Sub SetAnnPressNull()
            Me(Me.tableDisposalActivity.AnnPressColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Check before reading SurfPress.
        ''' </summary>
        Public Function IsSurfPressNull() As Boolean
            Return Me.IsNull(Me.tableDisposalActivity.SurfPressColumn)
        End Function
        
        ''' <summary>
        ''' Clears SurfPress to DBNull without affecting the key columns.
        ''' </summary>
        Public Sub SetSurfPressNull()
            Me(Me.tableDisposalActivity.SurfPressColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    ''' <summary>
    ''' Event argument for the DisposalActivity events.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class DisposalActivityRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As DisposalActivityRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores the row and action from the table's On... overrides.
        ''' </summary>
        Public Sub New(ByVal row As DisposalActivityRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As DisposalActivityRow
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
    
    ''' <summary>
    ''' Signature shared by the four typed Injection events.
    ''' </summary>
    Public Delegate Sub InjectionRowChangeEventHandler(ByVal sender As Object, ByVal e As InjectionRowChangeEvent)
    
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class InjectionDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Integer key and parent column of InjectionInjectionWells; unlike WellID, comparing it is
        ''' not affected by case settings.
        ''' </summary>
        Private columnProjectID As Global.System.Data.DataColumn
        
        Private columnProjectName As Global.System.Data.DataColumn
        
        Private columnAmended As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' WellsAI and WellsSI are Integer counts, read under these names as they stand.
        ''' </summary>
        Private columnWellsAI As Global.System.Data.DataColumn
        
        Private columnWellsSI As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Integer quantity, nullable, with its own helper pair on InjectionRow.
        ''' </summary>
        Private columnWaterQty As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Creates the Injection table with its six columns and ProjectID key.
        ''' </summary>
        Public Sub New()
            MyBase.New("Injection")
            Me.InitClass
        End Sub
        
        ''' <summary>
        ''' Settings-only constructor: no columns are added, and the source table needs a DataSet.
        ''' </summary>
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
        
        ''' <summary>
        ''' Used by dsNE.InitClass as the parent column of InjectionInjectionWells.
        ''' </summary>
        Friend ReadOnly Property ProjectIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProjectID
            End Get
        End Property
        
        Friend ReadOnly Property ProjectNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProjectName
            End Get
        End Property
        
        Friend ReadOnly Property AmendedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmended
            End Get
        End Property
        
        Friend ReadOnly Property WellsAIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWellsAI
            End Get
        End Property
        
        Friend ReadOnly Property WellsSIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWellsSI
            End Get
        End Property
        
        Friend ReadOnly Property WaterQtyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWaterQty
            End Get
        End Property
        
        ''' <summary>
        ''' Raised after the base RowChanging event.
        ''' </summary>
        Public Event InjectionRowChanging As InjectionRowChangeEventHandler
        
        Public Event InjectionRowChanged As InjectionRowChangeEventHandler
        
        Public Event InjectionRowDeleting As InjectionRowChangeEventHandler
        
        Public Event InjectionRowDeleted As InjectionRowChangeEventHandler
        
        ''' <summary>
        ''' A duplicate ProjectID throws ConstraintException; a row that never had ProjectID set
        ''' throws NoNullAllowedException.
        ''' </summary>
        Public Overloads Sub AddInjectionRow(ByVal row As InjectionRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Enumerates all rows, including those marked Deleted.
        ''' </summary>
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' Schema-only copy keeping the ProjectID key.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As InjectionDataTable = CType(MyBase.Clone,InjectionDataTable)
            ' Rebinds the six column fields to the clone's columns.
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Typed factory used by the base class.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New InjectionDataTable
        End Function
        
        ''' <summary>
        ''' Name lookups matching InitClass.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnProjectID = MyBase.Columns("ProjectID")
            Me.columnProjectName = MyBase.Columns("ProjectName")
            Me.columnAmended = MyBase.Columns("Amended")
            Me.columnWellsAI = MyBase.Columns("WellsAI")
            Me.columnWellsSI = MyBase.Columns("WellsSI")
            Me.columnWaterQty = MyBase.Columns("WaterQty")
        End Sub
        
        ''' <summary>
        ''' ProjectID is ItemArray(0), ProjectName ItemArray(1), and WaterQty the last of the six
        ''' positions.
        ''' </summary>
        Private Sub InitClass()
            Me.columnProjectID = New Global.System.Data.DataColumn("ProjectID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProjectID)
            Me.columnProjectName = New Global.System.Data.DataColumn("ProjectName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProjectName)
            Me.columnAmended = New Global.System.Data.DataColumn("Amended", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmended)
            Me.columnWellsAI = New Global.System.Data.DataColumn("WellsAI", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWellsAI)
            Me.columnWellsSI = New Global.System.Data.DataColumn("WellsSI", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWellsSI)
            Me.columnWaterQty = New Global.System.Data.DataColumn("WaterQty", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWaterQty)
            ' True makes ProjectID the PrimaryKey, so Rows.Find takes an Integer project number.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnProjectID}, true))
            ' Rejecting DBNull guarantees every Injection row has a ProjectID for its wells to
            ' match.
            Me.columnProjectID.AllowDBNull = false
        End Sub
        
        ''' <summary>
        ''' Returns a detached row; set ProjectID before adding it.
        ''' </summary>
        Public Function NewInjectionRow() As InjectionRow
            Return CType(Me.NewRow,InjectionRow)
        End Function
        
        ''' <summary>
        ''' Creates every row of this table as an InjectionRow.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New InjectionRow(builder)
        End Function
        
        ''' <summary>
        ''' Gives base-built row arrays the InjectionRow element type.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(InjectionRow)
        End Function
        
        ''' <summary>
        ''' Base RowChanged handlers run before InjectionRowChanged handlers.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent InjectionRowChanged(Me, New InjectionRowChangeEvent(CType(e.Row,InjectionRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Throwing from a handler abandons the change.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent InjectionRowChanging(Me, New InjectionRowChangeEvent(CType(e.Row,InjectionRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Deleting an Injection row leaves its InjectionWells rows, since the relation has no
        ''' constraint.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent InjectionRowDeleted(Me, New InjectionRowChangeEvent(CType(e.Row,InjectionRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Row values are still readable at this point.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent InjectionRowDeleting(Me, New InjectionRowChangeEvent(CType(e.Row,InjectionRow), e.Action))
        End Sub
    End Class
    
    ''' <summary>
    ''' Typed wrapper for one Injection row.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class InjectionRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Cached typed table, assigned once at construction.
        ''' </summary>
        Private tableInjection As InjectionDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableInjection = CType(Me.Table,InjectionDataTable)
        End Sub
        
        ''' <summary>
        ''' On a detached new row ProjectID is DBNull until set, and reading it throws
        ''' StrongTypingException.
        ''' </summary>
        Public Property ProjectID() As Integer
            Get
                Try
                    Return CType(Me(Me.tableInjection.ProjectIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' Changing ProjectID leaves wells under the old number; GetChildRows on this row
                ' then returns only wells carrying the new number.
                Me(Me.tableInjection.ProjectIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nullable string with its own helper pair.
        ''' </summary>
        Public Property ProjectName() As String
            Get
                Try
                    Return CType(Me(Me.tableInjection.ProjectNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInjection.ProjectNameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' No typed null helper; test IsNull("Amended") before reading when it may be unset.
        ''' </summary>
        Public Property Amended() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableInjection.AmendedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInjection.AmendedColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer count that throws when DBNull; test IsWellsAINull first.
        ''' </summary>
        Public Property WellsAI() As Integer
            Get
                Try
                    Return CType(Me(Me.tableInjection.WellsAIColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInjection.WellsAIColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same DBNull rule as WellsAI.
        ''' </summary>
        Public Property WellsSI() As Integer
            Get
                Try
                    Return CType(Me(Me.tableInjection.WellsSIColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInjection.WellsSIColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer quantity; test IsWaterQtyNull before reading.
        ''' </summary>
        Public Property WaterQty() As Integer
            Get
                Try
                    Return CType(Me(Me.tableInjection.WaterQtyColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInjection.WaterQtyColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' True only for DBNull; an empty ProjectName returns False.
        ''' </summary>
        Public Function IsProjectNameNull() As Boolean
            Return Me.IsNull(Me.tableInjection.ProjectNameColumn)
        End Function
        
        ''' <summary>
        ''' Clears ProjectName without touching the key.
        ''' </summary>
        Public Sub SetProjectNameNull()
            Me(Me.tableInjection.ProjectNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Check before reading WellsAI.
        ''' </summary>
        Public Function IsWellsAINull() As Boolean
            Return Me.IsNull(Me.tableInjection.WellsAIColumn)
        End Function
        
        ''' <summary>
        ''' Records the count as missing rather than zero.
        ''' </summary>
        Public Sub SetWellsAINull()
            Me(Me.tableInjection.WellsAIColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Check before reading WellsSI.
        ''' </summary>
        Public Function IsWellsSINull() As Boolean
            Return Me.IsNull(Me.tableInjection.WellsSIColumn)
        End Function
        
        Public Sub SetWellsSINull()
            Me(Me.tableInjection.WellsSIColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Check before reading WaterQty.
        ''' </summary>
        Public Function IsWaterQtyNull() As Boolean
            Return Me.IsNull(Me.tableInjection.WaterQtyColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in WaterQty.
        ''' </summary>
        Public Sub SetWaterQtyNull()
            Me(Me.tableInjection.WaterQtyColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    ''' <summary>
    ''' Event argument for the Injection events.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class InjectionRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As InjectionRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores the row and action passed from the table's overrides.
        ''' </summary>
        Public Sub New(ByVal row As InjectionRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As InjectionRow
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
    
    ''' <summary>
    ''' Signature shared by the four typed InjectionWells events.
    ''' </summary>
    Public Delegate Sub InjectionWellsRowChangeEventHandler(ByVal sender As Object, ByVal e As InjectionWellsRowChangeEvent)
    
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class InjectionWellsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Child column of InjectionInjectionWells and the first part of this table's composite
        ''' key.
        ''' </summary>
        Private columnProjectID As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Second key part; no relation ties it to the WellID columns of Disposal or
        ''' DisposalActivity.
        ''' </summary>
        Private columnWellID As Global.System.Data.DataColumn
        
        Private columnWellName As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Nullable Date; unlike InjDate in DisposalActivity it is not part of any key.
        ''' </summary>
        Private columnInjPressDate As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' TubingString, TubingCasing and LongString are nullable Integer columns, read under these
        ''' names as they stand.
        ''' </summary>
        Private columnTubingString As Global.System.Data.DataColumn
        
        Private columnTubingCasing As Global.System.Data.DataColumn
        
        Private columnLongString As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Creates the InjectionWells table with its seven columns and composite key.
        ''' </summary>
        Public Sub New()
            MyBase.New("InjectionWells")
            Me.InitClass
        End Sub
        
        ''' <summary>
        ''' Settings-only constructor: no columns, and the source table must belong to a DataSet.
        ''' </summary>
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
        
        ''' <summary>
        ''' Used by dsNE.InitClass as the child column of InjectionInjectionWells.
        ''' </summary>
        Friend ReadOnly Property ProjectIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProjectID
            End Get
        End Property
        
        Friend ReadOnly Property WellIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWellID
            End Get
        End Property
        
        Friend ReadOnly Property WellNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWellName
            End Get
        End Property
        
        Friend ReadOnly Property InjPressDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInjPressDate
            End Get
        End Property
        
        Friend ReadOnly Property TubingStringColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTubingString
            End Get
        End Property
        
        Friend ReadOnly Property TubingCasingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTubingCasing
            End Get
        End Property
        
        Friend ReadOnly Property LongStringColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLongString
            End Get
        End Property
        
        ''' <summary>
        ''' Raised after the base RowChanging event; throwing from a handler stops the change.
        ''' </summary>
        Public Event InjectionWellsRowChanging As InjectionWellsRowChangeEventHandler
        
        Public Event InjectionWellsRowChanged As InjectionWellsRowChangeEventHandler
        
        Public Event InjectionWellsRowDeleting As InjectionWellsRowChangeEventHandler
        
        Public Event InjectionWellsRowDeleted As InjectionWellsRowChangeEventHandler
        
        ''' <summary>
        ''' The key is ProjectID plus WellID: (7, "A-1") and (7, "a-1") collide because case is
        ''' ignored, while (8, "A-1") is accepted alongside (7, "A-1").
        ''' </summary>
        Public Overloads Sub AddInjectionWellsRow(ByVal row As InjectionWellsRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Enumerates all rows, including those marked Deleted.
        ''' </summary>
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' Schema-only copy keeping the two-column key.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As InjectionWellsDataTable = CType(MyBase.Clone,InjectionWellsDataTable)
            ' Rebinds the seven column fields to the clone's columns.
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Typed factory used by the base class.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New InjectionWellsDataTable
        End Function
        
        ''' <summary>
        ''' Name lookups matching InitClass; a mismatch leaves that field Nothing.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnProjectID = MyBase.Columns("ProjectID")
            Me.columnWellID = MyBase.Columns("WellID")
            Me.columnWellName = MyBase.Columns("WellName")
            Me.columnInjPressDate = MyBase.Columns("InjPressDate")
            Me.columnTubingString = MyBase.Columns("TubingString")
            Me.columnTubingCasing = MyBase.Columns("TubingCasing")
            Me.columnLongString = MyBase.Columns("LongString")
        End Sub
        
        ''' <summary>
        ''' ProjectID is ItemArray(0) and WellID ItemArray(1), the same order as the composite key.
        ''' </summary>
        Private Sub InitClass()
            Me.columnProjectID = New Global.System.Data.DataColumn("ProjectID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProjectID)
            Me.columnWellID = New Global.System.Data.DataColumn("WellID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWellID)
            Me.columnWellName = New Global.System.Data.DataColumn("WellName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWellName)
            Me.columnInjPressDate = New Global.System.Data.DataColumn("InjPressDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInjPressDate)
            Me.columnTubingString = New Global.System.Data.DataColumn("TubingString", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTubingString)
            Me.columnTubingCasing = New Global.System.Data.DataColumn("TubingCasing", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTubingCasing)
            Me.columnLongString = New Global.System.Data.DataColumn("LongString", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLongString)
            ' True makes {ProjectID, WellID} the PrimaryKey, so Rows.Find takes an array with the
            ' Integer project number first and the well string second.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnProjectID, Me.columnWellID}, true))
            ' Both key columns reject DBNull and must be set before the row is added.
            Me.columnProjectID.AllowDBNull = false
            Me.columnWellID.AllowDBNull = false
        End Sub
        
        ''' <summary>
        ''' Returns a detached row; set ProjectID and WellID first.
        ''' </summary>
        Public Function NewInjectionWellsRow() As InjectionWellsRow
            Return CType(Me.NewRow,InjectionWellsRow)
        End Function
        
        ''' <summary>
        ''' Creates every row of this table as an InjectionWellsRow.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New InjectionWellsRow(builder)
        End Function
        
        ''' <summary>
        ''' Gives base-built row arrays, including relation child lookups, the InjectionWellsRow
        ''' element type.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(InjectionWellsRow)
        End Function
        
        ''' <summary>
        ''' Untyped handlers run before InjectionWellsRowChanged handlers.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent InjectionWellsRowChanged(Me, New InjectionWellsRowChangeEvent(CType(e.Row,InjectionWellsRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Fires before the change is committed; a handler that throws cancels it.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent InjectionWellsRowChanging(Me, New InjectionWellsRowChangeEvent(CType(e.Row,InjectionWellsRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Raised after the delete.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent InjectionWellsRowDeleted(Me, New InjectionWellsRowChangeEvent(CType(e.Row,InjectionWellsRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Values are still readable here.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent InjectionWellsRowDeleting(Me, New InjectionWellsRowChangeEvent(CType(e.Row,InjectionWellsRow), e.Action))
        End Sub
    End Class
    
    ''' <summary>
    ''' Typed wrapper for one well listed under an injection project.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class InjectionWellsRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Cached typed table, assigned once at construction.
        ''' </summary>
        Private tableInjectionWells As InjectionWellsDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableInjectionWells = CType(Me.Table,InjectionWellsDataTable)
        End Sub
        
        ''' <summary>
        ''' Set on every attached row because it is part of the non-null key.
        ''' </summary>
        Public Property ProjectID() As Integer
            Get
                Try
                    Return CType(Me(Me.tableInjectionWells.ProjectIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' Re-checks the composite key and changes which Injection row GetParentRow finds;
                ' a number with no Injection row yields Nothing.
                Me(Me.tableInjectionWells.ProjectIDColumn) = value
            End Set
        End Property
        
        Public Property WellID() As String
            Get
                Try
                    Return CType(Me(Me.tableInjectionWells.WellIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' A change that makes the pair equal to another row's, ignoring case in WellID,
                ' throws ConstraintException.
                Me(Me.tableInjectionWells.WellIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nullable string; check IsWellNameNull first.
        ''' </summary>
        Public Property WellName() As String
            Get
                Try
                    Return CType(Me(Me.tableInjectionWells.WellNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInjectionWells.WellNameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nullable Date that throws StrongTypingException on DBNull; test IsInjPressDateNull
        ''' first.
        ''' </summary>
        Public Property InjPressDate() As Date
            Get
                Try
                    Return CType(Me(Me.tableInjectionWells.InjPressDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInjectionWells.InjPressDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer value that throws when DBNull.
        ''' </summary>
        Public Property TubingString() As Integer
            Get
                Try
                    Return CType(Me(Me.tableInjectionWells.TubingStringColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInjectionWells.TubingStringColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same DBNull rule as TubingString.
        ''' </summary>
        Public Property TubingCasing() As Integer
            Get
                Try
                    Return CType(Me(Me.tableInjectionWells.TubingCasingColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInjectionWells.TubingCasingColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same DBNull rule; LongString is the last column, ItemArray(6).
        ''' </summary>
        Public Property LongString() As Integer
            Get
                Try
                    Return CType(Me(Me.tableInjectionWells.LongStringColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInjectionWells.LongStringColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' True only for DBNull; an empty WellName returns False.
        ''' </summary>
        Public Function IsWellNameNull() As Boolean
            Return Me.IsNull(Me.tableInjectionWells.WellNameColumn)
        End Function
        
        Public Sub SetWellNameNull()
            Me(Me.tableInjectionWells.WellNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Check before reading InjPressDate.
        ''' </summary>
        Public Function IsInjPressDateNull() As Boolean
            Return Me.IsNull(Me.tableInjectionWells.InjPressDateColumn)
        End Function
        
        ''' <summary>
        ''' Records the date as missing.
        ''' </summary>
        Public Sub SetInjPressDateNull()
            Me(Me.tableInjectionWells.InjPressDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Check before reading TubingString.
        ''' </summary>
        Public Function IsTubingStringNull() As Boolean
            Return Me.IsNull(Me.tableInjectionWells.TubingStringColumn)
        End Function
        
        Public Sub SetTubingStringNull()
            Me(Me.tableInjectionWells.TubingStringColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Check before reading TubingCasing.
        ''' </summary>
        Public Function IsTubingCasingNull() As Boolean
            Return Me.IsNull(Me.tableInjectionWells.TubingCasingColumn)
        End Function
        
        Public Sub SetTubingCasingNull()
            Me(Me.tableInjectionWells.TubingCasingColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Check before reading LongString.
        ''' </summary>
        Public Function IsLongStringNull() As Boolean
            Return Me.IsNull(Me.tableInjectionWells.LongStringColumn)
        End Function
        
        ''' <summary>
        ''' Clears LongString to DBNull without affecting the key.
        ''' </summary>
        Public Sub SetLongStringNull()
            Me(Me.tableInjectionWells.LongStringColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    ''' <summary>
    ''' Event argument for the InjectionWells events.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class InjectionWellsRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As InjectionWellsRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores the row and action passed from the table's On... overrides; both are read-only
        ''' afterwards.
        ''' </summary>
        Public Sub New(ByVal row As InjectionWellsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As InjectionWellsRow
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
