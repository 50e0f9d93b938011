<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmStatus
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
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblCosts = New System.Windows.Forms.Label()
        Me.lblRev = New System.Windows.Forms.Label()
        Me.btnShow = New System.Windows.Forms.Button()
        Me.txtResult = New System.Windows.Forms.TextBox()
        Me.txtCosts = New System.Windows.Forms.TextBox()
        Me.txtRev = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'lblCosts
        '
        Me.lblCosts.AutoSize = True
        Me.lblCosts.Location = New System.Drawing.Point(52, 12)
        Me.lblCosts.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblCosts.Name = "lblCosts"
        Me.lblCosts.Size = New System.Drawing.Size(36, 13)
        Me.lblCosts.TabIndex = 0
        Me.lblCosts.Text = "Costs:"
        '
        'lblRev
        '
        Me.lblRev.AutoSize = True
        Me.lblRev.Location = New System.Drawing.Point(36, 37)
        Me.lblRev.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblRev.Name = "lblRev"
        Me.lblRev.Size = New System.Drawing.Size(54, 13)
        Me.lblRev.TabIndex = 2
        Me.lblRev.Text = "Revenue:"
        '
        'btnShow
        '
        Me.btnShow.Location = New System.Drawing.Point(34, 60)
        Me.btnShow.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.btnShow.Name = "btnShow"
        Me.btnShow.Size = New System.Drawing.Size(121, 29)
        Me.btnShow.TabIndex = 4
        Me.btnShow.Text = "Show Financial Status"
        '
        'txtResult
        '
        Me.txtResult.Location = New System.Drawing.Point(34, 96)
        Me.txtResult.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtResult.Name = "txtResult"
        Me.txtResult.ReadOnly = True
        Me.txtResult.Size = New System.Drawing.Size(121, 20)
        Me.txtResult.TabIndex = 5
        '
        'txtCosts
        '
        Me.txtCosts.Location = New System.Drawing.Point(88, 10)
        Me.txtCosts.Name = "txtCosts"
        Me.txtCosts.Size = New System.Drawing.Size(63, 20)
        Me.txtCosts.TabIndex = 1
        '
        'txtRev
        '
        Me.txtRev.Location = New System.Drawing.Point(87, 34)
        Me.txtRev.Name = "txtRev"
        Me.txtRev.Size = New System.Drawing.Size(63, 20)
        Me.txtRev.TabIndex = 3
        '
        'frmStatus
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(189, 123)
        Me.Controls.Add(Me.txtRev)
        Me.Controls.Add(Me.txtCosts)
        Me.Controls.Add(Me.txtResult)
        Me.Controls.Add(Me.btnShow)
        Me.Controls.Add(Me.lblRev)
        Me.Controls.Add(Me.lblCosts)
        Me.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Name = "frmStatus"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Profit/Loss"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblCosts As System.Windows.Forms.Label
    Friend WithEvents lblRev As System.Windows.Forms.Label
    Friend WithEvents btnShow As System.Windows.Forms.Button
    Friend WithEvents txtResult As System.Windows.Forms.TextBox
    Friend WithEvents txtCosts As System.Windows.Forms.TextBox
    Friend WithEvents txtRev As System.Windows.Forms.TextBox

End Class
