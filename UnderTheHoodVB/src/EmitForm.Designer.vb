<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EmitForm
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
        Me.txtEmit = New System.Windows.Forms.TextBox()
        Me.btnEmitException = New System.Windows.Forms.Button()
        Me.btnEmit = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'txtEmit
        '
        Me.txtEmit.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtEmit.Location = New System.Drawing.Point(12, 12)
        Me.txtEmit.Multiline = True
        Me.txtEmit.Name = "txtEmit"
        Me.txtEmit.Size = New System.Drawing.Size(329, 301)
        Me.txtEmit.TabIndex = 0
        '
        'btnEmitException
        '
        Me.btnEmitException.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnEmitException.Location = New System.Drawing.Point(253, 319)
        Me.btnEmitException.Name = "btnEmitException"
        Me.btnEmitException.Size = New System.Drawing.Size(88, 23)
        Me.btnEmitException.TabIndex = 1
        Me.btnEmitException.Text = "Emit exception"
        Me.btnEmitException.UseVisualStyleBackColor = True
        '
        'btnEmit
        '
        Me.btnEmit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnEmit.Location = New System.Drawing.Point(159, 319)
        Me.btnEmit.Name = "btnEmit"
        Me.btnEmit.Size = New System.Drawing.Size(88, 23)
        Me.btnEmit.TabIndex = 2
        Me.btnEmit.Text = "Emit"
        Me.btnEmit.UseVisualStyleBackColor = True
        '
        'EmitForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(353, 354)
        Me.Controls.Add(Me.btnEmit)
        Me.Controls.Add(Me.btnEmitException)
        Me.Controls.Add(Me.txtEmit)
        Me.Name = "EmitForm"
        Me.Text = "Emit"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtEmit As System.Windows.Forms.TextBox
    Friend WithEvents btnEmitException As System.Windows.Forms.Button
    Friend WithEvents btnEmit As System.Windows.Forms.Button

End Class
