<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFee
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
        Me.grpAge = New System.Windows.Forms.GroupBox()
        Me.radSenior = New System.Windows.Forms.RadioButton()
        Me.radAdult = New System.Windows.Forms.RadioButton()
        Me.radMinor = New System.Windows.Forms.RadioButton()
        Me.radChild = New System.Windows.Forms.RadioButton()
        Me.btnDetermine = New System.Windows.Forms.Button()
        Me.lblFee = New System.Windows.Forms.Label()
        Me.txtFee = New System.Windows.Forms.TextBox()
        Me.grpAge.SuspendLayout()
        Me.SuspendLayout()
        '
        'grpAge
        '
        Me.grpAge.Controls.Add(Me.radSenior)
        Me.grpAge.Controls.Add(Me.radAdult)
        Me.grpAge.Controls.Add(Me.radMinor)
        Me.grpAge.Controls.Add(Me.radChild)
        Me.grpAge.Location = New System.Drawing.Point(12, 10)
        Me.grpAge.Name = "grpAge"
        Me.grpAge.Size = New System.Drawing.Size(95, 111)
        Me.grpAge.TabIndex = 0
        Me.grpAge.TabStop = False
        Me.grpAge.Text = "Age"
        '
        'radSenior
        '
        Me.radSenior.AutoSize = True
        Me.radSenior.Location = New System.Drawing.Point(6, 88)
        Me.radSenior.Name = "radSenior"
        Me.radSenior.Size = New System.Drawing.Size(80, 17)
        Me.radSenior.TabIndex = 3
        Me.radSenior.TabStop = True
        Me.radSenior.Text = "senior (65+)"
        Me.radSenior.UseVisualStyleBackColor = True
        '
        'radAdult
        '
        Me.radAdult.AutoSize = True
        Me.radAdult.Location = New System.Drawing.Point(6, 65)
        Me.radAdult.Name = "radAdult"
        Me.radAdult.Size = New System.Drawing.Size(84, 17)
        Me.radAdult.TabIndex = 2
        Me.radAdult.TabStop = True
        Me.radAdult.Text = "adult (18-64)"
        Me.radAdult.UseVisualStyleBackColor = True
        '
        'radMinor
        '
        Me.radMinor.AutoSize = True
        Me.radMinor.Location = New System.Drawing.Point(6, 42)
        Me.radMinor.Name = "radMinor"
        Me.radMinor.Size = New System.Drawing.Size(80, 17)
        Me.radMinor.TabIndex = 1
        Me.radMinor.TabStop = True
        Me.radMinor.Text = "minor (6-17)"
        Me.radMinor.UseVisualStyleBackColor = True
        '
        'radChild
        '
        Me.radChild.AutoSize = True
        Me.radChild.Location = New System.Drawing.Point(6, 19)
        Me.radChild.Name = "radChild"
        Me.radChild.Size = New System.Drawing.Size(74, 17)
        Me.radChild.TabIndex = 4
        Me.radChild.TabStop = True
        Me.radChild.Text = "child ( < 6)"
        Me.radChild.UseVisualStyleBackColor = True
        '
        'btnDetermine
        '
        Me.btnDetermine.Location = New System.Drawing.Point(113, 10)
        Me.btnDetermine.Name = "btnDetermine"
        Me.btnDetermine.Size = New System.Drawing.Size(84, 29)
        Me.btnDetermine.TabIndex = 0
        Me.btnDetermine.Text = "Determine Fee"
        Me.btnDetermine.UseVisualStyleBackColor = True
        '
        'lblFee
        '
        Me.lblFee.AutoSize = True
        Me.lblFee.Location = New System.Drawing.Point(114, 67)
        Me.lblFee.Name = "lblFee"
        Me.lblFee.Size = New System.Drawing.Size(28, 13)
        Me.lblFee.TabIndex = 5
        Me.lblFee.Text = "Fee:"
        '
        'txtFee
        '
        Me.txtFee.Location = New System.Drawing.Point(149, 64)
        Me.txtFee.Name = "txtFee"
        Me.txtFee.ReadOnly = True
        Me.txtFee.Size = New System.Drawing.Size(48, 20)
        Me.txtFee.TabIndex = 6
        '
        'frmFee
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(210, 124)
        Me.Controls.Add(Me.txtFee)
        Me.Controls.Add(Me.lblFee)
        Me.Controls.Add(Me.btnDetermine)
        Me.Controls.Add(Me.grpAge)
        Me.Name = "frmFee"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Admission Fee"
        Me.grpAge.ResumeLayout(False)
        Me.grpAge.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents grpAge As System.Windows.Forms.GroupBox
    Friend WithEvents radSenior As System.Windows.Forms.RadioButton
    Friend WithEvents radAdult As System.Windows.Forms.RadioButton
    Friend WithEvents radMinor As System.Windows.Forms.RadioButton
    Friend WithEvents radChild As System.Windows.Forms.RadioButton
    Friend WithEvents btnDetermine As System.Windows.Forms.Button
    Friend WithEvents lblFee As System.Windows.Forms.Label
    Friend WithEvents txtFee As System.Windows.Forms.TextBox

End Class
