<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmQuiz
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.Container

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.btnInterpret = New System.Windows.Forms.Button()
        Me.lblQuestion = New System.Windows.Forms.Label()
        Me.txtReply = New System.Windows.Forms.TextBox()
        Me.txtName = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'btnInterpret
        '
        Me.btnInterpret.Location = New System.Drawing.Point(43, 40)
        Me.btnInterpret.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.btnInterpret.Name = "btnInterpret"
        Me.btnInterpret.Size = New System.Drawing.Size(173, 29)
        Me.btnInterpret.TabIndex = 2
        Me.btnInterpret.Text = "Interpret Answer"
        '
        'lblQuestion
        '
        Me.lblQuestion.Location = New System.Drawing.Point(20, 6)
        Me.lblQuestion.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.lblQuestion.Name = "lblQuestion"
        Me.lblQuestion.Size = New System.Drawing.Size(102, 31)
        Me.lblQuestion.TabIndex = 0
        Me.lblQuestion.Text = "What was President Wilson's first name?"
        '
        'txtReply
        '
        Me.txtReply.Location = New System.Drawing.Point(8, 78)
        Me.txtReply.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtReply.Name = "txtReply"
        Me.txtReply.ReadOnly = True
        Me.txtReply.Size = New System.Drawing.Size(243, 20)
        Me.txtReply.TabIndex = 3
        '
        'txtName
        '
        Me.txtName.Location = New System.Drawing.Point(129, 11)
        Me.txtName.Name = "txtName"
        Me.txtName.Size = New System.Drawing.Size(102, 20)
        Me.txtName.TabIndex = 1
        '
        'frmQuiz
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(259, 105)
        Me.Controls.Add(Me.txtName)
        Me.Controls.Add(Me.txtReply)
        Me.Controls.Add(Me.lblQuestion)
        Me.Controls.Add(Me.btnInterpret)
        Me.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Name = "frmQuiz"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Quiz"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnInterpret As System.Windows.Forms.Button
    Friend WithEvents lblQuestion As System.Windows.Forms.Label
    Friend WithEvents txtReply As System.Windows.Forms.TextBox
    Friend WithEvents txtName As System.Windows.Forms.TextBox

End Class
