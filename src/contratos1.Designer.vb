Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("contratos"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class contratos
    Inherits Global.System.Data.DataSet
    
    Private tableVOLUMENESPROG As VOLUMENESPROGDataTable
    
    Private tableCAPITULOS As CAPITULOSDataTable
    
    Private tableSUBCAPITULOS As SUBCAPITULOSDataTable
    
    Private tableCPTOSCONTRATADOS As CPTOSCONTRATADOSDataTable
    
    Private tableCONTRATOS As CONTRATOSDataTable
    
    Private tablePARTIDASUNIV As PARTIDASUNIVDataTable
    
    Private relationCPTOSCONTRATADOSVOLUMENESPROG As Global.System.Data.DataRelation
    
    Private relationCONTRATOSCAPITULOS As Global.System.Data.DataRelation
    
    Private relationCAPITULOSSUBCAPITULOS As Global.System.Data.DataRelation
    
    Private relationPARTIDASUNIVCPTOSCONTRATADOS As Global.System.Data.DataRelation
    
    Private relationSUBCAPITULOSPARTIDASUNIV As Global.System.Data.DataRelation
    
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
            If (Not (ds.Tables("VOLUMENESPROG")) Is Nothing) Then
                MyBase.Tables.Add(New VOLUMENESPROGDataTable(ds.Tables("VOLUMENESPROG")))
            End If
            If (Not (ds.Tables("CAPITULOS")) Is Nothing) Then
                MyBase.Tables.Add(New CAPITULOSDataTable(ds.Tables("CAPITULOS")))
            End If
            If (Not (ds.Tables("SUBCAPITULOS")) Is Nothing) Then
                MyBase.Tables.Add(New SUBCAPITULOSDataTable(ds.Tables("SUBCAPITULOS")))
            End If
            If (Not (ds.Tables("CPTOSCONTRATADOS")) Is Nothing) Then
                MyBase.Tables.Add(New CPTOSCONTRATADOSDataTable(ds.Tables("CPTOSCONTRATADOS")))
            End If
            If (Not (ds.Tables("CONTRATOS")) Is Nothing) Then
                MyBase.Tables.Add(New CONTRATOSDataTable(ds.Tables("CONTRATOS")))
            End If
            If (Not (ds.Tables("PARTIDASUNIV")) Is Nothing) Then
                MyBase.Tables.Add(New PARTIDASUNIVDataTable(ds.Tables("PARTIDASUNIV")))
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
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property VOLUMENESPROG() As VOLUMENESPROGDataTable
        Get
            Return Me.tableVOLUMENESPROG
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CAPITULOS() As CAPITULOSDataTable
        Get
            Return Me.tableCAPITULOS
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SUBCAPITULOS() As SUBCAPITULOSDataTable
        Get
            Return Me.tableSUBCAPITULOS
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CPTOSCONTRATADOS() As CPTOSCONTRATADOSDataTable
        Get
            Return Me.tableCPTOSCONTRATADOS
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CONTRATOS() As CONTRATOSDataTable
        Get
            Return Me.tableCONTRATOS
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PARTIDASUNIV() As PARTIDASUNIVDataTable
        Get
            Return Me.tablePARTIDASUNIV
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As contratos = CType(MyBase.Clone,contratos)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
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
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("VOLUMENESPROG")) Is Nothing) Then
                MyBase.Tables.Add(New VOLUMENESPROGDataTable(ds.Tables("VOLUMENESPROG")))
            End If
            If (Not (ds.Tables("CAPITULOS")) Is Nothing) Then
                MyBase.Tables.Add(New CAPITULOSDataTable(ds.Tables("CAPITULOS")))
            End If
            If (Not (ds.Tables("SUBCAPITULOS")) Is Nothing) Then
                MyBase.Tables.Add(New SUBCAPITULOSDataTable(ds.Tables("SUBCAPITULOS")))
            End If
            If (Not (ds.Tables("CPTOSCONTRATADOS")) Is Nothing) Then
                MyBase.Tables.Add(New CPTOSCONTRATADOSDataTable(ds.Tables("CPTOSCONTRATADOS")))
            End If
            If (Not (ds.Tables("CONTRATOS")) Is Nothing) Then
                MyBase.Tables.Add(New CONTRATOSDataTable(ds.Tables("CONTRATOS")))
            End If
            If (Not (ds.Tables("PARTIDASUNIV")) Is Nothing) Then
                MyBase.Tables.Add(New PARTIDASUNIVDataTable(ds.Tables("PARTIDASUNIV")))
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
            Me.ReadXml(reader)
            Me.InitVars
        End If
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
        Me.tableVOLUMENESPROG = CType(MyBase.Tables("VOLUMENESPROG"),VOLUMENESPROGDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVOLUMENESPROG) Is Nothing) Then
                Me.tableVOLUMENESPROG.InitVars
            End If
        End If
        Me.tableCAPITULOS = CType(MyBase.Tables("CAPITULOS"),CAPITULOSDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCAPITULOS) Is Nothing) Then
                Me.tableCAPITULOS.InitVars
            End If
        End If
        Me.tableSUBCAPITULOS = CType(MyBase.Tables("SUBCAPITULOS"),SUBCAPITULOSDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSUBCAPITULOS) Is Nothing) Then
                Me.tableSUBCAPITULOS.InitVars
            End If
        End If
        Me.tableCPTOSCONTRATADOS = CType(MyBase.Tables("CPTOSCONTRATADOS"),CPTOSCONTRATADOSDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCPTOSCONTRATADOS) Is Nothing) Then
                Me.tableCPTOSCONTRATADOS.InitVars
            End If
        End If
        Me.tableCONTRATOS = CType(MyBase.Tables("CONTRATOS"),CONTRATOSDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCONTRATOS) Is Nothing) Then
                Me.tableCONTRATOS.InitVars
            End If
        End If
        Me.tablePARTIDASUNIV = CType(MyBase.Tables("PARTIDASUNIV"),PARTIDASUNIVDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePARTIDASUNIV) Is Nothing) Then
                Me.tablePARTIDASUNIV.InitVars
            End If
        End If
        Me.relationCPTOSCONTRATADOSVOLUMENESPROG = Me.Relations("CPTOSCONTRATADOSVOLUMENESPROG")
        Me.relationCONTRATOSCAPITULOS = Me.Relations("CONTRATOSCAPITULOS")
        Me.relationCAPITULOSSUBCAPITULOS = Me.Relations("CAPITULOSSUBCAPITULOS")
        Me.relationPARTIDASUNIVCPTOSCONTRATADOS = Me.Relations("PARTIDASUNIVCPTOSCONTRATADOS")
        Me.relationSUBCAPITULOSPARTIDASUNIV = Me.Relations("SUBCAPITULOSPARTIDASUNIV")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "contratos"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/contratos.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableVOLUMENESPROG = New VOLUMENESPROGDataTable()
        MyBase.Tables.Add(Me.tableVOLUMENESPROG)
        Me.tableCAPITULOS = New CAPITULOSDataTable()
        MyBase.Tables.Add(Me.tableCAPITULOS)
        Me.tableSUBCAPITULOS = New SUBCAPITULOSDataTable()
        MyBase.Tables.Add(Me.tableSUBCAPITULOS)
        Me.tableCPTOSCONTRATADOS = New CPTOSCONTRATADOSDataTable()
        MyBase.Tables.Add(Me.tableCPTOSCONTRATADOS)
        Me.tableCONTRATOS = New CONTRATOSDataTable()
        MyBase.Tables.Add(Me.tableCONTRATOS)
        Me.tablePARTIDASUNIV = New PARTIDASUNIVDataTable()
        MyBase.Tables.Add(Me.tablePARTIDASUNIV)
        Dim fkc As Global.System.Data.ForeignKeyConstraint
        fkc = New Global.System.Data.ForeignKeyConstraint("CPTOSCONTRATADOSVOLUMENESPROG", New Global.System.Data.DataColumn() {Me.tableCPTOSCONTRATADOS.NIDCONCEPTOColumn, Me.tableCPTOSCONTRATADOS.PART_NIDPARTIDAColumn, Me.tableCPTOSCONTRATADOS.PART_NIDSUBCAPITULOColumn, Me.tableCPTOSCONTRATADOS.PART_NIDCAPITULOColumn, Me.tableCPTOSCONTRATADOS.PART_NIDCONTRATOColumn}, New Global.System.Data.DataColumn() {Me.tableVOLUMENESPROG.CPTO_NIDCONCEPTOColumn, Me.tableVOLUMENESPROG.CPTO_NIDPARTIDAColumn, Me.tableVOLUMENESPROG.CPTO_NIDSUBCAPITULOColumn, Me.tableVOLUMENESPROG.CPTO_NIDCAPITULOColumn, Me.tableVOLUMENESPROG.CPTO_NIDCONTRATOColumn})
        Me.tableVOLUMENESPROG.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("CONTRATOSCAPITULOS", New Global.System.Data.DataColumn() {Me.tableCONTRATOS.NIDCONTRATOColumn}, New Global.System.Data.DataColumn() {Me.tableCAPITULOS.CNTO_NIDCONTRATOColumn})
        Me.tableCAPITULOS.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("CAPITULOSSUBCAPITULOS", New Global.System.Data.DataColumn() {Me.tableCAPITULOS.NIDCAPITULOColumn, Me.tableCAPITULOS.CNTO_NIDCONTRATOColumn}, New Global.System.Data.DataColumn() {Me.tableSUBCAPITULOS.CAPI_NIDCAPITULOColumn, Me.tableSUBCAPITULOS.CAPI_CNTO_NIDCONTRATOColumn})
        Me.tableSUBCAPITULOS.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("PARTIDASUNIVCPTOSCONTRATADOS", New Global.System.Data.DataColumn() {Me.tablePARTIDASUNIV.NIDPARTIDAColumn, Me.tablePARTIDASUNIV.SUB_NIDCONTRATOColumn, Me.tablePARTIDASUNIV.SUB_NIDCAPITULOColumn, Me.tablePARTIDASUNIV.SUB_NIDSUBCAPITULOColumn}, New Global.System.Data.DataColumn() {Me.tableCPTOSCONTRATADOS.PART_NIDPARTIDAColumn, Me.tableCPTOSCONTRATADOS.PART_NIDCONTRATOColumn, Me.tableCPTOSCONTRATADOS.PART_NIDCAPITULOColumn, Me.tableCPTOSCONTRATADOS.PART_NIDSUBCAPITULOColumn})
        Me.tableCPTOSCONTRATADOS.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("SUBCAPITULOSPARTIDASUNIV", New Global.System.Data.DataColumn() {Me.tableSUBCAPITULOS.NIDSUBCAPITULOColumn, Me.tableSUBCAPITULOS.CAPI_NIDCAPITULOColumn, Me.tableSUBCAPITULOS.CAPI_CNTO_NIDCONTRATOColumn}, New Global.System.Data.DataColumn() {Me.tablePARTIDASUNIV.SUB_NIDSUBCAPITULOColumn, Me.tablePARTIDASUNIV.SUB_NIDCAPITULOColumn, Me.tablePARTIDASUNIV.SUB_NIDCONTRATOColumn})
        Me.tablePARTIDASUNIV.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationCPTOSCONTRATADOSVOLUMENESPROG = New Global.System.Data.DataRelation("CPTOSCONTRATADOSVOLUMENESPROG", New Global.System.Data.DataColumn() {Me.tableCPTOSCONTRATADOS.NIDCONCEPTOColumn, Me.tableCPTOSCONTRATADOS.PART_NIDPARTIDAColumn, Me.tableCPTOSCONTRATADOS.PART_NIDSUBCAPITULOColumn, Me.tableCPTOSCONTRATADOS.PART_NIDCAPITULOColumn, Me.tableCPTOSCONTRATADOS.PART_NIDCONTRATOColumn}, New Global.System.Data.DataColumn() {Me.tableVOLUMENESPROG.CPTO_NIDCONCEPTOColumn, Me.tableVOLUMENESPROG.CPTO_NIDPARTIDAColumn, Me.tableVOLUMENESPROG.CPTO_NIDSUBCAPITULOColumn, Me.tableVOLUMENESPROG.CPTO_NIDCAPITULOColumn, Me.tableVOLUMENESPROG.CPTO_NIDCONTRATOColumn}, false)
        Me.Relations.Add(Me.relationCPTOSCONTRATADOSVOLUMENESPROG)
        Me.relationCONTRATOSCAPITULOS = New Global.System.Data.DataRelation("CONTRATOSCAPITULOS", New Global.System.Data.DataColumn() {Me.tableCONTRATOS.NIDCONTRATOColumn}, New Global.System.Data.DataColumn() {Me.tableCAPITULOS.CNTO_NIDCONTRATOColumn}, false)
        Me.Relations.Add(Me.relationCONTRATOSCAPITULOS)
        Me.relationCAPITULOSSUBCAPITULOS = New Global.System.Data.DataRelation("CAPITULOSSUBCAPITULOS", New Global.System.Data.DataColumn() {Me.tableCAPITULOS.NIDCAPITULOColumn, Me.tableCAPITULOS.CNTO_NIDCONTRATOColumn}, New Global.System.Data.DataColumn() {Me.tableSUBCAPITULOS.CAPI_NIDCAPITULOColumn, Me.tableSUBCAPITULOS.CAPI_CNTO_NIDCONTRATOColumn}, false)
        Me.Relations.Add(Me.relationCAPITULOSSUBCAPITULOS)
        Me.relationPARTIDASUNIVCPTOSCONTRATADOS = New Global.System.Data.DataRelation("PARTIDASUNIVCPTOSCONTRATADOS", New Global.System.Data.DataColumn() {Me.tablePARTIDASUNIV.NIDPARTIDAColumn, Me.tablePARTIDASUNIV.SUB_NIDCONTRATOColumn, Me.tablePARTIDASUNIV.SUB_NIDCAPITULOColumn, Me.tablePARTIDASUNIV.SUB_NIDSUBCAPITULOColumn}, New Global.System.Data.DataColumn() {Me.tableCPTOSCONTRATADOS.PART_NIDPARTIDAColumn, Me.tableCPTOSCONTRATADOS.PART_NIDCONTRATOColumn, Me.tableCPTOSCONTRATADOS.PART_NIDCAPITULOColumn, Me.tableCPTOSCONTRATADOS.PART_NIDSUBCAPITULOColumn}, false)
        Me.Relations.Add(Me.relationPARTIDASUNIVCPTOSCONTRATADOS)
        Me.relationSUBCAPITULOSPARTIDASUNIV = New Global.System.Data.DataRelation("SUBCAPITULOSPARTIDASUNIV", New Global.System.Data.DataColumn() {Me.tableSUBCAPITULOS.NIDSUBCAPITULOColumn, Me.tableSUBCAPITULOS.CAPI_NIDCAPITULOColumn, Me.tableSUBCAPITULOS.CAPI_CNTO_NIDCONTRATOColumn}, New Global.System.Data.DataColumn() {Me.tablePARTIDASUNIV.SUB_NIDSUBCAPITULOColumn, Me.tablePARTIDASUNIV.SUB_NIDCAPITULOColumn, Me.tablePARTIDASUNIV.SUB_NIDCONTRATOColumn}, false)
        Me.Relations.Add(Me.relationSUBCAPITULOSPARTIDASUNIV)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeVOLUMENESPROG() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeCAPITULOS() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSUBCAPITULOS() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeCPTOSCONTRATADOS() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeCONTRATOS() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializePARTIDASUNIV() As Boolean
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
        Dim ds As contratos = New contratos()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        xs.Add(ds.GetSchemaSerializable)
        Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any1.Namespace = ds.Namespace
        sequence.Items.Add(any1)
        type.Particle = sequence
        Return type
    End Function
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub VOLUMENESPROGRowChangeEventHandler(ByVal sender As Object, ByVal e As VOLUMENESPROGRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub CAPITULOSRowChangeEventHandler(ByVal sender As Object, ByVal e As CAPITULOSRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub SUBCAPITULOSRowChangeEventHandler(ByVal sender As Object, ByVal e As SUBCAPITULOSRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub CPTOSCONTRATADOSRowChangeEventHandler(ByVal sender As Object, ByVal e As CPTOSCONTRATADOSRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub CONTRATOSRowChangeEventHandler(ByVal sender As Object, ByVal e As CONTRATOSRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub PARTIDASUNIVRowChangeEventHandler(ByVal sender As Object, ByVal e As PARTIDASUNIVRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class VOLUMENESPROGDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnNIDSEMANA As Global.System.Data.DataColumn
        
        Private columnF_INICIO As Global.System.Data.DataColumn
        
        Private columnF_FIN As Global.System.Data.DataColumn
        
        Private columnCPTO_NIDCONCEPTO As Global.System.Data.DataColumn
        
        Private columnCPTO_NIDPARTIDA As Global.System.Data.DataColumn
        
        Private columnCPTO_NIDSUBCAPITULO As Global.System.Data.DataColumn
        
        Private columnCPTO_NIDCAPITULO As Global.System.Data.DataColumn
        
        Private columnCPTO_NIDCONTRATO As Global.System.Data.DataColumn
        
        Private columnACTUALPROGRAMADO As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "VOLUMENESPROG"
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
        Public ReadOnly Property NIDSEMANAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNIDSEMANA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F_INICIOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF_INICIO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F_FINColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF_FIN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CPTO_NIDCONCEPTOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCPTO_NIDCONCEPTO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CPTO_NIDPARTIDAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCPTO_NIDPARTIDA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CPTO_NIDSUBCAPITULOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCPTO_NIDSUBCAPITULO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CPTO_NIDCAPITULOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCPTO_NIDCAPITULO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CPTO_NIDCONTRATOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCPTO_NIDCONTRATO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ACTUALPROGRAMADOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnACTUALPROGRAMADO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As VOLUMENESPROGRow
            Get
                Return CType(Me.Rows(index),VOLUMENESPROGRow)
            End Get
        End Property
        
        Public Event VOLUMENESPROGRowChanging As VOLUMENESPROGRowChangeEventHandler
        
        Public Event VOLUMENESPROGRowChanged As VOLUMENESPROGRowChangeEventHandler
        
        Public Event VOLUMENESPROGRowDeleting As VOLUMENESPROGRowChangeEventHandler
        
        Public Event VOLUMENESPROGRowDeleted As VOLUMENESPROGRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddVOLUMENESPROGRow(ByVal row As VOLUMENESPROGRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddVOLUMENESPROGRow(ByVal NIDSEMANA As Decimal, ByVal F_INICIO As Date, ByVal F_FIN As Date, ByVal CPTO_NIDCONCEPTO As Decimal, ByVal CPTO_NIDPARTIDA As String, ByVal CPTO_NIDSUBCAPITULO As Decimal, ByVal CPTO_NIDCAPITULO As Decimal, ByVal CPTO_NIDCONTRATO As String, ByVal ACTUALPROGRAMADO As Decimal) As VOLUMENESPROGRow
            Dim rowVOLUMENESPROGRow As VOLUMENESPROGRow = CType(Me.NewRow,VOLUMENESPROGRow)
            Dim columnValuesArray() As Object = New Object() {NIDSEMANA, F_INICIO, F_FIN, CPTO_NIDCONCEPTO, CPTO_NIDPARTIDA, CPTO_NIDSUBCAPITULO, CPTO_NIDCAPITULO, CPTO_NIDCONTRATO, ACTUALPROGRAMADO}
            rowVOLUMENESPROGRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowVOLUMENESPROGRow)
            Return rowVOLUMENESPROGRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByNIDSEMANACPTO_NIDCONCEPTOCPTO_NIDPARTIDACPTO_NIDSUBCAPITULOCPTO_NIDCAPITULOCPTO_NIDCONTRATO(ByVal NIDSEMANA As Decimal, ByVal CPTO_NIDCONCEPTO As Decimal, ByVal CPTO_NIDPARTIDA As String, ByVal CPTO_NIDSUBCAPITULO As Decimal, ByVal CPTO_NIDCAPITULO As Decimal, ByVal CPTO_NIDCONTRATO As String) As VOLUMENESPROGRow
            Return CType(Me.Rows.Find(New Object() {NIDSEMANA, CPTO_NIDCONCEPTO, CPTO_NIDPARTIDA, CPTO_NIDSUBCAPITULO, CPTO_NIDCAPITULO, CPTO_NIDCONTRATO}),VOLUMENESPROGRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As VOLUMENESPROGDataTable = CType(MyBase.Clone,VOLUMENESPROGDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New VOLUMENESPROGDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnNIDSEMANA = MyBase.Columns("NIDSEMANA")
            Me.columnF_INICIO = MyBase.Columns("F_INICIO")
            Me.columnF_FIN = MyBase.Columns("F_FIN")
            Me.columnCPTO_NIDCONCEPTO = MyBase.Columns("CPTO_NIDCONCEPTO")
            Me.columnCPTO_NIDPARTIDA = MyBase.Columns("CPTO_NIDPARTIDA")
            Me.columnCPTO_NIDSUBCAPITULO = MyBase.Columns("CPTO_NIDSUBCAPITULO")
            Me.columnCPTO_NIDCAPITULO = MyBase.Columns("CPTO_NIDCAPITULO")
            Me.columnCPTO_NIDCONTRATO = MyBase.Columns("CPTO_NIDCONTRATO")
            Me.columnACTUALPROGRAMADO = MyBase.Columns("ACTUALPROGRAMADO")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnNIDSEMANA = New Global.System.Data.DataColumn("NIDSEMANA", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNIDSEMANA)
            Me.columnF_INICIO = New Global.System.Data.DataColumn("F_INICIO", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF_INICIO)
            Me.columnF_FIN = New Global.System.Data.DataColumn("F_FIN", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF_FIN)
            Me.columnCPTO_NIDCONCEPTO = New Global.System.Data.DataColumn("CPTO_NIDCONCEPTO", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCPTO_NIDCONCEPTO)
            Me.columnCPTO_NIDPARTIDA = New Global.System.Data.DataColumn("CPTO_NIDPARTIDA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCPTO_NIDPARTIDA)
            Me.columnCPTO_NIDSUBCAPITULO = New Global.System.Data.DataColumn("CPTO_NIDSUBCAPITULO", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCPTO_NIDSUBCAPITULO)
            Me.columnCPTO_NIDCAPITULO = New Global.System.Data.DataColumn("CPTO_NIDCAPITULO", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCPTO_NIDCAPITULO)
            Me.columnCPTO_NIDCONTRATO = New Global.System.Data.DataColumn("CPTO_NIDCONTRATO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCPTO_NIDCONTRATO)
            Me.columnACTUALPROGRAMADO = New Global.System.Data.DataColumn("ACTUALPROGRAMADO", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnACTUALPROGRAMADO)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("contratosKey1", New Global.System.Data.DataColumn() {Me.columnNIDSEMANA, Me.columnCPTO_NIDCONCEPTO, Me.columnCPTO_NIDPARTIDA, Me.columnCPTO_NIDSUBCAPITULO, Me.columnCPTO_NIDCAPITULO, Me.columnCPTO_NIDCONTRATO}, true))
            Me.columnNIDSEMANA.AllowDBNull = false
            Me.columnF_INICIO.AllowDBNull = false
            Me.columnCPTO_NIDCONCEPTO.AllowDBNull = false
            Me.columnCPTO_NIDPARTIDA.AllowDBNull = false
            Me.columnCPTO_NIDSUBCAPITULO.AllowDBNull = false
            Me.columnCPTO_NIDCAPITULO.AllowDBNull = false
            Me.columnCPTO_NIDCONTRATO.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewVOLUMENESPROGRow() As VOLUMENESPROGRow
            Return CType(Me.NewRow,VOLUMENESPROGRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New VOLUMENESPROGRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(VOLUMENESPROGRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent VOLUMENESPROGRowChanged(Me, New VOLUMENESPROGRowChangeEvent(CType(e.Row,VOLUMENESPROGRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent VOLUMENESPROGRowChanging(Me, New VOLUMENESPROGRowChangeEvent(CType(e.Row,VOLUMENESPROGRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent VOLUMENESPROGRowDeleted(Me, New VOLUMENESPROGRowChangeEvent(CType(e.Row,VOLUMENESPROGRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent VOLUMENESPROGRowDeleting(Me, New VOLUMENESPROGRowChangeEvent(CType(e.Row,VOLUMENESPROGRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveVOLUMENESPROGRow(ByVal row As VOLUMENESPROGRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As contratos = New contratos()
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "VOLUMENESPROGDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class CAPITULOSDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnNIDCAPITULO As Global.System.Data.DataColumn
        
        Private columnDESCRIPCION As Global.System.Data.DataColumn
        
        Private columnCNTO_NIDCONTRATO As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "CAPITULOS"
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
        Public ReadOnly Property NIDCAPITULOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNIDCAPITULO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DESCRIPCIONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDESCRIPCION
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CNTO_NIDCONTRATOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCNTO_NIDCONTRATO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As CAPITULOSRow
            Get
                Return CType(Me.Rows(index),CAPITULOSRow)
            End Get
        End Property
        
        Public Event CAPITULOSRowChanging As CAPITULOSRowChangeEventHandler
        
        Public Event CAPITULOSRowChanged As CAPITULOSRowChangeEventHandler
        
        Public Event CAPITULOSRowDeleting As CAPITULOSRowChangeEventHandler
        
        Public Event CAPITULOSRowDeleted As CAPITULOSRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddCAPITULOSRow(ByVal row As CAPITULOSRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddCAPITULOSRow(ByVal NIDCAPITULO As Decimal, ByVal DESCRIPCION As String, ByVal parentCONTRATOSRowByCONTRATOSCAPITULOS As CONTRATOSRow) As CAPITULOSRow
            Dim rowCAPITULOSRow As CAPITULOSRow = CType(Me.NewRow,CAPITULOSRow)
            Dim columnValuesArray() As Object = New Object() {NIDCAPITULO, DESCRIPCION, parentCONTRATOSRowByCONTRATOSCAPITULOS(0)}
            rowCAPITULOSRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowCAPITULOSRow)
            Return rowCAPITULOSRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByNIDCAPITULOCNTO_NIDCONTRATO(ByVal NIDCAPITULO As Decimal, ByVal CNTO_NIDCONTRATO As String) As CAPITULOSRow
            Return CType(Me.Rows.Find(New Object() {NIDCAPITULO, CNTO_NIDCONTRATO}),CAPITULOSRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CAPITULOSDataTable = CType(MyBase.Clone,CAPITULOSDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CAPITULOSDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnNIDCAPITULO = MyBase.Columns("NIDCAPITULO")
            Me.columnDESCRIPCION = MyBase.Columns("DESCRIPCION")
            Me.columnCNTO_NIDCONTRATO = MyBase.Columns("CNTO_NIDCONTRATO")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnNIDCAPITULO = New Global.System.Data.DataColumn("NIDCAPITULO", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNIDCAPITULO)
            Me.columnDESCRIPCION = New Global.System.Data.DataColumn("DESCRIPCION", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDESCRIPCION)
            Me.columnCNTO_NIDCONTRATO = New Global.System.Data.DataColumn("CNTO_NIDCONTRATO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCNTO_NIDCONTRATO)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("contratosKey2", New Global.System.Data.DataColumn() {Me.columnNIDCAPITULO, Me.columnCNTO_NIDCONTRATO}, true))
            Me.columnNIDCAPITULO.AllowDBNull = false
            Me.columnCNTO_NIDCONTRATO.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewCAPITULOSRow() As CAPITULOSRow
            Return CType(Me.NewRow,CAPITULOSRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CAPITULOSRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CAPITULOSRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent CAPITULOSRowChanged(Me, New CAPITULOSRowChangeEvent(CType(e.Row,CAPITULOSRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent CAPITULOSRowChanging(Me, New CAPITULOSRowChangeEvent(CType(e.Row,CAPITULOSRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent CAPITULOSRowDeleted(Me, New CAPITULOSRowChangeEvent(CType(e.Row,CAPITULOSRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent CAPITULOSRowDeleting(Me, New CAPITULOSRowChangeEvent(CType(e.Row,CAPITULOSRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveCAPITULOSRow(ByVal row As CAPITULOSRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As contratos = New contratos()
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "CAPITULOSDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class SUBCAPITULOSDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnNIDSUBCAPITULO As Global.System.Data.DataColumn
        
        Private columnDESCRIPCION As Global.System.Data.DataColumn
        
        Private columnCAPI_NIDCAPITULO As Global.System.Data.DataColumn
        
        Private columnCAPI_CNTO_NIDCONTRATO As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "SUBCAPITULOS"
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
        Public ReadOnly Property NIDSUBCAPITULOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNIDSUBCAPITULO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DESCRIPCIONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDESCRIPCION
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CAPI_NIDCAPITULOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCAPI_NIDCAPITULO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CAPI_CNTO_NIDCONTRATOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCAPI_CNTO_NIDCONTRATO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As SUBCAPITULOSRow
            Get
                Return CType(Me.Rows(index),SUBCAPITULOSRow)
            End Get
        End Property
        
        Public Event SUBCAPITULOSRowChanging As SUBCAPITULOSRowChangeEventHandler
        
        Public Event SUBCAPITULOSRowChanged As SUBCAPITULOSRowChangeEventHandler
        
        Public Event SUBCAPITULOSRowDeleting As SUBCAPITULOSRowChangeEventHandler
        
        Public Event SUBCAPITULOSRowDeleted As SUBCAPITULOSRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddSUBCAPITULOSRow(ByVal row As SUBCAPITULOSRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddSUBCAPITULOSRow(ByVal NIDSUBCAPITULO As Decimal, ByVal DESCRIPCION As String, ByVal CAPI_NIDCAPITULO As Decimal, ByVal CAPI_CNTO_NIDCONTRATO As String) As SUBCAPITULOSRow
            Dim rowSUBCAPITULOSRow As SUBCAPITULOSRow = CType(Me.NewRow,SUBCAPITULOSRow)
            Dim columnValuesArray() As Object = New Object() {NIDSUBCAPITULO, DESCRIPCION, CAPI_NIDCAPITULO, CAPI_CNTO_NIDCONTRATO}
            rowSUBCAPITULOSRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSUBCAPITULOSRow)
            Return rowSUBCAPITULOSRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByNIDSUBCAPITULOCAPI_NIDCAPITULOCAPI_CNTO_NIDCONTRATO(ByVal NIDSUBCAPITULO As Decimal, ByVal CAPI_NIDCAPITULO As Decimal, ByVal CAPI_CNTO_NIDCONTRATO As String) As SUBCAPITULOSRow
            Return CType(Me.Rows.Find(New Object() {NIDSUBCAPITULO, CAPI_NIDCAPITULO, CAPI_CNTO_NIDCONTRATO}),SUBCAPITULOSRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SUBCAPITULOSDataTable = CType(MyBase.Clone,SUBCAPITULOSDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SUBCAPITULOSDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnNIDSUBCAPITULO = MyBase.Columns("NIDSUBCAPITULO")
            Me.columnDESCRIPCION = MyBase.Columns("DESCRIPCION")
            Me.columnCAPI_NIDCAPITULO = MyBase.Columns("CAPI_NIDCAPITULO")
            Me.columnCAPI_CNTO_NIDCONTRATO = MyBase.Columns("CAPI_CNTO_NIDCONTRATO")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnNIDSUBCAPITULO = New Global.System.Data.DataColumn("NIDSUBCAPITULO", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNIDSUBCAPITULO)
            Me.columnDESCRIPCION = New Global.System.Data.DataColumn("DESCRIPCION", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDESCRIPCION)
            Me.columnCAPI_NIDCAPITULO = New Global.System.Data.DataColumn("CAPI_NIDCAPITULO", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCAPI_NIDCAPITULO)
            Me.columnCAPI_CNTO_NIDCONTRATO = New Global.System.Data.DataColumn("CAPI_CNTO_NIDCONTRATO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCAPI_CNTO_NIDCONTRATO)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("contratosKey3", New Global.System.Data.DataColumn() {Me.columnNIDSUBCAPITULO, Me.columnCAPI_NIDCAPITULO, Me.columnCAPI_CNTO_NIDCONTRATO}, true))
            Me.columnNIDSUBCAPITULO.AllowDBNull = false
            Me.columnCAPI_NIDCAPITULO.AllowDBNull = false
            Me.columnCAPI_CNTO_NIDCONTRATO.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewSUBCAPITULOSRow() As SUBCAPITULOSRow
            Return CType(Me.NewRow,SUBCAPITULOSRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SUBCAPITULOSRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SUBCAPITULOSRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent SUBCAPITULOSRowChanged(Me, New SUBCAPITULOSRowChangeEvent(CType(e.Row,SUBCAPITULOSRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent SUBCAPITULOSRowChanging(Me, New SUBCAPITULOSRowChangeEvent(CType(e.Row,SUBCAPITULOSRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent SUBCAPITULOSRowDeleted(Me, New SUBCAPITULOSRowChangeEvent(CType(e.Row,SUBCAPITULOSRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent SUBCAPITULOSRowDeleting(Me, New SUBCAPITULOSRowChangeEvent(CType(e.Row,SUBCAPITULOSRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveSUBCAPITULOSRow(ByVal row As SUBCAPITULOSRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As contratos = New contratos()
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "SUBCAPITULOSDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class CPTOSCONTRATADOSDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnNIDCONCEPTO As Global.System.Data.DataColumn
        
        Private columnEXTRAORDINARIO As Global.System.Data.DataColumn
        
        Private columnVOLUMEN As Global.System.Data.DataColumn
        
        Private columnPUNITARIO As Global.System.Data.DataColumn
        
        Private columnPART_NIDPARTIDA As Global.System.Data.DataColumn
        
        Private columnPART_NIDSUBCAPITULO As Global.System.Data.DataColumn
        
        Private columnPART_NIDCAPITULO As Global.System.Data.DataColumn
        
        Private columnPART_NIDCONTRATO As Global.System.Data.DataColumn
        
        Private columnDESCRIPCION As Global.System.Data.DataColumn
        
        Private columnUNIDAD As Global.System.Data.DataColumn
        
        Private columnALCANCES As Global.System.Data.DataColumn
        
        Private columnESPECIFICACIONES As Global.System.Data.DataColumn
        
        Private columnNORMAS As Global.System.Data.DataColumn
        
        Private columnCANTIDAD As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "CPTOSCONTRATADOS"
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
        Public ReadOnly Property NIDCONCEPTOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNIDCONCEPTO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EXTRAORDINARIOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEXTRAORDINARIO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VOLUMENColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVOLUMEN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PUNITARIOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPUNITARIO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PART_NIDPARTIDAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPART_NIDPARTIDA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PART_NIDSUBCAPITULOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPART_NIDSUBCAPITULO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PART_NIDCAPITULOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPART_NIDCAPITULO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PART_NIDCONTRATOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPART_NIDCONTRATO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DESCRIPCIONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDESCRIPCION
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UNIDADColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUNIDAD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ALCANCESColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnALCANCES
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ESPECIFICACIONESColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnESPECIFICACIONES
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NORMASColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNORMAS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CANTIDADColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCANTIDAD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As CPTOSCONTRATADOSRow
            Get
                Return CType(Me.Rows(index),CPTOSCONTRATADOSRow)
            End Get
        End Property
        
        Public Event CPTOSCONTRATADOSRowChanging As CPTOSCONTRATADOSRowChangeEventHandler
        
        Public Event CPTOSCONTRATADOSRowChanged As CPTOSCONTRATADOSRowChangeEventHandler
        
        Public Event CPTOSCONTRATADOSRowDeleting As CPTOSCONTRATADOSRowChangeEventHandler
        
        Public Event CPTOSCONTRATADOSRowDeleted As CPTOSCONTRATADOSRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddCPTOSCONTRATADOSRow(ByVal row As CPTOSCONTRATADOSRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddCPTOSCONTRATADOSRow(ByVal NIDCONCEPTO As Decimal, ByVal EXTRAORDINARIO As Decimal, ByVal VOLUMEN As Decimal, ByVal PUNITARIO As Decimal, ByVal PART_NIDPARTIDA As String, ByVal PART_NIDSUBCAPITULO As Decimal, ByVal PART_NIDCAPITULO As Decimal, ByVal PART_NIDCONTRATO As String, ByVal DESCRIPCION As String, ByVal UNIDAD As String, ByVal ALCANCES As String, ByVal ESPECIFICACIONES As String, ByVal NORMAS As String, ByVal CANTIDAD As Decimal) As CPTOSCONTRATADOSRow
            Dim rowCPTOSCONTRATADOSRow As CPTOSCONTRATADOSRow = CType(Me.NewRow,CPTOSCONTRATADOSRow)
            Dim columnValuesArray() As Object = New Object() {NIDCONCEPTO, EXTRAORDINARIO, VOLUMEN, PUNITARIO, PART_NIDPARTIDA, PART_NIDSUBCAPITULO, PART_NIDCAPITULO, PART_NIDCONTRATO, DESCRIPCION, UNIDAD, ALCANCES, ESPECIFICACIONES, NORMAS, CANTIDAD}
            rowCPTOSCONTRATADOSRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowCPTOSCONTRATADOSRow)
            Return rowCPTOSCONTRATADOSRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByNIDCONCEPTOPART_NIDPARTIDAPART_NIDSUBCAPITULOPART_NIDCAPITULOPART_NIDCONTRATO(ByVal NIDCONCEPTO As Decimal, ByVal PART_NIDPARTIDA As String, ByVal PART_NIDSUBCAPITULO As Decimal, ByVal PART_NIDCAPITULO As Decimal, ByVal PART_NIDCONTRATO As String) As CPTOSCONTRATADOSRow
            Return CType(Me.Rows.Find(New Object() {NIDCONCEPTO, PART_NIDPARTIDA, PART_NIDSUBCAPITULO, PART_NIDCAPITULO, PART_NIDCONTRATO}),CPTOSCONTRATADOSRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CPTOSCONTRATADOSDataTable = CType(MyBase.Clone,CPTOSCONTRATADOSDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CPTOSCONTRATADOSDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnNIDCONCEPTO = MyBase.Columns("NIDCONCEPTO")
            Me.columnEXTRAORDINARIO = MyBase.Columns("EXTRAORDINARIO")
            Me.columnVOLUMEN = MyBase.Columns("VOLUMEN")
            Me.columnPUNITARIO = MyBase.Columns("PUNITARIO")
            Me.columnPART_NIDPARTIDA = MyBase.Columns("PART_NIDPARTIDA")
            Me.columnPART_NIDSUBCAPITULO = MyBase.Columns("PART_NIDSUBCAPITULO")
            Me.columnPART_NIDCAPITULO = MyBase.Columns("PART_NIDCAPITULO")
            Me.columnPART_NIDCONTRATO = MyBase.Columns("PART_NIDCONTRATO")
            Me.columnDESCRIPCION = MyBase.Columns("DESCRIPCION")
            Me.columnUNIDAD = MyBase.Columns("UNIDAD")
            Me.columnALCANCES = MyBase.Columns("ALCANCES")
            Me.columnESPECIFICACIONES = MyBase.Columns("ESPECIFICACIONES")
            Me.columnNORMAS = MyBase.Columns("NORMAS")
            Me.columnCANTIDAD = MyBase.Columns("CANTIDAD")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnNIDCONCEPTO = New Global.System.Data.DataColumn("NIDCONCEPTO", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNIDCONCEPTO)
            Me.columnEXTRAORDINARIO = New Global.System.Data.DataColumn("EXTRAORDINARIO", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEXTRAORDINARIO)
            Me.columnVOLUMEN = New Global.System.Data.DataColumn("VOLUMEN", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVOLUMEN)
            Me.columnPUNITARIO = New Global.System.Data.DataColumn("PUNITARIO", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPUNITARIO)
            Me.columnPART_NIDPARTIDA = New Global.System.Data.DataColumn("PART_NIDPARTIDA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPART_NIDPARTIDA)
            Me.columnPART_NIDSUBCAPITULO = New Global.System.Data.DataColumn("PART_NIDSUBCAPITULO", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPART_NIDSUBCAPITULO)
            Me.columnPART_NIDCAPITULO = New Global.System.Data.DataColumn("PART_NIDCAPITULO", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPART_NIDCAPITULO)
            Me.columnPART_NIDCONTRATO = New Global.System.Data.DataColumn("PART_NIDCONTRATO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPART_NIDCONTRATO)
            Me.columnDESCRIPCION = New Global.System.Data.DataColumn("DESCRIPCION", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDESCRIPCION)
            Me.columnUNIDAD = New Global.System.Data.DataColumn("UNIDAD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUNIDAD)
            Me.columnALCANCES = New Global.System.Data.DataColumn("ALCANCES", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnALCANCES)
            Me.columnESPECIFICACIONES = New Global.System.Data.DataColumn("ESPECIFICACIONES", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnESPECIFICACIONES)
            Me.columnNORMAS = New Global.System.Data.DataColumn("NORMAS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNORMAS)
            Me.columnCANTIDAD = New Global.System.Data.DataColumn("CANTIDAD", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCANTIDAD)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("contratosKey4", New Global.System.Data.DataColumn() {Me.columnNIDCONCEPTO, Me.columnPART_NIDPARTIDA, Me.columnPART_NIDSUBCAPITULO, Me.columnPART_NIDCAPITULO, Me.columnPART_NIDCONTRATO}, true))
            Me.columnNIDCONCEPTO.AllowDBNull = false
            Me.columnEXTRAORDINARIO.AllowDBNull = false
            Me.columnVOLUMEN.AllowDBNull = false
            Me.columnPUNITARIO.AllowDBNull = false
            Me.columnPART_NIDPARTIDA.AllowDBNull = false
            Me.columnPART_NIDSUBCAPITULO.AllowDBNull = false
            Me.columnPART_NIDCAPITULO.AllowDBNull = false
            Me.columnPART_NIDCONTRATO.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewCPTOSCONTRATADOSRow() As CPTOSCONTRATADOSRow
            Return CType(Me.NewRow,CPTOSCONTRATADOSRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CPTOSCONTRATADOSRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CPTOSCONTRATADOSRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent CPTOSCONTRATADOSRowChanged(Me, New CPTOSCONTRATADOSRowChangeEvent(CType(e.Row,CPTOSCONTRATADOSRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent CPTOSCONTRATADOSRowChanging(Me, New CPTOSCONTRATADOSRowChangeEvent(CType(e.Row,CPTOSCONTRATADOSRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent CPTOSCONTRATADOSRowDeleted(Me, New CPTOSCONTRATADOSRowChangeEvent(CType(e.Row,CPTOSCONTRATADOSRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent CPTOSCONTRATADOSRowDeleting(Me, New CPTOSCONTRATADOSRowChangeEvent(CType(e.Row,CPTOSCONTRATADOSRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveCPTOSCONTRATADOSRow(ByVal row As CPTOSCONTRATADOSRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As contratos = New contratos()
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "CPTOSCONTRATADOSDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class CONTRATOSDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnNIDCONTRATO As Global.System.Data.DataColumn
        
        Private columnDESCRIPCION As Global.System.Data.DataColumn
        
        Private columnPERIODO As Global.System.Data.DataColumn
        
        Private columnCANTIDAD As Global.System.Data.DataColumn
        
        Private columnFECHA As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "CONTRATOS"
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
        Public ReadOnly Property NIDCONTRATOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNIDCONTRATO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DESCRIPCIONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDESCRIPCION
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PERIODOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPERIODO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CANTIDADColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCANTIDAD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FECHAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFECHA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As CONTRATOSRow
            Get
                Return CType(Me.Rows(index),CONTRATOSRow)
            End Get
        End Property
        
        Public Event CONTRATOSRowChanging As CONTRATOSRowChangeEventHandler
        
        Public Event CONTRATOSRowChanged As CONTRATOSRowChangeEventHandler
        
        Public Event CONTRATOSRowDeleting As CONTRATOSRowChangeEventHandler
        
        Public Event CONTRATOSRowDeleted As CONTRATOSRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddCONTRATOSRow(ByVal row As CONTRATOSRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddCONTRATOSRow(ByVal NIDCONTRATO As String, ByVal DESCRIPCION As String, ByVal PERIODO As String, ByVal CANTIDAD As Decimal, ByVal FECHA As Date) As CONTRATOSRow
            Dim rowCONTRATOSRow As CONTRATOSRow = CType(Me.NewRow,CONTRATOSRow)
            Dim columnValuesArray() As Object = New Object() {NIDCONTRATO, DESCRIPCION, PERIODO, CANTIDAD, FECHA}
            rowCONTRATOSRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowCONTRATOSRow)
            Return rowCONTRATOSRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CONTRATOSDataTable = CType(MyBase.Clone,CONTRATOSDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CONTRATOSDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnNIDCONTRATO = MyBase.Columns("NIDCONTRATO")
            Me.columnDESCRIPCION = MyBase.Columns("DESCRIPCION")
            Me.columnPERIODO = MyBase.Columns("PERIODO")
            Me.columnCANTIDAD = MyBase.Columns("CANTIDAD")
            Me.columnFECHA = MyBase.Columns("FECHA")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnNIDCONTRATO = New Global.System.Data.DataColumn("NIDCONTRATO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNIDCONTRATO)
            Me.columnDESCRIPCION = New Global.System.Data.DataColumn("DESCRIPCION", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDESCRIPCION)
            Me.columnPERIODO = New Global.System.Data.DataColumn("PERIODO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPERIODO)
            Me.columnCANTIDAD = New Global.System.Data.DataColumn("CANTIDAD", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCANTIDAD)
            Me.columnFECHA = New Global.System.Data.DataColumn("FECHA", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFECHA)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("contratosKey6", New Global.System.Data.DataColumn() {Me.columnNIDCONTRATO}, false))
            Me.columnNIDCONTRATO.AllowDBNull = false
            Me.columnNIDCONTRATO.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewCONTRATOSRow() As CONTRATOSRow
            Return CType(Me.NewRow,CONTRATOSRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CONTRATOSRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CONTRATOSRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent CONTRATOSRowChanged(Me, New CONTRATOSRowChangeEvent(CType(e.Row,CONTRATOSRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent CONTRATOSRowChanging(Me, New CONTRATOSRowChangeEvent(CType(e.Row,CONTRATOSRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent CONTRATOSRowDeleted(Me, New CONTRATOSRowChangeEvent(CType(e.Row,CONTRATOSRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent CONTRATOSRowDeleting(Me, New CONTRATOSRowChangeEvent(CType(e.Row,CONTRATOSRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveCONTRATOSRow(ByVal row As CONTRATOSRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As contratos = New contratos()
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "CONTRATOSDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class PARTIDASUNIVDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnNIDPARTIDA As Global.System.Data.DataColumn
        
        Private columnDESCRIPCION As Global.System.Data.DataColumn
        
        Private columnSUB_NIDCONTRATO As Global.System.Data.DataColumn
        
        Private columnSUB_NIDCAPITULO As Global.System.Data.DataColumn
        
        Private columnSUB_NIDSUBCAPITULO As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "PARTIDASUNIV"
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
        Public ReadOnly Property NIDPARTIDAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNIDPARTIDA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DESCRIPCIONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDESCRIPCION
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SUB_NIDCONTRATOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSUB_NIDCONTRATO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SUB_NIDCAPITULOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSUB_NIDCAPITULO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SUB_NIDSUBCAPITULOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSUB_NIDSUBCAPITULO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As PARTIDASUNIVRow
            Get
                Return CType(Me.Rows(index),PARTIDASUNIVRow)
            End Get
        End Property
        
        Public Event PARTIDASUNIVRowChanging As PARTIDASUNIVRowChangeEventHandler
        
        Public Event PARTIDASUNIVRowChanged As PARTIDASUNIVRowChangeEventHandler
        
        Public Event PARTIDASUNIVRowDeleting As PARTIDASUNIVRowChangeEventHandler
        
        Public Event PARTIDASUNIVRowDeleted As PARTIDASUNIVRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddPARTIDASUNIVRow(ByVal row As PARTIDASUNIVRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddPARTIDASUNIVRow(ByVal NIDPARTIDA As String, ByVal DESCRIPCION As String, ByVal SUB_NIDCONTRATO As String, ByVal SUB_NIDCAPITULO As Decimal, ByVal SUB_NIDSUBCAPITULO As Decimal) As PARTIDASUNIVRow
            Dim rowPARTIDASUNIVRow As PARTIDASUNIVRow = CType(Me.NewRow,PARTIDASUNIVRow)
            Dim columnValuesArray() As Object = New Object() {NIDPARTIDA, DESCRIPCION, SUB_NIDCONTRATO, SUB_NIDCAPITULO, SUB_NIDSUBCAPITULO}
            rowPARTIDASUNIVRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPARTIDASUNIVRow)
            Return rowPARTIDASUNIVRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByNIDPARTIDA(ByVal NIDPARTIDA As String) As PARTIDASUNIVRow
            Return CType(Me.Rows.Find(New Object() {NIDPARTIDA}),PARTIDASUNIVRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PARTIDASUNIVDataTable = CType(MyBase.Clone,PARTIDASUNIVDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PARTIDASUNIVDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnNIDPARTIDA = MyBase.Columns("NIDPARTIDA")
            Me.columnDESCRIPCION = MyBase.Columns("DESCRIPCION")
            Me.columnSUB_NIDCONTRATO = MyBase.Columns("SUB_NIDCONTRATO")
            Me.columnSUB_NIDCAPITULO = MyBase.Columns("SUB_NIDCAPITULO")
            Me.columnSUB_NIDSUBCAPITULO = MyBase.Columns("SUB_NIDSUBCAPITULO")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnNIDPARTIDA = New Global.System.Data.DataColumn("NIDPARTIDA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNIDPARTIDA)
            Me.columnDESCRIPCION = New Global.System.Data.DataColumn("DESCRIPCION", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDESCRIPCION)
            Me.columnSUB_NIDCONTRATO = New Global.System.Data.DataColumn("SUB_NIDCONTRATO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSUB_NIDCONTRATO)
            Me.columnSUB_NIDCAPITULO = New Global.System.Data.DataColumn("SUB_NIDCAPITULO", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSUB_NIDCAPITULO)
            Me.columnSUB_NIDSUBCAPITULO = New Global.System.Data.DataColumn("SUB_NIDSUBCAPITULO", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSUB_NIDSUBCAPITULO)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("contratosKey5", New Global.System.Data.DataColumn() {Me.columnNIDPARTIDA}, true))
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("contratosKey7", New Global.System.Data.DataColumn() {Me.columnNIDPARTIDA, Me.columnSUB_NIDCONTRATO, Me.columnSUB_NIDCAPITULO, Me.columnSUB_NIDSUBCAPITULO}, false))
            Me.columnNIDPARTIDA.AllowDBNull = false
            Me.columnNIDPARTIDA.Unique = true
            Me.columnSUB_NIDCONTRATO.AllowDBNull = false
            Me.columnSUB_NIDCAPITULO.AllowDBNull = false
            Me.columnSUB_NIDSUBCAPITULO.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewPARTIDASUNIVRow() As PARTIDASUNIVRow
            Return CType(Me.NewRow,PARTIDASUNIVRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PARTIDASUNIVRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PARTIDASUNIVRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent PARTIDASUNIVRowChanged(Me, New PARTIDASUNIVRowChangeEvent(CType(e.Row,PARTIDASUNIVRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent PARTIDASUNIVRowChanging(Me, New PARTIDASUNIVRowChangeEvent(CType(e.Row,PARTIDASUNIVRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent PARTIDASUNIVRowDeleted(Me, New PARTIDASUNIVRowChangeEvent(CType(e.Row,PARTIDASUNIVRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent PARTIDASUNIVRowDeleting(Me, New PARTIDASUNIVRowChangeEvent(CType(e.Row,PARTIDASUNIVRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovePARTIDASUNIVRow(ByVal row As PARTIDASUNIVRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As contratos = New contratos()
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "PARTIDASUNIVDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class VOLUMENESPROGRow
        Inherits Global.System.Data.DataRow
        
        Private tableVOLUMENESPROG As VOLUMENESPROGDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVOLUMENESPROG = CType(Me.Table,VOLUMENESPROGDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NIDSEMANA() As Decimal
            Get
                Return CType(Me(Me.tableVOLUMENESPROG.NIDSEMANAColumn),Decimal)
            End Get
            Set
                Me(Me.tableVOLUMENESPROG.NIDSEMANAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F_INICIO() As Date
            Get
                Return CType(Me(Me.tableVOLUMENESPROG.F_INICIOColumn),Date)
            End Get
            Set
                Me(Me.tableVOLUMENESPROG.F_INICIOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F_FIN() As Date
            Get
                Try 
                    Return CType(Me(Me.tableVOLUMENESPROG.F_FINColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'F_FIN' de la tabla 'VOLUMENESPROG' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVOLUMENESPROG.F_FINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CPTO_NIDCONCEPTO() As Decimal
            Get
                Return CType(Me(Me.tableVOLUMENESPROG.CPTO_NIDCONCEPTOColumn),Decimal)
            End Get
            Set
                Me(Me.tableVOLUMENESPROG.CPTO_NIDCONCEPTOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CPTO_NIDPARTIDA() As String
            Get
                Return CType(Me(Me.tableVOLUMENESPROG.CPTO_NIDPARTIDAColumn),String)
            End Get
            Set
                Me(Me.tableVOLUMENESPROG.CPTO_NIDPARTIDAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CPTO_NIDSUBCAPITULO() As Decimal
            Get
                Return CType(Me(Me.tableVOLUMENESPROG.CPTO_NIDSUBCAPITULOColumn),Decimal)
            End Get
            Set
                Me(Me.tableVOLUMENESPROG.CPTO_NIDSUBCAPITULOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CPTO_NIDCAPITULO() As Decimal
            Get
                Return CType(Me(Me.tableVOLUMENESPROG.CPTO_NIDCAPITULOColumn),Decimal)
            End Get
            Set
                Me(Me.tableVOLUMENESPROG.CPTO_NIDCAPITULOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CPTO_NIDCONTRATO() As String
            Get
                Return CType(Me(Me.tableVOLUMENESPROG.CPTO_NIDCONTRATOColumn),String)
            End Get
            Set
                Me(Me.tableVOLUMENESPROG.CPTO_NIDCONTRATOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ACTUALPROGRAMADO() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVOLUMENESPROG.ACTUALPROGRAMADOColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ACTUALPROGRAMADO' de la tabla 'VOLUMENESPROG' es DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableVOLUMENESPROG.ACTUALPROGRAMADOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CPTOSCONTRATADOSRowParent() As CPTOSCONTRATADOSRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("CPTOSCONTRATADOSVOLUMENESPROG")),CPTOSCONTRATADOSRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("CPTOSCONTRATADOSVOLUMENESPROG"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF_FINNull() As Boolean
            Return Me.IsNull(Me.tableVOLUMENESPROG.F_FINColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF_FINNull()
            Me(Me.tableVOLUMENESPROG.F_FINColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsACTUALPROGRAMADONull() As Boolean
            Return Me.IsNull(Me.tableVOLUMENESPROG.ACTUALPROGRAMADOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetACTUALPROGRAMADONull()
            Me(Me.tableVOLUMENESPROG.ACTUALPROGRAMADOColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class CAPITULOSRow
        Inherits Global.System.Data.DataRow
        
        Private tableCAPITULOS As CAPITULOSDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCAPITULOS = CType(Me.Table,CAPITULOSDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NIDCAPITULO() As Decimal
            Get
                Return CType(Me(Me.tableCAPITULOS.NIDCAPITULOColumn),Decimal)
            End Get
            Set
                Me(Me.tableCAPITULOS.NIDCAPITULOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DESCRIPCION() As String
            Get
                Try 
                    Return CType(Me(Me.tableCAPITULOS.DESCRIPCIONColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DESCRIPCION' de la tabla 'CAPITULOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCAPITULOS.DESCRIPCIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CNTO_NIDCONTRATO() As String
            Get
                Return CType(Me(Me.tableCAPITULOS.CNTO_NIDCONTRATOColumn),String)
            End Get
            Set
                Me(Me.tableCAPITULOS.CNTO_NIDCONTRATOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CONTRATOSRow() As CONTRATOSRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("CONTRATOSCAPITULOS")),CONTRATOSRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("CONTRATOSCAPITULOS"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDESCRIPCIONNull() As Boolean
            Return Me.IsNull(Me.tableCAPITULOS.DESCRIPCIONColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDESCRIPCIONNull()
            Me(Me.tableCAPITULOS.DESCRIPCIONColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetSUBCAPITULOSRows() As SUBCAPITULOSRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("CAPITULOSSUBCAPITULOS")),SUBCAPITULOSRow())
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class SUBCAPITULOSRow
        Inherits Global.System.Data.DataRow
        
        Private tableSUBCAPITULOS As SUBCAPITULOSDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSUBCAPITULOS = CType(Me.Table,SUBCAPITULOSDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NIDSUBCAPITULO() As Decimal
            Get
                Return CType(Me(Me.tableSUBCAPITULOS.NIDSUBCAPITULOColumn),Decimal)
            End Get
            Set
                Me(Me.tableSUBCAPITULOS.NIDSUBCAPITULOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DESCRIPCION() As String
            Get
                Try 
                    Return CType(Me(Me.tableSUBCAPITULOS.DESCRIPCIONColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DESCRIPCION' de la tabla 'SUBCAPITULOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSUBCAPITULOS.DESCRIPCIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CAPI_NIDCAPITULO() As Decimal
            Get
                Return CType(Me(Me.tableSUBCAPITULOS.CAPI_NIDCAPITULOColumn),Decimal)
            End Get
            Set
                Me(Me.tableSUBCAPITULOS.CAPI_NIDCAPITULOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CAPI_CNTO_NIDCONTRATO() As String
            Get
                Return CType(Me(Me.tableSUBCAPITULOS.CAPI_CNTO_NIDCONTRATOColumn),String)
            End Get
            Set
                Me(Me.tableSUBCAPITULOS.CAPI_CNTO_NIDCONTRATOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CAPITULOSRowParent() As CAPITULOSRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("CAPITULOSSUBCAPITULOS")),CAPITULOSRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("CAPITULOSSUBCAPITULOS"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDESCRIPCIONNull() As Boolean
            Return Me.IsNull(Me.tableSUBCAPITULOS.DESCRIPCIONColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDESCRIPCIONNull()
            Me(Me.tableSUBCAPITULOS.DESCRIPCIONColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetPARTIDASUNIVRows() As PARTIDASUNIVRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("SUBCAPITULOSPARTIDASUNIV")),PARTIDASUNIVRow())
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class CPTOSCONTRATADOSRow
        Inherits Global.System.Data.DataRow
        
        Private tableCPTOSCONTRATADOS As CPTOSCONTRATADOSDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCPTOSCONTRATADOS = CType(Me.Table,CPTOSCONTRATADOSDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NIDCONCEPTO() As Decimal
            Get
                Return CType(Me(Me.tableCPTOSCONTRATADOS.NIDCONCEPTOColumn),Decimal)
            End Get
            Set
                Me(Me.tableCPTOSCONTRATADOS.NIDCONCEPTOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EXTRAORDINARIO() As Decimal
            Get
                Return CType(Me(Me.tableCPTOSCONTRATADOS.EXTRAORDINARIOColumn),Decimal)
            End Get
            Set
                Me(Me.tableCPTOSCONTRATADOS.EXTRAORDINARIOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VOLUMEN() As Decimal
            Get
                Return CType(Me(Me.tableCPTOSCONTRATADOS.VOLUMENColumn),Decimal)
            End Get
            Set
                Me(Me.tableCPTOSCONTRATADOS.VOLUMENColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PUNITARIO() As Decimal
            Get
                Return CType(Me(Me.tableCPTOSCONTRATADOS.PUNITARIOColumn),Decimal)
            End Get
            Set
                Me(Me.tableCPTOSCONTRATADOS.PUNITARIOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PART_NIDPARTIDA() As String
            Get
                Return CType(Me(Me.tableCPTOSCONTRATADOS.PART_NIDPARTIDAColumn),String)
            End Get
            Set
                Me(Me.tableCPTOSCONTRATADOS.PART_NIDPARTIDAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PART_NIDSUBCAPITULO() As Decimal
            Get
                Return CType(Me(Me.tableCPTOSCONTRATADOS.PART_NIDSUBCAPITULOColumn),Decimal)
            End Get
            Set
                Me(Me.tableCPTOSCONTRATADOS.PART_NIDSUBCAPITULOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PART_NIDCAPITULO() As Decimal
            Get
                Return CType(Me(Me.tableCPTOSCONTRATADOS.PART_NIDCAPITULOColumn),Decimal)
            End Get
            Set
                Me(Me.tableCPTOSCONTRATADOS.PART_NIDCAPITULOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PART_NIDCONTRATO() As String
            Get
                Return CType(Me(Me.tableCPTOSCONTRATADOS.PART_NIDCONTRATOColumn),String)
            End Get
            Set
                Me(Me.tableCPTOSCONTRATADOS.PART_NIDCONTRATOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DESCRIPCION() As String
            Get
                Try 
                    Return CType(Me(Me.tableCPTOSCONTRATADOS.DESCRIPCIONColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DESCRIPCION' de la tabla 'CPTOSCONTRATADOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCPTOSCONTRATADOS.DESCRIPCIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UNIDAD() As String
            Get
                Try 
                    Return CType(Me(Me.tableCPTOSCONTRATADOS.UNIDADColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'UNIDAD' de la tabla 'CPTOSCONTRATADOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCPTOSCONTRATADOS.UNIDADColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ALCANCES() As String
            Get
                Try 
                    Return CType(Me(Me.tableCPTOSCONTRATADOS.ALCANCESColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ALCANCES' de la tabla 'CPTOSCONTRATADOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCPTOSCONTRATADOS.ALCANCESColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ESPECIFICACIONES() As String
            Get
                Try 
                    Return CType(Me(Me.tableCPTOSCONTRATADOS.ESPECIFICACIONESColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ESPECIFICACIONES' de la tabla 'CPTOSCONTRATADOS' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableCPTOSCONTRATADOS.ESPECIFICACIONESColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NORMAS() As String
            Get
                Try 
                    Return CType(Me(Me.tableCPTOSCONTRATADOS.NORMASColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NORMAS' de la tabla 'CPTOSCONTRATADOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCPTOSCONTRATADOS.NORMASColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CANTIDAD() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCPTOSCONTRATADOS.CANTIDADColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CANTIDAD' de la tabla 'CPTOSCONTRATADOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCPTOSCONTRATADOS.CANTIDADColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PARTIDASUNIVRowParent() As PARTIDASUNIVRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("PARTIDASUNIVCPTOSCONTRATADOS")),PARTIDASUNIVRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("PARTIDASUNIVCPTOSCONTRATADOS"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDESCRIPCIONNull() As Boolean
            Return Me.IsNull(Me.tableCPTOSCONTRATADOS.DESCRIPCIONColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDESCRIPCIONNull()
            Me(Me.tableCPTOSCONTRATADOS.DESCRIPCIONColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUNIDADNull() As Boolean
            Return Me.IsNull(Me.tableCPTOSCONTRATADOS.UNIDADColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUNIDADNull()
            Me(Me.tableCPTOSCONTRATADOS.UNIDADColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsALCANCESNull() As Boolean
            Return Me.IsNull(Me.tableCPTOSCONTRATADOS.ALCANCESColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetALCANCESNull()
            Me(Me.tableCPTOSCONTRATADOS.ALCANCESColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsESPECIFICACIONESNull() As Boolean
            Return Me.IsNull(Me.tableCPTOSCONTRATADOS.ESPECIFICACIONESColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetESPECIFICACIONESNull()
            Me(Me.tableCPTOSCONTRATADOS.ESPECIFICACIONESColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNORMASNull() As Boolean
            Return Me.IsNull(Me.tableCPTOSCONTRATADOS.NORMASColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNORMASNull()
            Me(Me.tableCPTOSCONTRATADOS.NORMASColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCANTIDADNull() As Boolean
            Return Me.IsNull(Me.tableCPTOSCONTRATADOS.CANTIDADColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCANTIDADNull()
            Me(Me.tableCPTOSCONTRATADOS.CANTIDADColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetVOLUMENESPROGRows() As VOLUMENESPROGRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("CPTOSCONTRATADOSVOLUMENESPROG")),VOLUMENESPROGRow())
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class CONTRATOSRow
        Inherits Global.System.Data.DataRow
        
        Private tableCONTRATOS As CONTRATOSDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCONTRATOS = CType(Me.Table,CONTRATOSDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NIDCONTRATO() As String
            Get
                Return CType(Me(Me.tableCONTRATOS.NIDCONTRATOColumn),String)
            End Get
            Set
                Me(Me.tableCONTRATOS.NIDCONTRATOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DESCRIPCION() As String
            Get
                Try 
                    Return CType(Me(Me.tableCONTRATOS.DESCRIPCIONColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DESCRIPCION' de la tabla 'CONTRATOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONTRATOS.DESCRIPCIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PERIODO() As String
            Get
                Try 
                    Return CType(Me(Me.tableCONTRATOS.PERIODOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PERIODO' de la tabla 'CONTRATOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONTRATOS.PERIODOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CANTIDAD() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCONTRATOS.CANTIDADColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CANTIDAD' de la tabla 'CONTRATOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONTRATOS.CANTIDADColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FECHA() As Date
            Get
                Try 
                    Return CType(Me(Me.tableCONTRATOS.FECHAColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FECHA' de la tabla 'CONTRATOS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONTRATOS.FECHAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDESCRIPCIONNull() As Boolean
            Return Me.IsNull(Me.tableCONTRATOS.DESCRIPCIONColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDESCRIPCIONNull()
            Me(Me.tableCONTRATOS.DESCRIPCIONColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPERIODONull() As Boolean
            Return Me.IsNull(Me.tableCONTRATOS.PERIODOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPERIODONull()
            Me(Me.tableCONTRATOS.PERIODOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCANTIDADNull() As Boolean
            Return Me.IsNull(Me.tableCONTRATOS.CANTIDADColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCANTIDADNull()
            Me(Me.tableCONTRATOS.CANTIDADColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFECHANull() As Boolean
            Return Me.IsNull(Me.tableCONTRATOS.FECHAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFECHANull()
            Me(Me.tableCONTRATOS.FECHAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetCAPITULOSRows() As CAPITULOSRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("CONTRATOSCAPITULOS")),CAPITULOSRow())
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class PARTIDASUNIVRow
        Inherits Global.System.Data.DataRow
        
        Private tablePARTIDASUNIV As PARTIDASUNIVDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePARTIDASUNIV = CType(Me.Table,PARTIDASUNIVDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NIDPARTIDA() As String
            Get
                Return CType(Me(Me.tablePARTIDASUNIV.NIDPARTIDAColumn),String)
            End Get
            Set
                Me(Me.tablePARTIDASUNIV.NIDPARTIDAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DESCRIPCION() As String
            Get
                Try 
                    Return CType(Me(Me.tablePARTIDASUNIV.DESCRIPCIONColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DESCRIPCION' de la tabla 'PARTIDASUNIV' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePARTIDASUNIV.DESCRIPCIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SUB_NIDCONTRATO() As String
            Get
                Return CType(Me(Me.tablePARTIDASUNIV.SUB_NIDCONTRATOColumn),String)
            End Get
            Set
                Me(Me.tablePARTIDASUNIV.SUB_NIDCONTRATOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SUB_NIDCAPITULO() As Decimal
            Get
                Return CType(Me(Me.tablePARTIDASUNIV.SUB_NIDCAPITULOColumn),Decimal)
            End Get
            Set
                Me(Me.tablePARTIDASUNIV.SUB_NIDCAPITULOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SUB_NIDSUBCAPITULO() As Decimal
            Get
                Return CType(Me(Me.tablePARTIDASUNIV.SUB_NIDSUBCAPITULOColumn),Decimal)
            End Get
            Set
                Me(Me.tablePARTIDASUNIV.SUB_NIDSUBCAPITULOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SUBCAPITULOSRowParent() As SUBCAPITULOSRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("SUBCAPITULOSPARTIDASUNIV")),SUBCAPITULOSRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("SUBCAPITULOSPARTIDASUNIV"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDESCRIPCIONNull() As Boolean
            Return Me.IsNull(Me.tablePARTIDASUNIV.DESCRIPCIONColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDESCRIPCIONNull()
            Me(Me.tablePARTIDASUNIV.DESCRIPCIONColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetCPTOSCONTRATADOSRows() As CPTOSCONTRATADOSRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("PARTIDASUNIVCPTOSCONTRATADOS")),CPTOSCONTRATADOSRow())
        End Function
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class VOLUMENESPROGRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As VOLUMENESPROGRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As VOLUMENESPROGRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As VOLUMENESPROGRow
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
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class CAPITULOSRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As CAPITULOSRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As CAPITULOSRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As CAPITULOSRow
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
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class SUBCAPITULOSRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As SUBCAPITULOSRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As SUBCAPITULOSRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As SUBCAPITULOSRow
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
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class CPTOSCONTRATADOSRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As CPTOSCONTRATADOSRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As CPTOSCONTRATADOSRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As CPTOSCONTRATADOSRow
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
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class CONTRATOSRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As CONTRATOSRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As CONTRATOSRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As CONTRATOSRow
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
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class PARTIDASUNIVRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As PARTIDASUNIVRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As PARTIDASUNIVRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As PARTIDASUNIVRow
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
