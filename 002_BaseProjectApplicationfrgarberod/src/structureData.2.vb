' Extends the structureData data set with two typed tables: it completes vURADataTable and defines
' pEstResponsableDataTable in full. InitClass creates each table's columns in a fixed order.
' InitVars instead binds the column fields, by name, to columns that already exist, which is how
' clones and deserialized tables get usable fields. NewRowFromBuilder makes every row a typed row,
' so each On* override can cast e.Row and raise a typed event after the matching base event.
' GetTypedTableSchema supplies the XML schema type for a table and adds the data set's shared
' schema to the caller's schema set unless an identical copy is already there.
Option Strict Off
Option Explicit On

Partial Public Class structureData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class vURADataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Looks up each of the 42 columns by name in the existing Columns collection and stores it
        ''' in its field. This serves tables whose columns exist without InitClass having run, as
        ''' Clone and the serialization constructor do in pEstResponsableDataTable. A name that is
        ''' absent makes the lookup return Nothing, so that field stays Nothing until something uses
        ''' it. Because lookup is by name, the order of these lines has no effect.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnCOES = MyBase.Columns("COES")
            Me.columnLIESML = MyBase.Columns("LIESML")
            Me.columnLIDAGN = MyBase.Columns("LIDAGN")
            Me.columnLIDAGP = MyBase.Columns("LIDAGP")
            Me.columnCOESAD = MyBase.Columns("COESAD")
            Me.columnLIESML_AD = MyBase.Columns("LIESML_AD")
            Me.columnCOESAF = MyBase.Columns("COESAF")
            Me.columnLIESML_AF = MyBase.Columns("LIESML_AF")
            Me.columnCTCOES = MyBase.Columns("CTCOES")
            Me.columnCOESNH = MyBase.Columns("COESNH")
            Me.columnCOESNF = MyBase.Columns("COESNF")
            Me.columnLICOAD = MyBase.Columns("LICOAD")
            Me.columnLIVOIE = MyBase.Columns("LIVOIE")
            Me.columnLILIEU = MyBase.Columns("LILIEU")
            Me.columnLICOMM = MyBase.Columns("LICOMM")
            Me.columnCOEST1 = MyBase.Columns("COEST1")
            Me.columnCOESTL = MyBase.Columns("COESTL")
            Me.columnLIESMC = MyBase.Columns("LIESMC")
            Me.columnHEOEE1 = MyBase.Columns("HEOEE1")
            Me.columnHEOEE2 = MyBase.Columns("HEOEE2")
            Me.columnHEOEE3 = MyBase.Columns("HEOEE3")
            Me.columnHEOEE4 = MyBase.Columns("HEOEE4")
            Me.columnHEOEJ1 = MyBase.Columns("HEOEJ1")
            Me.columnHEOEJ2 = MyBase.Columns("HEOEJ2")
            Me.columnHEOEJ3 = MyBase.Columns("HEOEJ3")
            Me.columnHEOEJ4 = MyBase.Columns("HEOEJ4")
            Me.columnHEOEL1 = MyBase.Columns("HEOEL1")
            Me.columnHEOEL2 = MyBase.Columns("HEOEL2")
            Me.columnHEOEL3 = MyBase.Columns("HEOEL3")
            Me.columnHEOEM1 = MyBase.Columns("HEOEM1")
            Me.columnHEOEL4 = MyBase.Columns("HEOEL4")
            Me.columnHEOEM2 = MyBase.Columns("HEOEM2")
            Me.columnHEOEM3 = MyBase.Columns("HEOEM3")
            Me.columnHEOEM4 = MyBase.Columns("HEOEM4")
            Me.columnHEOEV1 = MyBase.Columns("HEOEV1")
            Me.columnHEOEV2 = MyBase.Columns("HEOEV2")
            Me.columnHEOEV3 = MyBase.Columns("HEOEV3")
            Me.columnHEOEV4 = MyBase.Columns("HEOEV4")
            Me.columnHEOES1 = MyBase.Columns("HEOES1")
            Me.columnHEOES2 = MyBase.Columns("HEOES2")
            Me.columnHEOES3 = MyBase.Columns("HEOES3")
            Me.columnHEOES4 = MyBase.Columns("HEOES4")
        End Sub
        
        ''' <summary>
        ''' Creates the 42 columns, adds them to Columns, then sets their length limits; COESNH and
        ''' COESNF are Single and every other column is String. Add order fixes each column's
        ''' ordinal and so its ItemArray slot: COES is 0, COESNH 9, HEOEE1 18, and HEOEM1 is added
        ''' at 29, ahead of HEOEL4 at 30. Code that reads or writes ItemArray by position must
        ''' follow this sequence, not the pattern of the names. Each column has no expression, so it
        ''' holds stored values, and it maps to an XML element.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnCOES = New Global.System.Data.DataColumn("COES", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOES)
            Me.columnLIESML = New Global.System.Data.DataColumn("LIESML", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLIESML)
            Me.columnLIDAGN = New Global.System.Data.DataColumn("LIDAGN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLIDAGN)
            Me.columnLIDAGP = New Global.System.Data.DataColumn("LIDAGP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLIDAGP)
            Me.columnCOESAD = New Global.System.Data.DataColumn("COESAD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOESAD)
            Me.columnLIESML_AD = New Global.System.Data.DataColumn("LIESML_AD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLIESML_AD)
            Me.columnCOESAF = New Global.System.Data.DataColumn("COESAF", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOESAF)
            Me.columnLIESML_AF = New Global.System.Data.DataColumn("LIESML_AF", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLIESML_AF)
            Me.columnCTCOES = New Global.System.Data.DataColumn("CTCOES", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCTCOES)
            Me.columnCOESNH = New Global.System.Data.DataColumn("COESNH", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOESNH)
            Me.columnCOESNF = New Global.System.Data.DataColumn("COESNF", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOESNF)
            Me.columnLICOAD = New Global.System.Data.DataColumn("LICOAD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLICOAD)
            Me.columnLIVOIE = New Global.System.Data.DataColumn("LIVOIE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLIVOIE)
            Me.columnLILIEU = New Global.System.Data.DataColumn("LILIEU", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLILIEU)
            Me.columnLICOMM = New Global.System.Data.DataColumn("LICOMM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLICOMM)
            Me.columnCOEST1 = New Global.System.Data.DataColumn("COEST1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOEST1)
            Me.columnCOESTL = New Global.System.Data.DataColumn("COESTL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOESTL)
            Me.columnLIESMC = New Global.System.Data.DataColumn("LIESMC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLIESMC)
            Me.columnHEOEE1 = New Global.System.Data.DataColumn("HEOEE1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHEOEE1)
            Me.columnHEOEE2 = New Global.System.Data.DataColumn("HEOEE2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHEOEE2)
            Me.columnHEOEE3 = New Global.System.Data.DataColumn("HEOEE3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHEOEE3)
            Me.columnHEOEE4 = New Global.System.Data.DataColumn("HEOEE4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHEOEE4)
            Me.columnHEOEJ1 = New Global.System.Data.DataColumn("HEOEJ1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHEOEJ1)
            Me.columnHEOEJ2 = New Global.System.Data.DataColumn("HEOEJ2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHEOEJ2)
            Me.columnHEOEJ3 = New Global.System.Data.DataColumn("HEOEJ3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHEOEJ3)
            Me.columnHEOEJ4 = New Global.System.Data.DataColumn("HEOEJ4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHEOEJ4)
            Me.columnHEOEL1 = New Global.System.Data.DataColumn("HEOEL1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHEOEL1)
            Me.columnHEOEL2 = New Global.System.Data.DataColumn("HEOEL2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHEOEL2)
            Me.columnHEOEL3 = New Global.System.Data.DataColumn("HEOEL3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHEOEL3)
            Me.columnHEOEM1 = New Global.System.Data.DataColumn("HEOEM1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHEOEM1)
            Me.columnHEOEL4 = New Global.System.Data.DataColumn("HEOEL4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHEOEL4)
            Me.columnHEOEM2 = New Global.System.Data.DataColumn("HEOEM2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHEOEM2)
            Me.columnHEOEM3 = New Global.System.Data.DataColumn("HEOEM3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHEOEM3)
            Me.columnHEOEM4 = New Global.System.Data.DataColumn("HEOEM4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHEOEM4)
            Me.columnHEOEV1 = New Global.System.Data.DataColumn("HEOEV1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHEOEV1)
            Me.columnHEOEV2 = New Global.System.Data.DataColumn("HEOEV2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHEOEV2)
            Me.columnHEOEV3 = New Global.System.Data.DataColumn("HEOEV3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHEOEV3)
            Me.columnHEOEV4 = New Global.System.Data.DataColumn("HEOEV4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHEOEV4)
            Me.columnHEOES1 = New Global.System.Data.DataColumn("HEOES1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHEOES1)
            Me.columnHEOES2 = New Global.System.Data.DataColumn("HEOES2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHEOES2)
            Me.columnHEOES3 = New Global.System.Data.DataColumn("HEOES3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHEOES3)
            Me.columnHEOES4 = New Global.System.Data.DataColumn("HEOES4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHEOES4)
            ' MaxLength is checked when a value is stored: a six-character string put into COES,
            ' whose limit is 5, raises an ArgumentException. The two Single columns get no limit
            ' because MaxLength applies only to text.
            Me.columnCOES.MaxLength = 5
            Me.columnLIESML.MaxLength = 64
            Me.columnLIDAGN.MaxLength = 15
            Me.columnLIDAGP.MaxLength = 15
            Me.columnCOESAD.MaxLength = 5
            Me.columnLIESML_AD.MaxLength = 64
            Me.columnCOESAF.MaxLength = 5
            Me.columnLIESML_AF.MaxLength = 64
            Me.columnCTCOES.MaxLength = 3
            Me.columnLICOAD.MaxLength = 32
            Me.columnLIVOIE.MaxLength = 32
            Me.columnLILIEU.MaxLength = 32
            Me.columnLICOMM.MaxLength = 32
            Me.columnCOEST1.MaxLength = 17
            Me.columnCOESTL.MaxLength = 17
            Me.columnLIESMC.MaxLength = 32
            ' All 24 HEOE columns share a limit of 4 characters, so a 5-character value in any of
            ' them is rejected the same way as for COES.
            Me.columnHEOEE1.MaxLength = 4
            Me.columnHEOEE2.MaxLength = 4
            Me.columnHEOEE3.MaxLength = 4
            Me.columnHEOEE4.MaxLength = 4
            Me.columnHEOEJ1.MaxLength = 4
            Me.columnHEOEJ2.MaxLength = 4
            Me.columnHEOEJ3.MaxLength = 4
            Me.columnHEOEJ4.MaxLength = 4
            Me.columnHEOEL1.MaxLength = 4
            Me.columnHEOEL2.MaxLength = 4
            Me.columnHEOEL3.MaxLength = 4
            Me.columnHEOEM1.MaxLength = 4
            Me.columnHEOEL4.MaxLength = 4
            Me.columnHEOEM2.MaxLength = 4
            Me.columnHEOEM3.MaxLength = 4
            Me.columnHEOEM4.MaxLength = 4
            Me.columnHEOEV1.MaxLength = 4
            Me.columnHEOEV2.MaxLength = 4
            Me.columnHEOEV3.MaxLength = 4
            Me.columnHEOEV4.MaxLength = 4
            Me.columnHEOES1.MaxLength = 4
            Me.columnHEOES2.MaxLength = 4
            Me.columnHEOES3.MaxLength = 4
            Me.columnHEOES4.MaxLength = 4
        End Sub
        
        ''' <summary>
        ''' Returns a detached row with this table's schema; NewRow goes through NewRowFromBuilder,
        ''' which is why the cast to vURARow holds. The row is not in Rows until it is added, so
        ''' before then it is neither counted nor enumerated.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewvURARow() As vURARow
            Return CType(Me.NewRow,vURARow)
        End Function
        
        ''' <summary>
        ''' Builds every row the base class creates, whether from NewRow, a load or a merge, as a
        ''' vURARow; the casts in the event overrides depend on this.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New vURARow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base class which row type to use when it builds arrays of rows, so arrays such
        ''' as those returned by Select hold vURARow elements.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(vURARow)
        End Function
        
        ''' <summary>
        ''' Runs the base handling first, which raises the untyped RowChanged event, then raises
        ''' vURARowChanged with the same row cast to vURARow and the same action. The typed event is
        ''' raised only when a handler is attached, and RowChanged handlers always run before
        ''' handlers of the typed event.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.vURARowChangedEvent) Is Nothing) Then
                RaiseEvent vURARowChanged(Me, New vURARowChangeEvent(CType(e.Row,vURARow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Same pattern for the changing phase, which comes before the change is committed; an
        ''' exception thrown by a handler of either event leaves the call that made the change and
        ''' stops it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.vURARowChangingEvent) Is Nothing) Then
                RaiseEvent vURARowChanging(Me, New vURARowChangeEvent(CType(e.Row,vURARow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised after a row has been marked deleted; e.Action is Delete here, and the typed event
        ''' again follows the base one.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.vURARowDeletedEvent) Is Nothing) Then
                RaiseEvent vURARowDeleted(Me, New vURARowChangeEvent(CType(e.Row,vURARow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before the deletion takes effect, while the row still has its current values;
        ''' base RowDeleting handlers run first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.vURARowDeletingEvent) Is Nothing) Then
                RaiseEvent vURARowDeleting(Me, New vURARowChangeEvent(CType(e.Row,vURARow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out of the collection entirely instead of marking it Deleted
        ''' as row.Delete does. It therefore never shows up in GetChanges as a pending delete. A row
        ''' that is not in this table raises an exception.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovevURARow(ByVal row As vURARow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Builds the XML schema type that stands for this table and makes sure the data set's own
        ''' schema is present in xs. A fresh structureData is created only to read its Namespace and
        ''' serializable schema; no table data takes part.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As structureData = New structureData
            ' First item: any number of elements from the XML Schema namespace, validated laxly.
            ' MinOccurs is 0 and MaxOccurs is Decimal.MaxValue, which the schema object model
            ' treats as unbounded, so an inline schema may appear or not.
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' Second item: one element from the diffgram namespace (MinOccurs 1, MaxOccurs left at
            ' its default of 1), so the serialized table carries its content as a diffgram, laxly
            ' validated.
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' The two fixed attributes carry the data set namespace and the table class name in
            ' the type, tying this XML shape to this particular typed table.
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "vURADataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' Adds the data set schema to xs unless a schema with the same target namespace is
            ' already there and writes out to matching bytes. This keeps repeated calls from
            ' adding the same schema more than once.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                ' One stream holds dsSchema's written text and the other holds each candidate's;
                ' the Finally closes both on every exit, including the early Return of type.
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' Truncating s2 before each Write makes every candidate start from an
                        ' empty stream; otherwise earlier bytes would remain and the length test
                        ' below would fail.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Bytes are compared only when both texts have the same length, since any
                        ' size difference already rules out a match.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Reads both streams in step and stops at the first pair of unequal
                            ' bytes or when s1 runs out. s1 reaching its end counts as a match,
                            ' and type is returned without adding dsSchema.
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
            ' Reached when xs has no schema for that target namespace or no candidate passed the
            ' comparison; dsSchema is added before returning.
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
    Public Class pEstResponsableDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Cached reference to the table's one column, RespOk, so RespOkColumn needs no lookup by
        ''' name; InitClass fills it when the column is created and InitVars when the column already
        ''' exists.
        ''' </summary>
        Private columnRespOk As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Builds an empty table named pEstResponsable with its one column; InitClass runs between
        ''' BeginInit and EndInit so the column setup forms one initialization.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "pEstResponsable"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings from another table, taking CaseSensitive, Locale and
        ''' Namespace only where that table differs from its DataSet; otherwise this table keeps the
        ''' DataSet's values. table must belong to a DataSet, since table.DataSet is read. Locale is
        ''' compared by culture name: a table in fr-FR inside a data set in en-US copies fr-FR. No
        ''' columns are created here.
        ''' </summary>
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
        
        ''' <summary>
        ''' Restores the table from serialized state; the base constructor rebuilds columns and
        ''' rows. InitVars then binds columnRespOk to the restored column, without which
        ''' RespOkColumn would return Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RespOkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRespOk
            End Get
        End Property
        
        ''' <summary>
        ''' Counts every entry in Rows, including rows marked Deleted that still await
        ''' AcceptChanges; detached rows from NewpEstResponsableRow are not counted.
        ''' Browsable(false) keeps it out of designer property lists.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the row at a zero-based position, cast to the typed row. With 3 rows, indexes 0
        ''' to 2 are valid and 3 raises an IndexOutOfRangeException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As pEstResponsableRow
            Get
                Return CType(Me.Rows(index),pEstResponsableRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed counterparts of the base row events. The On* overrides below raise each one after
        ''' its base event, carrying the row as pEstResponsableRow together with the action.
        ''' </summary>
        Public Event pEstResponsableRowChanging As pEstResponsableRowChangeEventHandler
        
        Public Event pEstResponsableRowChanged As pEstResponsableRowChangeEventHandler
        
        Public Event pEstResponsableRowDeleting As pEstResponsableRowChangeEventHandler
        
        Public Event pEstResponsableRowDeleted As pEstResponsableRowChangeEventHandler
        
        ''' <summary>
        ''' Attaches a row made by NewpEstResponsableRow. A row that already belongs to this table
        ''' or to another table raises an ArgumentException, and the row-changing and row-changed
        ''' events fire during the add.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddpEstResponsableRow(ByVal row As pEstResponsableRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Creates, fills and attaches a row in one call. The single value goes into ItemArray,
        ''' whose one slot matches the table's one column, while the row is still detached and
        ''' before the ReadOnly column is attached. AddpEstResponsableRow(1) yields an attached row
        ''' with RespOk 1 and raises Count by one.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddpEstResponsableRow(ByVal RespOk As Integer) As pEstResponsableRow
            Dim rowpEstResponsableRow As pEstResponsableRow = CType(Me.NewRow,pEstResponsableRow)
            Dim columnValuesArray() As Object = New Object() {RespOk}
            rowpEstResponsableRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowpEstResponsableRow)
            Return rowpEstResponsableRow
        End Function
        
        ''' <summary>
        ''' Enumerates Rows directly, so For Each yields every row object in Rows, Deleted ones
        ''' included, typed as Object; each is a pEstResponsableRow because NewRowFromBuilder builds
        ''' them all.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' The base Clone copies the schema, without rows, into an instance obtained from
        ''' CreateInstance. InitVars then points columnRespOk at the clone's own column, so
        ''' RespOkColumn on the clone refers to that table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As pEstResponsableDataTable = CType(MyBase.Clone,pEstResponsableDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Lets base methods that make a new table of the same kind, such as Clone, produce a
        ''' pEstResponsableDataTable rather than a plain DataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New pEstResponsableDataTable
        End Function
        
        ''' <summary>
        ''' Binds the field to the RespOk column already in Columns; if no such column exists, the
        ''' lookup returns Nothing and so does RespOkColumn.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnRespOk = MyBase.Columns("RespOk")
        End Sub
        
        ''' <summary>
        ''' Creates the sole column: an Integer named RespOk with no expression, mapped as an XML
        ''' element and marked ReadOnly. As the only column, it is ItemArray slot 0.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnRespOk = New Global.System.Data.DataColumn("RespOk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRespOk)
            Me.columnRespOk.ReadOnly = true
        End Sub
        
        ''' <summary>
        ''' Typed wrapper over NewRow that returns a detached row holding DBNull in RespOk; the row
        ''' joins the table only through AddpEstResponsableRow or Rows.Add.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewpEstResponsableRow() As pEstResponsableRow
            Return CType(Me.NewRow,pEstResponsableRow)
        End Function
        
        ''' <summary>
        ''' Builds every row of this table as a pEstResponsableRow, so the casts in Item, the event
        ''' overrides and NewpEstResponsableRow hold.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New pEstResponsableRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base class to build row arrays, such as Select results, as pEstResponsableRow
        ''' arrays.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(pEstResponsableRow)
        End Function
        
        ''' <summary>
        ''' Raises the base RowChanged first, then pEstResponsableRowChanged with the typed row, but
        ''' only when a handler is attached.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.pEstResponsableRowChangedEvent) Is Nothing) Then
                RaiseEvent pEstResponsableRowChanged(Me, New pEstResponsableRowChangeEvent(CType(e.Row,pEstResponsableRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Changing phase; an exception from a handler of either the base or the typed event stops
        ''' the change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.pEstResponsableRowChangingEvent) Is Nothing) Then
                RaiseEvent pEstResponsableRowChanging(Me, New pEstResponsableRowChangeEvent(CType(e.Row,pEstResponsableRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised after a row is marked deleted, with e.Action Delete; base RowDeleted handlers run
        ''' first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.pEstResponsableRowDeletedEvent) Is Nothing) Then
                RaiseEvent pEstResponsableRowDeleted(Me, New pEstResponsableRowChangeEvent(CType(e.Row,pEstResponsableRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before deletion, while the row still holds its current RespOk value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.pEstResponsableRowDeletingEvent) Is Nothing) Then
                RaiseEvent pEstResponsableRowDeleting(Me, New pEstResponsableRowChangeEvent(CType(e.Row,pEstResponsableRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Removes the row outright rather than marking it Deleted, so no pending delete remains
        ''' for GetChanges.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovepEstResponsableRow(ByVal row As pEstResponsableRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Same schema construction as for vURADataTable, differing only in the tableTypeName
        ''' value. The XmlSchemaProviderAttribute on this class names this method, so the XML
        ''' serializer calls it with its schema set.
        ''' </summary>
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
            attribute2.FixedValue = "pEstResponsableDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Calls for either table type add the same shared data set schema; the byte comparison
            ' lets a later call find an earlier copy and skip adding another.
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
                            
                            ' Stops at the first unequal pair of bytes or when s1 runs out; s1 at
                            ' its end counts as a match.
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
    
End Class
