Option Strict Off
Option Explicit On

Namespace eReport
'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Diagnostics.DebuggerStepThrough()>  _
Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Private tabletblXMLCompany As tblXMLCompanyDataTable
    
    Private tabletblXMLDisposition As tblXMLDispositionDataTable
    
    Private tabletblXMLFacility As tblXMLFacilityDataTable
    
    Private tabletblXMLProduction As tblXMLProductionDataTable
    
    Private tabletblQCLog As tblQCLogDataTable
    
    Private tabletblXMLInjection As tblXMLInjectionDataTable
    
    Private tabletblXMLInjection2 As tblXMLInjection2DataTable
    
    Private tabletblXMLInjPress2 As tblXMLInjPress2DataTable
    
    Private tabletblXMLFacility2 As tblXMLFacility2DataTable
    
    Private tabletblXMLInventory As tblXMLInventoryDataTable
    
    Private tabletblXMLInjPress As tblXMLInjPressDataTable
    
    Private relationtblXMLInjectiontblXMLInjPress As Global.System.Data.DataRelation
    
    Private relationtblXMLFacilitytblXMLInventory As Global.System.Data.DataRelation
    
    Private relationtblXMLFacilitytblXMLFacility2 As Global.System.Data.DataRelation
    
    Private relationtblXMLInjection2tblXMLInjPress2 As Global.System.Data.DataRelation
    
    Private relationtblXMLFacility2tblXMLInjection2 As Global.System.Data.DataRelation
    
    Private relationtblXMLFacilitytblXMLInjection As Global.System.Data.DataRelation
    
    Private relationtblXMLFacilitytblXMLProduction As Global.System.Data.DataRelation
    
    Private relationtblXMLCompanytblXMLFacility As Global.System.Data.DataRelation
    
    Private relationtblXMLProductiontblXMLDisposition As Global.System.Data.DataRelation
    
    Public Sub New()
        MyBase.New
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler Me.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)
        If (Not (strSchema) Is Nothing) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("tblXMLCompany")) Is Nothing) Then
                Me.Tables.Add(New tblXMLCompanyDataTable(ds.Tables("tblXMLCompany")))
            End If
            If (Not (ds.Tables("tblXMLDisposition")) Is Nothing) Then
                Me.Tables.Add(New tblXMLDispositionDataTable(ds.Tables("tblXMLDisposition")))
            End If
            If (Not (ds.Tables("tblXMLFacility")) Is Nothing) Then
                Me.Tables.Add(New tblXMLFacilityDataTable(ds.Tables("tblXMLFacility")))
            End If
            If (Not (ds.Tables("tblXMLProduction")) Is Nothing) Then
                Me.Tables.Add(New tblXMLProductionDataTable(ds.Tables("tblXMLProduction")))
            End If
            If (Not (ds.Tables("tblQCLog")) Is Nothing) Then
                Me.Tables.Add(New tblQCLogDataTable(ds.Tables("tblQCLog")))
            End If
            If (Not (ds.Tables("tblXMLInjection")) Is Nothing) Then
                Me.Tables.Add(New tblXMLInjectionDataTable(ds.Tables("tblXMLInjection")))
            End If
            If (Not (ds.Tables("tblXMLInjection2")) Is Nothing) Then
                Me.Tables.Add(New tblXMLInjection2DataTable(ds.Tables("tblXMLInjection2")))
            End If
            If (Not (ds.Tables("tblXMLInjPress2")) Is Nothing) Then
                Me.Tables.Add(New tblXMLInjPress2DataTable(ds.Tables("tblXMLInjPress2")))
            End If
            If (Not (ds.Tables("tblXMLFacility2")) Is Nothing) Then
                Me.Tables.Add(New tblXMLFacility2DataTable(ds.Tables("tblXMLFacility2")))
            End If
            If (Not (ds.Tables("tblXMLInventory")) Is Nothing) Then
                Me.Tables.Add(New tblXMLInventoryDataTable(ds.Tables("tblXMLInventory")))
            End If
            If (Not (ds.Tables("tblXMLInjPress")) Is Nothing) Then
                Me.Tables.Add(New tblXMLInjPressDataTable(ds.Tables("tblXMLInjPress")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.InitClass
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler Me.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblXMLCompany() As tblXMLCompanyDataTable
        Get
            Return Me.tabletblXMLCompany
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblXMLDisposition() As tblXMLDispositionDataTable
        Get
            Return Me.tabletblXMLDisposition
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblXMLFacility() As tblXMLFacilityDataTable
        Get
            Return Me.tabletblXMLFacility
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblXMLProduction() As tblXMLProductionDataTable
        Get
            Return Me.tabletblXMLProduction
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblQCLog() As tblQCLogDataTable
        Get
            Return Me.tabletblQCLog
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblXMLInjection() As tblXMLInjectionDataTable
        Get
            Return Me.tabletblXMLInjection
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblXMLInjection2() As tblXMLInjection2DataTable
        Get
            Return Me.tabletblXMLInjection2
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblXMLInjPress2() As tblXMLInjPress2DataTable
        Get
            Return Me.tabletblXMLInjPress2
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblXMLFacility2() As tblXMLFacility2DataTable
        Get
            Return Me.tabletblXMLFacility2
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblXMLInventory() As tblXMLInventoryDataTable
        Get
            Return Me.tabletblXMLInventory
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblXMLInjPress() As tblXMLInjPressDataTable
        Get
            Return Me.tabletblXMLInjPress
        End Get
    End Property
    
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DataSet1 = CType(MyBase.Clone, DataSet1)
        cln.InitVars
        Return cln
    End Function
    
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        Me.Reset
        Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
        ds.ReadXml(reader)
        If (Not (ds.Tables("tblXMLCompany")) Is Nothing) Then
            Me.Tables.Add(New tblXMLCompanyDataTable(ds.Tables("tblXMLCompany")))
        End If
        If (Not (ds.Tables("tblXMLDisposition")) Is Nothing) Then
            Me.Tables.Add(New tblXMLDispositionDataTable(ds.Tables("tblXMLDisposition")))
        End If
        If (Not (ds.Tables("tblXMLFacility")) Is Nothing) Then
            Me.Tables.Add(New tblXMLFacilityDataTable(ds.Tables("tblXMLFacility")))
        End If
        If (Not (ds.Tables("tblXMLProduction")) Is Nothing) Then
            Me.Tables.Add(New tblXMLProductionDataTable(ds.Tables("tblXMLProduction")))
        End If
        If (Not (ds.Tables("tblQCLog")) Is Nothing) Then
            Me.Tables.Add(New tblQCLogDataTable(ds.Tables("tblQCLog")))
        End If
        If (Not (ds.Tables("tblXMLInjection")) Is Nothing) Then
            Me.Tables.Add(New tblXMLInjectionDataTable(ds.Tables("tblXMLInjection")))
        End If
        If (Not (ds.Tables("tblXMLInjection2")) Is Nothing) Then
            Me.Tables.Add(New tblXMLInjection2DataTable(ds.Tables("tblXMLInjection2")))
        End If
        If (Not (ds.Tables("tblXMLInjPress2")) Is Nothing) Then
            Me.Tables.Add(New tblXMLInjPress2DataTable(ds.Tables("tblXMLInjPress2")))
        End If
        If (Not (ds.Tables("tblXMLFacility2")) Is Nothing) Then
            Me.Tables.Add(New tblXMLFacility2DataTable(ds.Tables("tblXMLFacility2")))
        End If
        If (Not (ds.Tables("tblXMLInventory")) Is Nothing) Then
            Me.Tables.Add(New tblXMLInventoryDataTable(ds.Tables("tblXMLInventory")))
        End If
        If (Not (ds.Tables("tblXMLInjPress")) Is Nothing) Then
            Me.Tables.Add(New tblXMLInjPressDataTable(ds.Tables("tblXMLInjPress")))
        End If
        Me.DataSetName = ds.DataSetName
        Me.Prefix = ds.Prefix
        Me.Namespace = ds.Namespace
        Me.Locale = ds.Locale
        Me.CaseSensitive = ds.CaseSensitive
        Me.EnforceConstraints = ds.EnforceConstraints
        Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
        Me.InitVars
    End Sub
    
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    Friend Overloads Sub InitVars()
        Me.tabletblXMLCompany = CType(Me.Tables("tblXMLCompany"),tblXMLCompanyDataTable)
        If (Not (Me.tabletblXMLCompany) Is Nothing) Then
            Me.tabletblXMLCompany.InitVars
        End If
        Me.tabletblXMLDisposition = CType(Me.Tables("tblXMLDisposition"),tblXMLDispositionDataTable)
        If (Not (Me.tabletblXMLDisposition) Is Nothing) Then
            Me.tabletblXMLDisposition.InitVars
        End If
        Me.tabletblXMLFacility = CType(Me.Tables("tblXMLFacility"),tblXMLFacilityDataTable)
        If (Not (Me.tabletblXMLFacility) Is Nothing) Then
            Me.tabletblXMLFacility.InitVars
        End If
        Me.tabletblXMLProduction = CType(Me.Tables("tblXMLProduction"),tblXMLProductionDataTable)
        If (Not (Me.tabletblXMLProduction) Is Nothing) Then
            Me.tabletblXMLProduction.InitVars
        End If
        Me.tabletblQCLog = CType(Me.Tables("tblQCLog"),tblQCLogDataTable)
        If (Not (Me.tabletblQCLog) Is Nothing) Then
            Me.tabletblQCLog.InitVars
        End If
        Me.tabletblXMLInjection = CType(Me.Tables("tblXMLInjection"),tblXMLInjectionDataTable)
        If (Not (Me.tabletblXMLInjection) Is Nothing) Then
            Me.tabletblXMLInjection.InitVars
        End If
        Me.tabletblXMLInjection2 = CType(Me.Tables("tblXMLInjection2"),tblXMLInjection2DataTable)
        If (Not (Me.tabletblXMLInjection2) Is Nothing) Then
            Me.tabletblXMLInjection2.InitVars
        End If
        Me.tabletblXMLInjPress2 = CType(Me.Tables("tblXMLInjPress2"),tblXMLInjPress2DataTable)
        If (Not (Me.tabletblXMLInjPress2) Is Nothing) Then
            Me.tabletblXMLInjPress2.InitVars
        End If
        Me.tabletblXMLFacility2 = CType(Me.Tables("tblXMLFacility2"),tblXMLFacility2DataTable)
        If (Not (Me.tabletblXMLFacility2) Is Nothing) Then
            Me.tabletblXMLFacility2.InitVars
        End If
        Me.tabletblXMLInventory = CType(Me.Tables("tblXMLInventory"),tblXMLInventoryDataTable)
        If (Not (Me.tabletblXMLInventory) Is Nothing) Then
            Me.tabletblXMLInventory.InitVars
        End If
        Me.tabletblXMLInjPress = CType(Me.Tables("tblXMLInjPress"),tblXMLInjPressDataTable)
        If (Not (Me.tabletblXMLInjPress) Is Nothing) Then
            Me.tabletblXMLInjPress.InitVars
        End If
        Me.relationtblXMLInjectiontblXMLInjPress = Me.Relations("tblXMLInjectiontblXMLInjPress")
        Me.relationtblXMLFacilitytblXMLInventory = Me.Relations("tblXMLFacilitytblXMLInventory")
        Me.relationtblXMLFacilitytblXMLFacility2 = Me.Relations("tblXMLFacilitytblXMLFacility2")
        Me.relationtblXMLInjection2tblXMLInjPress2 = Me.Relations("tblXMLInjection2tblXMLInjPress2")
        Me.relationtblXMLFacility2tblXMLInjection2 = Me.Relations("tblXMLFacility2tblXMLInjection2")
        Me.relationtblXMLFacilitytblXMLInjection = Me.Relations("tblXMLFacilitytblXMLInjection")
        Me.relationtblXMLFacilitytblXMLProduction = Me.Relations("tblXMLFacilitytblXMLProduction")
        Me.relationtblXMLCompanytblXMLFacility = Me.Relations("tblXMLCompanytblXMLFacility")
        Me.relationtblXMLProductiontblXMLDisposition = Me.Relations("tblXMLProductiontblXMLDisposition")
    End Sub
    
    Private Sub InitClass()
        Me.DataSetName = "DataSet1"
        Me.Prefix = ""
        Me.Namespace = "http://www.tempuri.org/DataSet1.xsd"
        Me.Locale = New Global.System.Globalization.CultureInfo("en-US")
        Me.CaseSensitive = false
        Me.EnforceConstraints = true
        Me.tabletblXMLCompany = New tblXMLCompanyDataTable()
        Me.Tables.Add(Me.tabletblXMLCompany)
        Me.tabletblXMLDisposition = New tblXMLDispositionDataTable()
        Me.Tables.Add(Me.tabletblXMLDisposition)
        Me.tabletblXMLFacility = New tblXMLFacilityDataTable()
        Me.Tables.Add(Me.tabletblXMLFacility)
        Me.tabletblXMLProduction = New tblXMLProductionDataTable()
        Me.Tables.Add(Me.tabletblXMLProduction)
        Me.tabletblQCLog = New tblQCLogDataTable()
        Me.Tables.Add(Me.tabletblQCLog)
        Me.tabletblXMLInjection = New tblXMLInjectionDataTable()
        Me.Tables.Add(Me.tabletblXMLInjection)
        Me.tabletblXMLInjection2 = New tblXMLInjection2DataTable()
        Me.Tables.Add(Me.tabletblXMLInjection2)
        Me.tabletblXMLInjPress2 = New tblXMLInjPress2DataTable()
        Me.Tables.Add(Me.tabletblXMLInjPress2)
        Me.tabletblXMLFacility2 = New tblXMLFacility2DataTable()
        Me.Tables.Add(Me.tabletblXMLFacility2)
        Me.tabletblXMLInventory = New tblXMLInventoryDataTable()
        Me.Tables.Add(Me.tabletblXMLInventory)
        Me.tabletblXMLInjPress = New tblXMLInjPressDataTable()
        Me.Tables.Add(Me.tabletblXMLInjPress)
        Dim fkc As Global.System.Data.ForeignKeyConstraint
        fkc = New Global.System.Data.ForeignKeyConstraint("tblXMLProductiontblXMLDisposition", New Global.System.Data.DataColumn() {Me.tabletblXMLProduction.PrimaryKeyColumn}, New Global.System.Data.DataColumn() {Me.tabletblXMLDisposition.ForeignKeyColumn})
        Me.tabletblXMLDisposition.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("tblXMLCompanytblXMLFacility", New Global.System.Data.DataColumn() {Me.tabletblXMLCompany.PrimaryKeyColumn}, New Global.System.Data.DataColumn() {Me.tabletblXMLFacility.ForeignKeyColumn})
        Me.tabletblXMLFacility.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("tblXMLFacilitytblXMLProduction", New Global.System.Data.DataColumn() {Me.tabletblXMLFacility.PrimaryKeyColumn}, New Global.System.Data.DataColumn() {Me.tabletblXMLProduction.ForeignKeyColumn})
        Me.tabletblXMLProduction.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("tblXMLFacilitytblXMLInjection", New Global.System.Data.DataColumn() {Me.tabletblXMLFacility.PrimaryKeyColumn}, New Global.System.Data.DataColumn() {Me.tabletblXMLInjection.ForeignKeyColumn})
        Me.tabletblXMLInjection.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("tblXMLFacility2tblXMLInjection2", New Global.System.Data.DataColumn() {Me.tabletblXMLFacility2.PrimaryKeyColumn}, New Global.System.Data.DataColumn() {Me.tabletblXMLInjection2.ForeignKeyColumn})
        Me.tabletblXMLInjection2.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("tblXMLInjection2tblXMLInjPress2", New Global.System.Data.DataColumn() {Me.tabletblXMLInjection2.PrimaryKeyColumn}, New Global.System.Data.DataColumn() {Me.tabletblXMLInjPress2.ForeignKeyColumn})
        Me.tabletblXMLInjPress2.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("tblXMLFacilitytblXMLFacility2", New Global.System.Data.DataColumn() {Me.tabletblXMLFacility.PrimaryKeyColumn}, New Global.System.Data.DataColumn() {Me.tabletblXMLFacility2.ForeignKeyColumn})
        Me.tabletblXMLFacility2.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("tblXMLFacilitytblXMLInventory", New Global.System.Data.DataColumn() {Me.tabletblXMLFacility.PrimaryKeyColumn}, New Global.System.Data.DataColumn() {Me.tabletblXMLInventory.ForeignKeyColumn})
        Me.tabletblXMLInventory.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("tblXMLInjectiontblXMLInjPress", New Global.System.Data.DataColumn() {Me.tabletblXMLInjection.PrimaryKeyColumn}, New Global.System.Data.DataColumn() {Me.tabletblXMLInjPress.ForeignKeyColumn})
        Me.tabletblXMLInjPress.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.Cascade
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationtblXMLInjectiontblXMLInjPress = New Global.System.Data.DataRelation("tblXMLInjectiontblXMLInjPress", New Global.System.Data.DataColumn() {Me.tabletblXMLInjection.PrimaryKeyColumn}, New Global.System.Data.DataColumn() {Me.tabletblXMLInjPress.ForeignKeyColumn}, false)
        Me.Relations.Add(Me.relationtblXMLInjectiontblXMLInjPress)
        Me.relationtblXMLFacilitytblXMLInventory = New Global.System.Data.DataRelation("tblXMLFacilitytblXMLInventory", New Global.System.Data.DataColumn() {Me.tabletblXMLFacility.PrimaryKeyColumn}, New Global.System.Data.DataColumn() {Me.tabletblXMLInventory.ForeignKeyColumn}, false)
        Me.Relations.Add(Me.relationtblXMLFacilitytblXMLInventory)
        Me.relationtblXMLFacilitytblXMLFacility2 = New Global.System.Data.DataRelation("tblXMLFacilitytblXMLFacility2", New Global.System.Data.DataColumn() {Me.tabletblXMLFacility.PrimaryKeyColumn}, New Global.System.Data.DataColumn() {Me.tabletblXMLFacility2.ForeignKeyColumn}, false)
        Me.Relations.Add(Me.relationtblXMLFacilitytblXMLFacility2)
        Me.relationtblXMLInjection2tblXMLInjPress2 = New Global.System.Data.DataRelation("tblXMLInjection2tblXMLInjPress2", New Global.System.Data.DataColumn() {Me.tabletblXMLInjection2.PrimaryKeyColumn}, New Global.System.Data.DataColumn() {Me.tabletblXMLInjPress2.ForeignKeyColumn}, false)
        Me.Relations.Add(Me.relationtblXMLInjection2tblXMLInjPress2)
        Me.relationtblXMLFacility2tblXMLInjection2 = New Global.System.Data.DataRelation("tblXMLFacility2tblXMLInjection2", New Global.System.Data.DataColumn() {Me.tabletblXMLFacility2.PrimaryKeyColumn}, New Global.System.Data.DataColumn() {Me.tabletblXMLInjection2.ForeignKeyColumn}, false)
        Me.Relations.Add(Me.relationtblXMLFacility2tblXMLInjection2)
        Me.relationtblXMLFacilitytblXMLInjection = New Global.System.Data.DataRelation("tblXMLFacilitytblXMLInjection", New Global.System.Data.DataColumn() {Me.tabletblXMLFacility.PrimaryKeyColumn}, New Global.System.Data.DataColumn() {Me.tabletblXMLInjection.ForeignKeyColumn}, false)
        Me.Relations.Add(Me.relationtblXMLFacilitytblXMLInjection)
        Me.relationtblXMLFacilitytblXMLProduction = New Global.System.Data.DataRelation("tblXMLFacilitytblXMLProduction", New Global.System.Data.DataColumn() {Me.tabletblXMLFacility.PrimaryKeyColumn}, New Global.System.Data.DataColumn() {Me.tabletblXMLProduction.ForeignKeyColumn}, false)
        Me.Relations.Add(Me.relationtblXMLFacilitytblXMLProduction)
        Me.relationtblXMLCompanytblXMLFacility = New Global.System.Data.DataRelation("tblXMLCompanytblXMLFacility", New Global.System.Data.DataColumn() {Me.tabletblXMLCompany.PrimaryKeyColumn}, New Global.System.Data.DataColumn() {Me.tabletblXMLFacility.ForeignKeyColumn}, false)
        Me.Relations.Add(Me.relationtblXMLCompanytblXMLFacility)
        Me.relationtblXMLProductiontblXMLDisposition = New Global.System.Data.DataRelation("tblXMLProductiontblXMLDisposition", New Global.System.Data.DataColumn() {Me.tabletblXMLProduction.PrimaryKeyColumn}, New Global.System.Data.DataColumn() {Me.tabletblXMLDisposition.ForeignKeyColumn}, false)
        Me.Relations.Add(Me.relationtblXMLProductiontblXMLDisposition)
    End Sub
    
    Private Function ShouldSerializetblXMLCompany() As Boolean
        Return false
    End Function
    
    Private Function ShouldSerializetblXMLDisposition() As Boolean
        Return false
    End Function
    
    Private Function ShouldSerializetblXMLFacility() As Boolean
        Return false
    End Function
    
    Private Function ShouldSerializetblXMLProduction() As Boolean
        Return false
    End Function
    
    Private Function ShouldSerializetblQCLog() As Boolean
        Return false
    End Function
    
    Private Function ShouldSerializetblXMLInjection() As Boolean
        Return false
    End Function
    
    Private Function ShouldSerializetblXMLInjection2() As Boolean
        Return false
    End Function
    
    Private Function ShouldSerializetblXMLInjPress2() As Boolean
        Return false
    End Function
    
    Private Function ShouldSerializetblXMLFacility2() As Boolean
        Return false
    End Function
    
    Private Function ShouldSerializetblXMLInventory() As Boolean
        Return false
    End Function
    
    Private Function ShouldSerializetblXMLInjPress() As Boolean
        Return false
    End Function
    
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class tblXMLCompanyDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Public Event tblXMLCompanyRowChanged As tblXMLCompanyRowChangeEventHandler
        
        Private columnPrimaryKey As Global.System.Data.DataColumn
        
        Private columnForeignKey As Global.System.Data.DataColumn
        
        Private columnCompID As Global.System.Data.DataColumn
        
        Private columnCompName As Global.System.Data.DataColumn
        
        Private columnCompCustomerNumber As Global.System.Data.DataColumn
        
        Private columnCompStreetNumber As Global.System.Data.DataColumn
        
        Private columnCompStreetName As Global.System.Data.DataColumn
        
        Private columnCompStreetDir As Global.System.Data.DataColumn
        
        Private columnCompCity As Global.System.Data.DataColumn
        
        Private columnCompState As Global.System.Data.DataColumn
        
        Private columnCompZip As Global.System.Data.DataColumn
        
        Private columnCompCountry As Global.System.Data.DataColumn
        
        Private columnCompPhone As Global.System.Data.DataColumn
        
        Private columnCompFax As Global.System.Data.DataColumn
        
    End Class
    
End Class
End Namespace
