Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dentalrecords2012DataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class dentalrecords2012DataSet
    Inherits Global.System.Data.DataSet
    
    Private tableddigital As ddigitalDataTable
    
    Private tabledfamily As dfamilyDataTable
    
    Private tabledmaster As dmasterDataTable
    
    Private tabledpatient As dpatientDataTable
    
    Private tabledwork As dworkDataTable
    
    Private tableLabwork As LabworkDataTable
    
    Private tablerxtypes As rxtypesDataTable
    
    Private tabletrplan As trplanDataTable
    
    Private tableAnalysis As AnalysisDataTable
    
    Private tableSMSdata As SMSdataDataTable
    
    Private tableInvoice As InvoiceDataTable
    
    Private tablemedicalhelp As medicalhelpDataTable
    
    Private tablelabmaster As labmasterDataTable
    
    Private tableinventory As inventoryDataTable
    
    Private tablechart As chartDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("ddigital")) Is Nothing) Then
                MyBase.Tables.Add(New ddigitalDataTable(ds.Tables("ddigital")))
            End If
            If (Not (ds.Tables("dfamily")) Is Nothing) Then
                MyBase.Tables.Add(New dfamilyDataTable(ds.Tables("dfamily")))
            End If
            If (Not (ds.Tables("dmaster")) Is Nothing) Then
                MyBase.Tables.Add(New dmasterDataTable(ds.Tables("dmaster")))
            End If
            If (Not (ds.Tables("dpatient")) Is Nothing) Then
                MyBase.Tables.Add(New dpatientDataTable(ds.Tables("dpatient")))
            End If
            If (Not (ds.Tables("dwork")) Is Nothing) Then
                MyBase.Tables.Add(New dworkDataTable(ds.Tables("dwork")))
            End If
            If (Not (ds.Tables("Labwork")) Is Nothing) Then
                MyBase.Tables.Add(New LabworkDataTable(ds.Tables("Labwork")))
            End If
            If (Not (ds.Tables("rxtypes")) Is Nothing) Then
                MyBase.Tables.Add(New rxtypesDataTable(ds.Tables("rxtypes")))
            End If
            If (Not (ds.Tables("trplan")) Is Nothing) Then
                MyBase.Tables.Add(New trplanDataTable(ds.Tables("trplan")))
            End If
            If (Not (ds.Tables("Analysis")) Is Nothing) Then
                MyBase.Tables.Add(New AnalysisDataTable(ds.Tables("Analysis")))
            End If
            If (Not (ds.Tables("SMSdata")) Is Nothing) Then
                MyBase.Tables.Add(New SMSdataDataTable(ds.Tables("SMSdata")))
            End If
            If (Not (ds.Tables("Invoice")) Is Nothing) Then
                MyBase.Tables.Add(New InvoiceDataTable(ds.Tables("Invoice")))
            End If
            If (Not (ds.Tables("medicalhelp")) Is Nothing) Then
                MyBase.Tables.Add(New medicalhelpDataTable(ds.Tables("medicalhelp")))
            End If
            If (Not (ds.Tables("labmaster")) Is Nothing) Then
                MyBase.Tables.Add(New labmasterDataTable(ds.Tables("labmaster")))
            End If
            If (Not (ds.Tables("inventory")) Is Nothing) Then
                MyBase.Tables.Add(New inventoryDataTable(ds.Tables("inventory")))
            End If
            If (Not (ds.Tables("chart")) Is Nothing) Then
                MyBase.Tables.Add(New chartDataTable(ds.Tables("chart")))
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
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ddigital() As ddigitalDataTable
        Get
            Return Me.tableddigital
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dfamily() As dfamilyDataTable
        Get
            Return Me.tabledfamily
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dmaster() As dmasterDataTable
        Get
            Return Me.tabledmaster
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dpatient() As dpatientDataTable
        Get
            Return Me.tabledpatient
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dwork() As dworkDataTable
        Get
            Return Me.tabledwork
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Labwork() As LabworkDataTable
        Get
            Return Me.tableLabwork
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property rxtypes() As rxtypesDataTable
        Get
            Return Me.tablerxtypes
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property trplan() As trplanDataTable
        Get
            Return Me.tabletrplan
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Analysis() As AnalysisDataTable
        Get
            Return Me.tableAnalysis
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SMSdata() As SMSdataDataTable
        Get
            Return Me.tableSMSdata
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Invoice() As InvoiceDataTable
        Get
            Return Me.tableInvoice
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property medicalhelp() As medicalhelpDataTable
        Get
            Return Me.tablemedicalhelp
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property labmaster() As labmasterDataTable
        Get
            Return Me.tablelabmaster
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property inventory() As inventoryDataTable
        Get
            Return Me.tableinventory
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property chart() As chartDataTable
        Get
            Return Me.tablechart
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As dentalrecords2012DataSet = CType(MyBase.Clone,dentalrecords2012DataSet)
        cln.InitVars
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        Me.Reset
        Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
        ds.ReadXml(reader)
        If (Not (ds.Tables("ddigital")) Is Nothing) Then
            MyBase.Tables.Add(New ddigitalDataTable(ds.Tables("ddigital")))
        End If
        If (Not (ds.Tables("dfamily")) Is Nothing) Then
            MyBase.Tables.Add(New dfamilyDataTable(ds.Tables("dfamily")))
        End If
        If (Not (ds.Tables("dmaster")) Is Nothing) Then
            MyBase.Tables.Add(New dmasterDataTable(ds.Tables("dmaster")))
        End If
        If (Not (ds.Tables("dpatient")) Is Nothing) Then
            MyBase.Tables.Add(New dpatientDataTable(ds.Tables("dpatient")))
        End If
        If (Not (ds.Tables("dwork")) Is Nothing) Then
            MyBase.Tables.Add(New dworkDataTable(ds.Tables("dwork")))
        End If
        If (Not (ds.Tables("Labwork")) Is Nothing) Then
            MyBase.Tables.Add(New LabworkDataTable(ds.Tables("Labwork")))
        End If
        If (Not (ds.Tables("rxtypes")) Is Nothing) Then
            MyBase.Tables.Add(New rxtypesDataTable(ds.Tables("rxtypes")))
        End If
        If (Not (ds.Tables("trplan")) Is Nothing) Then
            MyBase.Tables.Add(New trplanDataTable(ds.Tables("trplan")))
        End If
        If (Not (ds.Tables("Analysis")) Is Nothing) Then
            MyBase.Tables.Add(New AnalysisDataTable(ds.Tables("Analysis")))
        End If
        If (Not (ds.Tables("SMSdata")) Is Nothing) Then
            MyBase.Tables.Add(New SMSdataDataTable(ds.Tables("SMSdata")))
        End If
        If (Not (ds.Tables("Invoice")) Is Nothing) Then
            MyBase.Tables.Add(New InvoiceDataTable(ds.Tables("Invoice")))
        End If
        If (Not (ds.Tables("medicalhelp")) Is Nothing) Then
            MyBase.Tables.Add(New medicalhelpDataTable(ds.Tables("medicalhelp")))
        End If
        If (Not (ds.Tables("labmaster")) Is Nothing) Then
            MyBase.Tables.Add(New labmasterDataTable(ds.Tables("labmaster")))
        End If
        If (Not (ds.Tables("inventory")) Is Nothing) Then
            MyBase.Tables.Add(New inventoryDataTable(ds.Tables("inventory")))
        End If
        If (Not (ds.Tables("chart")) Is Nothing) Then
            MyBase.Tables.Add(New chartDataTable(ds.Tables("chart")))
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
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableddigital = CType(MyBase.Tables("ddigital"),ddigitalDataTable)
        If (initTable = true) Then
            If (Not (Me.tableddigital) Is Nothing) Then
                Me.tableddigital.InitVars
            End If
        End If
        Me.tabledfamily = CType(MyBase.Tables("dfamily"),dfamilyDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledfamily) Is Nothing) Then
                Me.tabledfamily.InitVars
            End If
        End If
        Me.tabledmaster = CType(MyBase.Tables("dmaster"),dmasterDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledmaster) Is Nothing) Then
                Me.tabledmaster.InitVars
            End If
        End If
        Me.tabledpatient = CType(MyBase.Tables("dpatient"),dpatientDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledpatient) Is Nothing) Then
                Me.tabledpatient.InitVars
            End If
        End If
        Me.tabledwork = CType(MyBase.Tables("dwork"),dworkDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledwork) Is Nothing) Then
                Me.tabledwork.InitVars
            End If
        End If
        Me.tableLabwork = CType(MyBase.Tables("Labwork"),LabworkDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLabwork) Is Nothing) Then
                Me.tableLabwork.InitVars
            End If
        End If
        Me.tablerxtypes = CType(MyBase.Tables("rxtypes"),rxtypesDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerxtypes) Is Nothing) Then
                Me.tablerxtypes.InitVars
            End If
        End If
        Me.tabletrplan = CType(MyBase.Tables("trplan"),trplanDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletrplan) Is Nothing) Then
                Me.tabletrplan.InitVars
            End If
        End If
        Me.tableAnalysis = CType(MyBase.Tables("Analysis"),AnalysisDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAnalysis) Is Nothing) Then
                Me.tableAnalysis.InitVars
            End If
        End If
        Me.tableSMSdata = CType(MyBase.Tables("SMSdata"),SMSdataDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSMSdata) Is Nothing) Then
                Me.tableSMSdata.InitVars
            End If
        End If
        Me.tableInvoice = CType(MyBase.Tables("Invoice"),InvoiceDataTable)
        If (initTable = true) Then
            If (Not (Me.tableInvoice) Is Nothing) Then
                Me.tableInvoice.InitVars
            End If
        End If
        Me.tablemedicalhelp = CType(MyBase.Tables("medicalhelp"),medicalhelpDataTable)
        If (initTable = true) Then
            If (Not (Me.tablemedicalhelp) Is Nothing) Then
                Me.tablemedicalhelp.InitVars
            End If
        End If
        Me.tablelabmaster = CType(MyBase.Tables("labmaster"),labmasterDataTable)
        If (initTable = true) Then
            If (Not (Me.tablelabmaster) Is Nothing) Then
                Me.tablelabmaster.InitVars
            End If
        End If
        Me.tableinventory = CType(MyBase.Tables("inventory"),inventoryDataTable)
        If (initTable = true) Then
            If (Not (Me.tableinventory) Is Nothing) Then
                Me.tableinventory.InitVars
            End If
        End If
        Me.tablechart = CType(MyBase.Tables("chart"),chartDataTable)
        If (initTable = true) Then
            If (Not (Me.tablechart) Is Nothing) Then
                Me.tablechart.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "dentalrecords2012DataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dentalrecords2012DataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableddigital = New ddigitalDataTable()
        MyBase.Tables.Add(Me.tableddigital)
        Me.tabledfamily = New dfamilyDataTable()
        MyBase.Tables.Add(Me.tabledfamily)
        Me.tabledmaster = New dmasterDataTable()
        MyBase.Tables.Add(Me.tabledmaster)
        Me.tabledpatient = New dpatientDataTable()
        MyBase.Tables.Add(Me.tabledpatient)
        Me.tabledwork = New dworkDataTable()
        MyBase.Tables.Add(Me.tabledwork)
        Me.tableLabwork = New LabworkDataTable()
        MyBase.Tables.Add(Me.tableLabwork)
        Me.tablerxtypes = New rxtypesDataTable()
        MyBase.Tables.Add(Me.tablerxtypes)
        Me.tabletrplan = New trplanDataTable()
        MyBase.Tables.Add(Me.tabletrplan)
        Me.tableAnalysis = New AnalysisDataTable()
        MyBase.Tables.Add(Me.tableAnalysis)
        Me.tableSMSdata = New SMSdataDataTable()
        MyBase.Tables.Add(Me.tableSMSdata)
        Me.tableInvoice = New InvoiceDataTable()
        MyBase.Tables.Add(Me.tableInvoice)
        Me.tablemedicalhelp = New medicalhelpDataTable()
        MyBase.Tables.Add(Me.tablemedicalhelp)
        Me.tablelabmaster = New labmasterDataTable()
        MyBase.Tables.Add(Me.tablelabmaster)
        Me.tableinventory = New inventoryDataTable()
        MyBase.Tables.Add(Me.tableinventory)
        Me.tablechart = New chartDataTable()
        MyBase.Tables.Add(Me.tablechart)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeddigital() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializedfamily() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializedmaster() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializedpatient() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializedwork() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeLabwork() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializerxtypes() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetrplan() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeAnalysis() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeSMSdata() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeInvoice() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializemedicalhelp() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializelabmaster() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeinventory() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializechart() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As dentalrecords2012DataSet = New dentalrecords2012DataSet()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        xs.Add(ds.GetSchemaSerializable)
        Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any1.Namespace = ds.Namespace
        sequence.Items.Add(any1)
        type.Particle = sequence
        Return type
    End Function
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub ddigitalRowChangeEventHandler(ByVal sender As Object, ByVal e As ddigitalRowChangeEvent)
    
    Public Delegate Sub dfamilyRowChangeEventHandler(ByVal sender As Object, ByVal e As dfamilyRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub dmasterRowChangeEventHandler(ByVal sender As Object, ByVal e As dmasterRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub dpatientRowChangeEventHandler(ByVal sender As Object, ByVal e As dpatientRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub dworkRowChangeEventHandler(ByVal sender As Object, ByVal e As dworkRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub LabworkRowChangeEventHandler(ByVal sender As Object, ByVal e As LabworkRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub rxtypesRowChangeEventHandler(ByVal sender As Object, ByVal e As rxtypesRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub trplanRowChangeEventHandler(ByVal sender As Object, ByVal e As trplanRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub AnalysisRowChangeEventHandler(ByVal sender As Object, ByVal e As AnalysisRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub SMSdataRowChangeEventHandler(ByVal sender As Object, ByVal e As SMSdataRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub InvoiceRowChangeEventHandler(ByVal sender As Object, ByVal e As InvoiceRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub medicalhelpRowChangeEventHandler(ByVal sender As Object, ByVal e As medicalhelpRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub labmasterRowChangeEventHandler(ByVal sender As Object, ByVal e As labmasterRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub inventoryRowChangeEventHandler(ByVal sender As Object, ByVal e As inventoryRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub chartRowChangeEventHandler(ByVal sender As Object, ByVal e As chartRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class dfamilyDataTable
        Inherits Global.System.Data.TypedTableBase(Of dfamilyRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnfname As Global.System.Data.DataColumn
        
        Private columnrdate As Global.System.Data.DataColumn
        
        Private columnaddress As Global.System.Data.DataColumn
        
        Private columncity As Global.System.Data.DataColumn
        
        Private columnpin As Global.System.Data.DataColumn
        
        Private columnstate As Global.System.Data.DataColumn
        
        Private columncountry As Global.System.Data.DataColumn
        
        Private columnphone1 As Global.System.Data.DataColumn
        
        Private columnphone2 As Global.System.Data.DataColumn
        
        Private columnfamilydue As Global.System.Data.DataColumn
        
        Private columnfamiliypaid As Global.System.Data.DataColumn
        
        Private columnmail As Global.System.Data.DataColumn
        
        Private columnfdetails As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "dfamily"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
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
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property fnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfname
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property rdateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrdate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property addressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaddress
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property stateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property countryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncountry
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Class dfamilyRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As dfamilyRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As dfamilyRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As dfamilyRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
