<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fDokumente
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fDokumente))
        Me.Uc_RTFTextBox = New wclSelvolioControls.ucRTFTextBox
        Me.gbDataGrid = New System.Windows.Forms.GroupBox
        Me.dgvTexte = New System.Windows.Forms.DataGridView
        Me.dgvtxtTitel = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.dgvtxtName = New System.Windows.Forms.DataGridViewLinkColumn
        Me.dgvtxtUser = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TblTexteBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TblTexteBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton
        Me.TblTexteBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButtonShowAll = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButtonArztBriefVorlage = New System.Windows.Forms.ToolStripButton
        Me.gbDataGrid.SuspendLayout()
        CType(Me.dgvTexte, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblTexteBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblTexteBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TblTexteBindingNavigator.SuspendLayout()
        Me.SuspendLayout()
        '
        'Uc_RTFTextBox
        '
        Me.Uc_RTFTextBox.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Uc_RTFTextBox.Bold = False
        Me.Uc_RTFTextBox.Italic = False
        Me.Uc_RTFTextBox.Location = New System.Drawing.Point(13, 28)
        Me.Uc_RTFTextBox.Name = "Uc_RTFTextBox"
        Me.Uc_RTFTextBox.ptSize = 8.25!
        Me.Uc_RTFTextBox.rtf = "{\rtf1\ansi\ansicpg1252\deff0\deflang1031{\fonttbl{\f0\fnil\fcharset0 Verdana;}}" & _
            Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "\viewkind4\uc1\pard\f0\fs17\par" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "}" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Uc_RTFTextBox.Size = New System.Drawing.Size(434, 155)
        Me.Uc_RTFTextBox.Strikeout = False
        Me.Uc_RTFTextBox.TabIndex = 0
        Me.Uc_RTFTextBox.Underline = False
        '
        'gbDataGrid
        '
        Me.gbDataGrid.Controls.Add(Me.dgvTexte)
        Me.gbDataGrid.Location = New System.Drawing.Point(13, 219)
        Me.gbDataGrid.Name = "gbDataGrid"
        Me.gbDataGrid.Size = New System.Drawing.Size(920, 278)
        Me.gbDataGrid.TabIndex = 1
        Me.gbDataGrid.TabStop = False
        Me.gbDataGrid.Text = "Vorhandenen Texte"
        '
        'dgvTexte
        '
        Me.dgvTexte.AllowUserToAddRows = False
        Me.dgvTexte.AllowUserToDeleteRows = False
        Me.dgvTexte.AutoGenerateColumns = False
        Me.dgvTexte.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvTexte.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.dgvtxtTitel, Me.dgvtxtName, Me.dgvtxtUser})
        Me.dgvTexte.DataSource = Me.TblTexteBindingSource
        Me.dgvTexte.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvTexte.Location = New System.Drawing.Point(3, 16)
        Me.dgvTexte.Name = "dgvTexte"
        Me.dgvTexte.Size = New System.Drawing.Size(914, 259)
        Me.dgvTexte.TabIndex = 0
        '
        'dgvtxtTitel
        '
        Me.dgvtxtTitel.DataPropertyName = "txtTitel"
        Me.dgvtxtTitel.HeaderText = "Titel"
        Me.dgvtxtTitel.Name = "dgvtxtTitel"
        Me.dgvtxtTitel.Width = 200
        '
        'dgvtxtName
        '
        Me.dgvtxtName.DataPropertyName = "txtName"
        Me.dgvtxtName.HeaderText = "Name"
        Me.dgvtxtName.Name = "dgvtxtName"
        Me.dgvtxtName.ReadOnly = True
        Me.dgvtxtName.Width = 300
        '
        'dgvtxtUser
        '
        Me.dgvtxtUser.DataPropertyName = "txtUser"
        Me.dgvtxtUser.HeaderText = "angelegt von"
        Me.dgvtxtUser.Name = "dgvtxtUser"
        Me.dgvtxtUser.ReadOnly = True
        Me.dgvtxtUser.Width = 200
        '
        'TblTexteBindingSource
        '
        Me.TblTexteBindingSource.DataSource = GetType(tblTexte)
        '
        'TblTexteBindingNavigator
        '
        Me.TblTexteBindingNavigator.AddNewItem = Nothing
        Me.TblTexteBindingNavigator.BindingSource = Me.TblTexteBindingSource
        Me.TblTexteBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.TblTexteBindingNavigator.DeleteItem = Nothing
        Me.TblTexteBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.TblTexteBindingNavigatorSaveItem, Me.ToolStripButtonShowAll, Me.ToolStripButtonArztBriefVorlage})
        Me.TblTexteBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.TblTexteBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.TblTexteBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.TblTexteBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.TblTexteBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.TblTexteBindingNavigator.Name = "TblTexteBindingNavigator"
        Me.TblTexteBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.TblTexteBindingNavigator.Size = New System.Drawing.Size(945, 25)
        Me.TblTexteBindingNavigator.TabIndex = 2
        Me.TblTexteBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(44, 22)
        Me.BindingNavigatorCountItem.Text = "von {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Die Gesamtanzahl der Elemente."
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveFirstItem.Text = "Erste verschieben"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem.Text = "Vorherige verschieben"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 23)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Aktuelle Position"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveNextItem.Text = "Nächste verschieben"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveLastItem.Text = "Letzte verschieben"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorAddNewItem.Text = "Neu hinzufügen"
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorDeleteItem.Text = "Löschen"
        '
        'TblTexteBindingNavigatorSaveItem
        '
        Me.TblTexteBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.TblTexteBindingNavigatorSaveItem.Enabled = False
        Me.TblTexteBindingNavigatorSaveItem.Image = Global.galroTix.My.Resources.Resources.disk_yellow
        Me.TblTexteBindingNavigatorSaveItem.Name = "TblTexteBindingNavigatorSaveItem"
        Me.TblTexteBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.TblTexteBindingNavigatorSaveItem.Text = "Daten speichern"
        '
        'ToolStripButtonShowAll
        '
        Me.ToolStripButtonShowAll.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButtonShowAll.Image = Global.galroTix.My.Resources.Resources.checks
        Me.ToolStripButtonShowAll.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonShowAll.Name = "ToolStripButtonShowAll"
        Me.ToolStripButtonShowAll.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButtonShowAll.Text = "Texte aller Veranstaltungen anzeigen"
        '
        'ToolStripButtonArztBriefVorlage
        '
        Me.ToolStripButtonArztBriefVorlage.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButtonArztBriefVorlage.Image = Global.galroTix.My.Resources.Resources.wordIcon
        Me.ToolStripButtonArztBriefVorlage.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonArztBriefVorlage.Name = "ToolStripButtonArztBriefVorlage"
        Me.ToolStripButtonArztBriefVorlage.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButtonArztBriefVorlage.Text = "ArztbriefVorlage"
        Me.ToolStripButtonArztBriefVorlage.ToolTipText = "Arztbrief Vorlage ändern"
        '
        'fDokumente
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(945, 509)
        Me.Controls.Add(Me.TblTexteBindingNavigator)
        Me.Controls.Add(Me.gbDataGrid)
        Me.Controls.Add(Me.Uc_RTFTextBox)
        Me.Name = "fDokumente"
        Me.Text = "ftexte"
        Me.gbDataGrid.ResumeLayout(False)
        CType(Me.dgvTexte, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblTexteBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblTexteBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TblTexteBindingNavigator.ResumeLayout(False)
        Me.TblTexteBindingNavigator.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Uc_RTFTextBox As wclSelvolioControls.ucRTFTextBox
    Friend WithEvents gbDataGrid As System.Windows.Forms.GroupBox
    Friend WithEvents dgvTexte As System.Windows.Forms.DataGridView
    Friend WithEvents TblTexteBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblTexteBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TblTexteBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents dgvtxtTitel As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgvtxtUser As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgvtxtName As System.Windows.Forms.DataGridViewLinkColumn
    Friend WithEvents ToolStripButtonShowAll As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButtonArztBriefVorlage As System.Windows.Forms.ToolStripButton
End Class
