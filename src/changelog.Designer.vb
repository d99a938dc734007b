<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class changelog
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(changelog))
        Me.changes = New System.Windows.Forms.RichTextBox()
        Me.SuspendLayout()
        '
        'changes
        '
        Me.changes.BackColor = System.Drawing.Color.White
        Me.changes.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.changes.Dock = System.Windows.Forms.DockStyle.Fill
        Me.changes.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.changes.ForeColor = System.Drawing.Color.FromArgb(CType(CType(124, Byte), Integer), CType(CType(133, Byte), Integer), CType(CType(142, Byte), Integer))
        Me.changes.Location = New System.Drawing.Point(10, 10)
        Me.changes.Name = "changes"
        Me.changes.ReadOnly = True
        Me.changes.Size = New System.Drawing.Size(400, 260)
        Me.changes.TabIndex = 0
        Me.changes.Text = resources.GetString("changes.Text")
        '
        'changelog
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(420, 280)
        Me.Controls.Add(Me.changes)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "changelog"
        Me.Padding = New System.Windows.Forms.Padding(10)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Changelog » Theme Manager | © skins.example"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents changes As RichTextBox
End Class
