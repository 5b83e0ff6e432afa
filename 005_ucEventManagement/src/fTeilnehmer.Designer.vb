<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fTeilnehmer
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fTeilnehmer))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.SPMain = New System.Windows.Forms.SplitContainer()
        Me.gbNameSuche = New System.Windows.Forms.GroupBox()
        Me.ckSonstige = New System.Windows.Forms.CheckBox()
        Me.ckFachdienste = New System.Windows.Forms.CheckBox()
        Me.ckMitarbeiter = New System.Windows.Forms.CheckBox()
        Me.ckAngehörige = New System.Windows.Forms.CheckBox()
        Me.btnSearch = New System.Windows.Forms.Button()
        Me.tbNameSuche = New System.Windows.Forms.TextBox()
        Me.BNPersonenEvents = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.tsDelete = New System.Windows.Forms.ToolStripButton()
        Me.tsSave = New System.Windows.Forms.ToolStripButton()
        Me.tbEnd = New System.Windows.Forms.ToolStripButton()
        Me.lblTitel = New System.Windows.Forms.Label()
        Me.dgvEventsPersons = New System.Windows.Forms.DataGridView()
        Me.evpName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.evpZugesagtAm = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.evpAbgesagtAm = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_dvpTeilgenommen = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.dgv_evpBemerkung = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.TblEventsPersonsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.gbTypeOfAdding = New System.Windows.Forms.GroupBox()
        Me.lblGefunden = New System.Windows.Forms.Label()
        Me.gbFachdienste = New System.Windows.Forms.GroupBox()
        Me.dtpVeranstaltungenSeit = New System.Windows.Forms.DateTimePicker()
        Me.lblFachdienstVeranstaltungDatum = New System.Windows.Forms.Label()
        Me.ckGewaehlteFachdienste = New System.Windows.Forms.CheckBox()
        Me.btnAuswahl = New System.Windows.Forms.Button()
        Me.btnMakeList = New System.Windows.Forms.Button()
        Me.gbSuche = New System.Windows.Forms.GroupBox()
        Me.SucheTextBox = New System.Windows.Forms.TextBox()
        Me.gbPatientenAuswahl = New System.Windows.Forms.GroupBox()
        Me.ckPatientInAktiv = New System.Windows.Forms.CheckBox()
        Me.dtpVerstorbenNach = New System.Windows.Forms.DateTimePicker()
        Me.ckPatientAktiv = New System.Windows.Forms.CheckBox()
        Me.lblVerstorbenAb = New System.Windows.Forms.Label()
        Me.lblAuswahl = New System.Windows.Forms.Label()
        Me.cbTypeOfPerson = New System.Windows.Forms.ComboBox()
        Me.tvAngehoerige = New System.Windows.Forms.TreeView()
        Me.QuatanexDataSet = New ucEventManagement.quatanexDataSet()
        Me.TblEventsPersonsTableAdapter = New ucEventManagement.quatanexDataSetTableAdapters.tblEventsPersonsTableAdapter()
        Me.TableAdapterManager = New ucEventManagement.quatanexDataSetTableAdapters.TableAdapterManager()
        Me.EvpidDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EvpperIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EvpevtidDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EvpangidDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EvpZugesagtAmDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EvpUserDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EvpfdiidDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EvpAbgesagtAmDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EvpTeilgenommenDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EvpBemerkungDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EvpmitidDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TblAngehoerigeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TblEventsDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TblfachdiensteDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TblMitarbeiterDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TblpersonenDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SPMain.Panel1.SuspendLayout()
        Me.SPMain.Panel2.SuspendLayout()
        Me.SPMain.SuspendLayout()
        Me.gbNameSuche.SuspendLayout()
        CType(Me.BNPersonenEvents, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BNPersonenEvents.SuspendLayout()
        CType(Me.dgvEventsPersons, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblEventsPersonsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbTypeOfAdding.SuspendLayout()
        Me.gbFachdienste.SuspendLayout()
        Me.gbSuche.SuspendLayout()
        Me.gbPatientenAuswahl.SuspendLayout()
        CType(Me.QuatanexDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SPMain
        '
        Me.SPMain.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SPMain.Location = New System.Drawing.Point(-4, -3)
        Me.SPMain.Name = "SPMain"
        '
        'SPMain.Panel1
        '
        Me.SPMain.Panel1.Controls.Add(Me.gbNameSuche)
        Me.SPMain.Panel1.Controls.Add(Me.BNPersonenEvents)
        Me.SPMain.Panel1.Controls.Add(Me.lblTitel)
        Me.SPMain.Panel1.Controls.Add(Me.dgvEventsPersons)
        '
        'SPMain.Panel2
        '
        Me.SPMain.Panel2.Controls.Add(Me.gbTypeOfAdding)
        Me.SPMain.Panel2.Controls.Add(Me.tvAngehoerige)
        Me.SPMain.Size = New System.Drawing.Size(1130, 356)
        Me.SPMain.SplitterDistance = 614
        Me.SPMain.TabIndex = 0
        '
        'gbNameSuche
        '
        Me.gbNameSuche.Controls.Add(Me.ckSonstige)
        Me.gbNameSuche.Controls.Add(Me.ckFachdienste)
        Me.gbNameSuche.Controls.Add(Me.ckMitarbeiter)
        Me.gbNameSuche.Controls.Add(Me.ckAngehörige)
        Me.gbNameSuche.Controls.Add(Me.btnSearch)
        Me.gbNameSuche.Controls.Add(Me.tbNameSuche)
        Me.gbNameSuche.Location = New System.Drawing.Point(3, 52)
        Me.gbNameSuche.Name = "gbNameSuche"
        Me.gbNameSuche.Size = New System.Drawing.Size(606, 66)
        Me.gbNameSuche.TabIndex = 8
        Me.gbNameSuche.TabStop = False
        Me.gbNameSuche.Text = "Suchbegriff (Name;Ort)"
        '
        'ckSonstige
        '
        Me.ckSonstige.AutoSize = True
        Me.ckSonstige.Location = New System.Drawing.Point(378, 40)
        Me.ckSonstige.Name = "ckSonstige"
        Me.ckSonstige.Size = New System.Drawing.Size(85, 17)
        Me.ckSonstige.TabIndex = 5
        Me.ckSonstige.Text = "nur Sonstige"
        Me.ckSonstige.UseVisualStyleBackColor = True
        '
        'ckFachdienste
        '
        Me.ckFachdienste.AutoSize = True
        Me.ckFachdienste.Location = New System.Drawing.Point(378, 21)
        Me.ckFachdienste.Name = "ckFachdienste"
        Me.ckFachdienste.Size = New System.Drawing.Size(102, 17)
        Me.ckFachdienste.TabIndex = 4
        Me.ckFachdienste.Text = "nur Fachdienste"
        Me.ckFachdienste.UseVisualStyleBackColor = True
        '
        'ckMitarbeiter
        '
        Me.ckMitarbeiter.AutoSize = True
        Me.ckMitarbeiter.Location = New System.Drawing.Point(257, 40)
        Me.ckMitarbeiter.Name = "ckMitarbeiter"
        Me.ckMitarbeiter.Size = New System.Drawing.Size(93, 17)
        Me.ckMitarbeiter.TabIndex = 3
        Me.ckMitarbeiter.Text = "nur Mitarbeiter"
        Me.ckMitarbeiter.UseVisualStyleBackColor = True
        '
        'ckAngehörige
        '
        Me.ckAngehörige.AutoSize = True
        Me.ckAngehörige.Location = New System.Drawing.Point(257, 21)
        Me.ckAngehörige.Name = "ckAngehörige"
        Me.ckAngehörige.Size = New System.Drawing.Size(98, 17)
        Me.ckAngehörige.TabIndex = 2
        Me.ckAngehörige.Text = "nur Angehörige"
        Me.ckAngehörige.UseVisualStyleBackColor = True
        '
        'btnSearch
        '
        Me.btnSearch.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnSearch.Image = My.Resources.Resources.view
        Me.btnSearch.Location = New System.Drawing.Point(188, 18)
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.Size = New System.Drawing.Size(31, 23)
        Me.btnSearch.TabIndex = 1
        Me.btnSearch.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnSearch.UseVisualStyleBackColor = True
        '
        'tbNameSuche
        '
        Me.tbNameSuche.Location = New System.Drawing.Point(7, 20)
        Me.tbNameSuche.Name = "tbNameSuche"
        Me.tbNameSuche.Size = New System.Drawing.Size(175, 20)
        Me.tbNameSuche.TabIndex = 0
        '
        'BNPersonenEvents
        '
        Me.BNPersonenEvents.AddNewItem = Nothing
        Me.BNPersonenEvents.CountItem = Nothing
        Me.BNPersonenEvents.DeleteItem = Nothing
        Me.BNPersonenEvents.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsDelete, Me.tsSave, Me.tbEnd})
        Me.BNPersonenEvents.Location = New System.Drawing.Point(0, 0)
        Me.BNPersonenEvents.MoveFirstItem = Nothing
        Me.BNPersonenEvents.MoveLastItem = Nothing
        Me.BNPersonenEvents.MoveNextItem = Nothing
        Me.BNPersonenEvents.MovePreviousItem = Nothing
        Me.BNPersonenEvents.Name = "BNPersonenEvents"
        Me.BNPersonenEvents.PositionItem = Nothing
        Me.BNPersonenEvents.Size = New System.Drawing.Size(612, 25)
        Me.BNPersonenEvents.TabIndex = 2
        Me.BNPersonenEvents.Text = "BindingNavigator1"
        '
        'tsDelete
        '
        Me.tsDelete.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsDelete.Image = CType(resources.GetObject("tsDelete.Image"), System.Drawing.Image)
        Me.tsDelete.Name = "tsDelete"
        Me.tsDelete.RightToLeftAutoMirrorImage = True
        Me.tsDelete.Size = New System.Drawing.Size(23, 22)
        Me.tsDelete.Text = "Löschen"
        '
        'tsSave
        '
        Me.tsSave.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsSave.Image = My.Resources.Resources.disk_yellow
        Me.tsSave.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsSave.Name = "tsSave"
        Me.tsSave.Size = New System.Drawing.Size(23, 22)
        Me.tsSave.Text = "Speichern"
        '
        'tbEnd
        '
        Me.tbEnd.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tbEnd.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tbEnd.Image = My.Resources.Resources.door
        Me.tbEnd.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tbEnd.Name = "tbEnd"
        Me.tbEnd.Size = New System.Drawing.Size(23, 22)
        Me.tbEnd.Text = "Beenden"
        '
        'lblTitel
        '
        Me.lblTitel.AutoSize = True
        Me.lblTitel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitel.Location = New System.Drawing.Point(3, 25)
        Me.lblTitel.Name = "lblTitel"
        Me.lblTitel.Size = New System.Drawing.Size(63, 20)
        Me.lblTitel.TabIndex = 1
        Me.lblTitel.Text = "Label1"
        '
        'dgvEventsPersons
        '
        Me.dgvEventsPersons.AllowUserToAddRows = False
        Me.dgvEventsPersons.AllowUserToOrderColumns = True
        Me.dgvEventsPersons.AutoGenerateColumns = False
        Me.dgvEventsPersons.BackgroundColor = System.Drawing.SystemColors.ButtonFace
        Me.dgvEventsPersons.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgvEventsPersons.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        Me.dgvEventsPersons.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvEventsPersons.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.evpName, Me.evpZugesagtAm, Me.evpAbgesagtAm, Me.dgv_dvpTeilgenommen, Me.dgv_evpBemerkung, Me.EvpidDataGridViewTextBoxColumn, Me.EvpperIDDataGridViewTextBoxColumn, Me.EvpevtidDataGridViewTextBoxColumn, Me.EvpangidDataGridViewTextBoxColumn, Me.EvpZugesagtAmDataGridViewTextBoxColumn, Me.EvpUserDataGridViewTextBoxColumn, Me.EvpfdiidDataGridViewTextBoxColumn, Me.EvpAbgesagtAmDataGridViewTextBoxColumn, Me.EvpTeilgenommenDataGridViewTextBoxColumn, Me.EvpBemerkungDataGridViewTextBoxColumn, Me.EvpmitidDataGridViewTextBoxColumn, Me.TblAngehoerigeDataGridViewTextBoxColumn, Me.TblEventsDataGridViewTextBoxColumn, Me.TblfachdiensteDataGridViewTextBoxColumn, Me.TblMitarbeiterDataGridViewTextBoxColumn, Me.TblpersonenDataGridViewTextBoxColumn})
        Me.dgvEventsPersons.DataSource = Me.TblEventsPersonsBindingSource
        Me.dgvEventsPersons.EnableHeadersVisualStyles = False
        Me.dgvEventsPersons.Location = New System.Drawing.Point(3, 137)
        Me.dgvEventsPersons.MultiSelect = False
        Me.dgvEventsPersons.Name = "dgvEventsPersons"
        Me.dgvEventsPersons.RowHeadersWidth = 20
        Me.dgvEventsPersons.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvEventsPersons.Size = New System.Drawing.Size(606, 195)
        Me.dgvEventsPersons.TabIndex = 0
        Me.dgvEventsPersons.TabStop = False
        '
        'evpName
        '
        Me.evpName.DataPropertyName = "evpName"
        Me.evpName.HeaderText = "Name"
        Me.evpName.Name = "evpName"
        Me.evpName.ReadOnly = True
        Me.evpName.Width = 200
        '
        'evpZugesagtAm
        '
        Me.evpZugesagtAm.DataPropertyName = "evpZugesagtAm"
        Me.evpZugesagtAm.HeaderText = "Zugesagt am"
        Me.evpZugesagtAm.Name = "evpZugesagtAm"
        '
        'evpAbgesagtAm
        '
        Me.evpAbgesagtAm.DataPropertyName = "evpAbgesagtAm"
        Me.evpAbgesagtAm.HeaderText = "Abgesagt am"
        Me.evpAbgesagtAm.Name = "evpAbgesagtAm"
        '
        'dgv_dvpTeilgenommen
        '
        Me.dgv_dvpTeilgenommen.DataPropertyName = "evpTeilgenommen"
        Me.dgv_dvpTeilgenommen.HeaderText = "War da"
        Me.dgv_dvpTeilgenommen.Name = "dgv_dvpTeilgenommen"
        Me.dgv_dvpTeilgenommen.ThreeState = True
        Me.dgv_dvpTeilgenommen.Width = 70
        '
        'dgv_evpBemerkung
        '
        Me.dgv_evpBemerkung.DataPropertyName = "evpBemerkung"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.NullValue = "Neu"
        Me.dgv_evpBemerkung.DefaultCellStyle = DataGridViewCellStyle1
        Me.dgv_evpBemerkung.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.dgv_evpBemerkung.HeaderText = "Notiz"
        Me.dgv_evpBemerkung.Name = "dgv_evpBemerkung"
        Me.dgv_evpBemerkung.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv_evpBemerkung.Text = "bearbeiten"
        '
        'TblEventsPersonsBindingSource
        '
        Me.TblEventsPersonsBindingSource.DataSource = GetType(ucEventManagement.tblEventsPersons)
        '
        'gbTypeOfAdding
        '
        Me.gbTypeOfAdding.Controls.Add(Me.lblGefunden)
        Me.gbTypeOfAdding.Controls.Add(Me.gbFachdienste)
        Me.gbTypeOfAdding.Controls.Add(Me.btnAuswahl)
        Me.gbTypeOfAdding.Controls.Add(Me.btnMakeList)
        Me.gbTypeOfAdding.Controls.Add(Me.gbSuche)
        Me.gbTypeOfAdding.Controls.Add(Me.gbPatientenAuswahl)
        Me.gbTypeOfAdding.Controls.Add(Me.lblAuswahl)
        Me.gbTypeOfAdding.Controls.Add(Me.cbTypeOfPerson)
        Me.gbTypeOfAdding.Location = New System.Drawing.Point(3, 3)
        Me.gbTypeOfAdding.Name = "gbTypeOfAdding"
        Me.gbTypeOfAdding.Size = New System.Drawing.Size(499, 219)
        Me.gbTypeOfAdding.TabIndex = 1
        Me.gbTypeOfAdding.TabStop = False
        Me.gbTypeOfAdding.Text = "Hinzuzufügende Personen"
        '
        'lblGefunden
        '
        Me.lblGefunden.AutoSize = True
        Me.lblGefunden.Location = New System.Drawing.Point(10, 191)
        Me.lblGefunden.Name = "lblGefunden"
        Me.lblGefunden.Size = New System.Drawing.Size(0, 13)
        Me.lblGefunden.TabIndex = 11
        '
        'gbFachdienste
        '
        Me.gbFachdienste.Controls.Add(Me.dtpVeranstaltungenSeit)
        Me.gbFachdienste.Controls.Add(Me.lblFachdienstVeranstaltungDatum)
        Me.gbFachdienste.Controls.Add(Me.ckGewaehlteFachdienste)
        Me.gbFachdienste.Location = New System.Drawing.Point(6, 58)
        Me.gbFachdienste.Name = "gbFachdienste"
        Me.gbFachdienste.Size = New System.Drawing.Size(483, 70)
        Me.gbFachdienste.TabIndex = 10
        Me.gbFachdienste.TabStop = False
        Me.gbFachdienste.Text = "Fachdienstauswahl"
        '
        'dtpVeranstaltungenSeit
        '
        Me.dtpVeranstaltungenSeit.Checked = False
        Me.dtpVeranstaltungenSeit.Location = New System.Drawing.Point(141, 39)
        Me.dtpVeranstaltungenSeit.Name = "dtpVeranstaltungenSeit"
        Me.dtpVeranstaltungenSeit.ShowCheckBox = True
        Me.dtpVeranstaltungenSeit.Size = New System.Drawing.Size(200, 20)
        Me.dtpVeranstaltungenSeit.TabIndex = 5
        '
        'lblFachdienstVeranstaltungDatum
        '
        Me.lblFachdienstVeranstaltungDatum.AutoSize = True
        Me.lblFachdienstVeranstaltungDatum.Location = New System.Drawing.Point(8, 44)
        Me.lblFachdienstVeranstaltungDatum.Name = "lblFachdienstVeranstaltungDatum"
        Me.lblFachdienstVeranstaltungDatum.Size = New System.Drawing.Size(100, 13)
        Me.lblFachdienstVeranstaltungDatum.TabIndex = 6
        Me.lblFachdienstVeranstaltungDatum.Text = "Veranstaltngen seit:"
        '
        'ckGewaehlteFachdienste
        '
        Me.ckGewaehlteFachdienste.AutoSize = True
        Me.ckGewaehlteFachdienste.Location = New System.Drawing.Point(11, 16)
        Me.ckGewaehlteFachdienste.Name = "ckGewaehlteFachdienste"
        Me.ckGewaehlteFachdienste.Size = New System.Drawing.Size(288, 17)
        Me.ckGewaehlteFachdienste.TabIndex = 4
        Me.ckGewaehlteFachdienste.Text = "Fachdienste aus anderen Veranstaltungen übernehmen"
        Me.ckGewaehlteFachdienste.UseVisualStyleBackColor = True
        '
        'btnAuswahl
        '
        Me.btnAuswahl.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnAuswahl.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAuswahl.Location = New System.Drawing.Point(388, 191)
        Me.btnAuswahl.Name = "btnAuswahl"
        Me.btnAuswahl.Size = New System.Drawing.Size(101, 23)
        Me.btnAuswahl.TabIndex = 9
        Me.btnAuswahl.Text = "Auswahl übernehmen"
        Me.btnAuswahl.UseVisualStyleBackColor = True
        '
        'btnMakeList
        '
        Me.btnMakeList.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnMakeList.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMakeList.Location = New System.Drawing.Point(287, 191)
        Me.btnMakeList.Name = "btnMakeList"
        Me.btnMakeList.Size = New System.Drawing.Size(95, 23)
        Me.btnMakeList.TabIndex = 8
        Me.btnMakeList.Text = "Liste erstellen"
        Me.btnMakeList.UseVisualStyleBackColor = True
        '
        'gbSuche
        '
        Me.gbSuche.Controls.Add(Me.SucheTextBox)
        Me.gbSuche.Location = New System.Drawing.Point(6, 134)
        Me.gbSuche.Name = "gbSuche"
        Me.gbSuche.Size = New System.Drawing.Size(483, 50)
        Me.gbSuche.TabIndex = 7
        Me.gbSuche.TabStop = False
        Me.gbSuche.Text = "Suchbegriff (Name;Ort)"
        '
        'SucheTextBox
        '
        Me.SucheTextBox.Location = New System.Drawing.Point(7, 20)
        Me.SucheTextBox.Name = "SucheTextBox"
        Me.SucheTextBox.Size = New System.Drawing.Size(476, 20)
        Me.SucheTextBox.TabIndex = 0
        '
        'gbPatientenAuswahl
        '
        Me.gbPatientenAuswahl.Controls.Add(Me.ckPatientInAktiv)
        Me.gbPatientenAuswahl.Controls.Add(Me.dtpVerstorbenNach)
        Me.gbPatientenAuswahl.Controls.Add(Me.ckPatientAktiv)
        Me.gbPatientenAuswahl.Controls.Add(Me.lblVerstorbenAb)
        Me.gbPatientenAuswahl.Location = New System.Drawing.Point(10, 58)
        Me.gbPatientenAuswahl.Name = "gbPatientenAuswahl"
        Me.gbPatientenAuswahl.Size = New System.Drawing.Size(483, 70)
        Me.gbPatientenAuswahl.TabIndex = 5
        Me.gbPatientenAuswahl.TabStop = False
        Me.gbPatientenAuswahl.Text = "Patientenauswahl"
        '
        'ckPatientInAktiv
        '
        Me.ckPatientInAktiv.AutoSize = True
        Me.ckPatientInAktiv.Location = New System.Drawing.Point(135, 16)
        Me.ckPatientInAktiv.Name = "ckPatientInAktiv"
        Me.ckPatientInAktiv.Size = New System.Drawing.Size(111, 17)
        Me.ckPatientInAktiv.TabIndex = 5
        Me.ckPatientInAktiv.Text = "inaktive Patienten"
        Me.ckPatientInAktiv.UseVisualStyleBackColor = True
        '
        'dtpVerstorbenNach
        '
        Me.dtpVerstorbenNach.Location = New System.Drawing.Point(135, 39)
        Me.dtpVerstorbenNach.Name = "dtpVerstorbenNach"
        Me.dtpVerstorbenNach.ShowCheckBox = True
        Me.dtpVerstorbenNach.Size = New System.Drawing.Size(200, 20)
        Me.dtpVerstorbenNach.TabIndex = 1
        '
        'ckPatientAktiv
        '
        Me.ckPatientAktiv.AutoSize = True
        Me.ckPatientAktiv.Location = New System.Drawing.Point(11, 16)
        Me.ckPatientAktiv.Name = "ckPatientAktiv"
        Me.ckPatientAktiv.Size = New System.Drawing.Size(109, 17)
        Me.ckPatientAktiv.TabIndex = 4
        Me.ckPatientAktiv.Text = "aktiven Patienten"
        Me.ckPatientAktiv.UseVisualStyleBackColor = True
        '
        'lblVerstorbenAb
        '
        Me.lblVerstorbenAb.AutoSize = True
        Me.lblVerstorbenAb.Location = New System.Drawing.Point(7, 45)
        Me.lblVerstorbenAb.Name = "lblVerstorbenAb"
        Me.lblVerstorbenAb.Size = New System.Drawing.Size(111, 13)
        Me.lblVerstorbenAb.TabIndex = 3
        Me.lblVerstorbenAb.Text = "Patient verstorben ab:"
        '
        'lblAuswahl
        '
        Me.lblAuswahl.AutoSize = True
        Me.lblAuswahl.Location = New System.Drawing.Point(7, 28)
        Me.lblAuswahl.Name = "lblAuswahl"
        Me.lblAuswahl.Size = New System.Drawing.Size(50, 13)
        Me.lblAuswahl.TabIndex = 2
        Me.lblAuswahl.Text = "Auswahl:"
        '
        'cbTypeOfPerson
        '
        Me.cbTypeOfPerson.FormattingEnabled = True
        Me.cbTypeOfPerson.Location = New System.Drawing.Point(78, 24)
        Me.cbTypeOfPerson.Name = "cbTypeOfPerson"
        Me.cbTypeOfPerson.Size = New System.Drawing.Size(269, 21)
        Me.cbTypeOfPerson.TabIndex = 0
        '
        'tvAngehoerige
        '
        Me.tvAngehoerige.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tvAngehoerige.CheckBoxes = True
        Me.tvAngehoerige.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tvAngehoerige.Location = New System.Drawing.Point(3, 242)
        Me.tvAngehoerige.Name = "tvAngehoerige"
        Me.tvAngehoerige.Size = New System.Drawing.Size(499, 113)
        Me.tvAngehoerige.TabIndex = 0
        '
        'QuatanexDataSet
        '
        Me.QuatanexDataSet.DataSetName = "quatanexDataSet"
        Me.QuatanexDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TblEventsPersonsTableAdapter
        '
        Me.TblEventsPersonsTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.tblAngehoerigenBeziehungTableAdapter = Nothing
        Me.TableAdapterManager.tblAngehoerigeTableAdapter = Nothing
        Me.TableAdapterManager.tblanredenTableAdapter = Nothing
        Me.TableAdapterManager.tblEventsPersonsTableAdapter = Me.TblEventsPersonsTableAdapter
        Me.TableAdapterManager.tblEventsTableAdapter = Nothing
        Me.TableAdapterManager.tblfachdiensteTableAdapter = Nothing
        Me.TableAdapterManager.tbllaenderTableAdapter = Nothing
        Me.TableAdapterManager.tblMitarbeiterTableAdapter = Nothing
        Me.TableAdapterManager.tblParameterTableAdapter = Nothing
        Me.TableAdapterManager.tblPatientenTableAdapter = Nothing
        Me.TableAdapterManager.tblpersonenTableAdapter = Nothing
        Me.TableAdapterManager.tbltitelTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = ucEventManagement.quatanexDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'EvpidDataGridViewTextBoxColumn
        '
        Me.EvpidDataGridViewTextBoxColumn.DataPropertyName = "evpid"
        Me.EvpidDataGridViewTextBoxColumn.HeaderText = "evpid"
        Me.EvpidDataGridViewTextBoxColumn.Name = "EvpidDataGridViewTextBoxColumn"
        '
        'EvpperIDDataGridViewTextBoxColumn
        '
        Me.EvpperIDDataGridViewTextBoxColumn.DataPropertyName = "evp_perID"
        Me.EvpperIDDataGridViewTextBoxColumn.HeaderText = "evp_perID"
        Me.EvpperIDDataGridViewTextBoxColumn.Name = "EvpperIDDataGridViewTextBoxColumn"
        '
        'EvpevtidDataGridViewTextBoxColumn
        '
        Me.EvpevtidDataGridViewTextBoxColumn.DataPropertyName = "evp_evtid"
        Me.EvpevtidDataGridViewTextBoxColumn.HeaderText = "evp_evtid"
        Me.EvpevtidDataGridViewTextBoxColumn.Name = "EvpevtidDataGridViewTextBoxColumn"
        '
        'EvpangidDataGridViewTextBoxColumn
        '
        Me.EvpangidDataGridViewTextBoxColumn.DataPropertyName = "evp_angid"
        Me.EvpangidDataGridViewTextBoxColumn.HeaderText = "evp_angid"
        Me.EvpangidDataGridViewTextBoxColumn.Name = "EvpangidDataGridViewTextBoxColumn"
        '
        'EvpZugesagtAmDataGridViewTextBoxColumn
        '
        Me.EvpZugesagtAmDataGridViewTextBoxColumn.DataPropertyName = "evpZugesagtAm"
        Me.EvpZugesagtAmDataGridViewTextBoxColumn.HeaderText = "evpZugesagtAm"
        Me.EvpZugesagtAmDataGridViewTextBoxColumn.Name = "EvpZugesagtAmDataGridViewTextBoxColumn"
        '
        'EvpUserDataGridViewTextBoxColumn
        '
        Me.EvpUserDataGridViewTextBoxColumn.DataPropertyName = "evpUser"
        Me.EvpUserDataGridViewTextBoxColumn.HeaderText = "evpUser"
        Me.EvpUserDataGridViewTextBoxColumn.Name = "EvpUserDataGridViewTextBoxColumn"
        '
        'EvpfdiidDataGridViewTextBoxColumn
        '
        Me.EvpfdiidDataGridViewTextBoxColumn.DataPropertyName = "evp_fdiid"
        Me.EvpfdiidDataGridViewTextBoxColumn.HeaderText = "evp_fdiid"
        Me.EvpfdiidDataGridViewTextBoxColumn.Name = "EvpfdiidDataGridViewTextBoxColumn"
        '
        'EvpAbgesagtAmDataGridViewTextBoxColumn
        '
        Me.EvpAbgesagtAmDataGridViewTextBoxColumn.DataPropertyName = "evpAbgesagtAm"
        Me.EvpAbgesagtAmDataGridViewTextBoxColumn.HeaderText = "evpAbgesagtAm"
        Me.EvpAbgesagtAmDataGridViewTextBoxColumn.Name = "EvpAbgesagtAmDataGridViewTextBoxColumn"
        '
        'EvpTeilgenommenDataGridViewTextBoxColumn
        '
        Me.EvpTeilgenommenDataGridViewTextBoxColumn.DataPropertyName = "evpTeilgenommen"
        Me.EvpTeilgenommenDataGridViewTextBoxColumn.HeaderText = "evpTeilgenommen"
        Me.EvpTeilgenommenDataGridViewTextBoxColumn.Name = "EvpTeilgenommenDataGridViewTextBoxColumn"
        '
        'EvpBemerkungDataGridViewTextBoxColumn
        '
        Me.EvpBemerkungDataGridViewTextBoxColumn.DataPropertyName = "evpBemerkung"
        Me.EvpBemerkungDataGridViewTextBoxColumn.HeaderText = "evpBemerkung"
        Me.EvpBemerkungDataGridViewTextBoxColumn.Name = "EvpBemerkungDataGridViewTextBoxColumn"
        '
        'EvpmitidDataGridViewTextBoxColumn
        '
        Me.EvpmitidDataGridViewTextBoxColumn.DataPropertyName = "evp_mitid"
        Me.EvpmitidDataGridViewTextBoxColumn.HeaderText = "evp_mitid"
        Me.EvpmitidDataGridViewTextBoxColumn.Name = "EvpmitidDataGridViewTextBoxColumn"
        '
        'TblAngehoerigeDataGridViewTextBoxColumn
        '
        Me.TblAngehoerigeDataGridViewTextBoxColumn.DataPropertyName = "tblAngehoerige"
        Me.TblAngehoerigeDataGridViewTextBoxColumn.HeaderText = "tblAngehoerige"
        Me.TblAngehoerigeDataGridViewTextBoxColumn.Name = "TblAngehoerigeDataGridViewTextBoxColumn"
        '
        'TblEventsDataGridViewTextBoxColumn
        '
        Me.TblEventsDataGridViewTextBoxColumn.DataPropertyName = "tblEvents"
        Me.TblEventsDataGridViewTextBoxColumn.HeaderText = "tblEvents"
        Me.TblEventsDataGridViewTextBoxColumn.Name = "TblEventsDataGridViewTextBoxColumn"
        '
        'TblfachdiensteDataGridViewTextBoxColumn
        '
        Me.TblfachdiensteDataGridViewTextBoxColumn.DataPropertyName = "tblfachdienste"
        Me.TblfachdiensteDataGridViewTextBoxColumn.HeaderText = "tblfachdienste"
        Me.TblfachdiensteDataGridViewTextBoxColumn.Name = "TblfachdiensteDataGridViewTextBoxColumn"
        '
        'TblMitarbeiterDataGridViewTextBoxColumn
        '
        Me.TblMitarbeiterDataGridViewTextBoxColumn.DataPropertyName = "tblMitarbeiter"
        Me.TblMitarbeiterDataGridViewTextBoxColumn.HeaderText = "tblMitarbeiter"
        Me.TblMitarbeiterDataGridViewTextBoxColumn.Name = "TblMitarbeiterDataGridViewTextBoxColumn"
        '
        'TblpersonenDataGridViewTextBoxColumn
        '
        Me.TblpersonenDataGridViewTextBoxColumn.DataPropertyName = "tblpersonen"
        Me.TblpersonenDataGridViewTextBoxColumn.HeaderText = "tblpersonen"
        Me.TblpersonenDataGridViewTextBoxColumn.Name = "TblpersonenDataGridViewTextBoxColumn"
        '
        'fTeilnehmer
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1133, 581)
        Me.Controls.Add(Me.SPMain)
        Me.Name = "fTeilnehmer"
        Me.Text = "Teilnehmer"
        Me.SPMain.Panel1.ResumeLayout(False)
        Me.SPMain.Panel1.PerformLayout()
        Me.SPMain.Panel2.ResumeLayout(False)
        Me.SPMain.ResumeLayout(False)
        Me.gbNameSuche.ResumeLayout(False)
        Me.gbNameSuche.PerformLayout()
        CType(Me.BNPersonenEvents, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BNPersonenEvents.ResumeLayout(False)
        Me.BNPersonenEvents.PerformLayout()
        CType(Me.dgvEventsPersons, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblEventsPersonsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbTypeOfAdding.ResumeLayout(False)
        Me.gbTypeOfAdding.PerformLayout()
        Me.gbFachdienste.ResumeLayout(False)
        Me.gbFachdienste.PerformLayout()
        Me.gbSuche.ResumeLayout(False)
        Me.gbSuche.PerformLayout()
        Me.gbPatientenAuswahl.ResumeLayout(False)
        Me.gbPatientenAuswahl.PerformLayout()
        CType(Me.QuatanexDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SPMain As System.Windows.Forms.SplitContainer
    Friend WithEvents QuatanexDataSet As ucEventManagement.quatanexDataSet
    Friend WithEvents TblEventsPersonsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblEventsPersonsTableAdapter As ucEventManagement.quatanexDataSetTableAdapters.tblEventsPersonsTableAdapter
    Friend WithEvents TableAdapterManager As ucEventManagement.quatanexDataSetTableAdapters.TableAdapterManager
    Friend WithEvents dgvEventsPersons As System.Windows.Forms.DataGridView
    Friend WithEvents lblTitel As System.Windows.Forms.Label
    Friend WithEvents tvAngehoerige As System.Windows.Forms.TreeView
    Friend WithEvents BNPersonenEvents As System.Windows.Forms.BindingNavigator
    Friend WithEvents tsDelete As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsSave As System.Windows.Forms.ToolStripButton
    Friend WithEvents gbTypeOfAdding As System.Windows.Forms.GroupBox
    Friend WithEvents cbTypeOfPerson As System.Windows.Forms.ComboBox
    Friend WithEvents lblAuswahl As System.Windows.Forms.Label
    Friend WithEvents dtpVerstorbenNach As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblVerstorbenAb As System.Windows.Forms.Label
    Friend WithEvents ckPatientAktiv As System.Windows.Forms.CheckBox
    Friend WithEvents gbPatientenAuswahl As System.Windows.Forms.GroupBox
    Friend WithEvents ckPatientInAktiv As System.Windows.Forms.CheckBox
    Friend WithEvents gbSuche As System.Windows.Forms.GroupBox
    Friend WithEvents SucheTextBox As System.Windows.Forms.TextBox
    Friend WithEvents btnMakeList As System.Windows.Forms.Button
    Friend WithEvents btnAuswahl As System.Windows.Forms.Button
    Friend WithEvents gbFachdienste As System.Windows.Forms.GroupBox
    Friend WithEvents ckGewaehlteFachdienste As System.Windows.Forms.CheckBox
    Friend WithEvents dtpVeranstaltungenSeit As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblFachdienstVeranstaltungDatum As System.Windows.Forms.Label
    Friend WithEvents lblGefunden As System.Windows.Forms.Label
    Friend WithEvents gbNameSuche As System.Windows.Forms.GroupBox
    Friend WithEvents tbNameSuche As System.Windows.Forms.TextBox
    Friend WithEvents btnSearch As System.Windows.Forms.Button
    Friend WithEvents ckFachdienste As System.Windows.Forms.CheckBox
    Friend WithEvents ckMitarbeiter As System.Windows.Forms.CheckBox
    Friend WithEvents ckAngehörige As System.Windows.Forms.CheckBox
    Friend WithEvents ckSonstige As System.Windows.Forms.CheckBox
    Friend WithEvents evpName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents evpZugesagtAm As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents evpAbgesagtAm As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_dvpTeilgenommen As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents dgv_evpBemerkung As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents tbEnd As System.Windows.Forms.ToolStripButton
    Friend WithEvents EvpidDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EvpperIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EvpevtidDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EvpangidDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EvpZugesagtAmDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EvpUserDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EvpfdiidDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EvpAbgesagtAmDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EvpTeilgenommenDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EvpBemerkungDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EvpmitidDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TblAngehoerigeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TblEventsDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TblfachdiensteDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TblMitarbeiterDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TblpersonenDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
