Option Strict Off
Option Explicit On

Partial Public Class quatanexDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblPatientenDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblPatientenRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property patErstkontaktColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpatErstkontakt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property patInsertUserColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpatInsertUser
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property patInsertDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpatInsertDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property patKommentarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpatKommentar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property patAbgerechnetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpatAbgerechnet
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property pat_mitidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpat_mitid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property patErstKontaktKHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpatErstKontaktKH
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property pataktivColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpataktiv
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property patVersichertennummerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpatVersichertennummer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property patSterbedatumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpatSterbedatum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property pat_peridMomentanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpat_peridMomentan
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property patSterbeKommentarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpatSterbeKommentar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property pat_stoidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpat_stoid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property pat_vmaidVVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpat_vmaidVV
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property pat_vmaidPVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpat_vmaidPV
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property patMigrationshintergrundColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpatMigrationshintergrund
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property patBemDeckblattColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpatBemDeckblatt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property patSterbeangabenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpatSterbeangaben
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property patSterbeOrtNachWunschColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpatSterbeOrtNachWunsch
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property pat_gleidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpat_gleid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property patZuzahlungsBefreitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpatZuzahlungsBefreit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property pat_vinidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpat_vinid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property patEinnahmeZeitenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpatEinnahmeZeiten
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property patAllergienColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpatAllergien
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property patAbgerechnetAmColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpatAbgerechnetAm
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property patZuListenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpatZuListen
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblPatientenRow
            Get
                Return CType(Me.Rows(index),tblPatientenRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblPatientenRowChanging As tblPatientenRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblPatientenRowChanged As tblPatientenRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblPatientenRowDeleting As tblPatientenRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblPatientenRowDeleted As tblPatientenRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddtblPatientenRow(ByVal row As tblPatientenRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddtblPatientenRow( _
                    ByVal patNummer As String,  _
                    ByVal parenttblpersonenRowByFK_tblPatienten_tblpersonen As tblpersonenRow,  _
                    ByVal pat_gkvid As Integer,  _
                    ByVal pat_kstid As Integer,  _
                    ByVal patIstWeiblich As Boolean,  _
                    ByVal patGeburtstag As Date,  _
                    ByVal patErstkontakt As Date,  _
                    ByVal patInsertUser As String,  _
                    ByVal patInsertDate As Date,  _
                    ByVal patKommentar As String,  _
                    ByVal patAbgerechnet As Boolean,  _
                    ByVal parenttblMitarbeiterRowByFK_tblPatienten_tblMitarbeiter As tblMitarbeiterRow,  _
                    ByVal patErstKontaktKH As Boolean,  _
                    ByVal pataktiv As Boolean,  _
                    ByVal patVersichertennummer As String,  _
                    ByVal patSterbedatum As Date,  _
                    ByVal parenttblpersonenRowByFK_tblPatienten_tblPersonen_Momentan As tblpersonenRow,  _
                    ByVal patSterbeKommentar As String,  _
                    ByVal pat_stoid As Integer,  _
                    ByVal pat_vmaidVV As Integer,  _
                    ByVal pat_vmaidPV As Integer,  _
                    ByVal patMigrationshintergrund As Boolean,  _
                    ByVal patBemDeckblatt As String,  _
                    ByVal patSterbeangaben As String,  _
                    ByVal patSterbeOrtNachWunsch As Boolean,  _
                    ByVal pat_gleid As Integer,  _
                    ByVal patZuzahlungsBefreit As Boolean,  _
                    ByVal pat_vinid As Integer,  _
                    ByVal patEinnahmeZeiten As String,  _
                    ByVal patAllergien As String,  _
                    ByVal patAbgerechnetAm As Date,  _
                    ByVal patZuListen As Boolean) As tblPatientenRow
            Dim rowtblPatientenRow As tblPatientenRow = CType(Me.NewRow,tblPatientenRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, patNummer, Nothing, pat_gkvid, pat_kstid, patIstWeiblich, patGeburtstag, patErstkontakt, patInsertUser, patInsertDate, patKommentar, patAbgerechnet, Nothing, patErstKontaktKH, pataktiv, patVersichertennummer, patSterbedatum, Nothing, patSterbeKommentar, pat_stoid, pat_vmaidVV, pat_vmaidPV, patMigrationshintergrund, patBemDeckblatt, patSterbeangaben, patSterbeOrtNachWunsch, pat_gleid, patZuzahlungsBefreit, pat_vinid, patEinnahmeZeiten, patAllergien, patAbgerechnetAm, patZuListen}
            If (Not (parenttblpersonenRowByFK_tblPatienten_tblpersonen) Is Nothing) Then
                columnValuesArray(2) = parenttblpersonenRowByFK_tblPatienten_tblpersonen(0)
            End If
            If (Not (parenttblMitarbeiterRowByFK_tblPatienten_tblMitarbeiter) Is Nothing) Then
                columnValuesArray(12) = parenttblMitarbeiterRowByFK_tblPatienten_tblMitarbeiter(0)
            End If
            If (Not (parenttblpersonenRowByFK_tblPatienten_tblPersonen_Momentan) Is Nothing) Then
                columnValuesArray(17) = parenttblpersonenRowByFK_tblPatienten_tblPersonen_Momentan(0)
            End If
            rowtblPatientenRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblPatientenRow)
            Return rowtblPatientenRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindBypatid(ByVal patid As Integer) As tblPatientenRow
            Return CType(Me.Rows.Find(New Object() {patid}),tblPatientenRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblPatientenDataTable = CType(MyBase.Clone,tblPatientenDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblPatientenDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnpatid = MyBase.Columns("patid")
            Me.columnpatNummer = MyBase.Columns("patNummer")
            Me.columnpat_perid = MyBase.Columns("pat_perid")
            Me.columnpat_gkvid = MyBase.Columns("pat_gkvid")
            Me.columnpat_kstid = MyBase.Columns("pat_kstid")
            Me.columnpatIstWeiblich = MyBase.Columns("patIstWeiblich")
            Me.columnpatGeburtstag = MyBase.Columns("patGeburtstag")
            Me.columnpatErstkontakt = MyBase.Columns("patErstkontakt")
            Me.columnpatInsertUser = MyBase.Columns("patInsertUser")
            Me.columnpatInsertDate = MyBase.Columns("patInsertDate")
            Me.columnpatKommentar = MyBase.Columns("patKommentar")
            Me.columnpatAbgerechnet = MyBase.Columns("patAbgerechnet")
            Me.columnpat_mitid = MyBase.Columns("pat_mitid")
            Me.columnpatErstKontaktKH = MyBase.Columns("patErstKontaktKH")
            Me.columnpataktiv = MyBase.Columns("pataktiv")
            Me.columnpatVersichertennummer = MyBase.Columns("patVersichertennummer")
            Me.columnpatSterbedatum = MyBase.Columns("patSterbedatum")
            Me.columnpat_peridMomentan = MyBase.Columns("pat_peridMomentan")
            Me.columnpatSterbeKommentar = MyBase.Columns("patSterbeKommentar")
            Me.columnpat_stoid = MyBase.Columns("pat_stoid")
            Me.columnpat_vmaidVV = MyBase.Columns("pat_vmaidVV")
            Me.columnpat_vmaidPV = MyBase.Columns("pat_vmaidPV")
            Me.columnpatMigrationshintergrund = MyBase.Columns("patMigrationshintergrund")
            Me.columnpatBemDeckblatt = MyBase.Columns("patBemDeckblatt")
            Me.columnpatSterbeangaben = MyBase.Columns("patSterbeangaben")
            Me.columnpatSterbeOrtNachWunsch = MyBase.Columns("patSterbeOrtNachWunsch")
            Me.columnpat_gleid = MyBase.Columns("pat_gleid")
            Me.columnpatZuzahlungsBefreit = MyBase.Columns("patZuzahlungsBefreit")
            Me.columnpat_vinid = MyBase.Columns("pat_vinid")
            Me.columnpatEinnahmeZeiten = MyBase.Columns("patEinnahmeZeiten")
            Me.columnpatAllergien = MyBase.Columns("patAllergien")
            Me.columnpatAbgerechnetAm = MyBase.Columns("patAbgerechnetAm")
            Me.columnpatZuListen = MyBase.Columns("patZuListen")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnpatid = New Global.System.Data.DataColumn("patid", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpatid)
            Me.columnpatNummer = New Global.System.Data.DataColumn("patNummer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpatNummer)
            Me.columnpat_perid = New Global.System.Data.DataColumn("pat_perid", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpat_perid)
            Me.columnpat_gkvid = New Global.System.Data.DataColumn("pat_gkvid", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpat_gkvid)
            Me.columnpat_kstid = New Global.System.Data.DataColumn("pat_kstid", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpat_kstid)
            Me.columnpatIstWeiblich = New Global.System.Data.DataColumn("patIstWeiblich", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpatIstWeiblich)
            Me.columnpatGeburtstag = New Global.System.Data.DataColumn("patGeburtstag", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpatGeburtstag)
            Me.columnpatErstkontakt = New Global.System.Data.DataColumn("patErstkontakt", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpatErstkontakt)
            Me.columnpatInsertUser = New Global.System.Data.DataColumn("patInsertUser", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpatInsertUser)
            Me.columnpatInsertDate = New Global.System.Data.DataColumn("patInsertDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpatInsertDate)
            Me.columnpatKommentar = New Global.System.Data.DataColumn("patKommentar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpatKommentar)
            Me.columnpatAbgerechnet = New Global.System.Data.DataColumn("patAbgerechnet", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpatAbgerechnet)
            Me.columnpat_mitid = New Global.System.Data.DataColumn("pat_mitid", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpat_mitid)
            Me.columnpatErstKontaktKH = New Global.System.Data.DataColumn("patErstKontaktKH", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpatErstKontaktKH)
            Me.columnpataktiv = New Global.System.Data.DataColumn("pataktiv", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpataktiv)
            Me.columnpatVersichertennummer = New Global.System.Data.DataColumn("patVersichertennummer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpatVersichertennummer)
            Me.columnpatSterbedatum = New Global.System.Data.DataColumn("patSterbedatum", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpatSterbedatum)
            Me.columnpat_peridMomentan = New Global.System.Data.DataColumn("pat_peridMomentan", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpat_peridMomentan)
            Me.columnpatSterbeKommentar = New Global.System.Data.DataColumn("patSterbeKommentar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpatSterbeKommentar)
            Me.columnpat_stoid = New Global.System.Data.DataColumn("pat_stoid", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpat_stoid)
            Me.columnpat_vmaidVV = New Global.System.Data.DataColumn("pat_vmaidVV", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpat_vmaidVV)
            Me.columnpat_vmaidPV = New Global.System.Data.DataColumn("pat_vmaidPV", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpat_vmaidPV)
            Me.columnpatMigrationshintergrund = New Global.System.Data.DataColumn("patMigrationshintergrund", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpatMigrationshintergrund)
            Me.columnpatBemDeckblatt = New Global.System.Data.DataColumn("patBemDeckblatt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpatBemDeckblatt)
            Me.columnpatSterbeangaben = New Global.System.Data.DataColumn("patSterbeangaben", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpatSterbeangaben)
            Me.columnpatSterbeOrtNachWunsch = New Global.System.Data.DataColumn("patSterbeOrtNachWunsch", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpatSterbeOrtNachWunsch)
            Me.columnpat_gleid = New Global.System.Data.DataColumn("pat_gleid", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpat_gleid)
            Me.columnpatZuzahlungsBefreit = New Global.System.Data.DataColumn("patZuzahlungsBefreit", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpatZuzahlungsBefreit)
            Me.columnpat_vinid = New Global.System.Data.DataColumn("pat_vinid", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpat_vinid)
            Me.columnpatEinnahmeZeiten = New Global.System.Data.DataColumn("patEinnahmeZeiten", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpatEinnahmeZeiten)
            Me.columnpatAllergien = New Global.System.Data.DataColumn("patAllergien", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpatAllergien)
            Me.columnpatAbgerechnetAm = New Global.System.Data.DataColumn("patAbgerechnetAm", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpatAbgerechnetAm)
            Me.columnpatZuListen = New Global.System.Data.DataColumn("patZuListen", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpatZuListen)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnpatid}, true))
            Me.columnpatid.AutoIncrement = true
            Me.columnpatid.AutoIncrementSeed = -1
            Me.columnpatid.AutoIncrementStep = -1
            Me.columnpatid.AllowDBNull = false
            Me.columnpatid.ReadOnly = true
            Me.columnpatid.Unique = true
            Me.columnpatNummer.AllowDBNull = false
            Me.columnpatNummer.MaxLength = 50
            Me.columnpat_perid.AllowDBNull = false
            Me.columnpat_gkvid.AllowDBNull = false
            Me.columnpat_kstid.AllowDBNull = false
            Me.columnpatIstWeiblich.AllowDBNull = false
            Me.columnpatGeburtstag.AllowDBNull = false
            Me.columnpatInsertUser.AllowDBNull = false
            Me.columnpatInsertUser.MaxLength = 255
            Me.columnpatKommentar.MaxLength = 8000
            Me.columnpatVersichertennummer.MaxLength = 255
            Me.columnpatSterbeKommentar.MaxLength = 1000
            Me.columnpat_vmaidVV.AllowDBNull = false
            Me.columnpat_vmaidPV.AllowDBNull = false
            Me.columnpatBemDeckblatt.MaxLength = 8000
            Me.columnpatSterbeangaben.MaxLength = 1000
            Me.columnpatEinnahmeZeiten.MaxLength = 255
            Me.columnpatAllergien.MaxLength = 1000
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewtblPatientenRow() As tblPatientenRow
            Return CType(Me.NewRow,tblPatientenRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblPatientenRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblPatientenRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tblPatientenRowChangedEvent) Is Nothing) Then
                RaiseEvent tblPatientenRowChanged(Me, New tblPatientenRowChangeEvent(CType(e.Row,tblPatientenRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tblPatientenRowChangingEvent) Is Nothing) Then
                RaiseEvent tblPatientenRowChanging(Me, New tblPatientenRowChangeEvent(CType(e.Row,tblPatientenRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblPatientenRowDeletedEvent) Is Nothing) Then
                RaiseEvent tblPatientenRowDeleted(Me, New tblPatientenRowChangeEvent(CType(e.Row,tblPatientenRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblPatientenRowDeletingEvent) Is Nothing) Then
                RaiseEvent tblPatientenRowDeleting(Me, New tblPatientenRowChangeEvent(CType(e.Row,tblPatientenRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovetblPatientenRow(ByVal row As tblPatientenRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
