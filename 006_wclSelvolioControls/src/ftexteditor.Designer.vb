<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ftexteditor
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ftexteditor))
        Me.UcRTFTextBox1 = New wclSelvolioControls.ucRTFTextBox()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.TakIt = New System.Windows.Forms.ToolStripButton()
        Me.Abbruch = New System.Windows.Forms.ToolStripButton()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'UcRTFTextBox1
        '
        Me.UcRTFTextBox1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.UcRTFTextBox1.Bold = False
        Me.UcRTFTextBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UcRTFTextBox1.Italic = False
        Me.UcRTFTextBox1.Location = New System.Drawing.Point(0, 0)
        Me.UcRTFTextBox1.Name = "UcRTFTextBox1"
        Me.UcRTFTextBox1.Padding = New System.Windows.Forms.Padding(0, 20, 0, 0)
        Me.UcRTFTextBox1.ptSize = 8.25!
        Me.UcRTFTextBox1.rtf = "{\rtf1\ansi\ansicpg1252\deff0\deflang1031{\fonttbl{\f0\fnil\fcharset0 Verdana;}}" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "\viewkind4\uc1\pard\f0\fs17\par" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "}" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.UcRTFTextBox1.Size = New System.Drawing.Size(1214, 641)
        Me.UcRTFTextBox1.Strikeout = False
        Me.UcRTFTextBox1.TabIndex = 0
        Me.UcRTFTextBox1.Underline = False
        '
        'ToolStrip1
        '
        Me.ToolStrip1.AutoSize = False
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TakIt, Me.Abbruch})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(1214, 35)
        Me.ToolStrip1.TabIndex = 1
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'TakIt
        '
        Me.TakIt.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.TakIt.Image = Global.wclSelvolioControls.My.Resources.Resources.document_down
        Me.TakIt.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TakIt.Name = "TakIt"
        Me.TakIt.Size = New System.Drawing.Size(36, 32)
        Me.TakIt.Text = "Text übernehmen"
        '
        'Abbruch
        '
        Me.Abbruch.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.Abbruch.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Abbruch.Image = Global.wclSelvolioControls.My.Resources.Resources.door
        Me.Abbruch.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Abbruch.Name = "Abbruch"
        Me.Abbruch.Size = New System.Drawing.Size(36, 32)
        Me.Abbruch.Text = "Abbrechen"
        '
        'ftexteditor
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1214, 641)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.UcRTFTextBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "ftexteditor"
        Me.Text = "Texteditor"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents UcRTFTextBox1 As ucRTFTextBox
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents TakIt As System.Windows.Forms.ToolStripButton
    Friend WithEvents Abbruch As System.Windows.Forms.ToolStripButton

End Class
