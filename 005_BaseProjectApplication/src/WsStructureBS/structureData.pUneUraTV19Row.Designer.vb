Option Strict Off
Option Explicit On

Namespace WsStructureBS
Partial Public Class structureData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class pUneUraTV19Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COESAD() As String
            Get
                Try 
                    Return CType(Me(Me.tablepUneUraTV19.COESADColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'COESAD' dans la table 'pUneUraTV19' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepUneUraTV19.COESADColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COESAF() As String
            Get
                Try 
                    Return CType(Me(Me.tablepUneUraTV19.COESAFColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'COESAF' dans la table 'pUneUraTV19' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepUneUraTV19.COESAFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HEOEE1() As String
            Get
                Try 
                    Return CType(Me(Me.tablepUneUraTV19.HEOEE1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'HEOEE1' dans la table 'pUneUraTV19' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepUneUraTV19.HEOEE1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HEOEE2() As String
            Get
                Try 
                    Return CType(Me(Me.tablepUneUraTV19.HEOEE2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'HEOEE2' dans la table 'pUneUraTV19' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepUneUraTV19.HEOEE2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HEOEE3() As String
            Get
                Try 
                    Return CType(Me(Me.tablepUneUraTV19.HEOEE3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'HEOEE3' dans la table 'pUneUraTV19' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepUneUraTV19.HEOEE3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HEOEE4() As String
            Get
                Try 
                    Return CType(Me(Me.tablepUneUraTV19.HEOEE4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'HEOEE4' dans la table 'pUneUraTV19' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepUneUraTV19.HEOEE4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HEOEJ1() As String
            Get
                Try 
                    Return CType(Me(Me.tablepUneUraTV19.HEOEJ1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'HEOEJ1' dans la table 'pUneUraTV19' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepUneUraTV19.HEOEJ1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HEOEJ2() As String
            Get
                Try 
                    Return CType(Me(Me.tablepUneUraTV19.HEOEJ2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'HEOEJ2' dans la table 'pUneUraTV19' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepUneUraTV19.HEOEJ2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HEOEJ3() As String
            Get
                Try 
                    Return CType(Me(Me.tablepUneUraTV19.HEOEJ3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'HEOEJ3' dans la table 'pUneUraTV19' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepUneUraTV19.HEOEJ3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HEOEJ4() As String
            Get
                Try 
                    Return CType(Me(Me.tablepUneUraTV19.HEOEJ4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'HEOEJ4' dans la table 'pUneUraTV19' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepUneUraTV19.HEOEJ4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HEOEL1() As String
            Get
                Try 
                    Return CType(Me(Me.tablepUneUraTV19.HEOEL1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'HEOEL1' dans la table 'pUneUraTV19' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepUneUraTV19.HEOEL1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HEOEL2() As String
            Get
                Try 
                    Return CType(Me(Me.tablepUneUraTV19.HEOEL2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'HEOEL2' dans la table 'pUneUraTV19' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepUneUraTV19.HEOEL2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HEOEL3() As String
            Get
                Try 
                    Return CType(Me(Me.tablepUneUraTV19.HEOEL3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'HEOEL3' dans la table 'pUneUraTV19' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepUneUraTV19.HEOEL3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HEOEL4() As String
            Get
                Try 
                    Return CType(Me(Me.tablepUneUraTV19.HEOEL4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'HEOEL4' dans la table 'pUneUraTV19' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepUneUraTV19.HEOEL4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HEOEM1() As String
            Get
                Try 
                    Return CType(Me(Me.tablepUneUraTV19.HEOEM1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'HEOEM1' dans la table 'pUneUraTV19' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepUneUraTV19.HEOEM1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HEOEM2() As String
            Get
                Try 
                    Return CType(Me(Me.tablepUneUraTV19.HEOEM2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'HEOEM2' dans la table 'pUneUraTV19' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepUneUraTV19.HEOEM2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HEOEM3() As String
            Get
                Try 
                    Return CType(Me(Me.tablepUneUraTV19.HEOEM3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'HEOEM3' dans la table 'pUneUraTV19' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepUneUraTV19.HEOEM3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HEOEM4() As String
            Get
                Try 
                    Return CType(Me(Me.tablepUneUraTV19.HEOEM4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'HEOEM4' dans la table 'pUneUraTV19' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepUneUraTV19.HEOEM4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HEOES1() As String
            Get
                Try 
                    Return CType(Me(Me.tablepUneUraTV19.HEOES1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'HEOES1' dans la table 'pUneUraTV19' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepUneUraTV19.HEOES1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HEOES2() As String
            Get
                Try 
                    Return CType(Me(Me.tablepUneUraTV19.HEOES2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'HEOES2' dans la table 'pUneUraTV19' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepUneUraTV19.HEOES2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HEOES3() As String
            Get
                Try 
                    Return CType(Me(Me.tablepUneUraTV19.HEOES3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'HEOES3' dans la table 'pUneUraTV19' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepUneUraTV19.HEOES3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HEOES4() As String
            Get
                Try 
                    Return CType(Me(Me.tablepUneUraTV19.HEOES4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'HEOES4' dans la table 'pUneUraTV19' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepUneUraTV19.HEOES4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HEOEV1() As String
            Get
                Try 
                    Return CType(Me(Me.tablepUneUraTV19.HEOEV1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'HEOEV1' dans la table 'pUneUraTV19' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepUneUraTV19.HEOEV1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HEOEV2() As String
            Get
                Try 
                    Return CType(Me(Me.tablepUneUraTV19.HEOEV2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'HEOEV2' dans la table 'pUneUraTV19' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepUneUraTV19.HEOEV2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HEOEV3() As String
            Get
                Try 
                    Return CType(Me(Me.tablepUneUraTV19.HEOEV3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'HEOEV3' dans la table 'pUneUraTV19' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepUneUraTV19.HEOEV3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HEOEV4() As String
            Get
                Try 
                    Return CType(Me(Me.tablepUneUraTV19.HEOEV4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'HEOEV4' dans la table 'pUneUraTV19' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepUneUraTV19.HEOEV4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COESDO() As String
            Get
                Try 
                    Return CType(Me(Me.tablepUneUraTV19.COESDOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'COESDO' dans la table 'pUneUraTV19' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepUneUraTV19.COESDOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCOESNull() As Boolean
            Return Me.IsNull(Me.tablepUneUraTV19.COESColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCOESNull()
            Me(Me.tablepUneUraTV19.COESColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCTCOESNull() As Boolean
            Return Me.IsNull(Me.tablepUneUraTV19.CTCOESColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCTCOESNull()
            Me(Me.tablepUneUraTV19.CTCOESColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCOESNHNull() As Boolean
            Return Me.IsNull(Me.tablepUneUraTV19.COESNHColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCOESNHNull()
            Me(Me.tablepUneUraTV19.COESNHColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCOESNFNull() As Boolean
            Return Me.IsNull(Me.tablepUneUraTV19.COESNFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCOESNFNull()
            Me(Me.tablepUneUraTV19.COESNFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLIESMLNull() As Boolean
            Return Me.IsNull(Me.tablepUneUraTV19.LIESMLColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLIESMLNull()
            Me(Me.tablepUneUraTV19.LIESMLColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLIESMCNull() As Boolean
            Return Me.IsNull(Me.tablepUneUraTV19.LIESMCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLIESMCNull()
            Me(Me.tablepUneUraTV19.LIESMCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLICOADNull() As Boolean
            Return Me.IsNull(Me.tablepUneUraTV19.LICOADColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLICOADNull()
            Me(Me.tablepUneUraTV19.LICOADColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLIVOIENull() As Boolean
            Return Me.IsNull(Me.tablepUneUraTV19.LIVOIEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLIVOIENull()
            Me(Me.tablepUneUraTV19.LIVOIEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLILIEUNull() As Boolean
            Return Me.IsNull(Me.tablepUneUraTV19.LILIEUColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLILIEUNull()
            Me(Me.tablepUneUraTV19.LILIEUColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLICOMMNull() As Boolean
            Return Me.IsNull(Me.tablepUneUraTV19.LICOMMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLICOMMNull()
            Me(Me.tablepUneUraTV19.LICOMMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLICOA3Null() As Boolean
            Return Me.IsNull(Me.tablepUneUraTV19.LICOA3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLICOA3Null()
            Me(Me.tablepUneUraTV19.LICOA3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLIVOI3Null() As Boolean
            Return Me.IsNull(Me.tablepUneUraTV19.LIVOI3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLIVOI3Null()
            Me(Me.tablepUneUraTV19.LIVOI3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLICOM3Null() As Boolean
            Return Me.IsNull(Me.tablepUneUraTV19.LICOM3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLICOM3Null()
            Me(Me.tablepUneUraTV19.LICOM3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCOEST1Null() As Boolean
            Return Me.IsNull(Me.tablepUneUraTV19.COEST1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCOEST1Null()
            Me(Me.tablepUneUraTV19.COEST1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCOESTLNull() As Boolean
            Return Me.IsNull(Me.tablepUneUraTV19.COESTLColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCOESTLNull()
            Me(Me.tablepUneUraTV19.COESTLColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCOESADNull() As Boolean
            Return Me.IsNull(Me.tablepUneUraTV19.COESADColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCOESADNull()
            Me(Me.tablepUneUraTV19.COESADColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCOESAFNull() As Boolean
            Return Me.IsNull(Me.tablepUneUraTV19.COESAFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCOESAFNull()
            Me(Me.tablepUneUraTV19.COESAFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHEOEE1Null() As Boolean
            Return Me.IsNull(Me.tablepUneUraTV19.HEOEE1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHEOEE1Null()
            Me(Me.tablepUneUraTV19.HEOEE1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHEOEE2Null() As Boolean
            Return Me.IsNull(Me.tablepUneUraTV19.HEOEE2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHEOEE2Null()
            Me(Me.tablepUneUraTV19.HEOEE2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHEOEE3Null() As Boolean
            Return Me.IsNull(Me.tablepUneUraTV19.HEOEE3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHEOEE3Null()
            Me(Me.tablepUneUraTV19.HEOEE3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHEOEE4Null() As Boolean
            Return Me.IsNull(Me.tablepUneUraTV19.HEOEE4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHEOEE4Null()
            Me(Me.tablepUneUraTV19.HEOEE4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHEOEJ1Null() As Boolean
            Return Me.IsNull(Me.tablepUneUraTV19.HEOEJ1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHEOEJ1Null()
            Me(Me.tablepUneUraTV19.HEOEJ1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHEOEJ2Null() As Boolean
            Return Me.IsNull(Me.tablepUneUraTV19.HEOEJ2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHEOEJ2Null()
            Me(Me.tablepUneUraTV19.HEOEJ2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHEOEJ3Null() As Boolean
            Return Me.IsNull(Me.tablepUneUraTV19.HEOEJ3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHEOEJ3Null()
            Me(Me.tablepUneUraTV19.HEOEJ3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHEOEJ4Null() As Boolean
            Return Me.IsNull(Me.tablepUneUraTV19.HEOEJ4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHEOEJ4Null()
            Me(Me.tablepUneUraTV19.HEOEJ4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHEOEL1Null() As Boolean
            Return Me.IsNull(Me.tablepUneUraTV19.HEOEL1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHEOEL1Null()
            Me(Me.tablepUneUraTV19.HEOEL1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHEOEL2Null() As Boolean
            Return Me.IsNull(Me.tablepUneUraTV19.HEOEL2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHEOEL2Null()
            Me(Me.tablepUneUraTV19.HEOEL2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHEOEL3Null() As Boolean
            Return Me.IsNull(Me.tablepUneUraTV19.HEOEL3Column)
        End Function
        
    End Class
    
End Class
End Namespace
