' Gives typed read and write access to the cells of one pUneUraTV19 row in the structureData
' DataSet, as one piece of a partial row class that here holds only string column properties and
' DBNull helpers. Each property reads and writes through the DataRow indexer, using the column
' objects exposed by the row's tablepUneUraTV19 table reference, so values live in the row's own
' storage and no field of this class holds them. Getters convert the stored Object to String and
' turn a failed conversion into a StrongTypingException. The IsXNull and SetXNull pairs let
' callers test or clear a cell, so a caller reading a column that may hold DBNull should call the
' matching IsXNull check before the getter.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data


Partial Public Class structureData
    Inherits DataSet
    
    Partial Public Class pUneUraTV19Row
        Inherits DataRow
        
        ''' <summary>
        ''' LIESMC is bound to LIESMCColumn of the owning table. The attribute makes the debugger
        ''' step over this accessor when Just My Code is on, rather than into it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LIESMC() As String
            Get
                ' The Try only guards the cast below: a cell holding DBNull cannot become a
                ' String, and that failure is what the Catch turns into a typed error.
                Try 
                    ' Me(column) is the DataRow indexer and returns the cell's default row version
                    ' as Object; CType then converts it to String under the Option Strict Off
                    ' rules set at the top.
                    Return CType(Me(Me.tablepUneUraTV19.LIESMCColumn),String)
                Catch e As InvalidCastException
                    ' The French message says the LIESMC value in table pUneUraTV19 is DBNull. The
                    ' caught InvalidCastException is passed as the inner exception, so its stack
                    ' trace is still available.
                    Throw New StrongTypingException("La valeur pour la colonne 'LIESMC' dans la table 'pUneUraTV19' est DBNull.", e)
                End Try
            End Get
            Set
                ' The write goes straight through the indexer, so the column's type, constraints
                ' and change events all apply to the value; a value the column rejects raises its
                ' error from this assignment.
                Me(Me.tablepUneUraTV19.LIESMCColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' LICOAD uses the same read and write pattern, bound to LICOADColumn. For a DBNull cell
        ''' the getter throws rather than returning Nothing.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LICOAD() As String
            Get
                Try 
                    ' Example: a newly added row with no LICOAD value and no column default holds
                    ' DBNull, so this cast fails and the exception below is raised.
                    Return CType(Me(Me.tablepUneUraTV19.LICOADColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("La valeur pour la colonne 'LICOAD' dans la table 'pUneUraTV19' est DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning here replaces the stored value. Clearing the cell back to DBNull goes
                ' through SetLICOADNull further down.
                Me(Me.tablepUneUraTV19.LICOADColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' LIVOIE is bound to LIVOIEColumn; IsLIVOIENull near the end of the class is its null
        ''' check.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LIVOIE() As String
            Get
                Try 
                    ' The cast succeeds whenever the cell holds a string, so only a DBNull or
                    ' otherwise non-convertible cell reaches the Catch.
                    Return CType(Me(Me.tablepUneUraTV19.LIVOIEColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("La valeur pour la colonne 'LIVOIE' dans la table 'pUneUraTV19' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepUneUraTV19.LIVOIEColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' LILIEU is bound to LILIEUColumn. No null helper for this column appears in this part of
        ''' the row class.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LILIEU() As String
            Get
                Try 
                    ' Reading a DBNull LILIEU cell raises StrongTypingException from here, so
                    ' callers that tolerate missing values must catch it or check the cell first.
                    Return CType(Me(Me.tablepUneUraTV19.LILIEUColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("La valeur pour la colonne 'LILIEU' dans la table 'pUneUraTV19' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepUneUraTV19.LILIEUColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' LICOMM is bound to LICOMMColumn and follows the same cast-and-wrap getter.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LICOMM() As String
            Get
                Try 
                    Return CType(Me(Me.tablepUneUraTV19.LICOMMColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("La valeur pour la colonne 'LICOMM' dans la table 'pUneUraTV19' est DBNull.", e)
                End Try
            End Get
            Set
                ' Values are passed to the indexer unchanged; any trimming or length limit would
                ' come from the column definition, not from this setter.
                Me(Me.tablepUneUraTV19.LICOMMColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' LICOA3 is bound to LICOA3Column; its name differs from LICOAD only by the suffix, and
        ''' each property reaches its own distinct column object.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LICOA3() As String
            Get
                Try 
                    Return CType(Me(Me.tablepUneUraTV19.LICOA3Column),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("La valeur pour la colonne 'LICOA3' dans la table 'pUneUraTV19' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepUneUraTV19.LICOA3Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' LIVOI3 is bound to LIVOI3Column. Reading and writing it never touches LIVOIE, because
        ''' each accessor uses only its own column.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LIVOI3() As String
            Get
                Try 
                    Return CType(Me(Me.tablepUneUraTV19.LIVOI3Column),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("La valeur pour la colonne 'LIVOI3' dans la table 'pUneUraTV19' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepUneUraTV19.LIVOI3Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' LICOM3 is bound to LICOM3Column with the same getter and setter shape.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LICOM3() As String
            Get
                Try 
                    ' Any InvalidCastException from this cast is reported with the DBNull message,
                    ' even when the stored value has some other non-convertible type.
                    Return CType(Me(Me.tablepUneUraTV19.LICOM3Column),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("La valeur pour la colonne 'LICOM3' dans la table 'pUneUraTV19' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepUneUraTV19.LICOM3Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' COEST1 is bound to COEST1Column; the COES properties that follow each use their own
        ''' column the same way.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COEST1() As String
            Get
                Try 
                    Return CType(Me(Me.tablepUneUraTV19.COEST1Column),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("La valeur pour la colonne 'COEST1' dans la table 'pUneUraTV19' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepUneUraTV19.COEST1Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' COESTL is bound to COESTLColumn.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COESTL() As String
            Get
                Try 
                    ' Example: if COESTL holds a string, the getter returns that string as is;
                    ' only a DBNull cell goes to the Catch.
                    Return CType(Me(Me.tablepUneUraTV19.COESTLColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("La valeur pour la colonne 'COESTL' dans la table 'pUneUraTV19' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepUneUraTV19.COESTLColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' COESAD is bound to COESADColumn.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COESAD() As String
            Get
                Try 
                    Return CType(Me(Me.tablepUneUraTV19.COESADColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("La valeur pour la colonne 'COESAD' dans la table 'pUneUraTV19' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepUneUraTV19.COESADColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' COESAF is bound to COESAFColumn; reading it has no effect on COESAD, since each getter
        ''' reads one cell.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COESAF() As String
            Get
                Try 
                    Return CType(Me(Me.tablepUneUraTV19.COESAFColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("La valeur pour la colonne 'COESAF' dans la table 'pUneUraTV19' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepUneUraTV19.COESAFColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' HEOEE1 starts a group of twenty string properties, HEOEE1 to HEOEV4, each bound to the
        ''' column of the same name plus Column and built the same way as the ones above.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HEOEE1() As String
            Get
                Try 
                    ' The cast needs the cell to hold a string or a value convertible to one; a
                    ' DBNull cell leads to the wrapped exception.
                    Return CType(Me(Me.tablepUneUraTV19.HEOEE1Column),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("La valeur pour la colonne 'HEOEE1' dans la table 'pUneUraTV19' est DBNull.", e)
                End Try
            End Get
            Set
                ' Setting one property of the group writes only its own cell, so updating all four
                ' HEOEE values takes four separate assignments.
                Me(Me.tablepUneUraTV19.HEOEE1Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' HEOEE2 is bound to HEOEE2Column.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HEOEE2() As String
            Get
                Try 
                    Return CType(Me(Me.tablepUneUraTV19.HEOEE2Column),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("La valeur pour la colonne 'HEOEE2' dans la table 'pUneUraTV19' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepUneUraTV19.HEOEE2Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' HEOEE3 is bound to HEOEE3Column.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HEOEE3() As String
            Get
                Try 
                    Return CType(Me(Me.tablepUneUraTV19.HEOEE3Column),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("La valeur pour la colonne 'HEOEE3' dans la table 'pUneUraTV19' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepUneUraTV19.HEOEE3Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' HEOEE4 is bound to HEOEE4Column.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HEOEE4() As String
            Get
                Try 
                    Return CType(Me(Me.tablepUneUraTV19.HEOEE4Column),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("La valeur pour la colonne 'HEOEE4' dans la table 'pUneUraTV19' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepUneUraTV19.HEOEE4Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' HEOEJ1 is bound to HEOEJ1Column and opens the J set of the group.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HEOEJ1() As String
            Get
                Try 
                    Return CType(Me(Me.tablepUneUraTV19.HEOEJ1Column),String)
                Catch e As InvalidCastException
                    ' The message text names HEOEJ1, so the column reported in an error always
                    ' matches the property that was read.
                    Throw New StrongTypingException("La valeur pour la colonne 'HEOEJ1' dans la table 'pUneUraTV19' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepUneUraTV19.HEOEJ1Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' HEOEJ2 is bound to HEOEJ2Column.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HEOEJ2() As String
            Get
                Try 
                    Return CType(Me(Me.tablepUneUraTV19.HEOEJ2Column),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("La valeur pour la colonne 'HEOEJ2' dans la table 'pUneUraTV19' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepUneUraTV19.HEOEJ2Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' HEOEJ3 is bound to HEOEJ3Column.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HEOEJ3() As String
            Get
                Try 
                    Return CType(Me(Me.tablepUneUraTV19.HEOEJ3Column),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("La valeur pour la colonne 'HEOEJ3' dans la table 'pUneUraTV19' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepUneUraTV19.HEOEJ3Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' HEOEJ4 is bound to HEOEJ4Column.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HEOEJ4() As String
            Get
                Try 
                    Return CType(Me(Me.tablepUneUraTV19.HEOEJ4Column),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("La valeur pour la colonne 'HEOEJ4' dans la table 'pUneUraTV19' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepUneUraTV19.HEOEJ4Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' HEOEL1 is bound to HEOEL1Column and opens the L set.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HEOEL1() As String
            Get
                Try 
                    Return CType(Me(Me.tablepUneUraTV19.HEOEL1Column),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("La valeur pour la colonne 'HEOEL1' dans la table 'pUneUraTV19' est DBNull.", e)
                End Try
            End Get
            Set
                ' The write can raise from the indexer, for example when the row has been deleted
                ' or the value breaks a column constraint.
                Me(Me.tablepUneUraTV19.HEOEL1Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' HEOEL2 is bound to HEOEL2Column.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HEOEL2() As String
            Get
                Try 
                    Return CType(Me(Me.tablepUneUraTV19.HEOEL2Column),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("La valeur pour la colonne 'HEOEL2' dans la table 'pUneUraTV19' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepUneUraTV19.HEOEL2Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' HEOEL3 is bound to HEOEL3Column.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HEOEL3() As String
            Get
                Try 
                    Return CType(Me(Me.tablepUneUraTV19.HEOEL3Column),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("La valeur pour la colonne 'HEOEL3' dans la table 'pUneUraTV19' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepUneUraTV19.HEOEL3Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' HEOEL4 is bound to HEOEL4Column.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HEOEL4() As String
            Get
                Try 
                    Return CType(Me(Me.tablepUneUraTV19.HEOEL4Column),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("La valeur pour la colonne 'HEOEL4' dans la table 'pUneUraTV19' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepUneUraTV19.HEOEL4Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' HEOEM1 is bound to HEOEM1Column and opens the M set.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HEOEM1() As String
            Get
                Try 
                    Return CType(Me(Me.tablepUneUraTV19.HEOEM1Column),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("La valeur pour la colonne 'HEOEM1' dans la table 'pUneUraTV19' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepUneUraTV19.HEOEM1Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' HEOEM2 is bound to HEOEM2Column.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HEOEM2() As String
            Get
                Try 
                    Return CType(Me(Me.tablepUneUraTV19.HEOEM2Column),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("La valeur pour la colonne 'HEOEM2' dans la table 'pUneUraTV19' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepUneUraTV19.HEOEM2Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' HEOEM3 is bound to HEOEM3Column.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HEOEM3() As String
            Get
                Try 
                    Return CType(Me(Me.tablepUneUraTV19.HEOEM3Column),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("La valeur pour la colonne 'HEOEM3' dans la table 'pUneUraTV19' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepUneUraTV19.HEOEM3Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' HEOEM4 is bound to HEOEM4Column.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HEOEM4() As String
            Get
                Try 
                    Return CType(Me(Me.tablepUneUraTV19.HEOEM4Column),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("La valeur pour la colonne 'HEOEM4' dans la table 'pUneUraTV19' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepUneUraTV19.HEOEM4Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' HEOES1 is bound to HEOES1Column and opens the S set.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HEOES1() As String
            Get
                Try 
                    ' As with every getter here, a DBNull cell cannot be read through this
                    ' property and gives a StrongTypingException.
                    Return CType(Me(Me.tablepUneUraTV19.HEOES1Column),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("La valeur pour la colonne 'HEOES1' dans la table 'pUneUraTV19' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepUneUraTV19.HEOES1Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' HEOES2 is bound to HEOES2Column.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HEOES2() As String
            Get
                Try 
                    Return CType(Me(Me.tablepUneUraTV19.HEOES2Column),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("La valeur pour la colonne 'HEOES2' dans la table 'pUneUraTV19' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepUneUraTV19.HEOES2Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' HEOES3 is bound to HEOES3Column.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HEOES3() As String
            Get
                Try 
                    Return CType(Me(Me.tablepUneUraTV19.HEOES3Column),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("La valeur pour la colonne 'HEOES3' dans la table 'pUneUraTV19' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepUneUraTV19.HEOES3Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' HEOES4 is bound to HEOES4Column.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HEOES4() As String
            Get
                Try 
                    Return CType(Me(Me.tablepUneUraTV19.HEOES4Column),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("La valeur pour la colonne 'HEOES4' dans la table 'pUneUraTV19' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepUneUraTV19.HEOES4Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' HEOEV1 is bound to HEOEV1Column and opens the V set, the last of the HEOE group.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HEOEV1() As String
            Get
                Try 
                    Return CType(Me(Me.tablepUneUraTV19.HEOEV1Column),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("La valeur pour la colonne 'HEOEV1' dans la table 'pUneUraTV19' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepUneUraTV19.HEOEV1Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' HEOEV2 is bound to HEOEV2Column.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HEOEV2() As String
            Get
                Try 
                    Return CType(Me(Me.tablepUneUraTV19.HEOEV2Column),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("La valeur pour la colonne 'HEOEV2' dans la table 'pUneUraTV19' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepUneUraTV19.HEOEV2Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' HEOEV3 is bound to HEOEV3Column.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HEOEV3() As String
            Get
                Try 
                    Return CType(Me(Me.tablepUneUraTV19.HEOEV3Column),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("La valeur pour la colonne 'HEOEV3' dans la table 'pUneUraTV19' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepUneUraTV19.HEOEV3Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' HEOEV4 is bound to HEOEV4Column.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HEOEV4() As String
            Get
                Try 
                    Return CType(Me(Me.tablepUneUraTV19.HEOEV4Column),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("La valeur pour la colonne 'HEOEV4' dans la table 'pUneUraTV19' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepUneUraTV19.HEOEV4Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' COESDO is bound to COESDOColumn and is the last typed string property in this part of
        ''' the row class.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COESDO() As String
            Get
                Try 
                    Return CType(Me(Me.tablepUneUraTV19.COESDOColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("La valeur pour la colonne 'COESDO' dans la table 'pUneUraTV19' est DBNull.", e)
                End Try
            End Get
            Set
                ' After this assignment the cell is no longer DBNull unless the value itself is
                ' DBNull, so IsNull checks on this column change with the write.
                Me(Me.tablepUneUraTV19.COESDOColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The null checks that follow use DataRow.IsNull on the column, which reports whether the
        ''' cell holds DBNull, without casting and without throwing.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCOESNull() As Boolean
            ' Call this before reading the COES cell as a string, since a typed read of a DBNull
            ' cell throws.
            Return Me.IsNull(Me.tablepUneUraTV19.COESColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCOESNull()
            ' Convert.DBNull is DBNull.Value, so after this call IsCOESNull returns True until a
            ' new value is written.
            Me(Me.tablepUneUraTV19.COESColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCTCOESNull() As Boolean
            ' True when the CTCOES cell holds DBNull.
            Return Me.IsNull(Me.tablepUneUraTV19.CTCOESColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCTCOESNull()
            ' Clearing goes through the same indexer as a normal write, so column change events
            ' and the non-null constraint, if the column has one, still apply.
            Me(Me.tablepUneUraTV19.CTCOESColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCOESNHNull() As Boolean
            ' True when the COESNH cell holds DBNull.
            Return Me.IsNull(Me.tablepUneUraTV19.COESNHColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCOESNHNull()
            ' Example: SetCOESNHNull followed by IsCOESNHNull returns True.
            Me(Me.tablepUneUraTV19.COESNHColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCOESNFNull() As Boolean
            ' True when the COESNF cell holds DBNull.
            Return Me.IsNull(Me.tablepUneUraTV19.COESNFColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCOESNFNull()
            ' Stores DBNull in COESNF; reading that cell as a string then fails until it is set
            ' again.
            Me(Me.tablepUneUraTV19.COESNFColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLIESMLNull() As Boolean
            ' True when the LIESML cell holds DBNull.
            Return Me.IsNull(Me.tablepUneUraTV19.LIESMLColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLIESMLNull()
            ' Stores DBNull in LIESML through the row indexer.
            Me(Me.tablepUneUraTV19.LIESMLColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLIESMCNull() As Boolean
            ' Guard for the LIESMC property at the top: when this returns False, the getter's cast
            ' does not meet DBNull.
            Return Me.IsNull(Me.tablepUneUraTV19.LIESMCColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLIESMCNull()
            ' After this, reading the LIESMC property throws StrongTypingException until a string
            ' is assigned.
            Me(Me.tablepUneUraTV19.LIESMCColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLICOADNull() As Boolean
            ' Guard for the LICOAD property: check it first whenever the cell may be empty.
            Return Me.IsNull(Me.tablepUneUraTV19.LICOADColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLICOADNull()
            ' Clears LICOAD to DBNull; assigning LICOAD again restores a readable value.
            Me(Me.tablepUneUraTV19.LICOADColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLIVOIENull() As Boolean
            ' Guard for the LIVOIE property, with the same rule as the other checks.
            Return Me.IsNull(Me.tablepUneUraTV19.LIVOIEColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLIVOIENull()
            ' Clears LIVOIE to DBNull, after which IsLIVOIENull returns True and the LIVOIE getter
            ' throws.
            Me(Me.tablepUneUraTV19.LIVOIEColumn) = System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
