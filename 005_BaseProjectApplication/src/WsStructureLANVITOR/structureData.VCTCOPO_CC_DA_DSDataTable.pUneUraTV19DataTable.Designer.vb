Option Strict Off
Option Explicit On

Namespace WsStructureLANVITOR
Partial Public Class structureData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class VCTCOPO_CC_DA_DSDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddVCTCOPO_CC_DA_DSRow(ByVal row As VCTCOPO_CC_DA_DSRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddVCTCOPO_CC_DA_DSRow(ByVal CTCOPO As String, ByVal LIPOTY As String) As VCTCOPO_CC_DA_DSRow
            Dim rowVCTCOPO_CC_DA_DSRow As VCTCOPO_CC_DA_DSRow = CType(Me.NewRow,VCTCOPO_CC_DA_DSRow)
            Dim columnValuesArray() As Object = New Object() {CTCOPO, LIPOTY}
            rowVCTCOPO_CC_DA_DSRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowVCTCOPO_CC_DA_DSRow)
            Return rowVCTCOPO_CC_DA_DSRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As VCTCOPO_CC_DA_DSDataTable = CType(MyBase.Clone,VCTCOPO_CC_DA_DSDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New VCTCOPO_CC_DA_DSDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnCTCOPO = MyBase.Columns("CTCOPO")
            Me.columnLIPOTY = MyBase.Columns("LIPOTY")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnCTCOPO = New Global.System.Data.DataColumn("CTCOPO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCTCOPO)
            Me.columnLIPOTY = New Global.System.Data.DataColumn("LIPOTY", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLIPOTY)
            Me.columnCTCOPO.MaxLength = 3
            Me.columnLIPOTY.MaxLength = 32
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewVCTCOPO_CC_DA_DSRow() As VCTCOPO_CC_DA_DSRow
            Return CType(Me.NewRow,VCTCOPO_CC_DA_DSRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New VCTCOPO_CC_DA_DSRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(VCTCOPO_CC_DA_DSRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.VCTCOPO_CC_DA_DSRowChangedEvent) Is Nothing) Then
                RaiseEvent VCTCOPO_CC_DA_DSRowChanged(Me, New VCTCOPO_CC_DA_DSRowChangeEvent(CType(e.Row,VCTCOPO_CC_DA_DSRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.VCTCOPO_CC_DA_DSRowChangingEvent) Is Nothing) Then
                RaiseEvent VCTCOPO_CC_DA_DSRowChanging(Me, New VCTCOPO_CC_DA_DSRowChangeEvent(CType(e.Row,VCTCOPO_CC_DA_DSRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.VCTCOPO_CC_DA_DSRowDeletedEvent) Is Nothing) Then
                RaiseEvent VCTCOPO_CC_DA_DSRowDeleted(Me, New VCTCOPO_CC_DA_DSRowChangeEvent(CType(e.Row,VCTCOPO_CC_DA_DSRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.VCTCOPO_CC_DA_DSRowDeletingEvent) Is Nothing) Then
                RaiseEvent VCTCOPO_CC_DA_DSRowDeleting(Me, New VCTCOPO_CC_DA_DSRowChangeEvent(CType(e.Row,VCTCOPO_CC_DA_DSRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveVCTCOPO_CC_DA_DSRow(ByVal row As VCTCOPO_CC_DA_DSRow)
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
            attribute2.FixedValue = "VCTCOPO_CC_DA_DSDataTable"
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
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class pUneUraTV19DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnCOES As Global.System.Data.DataColumn
        
        Private columnCTCOES As Global.System.Data.DataColumn
        
        Private columnCOESNH As Global.System.Data.DataColumn
        
        Private columnCOESNF As Global.System.Data.DataColumn
        
        Private columnLIESML As Global.System.Data.DataColumn
        
        Private columnLIESMC As Global.System.Data.DataColumn
        
        Private columnLICOAD As Global.System.Data.DataColumn
        
        Private columnLIVOIE As Global.System.Data.DataColumn
        
        Private columnLILIEU As Global.System.Data.DataColumn
        
        Private columnLICOMM As Global.System.Data.DataColumn
        
        Private columnLICOA3 As Global.System.Data.DataColumn
        
        Private columnLIVOI3 As Global.System.Data.DataColumn
        
        Private columnLICOM3 As Global.System.Data.DataColumn
        
        Private columnCOEST1 As Global.System.Data.DataColumn
        
        Private columnCOESTL As Global.System.Data.DataColumn
        
        Private columnCOESAD As Global.System.Data.DataColumn
        
        Private columnCOESAF As Global.System.Data.DataColumn
        
        Private columnHEOEE1 As Global.System.Data.DataColumn
        
        Private columnHEOEE2 As Global.System.Data.DataColumn
        
        Private columnHEOEE3 As Global.System.Data.DataColumn
        
        Private columnHEOEE4 As Global.System.Data.DataColumn
        
        Private columnHEOEJ1 As Global.System.Data.DataColumn
        
        Private columnHEOEJ2 As Global.System.Data.DataColumn
        
        Private columnHEOEJ3 As Global.System.Data.DataColumn
        
        Private columnHEOEJ4 As Global.System.Data.DataColumn
        
        Private columnHEOEL1 As Global.System.Data.DataColumn
        
        Private columnHEOEL2 As Global.System.Data.DataColumn
        
        Private columnHEOEL3 As Global.System.Data.DataColumn
        
        Private columnHEOEL4 As Global.System.Data.DataColumn
        
        Private columnHEOEM1 As Global.System.Data.DataColumn
        
        Private columnHEOEM2 As Global.System.Data.DataColumn
        
        Private columnHEOEM3 As Global.System.Data.DataColumn
        
        Private columnHEOEM4 As Global.System.Data.DataColumn
        
        Private columnHEOES1 As Global.System.Data.DataColumn
        
        Private columnHEOES2 As Global.System.Data.DataColumn
        
        Private columnHEOES3 As Global.System.Data.DataColumn
        
        Private columnHEOES4 As Global.System.Data.DataColumn
        
        Private columnHEOEV1 As Global.System.Data.DataColumn
        
        Private columnHEOEV2 As Global.System.Data.DataColumn
        
        Private columnHEOEV3 As Global.System.Data.DataColumn
        
        Private columnHEOEV4 As Global.System.Data.DataColumn
        
        Private columnCOESDO As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "pUneUraTV19"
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
        Public ReadOnly Property COESColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOES
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CTCOESColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCTCOES
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property COESNHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOESNH
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property COESNFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOESNF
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
        Public ReadOnly Property LICOADColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLICOAD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LIVOIEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLIVOIE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LILIEUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLILIEU
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LICOMMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLICOMM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LICOA3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLICOA3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LIVOI3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLIVOI3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LICOM3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLICOM3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property COEST1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOEST1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property COESTLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOESTL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property COESADColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOESAD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property COESAFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOESAF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HEOEE1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHEOEE1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HEOEE2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHEOEE2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HEOEE3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHEOEE3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HEOEE4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHEOEE4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HEOEJ1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHEOEJ1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HEOEJ2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHEOEJ2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HEOEJ3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHEOEJ3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HEOEJ4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHEOEJ4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HEOEL1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHEOEL1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HEOEL2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHEOEL2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HEOEL3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHEOEL3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HEOEL4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHEOEL4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HEOEM1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHEOEM1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HEOEM2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHEOEM2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HEOEM3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHEOEM3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HEOEM4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHEOEM4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HEOES1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHEOES1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HEOES2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHEOES2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HEOES3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHEOES3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HEOES4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHEOES4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HEOEV1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHEOEV1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HEOEV2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHEOEV2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HEOEV3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHEOEV3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HEOEV4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHEOEV4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property COESDOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOESDO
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As pUneUraTV19Row
            Get
                Return CType(Me.Rows(index),pUneUraTV19Row)
            End Get
        End Property
        
        Public Event pUneUraTV19RowChanging As pUneUraTV19RowChangeEventHandler
        
        Public Event pUneUraTV19RowChanged As pUneUraTV19RowChangeEventHandler
        
        Public Event pUneUraTV19RowDeleting As pUneUraTV19RowChangeEventHandler
        
        Public Event pUneUraTV19RowDeleted As pUneUraTV19RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddpUneUraTV19Row(ByVal row As pUneUraTV19Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddpUneUraTV19Row( _
                    ByVal COES As String,  _
                    ByVal CTCOES As String,  _
                    ByVal COESNH As Single,  _
                    ByVal COESNF As Single,  _
                    ByVal LIESML As String,  _
                    ByVal LIESMC As String,  _
                    ByVal LICOAD As String,  _
                    ByVal LIVOIE As String,  _
                    ByVal LILIEU As String,  _
                    ByVal LICOMM As String,  _
                    ByVal LICOA3 As String,  _
                    ByVal LIVOI3 As String,  _
                    ByVal LICOM3 As String,  _
                    ByVal COEST1 As String,  _
                    ByVal COESTL As String,  _
                    ByVal COESAD As String,  _
                    ByVal COESAF As String,  _
                    ByVal HEOEE1 As String,  _
                    ByVal HEOEE2 As String,  _
                    ByVal HEOEE3 As String,  _
                    ByVal HEOEE4 As String,  _
                    ByVal HEOEJ1 As String,  _
                    ByVal HEOEJ2 As String,  _
                    ByVal HEOEJ3 As String,  _
                    ByVal HEOEJ4 As String,  _
                    ByVal HEOEL1 As String,  _
                    ByVal HEOEL2 As String,  _
                    ByVal HEOEL3 As String,  _
                    ByVal HEOEL4 As String,  _
                    ByVal HEOEM1 As String,  _
                    ByVal HEOEM2 As String,  _
                    ByVal HEOEM3 As String,  _
                    ByVal HEOEM4 As String,  _
                    ByVal HEOES1 As String,  _
                    ByVal HEOES2 As String,  _
                    ByVal HEOES3 As String,  _
                    ByVal HEOES4 As String,  _
                    ByVal HEOEV1 As String,  _
                    ByVal HEOEV2 As String,  _
                    ByVal HEOEV3 As String,  _
                    ByVal HEOEV4 As String,  _
                    ByVal COESDO As String) As pUneUraTV19Row
            Dim rowpUneUraTV19Row As pUneUraTV19Row = CType(Me.NewRow,pUneUraTV19Row)
            Dim columnValuesArray() As Object = New Object() {COES, CTCOES, COESNH, COESNF, LIESML, LIESMC, LICOAD, LIVOIE, LILIEU, LICOMM, LICOA3, LIVOI3, LICOM3, COEST1, COESTL, COESAD, COESAF, HEOEE1, HEOEE2, HEOEE3, HEOEE4, HEOEJ1, HEOEJ2, HEOEJ3, HEOEJ4, HEOEL1, HEOEL2, HEOEL3, HEOEL4, HEOEM1, HEOEM2, HEOEM3, HEOEM4, HEOES1, HEOES2, HEOES3, HEOES4, HEOEV1, HEOEV2, HEOEV3, HEOEV4, COESDO}
            rowpUneUraTV19Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowpUneUraTV19Row)
            Return rowpUneUraTV19Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As pUneUraTV19DataTable = CType(MyBase.Clone,pUneUraTV19DataTable)
            cln.InitVars
            Return cln
        End Function
        
    End Class
    
End Class
End Namespace
