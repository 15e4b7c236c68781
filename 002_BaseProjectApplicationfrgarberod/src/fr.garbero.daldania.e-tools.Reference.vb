' Defines two typed tables nested in structureData, each a DataTable subclass that keeps its
' columns in private fields and exposes them through typed properties, typed row access, typed
' add/remove helpers and typed row events. A new table builds its columns in InitClass, bracketed
' by BeginInit/EndInit. A deserialized or cloned table instead gets its columns from the base
' class and rebinds the fields by column name in InitVars. The vRESPONSABLES table creates typed
' rows through NewRowFromBuilder, re-raises each base row event as a typed event, and supplies an
' XML schema for serialization that registers the dataset schema in the schema set at most once
' per identical copy found.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml


Partial Public Class structureData
    Inherits DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Serializable(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class vRESPONSABLESDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable
        
        ''' <summary>
        ''' Each column field is set either by InitClass, for a newly built table, or by InitVars,
        ''' after deserialization or Clone. The matching Column properties return these fields
        ''' directly, so they are Nothing until one of those two methods has run.
        ''' </summary>
        Private columnCOTIC As DataColumn
        
        Private columnLIEMNO As DataColumn
        
        Private columnLIEMPR As DataColumn
        
        Private columnCOBACE As DataColumn
        
        Private columnCOEMCL As DataColumn
        
        Private columnCOEM As DataColumn
        
        Private columnCOEMMA As DataColumn
        
        Private columnCOPO As DataColumn
        
        Private columnLIPOLG As DataColumn
        
        Private columnCTCOPO As DataColumn
        
        Private columnLIPOTY As DataColumn
        
        Private columnLIADEM As DataColumn
        
        Private columnCOES As DataColumn
        
        Private columnLIESML As DataColumn
        
        Private columnLIESMC As DataColumn
        
        Private columnCOACPO As DataColumn
        
        Private columnCOES_AFFECT As DataColumn
        
        Private columnLIESML_AFFECT As DataColumn
        
        Private columnLIESMC_AFFECT As DataColumn
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            ' The table name is what the owning DataSet and XML reading use to match this table,
            ' so it has to match the name used in the schema.
            Me.TableName = "vRESPONSABLES"
            ' BeginInit/EndInit bracket InitClass so the columns are added as one initialization
            ' step rather than as separate schema changes.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' A setting is copied only when it differs from the owning DataSet's value; otherwise
            ' this table keeps following the DataSet default.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by culture name through ToString, not by object reference.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            ' The base constructor restores the columns from the serialized data. InitClass is not
            ' run on this path, so InitVars must rebind the fields to those restored columns.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' All column accessors below have the same pattern: each returns the cached field, with no
        ''' lookup by name on each call.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property COTICColumn() As DataColumn
            Get
                Return Me.columnCOTIC
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LIEMNOColumn() As DataColumn
            Get
                Return Me.columnLIEMNO
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LIEMPRColumn() As DataColumn
            Get
                Return Me.columnLIEMPR
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property COBACEColumn() As DataColumn
            Get
                Return Me.columnCOBACE
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property COEMCLColumn() As DataColumn
            Get
                Return Me.columnCOEMCL
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property COEMColumn() As DataColumn
            Get
                Return Me.columnCOEM
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property COEMMAColumn() As DataColumn
            Get
                Return Me.columnCOEMMA
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property COPOColumn() As DataColumn
            Get
                Return Me.columnCOPO
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LIPOLGColumn() As DataColumn
            Get
                Return Me.columnLIPOLG
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CTCOPOColumn() As DataColumn
            Get
                Return Me.columnCTCOPO
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LIPOTYColumn() As DataColumn
            Get
                Return Me.columnLIPOTY
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LIADEMColumn() As DataColumn
            Get
                Return Me.columnLIADEM
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property COESColumn() As DataColumn
            Get
                Return Me.columnCOES
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LIESMLColumn() As DataColumn
            Get
                Return Me.columnLIESML
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LIESMCColumn() As DataColumn
            Get
                Return Me.columnLIESMC
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property COACPOColumn() As DataColumn
            Get
                Return Me.columnCOACPO
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property COES_AFFECTColumn() As DataColumn
            Get
                Return Me.columnCOES_AFFECT
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LIESML_AFFECTColumn() As DataColumn
            Get
                Return Me.columnLIESML_AFFECT
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LIESMC_AFFECTColumn() As DataColumn
            Get
                Return Me.columnLIESMC_AFFECT
            End Get
        End Property
        
        ''' <summary>
        ''' Same value as Rows.Count. Browsable(false) keeps the property out of designer property
        ''' grids.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' The cast succeeds because NewRowFromBuilder makes every row of this table a
        ''' vRESPONSABLESRow. An index outside 0 to Count - 1 throws from the Rows collection.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As vRESPONSABLESRow
            Get
                Return CType(Me.Rows(index),vRESPONSABLESRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The four typed events are raised from the OnRow overrides below, after the matching base
        ''' DataTable event has fired.
        ''' </summary>
        Public Event vRESPONSABLESRowChanging As vRESPONSABLESRowChangeEventHandler
        
        Public Event vRESPONSABLESRowChanged As vRESPONSABLESRowChangeEventHandler
        
        Public Event vRESPONSABLESRowDeleting As vRESPONSABLESRowChangeEventHandler
        
        Public Event vRESPONSABLESRowDeleted As vRESPONSABLESRowChangeEventHandler
        
        ''' <summary>
        ''' The row should come from NewvRESPONSABLESRow or NewRow on this table.
        ''' DataRowCollection.Add rejects a row that already belongs to a table.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddvRESPONSABLESRow(ByVal row As vRESPONSABLESRow)
            Me.Rows.Add(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
            ' NewRow goes through NewRowFromBuilder, so the cast to the typed row always holds.
            Dim rowvRESPONSABLESRow As vRESPONSABLESRow = CType(Me.NewRow,vRESPONSABLESRow)
            ' Values are placed by position, in the same order InitClass adds the columns: COTIC
            ' goes to index 0 and LIESMC_AFFECT to index 18. If the column order in InitClass
            ' changes, this array must change with it, or values land in the wrong columns without
            ' any error.
            Dim columnValuesArray() As Object = New Object() {COTIC, LIEMNO, LIEMPR, COBACE, COEMCL, COEM, COEMMA, COPO, LIPOLG, CTCOPO, LIPOTY, LIADEM, COES, LIESML, LIESMC, COACPO, COES_AFFECT, LIESML_AFFECT, LIESMC_AFFECT}
            ' Setting ItemArray fills all 19 columns in one assignment. The values remain subject
            ' to each column's MaxLength set in InitClass.
            rowvRESPONSABLESRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowvRESPONSABLESRow)
            Return rowvRESPONSABLESRow
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            ' Enumerates Rows, so For Each over the table yields the typed rows as Object. Each
            ' item must be cast back to vRESPONSABLESRow.
            Return Me.Rows.GetEnumerator
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As DataTable
            ' The base Clone copies the schema but not the data. It creates the new instance
            ' through CreateInstance, which is why the cast to this type works.
            Dim cln As vRESPONSABLESDataTable = CType(MyBase.Clone,vRESPONSABLESDataTable)
            ' The clone's columns are copies, so its fields must be rebound by name. Without this
            ' call, its Column properties would return Nothing.
            cln.InitVars
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As DataTable
            ' Without this override, base operations such as Clone would create a plain DataTable
            ' instead of this subclass.
            Return New vRESPONSABLESDataTable
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnCOTIC = New DataColumn("COTIC", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOTIC)
            Me.columnLIEMNO = New DataColumn("LIEMNO", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLIEMNO)
            Me.columnLIEMPR = New DataColumn("LIEMPR", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLIEMPR)
            Me.columnCOBACE = New DataColumn("COBACE", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOBACE)
            Me.columnCOEMCL = New DataColumn("COEMCL", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOEMCL)
            Me.columnCOEM = New DataColumn("COEM", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOEM)
            Me.columnCOEMMA = New DataColumn("COEMMA", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOEMMA)
            Me.columnCOPO = New DataColumn("COPO", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOPO)
            Me.columnLIPOLG = New DataColumn("LIPOLG", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLIPOLG)
            Me.columnCTCOPO = New DataColumn("CTCOPO", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCTCOPO)
            Me.columnLIPOTY = New DataColumn("LIPOTY", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLIPOTY)
            Me.columnLIADEM = New DataColumn("LIADEM", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLIADEM)
            Me.columnCOES = New DataColumn("COES", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOES)
            Me.columnLIESML = New DataColumn("LIESML", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLIESML)
            Me.columnLIESMC = New DataColumn("LIESMC", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLIESMC)
            Me.columnCOACPO = New DataColumn("COACPO", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOACPO)
            Me.columnCOES_AFFECT = New DataColumn("COES_AFFECT", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOES_AFFECT)
            Me.columnLIESML_AFFECT = New DataColumn("LIESML_AFFECT", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLIESML_AFFECT)
            Me.columnLIESMC_AFFECT = New DataColumn("LIESMC_AFFECT", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLIESMC_AFFECT)
            ' Limits are in characters, for example 3 for CTCOPO and 100 for LIADEM. They bound
            ' the string values each column accepts.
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
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewvRESPONSABLESRow() As vRESPONSABLESRow
            ' Returns a detached row that carries this table's columns. It becomes part of Rows
            ' only after it is passed to AddvRESPONSABLESRow.
            Return CType(Me.NewRow,vRESPONSABLESRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' Every row the base table creates passes through here, so NewRow, Item and the event
            ' casts all see vRESPONSABLESRow instances.
            Return New vRESPONSABLESRow(builder)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As System.Type
            ' Tells the base table which row type to use when it needs the row type itself, for
            ' example when allocating row arrays.
            Return GetType(vRESPONSABLESRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            ' The base handler runs first, so ordinary RowChanged subscribers are notified before
            ' subscribers of the typed event.
            MyBase.OnRowChanged(e)
            ' The hidden backing delegate of the event is checked, so the typed event arguments
            ' are built only when at least one handler is attached.
            If (Not (Me.vRESPONSABLESRowChangedEvent) Is Nothing) Then
                RaiseEvent vRESPONSABLESRowChanged(Me, New vRESPONSABLESRowChangeEvent(CType(e.Row,vRESPONSABLESRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            ' Same order as OnRowChanged: base event first, then the typed one. A handler that
            ' throws here stops the pending change, as it would with the base RowChanging event.
            MyBase.OnRowChanging(e)
            If (Not (Me.vRESPONSABLESRowChangingEvent) Is Nothing) Then
                RaiseEvent vRESPONSABLESRowChanging(Me, New vRESPONSABLESRowChangeEvent(CType(e.Row,vRESPONSABLESRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            ' By this point the row is in the Deleted state, so handlers that read its current
            ' values get DeletedRowInaccessibleException.
            MyBase.OnRowDeleted(e)
            If (Not (Me.vRESPONSABLESRowDeletedEvent) Is Nothing) Then
                RaiseEvent vRESPONSABLESRowDeleted(Me, New vRESPONSABLESRowChangeEvent(CType(e.Row,vRESPONSABLESRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            ' Raised before the row is marked deleted, so handlers can still read the row's
            ' current values.
            MyBase.OnRowDeleting(e)
            If (Not (Me.vRESPONSABLESRowDeletingEvent) Is Nothing) Then
                RaiseEvent vRESPONSABLESRowDeleting(Me, New vRESPONSABLESRowChangeEvent(CType(e.Row,vRESPONSABLESRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovevRESPONSABLESRow(ByVal row As vRESPONSABLESRow)
            ' Rows.Remove takes the row out of the collection at once, unlike Delete, which only
            ' marks it. No pending deletion remains for a later update to act on.
            Me.Rows.Remove(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence
            ' A temporary structureData is created only to read its Namespace and its serializable
            ' schema.
            Dim ds As structureData = New structureData
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue stands for an unbounded maximum occurrence.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "vRESPONSABLESDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' A comparison is needed only when xs already holds schemas for the same target
            ' namespace. Otherwise the schema is simply added below.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream
                Try 
                    Dim schema As System.Xml.Schema.XmlSchema = Nothing
                    ' The dataset schema is written once to s1. Each candidate schema in xs is
                    ' written to s2, and the two byte streams are compared.
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                        ' s2 is truncated before each candidate, so bytes from the previous schema
                        ' do not remain in it.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Equal length is a cheap first filter. Candidates of a different length
                        ' are skipped without a byte comparison.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Both streams advance one byte per test. The loop exits at the first
                            ' unequal pair or when s1 is exhausted.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 is treated as an identical schema already in
                            ' xs, so the type is returned without adding a copy. For example, with
                            ' two 1200-byte streams differing at byte 37, s1 stops at position 38
                            ' and the next candidate is tried.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Runs even on the early Return inside the loop, so both memory streams are
                    ' always closed.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when no identical schema was found, or when the namespace was absent from
            ' xs.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Serializable(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class VCTCOPO_CC_DA_DSDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "VCTCOPO_CC_DA_DS"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As DataTable)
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
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            ' Serialized data restores the columns, and InitVars then rebinds the CTCOPO and
            ' LIPOTY fields to them.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Returns the cached column field, which is Nothing until InitClass or InitVars has set
        ''' it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CTCOPOColumn() As DataColumn
            Get
                Return Me.columnCTCOPO
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LIPOTYColumn() As DataColumn
            Get
                Return Me.columnLIPOTY
            End Get
        End Property
        
        ''' <summary>
        ''' Same value as Rows.Count, hidden from designer property grids.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' CType throws InvalidCastException if the stored row is not a VCTCOPO_CC_DA_DSRow. An
        ''' out-of-range index throws from Rows.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As VCTCOPO_CC_DA_DSRow
            Get
                Return CType(Me.Rows(index),VCTCOPO_CC_DA_DSRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed counterparts of the base row events, declared with the VCTCOPO_CC_DA_DS row event
        ''' handler type.
        ''' </summary>
        Public Event VCTCOPO_CC_DA_DSRowChanging As VCTCOPO_CC_DA_DSRowChangeEventHandler
        
        Public Event VCTCOPO_CC_DA_DSRowChanged As VCTCOPO_CC_DA_DSRowChangeEventHandler
        
        Public Event VCTCOPO_CC_DA_DSRowDeleting As VCTCOPO_CC_DA_DSRowChangeEventHandler
        
        Public Event VCTCOPO_CC_DA_DSRowDeleted As VCTCOPO_CC_DA_DSRowChangeEventHandler
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddVCTCOPO_CC_DA_DSRow(ByVal row As VCTCOPO_CC_DA_DSRow)
            Me.Rows.Add(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddVCTCOPO_CC_DA_DSRow(ByVal CTCOPO As String, ByVal LIPOTY As String) As VCTCOPO_CC_DA_DSRow
            Dim rowVCTCOPO_CC_DA_DSRow As VCTCOPO_CC_DA_DSRow = CType(Me.NewRow,VCTCOPO_CC_DA_DSRow)
            ' Values are placed by position: CTCOPO at index 0 and LIPOTY at index 1.
            ' AddVCTCOPO_CC_DA_DSRow("ABC", "x") therefore stores "ABC" as CTCOPO. The array order
            ' must follow the table's column order.
            Dim columnValuesArray() As Object = New Object() {CTCOPO, LIPOTY}
            rowVCTCOPO_CC_DA_DSRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowVCTCOPO_CC_DA_DSRow)
            Return rowVCTCOPO_CC_DA_DSRow
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            ' For Each over the table yields its rows as Object.
            Return Me.Rows.GetEnumerator
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As DataTable
            ' The base Clone builds the copy through CreateInstance, so the cast holds. InitVars
            ' then rebinds the two column fields in the copy.
            Dim cln As VCTCOPO_CC_DA_DSDataTable = CType(MyBase.Clone,VCTCOPO_CC_DA_DSDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As DataTable
            ' Ensures that base operations creating a new table, such as Clone, produce this
            ' subclass.
            Return New VCTCOPO_CC_DA_DSDataTable
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            ' Lookups by name. A column that is absent leaves its field Nothing.
            Me.columnCTCOPO = MyBase.Columns("CTCOPO")
            Me.columnLIPOTY = MyBase.Columns("LIPOTY")
        End Sub
        
    End Class
    
End Class
