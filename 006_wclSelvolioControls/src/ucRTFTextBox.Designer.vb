<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucRTFTextBox
    Inherits System.Windows.Forms.UserControl

    'UserControl überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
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
        Me.gbTextBox = New System.Windows.Forms.GroupBox()
        Me.TextBox = New System.Windows.Forms.RichTextBox()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.FettToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.KursivToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.UnterstrichenToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.DurchgestrichenToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.SchriftfarbeToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.VollbildschirmToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog()
        Me.gbTextBox.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'gbTextBox
        '
        Me.gbTextBox.Controls.Add(Me.TextBox)
        Me.gbTextBox.Controls.Add(Me.ToolStrip1)
        Me.gbTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gbTextBox.Location = New System.Drawing.Point(0, 0)
        Me.gbTextBox.Name = "gbTextBox"
        Me.gbTextBox.Size = New System.Drawing.Size(434, 155)
        Me.gbTextBox.TabIndex = 0
        Me.gbTextBox.TabStop = False
        Me.gbTextBox.Text = "Text"
        '
        'TextBox
        '
        Me.TextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox.Location = New System.Drawing.Point(3, 41)
        Me.TextBox.Name = "TextBox"
        Me.TextBox.Size = New System.Drawing.Size(428, 111)
        Me.TextBox.TabIndex = 1
        Me.TextBox.Text = ""
        '
        'ToolStrip1
        '
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FettToolStripButton, Me.KursivToolStripButton, Me.UnterstrichenToolStripButton, Me.DurchgestrichenToolStripButton, Me.SchriftfarbeToolStripButton, Me.VollbildschirmToolStripButton})
        Me.ToolStrip1.Location = New System.Drawing.Point(3, 16)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(428, 25)
        Me.ToolStrip1.TabIndex = 0
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'FettToolStripButton
        '
        Me.FettToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.FettToolStripButton.Image = Global.wclSelvolioControls.My.Resources.Resources.fett
        Me.FettToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.FettToolStripButton.Name = "FettToolStripButton"
        Me.FettToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.FettToolStripButton.Text = "Fett"
        '
        'KursivToolStripButton
        '
        Me.KursivToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.KursivToolStripButton.Image = Global.wclSelvolioControls.My.Resources.Resources.kursiv
        Me.KursivToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.KursivToolStripButton.Name = "KursivToolStripButton"
        Me.KursivToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.KursivToolStripButton.Text = "Kursiv"
        '
        'UnterstrichenToolStripButton
        '
        Me.UnterstrichenToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.UnterstrichenToolStripButton.Image = Global.wclSelvolioControls.My.Resources.Resources.underline
        Me.UnterstrichenToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.UnterstrichenToolStripButton.Name = "UnterstrichenToolStripButton"
        Me.UnterstrichenToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.UnterstrichenToolStripButton.Text = "Unterstrichen"
        '
        'DurchgestrichenToolStripButton
        '
        Me.DurchgestrichenToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.DurchgestrichenToolStripButton.Image = Global.wclSelvolioControls.My.Resources.Resources.strikethrough
        Me.DurchgestrichenToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.DurchgestrichenToolStripButton.Name = "DurchgestrichenToolStripButton"
        Me.DurchgestrichenToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.DurchgestrichenToolStripButton.Text = "Durchgestrichen"
        '
        'SchriftfarbeToolStripButton
        '
        Me.SchriftfarbeToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.SchriftfarbeToolStripButton.Image = Global.wclSelvolioControls.My.Resources.Resources.forecolor
        Me.SchriftfarbeToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.SchriftfarbeToolStripButton.Name = "SchriftfarbeToolStripButton"
        Me.SchriftfarbeToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.SchriftfarbeToolStripButton.Text = "Schriftfarbe"
        '
        'VollbildschirmToolStripButton
        '
        Me.VollbildschirmToolStripButton.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.VollbildschirmToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.VollbildschirmToolStripButton.Image = Global.wclSelvolioControls.My.Resources.Resources.zoom_in
        Me.VollbildschirmToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.VollbildschirmToolStripButton.Name = "VollbildschirmToolStripButton"
        Me.VollbildschirmToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.VollbildschirmToolStripButton.Text = "Vollbildschirm"
        '
        'ucRTFTextBox
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.gbTextBox)
        Me.Name = "ucRTFTextBox"
        Me.Size = New System.Drawing.Size(434, 155)
        Me.gbTextBox.ResumeLayout(False)
        Me.gbTextBox.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Public WithEvents gbTextBox As System.Windows.Forms.GroupBox
    Public WithEvents TextBox As System.Windows.Forms.RichTextBox
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents FettToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents KursivToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents UnterstrichenToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents DurchgestrichenToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents SchriftfarbeToolStripButton As System.Windows.Forms.ToolStripButton
    Public WithEvents VollbildschirmToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog

End Class
