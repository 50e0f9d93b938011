<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMenu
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
        Me.chkDrug = New System.Windows.Forms.CheckBox()
        Me.chkDental = New System.Windows.Forms.CheckBox()
        Me.chkVision = New System.Windows.Forms.CheckBox()
        Me.chkMedical = New System.Windows.Forms.CheckBox()
        Me.btnDetermine = New System.Windows.Forms.Button()
        Me.txtTotal = New System.Windows.Forms.TextBox()
        Me.lblTotal = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'chkDrug
        '
        Me.chkDrug.AutoSize = True
        Me.chkDrug.Location = New System.Drawing.Point(18, 10)
        Me.chkDrug.Name = "chkDrug"
        Me.chkDrug.Size = New System.Drawing.Size(173, 17)
        Me.chkDrug.TabIndex = 0
        Me.chkDrug.Text = "Prescription Drug Plan ($39.15)"
        Me.chkDrug.UseVisualStyleBackColor = True
        '
        'chkDental
        '
        Me.chkDental.AutoSize = True
        Me.chkDental.Location = New System.Drawing.Point(18, 33)
        Me.chkDental.Name = "chkDental"
        Me.chkDental.Size = New System.Drawing.Size(123, 17)
        Me.chkDental.TabIndex = 1
        Me.chkDental.Text = "Dental Plan ($10.81)"
        Me.chkDental.UseVisualStyleBackColor = True
        '
        'chkVision
        '
        Me.chkVision.AutoSize = True
        Me.chkVision.Location = New System.Drawing.Point(18, 56)
        Me.chkVision.Name = "chkVision"
        Me.chkVision.Size = New System.Drawing.Size(114, 17)
        Me.chkVision.TabIndex = 2
        Me.chkVision.Text = "Vision Plan ($2.25)"
        Me.chkVision.UseVisualStyleBackColor = True
        '
        'chkMedical
        '
        Me.chkMedical.AutoSize = True
        Me.chkMedical.Location = New System.Drawing.Point(18, 79)
        Me.chkMedical.Name = "chkMedical"
        Me.chkMedical.Size = New System.Drawing.Size(129, 17)
        Me.chkMedical.TabIndex = 3
        Me.chkMedical.Text = "Medical Plan ($55.52)"
        Me.chkMedical.UseVisualStyleBackColor = True
        '
        'btnDetermine
        '
        Me.btnDetermine.Location = New System.Drawing.Point(25, 102)
        Me.btnDetermine.Name = "btnDetermine"
        Me.btnDetermine.Size = New System.Drawing.Size(158, 29)
        Me.btnDetermine.TabIndex = 4
        Me.btnDetermine.Text = "Determine Total Monthly Cost"
        Me.btnDetermine.UseVisualStyleBackColor = True
        '
        'txtTotal
        '
        Me.txtTotal.Location = New System.Drawing.Point(124, 137)
        Me.txtTotal.Name = "txtTotal"
        Me.txtTotal.ReadOnly = True
        Me.txtTotal.Size = New System.Drawing.Size(59, 20)
        Me.txtTotal.TabIndex = 5
        '
        'lblTotal
        '
        Me.lblTotal.AutoSize = True
        Me.lblTotal.Location = New System.Drawing.Point(22, 140)
        Me.lblTotal.Name = "lblTotal"
        Me.lblTotal.Size = New System.Drawing.Size(96, 13)
        Me.lblTotal.TabIndex = 6
        Me.lblTotal.Text = "Total monthly cost:"
        '
        'frmMenu
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(209, 167)
        Me.Controls.Add(Me.lblTotal)
        Me.Controls.Add(Me.txtTotal)
        Me.Controls.Add(Me.btnDetermine)
        Me.Controls.Add(Me.chkMedical)
        Me.Controls.Add(Me.chkVision)
        Me.Controls.Add(Me.chkDental)
        Me.Controls.Add(Me.chkDrug)
        Me.Name = "frmMenu"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Benefits Menu"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents chkDrug As System.Windows.Forms.CheckBox
    Friend WithEvents chkDental As System.Windows.Forms.CheckBox
    Friend WithEvents chkVision As System.Windows.Forms.CheckBox
    Friend WithEvents chkMedical As System.Windows.Forms.CheckBox
    Friend WithEvents btnDetermine As System.Windows.Forms.Button
    Friend WithEvents txtTotal As System.Windows.Forms.TextBox
    Friend WithEvents lblTotal As System.Windows.Forms.Label

End Class
