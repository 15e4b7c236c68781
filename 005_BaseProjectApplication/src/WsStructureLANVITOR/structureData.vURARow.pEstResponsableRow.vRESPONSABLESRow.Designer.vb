Namespace WsStructureLANVITOR
Partial Public Class structureData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class vURARow
        Inherits Global.System.Data.DataRow
        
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HEOEV1() As String
            Get
                Try 
                    Return CType(Me(Me.tablevURA.HEOEV1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'HEOEV1' dans la table 'vURA' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevURA.HEOEV1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HEOEV2() As String
            Get
                Try 
                    Return CType(Me(Me.tablevURA.HEOEV2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'HEOEV2' dans la table 'vURA' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevURA.HEOEV2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HEOEV3() As String
            Get
                Try 
                    Return CType(Me(Me.tablevURA.HEOEV3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'HEOEV3' dans la table 'vURA' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevURA.HEOEV3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HEOEV4() As String
            Get
                Try 
                    Return CType(Me(Me.tablevURA.HEOEV4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'HEOEV4' dans la table 'vURA' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevURA.HEOEV4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HEOES1() As String
            Get
                Try 
                    Return CType(Me(Me.tablevURA.HEOES1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'HEOES1' dans la table 'vURA' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevURA.HEOES1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HEOES2() As String
            Get
                Try 
                    Return CType(Me(Me.tablevURA.HEOES2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'HEOES2' dans la table 'vURA' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevURA.HEOES2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HEOES3() As String
            Get
                Try 
                    Return CType(Me(Me.tablevURA.HEOES3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'HEOES3' dans la table 'vURA' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevURA.HEOES3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HEOES4() As String
            Get
                Try 
                    Return CType(Me(Me.tablevURA.HEOES4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'HEOES4' dans la table 'vURA' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevURA.HEOES4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCOESNull() As Boolean
            Return Me.IsNull(Me.tablevURA.COESColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCOESNull()
            Me(Me.tablevURA.COESColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLIESMLNull() As Boolean
            Return Me.IsNull(Me.tablevURA.LIESMLColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLIESMLNull()
            Me(Me.tablevURA.LIESMLColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLIDAGNNull() As Boolean
            Return Me.IsNull(Me.tablevURA.LIDAGNColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLIDAGNNull()
            Me(Me.tablevURA.LIDAGNColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLIDAGPNull() As Boolean
            Return Me.IsNull(Me.tablevURA.LIDAGPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLIDAGPNull()
            Me(Me.tablevURA.LIDAGPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCOESADNull() As Boolean
            Return Me.IsNull(Me.tablevURA.COESADColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCOESADNull()
            Me(Me.tablevURA.COESADColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLIESML_ADNull() As Boolean
            Return Me.IsNull(Me.tablevURA.LIESML_ADColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLIESML_ADNull()
            Me(Me.tablevURA.LIESML_ADColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCOESAFNull() As Boolean
            Return Me.IsNull(Me.tablevURA.COESAFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCOESAFNull()
            Me(Me.tablevURA.COESAFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLIESML_AFNull() As Boolean
            Return Me.IsNull(Me.tablevURA.LIESML_AFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLIESML_AFNull()
            Me(Me.tablevURA.LIESML_AFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCTCOESNull() As Boolean
            Return Me.IsNull(Me.tablevURA.CTCOESColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCTCOESNull()
            Me(Me.tablevURA.CTCOESColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCOESNHNull() As Boolean
            Return Me.IsNull(Me.tablevURA.COESNHColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCOESNHNull()
            Me(Me.tablevURA.COESNHColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCOESNFNull() As Boolean
            Return Me.IsNull(Me.tablevURA.COESNFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCOESNFNull()
            Me(Me.tablevURA.COESNFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLICOADNull() As Boolean
            Return Me.IsNull(Me.tablevURA.LICOADColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLICOADNull()
            Me(Me.tablevURA.LICOADColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLIVOIENull() As Boolean
            Return Me.IsNull(Me.tablevURA.LIVOIEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLIVOIENull()
            Me(Me.tablevURA.LIVOIEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLILIEUNull() As Boolean
            Return Me.IsNull(Me.tablevURA.LILIEUColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLILIEUNull()
            Me(Me.tablevURA.LILIEUColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLICOMMNull() As Boolean
            Return Me.IsNull(Me.tablevURA.LICOMMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLICOMMNull()
            Me(Me.tablevURA.LICOMMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCOEST1Null() As Boolean
            Return Me.IsNull(Me.tablevURA.COEST1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCOEST1Null()
            Me(Me.tablevURA.COEST1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCOESTLNull() As Boolean
            Return Me.IsNull(Me.tablevURA.COESTLColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCOESTLNull()
            Me(Me.tablevURA.COESTLColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLIESMCNull() As Boolean
            Return Me.IsNull(Me.tablevURA.LIESMCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLIESMCNull()
            Me(Me.tablevURA.LIESMCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHEOEE1Null() As Boolean
            Return Me.IsNull(Me.tablevURA.HEOEE1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHEOEE1Null()
            Me(Me.tablevURA.HEOEE1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHEOEE2Null() As Boolean
            Return Me.IsNull(Me.tablevURA.HEOEE2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHEOEE2Null()
            Me(Me.tablevURA.HEOEE2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHEOEE3Null() As Boolean
            Return Me.IsNull(Me.tablevURA.HEOEE3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHEOEE3Null()
            Me(Me.tablevURA.HEOEE3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHEOEE4Null() As Boolean
            Return Me.IsNull(Me.tablevURA.HEOEE4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHEOEE4Null()
            Me(Me.tablevURA.HEOEE4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHEOEJ1Null() As Boolean
            Return Me.IsNull(Me.tablevURA.HEOEJ1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHEOEJ1Null()
            Me(Me.tablevURA.HEOEJ1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHEOEJ2Null() As Boolean
            Return Me.IsNull(Me.tablevURA.HEOEJ2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHEOEJ2Null()
            Me(Me.tablevURA.HEOEJ2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHEOEJ3Null() As Boolean
            Return Me.IsNull(Me.tablevURA.HEOEJ3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHEOEJ3Null()
            Me(Me.tablevURA.HEOEJ3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHEOEJ4Null() As Boolean
            Return Me.IsNull(Me.tablevURA.HEOEJ4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHEOEJ4Null()
            Me(Me.tablevURA.HEOEJ4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHEOEL1Null() As Boolean
            Return Me.IsNull(Me.tablevURA.HEOEL1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHEOEL1Null()
            Me(Me.tablevURA.HEOEL1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHEOEL2Null() As Boolean
            Return Me.IsNull(Me.tablevURA.HEOEL2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHEOEL2Null()
            Me(Me.tablevURA.HEOEL2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHEOEL3Null() As Boolean
            Return Me.IsNull(Me.tablevURA.HEOEL3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHEOEL3Null()
            Me(Me.tablevURA.HEOEL3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHEOEM1Null() As Boolean
            Return Me.IsNull(Me.tablevURA.HEOEM1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHEOEM1Null()
            Me(Me.tablevURA.HEOEM1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHEOEL4Null() As Boolean
            Return Me.IsNull(Me.tablevURA.HEOEL4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHEOEL4Null()
            Me(Me.tablevURA.HEOEL4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHEOEM2Null() As Boolean
            Return Me.IsNull(Me.tablevURA.HEOEM2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHEOEM2Null()
            Me(Me.tablevURA.HEOEM2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHEOEM3Null() As Boolean
            Return Me.IsNull(Me.tablevURA.HEOEM3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHEOEM3Null()
            Me(Me.tablevURA.HEOEM3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHEOEM4Null() As Boolean
            Return Me.IsNull(Me.tablevURA.HEOEM4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHEOEM4Null()
            Me(Me.tablevURA.HEOEM4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHEOEV1Null() As Boolean
            Return Me.IsNull(Me.tablevURA.HEOEV1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHEOEV1Null()
            Me(Me.tablevURA.HEOEV1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHEOEV2Null() As Boolean
            Return Me.IsNull(Me.tablevURA.HEOEV2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHEOEV2Null()
            Me(Me.tablevURA.HEOEV2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHEOEV3Null() As Boolean
            Return Me.IsNull(Me.tablevURA.HEOEV3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHEOEV3Null()
            Me(Me.tablevURA.HEOEV3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHEOEV4Null() As Boolean
            Return Me.IsNull(Me.tablevURA.HEOEV4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHEOEV4Null()
            Me(Me.tablevURA.HEOEV4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHEOES1Null() As Boolean
            Return Me.IsNull(Me.tablevURA.HEOES1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHEOES1Null()
            Me(Me.tablevURA.HEOES1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHEOES2Null() As Boolean
            Return Me.IsNull(Me.tablevURA.HEOES2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHEOES2Null()
            Me(Me.tablevURA.HEOES2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHEOES3Null() As Boolean
            Return Me.IsNull(Me.tablevURA.HEOES3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHEOES3Null()
            Me(Me.tablevURA.HEOES3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHEOES4Null() As Boolean
            Return Me.IsNull(Me.tablevURA.HEOES4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHEOES4Null()
            Me(Me.tablevURA.HEOES4Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class pEstResponsableRow
        Inherits Global.System.Data.DataRow
        
        Private tablepEstResponsable As pEstResponsableDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablepEstResponsable = CType(Me.Table,pEstResponsableDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RespOk() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablepEstResponsable.RespOkColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'RespOk' dans la table 'pEstResponsable' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepEstResponsable.RespOkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRespOkNull() As Boolean
            Return Me.IsNull(Me.tablepEstResponsable.RespOkColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRespOkNull()
            Me(Me.tablepEstResponsable.RespOkColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class vRESPONSABLESRow
        Inherits Global.System.Data.DataRow
        
        Private tablevRESPONSABLES As vRESPONSABLESDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablevRESPONSABLES = CType(Me.Table,vRESPONSABLESDataTable)
        End Sub
        
    End Class
    
End Class
End Namespace
