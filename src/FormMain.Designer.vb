<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormMain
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
        Me.ts = New System.Windows.Forms.ToolStrip()
        Me.tsbInstruction = New System.Windows.Forms.ToolStripButton()
        Me.tsbAbout = New System.Windows.Forms.ToolStripButton()
        Me.tslLingua = New System.Windows.Forms.ToolStripLabel()
        Me.tscLingua = New System.Windows.Forms.ToolStripComboBox()
        Me.ts.SuspendLayout()
        Me.SuspendLayout()
        '
        'ts
        '
        Me.ts.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbInstruction, Me.tsbAbout, Me.tslLingua, Me.tscLingua})
        Me.ts.Location = New System.Drawing.Point(0, 0)
        Me.ts.Name = "ts"
        Me.ts.Size = New System.Drawing.Size(624, 25)
        Me.ts.TabIndex = 0
        '
        'tsbInstruction
        '
        Me.tsbInstruction.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tsbInstruction.Name = "tsbInstruction"
        Me.tsbInstruction.Size = New System.Drawing.Size(66, 22)
        '
        'tsbAbout
        '
        Me.tsbAbout.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tsbAbout.Name = "tsbAbout"
        Me.tsbAbout.Size = New System.Drawing.Size(78, 22)
        '
        'tslLingua
        '
        Me.tslLingua.Name = "tslLingua"
        Me.tslLingua.Size = New System.Drawing.Size(45, 22)
        '
        'tscLingua
        '
        Me.tscLingua.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.tscLingua.Name = "tscLingua"
        Me.tscLingua.Size = New System.Drawing.Size(80, 25)
        '
        'FormMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(624, 441)
        Me.Controls.Add(Me.ts)
        Me.Name = "FormMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ElbeVia"
        Me.ts.ResumeLayout(False)
        Me.ts.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents ts As System.Windows.Forms.ToolStrip
    Friend WithEvents tsbInstruction As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbAbout As System.Windows.Forms.ToolStripButton
    Friend WithEvents tslLingua As System.Windows.Forms.ToolStripLabel
    Friend WithEvents tscLingua As System.Windows.Forms.ToolStripComboBox
End Class
