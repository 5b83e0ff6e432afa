Option Strict Off
Option Explicit On

Partial Public Class quatanexDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblPatientenRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblPatienten As tblPatientenDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property pat_kstid() As Integer
            Get
                Return CType(Me(Me.tabletblPatienten.pat_kstidColumn),Integer)
            End Get
            Set
                Me(Me.tabletblPatienten.pat_kstidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property patIstWeiblich() As Boolean
            Get
                Return CType(Me(Me.tabletblPatienten.patIstWeiblichColumn),Boolean)
            End Get
            Set
                Me(Me.tabletblPatienten.patIstWeiblichColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property patGeburtstag() As Date
            Get
                Return CType(Me(Me.tabletblPatienten.patGeburtstagColumn),Date)
            End Get
            Set
                Me(Me.tabletblPatienten.patGeburtstagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property patErstkontakt() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblPatienten.patErstkontaktColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte patErstkontakt in Tabelle tblPatienten ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPatienten.patErstkontaktColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property patInsertUser() As String
            Get
                Return CType(Me(Me.tabletblPatienten.patInsertUserColumn),String)
            End Get
            Set
                Me(Me.tabletblPatienten.patInsertUserColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property patInsertDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblPatienten.patInsertDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte patInsertDate in Tabelle tblPatienten ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPatienten.patInsertDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property patKommentar() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblPatienten.patKommentarColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte patKommentar in Tabelle tblPatienten ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPatienten.patKommentarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property patAbgerechnet() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblPatienten.patAbgerechnetColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte patAbgerechnet in Tabelle tblPatienten ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPatienten.patAbgerechnetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property pat_mitid() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblPatienten.pat_mitidColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte pat_mitid in Tabelle tblPatienten ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPatienten.pat_mitidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property patErstKontaktKH() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblPatienten.patErstKontaktKHColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte patErstKontaktKH in Tabelle tblPatienten ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPatienten.patErstKontaktKHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property pataktiv() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblPatienten.pataktivColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte pataktiv in Tabelle tblPatienten ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPatienten.pataktivColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property patVersichertennummer() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblPatienten.patVersichertennummerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte patVersichertennummer in Tabelle tblPatienten ist DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPatienten.patVersichertennummerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property patSterbedatum() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblPatienten.patSterbedatumColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte patSterbedatum in Tabelle tblPatienten ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPatienten.patSterbedatumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property pat_peridMomentan() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblPatienten.pat_peridMomentanColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte pat_peridMomentan in Tabelle tblPatienten ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPatienten.pat_peridMomentanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property patSterbeKommentar() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblPatienten.patSterbeKommentarColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte patSterbeKommentar in Tabelle tblPatienten ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPatienten.patSterbeKommentarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property pat_stoid() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblPatienten.pat_stoidColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte pat_stoid in Tabelle tblPatienten ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPatienten.pat_stoidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property pat_vmaidVV() As Integer
            Get
                Return CType(Me(Me.tabletblPatienten.pat_vmaidVVColumn),Integer)
            End Get
            Set
                Me(Me.tabletblPatienten.pat_vmaidVVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property pat_vmaidPV() As Integer
            Get
                Return CType(Me(Me.tabletblPatienten.pat_vmaidPVColumn),Integer)
            End Get
            Set
                Me(Me.tabletblPatienten.pat_vmaidPVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property patMigrationshintergrund() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblPatienten.patMigrationshintergrundColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte patMigrationshintergrund in Tabelle tblPatienten ist DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPatienten.patMigrationshintergrundColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property patBemDeckblatt() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblPatienten.patBemDeckblattColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte patBemDeckblatt in Tabelle tblPatienten ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPatienten.patBemDeckblattColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property patSterbeangaben() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblPatienten.patSterbeangabenColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte patSterbeangaben in Tabelle tblPatienten ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPatienten.patSterbeangabenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property patSterbeOrtNachWunsch() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblPatienten.patSterbeOrtNachWunschColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte patSterbeOrtNachWunsch in Tabelle tblPatienten ist DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPatienten.patSterbeOrtNachWunschColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property pat_gleid() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblPatienten.pat_gleidColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte pat_gleid in Tabelle tblPatienten ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPatienten.pat_gleidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property patZuzahlungsBefreit() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblPatienten.patZuzahlungsBefreitColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte patZuzahlungsBefreit in Tabelle tblPatienten ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPatienten.patZuzahlungsBefreitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property pat_vinid() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblPatienten.pat_vinidColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte pat_vinid in Tabelle tblPatienten ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPatienten.pat_vinidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property patEinnahmeZeiten() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblPatienten.patEinnahmeZeitenColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte patEinnahmeZeiten in Tabelle tblPatienten ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPatienten.patEinnahmeZeitenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property patAllergien() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblPatienten.patAllergienColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte patAllergien in Tabelle tblPatienten ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPatienten.patAllergienColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property patAbgerechnetAm() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblPatienten.patAbgerechnetAmColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte patAbgerechnetAm in Tabelle tblPatienten ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPatienten.patAbgerechnetAmColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property patZuListen() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblPatienten.patZuListenColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte patZuListen in Tabelle tblPatienten ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPatienten.patZuListenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tblpersonenRowByFK_tblPatienten_tblpersonen() As tblpersonenRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_tblPatienten_tblpersonen")),tblpersonenRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_tblPatienten_tblpersonen"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tblpersonenRowByFK_tblPatienten_tblPersonen_Momentan() As tblpersonenRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_tblPatienten_tblPersonen_Momentan")),tblpersonenRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_tblPatienten_tblPersonen_Momentan"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tblMitarbeiterRow() As tblMitarbeiterRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_tblPatienten_tblMitarbeiter")),tblMitarbeiterRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_tblPatienten_tblMitarbeiter"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IspatErstkontaktNull() As Boolean
            Return Me.IsNull(Me.tabletblPatienten.patErstkontaktColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetpatErstkontaktNull()
            Me(Me.tabletblPatienten.patErstkontaktColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IspatInsertDateNull() As Boolean
            Return Me.IsNull(Me.tabletblPatienten.patInsertDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetpatInsertDateNull()
            Me(Me.tabletblPatienten.patInsertDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IspatKommentarNull() As Boolean
            Return Me.IsNull(Me.tabletblPatienten.patKommentarColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetpatKommentarNull()
            Me(Me.tabletblPatienten.patKommentarColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IspatAbgerechnetNull() As Boolean
            Return Me.IsNull(Me.tabletblPatienten.patAbgerechnetColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetpatAbgerechnetNull()
            Me(Me.tabletblPatienten.patAbgerechnetColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ispat_mitidNull() As Boolean
            Return Me.IsNull(Me.tabletblPatienten.pat_mitidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setpat_mitidNull()
            Me(Me.tabletblPatienten.pat_mitidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IspatErstKontaktKHNull() As Boolean
            Return Me.IsNull(Me.tabletblPatienten.patErstKontaktKHColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetpatErstKontaktKHNull()
            Me(Me.tabletblPatienten.patErstKontaktKHColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IspataktivNull() As Boolean
            Return Me.IsNull(Me.tabletblPatienten.pataktivColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetpataktivNull()
            Me(Me.tabletblPatienten.pataktivColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IspatVersichertennummerNull() As Boolean
            Return Me.IsNull(Me.tabletblPatienten.patVersichertennummerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetpatVersichertennummerNull()
            Me(Me.tabletblPatienten.patVersichertennummerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IspatSterbedatumNull() As Boolean
            Return Me.IsNull(Me.tabletblPatienten.patSterbedatumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetpatSterbedatumNull()
            Me(Me.tabletblPatienten.patSterbedatumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ispat_peridMomentanNull() As Boolean
            Return Me.IsNull(Me.tabletblPatienten.pat_peridMomentanColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setpat_peridMomentanNull()
            Me(Me.tabletblPatienten.pat_peridMomentanColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
