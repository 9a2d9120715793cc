<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AnonymousTypeForm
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
        Me.dgvPeople = New System.Windows.Forms.DataGridView()
        CType(Me.dgvPeople, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dgvPeople
        '
        Me.dgvPeople.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvPeople.Location = New System.Drawing.Point(0, 0)
        Me.dgvPeople.Name = "dgvPeople"
        Me.dgvPeople.ReadOnly = True
        Me.dgvPeople.Size = New System.Drawing.Size(353, 200)
        Me.dgvPeople.TabIndex = 0
        '
        'AnonymousTypeForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(353, 200)
        Me.Controls.Add(Me.dgvPeople)
        Me.Name = "AnonymousTypeForm"
        Me.Text = "Anonymous type form"
        CType(Me.dgvPeople, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents dgvPeople As System.Windows.Forms.DataGridView

End Class
