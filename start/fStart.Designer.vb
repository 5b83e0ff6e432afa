<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fStart
    Inherits System.Windows.Forms.Form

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

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.tsMain = New System.Windows.Forms.ToolStrip()
        Me.tsbTeilnehmer = New System.Windows.Forms.ToolStripButton("Teilnehmer")
        Me.tsbDokumente = New System.Windows.Forms.ToolStripButton("Dokumente")
        Me.tsbSerienbrief = New System.Windows.Forms.ToolStripButton("Serienbrief")
        Me.tsbEMail = New System.Windows.Forms.ToolStripButton("E-Mail")
        Me.tsbTextbausteine = New System.Windows.Forms.ToolStripButton("Textbausteine")
        Me.tsbArztbriefVorlage = New System.Windows.Forms.ToolStripButton("Arztbrief-Vorlage")
        Me.tsbVersicherungsVorlage = New System.Windows.Forms.ToolStripButton("Versicherungs-Vorlage")
        Me.tsbArztbrief = New System.Windows.Forms.ToolStripButton("Arztbrief")
        Me.tsbVersicherungsbrief = New System.Windows.Forms.ToolStripButton("Versicherungsbrief")
        Me.scMain = New System.Windows.Forms.SplitContainer()
        Me.gbEvents = New System.Windows.Forms.GroupBox()
        Me.dgvEvents = New System.Windows.Forms.DataGridView()
        Me.gbPatienten = New System.Windows.Forms.GroupBox()
        Me.lbPatienten = New System.Windows.Forms.ListBox()
        Me.scMain.Panel1.SuspendLayout()
        Me.scMain.Panel2.SuspendLayout()
        Me.scMain.SuspendLayout()
        Me.SuspendLayout()
        '
        'tsMain
        '
        Me.tsMain.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbTeilnehmer, Me.tsbDokumente, Me.tsbSerienbrief, Me.tsbEMail, Me.tsbTextbausteine, Me.tsbArztbriefVorlage, Me.tsbVersicherungsVorlage, Me.tsbArztbrief, Me.tsbVersicherungsbrief})
        Me.tsMain.Name = "tsMain"
        '
        'scMain
        '
        Me.scMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.scMain.Name = "scMain"
        Me.scMain.Panel1.Controls.Add(Me.gbEvents)
        Me.scMain.Panel2.Controls.Add(Me.gbPatienten)
        Me.scMain.SplitterDistance = 560
        '
        'gbEvents
        '
        Me.gbEvents.Controls.Add(Me.dgvEvents)
        Me.gbEvents.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gbEvents.Name = "gbEvents"
        Me.gbEvents.Text = "Veranstaltungen"
        '
        'dgvEvents
        '
        Me.dgvEvents.AllowUserToAddRows = False
        Me.dgvEvents.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvEvents.Name = "dgvEvents"
        Me.dgvEvents.ReadOnly = True
        Me.dgvEvents.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        '
        'gbPatienten
        '
        Me.gbPatienten.Controls.Add(Me.lbPatienten)
        Me.gbPatienten.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gbPatienten.Name = "gbPatienten"
        Me.gbPatienten.Text = "Patienten"
        '
        'lbPatienten
        '
        Me.lbPatienten.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbPatienten.FormattingEnabled = True
        Me.lbPatienten.Name = "lbPatienten"
        '
        'fStart
        '
        Me.ClientSize = New System.Drawing.Size(1180, 560)
        Me.Controls.Add(Me.scMain)
        Me.Controls.Add(Me.tsMain)
        Me.Name = "fStart"
        Me.Text = "Veranstaltungen und Patienten"
        Me.scMain.Panel1.ResumeLayout(False)
        Me.scMain.Panel2.ResumeLayout(False)
        Me.scMain.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents tsMain As System.Windows.Forms.ToolStrip
    Friend WithEvents tsbTeilnehmer As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbDokumente As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbSerienbrief As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbEMail As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbTextbausteine As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbArztbriefVorlage As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbVersicherungsVorlage As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbArztbrief As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbVersicherungsbrief As System.Windows.Forms.ToolStripButton
    Friend WithEvents scMain As System.Windows.Forms.SplitContainer
    Friend WithEvents gbEvents As System.Windows.Forms.GroupBox
    Friend WithEvents dgvEvents As System.Windows.Forms.DataGridView
    Friend WithEvents gbPatienten As System.Windows.Forms.GroupBox
    Friend WithEvents lbPatienten As System.Windows.Forms.ListBox
End Class
