Option Strict Off
Option Explicit On

Partial Public Class pointageDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ventesRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Cached typed table that every accessor below reads its column objects from. It must be
        ''' assigned before any property or null helper is used, or each access fails with a
        ''' NullReferenceException.
        ''' </summary>
        Private tableventes As ventesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property index() As Integer
            Get
                ' This getter has no Try, unlike the other getters. A DBNull in the index column
                ' therefore surfaces as a bare InvalidCastException rather than a
                ' StrongTypingException, and there is no IsindexNull to test first.
                Return CType(Me(Me.tableventes.indexColumn),Integer)
            End Get
            Set
                ' Writing through the DataRow indexer raises the table's column-changing and
                ' column-changed events and checks the value against the column before storing it.
                ' On a deleted row it throws instead of storing.
                Me(Me.tableventes.indexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property codebarre() As String
            Get
                ' CType from DBNull to String throws InvalidCastException. The Try turns that into
                ' a StrongTypingException naming the column and table. Call IscodebarreNull first
                ' when a missing barcode is expected rather than exceptional.
                Try 
                    Return CType(Me(Me.tableventes.codebarreColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' The message blames DBNull for any InvalidCastException, so a stored value of
                    ' an unconvertible type is also reported as DBNull.
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'codebarre' dans la table 'ventes' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableventes.codebarreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property datevente() As Date
            Get
                Try 
                    ' Date has no null state, so a missing sale date cannot be returned as a
                    ' default. It always throws here, and IsdateventeNull is the only way to
                    ' detect it without an exception.
                    Return CType(Me(Me.tableventes.dateventeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'datevente' dans la table 'ventes' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableventes.dateventeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property quantite() As Integer
            Get
                Try 
                    ' Integer cannot hold DBNull, so a missing quantity throws instead of reading
                    ' as zero. A zero quantity and a missing one stay distinct only through
                    ' IsquantiteNull.
                    Return CType(Me(Me.tableventes.quantiteColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'quantite' dans la table 'ventes' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableventes.quantiteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property export() As Byte
            Get
                Try 
                    ' If the column stores a wider number outside 0 to 255, the conversion throws
                    ' OverflowException. That exception is not an InvalidCastException, so it
                    ' passes through the Catch unwrapped.
                    Return CType(Me(Me.tableventes.exportColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'export' dans la table 'ventes' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableventes.exportColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property caisse() As Integer
            Get
                Try 
                    ' The till number follows the same rule as quantity: a missing value throws,
                    ' it is never read as 0.
                    Return CType(Me(Me.tableventes.caisseColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'caisse' dans la table 'ventes' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableventes.caisseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PV_TTC() As Decimal
            Get
                Try 
                    ' Decimal has no null state either. A loop that totals PV_TTC over rows must
                    ' skip rows where IsPV_TTCNull is true, or a single missing price aborts the
                    ' whole total.
                    Return CType(Me(Me.tableventes.PV_TTCColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'PV_TTC' dans la table 'ventes' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableventes.PV_TTCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IscodebarreNull() As Boolean
            ' True only when the stored value is DBNull. Any stored string, whatever its content,
            ' counts as present.
            Return Me.IsNull(Me.tableventes.codebarreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetcodebarreNull()
            ' Stores DBNull so the getter throws from now on. If the column disallows nulls, the
            ' assignment throws NoNullAllowedException and the old value stays.
            Me(Me.tableventes.codebarreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsdateventeNull() As Boolean
            Return Me.IsNull(Me.tableventes.dateventeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetdateventeNull()
            ' After this call, datevente throws StrongTypingException until a new date is
            ' assigned.
            Me(Me.tableventes.dateventeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsquantiteNull() As Boolean
            Return Me.IsNull(Me.tableventes.quantiteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetquantiteNull()
            Me(Me.tableventes.quantiteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsexportNull() As Boolean
            Return Me.IsNull(Me.tableventes.exportColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetexportNull()
            ' Clearing export makes the export getter throw; it does not reset the flag to 0.
            Me(Me.tableventes.exportColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IscaisseNull() As Boolean
            Return Me.IsNull(Me.tableventes.caisseColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetcaisseNull()
            Me(Me.tableventes.caisseColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPV_TTCNull() As Boolean
            Return Me.IsNull(Me.tableventes.PV_TTCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPV_TTCNull()
            ' After this call, PV_TTC throws until a new price is assigned, so any totals over
            ' this row must check IsPV_TTCNull.
            Me(Me.tableventes.PV_TTCColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class referenceRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed table this row belongs to, captured once in the constructor so each accessor
        ''' avoids recasting Me.Table.
        ''' </summary>
        Private tablereference As referenceDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' The base constructor must run first, because Me.Table is only available once the
            ' DataRow has been built from the builder.
            MyBase.New(rb)
            ' The cast throws InvalidCastException if the builder belongs to a table of another
            ' type. Friend keeps construction inside this assembly, where the typed table creates
            ' its rows.
            Me.tablereference = CType(Me.Table,referenceDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property reference() As String
            Get
                Try 
                    ' The reference text is the only column of this row. A DBNull here is reported
                    ' as a StrongTypingException, not an InvalidCastException.
                    Return CType(Me(Me.tablereference.referenceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'reference' dans la table 'reference' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablereference.referenceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsreferenceNull() As Boolean
            ' Test this before reading reference when rows may come back without a value.
            Return Me.IsNull(Me.tablereference.referenceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetreferenceNull()
            Me(Me.tablereference.referenceColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tailleRow
        Inherits Global.System.Data.DataRow
        
        Private tabletaille As tailleDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Same pattern as referenceRow: the cast fails with InvalidCastException unless the
            ' row was built for a tailleDataTable.
            Me.tabletaille = CType(Me.Table,tailleDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property taille() As String
            Get
                Try 
                    ' The size is returned as text, and a DBNull size throws
                    ' StrongTypingException.
                    Return CType(Me(Me.tabletaille.tailleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'taille' dans la table 'taille' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletaille.tailleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IstailleNull() As Boolean
            Return Me.IsNull(Me.tabletaille.tailleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SettailleNull()
            Me(Me.tabletaille.tailleColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class couleurRow
        Inherits Global.System.Data.DataRow
        
        Private tablecouleur As couleurDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The cast fails with InvalidCastException unless the row was built for a
            ' couleurDataTable.
            Me.tablecouleur = CType(Me.Table,couleurDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property couleur() As String
            Get
                Try 
                    ' The colour is returned as text, and a DBNull colour throws
                    ' StrongTypingException.
                    Return CType(Me(Me.tablecouleur.couleurColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'couleur' dans la table 'couleur' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecouleur.couleurColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IscouleurNull() As Boolean
            Return Me.IsNull(Me.tablecouleur.couleurColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetcouleurNull()
            Me(Me.tablecouleur.couleurColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class ventescompletesRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' The table for full sales lines, holding sale fields together with reference,
        ''' description, size and colour. Every accessor below reads its columns from it.
        ''' </summary>
        Private tableventescompletes As ventescompletesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The cast fails with InvalidCastException unless the row was built for a
            ' ventescompletesDataTable.
            Me.tableventescompletes = CType(Me.Table,ventescompletesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property codebarre() As String
            Get
                Try 
                    Return CType(Me(Me.tableventescompletes.codebarreColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' The two literals join into one message worded like the ventes one; the split
                    ' only shortens the line.
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'codebarre' dans la table 'ventescompletes' est DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableventescompletes.codebarreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property datevente() As Date
            Get
                Try 
                    ' Each column of a full sales line is null-checked on its own. A row can have
                    ' a date but no reference, or the reverse, and each getter throws
                    ' independently.
                    Return CType(Me(Me.tableventescompletes.dateventeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'datevente' dans la table 'ventescompletes' est DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableventescompletes.dateventeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property quantite() As Integer
            Get
                Try 
                    ' Same rule as in ventesRow: a missing quantity throws rather than reading as
                    ' zero.
                    Return CType(Me(Me.tableventescompletes.quantiteColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'quantite' dans la table 'ventescompletes' est DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableventescompletes.quantiteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PV_TTC() As Decimal
            Get
                Try 
                    ' Totals over full sales lines must test IsPV_TTCNull per row, exactly as for
                    ' ventes.
                    Return CType(Me(Me.tableventescompletes.PV_TTCColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'PV_TTC' dans la table 'ventescompletes' est DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableventescompletes.PV_TTCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property reference() As String
            Get
                Try 
                    ' Reference, description, size and colour each have their own Is...Null check.
                    ' Test the ones a report shows, since any one of them can be DBNull while the
                    ' sale fields are present.
                    Return CType(Me(Me.tableventescompletes.referenceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'reference' dans la table 'ventescompletes' est DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableventescompletes.referenceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property description() As String
            Get
                Try 
                    ' Description is returned as text, and a DBNull description throws
                    ' StrongTypingException.
                    Return CType(Me(Me.tableventescompletes.descriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'description' dans la table 'ventescompletes' est DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableventescompletes.descriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property taille() As String
            Get
                Try 
                    Return CType(Me(Me.tableventescompletes.tailleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'taille' dans la table 'ventescompletes' est DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableventescompletes.tailleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property couleur() As String
            Get
                Try 
                    Return CType(Me(Me.tableventescompletes.couleurColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'couleur' dans la table 'ventescompletes' est DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableventescompletes.couleurColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property index() As Integer
            Get
                ' As in ventesRow, index has no Try and no null helper, so a DBNull here throws a
                ' bare InvalidCastException.
                Return CType(Me(Me.tableventescompletes.indexColumn),Integer)
            End Get
            Set
                Me(Me.tableventescompletes.indexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property export() As Byte
            Get
                Try 
                    ' A stored number outside 0 to 255 raises OverflowException, which this Catch
                    ' does not wrap.
                    Return CType(Me(Me.tableventescompletes.exportColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'export' dans la table 'ventescompletes' est DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableventescompletes.exportColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IscodebarreNull() As Boolean
            ' True only for DBNull, read through the cached column object of this table.
            Return Me.IsNull(Me.tableventescompletes.codebarreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetcodebarreNull()
            ' Throws NoNullAllowedException if the column disallows nulls; otherwise codebarre
            ' throws on the next read.
            Me(Me.tableventescompletes.codebarreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsdateventeNull() As Boolean
            Return Me.IsNull(Me.tableventescompletes.dateventeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetdateventeNull()
            Me(Me.tableventescompletes.dateventeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsquantiteNull() As Boolean
            Return Me.IsNull(Me.tableventescompletes.quantiteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetquantiteNull()
            Me(Me.tableventescompletes.quantiteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPV_TTCNull() As Boolean
            Return Me.IsNull(Me.tableventescompletes.PV_TTCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPV_TTCNull()
            Me(Me.tableventescompletes.PV_TTCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsreferenceNull() As Boolean
            ' Reference is checked separately from the sale fields, because a full sales line can
            ' carry a sale without product details.
            Return Me.IsNull(Me.tableventescompletes.referenceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetreferenceNull()
            Me(Me.tableventescompletes.referenceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsdescriptionNull() As Boolean
            Return Me.IsNull(Me.tableventescompletes.descriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetdescriptionNull()
            ' After this call, description throws StrongTypingException until a new value is set.
            Me(Me.tableventescompletes.descriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IstailleNull() As Boolean
            Return Me.IsNull(Me.tableventescompletes.tailleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SettailleNull()
            Me(Me.tableventescompletes.tailleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IscouleurNull() As Boolean
            Return Me.IsNull(Me.tableventescompletes.couleurColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetcouleurNull()
            Me(Me.tableventescompletes.couleurColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsexportNull() As Boolean
            Return Me.IsNull(Me.tableventescompletes.exportColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetexportNull()
            ' Clearing export makes its getter throw rather than return 0.
            Me(Me.tableventescompletes.exportColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class produitscompletsRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' The table for full product lines, holding reference, description and cab columns.
        ''' </summary>
        Private tableproduitscomplets As produitscompletsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The cast fails with InvalidCastException unless the row was built for a
            ' produitscompletsDataTable.
            Me.tableproduitscomplets = CType(Me.Table,produitscompletsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property reference() As String
            Get
                Try 
                    ' A DBNull reference is reported as a StrongTypingException naming
                    ' produitscomplets.
                    Return CType(Me(Me.tableproduitscomplets.referenceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'reference' dans la table 'produitscomplets' est DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproduitscomplets.referenceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property description() As String
            Get
                Try 
                    ' Description can be DBNull independently of reference, and reading it then
                    ' throws StrongTypingException.
                    Return CType(Me(Me.tableproduitscomplets.descriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'description' dans la table 'produitscomplets' est D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproduitscomplets.descriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cab() As String
            Get
                ' cab has no Try and no IscabNull or SetcabNull in this class. A DBNull here
                ' throws a bare InvalidCastException, so callers cannot test for it through this
                ' row.
                Return CType(Me(Me.tableproduitscomplets.cabColumn),String)
            End Get
            Set
                ' The value goes straight into the column, and the column's own type and null
                ' rules decide whether it is accepted.
                Me(Me.tableproduitscomplets.cabColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
