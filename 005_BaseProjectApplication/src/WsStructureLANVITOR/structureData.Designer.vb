Namespace WsStructureLANVITOR
'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("structureData"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Partial Public Class structureData
    Inherits Global.System.Data.DataSet
    
    Private tablevEMPLOYES As vEMPLOYESDataTable
    
    Private tablevURA As vURADataTable
    
    Private tablepEstResponsable As pEstResponsableDataTable
    
    Private tablevRESPONSABLES As vRESPONSABLESDataTable
    
    Private tableVCTCOPO_CC_DA_DS As VCTCOPO_CC_DA_DSDataTable
    
    Private tablepUneUraTV19 As pUneUraTV19DataTable
    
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
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("vEMPLOYES")) Is Nothing) Then
                MyBase.Tables.Add(New vEMPLOYESDataTable(ds.Tables("vEMPLOYES")))
            End If
            If (Not (ds.Tables("vURA")) Is Nothing) Then
                MyBase.Tables.Add(New vURADataTable(ds.Tables("vURA")))
            End If
            If (Not (ds.Tables("pEstResponsable")) Is Nothing) Then
                MyBase.Tables.Add(New pEstResponsableDataTable(ds.Tables("pEstResponsable")))
            End If
            If (Not (ds.Tables("vRESPONSABLES")) Is Nothing) Then
                MyBase.Tables.Add(New vRESPONSABLESDataTable(ds.Tables("vRESPONSABLES")))
            End If
            If (Not (ds.Tables("VCTCOPO_CC_DA_DS")) Is Nothing) Then
                MyBase.Tables.Add(New VCTCOPO_CC_DA_DSDataTable(ds.Tables("VCTCOPO_CC_DA_DS")))
            End If
            If (Not (ds.Tables("pUneUraTV19")) Is Nothing) Then
                MyBase.Tables.Add(New pUneUraTV19DataTable(ds.Tables("pUneUraTV19")))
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
    Public ReadOnly Property vEMPLOYES() As vEMPLOYESDataTable
        Get
            Return Me.tablevEMPLOYES
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property vURA() As vURADataTable
        Get
            Return Me.tablevURA
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property pEstResponsable() As pEstResponsableDataTable
        Get
            Return Me.tablepEstResponsable
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property vRESPONSABLES() As vRESPONSABLESDataTable
        Get
            Return Me.tablevRESPONSABLES
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property VCTCOPO_CC_DA_DS() As VCTCOPO_CC_DA_DSDataTable
        Get
            Return Me.tableVCTCOPO_CC_DA_DS
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property pUneUraTV19() As pUneUraTV19DataTable
        Get
            Return Me.tablepUneUraTV19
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
        Dim cln As structureData = CType(MyBase.Clone,structureData)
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
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXml(reader)
            If (Not (ds.Tables("vEMPLOYES")) Is Nothing) Then
                MyBase.Tables.Add(New vEMPLOYESDataTable(ds.Tables("vEMPLOYES")))
            End If
            If (Not (ds.Tables("vURA")) Is Nothing) Then
                MyBase.Tables.Add(New vURADataTable(ds.Tables("vURA")))
            End If
            If (Not (ds.Tables("pEstResponsable")) Is Nothing) Then
                MyBase.Tables.Add(New pEstResponsableDataTable(ds.Tables("pEstResponsable")))
            End If
            If (Not (ds.Tables("vRESPONSABLES")) Is Nothing) Then
                MyBase.Tables.Add(New vRESPONSABLESDataTable(ds.Tables("vRESPONSABLES")))
            End If
            If (Not (ds.Tables("VCTCOPO_CC_DA_DS")) Is Nothing) Then
                MyBase.Tables.Add(New VCTCOPO_CC_DA_DSDataTable(ds.Tables("VCTCOPO_CC_DA_DS")))
            End If
            If (Not (ds.Tables("pUneUraTV19")) Is Nothing) Then
                MyBase.Tables.Add(New pUneUraTV19DataTable(ds.Tables("pUneUraTV19")))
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
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
        Me.tablevEMPLOYES = CType(MyBase.Tables("vEMPLOYES"),vEMPLOYESDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevEMPLOYES) Is Nothing) Then
                Me.tablevEMPLOYES.InitVars
            End If
        End If
        Me.tablevURA = CType(MyBase.Tables("vURA"),vURADataTable)
        If (initTable = true) Then
            If (Not (Me.tablevURA) Is Nothing) Then
                Me.tablevURA.InitVars
            End If
        End If
        Me.tablepEstResponsable = CType(MyBase.Tables("pEstResponsable"),pEstResponsableDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepEstResponsable) Is Nothing) Then
                Me.tablepEstResponsable.InitVars
            End If
        End If
        Me.tablevRESPONSABLES = CType(MyBase.Tables("vRESPONSABLES"),vRESPONSABLESDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevRESPONSABLES) Is Nothing) Then
                Me.tablevRESPONSABLES.InitVars
            End If
        End If
        Me.tableVCTCOPO_CC_DA_DS = CType(MyBase.Tables("VCTCOPO_CC_DA_DS"),VCTCOPO_CC_DA_DSDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVCTCOPO_CC_DA_DS) Is Nothing) Then
                Me.tableVCTCOPO_CC_DA_DS.InitVars
            End If
        End If
        Me.tablepUneUraTV19 = CType(MyBase.Tables("pUneUraTV19"),pUneUraTV19DataTable)
        If (initTable = true) Then
            If (Not (Me.tablepUneUraTV19) Is Nothing) Then
                Me.tablepUneUraTV19.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "structureData"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/structureData.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablevEMPLOYES = New vEMPLOYESDataTable
        MyBase.Tables.Add(Me.tablevEMPLOYES)
        Me.tablevURA = New vURADataTable
        MyBase.Tables.Add(Me.tablevURA)
        Me.tablepEstResponsable = New pEstResponsableDataTable
        MyBase.Tables.Add(Me.tablepEstResponsable)
        Me.tablevRESPONSABLES = New vRESPONSABLESDataTable
        MyBase.Tables.Add(Me.tablevRESPONSABLES)
        Me.tableVCTCOPO_CC_DA_DS = New VCTCOPO_CC_DA_DSDataTable
        MyBase.Tables.Add(Me.tableVCTCOPO_CC_DA_DS)
        Me.tablepUneUraTV19 = New pUneUraTV19DataTable
        MyBase.Tables.Add(Me.tablepUneUraTV19)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializevEMPLOYES() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializevURA() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializepEstResponsable() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializevRESPONSABLES() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeVCTCOPO_CC_DA_DS() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializepUneUraTV19() As Boolean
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
        Dim ds As structureData = New structureData
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    s2.SetLength(0)
                    schema.Write(s2)
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        xs.Add(dsSchema)
        Return type
    End Function
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class vEMPLOYESDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnCOTIC As Global.System.Data.DataColumn
        
        Private columnLIEMNO As Global.System.Data.DataColumn
        
        Private columnLIEMPR As Global.System.Data.DataColumn
        
        Private columnCOBACE As Global.System.Data.DataColumn
        
        Private columnCOEMCL As Global.System.Data.DataColumn
        
        Private columnCOEM As Global.System.Data.DataColumn
        
        Private columnCOEMMA As Global.System.Data.DataColumn
        
        Private columnCOPO As Global.System.Data.DataColumn
        
        Private columnLIPOLG As Global.System.Data.DataColumn
        
        Private columnCTCOPO As Global.System.Data.DataColumn
        
        Private columnLIPOTY As Global.System.Data.DataColumn
        
        Private columnLIADEM As Global.System.Data.DataColumn
        
        Private columnCOES As Global.System.Data.DataColumn
        
        Private columnLIESML As Global.System.Data.DataColumn
        
        Private columnLIESMC As Global.System.Data.DataColumn
        
        Private columnCOACPO As Global.System.Data.DataColumn
        
        Private columnCOES_AFFECT As Global.System.Data.DataColumn
        
        Private columnLIESML_AFFECT As Global.System.Data.DataColumn
        
        Private columnLIESMC_AFFECT As Global.System.Data.DataColumn
        
        Private columnCOESAF As Global.System.Data.DataColumn
        
        Private columnLIDECO As Global.System.Data.DataColumn
        
        Private columnCOESTL As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "vEMPLOYES"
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
        Public ReadOnly Property COTICColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOTIC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LIEMNOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLIEMNO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LIEMPRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLIEMPR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property COBACEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOBACE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property COEMCLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOEMCL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property COEMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOEM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property COEMMAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOEMMA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property COPOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOPO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LIPOLGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLIPOLG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CTCOPOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCTCOPO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LIPOTYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLIPOTY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LIADEMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLIADEM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property COESColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOES
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LIESMLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLIESML
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LIESMCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLIESMC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property COACPOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOACPO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property COES_AFFECTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOES_AFFECT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LIESML_AFFECTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLIESML_AFFECT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LIESMC_AFFECTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLIESMC_AFFECT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property COESAFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOESAF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LIDECOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLIDECO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property COESTLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOESTL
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As vEMPLOYESRow
            Get
                Return CType(Me.Rows(index),vEMPLOYESRow)
            End Get
        End Property
        
        Public Event vEMPLOYESRowChanging As vEMPLOYESRowChangeEventHandler
        
        Public Event vEMPLOYESRowChanged As vEMPLOYESRowChangeEventHandler
        
        Public Event vEMPLOYESRowDeleting As vEMPLOYESRowChangeEventHandler
        
        Public Event vEMPLOYESRowDeleted As vEMPLOYESRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddvEMPLOYESRow(ByVal row As vEMPLOYESRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddvEMPLOYESRow( _
                    ByVal COTIC As String,  _
                    ByVal LIEMNO As String,  _
                    ByVal LIEMPR As String,  _
                    ByVal COBACE As String,  _
                    ByVal COEMCL As String,  _
                    ByVal COEM As String,  _
                    ByVal COEMMA As String,  _
                    ByVal COPO As String,  _
                    ByVal LIPOLG As String,  _
                    ByVal CTCOPO As String,  _
                    ByVal LIPOTY As String,  _
                    ByVal LIADEM As String,  _
                    ByVal COES As String,  _
                    ByVal LIESML As String,  _
                    ByVal LIESMC As String,  _
                    ByVal COACPO As String,  _
                    ByVal COES_AFFECT As String,  _
                    ByVal LIESML_AFFECT As String,  _
                    ByVal LIESMC_AFFECT As String,  _
                    ByVal COESAF As String,  _
                    ByVal LIDECO As String,  _
                    ByVal COESTL As String) As vEMPLOYESRow
            Dim rowvEMPLOYESRow As vEMPLOYESRow = CType(Me.NewRow,vEMPLOYESRow)
            Dim columnValuesArray() As Object = New Object() {COTIC, LIEMNO, LIEMPR, COBACE, COEMCL, COEM, COEMMA, COPO, LIPOLG, CTCOPO, LIPOTY, LIADEM, COES, LIESML, LIESMC, COACPO, COES_AFFECT, LIESML_AFFECT, LIESMC_AFFECT, COESAF, LIDECO, COESTL}
            rowvEMPLOYESRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowvEMPLOYESRow)
            Return rowvEMPLOYESRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As vEMPLOYESDataTable = CType(MyBase.Clone,vEMPLOYESDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New vEMPLOYESDataTable
        End Function
        
    End Class
    
End Class
End Namespace
