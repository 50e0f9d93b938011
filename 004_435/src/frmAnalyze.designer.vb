<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAnalyze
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

    Friend WithEvents btnAnalyze As System.Windows.Forms.Button
    Friend WithEvents txtResult As System.Windows.Forms.TextBox
    Friend WithEvents lblEnter As System.Windows.Forms.Label

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.btnAnalyze = New System.Windows.Forms.Button()
        Me.txtResult = New System.Windows.Forms.TextBox()
        Me.lblEnter = New System.Windows.Forms.Label()
        Me.txtString = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'btnAnalyze
        '
        Me.btnAnalyze.Location = New System.Drawing.Point(72, 40)
        Me.btnAnalyze.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.btnAnalyze.Name = "btnAnalyze"
        Me.btnAnalyze.Size = New System.Drawing.Size(173, 29)
        Me.btnAnalyze.TabIndex = 2
        Me.btnAnalyze.Text = "Analyze"
        '
        'txtResult
        '
        Me.txtResult.Location = New System.Drawing.Point(10, 77)
        Me.txtResult.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtResult.Name = "txtResult"
        Me.txtResult.ReadOnly = True
        Me.txtResult.Size = New System.Drawing.Size(297, 20)
        Me.txtResult.TabIndex = 3
        '
        'lblEnter
        '
        Me.lblEnter.AutoSize = True
        Me.lblEnter.Location = New System.Drawing.Point(35, 15)
        Me.lblEnter.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblEnter.Name = "lblEnter"
        Me.lblEnter.Size = New System.Drawing.Size(72, 13)
        Me.lblEnter.TabIndex = 0
        Me.lblEnter.Text = "Enter a string:"
        '
        'txtString
        '
        Me.txtString.Location = New System.Drawing.Point(108, 12)
        Me.txtString.Name = "txtString"
        Me.txtString.Size = New System.Drawing.Size(173, 20)
        Me.txtString.TabIndex = 1
        '
        'frmAnalyze
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(317, 110)
        Me.Controls.Add(Me.txtString)
        Me.Controls.Add(Me.lblEnter)
        Me.Controls.Add(Me.txtResult)
        Me.Controls.Add(Me.btnAnalyze)
        Me.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Name = "frmAnalyze"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Analyze First Character"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

	Friend WithEvents txtString As System.Windows.Forms.TextBox

End Class
