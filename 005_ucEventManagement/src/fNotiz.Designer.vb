<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fNotiz
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.tbNotiz = New System.Windows.Forms.TextBox
        Me.okBtn = New System.Windows.Forms.Button
        Me.CancelBtn = New System.Windows.Forms.Button
        Me.ExtraBtn = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'tbNotiz
        '
        Me.tbNotiz.Location = New System.Drawing.Point(258, 70)
        Me.tbNotiz.Multiline = True
        Me.tbNotiz.Name = "tbNotiz"
        Me.tbNotiz.Size = New System.Drawing.Size(100, 19)
        Me.tbNotiz.TabIndex = 0
        '
        'okBtn
        '
        Me.okBtn.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.okBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.okBtn.Location = New System.Drawing.Point(379, 224)
        Me.okBtn.Name = "okBtn"
        Me.okBtn.Size = New System.Drawing.Size(75, 21)
        Me.okBtn.TabIndex = 1
        Me.okBtn.Text = "Ok"
        Me.okBtn.UseVisualStyleBackColor = True
        '
        'CancelBtn
        '
        Me.CancelBtn.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.CancelBtn.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.CancelBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelBtn.Location = New System.Drawing.Point(298, 224)
        Me.CancelBtn.Name = "CancelBtn"
        Me.CancelBtn.Size = New System.Drawing.Size(75, 21)
        Me.CancelBtn.TabIndex = 2
        Me.CancelBtn.Text = "Abbrechen"
        Me.CancelBtn.UseVisualStyleBackColor = True
        '
        'ExtraBtn
        '
        Me.ExtraBtn.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ExtraBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExtraBtn.Location = New System.Drawing.Point(217, 224)
        Me.ExtraBtn.Name = "ExtraBtn"
        Me.ExtraBtn.Size = New System.Drawing.Size(75, 21)
        Me.ExtraBtn.TabIndex = 3
        Me.ExtraBtn.Text = "?"
        Me.ExtraBtn.UseVisualStyleBackColor = True
        Me.ExtraBtn.Visible = False
        '
        'fNotiz
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(466, 248)
        Me.Controls.Add(Me.ExtraBtn)
        Me.Controls.Add(Me.CancelBtn)
        Me.Controls.Add(Me.okBtn)
        Me.Controls.Add(Me.tbNotiz)
        Me.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "fNotiz"
        Me.Text = "Notizen"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents tbNotiz As System.Windows.Forms.TextBox
    Friend WithEvents okBtn As System.Windows.Forms.Button
    Friend WithEvents CancelBtn As System.Windows.Forms.Button
    Friend WithEvents ExtraBtn As System.Windows.Forms.Button
End Class
