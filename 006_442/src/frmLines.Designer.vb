<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmLines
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
        Me.lstLines = New System.Windows.Forms.ListBox
        Me.lblActors = New System.Windows.Forms.Label
        Me.txtActor = New System.Windows.Forms.TextBox
        Me.lblLines = New System.Windows.Forms.Label
        Me.btnDetermine = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'lstLines
        '
        Me.lstLines.FormattingEnabled = True
        Me.lstLines.Items.AddRange(New Object() {"1. I coulda been a contender. ", "2. I’m gonna make him an offer he can’t refuse.", "3. Play it Sam.", "4. We’ll always have Paris. ", "5. May the force be with you.", "6. I hate snakes.", "7. I’m king of the world!", "8. You’re gonna need a bigger boat."})
        Me.lstLines.Location = New System.Drawing.Point(12, 34)
        Me.lstLines.Name = "lstLines"
        Me.lstLines.Size = New System.Drawing.Size(235, 108)
        Me.lstLines.TabIndex = 0
        '
        'lblActors
        '
        Me.lblActors.AutoSize = True
        Me.lblActors.Location = New System.Drawing.Point(255, 87)
        Me.lblActors.Name = "lblActors"
        Me.lblActors.Size = New System.Drawing.Size(35, 13)
        Me.lblActors.TabIndex = 1
        Me.lblActors.Text = "Actor:"
        '
        'txtActor
        '
        Me.txtActor.Location = New System.Drawing.Point(296, 84)
        Me.txtActor.Name = "txtActor"
        Me.txtActor.ReadOnly = True
        Me.txtActor.Size = New System.Drawing.Size(100, 20)
        Me.txtActor.TabIndex = 2
        '
        'lblLines
        '
        Me.lblLines.AutoSize = True
        Me.lblLines.Location = New System.Drawing.Point(12, 9)
        Me.lblLines.Name = "lblLines"
        Me.lblLines.Size = New System.Drawing.Size(151, 13)
        Me.lblLines.TabIndex = 3
        Me.lblLines.Text = "Lines spoken by leading actor:"
        '
        'btnDetermine
        '
        Me.btnDetermine.Location = New System.Drawing.Point(258, 34)
        Me.btnDetermine.Name = "btnDetermine"
        Me.btnDetermine.Size = New System.Drawing.Size(138, 29)
        Me.btnDetermine.TabIndex = 4
        Me.btnDetermine.Text = "Determine the Actor"
        Me.btnDetermine.UseVisualStyleBackColor = True
        '
        'frmLines
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(407, 150)
        Me.Controls.Add(Me.btnDetermine)
        Me.Controls.Add(Me.lblLines)
        Me.Controls.Add(Me.txtActor)
        Me.Controls.Add(Me.lblActors)
        Me.Controls.Add(Me.lstLines)
        Me.Name = "frmLines"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Famous Lines"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lstLines As System.Windows.Forms.ListBox
    Friend WithEvents lblActors As System.Windows.Forms.Label
    Friend WithEvents txtActor As System.Windows.Forms.TextBox
    Friend WithEvents lblLines As System.Windows.Forms.Label
    Friend WithEvents btnDetermine As System.Windows.Forms.Button

End Class
