<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFICA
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
        Me.lblToDate = New System.Windows.Forms.Label
        Me.lblCurrent = New System.Windows.Forms.Label
        Me.lblTax = New System.Windows.Forms.Label
        Me.btnCalculate = New System.Windows.Forms.Button
        Me.txtTax = New System.Windows.Forms.TextBox
        Me.txtToDate = New System.Windows.Forms.TextBox
        Me.txtCurrent = New System.Windows.Forms.TextBox
        Me.SuspendLayout()
        '
        'lblToDate
        '
        Me.lblToDate.Location = New System.Drawing.Point(10, 13)
        Me.lblToDate.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.lblToDate.Name = "lblToDate"
        Me.lblToDate.Size = New System.Drawing.Size(151, 29)
        Me.lblToDate.TabIndex = 0
        Me.lblToDate.Text = "Total earnings for this year prior to the current pay period:"
        '
        'lblCurrent
        '
        Me.lblCurrent.Location = New System.Drawing.Point(63, 54)
        Me.lblCurrent.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.lblCurrent.Name = "lblCurrent"
        Me.lblCurrent.Size = New System.Drawing.Size(96, 28)
        Me.lblCurrent.TabIndex = 2
        Me.lblCurrent.Text = "Earnings for the current pay period:"
        '
        'lblTax
        '
        Me.lblTax.Location = New System.Drawing.Point(62, 128)
        Me.lblTax.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.lblTax.Name = "lblTax"
        Me.lblTax.Size = New System.Drawing.Size(97, 30)
        Me.lblTax.TabIndex = 5
        Me.lblTax.Text = "FICA taxes for the current pay period:"
        '
        'btnCalculate
        '
        Me.btnCalculate.Location = New System.Drawing.Point(14, 89)
        Me.btnCalculate.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.btnCalculate.Name = "btnCalculate"
        Me.btnCalculate.Size = New System.Drawing.Size(203, 29)
        Me.btnCalculate.TabIndex = 4
        Me.btnCalculate.Text = "Calculate FICA Taxes"
        '
        'txtTax
        '
        Me.txtTax.Location = New System.Drawing.Point(166, 133)
        Me.txtTax.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtTax.Name = "txtTax"
        Me.txtTax.ReadOnly = True
        Me.txtTax.Size = New System.Drawing.Size(53, 20)
        Me.txtTax.TabIndex = 6
        '
        'txtToDate
        '
        Me.txtToDate.Location = New System.Drawing.Point(166, 19)
        Me.txtToDate.Name = "txtToDate"
        Me.txtToDate.Size = New System.Drawing.Size(53, 20)
        Me.txtToDate.TabIndex = 1
        '
        'txtCurrent
        '
        Me.txtCurrent.Location = New System.Drawing.Point(166, 54)
        Me.txtCurrent.Name = "txtCurrent"
        Me.txtCurrent.Size = New System.Drawing.Size(53, 20)
        Me.txtCurrent.TabIndex = 3
        '
        'frmFICA
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(232, 167)
        Me.Controls.Add(Me.txtCurrent)
        Me.Controls.Add(Me.txtToDate)
        Me.Controls.Add(Me.txtTax)
        Me.Controls.Add(Me.btnCalculate)
        Me.Controls.Add(Me.lblTax)
        Me.Controls.Add(Me.lblCurrent)
        Me.Controls.Add(Me.lblToDate)
        Me.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Name = "frmFICA"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FICA Taxes"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblToDate As System.Windows.Forms.Label
    Friend WithEvents lblCurrent As System.Windows.Forms.Label
    Friend WithEvents lblTax As System.Windows.Forms.Label
    Friend WithEvents btnCalculate As System.Windows.Forms.Button
    Friend WithEvents txtTax As System.Windows.Forms.TextBox
    Friend WithEvents txtToDate As System.Windows.Forms.TextBox
    Friend WithEvents txtCurrent As System.Windows.Forms.TextBox

End Class
