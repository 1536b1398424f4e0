Option Strict Off
Option Explicit On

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
    
    Public Delegate Sub tblXMLCompanyRowChangeEventHandler(ByVal sender As Object, ByVal e As tblXMLCompanyRowChangeEvent)
    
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
        
        Public Sub New()
            MyBase.New("tblXMLCompany")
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
        
        Friend ReadOnly Property CompIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompID
            End Get
        End Property
        
        Friend ReadOnly Property CompNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompName
            End Get
        End Property
        
        Friend ReadOnly Property CompCustomerNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompCustomerNumber
            End Get
        End Property
        
        Friend ReadOnly Property CompStreetNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompStreetNumber
            End Get
        End Property
        
        Friend ReadOnly Property CompStreetNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompStreetName
            End Get
        End Property
        
        Friend ReadOnly Property CompStreetDirColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompStreetDir
            End Get
        End Property
        
        Friend ReadOnly Property CompCityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompCity
            End Get
        End Property
        
        Friend ReadOnly Property CompStateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompState
            End Get
        End Property
        
        Friend ReadOnly Property CompZipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompZip
            End Get
        End Property
        
        Friend ReadOnly Property CompCountryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompCountry
            End Get
        End Property
        
        Friend ReadOnly Property CompPhoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompPhone
            End Get
        End Property
        
        Friend ReadOnly Property CompFaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompFax
            End Get
        End Property
        
        Public Event tblXMLCompanyRowChanging As tblXMLCompanyRowChangeEventHandler
        
        Public Event tblXMLCompanyRowDeleting As tblXMLCompanyRowChangeEventHandler
        
        Public Event tblXMLCompanyRowDeleted As tblXMLCompanyRowChangeEventHandler
        
        Public Overloads Sub AddtblXMLCompanyRow(ByVal row As tblXMLCompanyRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblXMLCompanyDataTable = CType(MyBase.Clone,tblXMLCompanyDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblXMLCompanyDataTable
        End Function
        
        Friend Sub InitVars()
            Me.columnPrimaryKey = MyBase.Columns("PrimaryKey")
            Me.columnForeignKey = MyBase.Columns("ForeignKey")
            Me.columnCompID = MyBase.Columns("CompID")
            Me.columnCompName = MyBase.Columns("CompName")
            Me.columnCompCustomerNumber = MyBase.Columns("CompCustomerNumber")
            Me.columnCompStreetNumber = MyBase.Columns("CompStreetNumber")
            Me.columnCompStreetName = MyBase.Columns("CompStreetName")
            Me.columnCompStreetDir = MyBase.Columns("CompStreetDir")
            Me.columnCompCity = MyBase.Columns("CompCity")
            Me.columnCompState = MyBase.Columns("CompState")
            Me.columnCompZip = MyBase.Columns("CompZip")
            Me.columnCompCountry = MyBase.Columns("CompCountry")
            Me.columnCompPhone = MyBase.Columns("CompPhone")
            Me.columnCompFax = MyBase.Columns("CompFax")
        End Sub
        
        Private Sub InitClass()
            Me.columnPrimaryKey = New Global.System.Data.DataColumn("PrimaryKey", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrimaryKey)
            Me.columnForeignKey = New Global.System.Data.DataColumn("ForeignKey", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForeignKey)
            Me.columnCompID = New Global.System.Data.DataColumn("CompID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompID)
            Me.columnCompName = New Global.System.Data.DataColumn("CompName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompName)
            Me.columnCompCustomerNumber = New Global.System.Data.DataColumn("CompCustomerNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompCustomerNumber)
            Me.columnCompStreetNumber = New Global.System.Data.DataColumn("CompStreetNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompStreetNumber)
            Me.columnCompStreetName = New Global.System.Data.DataColumn("CompStreetName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompStreetName)
            Me.columnCompStreetDir = New Global.System.Data.DataColumn("CompStreetDir", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompStreetDir)
            Me.columnCompCity = New Global.System.Data.DataColumn("CompCity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompCity)
            Me.columnCompState = New Global.System.Data.DataColumn("CompState", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompState)
            Me.columnCompZip = New Global.System.Data.DataColumn("CompZip", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompZip)
            Me.columnCompCountry = New Global.System.Data.DataColumn("CompCountry", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompCountry)
            Me.columnCompPhone = New Global.System.Data.DataColumn("CompPhone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompPhone)
            Me.columnCompFax = New Global.System.Data.DataColumn("CompFax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompFax)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnPrimaryKey}, true))
            Me.columnPrimaryKey.AutoIncrement = true
            Me.columnPrimaryKey.AutoIncrementSeed = 1
            Me.columnPrimaryKey.AllowDBNull = false
            Me.columnPrimaryKey.ReadOnly = true
            Me.columnPrimaryKey.Unique = true
        End Sub
        
        Public Function NewtblXMLCompanyRow() As tblXMLCompanyRow
            Return CType(Me.NewRow,tblXMLCompanyRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblXMLCompanyRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblXMLCompanyRow)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblXMLCompanyRowChanged(Me, New tblXMLCompanyRowChangeEvent(CType(e.Row,tblXMLCompanyRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblXMLCompanyRowChanging(Me, New tblXMLCompanyRowChangeEvent(CType(e.Row,tblXMLCompanyRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblXMLCompanyRowDeleted(Me, New tblXMLCompanyRowChangeEvent(CType(e.Row,tblXMLCompanyRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblXMLCompanyRowDeleting(Me, New tblXMLCompanyRowChangeEvent(CType(e.Row,tblXMLCompanyRow), e.Action))
        End Sub
    End Class
    
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class tblXMLCompanyRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblXMLCompany As tblXMLCompanyDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblXMLCompany = CType(Me.Table,tblXMLCompanyDataTable)
        End Sub
        
        Public Property PrimaryKey() As Integer
            Get
                Return CType(Me(Me.tabletblXMLCompany.PrimaryKeyColumn),Integer)
            End Get
            Set
                Me(Me.tabletblXMLCompany.PrimaryKeyColumn) = value
            End Set
        End Property
        
        Public Property ForeignKey() As Integer
            Get
                Try
                    Return CType(Me(Me.tabletblXMLCompany.ForeignKeyColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblXMLCompany.ForeignKeyColumn) = value
            End Set
        End Property
        
        Public Property CompID() As String
            Get
                Try
                    Return CType(Me(Me.tabletblXMLCompany.CompIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblXMLCompany.CompIDColumn) = value
            End Set
        End Property
    End Class
    
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class tblXMLCompanyRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tblXMLCompanyRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As tblXMLCompanyRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As tblXMLCompanyRow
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
    
    Public Delegate Sub tblXMLFacilityRowChangeEventHandler(ByVal sender As Object, ByVal e As tblXMLFacilityRowChangeEvent)
    
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class tblXMLFacilityDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnPrimaryKey As Global.System.Data.DataColumn
        
        Private columnForeignKey As Global.System.Data.DataColumn
        
        Private columnFacID As Global.System.Data.DataColumn
        
        Private columnFacName As Global.System.Data.DataColumn
        
        Private columnFacType As Global.System.Data.DataColumn
        
        Private columnFacAmend As Global.System.Data.DataColumn
        
        Private columnFacReportPeriod As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New("tblXMLFacility")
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
        
        Friend ReadOnly Property FacIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFacID
            End Get
        End Property
        
        Friend ReadOnly Property FacNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFacName
            End Get
        End Property
        
        Friend ReadOnly Property FacTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFacType
            End Get
        End Property
        
        Friend ReadOnly Property FacAmendColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFacAmend
            End Get
        End Property
        
        Friend ReadOnly Property FacReportPeriodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFacReportPeriod
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblXMLFacilityRow
            Get
                Return CType(Me.Rows(index),tblXMLFacilityRow)
            End Get
        End Property
        
        Public Event tblXMLFacilityRowChanging As tblXMLFacilityRowChangeEventHandler
        
        Public Event tblXMLFacilityRowChanged As tblXMLFacilityRowChangeEventHandler
        
        Public Event tblXMLFacilityRowDeleting As tblXMLFacilityRowChangeEventHandler
        
        Public Event tblXMLFacilityRowDeleted As tblXMLFacilityRowChangeEventHandler
        
        Public Overloads Sub AddtblXMLFacilityRow(ByVal row As tblXMLFacilityRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblXMLFacilityDataTable = CType(MyBase.Clone,tblXMLFacilityDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblXMLFacilityDataTable
        End Function
        
        Friend Sub InitVars()
            Me.columnPrimaryKey = MyBase.Columns("PrimaryKey")
            Me.columnForeignKey = MyBase.Columns("ForeignKey")
            Me.columnFacID = MyBase.Columns("FacID")
            Me.columnFacName = MyBase.Columns("FacName")
            Me.columnFacType = MyBase.Columns("FacType")
            Me.columnFacAmend = MyBase.Columns("FacAmend")
            Me.columnFacReportPeriod = MyBase.Columns("FacReportPeriod")
        End Sub
        
        Private Sub InitClass()
            Me.columnPrimaryKey = New Global.System.Data.DataColumn("PrimaryKey", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrimaryKey)
            Me.columnForeignKey = New Global.System.Data.DataColumn("ForeignKey", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForeignKey)
            Me.columnFacID = New Global.System.Data.DataColumn("FacID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFacID)
            Me.columnFacName = New Global.System.Data.DataColumn("FacName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFacName)
            Me.columnFacType = New Global.System.Data.DataColumn("FacType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFacType)
            Me.columnFacAmend = New Global.System.Data.DataColumn("FacAmend", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFacAmend)
            Me.columnFacReportPeriod = New Global.System.Data.DataColumn("FacReportPeriod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFacReportPeriod)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnPrimaryKey}, true))
            Me.columnPrimaryKey.AutoIncrement = true
            Me.columnPrimaryKey.AutoIncrementSeed = 1
            Me.columnPrimaryKey.AllowDBNull = false
            Me.columnPrimaryKey.ReadOnly = true
            Me.columnPrimaryKey.Unique = true
        End Sub
        
        Public Function NewtblXMLFacilityRow() As tblXMLFacilityRow
            Return CType(Me.NewRow,tblXMLFacilityRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblXMLFacilityRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblXMLFacilityRow)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblXMLFacilityRowChanged(Me, New tblXMLFacilityRowChangeEvent(CType(e.Row,tblXMLFacilityRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblXMLFacilityRowChanging(Me, New tblXMLFacilityRowChangeEvent(CType(e.Row,tblXMLFacilityRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblXMLFacilityRowDeleted(Me, New tblXMLFacilityRowChangeEvent(CType(e.Row,tblXMLFacilityRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblXMLFacilityRowDeleting(Me, New tblXMLFacilityRowChangeEvent(CType(e.Row,tblXMLFacilityRow), e.Action))
        End Sub
    End Class
    
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class tblXMLFacilityRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblXMLFacility As tblXMLFacilityDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblXMLFacility = CType(Me.Table,tblXMLFacilityDataTable)
        End Sub
        
        Public Property PrimaryKey() As Integer
            Get
                Return CType(Me(Me.tabletblXMLFacility.PrimaryKeyColumn),Integer)
            End Get
            Set
                Me(Me.tabletblXMLFacility.PrimaryKeyColumn) = value
            End Set
        End Property
        
        Public Property ForeignKey() As Integer
            Get
                Try
                    Return CType(Me(Me.tabletblXMLFacility.ForeignKeyColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblXMLFacility.ForeignKeyColumn) = value
            End Set
        End Property
        
        Public Property FacID() As String
            Get
                Try
                    Return CType(Me(Me.tabletblXMLFacility.FacIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblXMLFacility.FacIDColumn) = value
            End Set
        End Property
        
        Public Property FacName() As String
            Get
                Try
                    Return CType(Me(Me.tabletblXMLFacility.FacNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblXMLFacility.FacNameColumn) = value
            End Set
        End Property
        
        Public Property FacType() As String
            Get
                Try
                    Return CType(Me(Me.tabletblXMLFacility.FacTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblXMLFacility.FacTypeColumn) = value
            End Set
        End Property
        
        Public Property FacAmend() As Boolean
            Get
                Try
                    Return CType(Me(Me.tabletblXMLFacility.FacAmendColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblXMLFacility.FacAmendColumn) = value
            End Set
        End Property
        
        Public Property FacReportPeriod() As String
            Get
                Try
                    Return CType(Me(Me.tabletblXMLFacility.FacReportPeriodColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblXMLFacility.FacReportPeriodColumn) = value
            End Set
        End Property
        
        Public Function IsFacNameNull() As Boolean
            Return Me.IsNull(Me.tabletblXMLFacility.FacNameColumn)
        End Function
        
        Public Sub SetFacNameNull()
            Me(Me.tabletblXMLFacility.FacNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFacAmendNull() As Boolean
            Return Me.IsNull(Me.tabletblXMLFacility.FacAmendColumn)
        End Function
        
        Public Sub SetFacAmendNull()
            Me(Me.tabletblXMLFacility.FacAmendColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class tblXMLFacilityRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tblXMLFacilityRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As tblXMLFacilityRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As tblXMLFacilityRow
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
    
    Public Delegate Sub tblXMLFacility2RowChangeEventHandler(ByVal sender As Object, ByVal e As tblXMLFacility2RowChangeEvent)
    
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class tblXMLFacility2DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnPrimaryKey As Global.System.Data.DataColumn
        
        Private columnForeignKey As Global.System.Data.DataColumn
        
        Private columnParentKey As Global.System.Data.DataColumn
        
        Private columnFacID As Global.System.Data.DataColumn
        
        Private columnFacName As Global.System.Data.DataColumn
        
        Private columnFacReportPeriod As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New("tblXMLFacility2")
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
        
        Friend ReadOnly Property ParentKeyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnParentKey
            End Get
        End Property
        
        Friend ReadOnly Property FacIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFacID
            End Get
        End Property
        
        Friend ReadOnly Property FacNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFacName
            End Get
        End Property
        
        Friend ReadOnly Property FacReportPeriodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFacReportPeriod
            End Get
        End Property
        
        Public Event tblXMLFacility2RowChanging As tblXMLFacility2RowChangeEventHandler
        
        Public Event tblXMLFacility2RowChanged As tblXMLFacility2RowChangeEventHandler
        
        Public Event tblXMLFacility2RowDeleting As tblXMLFacility2RowChangeEventHandler
        
        Public Event tblXMLFacility2RowDeleted As tblXMLFacility2RowChangeEventHandler
        
        Public Overloads Sub AddtblXMLFacility2Row(ByVal row As tblXMLFacility2Row)
            Me.Rows.Add(row)
        End Sub
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblXMLFacility2DataTable = CType(MyBase.Clone,tblXMLFacility2DataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblXMLFacility2DataTable
        End Function
        
        Friend Sub InitVars()
            Me.columnPrimaryKey = MyBase.Columns("PrimaryKey")
            Me.columnForeignKey = MyBase.Columns("ForeignKey")
            Me.columnParentKey = MyBase.Columns("ParentKey")
            Me.columnFacID = MyBase.Columns("FacID")
            Me.columnFacName = MyBase.Columns("FacName")
            Me.columnFacReportPeriod = MyBase.Columns("FacReportPeriod")
        End Sub
        
        Private Sub InitClass()
            Me.columnPrimaryKey = New Global.System.Data.DataColumn("PrimaryKey", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrimaryKey)
            Me.columnForeignKey = New Global.System.Data.DataColumn("ForeignKey", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForeignKey)
            Me.columnParentKey = New Global.System.Data.DataColumn("ParentKey", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParentKey)
            Me.columnFacID = New Global.System.Data.DataColumn("FacID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFacID)
            Me.columnFacName = New Global.System.Data.DataColumn("FacName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFacName)
            Me.columnFacReportPeriod = New Global.System.Data.DataColumn("FacReportPeriod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFacReportPeriod)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnPrimaryKey}, true))
            Me.columnPrimaryKey.AutoIncrement = true
            Me.columnPrimaryKey.AutoIncrementSeed = 1
            Me.columnPrimaryKey.AllowDBNull = false
            Me.columnPrimaryKey.ReadOnly = true
            Me.columnPrimaryKey.Unique = true
        End Sub
        
        Public Function NewtblXMLFacility2Row() As tblXMLFacility2Row
            Return CType(Me.NewRow,tblXMLFacility2Row)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblXMLFacility2Row(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblXMLFacility2Row)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblXMLFacility2RowChanged(Me, New tblXMLFacility2RowChangeEvent(CType(e.Row,tblXMLFacility2Row), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblXMLFacility2RowChanging(Me, New tblXMLFacility2RowChangeEvent(CType(e.Row,tblXMLFacility2Row), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblXMLFacility2RowDeleted(Me, New tblXMLFacility2RowChangeEvent(CType(e.Row,tblXMLFacility2Row), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblXMLFacility2RowDeleting(Me, New tblXMLFacility2RowChangeEvent(CType(e.Row,tblXMLFacility2Row), e.Action))
        End Sub
    End Class
    
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class tblXMLFacility2Row
        Inherits Global.System.Data.DataRow
        
        Private tabletblXMLFacility2 As tblXMLFacility2DataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblXMLFacility2 = CType(Me.Table,tblXMLFacility2DataTable)
        End Sub
        
        Public Property PrimaryKey() As Integer
            Get
                Return CType(Me(Me.tabletblXMLFacility2.PrimaryKeyColumn),Integer)
            End Get
            Set
                Me(Me.tabletblXMLFacility2.PrimaryKeyColumn) = value
            End Set
        End Property
        
        Public Property ForeignKey() As Integer
            Get
                Try
                    Return CType(Me(Me.tabletblXMLFacility2.ForeignKeyColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblXMLFacility2.ForeignKeyColumn) = value
            End Set
        End Property
        
        Public Property FacID() As String
            Get
                Try
                    Return CType(Me(Me.tabletblXMLFacility2.FacIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblXMLFacility2.FacIDColumn) = value
            End Set
        End Property
        
        Public Property FacName() As String
            Get
                Try
                    Return CType(Me(Me.tabletblXMLFacility2.FacNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblXMLFacility2.FacNameColumn) = value
            End Set
        End Property
        
        Public Property FacReportPeriod() As String
            Get
                Try
                    Return CType(Me(Me.tabletblXMLFacility2.FacReportPeriodColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblXMLFacility2.FacReportPeriodColumn) = value
            End Set
        End Property
        
        Public Function IsFacNameNull() As Boolean
            Return Me.IsNull(Me.tabletblXMLFacility2.FacNameColumn)
        End Function
        
        Public Sub SetFacNameNull()
            Me(Me.tabletblXMLFacility2.FacNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function GettblXMLInjection2Rows() As tblXMLInjection2Row()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("tblXMLFacility2tblXMLInjection2")),tblXMLInjection2Row())
        End Function
    End Class
    
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class tblXMLFacility2RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tblXMLFacility2Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As tblXMLFacility2Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As tblXMLFacility2Row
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
    
    Public Delegate Sub tblXMLDispositionRowChangeEventHandler(ByVal sender As Object, ByVal e As tblXMLDispositionRowChangeEvent)
    
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class tblXMLDispositionDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnPrimaryKey As Global.System.Data.DataColumn
        
        Private columnForeignKey As Global.System.Data.DataColumn
        
        Private columnDispType As Global.System.Data.DataColumn
        
        Private columnDispBuyerID As Global.System.Data.DataColumn
        
        Private columnDispQuantity As Global.System.Data.DataColumn
        
        Private columnDispBTU As Global.System.Data.DataColumn
        
        Private columnDispLocID As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New("tblXMLDisposition")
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
        
        Friend ReadOnly Property DispTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDispType
            End Get
        End Property
        
        Friend ReadOnly Property DispBuyerIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDispBuyerID
            End Get
        End Property
        
        Friend ReadOnly Property DispQuantityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDispQuantity
            End Get
        End Property
        
        Friend ReadOnly Property DispBTUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDispBTU
            End Get
        End Property
        
        Friend ReadOnly Property DispLocIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDispLocID
            End Get
        End Property
        
        Public Event tblXMLDispositionRowChanging As tblXMLDispositionRowChangeEventHandler
        
        Public Event tblXMLDispositionRowChanged As tblXMLDispositionRowChangeEventHandler
        
        Public Event tblXMLDispositionRowDeleting As tblXMLDispositionRowChangeEventHandler
        
        Public Event tblXMLDispositionRowDeleted As tblXMLDispositionRowChangeEventHandler
        
        Public Overloads Sub AddtblXMLDispositionRow(ByVal row As tblXMLDispositionRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblXMLDispositionDataTable = CType(MyBase.Clone,tblXMLDispositionDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblXMLDispositionDataTable
        End Function
        
        Friend Sub InitVars()
            Me.columnPrimaryKey = MyBase.Columns("PrimaryKey")
            Me.columnForeignKey = MyBase.Columns("ForeignKey")
            Me.columnDispType = MyBase.Columns("DispType")
            Me.columnDispBuyerID = MyBase.Columns("DispBuyerID")
            Me.columnDispQuantity = MyBase.Columns("DispQuantity")
            Me.columnDispBTU = MyBase.Columns("DispBTU")
            Me.columnDispLocID = MyBase.Columns("DispLocID")
        End Sub
        
        Private Sub InitClass()
            Me.columnPrimaryKey = New Global.System.Data.DataColumn("PrimaryKey", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrimaryKey)
            Me.columnForeignKey = New Global.System.Data.DataColumn("ForeignKey", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForeignKey)
            Me.columnDispType = New Global.System.Data.DataColumn("DispType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDispType)
            Me.columnDispBuyerID = New Global.System.Data.DataColumn("DispBuyerID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDispBuyerID)
            Me.columnDispQuantity = New Global.System.Data.DataColumn("DispQuantity", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDispQuantity)
            Me.columnDispBTU = New Global.System.Data.DataColumn("DispBTU", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDispBTU)
            Me.columnDispLocID = New Global.System.Data.DataColumn("DispLocID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDispLocID)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnPrimaryKey}, true))
            Me.columnPrimaryKey.AutoIncrement = true
            Me.columnPrimaryKey.AutoIncrementSeed = 1
            Me.columnPrimaryKey.AllowDBNull = false
            Me.columnPrimaryKey.ReadOnly = true
            Me.columnPrimaryKey.Unique = true
        End Sub
        
        Public Function NewtblXMLDispositionRow() As tblXMLDispositionRow
            Return CType(Me.NewRow,tblXMLDispositionRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblXMLDispositionRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblXMLDispositionRow)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblXMLDispositionRowChanged(Me, New tblXMLDispositionRowChangeEvent(CType(e.Row,tblXMLDispositionRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblXMLDispositionRowChanging(Me, New tblXMLDispositionRowChangeEvent(CType(e.Row,tblXMLDispositionRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblXMLDispositionRowDeleted(Me, New tblXMLDispositionRowChangeEvent(CType(e.Row,tblXMLDispositionRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblXMLDispositionRowDeleting(Me, New tblXMLDispositionRowChangeEvent(CType(e.Row,tblXMLDispositionRow), e.Action))
        End Sub
    End Class
    
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class tblXMLDispositionRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblXMLDisposition As tblXMLDispositionDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblXMLDisposition = CType(Me.Table,tblXMLDispositionDataTable)
        End Sub
        
        Public Property PrimaryKey() As Integer
            Get
                Return CType(Me(Me.tabletblXMLDisposition.PrimaryKeyColumn),Integer)
            End Get
            Set
                Me(Me.tabletblXMLDisposition.PrimaryKeyColumn) = value
            End Set
        End Property
        
        Public Property ForeignKey() As Integer
            Get
                Try
                    Return CType(Me(Me.tabletblXMLDisposition.ForeignKeyColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblXMLDisposition.ForeignKeyColumn) = value
            End Set
        End Property
        
        Public Property DispType() As String
            Get
                Try
                    Return CType(Me(Me.tabletblXMLDisposition.DispTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblXMLDisposition.DispTypeColumn) = value
            End Set
        End Property
        
        Public Property DispBuyerID() As String
            Get
                Try
                    Return CType(Me(Me.tabletblXMLDisposition.DispBuyerIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblXMLDisposition.DispBuyerIDColumn) = value
            End Set
        End Property
        
        Public Property DispQuantity() As Decimal
            Get
                Try
                    Return CType(Me(Me.tabletblXMLDisposition.DispQuantityColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblXMLDisposition.DispQuantityColumn) = value
            End Set
        End Property
        
        Public Property DispLocID() As String
            Get
                Try
                    Return CType(Me(Me.tabletblXMLDisposition.DispLocIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblXMLDisposition.DispLocIDColumn) = value
            End Set
        End Property
        
        Public Function IsDispTypeNull() As Boolean
            Return Me.IsNull(Me.tabletblXMLDisposition.DispTypeColumn)
        End Function
        
        Public Sub SetDispTypeNull()
            Me(Me.tabletblXMLDisposition.DispTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsDispBuyerIDNull() As Boolean
            Return Me.IsNull(Me.tabletblXMLDisposition.DispBuyerIDColumn)
        End Function
        
        Public Sub SetDispBuyerIDNull()
            Me(Me.tabletblXMLDisposition.DispBuyerIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsDispQuantityNull() As Boolean
            Return Me.IsNull(Me.tabletblXMLDisposition.DispQuantityColumn)
        End Function
        
        Public Sub SetDispQuantityNull()
            Me(Me.tabletblXMLDisposition.DispQuantityColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsDispLocIDNull() As Boolean
            Return Me.IsNull(Me.tabletblXMLDisposition.DispLocIDColumn)
        End Function
        
        Public Sub SetDispLocIDNull()
            Me(Me.tabletblXMLDisposition.DispLocIDColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class tblXMLDispositionRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tblXMLDispositionRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As tblXMLDispositionRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As tblXMLDispositionRow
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
    
    Public Delegate Sub tblXMLInjectionRowChangeEventHandler(ByVal sender As Object, ByVal e As tblXMLInjectionRowChangeEvent)
    
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class tblXMLInjectionDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnPrimaryKey As Global.System.Data.DataColumn
        
        Private columnForeignKey As Global.System.Data.DataColumn
        
        Private columnInjFluid As Global.System.Data.DataColumn
        
        Private columnInjQuantity As Global.System.Data.DataColumn
        
        Private columnInjCumulative As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New("tblXMLInjection")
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
        
        Friend ReadOnly Property InjFluidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInjFluid
            End Get
        End Property
        
        Friend ReadOnly Property InjQuantityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInjQuantity
            End Get
        End Property
        
        Friend ReadOnly Property InjCumulativeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInjCumulative
            End Get
        End Property
        
        Public Event tblXMLInjectionRowChanging As tblXMLInjectionRowChangeEventHandler
        
        Public Event tblXMLInjectionRowChanged As tblXMLInjectionRowChangeEventHandler
        
        Public Event tblXMLInjectionRowDeleting As tblXMLInjectionRowChangeEventHandler
        
        Public Event tblXMLInjectionRowDeleted As tblXMLInjectionRowChangeEventHandler
        
        Public Overloads Sub AddtblXMLInjectionRow(ByVal row As tblXMLInjectionRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblXMLInjectionDataTable = CType(MyBase.Clone,tblXMLInjectionDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblXMLInjectionDataTable
        End Function
        
        Friend Sub InitVars()
            Me.columnPrimaryKey = MyBase.Columns("PrimaryKey")
            Me.columnForeignKey = MyBase.Columns("ForeignKey")
            Me.columnInjFluid = MyBase.Columns("InjFluid")
            Me.columnInjQuantity = MyBase.Columns("InjQuantity")
            Me.columnInjCumulative = MyBase.Columns("InjCumulative")
        End Sub
        
        Private Sub InitClass()
            Me.columnPrimaryKey = New Global.System.Data.DataColumn("PrimaryKey", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrimaryKey)
            Me.columnForeignKey = New Global.System.Data.DataColumn("ForeignKey", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForeignKey)
            Me.columnInjFluid = New Global.System.Data.DataColumn("InjFluid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInjFluid)
            Me.columnInjQuantity = New Global.System.Data.DataColumn("InjQuantity", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInjQuantity)
            Me.columnInjCumulative = New Global.System.Data.DataColumn("InjCumulative", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInjCumulative)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnPrimaryKey}, true))
            Me.columnPrimaryKey.AutoIncrement = true
            Me.columnPrimaryKey.AutoIncrementSeed = 1
            Me.columnPrimaryKey.AllowDBNull = false
            Me.columnPrimaryKey.ReadOnly = true
            Me.columnPrimaryKey.Unique = true
        End Sub
        
        Public Function NewtblXMLInjectionRow() As tblXMLInjectionRow
            Return CType(Me.NewRow,tblXMLInjectionRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblXMLInjectionRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblXMLInjectionRow)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblXMLInjectionRowChanged(Me, New tblXMLInjectionRowChangeEvent(CType(e.Row,tblXMLInjectionRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblXMLInjectionRowChanging(Me, New tblXMLInjectionRowChangeEvent(CType(e.Row,tblXMLInjectionRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblXMLInjectionRowDeleted(Me, New tblXMLInjectionRowChangeEvent(CType(e.Row,tblXMLInjectionRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblXMLInjectionRowDeleting(Me, New tblXMLInjectionRowChangeEvent(CType(e.Row,tblXMLInjectionRow), e.Action))
        End Sub
    End Class
    
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class tblXMLInjectionRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblXMLInjection As tblXMLInjectionDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblXMLInjection = CType(Me.Table,tblXMLInjectionDataTable)
        End Sub
        
        Public Property PrimaryKey() As Integer
            Get
                Return CType(Me(Me.tabletblXMLInjection.PrimaryKeyColumn),Integer)
            End Get
            Set
                Me(Me.tabletblXMLInjection.PrimaryKeyColumn) = value
            End Set
        End Property
        
        Public Property ForeignKey() As Integer
            Get
                Try
                    Return CType(Me(Me.tabletblXMLInjection.ForeignKeyColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblXMLInjection.ForeignKeyColumn) = value
            End Set
        End Property
        
        Public Property InjFluid() As String
            Get
                Try
                    Return CType(Me(Me.tabletblXMLInjection.InjFluidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblXMLInjection.InjFluidColumn) = value
            End Set
        End Property
        
        Public Property InjQuantity() As Decimal
            Get
                Try
                    Return CType(Me(Me.tabletblXMLInjection.InjQuantityColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblXMLInjection.InjQuantityColumn) = value
            End Set
        End Property
        
        Public Function IsInjQuantityNull() As Boolean
            Return Me.IsNull(Me.tabletblXMLInjection.InjQuantityColumn)
        End Function
        
        Public Sub SetInjQuantityNull()
            Me(Me.tabletblXMLInjection.InjQuantityColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class tblXMLInjectionRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tblXMLInjectionRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As tblXMLInjectionRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As tblXMLInjectionRow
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
    
    Public Delegate Sub tblXMLInjPressRowChangeEventHandler(ByVal sender As Object, ByVal e As tblXMLInjPressRowChangeEvent)
    
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class tblXMLInjPressDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnPrimaryKey As Global.System.Data.DataColumn
        
        Private columnForeignKey As Global.System.Data.DataColumn
        
        Private columnInjPressLoc As Global.System.Data.DataColumn
        
        Private columnInjPressDate As Global.System.Data.DataColumn
        
        Private columnInjPressMax As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New("tblXMLInjPress")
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
        
        Friend ReadOnly Property InjPressLocColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInjPressLoc
            End Get
        End Property
        
        Friend ReadOnly Property InjPressDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInjPressDate
            End Get
        End Property
        
        Friend ReadOnly Property InjPressMaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInjPressMax
            End Get
        End Property
        
        Public Event tblXMLInjPressRowChanging As tblXMLInjPressRowChangeEventHandler
        
        Public Event tblXMLInjPressRowChanged As tblXMLInjPressRowChangeEventHandler
        
        Public Event tblXMLInjPressRowDeleting As tblXMLInjPressRowChangeEventHandler
        
        Public Event tblXMLInjPressRowDeleted As tblXMLInjPressRowChangeEventHandler
        
        Public Overloads Sub AddtblXMLInjPressRow(ByVal row As tblXMLInjPressRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblXMLInjPressDataTable = CType(MyBase.Clone,tblXMLInjPressDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblXMLInjPressDataTable
        End Function
        
        Friend Sub InitVars()
            Me.columnPrimaryKey = MyBase.Columns("PrimaryKey")
            Me.columnForeignKey = MyBase.Columns("ForeignKey")
            Me.columnInjPressLoc = MyBase.Columns("InjPressLoc")
            Me.columnInjPressDate = MyBase.Columns("InjPressDate")
            Me.columnInjPressMax = MyBase.Columns("InjPressMax")
        End Sub
        
        Private Sub InitClass()
            Me.columnPrimaryKey = New Global.System.Data.DataColumn("PrimaryKey", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrimaryKey)
            Me.columnForeignKey = New Global.System.Data.DataColumn("ForeignKey", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForeignKey)
            Me.columnInjPressLoc = New Global.System.Data.DataColumn("InjPressLoc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInjPressLoc)
            Me.columnInjPressDate = New Global.System.Data.DataColumn("InjPressDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInjPressDate)
            Me.columnInjPressMax = New Global.System.Data.DataColumn("InjPressMax", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInjPressMax)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnPrimaryKey}, true))
            Me.columnPrimaryKey.AutoIncrement = true
            Me.columnPrimaryKey.AutoIncrementSeed = 1
            Me.columnPrimaryKey.AllowDBNull = false
            Me.columnPrimaryKey.ReadOnly = true
            Me.columnPrimaryKey.Unique = true
        End Sub
        
        Public Function NewtblXMLInjPressRow() As tblXMLInjPressRow
            Return CType(Me.NewRow,tblXMLInjPressRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblXMLInjPressRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblXMLInjPressRow)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblXMLInjPressRowChanged(Me, New tblXMLInjPressRowChangeEvent(CType(e.Row,tblXMLInjPressRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblXMLInjPressRowChanging(Me, New tblXMLInjPressRowChangeEvent(CType(e.Row,tblXMLInjPressRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblXMLInjPressRowDeleted(Me, New tblXMLInjPressRowChangeEvent(CType(e.Row,tblXMLInjPressRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblXMLInjPressRowDeleting(Me, New tblXMLInjPressRowChangeEvent(CType(e.Row,tblXMLInjPressRow), e.Action))
        End Sub
    End Class
    
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class tblXMLInjPressRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblXMLInjPress As tblXMLInjPressDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblXMLInjPress = CType(Me.Table,tblXMLInjPressDataTable)
        End Sub
        
        Public Property PrimaryKey() As Integer
            Get
                Return CType(Me(Me.tabletblXMLInjPress.PrimaryKeyColumn),Integer)
            End Get
            Set
                Me(Me.tabletblXMLInjPress.PrimaryKeyColumn) = value
            End Set
        End Property
        
        Public Property ForeignKey() As Integer
            Get
                Try
                    Return CType(Me(Me.tabletblXMLInjPress.ForeignKeyColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblXMLInjPress.ForeignKeyColumn) = value
            End Set
        End Property
        
        Public Property InjPressLoc() As String
            Get
                Try
                    Return CType(Me(Me.tabletblXMLInjPress.InjPressLocColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblXMLInjPress.InjPressLocColumn) = value
            End Set
        End Property
        
        Public Property InjPressDate() As Date
            Get
                Try
                    Return CType(Me(Me.tabletblXMLInjPress.InjPressDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblXMLInjPress.InjPressDateColumn) = value
            End Set
        End Property
        
        Public Property InjPressMax() As Decimal
            Get
                Try
                    Return CType(Me(Me.tabletblXMLInjPress.InjPressMaxColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblXMLInjPress.InjPressMaxColumn) = value
            End Set
        End Property
        
        Public Function IsInjPressDateNull() As Boolean
            Return Me.IsNull(Me.tabletblXMLInjPress.InjPressDateColumn)
        End Function
        
        Public Sub SetInjPressDateNull()
            Me(Me.tabletblXMLInjPress.InjPressDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsInjPressMaxNull() As Boolean
            Return Me.IsNull(Me.tabletblXMLInjPress.InjPressMaxColumn)
        End Function
        
        Public Sub SetInjPressMaxNull()
            Me(Me.tabletblXMLInjPress.InjPressMaxColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class tblXMLInjPressRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tblXMLInjPressRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As tblXMLInjPressRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As tblXMLInjPressRow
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
    
    Public Delegate Sub tblXMLInjection2RowChangeEventHandler(ByVal sender As Object, ByVal e As tblXMLInjection2RowChangeEvent)
    
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class tblXMLInjection2DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnPrimaryKey As Global.System.Data.DataColumn
        
        Private columnForeignKey As Global.System.Data.DataColumn
        
        Private columnInjFluid As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New("tblXMLInjection2")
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
        
        Friend ReadOnly Property InjFluidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInjFluid
            End Get
        End Property
        
        Public Event tblXMLInjection2RowChanging As tblXMLInjection2RowChangeEventHandler
        
        Public Event tblXMLInjection2RowChanged As tblXMLInjection2RowChangeEventHandler
        
        Public Event tblXMLInjection2RowDeleting As tblXMLInjection2RowChangeEventHandler
        
        Public Event tblXMLInjection2RowDeleted As tblXMLInjection2RowChangeEventHandler
        
        Public Overloads Sub AddtblXMLInjection2Row(ByVal row As tblXMLInjection2Row)
            Me.Rows.Add(row)
        End Sub
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblXMLInjection2DataTable = CType(MyBase.Clone,tblXMLInjection2DataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblXMLInjection2DataTable
        End Function
        
        Friend Sub InitVars()
            Me.columnPrimaryKey = MyBase.Columns("PrimaryKey")
            Me.columnForeignKey = MyBase.Columns("ForeignKey")
            Me.columnInjFluid = MyBase.Columns("InjFluid")
        End Sub
        
        Private Sub InitClass()
            Me.columnPrimaryKey = New Global.System.Data.DataColumn("PrimaryKey", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrimaryKey)
            Me.columnForeignKey = New Global.System.Data.DataColumn("ForeignKey", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForeignKey)
            Me.columnInjFluid = New Global.System.Data.DataColumn("InjFluid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInjFluid)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnPrimaryKey}, true))
            Me.columnPrimaryKey.AutoIncrement = true
            Me.columnPrimaryKey.AutoIncrementSeed = 1
            Me.columnPrimaryKey.AllowDBNull = false
            Me.columnPrimaryKey.ReadOnly = true
            Me.columnPrimaryKey.Unique = true
        End Sub
        
        Public Function NewtblXMLInjection2Row() As tblXMLInjection2Row
            Return CType(Me.NewRow,tblXMLInjection2Row)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblXMLInjection2Row(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblXMLInjection2Row)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblXMLInjection2RowChanged(Me, New tblXMLInjection2RowChangeEvent(CType(e.Row,tblXMLInjection2Row), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblXMLInjection2RowChanging(Me, New tblXMLInjection2RowChangeEvent(CType(e.Row,tblXMLInjection2Row), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblXMLInjection2RowDeleted(Me, New tblXMLInjection2RowChangeEvent(CType(e.Row,tblXMLInjection2Row), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblXMLInjection2RowDeleting(Me, New tblXMLInjection2RowChangeEvent(CType(e.Row,tblXMLInjection2Row), e.Action))
        End Sub
    End Class
    
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class tblXMLInjection2Row
        Inherits Global.System.Data.DataRow
        
        Private tabletblXMLInjection2 As tblXMLInjection2DataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblXMLInjection2 = CType(Me.Table,tblXMLInjection2DataTable)
        End Sub
        
        Public Property PrimaryKey() As Integer
            Get
                Return CType(Me(Me.tabletblXMLInjection2.PrimaryKeyColumn),Integer)
            End Get
            Set
                Me(Me.tabletblXMLInjection2.PrimaryKeyColumn) = value
            End Set
        End Property
        
        Public Property ForeignKey() As Integer
            Get
                Try
                    Return CType(Me(Me.tabletblXMLInjection2.ForeignKeyColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblXMLInjection2.ForeignKeyColumn) = value
            End Set
        End Property
        
        Public Property InjFluid() As String
            Get
                Try
                    Return CType(Me(Me.tabletblXMLInjection2.InjFluidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblXMLInjection2.InjFluidColumn) = value
            End Set
        End Property
    End Class
    
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class tblXMLInjection2RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tblXMLInjection2Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As tblXMLInjection2Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As tblXMLInjection2Row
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
    
    Public Delegate Sub tblXMLInjPress2RowChangeEventHandler(ByVal sender As Object, ByVal e As tblXMLInjPress2RowChangeEvent)
    
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class tblXMLInjPress2DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnPrimaryKey As Global.System.Data.DataColumn
        
        Private columnForeignKey As Global.System.Data.DataColumn
        
        Private columnInjPressLoc As Global.System.Data.DataColumn
        
        Private columnInjPressDate As Global.System.Data.DataColumn
        
        Private columnInjPressMax As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New("tblXMLInjPress2")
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
        
        Friend ReadOnly Property InjPressLocColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInjPressLoc
            End Get
        End Property
        
        Friend ReadOnly Property InjPressDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInjPressDate
            End Get
        End Property
        
        Friend ReadOnly Property InjPressMaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInjPressMax
            End Get
        End Property
        
        Public Event tblXMLInjPress2RowChanging As tblXMLInjPress2RowChangeEventHandler
        
        Public Event tblXMLInjPress2RowChanged As tblXMLInjPress2RowChangeEventHandler
        
        Public Event tblXMLInjPress2RowDeleting As tblXMLInjPress2RowChangeEventHandler
        
        Public Event tblXMLInjPress2RowDeleted As tblXMLInjPress2RowChangeEventHandler
        
        Public Overloads Sub AddtblXMLInjPress2Row(ByVal row As tblXMLInjPress2Row)
            Me.Rows.Add(row)
        End Sub
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblXMLInjPress2DataTable = CType(MyBase.Clone,tblXMLInjPress2DataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblXMLInjPress2DataTable
        End Function
        
        Friend Sub InitVars()
            Me.columnPrimaryKey = MyBase.Columns("PrimaryKey")
            Me.columnForeignKey = MyBase.Columns("ForeignKey")
            Me.columnInjPressLoc = MyBase.Columns("InjPressLoc")
            Me.columnInjPressDate = MyBase.Columns("InjPressDate")
            Me.columnInjPressMax = MyBase.Columns("InjPressMax")
        End Sub
        
        Private Sub InitClass()
            Me.columnPrimaryKey = New Global.System.Data.DataColumn("PrimaryKey", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrimaryKey)
            Me.columnForeignKey = New Global.System.Data.DataColumn("ForeignKey", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForeignKey)
            Me.columnInjPressLoc = New Global.System.Data.DataColumn("InjPressLoc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInjPressLoc)
            Me.columnInjPressDate = New Global.System.Data.DataColumn("InjPressDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInjPressDate)
            Me.columnInjPressMax = New Global.System.Data.DataColumn("InjPressMax", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInjPressMax)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnPrimaryKey}, true))
            Me.columnPrimaryKey.AutoIncrement = true
            Me.columnPrimaryKey.AutoIncrementSeed = 1
            Me.columnPrimaryKey.AllowDBNull = false
            Me.columnPrimaryKey.ReadOnly = true
            Me.columnPrimaryKey.Unique = true
        End Sub
        
        Public Function NewtblXMLInjPress2Row() As tblXMLInjPress2Row
            Return CType(Me.NewRow,tblXMLInjPress2Row)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblXMLInjPress2Row(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblXMLInjPress2Row)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblXMLInjPress2RowChanged(Me, New tblXMLInjPress2RowChangeEvent(CType(e.Row,tblXMLInjPress2Row), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblXMLInjPress2RowChanging(Me, New tblXMLInjPress2RowChangeEvent(CType(e.Row,tblXMLInjPress2Row), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblXMLInjPress2RowDeleted(Me, New tblXMLInjPress2RowChangeEvent(CType(e.Row,tblXMLInjPress2Row), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblXMLInjPress2RowDeleting(Me, New tblXMLInjPress2RowChangeEvent(CType(e.Row,tblXMLInjPress2Row), e.Action))
        End Sub
    End Class
    
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class tblXMLInjPress2Row
        Inherits Global.System.Data.DataRow
        
        Private tabletblXMLInjPress2 As tblXMLInjPress2DataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblXMLInjPress2 = CType(Me.Table,tblXMLInjPress2DataTable)
        End Sub
        
        Public Property PrimaryKey() As Integer
            Get
                Return CType(Me(Me.tabletblXMLInjPress2.PrimaryKeyColumn),Integer)
            End Get
            Set
                Me(Me.tabletblXMLInjPress2.PrimaryKeyColumn) = value
            End Set
        End Property
        
        Public Property ForeignKey() As Integer
            Get
                Try
                    Return CType(Me(Me.tabletblXMLInjPress2.ForeignKeyColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblXMLInjPress2.ForeignKeyColumn) = value
            End Set
        End Property
        
        Public Property InjPressLoc() As String
            Get
                Try
                    Return CType(Me(Me.tabletblXMLInjPress2.InjPressLocColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblXMLInjPress2.InjPressLocColumn) = value
            End Set
        End Property
        
        Public Property InjPressDate() As Date
            Get
                Try
                    Return CType(Me(Me.tabletblXMLInjPress2.InjPressDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblXMLInjPress2.InjPressDateColumn) = value
            End Set
        End Property
        
        Public Property InjPressMax() As Decimal
            Get
                Try
                    Return CType(Me(Me.tabletblXMLInjPress2.InjPressMaxColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblXMLInjPress2.InjPressMaxColumn) = value
            End Set
        End Property
        
        Public Function IsInjPressDateNull() As Boolean
            Return Me.IsNull(Me.tabletblXMLInjPress2.InjPressDateColumn)
        End Function
        
        Public Sub SetInjPressDateNull()
            Me(Me.tabletblXMLInjPress2.InjPressDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsInjPressMaxNull() As Boolean
            Return Me.IsNull(Me.tabletblXMLInjPress2.InjPressMaxColumn)
        End Function
        
        Public Sub SetInjPressMaxNull()
            Me(Me.tabletblXMLInjPress2.InjPressMaxColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class tblXMLInjPress2RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tblXMLInjPress2Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As tblXMLInjPress2Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As tblXMLInjPress2Row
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
    
    Public Delegate Sub tblXMLInventoryRowChangeEventHandler(ByVal sender As Object, ByVal e As tblXMLInventoryRowChangeEvent)
    
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class tblXMLInventoryDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnPrimaryKey As Global.System.Data.DataColumn
        
        Private columnForeignKey As Global.System.Data.DataColumn
        
        Private columnInventoryType As Global.System.Data.DataColumn
        
        Private columnInventoryCount As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New("tblXMLInventory")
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
        
        Friend ReadOnly Property InventoryTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInventoryType
            End Get
        End Property
        
        Friend ReadOnly Property InventoryCountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInventoryCount
            End Get
        End Property
        
        Public Event tblXMLInventoryRowChanging As tblXMLInventoryRowChangeEventHandler
        
        Public Event tblXMLInventoryRowChanged As tblXMLInventoryRowChangeEventHandler
        
        Public Event tblXMLInventoryRowDeleting As tblXMLInventoryRowChangeEventHandler
        
        Public Event tblXMLInventoryRowDeleted As tblXMLInventoryRowChangeEventHandler
        
        Public Overloads Sub AddtblXMLInventoryRow(ByVal row As tblXMLInventoryRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblXMLInventoryDataTable = CType(MyBase.Clone,tblXMLInventoryDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblXMLInventoryDataTable
        End Function
        
        Friend Sub InitVars()
            Me.columnPrimaryKey = MyBase.Columns("PrimaryKey")
            Me.columnForeignKey = MyBase.Columns("ForeignKey")
            Me.columnInventoryType = MyBase.Columns("InventoryType")
            Me.columnInventoryCount = MyBase.Columns("InventoryCount")
        End Sub
        
        Private Sub InitClass()
            Me.columnPrimaryKey = New Global.System.Data.DataColumn("PrimaryKey", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrimaryKey)
            Me.columnForeignKey = New Global.System.Data.DataColumn("ForeignKey", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForeignKey)
            Me.columnInventoryType = New Global.System.Data.DataColumn("InventoryType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInventoryType)
            Me.columnInventoryCount = New Global.System.Data.DataColumn("InventoryCount", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInventoryCount)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnPrimaryKey}, true))
            Me.columnPrimaryKey.AutoIncrement = true
            Me.columnPrimaryKey.AutoIncrementSeed = 1
            Me.columnPrimaryKey.AllowDBNull = false
            Me.columnPrimaryKey.ReadOnly = true
            Me.columnPrimaryKey.Unique = true
        End Sub
        
        Public Function NewtblXMLInventoryRow() As tblXMLInventoryRow
            Return CType(Me.NewRow,tblXMLInventoryRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblXMLInventoryRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblXMLInventoryRow)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblXMLInventoryRowChanged(Me, New tblXMLInventoryRowChangeEvent(CType(e.Row,tblXMLInventoryRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblXMLInventoryRowChanging(Me, New tblXMLInventoryRowChangeEvent(CType(e.Row,tblXMLInventoryRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblXMLInventoryRowDeleted(Me, New tblXMLInventoryRowChangeEvent(CType(e.Row,tblXMLInventoryRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblXMLInventoryRowDeleting(Me, New tblXMLInventoryRowChangeEvent(CType(e.Row,tblXMLInventoryRow), e.Action))
        End Sub
    End Class
    
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class tblXMLInventoryRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblXMLInventory As tblXMLInventoryDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblXMLInventory = CType(Me.Table,tblXMLInventoryDataTable)
        End Sub
        
        Public Property PrimaryKey() As Integer
            Get
                Return CType(Me(Me.tabletblXMLInventory.PrimaryKeyColumn),Integer)
            End Get
            Set
                Me(Me.tabletblXMLInventory.PrimaryKeyColumn) = value
            End Set
        End Property
        
        Public Property ForeignKey() As Integer
            Get
                Try
                    Return CType(Me(Me.tabletblXMLInventory.ForeignKeyColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblXMLInventory.ForeignKeyColumn) = value
            End Set
        End Property
        
        Public Property InventoryType() As String
            Get
                Try
                    Return CType(Me(Me.tabletblXMLInventory.InventoryTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblXMLInventory.InventoryTypeColumn) = value
            End Set
        End Property
        
        Public Property InventoryCount() As Integer
            Get
                Try
                    Return CType(Me(Me.tabletblXMLInventory.InventoryCountColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblXMLInventory.InventoryCountColumn) = value
            End Set
        End Property
        
        Public Function IsInventoryCountNull() As Boolean
            Return Me.IsNull(Me.tabletblXMLInventory.InventoryCountColumn)
        End Function
        
        Public Sub SetInventoryCountNull()
            Me(Me.tabletblXMLInventory.InventoryCountColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class tblXMLInventoryRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tblXMLInventoryRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As tblXMLInventoryRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As tblXMLInventoryRow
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
