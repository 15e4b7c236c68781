Option Strict Off
Option Explicit On

Namespace WsStructureBS
Partial Public Class structureData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class vEMPLOYESRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLIEMPRNull()
            Me(Me.tablevEMPLOYES.LIEMPRColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCOBACENull() As Boolean
            Return Me.IsNull(Me.tablevEMPLOYES.COBACEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCOBACENull()
            Me(Me.tablevEMPLOYES.COBACEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCOEMCLNull() As Boolean
            Return Me.IsNull(Me.tablevEMPLOYES.COEMCLColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCOEMCLNull()
            Me(Me.tablevEMPLOYES.COEMCLColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCOEMNull() As Boolean
            Return Me.IsNull(Me.tablevEMPLOYES.COEMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCOEMNull()
            Me(Me.tablevEMPLOYES.COEMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCOEMMANull() As Boolean
            Return Me.IsNull(Me.tablevEMPLOYES.COEMMAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCOEMMANull()
            Me(Me.tablevEMPLOYES.COEMMAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCOPONull() As Boolean
            Return Me.IsNull(Me.tablevEMPLOYES.COPOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCOPONull()
            Me(Me.tablevEMPLOYES.COPOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLIPOLGNull() As Boolean
            Return Me.IsNull(Me.tablevEMPLOYES.LIPOLGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLIPOLGNull()
            Me(Me.tablevEMPLOYES.LIPOLGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCTCOPONull() As Boolean
            Return Me.IsNull(Me.tablevEMPLOYES.CTCOPOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCTCOPONull()
            Me(Me.tablevEMPLOYES.CTCOPOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLIPOTYNull() As Boolean
            Return Me.IsNull(Me.tablevEMPLOYES.LIPOTYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLIPOTYNull()
            Me(Me.tablevEMPLOYES.LIPOTYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLIADEMNull() As Boolean
            Return Me.IsNull(Me.tablevEMPLOYES.LIADEMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLIADEMNull()
            Me(Me.tablevEMPLOYES.LIADEMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCOESNull() As Boolean
            Return Me.IsNull(Me.tablevEMPLOYES.COESColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCOESNull()
            Me(Me.tablevEMPLOYES.COESColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLIESMLNull() As Boolean
            Return Me.IsNull(Me.tablevEMPLOYES.LIESMLColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLIESMLNull()
            Me(Me.tablevEMPLOYES.LIESMLColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLIESMCNull() As Boolean
            Return Me.IsNull(Me.tablevEMPLOYES.LIESMCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLIESMCNull()
            Me(Me.tablevEMPLOYES.LIESMCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCOACPONull() As Boolean
            Return Me.IsNull(Me.tablevEMPLOYES.COACPOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCOACPONull()
            Me(Me.tablevEMPLOYES.COACPOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCOES_AFFECTNull() As Boolean
            Return Me.IsNull(Me.tablevEMPLOYES.COES_AFFECTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCOES_AFFECTNull()
            Me(Me.tablevEMPLOYES.COES_AFFECTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLIESML_AFFECTNull() As Boolean
            Return Me.IsNull(Me.tablevEMPLOYES.LIESML_AFFECTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLIESML_AFFECTNull()
            Me(Me.tablevEMPLOYES.LIESML_AFFECTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLIESMC_AFFECTNull() As Boolean
            Return Me.IsNull(Me.tablevEMPLOYES.LIESMC_AFFECTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLIESMC_AFFECTNull()
            Me(Me.tablevEMPLOYES.LIESMC_AFFECTColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class vURARow
        Inherits Global.System.Data.DataRow
        
        Private tablevURA As vURADataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablevURA = CType(Me.Table,vURADataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COES() As String
            Get
                Try 
                    Return CType(Me(Me.tablevURA.COESColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'COES' dans la table 'vURA' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevURA.COESColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LIESML() As String
            Get
                Try 
                    Return CType(Me(Me.tablevURA.LIESMLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'LIESML' dans la table 'vURA' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevURA.LIESMLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LIDAGN() As String
            Get
                Try 
                    Return CType(Me(Me.tablevURA.LIDAGNColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'LIDAGN' dans la table 'vURA' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevURA.LIDAGNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LIDAGP() As String
            Get
                Try 
                    Return CType(Me(Me.tablevURA.LIDAGPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'LIDAGP' dans la table 'vURA' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevURA.LIDAGPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COESAD() As String
            Get
                Try 
                    Return CType(Me(Me.tablevURA.COESADColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'COESAD' dans la table 'vURA' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevURA.COESADColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LIESML_AD() As String
            Get
                Try 
                    Return CType(Me(Me.tablevURA.LIESML_ADColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'LIESML_AD' dans la table 'vURA' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevURA.LIESML_ADColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COESAF() As String
            Get
                Try 
                    Return CType(Me(Me.tablevURA.COESAFColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'COESAF' dans la table 'vURA' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevURA.COESAFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LIESML_AF() As String
            Get
                Try 
                    Return CType(Me(Me.tablevURA.LIESML_AFColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'LIESML_AF' dans la table 'vURA' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevURA.LIESML_AFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CTCOES() As String
            Get
                Try 
                    Return CType(Me(Me.tablevURA.CTCOESColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'CTCOES' dans la table 'vURA' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevURA.CTCOESColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COESNH() As Single
            Get
                Try 
                    Return CType(Me(Me.tablevURA.COESNHColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'COESNH' dans la table 'vURA' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevURA.COESNHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COESNF() As Single
            Get
                Try 
                    Return CType(Me(Me.tablevURA.COESNFColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'COESNF' dans la table 'vURA' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevURA.COESNFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LICOAD() As String
            Get
                Try 
                    Return CType(Me(Me.tablevURA.LICOADColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'LICOAD' dans la table 'vURA' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevURA.LICOADColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LIVOIE() As String
            Get
                Try 
                    Return CType(Me(Me.tablevURA.LIVOIEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'LIVOIE' dans la table 'vURA' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevURA.LIVOIEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LILIEU() As String
            Get
                Try 
                    Return CType(Me(Me.tablevURA.LILIEUColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'LILIEU' dans la table 'vURA' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevURA.LILIEUColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LICOMM() As String
            Get
                Try 
                    Return CType(Me(Me.tablevURA.LICOMMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'LICOMM' dans la table 'vURA' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevURA.LICOMMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COEST1() As String
            Get
                Try 
                    Return CType(Me(Me.tablevURA.COEST1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'COEST1' dans la table 'vURA' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevURA.COEST1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COESTL() As String
            Get
                Try 
                    Return CType(Me(Me.tablevURA.COESTLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'COESTL' dans la table 'vURA' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevURA.COESTLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LIESMC() As String
            Get
                Try 
                    Return CType(Me(Me.tablevURA.LIESMCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'LIESMC' dans la table 'vURA' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevURA.LIESMCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HEOEE1() As String
            Get
                Try 
                    Return CType(Me(Me.tablevURA.HEOEE1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'HEOEE1' dans la table 'vURA' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevURA.HEOEE1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HEOEE2() As String
            Get
                Try 
                    Return CType(Me(Me.tablevURA.HEOEE2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'HEOEE2' dans la table 'vURA' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevURA.HEOEE2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HEOEE3() As String
            Get
                Try 
                    Return CType(Me(Me.tablevURA.HEOEE3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'HEOEE3' dans la table 'vURA' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevURA.HEOEE3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HEOEE4() As String
            Get
                Try 
                    Return CType(Me(Me.tablevURA.HEOEE4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'HEOEE4' dans la table 'vURA' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevURA.HEOEE4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HEOEJ1() As String
            Get
                Try 
                    Return CType(Me(Me.tablevURA.HEOEJ1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'HEOEJ1' dans la table 'vURA' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevURA.HEOEJ1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HEOEJ2() As String
            Get
                Try 
                    Return CType(Me(Me.tablevURA.HEOEJ2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'HEOEJ2' dans la table 'vURA' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevURA.HEOEJ2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HEOEJ3() As String
            Get
                Try 
                    Return CType(Me(Me.tablevURA.HEOEJ3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'HEOEJ3' dans la table 'vURA' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevURA.HEOEJ3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HEOEJ4() As String
            Get
                Try 
                    Return CType(Me(Me.tablevURA.HEOEJ4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'HEOEJ4' dans la table 'vURA' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevURA.HEOEJ4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HEOEL1() As String
            Get
                Try 
                    Return CType(Me(Me.tablevURA.HEOEL1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'HEOEL1' dans la table 'vURA' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevURA.HEOEL1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HEOEL2() As String
            Get
                Try 
                    Return CType(Me(Me.tablevURA.HEOEL2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'HEOEL2' dans la table 'vURA' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevURA.HEOEL2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HEOEL3() As String
            Get
                Try 
                    Return CType(Me(Me.tablevURA.HEOEL3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'HEOEL3' dans la table 'vURA' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevURA.HEOEL3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HEOEM1() As String
            Get
                Try 
                    Return CType(Me(Me.tablevURA.HEOEM1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'HEOEM1' dans la table 'vURA' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevURA.HEOEM1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HEOEL4() As String
            Get
                Try 
                    Return CType(Me(Me.tablevURA.HEOEL4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'HEOEL4' dans la table 'vURA' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevURA.HEOEL4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HEOEM2() As String
            Get
                Try 
                    Return CType(Me(Me.tablevURA.HEOEM2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'HEOEM2' dans la table 'vURA' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevURA.HEOEM2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HEOEM3() As String
            Get
                Try 
                    Return CType(Me(Me.tablevURA.HEOEM3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'HEOEM3' dans la table 'vURA' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevURA.HEOEM3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HEOEM4() As String
            Get
                Try 
                    Return CType(Me(Me.tablevURA.HEOEM4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'HEOEM4' dans la table 'vURA' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevURA.HEOEM4Column) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
