Option Strict Off
Option Explicit On

Namespace WsStructureBS
Partial Public Class structureData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class vRESPONSABLESRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LIPOLG() As String
            Get
                Try 
                    Return CType(Me(Me.tablevRESPONSABLES.LIPOLGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'LIPOLG' dans la table 'vRESPONSABLES' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevRESPONSABLES.LIPOLGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CTCOPO() As String
            Get
                Try 
                    Return CType(Me(Me.tablevRESPONSABLES.CTCOPOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'CTCOPO' dans la table 'vRESPONSABLES' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevRESPONSABLES.CTCOPOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LIPOTY() As String
            Get
                Try 
                    Return CType(Me(Me.tablevRESPONSABLES.LIPOTYColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'LIPOTY' dans la table 'vRESPONSABLES' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevRESPONSABLES.LIPOTYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LIADEM() As String
            Get
                Try 
                    Return CType(Me(Me.tablevRESPONSABLES.LIADEMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'LIADEM' dans la table 'vRESPONSABLES' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevRESPONSABLES.LIADEMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COES() As String
            Get
                Try 
                    Return CType(Me(Me.tablevRESPONSABLES.COESColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'COES' dans la table 'vRESPONSABLES' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevRESPONSABLES.COESColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LIESML() As String
            Get
                Try 
                    Return CType(Me(Me.tablevRESPONSABLES.LIESMLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'LIESML' dans la table 'vRESPONSABLES' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevRESPONSABLES.LIESMLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LIESMC() As String
            Get
                Try 
                    Return CType(Me(Me.tablevRESPONSABLES.LIESMCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'LIESMC' dans la table 'vRESPONSABLES' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevRESPONSABLES.LIESMCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COACPO() As String
            Get
                Try 
                    Return CType(Me(Me.tablevRESPONSABLES.COACPOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'COACPO' dans la table 'vRESPONSABLES' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevRESPONSABLES.COACPOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COES_AFFECT() As String
            Get
                Try 
                    Return CType(Me(Me.tablevRESPONSABLES.COES_AFFECTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'COES_AFFECT' dans la table 'vRESPONSABLES' est DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablevRESPONSABLES.COES_AFFECTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LIESML_AFFECT() As String
            Get
                Try 
                    Return CType(Me(Me.tablevRESPONSABLES.LIESML_AFFECTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'LIESML_AFFECT' dans la table 'vRESPONSABLES' est DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevRESPONSABLES.LIESML_AFFECTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LIESMC_AFFECT() As String
            Get
                Try 
                    Return CType(Me(Me.tablevRESPONSABLES.LIESMC_AFFECTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'LIESMC_AFFECT' dans la table 'vRESPONSABLES' est DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevRESPONSABLES.LIESMC_AFFECTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCOTICNull() As Boolean
            Return Me.IsNull(Me.tablevRESPONSABLES.COTICColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCOTICNull()
            Me(Me.tablevRESPONSABLES.COTICColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLIEMNONull() As Boolean
            Return Me.IsNull(Me.tablevRESPONSABLES.LIEMNOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLIEMNONull()
            Me(Me.tablevRESPONSABLES.LIEMNOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLIEMPRNull() As Boolean
            Return Me.IsNull(Me.tablevRESPONSABLES.LIEMPRColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLIEMPRNull()
            Me(Me.tablevRESPONSABLES.LIEMPRColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCOBACENull() As Boolean
            Return Me.IsNull(Me.tablevRESPONSABLES.COBACEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCOBACENull()
            Me(Me.tablevRESPONSABLES.COBACEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCOEMCLNull() As Boolean
            Return Me.IsNull(Me.tablevRESPONSABLES.COEMCLColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCOEMCLNull()
            Me(Me.tablevRESPONSABLES.COEMCLColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCOEMNull() As Boolean
            Return Me.IsNull(Me.tablevRESPONSABLES.COEMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCOEMNull()
            Me(Me.tablevRESPONSABLES.COEMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCOEMMANull() As Boolean
            Return Me.IsNull(Me.tablevRESPONSABLES.COEMMAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCOEMMANull()
            Me(Me.tablevRESPONSABLES.COEMMAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCOPONull() As Boolean
            Return Me.IsNull(Me.tablevRESPONSABLES.COPOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCOPONull()
            Me(Me.tablevRESPONSABLES.COPOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLIPOLGNull() As Boolean
            Return Me.IsNull(Me.tablevRESPONSABLES.LIPOLGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLIPOLGNull()
            Me(Me.tablevRESPONSABLES.LIPOLGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCTCOPONull() As Boolean
            Return Me.IsNull(Me.tablevRESPONSABLES.CTCOPOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCTCOPONull()
            Me(Me.tablevRESPONSABLES.CTCOPOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLIPOTYNull() As Boolean
            Return Me.IsNull(Me.tablevRESPONSABLES.LIPOTYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLIPOTYNull()
            Me(Me.tablevRESPONSABLES.LIPOTYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLIADEMNull() As Boolean
            Return Me.IsNull(Me.tablevRESPONSABLES.LIADEMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLIADEMNull()
            Me(Me.tablevRESPONSABLES.LIADEMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCOESNull() As Boolean
            Return Me.IsNull(Me.tablevRESPONSABLES.COESColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCOESNull()
            Me(Me.tablevRESPONSABLES.COESColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLIESMLNull() As Boolean
            Return Me.IsNull(Me.tablevRESPONSABLES.LIESMLColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLIESMLNull()
            Me(Me.tablevRESPONSABLES.LIESMLColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLIESMCNull() As Boolean
            Return Me.IsNull(Me.tablevRESPONSABLES.LIESMCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLIESMCNull()
            Me(Me.tablevRESPONSABLES.LIESMCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCOACPONull() As Boolean
            Return Me.IsNull(Me.tablevRESPONSABLES.COACPOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCOACPONull()
            Me(Me.tablevRESPONSABLES.COACPOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCOES_AFFECTNull() As Boolean
            Return Me.IsNull(Me.tablevRESPONSABLES.COES_AFFECTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCOES_AFFECTNull()
            Me(Me.tablevRESPONSABLES.COES_AFFECTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLIESML_AFFECTNull() As Boolean
            Return Me.IsNull(Me.tablevRESPONSABLES.LIESML_AFFECTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLIESML_AFFECTNull()
            Me(Me.tablevRESPONSABLES.LIESML_AFFECTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLIESMC_AFFECTNull() As Boolean
            Return Me.IsNull(Me.tablevRESPONSABLES.LIESMC_AFFECTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLIESMC_AFFECTNull()
            Me(Me.tablevRESPONSABLES.LIESMC_AFFECTColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class VCTCOPO_CC_DA_DSRow
        Inherits Global.System.Data.DataRow
        
        Private tableVCTCOPO_CC_DA_DS As VCTCOPO_CC_DA_DSDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVCTCOPO_CC_DA_DS = CType(Me.Table,VCTCOPO_CC_DA_DSDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CTCOPO() As String
            Get
                Try 
                    Return CType(Me(Me.tableVCTCOPO_CC_DA_DS.CTCOPOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'CTCOPO' dans la table 'VCTCOPO_CC_DA_DS' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVCTCOPO_CC_DA_DS.CTCOPOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LIPOTY() As String
            Get
                Try 
                    Return CType(Me(Me.tableVCTCOPO_CC_DA_DS.LIPOTYColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'LIPOTY' dans la table 'VCTCOPO_CC_DA_DS' est DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableVCTCOPO_CC_DA_DS.LIPOTYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCTCOPONull() As Boolean
            Return Me.IsNull(Me.tableVCTCOPO_CC_DA_DS.CTCOPOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCTCOPONull()
            Me(Me.tableVCTCOPO_CC_DA_DS.CTCOPOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLIPOTYNull() As Boolean
            Return Me.IsNull(Me.tableVCTCOPO_CC_DA_DS.LIPOTYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLIPOTYNull()
            Me(Me.tableVCTCOPO_CC_DA_DS.LIPOTYColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class pUneUraTV19Row
        Inherits Global.System.Data.DataRow
        
        Private tablepUneUraTV19 As pUneUraTV19DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablepUneUraTV19 = CType(Me.Table,pUneUraTV19DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COES() As String
            Get
                Try 
                    Return CType(Me(Me.tablepUneUraTV19.COESColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'COES' dans la table 'pUneUraTV19' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepUneUraTV19.COESColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CTCOES() As String
            Get
                Try 
                    Return CType(Me(Me.tablepUneUraTV19.CTCOESColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'CTCOES' dans la table 'pUneUraTV19' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepUneUraTV19.CTCOESColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COESNH() As Single
            Get
                Try 
                    Return CType(Me(Me.tablepUneUraTV19.COESNHColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'COESNH' dans la table 'pUneUraTV19' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepUneUraTV19.COESNHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COESNF() As Single
            Get
                Try 
                    Return CType(Me(Me.tablepUneUraTV19.COESNFColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'COESNF' dans la table 'pUneUraTV19' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepUneUraTV19.COESNFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LIESML() As String
            Get
                Try 
                    Return CType(Me(Me.tablepUneUraTV19.LIESMLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'LIESML' dans la table 'pUneUraTV19' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepUneUraTV19.LIESMLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LIESMC() As String
            Get
                Try 
                    Return CType(Me(Me.tablepUneUraTV19.LIESMCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'LIESMC' dans la table 'pUneUraTV19' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepUneUraTV19.LIESMCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LICOAD() As String
            Get
                Try 
                    Return CType(Me(Me.tablepUneUraTV19.LICOADColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'LICOAD' dans la table 'pUneUraTV19' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepUneUraTV19.LICOADColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LIVOIE() As String
            Get
                Try 
                    Return CType(Me(Me.tablepUneUraTV19.LIVOIEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'LIVOIE' dans la table 'pUneUraTV19' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepUneUraTV19.LIVOIEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LILIEU() As String
            Get
                Try 
                    Return CType(Me(Me.tablepUneUraTV19.LILIEUColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'LILIEU' dans la table 'pUneUraTV19' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepUneUraTV19.LILIEUColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LICOMM() As String
            Get
                Try 
                    Return CType(Me(Me.tablepUneUraTV19.LICOMMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'LICOMM' dans la table 'pUneUraTV19' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepUneUraTV19.LICOMMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LICOA3() As String
            Get
                Try 
                    Return CType(Me(Me.tablepUneUraTV19.LICOA3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'LICOA3' dans la table 'pUneUraTV19' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepUneUraTV19.LICOA3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LIVOI3() As String
            Get
                Try 
                    Return CType(Me(Me.tablepUneUraTV19.LIVOI3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'LIVOI3' dans la table 'pUneUraTV19' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepUneUraTV19.LIVOI3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LICOM3() As String
            Get
                Try 
                    Return CType(Me(Me.tablepUneUraTV19.LICOM3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'LICOM3' dans la table 'pUneUraTV19' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepUneUraTV19.LICOM3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COEST1() As String
            Get
                Try 
                    Return CType(Me(Me.tablepUneUraTV19.COEST1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'COEST1' dans la table 'pUneUraTV19' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepUneUraTV19.COEST1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COESTL() As String
            Get
                Try 
                    Return CType(Me(Me.tablepUneUraTV19.COESTLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'COESTL' dans la table 'pUneUraTV19' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepUneUraTV19.COESTLColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
