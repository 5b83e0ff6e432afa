Option Strict Off
Option Explicit On

Partial Public Class quatanexDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblPatientenRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IspatSterbeKommentarNull() As Boolean
            Return Me.IsNull(Me.tabletblPatienten.patSterbeKommentarColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetpatSterbeKommentarNull()
            Me(Me.tabletblPatienten.patSterbeKommentarColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ispat_stoidNull() As Boolean
            Return Me.IsNull(Me.tabletblPatienten.pat_stoidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setpat_stoidNull()
            Me(Me.tabletblPatienten.pat_stoidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IspatMigrationshintergrundNull() As Boolean
            Return Me.IsNull(Me.tabletblPatienten.patMigrationshintergrundColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetpatMigrationshintergrundNull()
            Me(Me.tabletblPatienten.patMigrationshintergrundColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IspatBemDeckblattNull() As Boolean
            Return Me.IsNull(Me.tabletblPatienten.patBemDeckblattColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetpatBemDeckblattNull()
            Me(Me.tabletblPatienten.patBemDeckblattColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IspatSterbeangabenNull() As Boolean
            Return Me.IsNull(Me.tabletblPatienten.patSterbeangabenColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetpatSterbeangabenNull()
            Me(Me.tabletblPatienten.patSterbeangabenColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IspatSterbeOrtNachWunschNull() As Boolean
            Return Me.IsNull(Me.tabletblPatienten.patSterbeOrtNachWunschColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetpatSterbeOrtNachWunschNull()
            Me(Me.tabletblPatienten.patSterbeOrtNachWunschColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ispat_gleidNull() As Boolean
            Return Me.IsNull(Me.tabletblPatienten.pat_gleidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setpat_gleidNull()
            Me(Me.tabletblPatienten.pat_gleidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IspatZuzahlungsBefreitNull() As Boolean
            Return Me.IsNull(Me.tabletblPatienten.patZuzahlungsBefreitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetpatZuzahlungsBefreitNull()
            Me(Me.tabletblPatienten.patZuzahlungsBefreitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ispat_vinidNull() As Boolean
            Return Me.IsNull(Me.tabletblPatienten.pat_vinidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setpat_vinidNull()
            Me(Me.tabletblPatienten.pat_vinidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IspatEinnahmeZeitenNull() As Boolean
            Return Me.IsNull(Me.tabletblPatienten.patEinnahmeZeitenColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetpatEinnahmeZeitenNull()
            Me(Me.tabletblPatienten.patEinnahmeZeitenColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IspatAllergienNull() As Boolean
            Return Me.IsNull(Me.tabletblPatienten.patAllergienColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetpatAllergienNull()
            Me(Me.tabletblPatienten.patAllergienColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IspatAbgerechnetAmNull() As Boolean
            Return Me.IsNull(Me.tabletblPatienten.patAbgerechnetAmColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetpatAbgerechnetAmNull()
            Me(Me.tabletblPatienten.patAbgerechnetAmColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IspatZuListenNull() As Boolean
            Return Me.IsNull(Me.tabletblPatienten.patZuListenColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetpatZuListenNull()
            Me(Me.tabletblPatienten.patZuListenColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GettblAngehoerigeRows() As tblAngehoerigeRow()
            If (Me.Table.ChildRelations("FK_tblAngehoerige_tblPatienten") Is Nothing) Then
                Return New tblAngehoerigeRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_tblAngehoerige_tblPatienten")),tblAngehoerigeRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblpersonenRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblpersonen As tblpersonenDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblpersonen = CType(Me.Table,tblpersonenDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property perid() As Integer
            Get
                Return CType(Me(Me.tabletblpersonen.peridColumn),Integer)
            End Get
            Set
                Me(Me.tabletblpersonen.peridColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property perName1() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblpersonen.perName1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte perName1 in Tabelle tblpersonen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblpersonen.perName1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property perName2() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblpersonen.perName2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte perName2 in Tabelle tblpersonen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblpersonen.perName2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property pername3() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblpersonen.pername3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte pername3 in Tabelle tblpersonen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblpersonen.pername3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property perfirma1() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblpersonen.perfirma1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte perfirma1 in Tabelle tblpersonen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblpersonen.perfirma1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property perfirma2() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblpersonen.perfirma2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte perfirma2 in Tabelle tblpersonen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblpersonen.perfirma2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property perfirma3() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblpersonen.perfirma3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte perfirma3 in Tabelle tblpersonen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblpersonen.perfirma3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property perplz() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblpersonen.perplzColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte perplz in Tabelle tblpersonen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblpersonen.perplzColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property perplz_pf() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblpersonen.perplz_pfColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte perplz_pf in Tabelle tblpersonen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblpersonen.perplz_pfColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property perstr() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblpersonen.perstrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte perstr in Tabelle tblpersonen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblpersonen.perstrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property peradresszusatz() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblpersonen.peradresszusatzColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte peradresszusatz in Tabelle tblpersonen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblpersonen.peradresszusatzColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property perpostfach() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblpersonen.perpostfachColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte perpostfach in Tabelle tblpersonen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblpersonen.perpostfachColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property perort() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblpersonen.perortColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte perort in Tabelle tblpersonen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblpersonen.perortColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property persprache() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblpersonen.perspracheColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte persprache in Tabelle tblpersonen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblpersonen.perspracheColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property per_lndid() As Integer
            Get
                Return CType(Me(Me.tabletblpersonen.per_lndidColumn),Integer)
            End Get
            Set
                Me(Me.tabletblpersonen.per_lndidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property per_adaid() As Integer
            Get
                Return CType(Me(Me.tabletblpersonen.per_adaidColumn),Integer)
            End Get
            Set
                Me(Me.tabletblpersonen.per_adaidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property perabteilung() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblpersonen.perabteilungColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte perabteilung in Tabelle tblpersonen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblpersonen.perabteilungColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property per_anrid() As Integer
            Get
                Return CType(Me(Me.tabletblpersonen.per_anridColumn),Integer)
            End Get
            Set
                Me(Me.tabletblpersonen.per_anridColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property per_titid() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblpersonen.per_titidColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte per_titid in Tabelle tblpersonen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblpersonen.per_titidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property perkommentar() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblpersonen.perkommentarColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte perkommentar in Tabelle tblpersonen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblpersonen.perkommentarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property permoddate() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblpersonen.permoddateColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte permoddate in Tabelle tblpersonen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblpersonen.permoddateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property perinsertdate() As Date
            Get
                Return CType(Me(Me.tabletblpersonen.perinsertdateColumn),Date)
            End Get
            Set
                Me(Me.tabletblpersonen.perinsertdateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property perinsertuser() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblpersonen.perinsertuserColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte perinsertuser in Tabelle tblpersonen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblpersonen.perinsertuserColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property perKilometer() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblpersonen.perKilometerColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte perKilometer in Tabelle tblpersonen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblpersonen.perKilometerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property per_relid() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblpersonen.per_relidColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte per_relid in Tabelle tblpersonen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblpersonen.per_relidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property per_lndidHerkunft() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblpersonen.per_lndidHerkunftColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte per_lndidHerkunft in Tabelle tblpersonen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblpersonen.per_lndidHerkunftColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tblanredenRow() As tblanredenRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_tblpersonen_tblanreden")),tblanredenRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_tblpersonen_tblanreden"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tbllaenderRowByFK_tblpersonen_tbllaender() As tbllaenderRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_tblpersonen_tbllaender")),tbllaenderRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_tblpersonen_tbllaender"))
            End Set
        End Property
        
    End Class
    
End Class
