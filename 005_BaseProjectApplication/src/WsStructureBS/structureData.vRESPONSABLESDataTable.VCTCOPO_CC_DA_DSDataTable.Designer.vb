Option Strict Off
Option Explicit On

Namespace WsStructureBS
Partial Public Class structureData
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class vRESPONSABLESDataTable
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "vRESPONSABLES"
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As vRESPONSABLESRow
            Get
                Return CType(Me.Rows(index),vRESPONSABLESRow)
            End Get
        End Property
        
        Public Event vRESPONSABLESRowChanging As vRESPONSABLESRowChangeEventHandler
        
        Public Event vRESPONSABLESRowChanged As vRESPONSABLESRowChangeEventHandler
        
        Public Event vRESPONSABLESRowDeleting As vRESPONSABLESRowChangeEventHandler
        
        Public Event vRESPONSABLESRowDeleted As vRESPONSABLESRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddvRESPONSABLESRow(ByVal row As vRESPONSABLESRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddvRESPONSABLESRow( _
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
                    ByVal LIESMC_AFFECT As String) As vRESPONSABLESRow
            Dim rowvRESPONSABLESRow As vRESPONSABLESRow = CType(Me.NewRow,vRESPONSABLESRow)
            Dim columnValuesArray() As Object = New Object() {COTIC, LIEMNO, LIEMPR, COBACE, COEMCL, COEM, COEMMA, COPO, LIPOLG, CTCOPO, LIPOTY, LIADEM, COES, LIESML, LIESMC, COACPO, COES_AFFECT, LIESML_AFFECT, LIESMC_AFFECT}
            rowvRESPONSABLESRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowvRESPONSABLESRow)
            Return rowvRESPONSABLESRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As vRESPONSABLESDataTable = CType(MyBase.Clone,vRESPONSABLESDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New vRESPONSABLESDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnCOTIC = MyBase.Columns("COTIC")
            Me.columnLIEMNO = MyBase.Columns("LIEMNO")
            Me.columnLIEMPR = MyBase.Columns("LIEMPR")
            Me.columnCOBACE = MyBase.Columns("COBACE")
            Me.columnCOEMCL = MyBase.Columns("COEMCL")
            Me.columnCOEM = MyBase.Columns("COEM")
            Me.columnCOEMMA = MyBase.Columns("COEMMA")
            Me.columnCOPO = MyBase.Columns("COPO")
            Me.columnLIPOLG = MyBase.Columns("LIPOLG")
            Me.columnCTCOPO = MyBase.Columns("CTCOPO")
            Me.columnLIPOTY = MyBase.Columns("LIPOTY")
            Me.columnLIADEM = MyBase.Columns("LIADEM")
            Me.columnCOES = MyBase.Columns("COES")
            Me.columnLIESML = MyBase.Columns("LIESML")
            Me.columnLIESMC = MyBase.Columns("LIESMC")
            Me.columnCOACPO = MyBase.Columns("COACPO")
            Me.columnCOES_AFFECT = MyBase.Columns("COES_AFFECT")
            Me.columnLIESML_AFFECT = MyBase.Columns("LIESML_AFFECT")
            Me.columnLIESMC_AFFECT = MyBase.Columns("LIESMC_AFFECT")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnCOTIC = New Global.System.Data.DataColumn("COTIC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOTIC)
            Me.columnLIEMNO = New Global.System.Data.DataColumn("LIEMNO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLIEMNO)
            Me.columnLIEMPR = New Global.System.Data.DataColumn("LIEMPR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLIEMPR)
            Me.columnCOBACE = New Global.System.Data.DataColumn("COBACE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOBACE)
            Me.columnCOEMCL = New Global.System.Data.DataColumn("COEMCL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOEMCL)
            Me.columnCOEM = New Global.System.Data.DataColumn("COEM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOEM)
            Me.columnCOEMMA = New Global.System.Data.DataColumn("COEMMA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOEMMA)
            Me.columnCOPO = New Global.System.Data.DataColumn("COPO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOPO)
            Me.columnLIPOLG = New Global.System.Data.DataColumn("LIPOLG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLIPOLG)
            Me.columnCTCOPO = New Global.System.Data.DataColumn("CTCOPO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCTCOPO)
            Me.columnLIPOTY = New Global.System.Data.DataColumn("LIPOTY", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLIPOTY)
            Me.columnLIADEM = New Global.System.Data.DataColumn("LIADEM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLIADEM)
            Me.columnCOES = New Global.System.Data.DataColumn("COES", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOES)
            Me.columnLIESML = New Global.System.Data.DataColumn("LIESML", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLIESML)
            Me.columnLIESMC = New Global.System.Data.DataColumn("LIESMC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLIESMC)
            Me.columnCOACPO = New Global.System.Data.DataColumn("COACPO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOACPO)
            Me.columnCOES_AFFECT = New Global.System.Data.DataColumn("COES_AFFECT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOES_AFFECT)
            Me.columnLIESML_AFFECT = New Global.System.Data.DataColumn("LIESML_AFFECT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLIESML_AFFECT)
            Me.columnLIESMC_AFFECT = New Global.System.Data.DataColumn("LIESMC_AFFECT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLIESMC_AFFECT)
            Me.columnCOTIC.MaxLength = 4
            Me.columnLIEMNO.MaxLength = 15
            Me.columnLIEMPR.MaxLength = 15
            Me.columnCOBACE.MaxLength = 5
            Me.columnCOEMCL.MaxLength = 25
            Me.columnCOEM.MaxLength = 7
            Me.columnCOEMMA.MaxLength = 7
            Me.columnCOPO.MaxLength = 5
            Me.columnLIPOLG.MaxLength = 64
            Me.columnCTCOPO.MaxLength = 3
            Me.columnLIPOTY.MaxLength = 32
            Me.columnLIADEM.MaxLength = 100
            Me.columnCOES.MaxLength = 5
            Me.columnLIESML.MaxLength = 64
            Me.columnLIESMC.MaxLength = 32
            Me.columnCOACPO.MaxLength = 10
            Me.columnCOES_AFFECT.MaxLength = 5
            Me.columnLIESML_AFFECT.MaxLength = 64
            Me.columnLIESMC_AFFECT.MaxLength = 32
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewvRESPONSABLESRow() As vRESPONSABLESRow
            Return CType(Me.NewRow,vRESPONSABLESRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New vRESPONSABLESRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(vRESPONSABLESRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.vRESPONSABLESRowChangedEvent) Is Nothing) Then
                RaiseEvent vRESPONSABLESRowChanged(Me, New vRESPONSABLESRowChangeEvent(CType(e.Row,vRESPONSABLESRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.vRESPONSABLESRowChangingEvent) Is Nothing) Then
                RaiseEvent vRESPONSABLESRowChanging(Me, New vRESPONSABLESRowChangeEvent(CType(e.Row,vRESPONSABLESRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.vRESPONSABLESRowDeletedEvent) Is Nothing) Then
                RaiseEvent vRESPONSABLESRowDeleted(Me, New vRESPONSABLESRowChangeEvent(CType(e.Row,vRESPONSABLESRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.vRESPONSABLESRowDeletingEvent) Is Nothing) Then
                RaiseEvent vRESPONSABLESRowDeleting(Me, New vRESPONSABLESRowChangeEvent(CType(e.Row,vRESPONSABLESRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovevRESPONSABLESRow(ByVal row As vRESPONSABLESRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As structureData = New structureData
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "vRESPONSABLESDataTable"
            type.Attributes.Add(attribute2)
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
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class VCTCOPO_CC_DA_DSDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnCTCOPO As Global.System.Data.DataColumn
        
        Private columnLIPOTY As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "VCTCOPO_CC_DA_DS"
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As VCTCOPO_CC_DA_DSRow
            Get
                Return CType(Me.Rows(index),VCTCOPO_CC_DA_DSRow)
            End Get
        End Property
        
        Public Event VCTCOPO_CC_DA_DSRowChanging As VCTCOPO_CC_DA_DSRowChangeEventHandler
        
        Public Event VCTCOPO_CC_DA_DSRowChanged As VCTCOPO_CC_DA_DSRowChangeEventHandler
        
        Public Event VCTCOPO_CC_DA_DSRowDeleting As VCTCOPO_CC_DA_DSRowChangeEventHandler
        
        Public Event VCTCOPO_CC_DA_DSRowDeleted As VCTCOPO_CC_DA_DSRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddVCTCOPO_CC_DA_DSRow(ByVal row As VCTCOPO_CC_DA_DSRow)
            Me.Rows.Add(row)
        End Sub
        
    End Class
    
End Class
End Namespace
