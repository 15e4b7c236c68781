Namespace WsStructureBS
Partial Public Class structureData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class pUneUraTV19DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnCOES = New Global.System.Data.DataColumn("COES", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOES)
            Me.columnCTCOES = New Global.System.Data.DataColumn("CTCOES", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCTCOES)
            Me.columnCOESNH = New Global.System.Data.DataColumn("COESNH", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOESNH)
            Me.columnCOESNF = New Global.System.Data.DataColumn("COESNF", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOESNF)
            Me.columnLIESML = New Global.System.Data.DataColumn("LIESML", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLIESML)
            Me.columnLIESMC = New Global.System.Data.DataColumn("LIESMC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLIESMC)
            Me.columnLICOAD = New Global.System.Data.DataColumn("LICOAD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLICOAD)
            Me.columnLIVOIE = New Global.System.Data.DataColumn("LIVOIE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLIVOIE)
            Me.columnLILIEU = New Global.System.Data.DataColumn("LILIEU", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLILIEU)
            Me.columnLICOMM = New Global.System.Data.DataColumn("LICOMM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLICOMM)
            Me.columnLICOA3 = New Global.System.Data.DataColumn("LICOA3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLICOA3)
            Me.columnLIVOI3 = New Global.System.Data.DataColumn("LIVOI3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLIVOI3)
            Me.columnLICOM3 = New Global.System.Data.DataColumn("LICOM3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLICOM3)
            Me.columnCOEST1 = New Global.System.Data.DataColumn("COEST1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOEST1)
            Me.columnCOESTL = New Global.System.Data.DataColumn("COESTL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOESTL)
            Me.columnCOESAD = New Global.System.Data.DataColumn("COESAD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOESAD)
            Me.columnCOESAF = New Global.System.Data.DataColumn("COESAF", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOESAF)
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
            Me.columnHEOEL4 = New Global.System.Data.DataColumn("HEOEL4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHEOEL4)
            Me.columnHEOEM1 = New Global.System.Data.DataColumn("HEOEM1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHEOEM1)
            Me.columnHEOEM2 = New Global.System.Data.DataColumn("HEOEM2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHEOEM2)
            Me.columnHEOEM3 = New Global.System.Data.DataColumn("HEOEM3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHEOEM3)
            Me.columnHEOEM4 = New Global.System.Data.DataColumn("HEOEM4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHEOEM4)
            Me.columnHEOES1 = New Global.System.Data.DataColumn("HEOES1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHEOES1)
            Me.columnHEOES2 = New Global.System.Data.DataColumn("HEOES2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHEOES2)
            Me.columnHEOES3 = New Global.System.Data.DataColumn("HEOES3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHEOES3)
            Me.columnHEOES4 = New Global.System.Data.DataColumn("HEOES4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHEOES4)
            Me.columnHEOEV1 = New Global.System.Data.DataColumn("HEOEV1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHEOEV1)
            Me.columnHEOEV2 = New Global.System.Data.DataColumn("HEOEV2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHEOEV2)
            Me.columnHEOEV3 = New Global.System.Data.DataColumn("HEOEV3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHEOEV3)
            Me.columnHEOEV4 = New Global.System.Data.DataColumn("HEOEV4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHEOEV4)
            Me.columnCOESDO = New Global.System.Data.DataColumn("COESDO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOESDO)
            Me.columnCOES.MaxLength = 5
            Me.columnCTCOES.MaxLength = 3
            Me.columnLIESML.MaxLength = 64
            Me.columnLIESMC.MaxLength = 32
            Me.columnLICOAD.MaxLength = 32
            Me.columnLIVOIE.MaxLength = 32
            Me.columnLILIEU.MaxLength = 32
            Me.columnLICOMM.MaxLength = 32
            Me.columnLICOA3.MaxLength = 32
            Me.columnLIVOI3.MaxLength = 32
            Me.columnLICOM3.MaxLength = 32
            Me.columnCOEST1.MaxLength = 17
            Me.columnCOESTL.MaxLength = 17
            Me.columnCOESAD.MaxLength = 5
            Me.columnCOESAF.MaxLength = 5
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
            Me.columnHEOEL4.MaxLength = 4
            Me.columnHEOEM1.MaxLength = 4
            Me.columnHEOEM2.MaxLength = 4
            Me.columnHEOEM3.MaxLength = 4
            Me.columnHEOEM4.MaxLength = 4
            Me.columnHEOES1.MaxLength = 4
            Me.columnHEOES2.MaxLength = 4
            Me.columnHEOES3.MaxLength = 4
            Me.columnHEOES4.MaxLength = 4
            Me.columnHEOEV1.MaxLength = 4
            Me.columnHEOEV2.MaxLength = 4
            Me.columnHEOEV3.MaxLength = 4
            Me.columnHEOEV4.MaxLength = 4
            Me.columnCOESDO.MaxLength = 5
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewpUneUraTV19Row() As pUneUraTV19Row
            Return CType(Me.NewRow,pUneUraTV19Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New pUneUraTV19Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(pUneUraTV19Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent pUneUraTV19RowChanged(Me, New pUneUraTV19RowChangeEvent(CType(e.Row,pUneUraTV19Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent pUneUraTV19RowChanging(Me, New pUneUraTV19RowChangeEvent(CType(e.Row,pUneUraTV19Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent pUneUraTV19RowDeleted(Me, New pUneUraTV19RowChangeEvent(CType(e.Row,pUneUraTV19Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent pUneUraTV19RowDeleting(Me, New pUneUraTV19RowChangeEvent(CType(e.Row,pUneUraTV19Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovepUneUraTV19Row(ByVal row As pUneUraTV19Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As structureData = New structureData()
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
            attribute2.FixedValue = "pUneUraTV19DataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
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
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class vEMPLOYESRow
        Inherits Global.System.Data.DataRow
        
        Private tablevEMPLOYES As vEMPLOYESDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablevEMPLOYES = CType(Me.Table,vEMPLOYESDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COTIC() As String
            Get
                Try 
                    Return CType(Me(Me.tablevEMPLOYES.COTICColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'COTIC' dans la table 'vEMPLOYES' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevEMPLOYES.COTICColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LIEMNO() As String
            Get
                Try 
                    Return CType(Me(Me.tablevEMPLOYES.LIEMNOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'LIEMNO' dans la table 'vEMPLOYES' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevEMPLOYES.LIEMNOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LIEMPR() As String
            Get
                Try 
                    Return CType(Me(Me.tablevEMPLOYES.LIEMPRColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'LIEMPR' dans la table 'vEMPLOYES' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevEMPLOYES.LIEMPRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COBACE() As String
            Get
                Try 
                    Return CType(Me(Me.tablevEMPLOYES.COBACEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'COBACE' dans la table 'vEMPLOYES' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevEMPLOYES.COBACEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COEMCL() As String
            Get
                Try 
                    Return CType(Me(Me.tablevEMPLOYES.COEMCLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'COEMCL' dans la table 'vEMPLOYES' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevEMPLOYES.COEMCLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COEM() As String
            Get
                Try 
                    Return CType(Me(Me.tablevEMPLOYES.COEMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'COEM' dans la table 'vEMPLOYES' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevEMPLOYES.COEMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COEMMA() As String
            Get
                Try 
                    Return CType(Me(Me.tablevEMPLOYES.COEMMAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'COEMMA' dans la table 'vEMPLOYES' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevEMPLOYES.COEMMAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COPO() As String
            Get
                Try 
                    Return CType(Me(Me.tablevEMPLOYES.COPOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'COPO' dans la table 'vEMPLOYES' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevEMPLOYES.COPOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LIPOLG() As String
            Get
                Try 
                    Return CType(Me(Me.tablevEMPLOYES.LIPOLGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'LIPOLG' dans la table 'vEMPLOYES' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevEMPLOYES.LIPOLGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CTCOPO() As String
            Get
                Try 
                    Return CType(Me(Me.tablevEMPLOYES.CTCOPOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'CTCOPO' dans la table 'vEMPLOYES' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevEMPLOYES.CTCOPOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LIPOTY() As String
            Get
                Try 
                    Return CType(Me(Me.tablevEMPLOYES.LIPOTYColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'LIPOTY' dans la table 'vEMPLOYES' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevEMPLOYES.LIPOTYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LIADEM() As String
            Get
                Try 
                    Return CType(Me(Me.tablevEMPLOYES.LIADEMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'LIADEM' dans la table 'vEMPLOYES' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevEMPLOYES.LIADEMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COES() As String
            Get
                Try 
                    Return CType(Me(Me.tablevEMPLOYES.COESColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'COES' dans la table 'vEMPLOYES' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevEMPLOYES.COESColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LIESML() As String
            Get
                Try 
                    Return CType(Me(Me.tablevEMPLOYES.LIESMLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'LIESML' dans la table 'vEMPLOYES' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevEMPLOYES.LIESMLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LIESMC() As String
            Get
                Try 
                    Return CType(Me(Me.tablevEMPLOYES.LIESMCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'LIESMC' dans la table 'vEMPLOYES' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevEMPLOYES.LIESMCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COACPO() As String
            Get
                Try 
                    Return CType(Me(Me.tablevEMPLOYES.COACPOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'COACPO' dans la table 'vEMPLOYES' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevEMPLOYES.COACPOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COES_AFFECT() As String
            Get
                Try 
                    Return CType(Me(Me.tablevEMPLOYES.COES_AFFECTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'COES_AFFECT' dans la table 'vEMPLOYES' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevEMPLOYES.COES_AFFECTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LIESML_AFFECT() As String
            Get
                Try 
                    Return CType(Me(Me.tablevEMPLOYES.LIESML_AFFECTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'LIESML_AFFECT' dans la table 'vEMPLOYES' est DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablevEMPLOYES.LIESML_AFFECTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LIESMC_AFFECT() As String
            Get
                Try 
                    Return CType(Me(Me.tablevEMPLOYES.LIESMC_AFFECTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'LIESMC_AFFECT' dans la table 'vEMPLOYES' est DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablevEMPLOYES.LIESMC_AFFECTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCOTICNull() As Boolean
            Return Me.IsNull(Me.tablevEMPLOYES.COTICColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCOTICNull()
            Me(Me.tablevEMPLOYES.COTICColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLIEMNONull() As Boolean
            Return Me.IsNull(Me.tablevEMPLOYES.LIEMNOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLIEMNONull()
            Me(Me.tablevEMPLOYES.LIEMNOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLIEMPRNull() As Boolean
            Return Me.IsNull(Me.tablevEMPLOYES.LIEMPRColumn)
        End Function
        
    End Class
    
End Class
End Namespace
