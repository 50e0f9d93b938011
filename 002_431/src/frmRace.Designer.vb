<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRace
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

    Friend WithEvents btnDescribe As System.Windows.Forms.Button
    Friend WithEvents lblPosition As System.Windows.Forms.Label
    Friend WithEvents txtOutcome As System.Windows.Forms.TextBox

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.btnDescribe = New System.Windows.Forms.Button()
        Me.txtOutcome = New System.Windows.Forms.TextBox()
        Me.lblPosition = New System.Windows.Forms.Label()
        Me.txtPosition = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'btnDescribe
        '
        Me.btnDescribe.Location = New System.Drawing.Point(13, 47)
        Me.btnDescribe.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.btnDescribe.Name = "btnDescribe"
        Me.btnDescribe.Size = New System.Drawing.Size(175, 29)
        Me.btnDescribe.TabIndex = 2
        Me.btnDescribe.Text = "Evaluate Position"
        '
        'txtOutcome
        '
        Me.txtOutcome.Location = New System.Drawing.Point(13, 88)
        Me.txtOutcome.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtOutcome.Name = "txtOutcome"
        Me.txtOutcome.ReadOnly = True
        Me.txtOutcome.Size = New System.Drawing.Size(175, 20)
        Me.txtOutcome.TabIndex = 3
        '
        'lblPosition
        '
        Me.lblPosition.Location = New System.Drawing.Point(39, 9)
        Me.lblPosition.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.lblPosition.Name = "lblPosition"
        Me.lblPosition.Size = New System.Drawing.Size(92, 32)
        Me.lblPosition.TabIndex = 0
        Me.lblPosition.Text = "Finishing position  (1, 2, 3, . . .):"
        '
        'txtPosition
        '
        Me.txtPosition.Location = New System.Drawing.Point(138, 15)
        Me.txtPosition.Name = "txtPosition"
        Me.txtPosition.Size = New System.Drawing.Size(20, 20)
        Me.txtPosition.TabIndex = 1
        '
        'frmRace
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(201, 118)
        Me.Controls.Add(Me.txtPosition)
        Me.Controls.Add(Me.txtOutcome)
        Me.Controls.Add(Me.lblPosition)
        Me.Controls.Add(Me.btnDescribe)
        Me.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Name = "frmRace"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Horse Race"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtPosition As System.Windows.Forms.TextBox

End Class
