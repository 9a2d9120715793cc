<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainForm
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
        Me.btnEasyLambda = New System.Windows.Forms.Button()
        Me.btnMediumLambda = New System.Windows.Forms.Button()
        Me.btnAnonymousTypeFormal = New System.Windows.Forms.Button()
        Me.btnAnonymousTypeNickName = New System.Windows.Forms.Button()
        Me.btnAnonymousTypeBugged = New System.Windows.Forms.Button()
        Me.gbxLambdaExamples = New System.Windows.Forms.GroupBox()
        Me.btnInsaneRewritten = New System.Windows.Forms.Button()
        Me.btnInsaneLambda = New System.Windows.Forms.Button()
        Me.btnHardLambda = New System.Windows.Forms.Button()
        Me.gbxAnonymousTypeExamples = New System.Windows.Forms.GroupBox()
        Me.gbxForEachExamples = New System.Windows.Forms.GroupBox()
        Me.btnForEach = New System.Windows.Forms.Button()
        Me.gbxEmitExamples = New System.Windows.Forms.GroupBox()
        Me.btnExpressionTrees = New System.Windows.Forms.Button()
        Me.btnEmit = New System.Windows.Forms.Button()
        Me.gbxLambdaExamples.SuspendLayout()
        Me.gbxAnonymousTypeExamples.SuspendLayout()
        Me.gbxForEachExamples.SuspendLayout()
        Me.gbxEmitExamples.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnEasyLambda
        '
        Me.btnEasyLambda.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnEasyLambda.Location = New System.Drawing.Point(6, 19)
        Me.btnEasyLambda.Name = "btnEasyLambda"
        Me.btnEasyLambda.Size = New System.Drawing.Size(388, 35)
        Me.btnEasyLambda.TabIndex = 0
        Me.btnEasyLambda.Text = "Easy lambda"
        Me.btnEasyLambda.UseVisualStyleBackColor = True
        '
        'btnMediumLambda
        '
        Me.btnMediumLambda.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnMediumLambda.Location = New System.Drawing.Point(6, 60)
        Me.btnMediumLambda.Name = "btnMediumLambda"
        Me.btnMediumLambda.Size = New System.Drawing.Size(388, 35)
        Me.btnMediumLambda.TabIndex = 1
        Me.btnMediumLambda.Text = "Medium lambda"
        Me.btnMediumLambda.UseVisualStyleBackColor = True
        '
        'btnAnonymousTypeFormal
        '
        Me.btnAnonymousTypeFormal.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAnonymousTypeFormal.Location = New System.Drawing.Point(6, 19)
        Me.btnAnonymousTypeFormal.Name = "btnAnonymousTypeFormal"
        Me.btnAnonymousTypeFormal.Size = New System.Drawing.Size(388, 35)
        Me.btnAnonymousTypeFormal.TabIndex = 2
        Me.btnAnonymousTypeFormal.Text = "Anonymous type formal"
        Me.btnAnonymousTypeFormal.UseVisualStyleBackColor = True
        '
        'btnAnonymousTypeNickName
        '
        Me.btnAnonymousTypeNickName.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAnonymousTypeNickName.Location = New System.Drawing.Point(6, 60)
        Me.btnAnonymousTypeNickName.Name = "btnAnonymousTypeNickName"
        Me.btnAnonymousTypeNickName.Size = New System.Drawing.Size(388, 35)
        Me.btnAnonymousTypeNickName.TabIndex = 3
        Me.btnAnonymousTypeNickName.Text = "Anonymous type nickname"
        Me.btnAnonymousTypeNickName.UseVisualStyleBackColor = True
        '
        'btnAnonymousTypeBugged
        '
        Me.btnAnonymousTypeBugged.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAnonymousTypeBugged.Location = New System.Drawing.Point(6, 105)
        Me.btnAnonymousTypeBugged.Name = "btnAnonymousTypeBugged"
        Me.btnAnonymousTypeBugged.Size = New System.Drawing.Size(388, 33)
        Me.btnAnonymousTypeBugged.TabIndex = 4
        Me.btnAnonymousTypeBugged.Text = "Anonymous type bugged"
        Me.btnAnonymousTypeBugged.UseVisualStyleBackColor = True
        '
        'gbxLambdaExamples
        '
        Me.gbxLambdaExamples.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gbxLambdaExamples.Controls.Add(Me.btnInsaneRewritten)
        Me.gbxLambdaExamples.Controls.Add(Me.btnInsaneLambda)
        Me.gbxLambdaExamples.Controls.Add(Me.btnHardLambda)
        Me.gbxLambdaExamples.Controls.Add(Me.btnEasyLambda)
        Me.gbxLambdaExamples.Controls.Add(Me.btnMediumLambda)
        Me.gbxLambdaExamples.Location = New System.Drawing.Point(12, 78)
        Me.gbxLambdaExamples.Name = "gbxLambdaExamples"
        Me.gbxLambdaExamples.Size = New System.Drawing.Size(400, 221)
        Me.gbxLambdaExamples.TabIndex = 5
        Me.gbxLambdaExamples.TabStop = False
        Me.gbxLambdaExamples.Text = "Lambda examples"
        '
        'btnInsaneRewritten
        '
        Me.btnInsaneRewritten.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnInsaneRewritten.Location = New System.Drawing.Point(6, 180)
        Me.btnInsaneRewritten.Name = "btnInsaneRewritten"
        Me.btnInsaneRewritten.Size = New System.Drawing.Size(388, 35)
        Me.btnInsaneRewritten.TabIndex = 7
        Me.btnInsaneRewritten.Text = "Insane lambda rewritten"
        Me.btnInsaneRewritten.UseVisualStyleBackColor = True
        '
        'btnInsaneLambda
        '
        Me.btnInsaneLambda.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnInsaneLambda.Location = New System.Drawing.Point(6, 139)
        Me.btnInsaneLambda.Name = "btnInsaneLambda"
        Me.btnInsaneLambda.Size = New System.Drawing.Size(388, 35)
        Me.btnInsaneLambda.TabIndex = 3
        Me.btnInsaneLambda.Text = "Insane lambda"
        Me.btnInsaneLambda.UseVisualStyleBackColor = True
        '
        'btnHardLambda
        '
        Me.btnHardLambda.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnHardLambda.Location = New System.Drawing.Point(6, 98)
        Me.btnHardLambda.Name = "btnHardLambda"
        Me.btnHardLambda.Size = New System.Drawing.Size(388, 35)
        Me.btnHardLambda.TabIndex = 2
        Me.btnHardLambda.Text = "Hard lambda"
        Me.btnHardLambda.UseVisualStyleBackColor = True
        '
        'gbxAnonymousTypeExamples
        '
        Me.gbxAnonymousTypeExamples.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gbxAnonymousTypeExamples.Controls.Add(Me.btnAnonymousTypeFormal)
        Me.gbxAnonymousTypeExamples.Controls.Add(Me.btnAnonymousTypeBugged)
        Me.gbxAnonymousTypeExamples.Controls.Add(Me.btnAnonymousTypeNickName)
        Me.gbxAnonymousTypeExamples.Location = New System.Drawing.Point(12, 305)
        Me.gbxAnonymousTypeExamples.Name = "gbxAnonymousTypeExamples"
        Me.gbxAnonymousTypeExamples.Size = New System.Drawing.Size(400, 144)
        Me.gbxAnonymousTypeExamples.TabIndex = 6
        Me.gbxAnonymousTypeExamples.TabStop = False
        Me.gbxAnonymousTypeExamples.Text = "Anonymous type examples"
        '
        'gbxForEachExamples
        '
        Me.gbxForEachExamples.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gbxForEachExamples.Controls.Add(Me.btnForEach)
        Me.gbxForEachExamples.Location = New System.Drawing.Point(12, 12)
        Me.gbxForEachExamples.Name = "gbxForEachExamples"
        Me.gbxForEachExamples.Size = New System.Drawing.Size(400, 60)
        Me.gbxForEachExamples.TabIndex = 7
        Me.gbxForEachExamples.TabStop = False
        Me.gbxForEachExamples.Text = "For each examples"
        '
        'btnForEach
        '
        Me.btnForEach.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnForEach.Location = New System.Drawing.Point(6, 19)
        Me.btnForEach.Name = "btnForEach"
        Me.btnForEach.Size = New System.Drawing.Size(388, 35)
        Me.btnForEach.TabIndex = 1
        Me.btnForEach.Text = "For each"
        Me.btnForEach.UseVisualStyleBackColor = True
        '
        'gbxEmitExamples
        '
        Me.gbxEmitExamples.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gbxEmitExamples.Controls.Add(Me.btnExpressionTrees)
        Me.gbxEmitExamples.Controls.Add(Me.btnEmit)
        Me.gbxEmitExamples.Location = New System.Drawing.Point(12, 455)
        Me.gbxEmitExamples.Name = "gbxEmitExamples"
        Me.gbxEmitExamples.Size = New System.Drawing.Size(400, 101)
        Me.gbxEmitExamples.TabIndex = 8
        Me.gbxEmitExamples.TabStop = False
        Me.gbxEmitExamples.Text = "Emit examples"
        '
        'btnExpressionTrees
        '
        Me.btnExpressionTrees.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnExpressionTrees.Location = New System.Drawing.Point(6, 60)
        Me.btnExpressionTrees.Name = "btnExpressionTrees"
        Me.btnExpressionTrees.Size = New System.Drawing.Size(388, 35)
        Me.btnExpressionTrees.TabIndex = 4
        Me.btnExpressionTrees.Text = "Expression trees"
        Me.btnExpressionTrees.UseVisualStyleBackColor = True
        '
        'btnEmit
        '
        Me.btnEmit.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnEmit.Location = New System.Drawing.Point(6, 19)
        Me.btnEmit.Name = "btnEmit"
        Me.btnEmit.Size = New System.Drawing.Size(388, 35)
        Me.btnEmit.TabIndex = 3
        Me.btnEmit.Text = "Emit"
        Me.btnEmit.UseVisualStyleBackColor = True
        '
        'MainForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(424, 565)
        Me.Controls.Add(Me.gbxEmitExamples)
        Me.Controls.Add(Me.gbxForEachExamples)
        Me.Controls.Add(Me.gbxAnonymousTypeExamples)
        Me.Controls.Add(Me.gbxLambdaExamples)
        Me.MinimumSize = New System.Drawing.Size(247, 497)
        Me.Name = "MainForm"
        Me.Text = "Main form"
        Me.gbxLambdaExamples.ResumeLayout(False)
        Me.gbxAnonymousTypeExamples.ResumeLayout(False)
        Me.gbxForEachExamples.ResumeLayout(False)
        Me.gbxEmitExamples.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnEasyLambda As System.Windows.Forms.Button
    Friend WithEvents btnMediumLambda As System.Windows.Forms.Button
    Friend WithEvents btnAnonymousTypeFormal As System.Windows.Forms.Button
    Friend WithEvents btnAnonymousTypeNickName As System.Windows.Forms.Button
    Friend WithEvents btnAnonymousTypeBugged As System.Windows.Forms.Button
    Friend WithEvents gbxLambdaExamples As System.Windows.Forms.GroupBox
    Friend WithEvents gbxAnonymousTypeExamples As System.Windows.Forms.GroupBox
    Friend WithEvents btnHardLambda As System.Windows.Forms.Button
    Friend WithEvents btnInsaneLambda As System.Windows.Forms.Button
    Friend WithEvents btnInsaneRewritten As System.Windows.Forms.Button
    Friend WithEvents gbxForEachExamples As System.Windows.Forms.GroupBox
    Friend WithEvents btnForEach As System.Windows.Forms.Button
    Friend WithEvents gbxEmitExamples As System.Windows.Forms.GroupBox
    Friend WithEvents btnExpressionTrees As System.Windows.Forms.Button
    Friend WithEvents btnEmit As System.Windows.Forms.Button
End Class
