<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDays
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
        Me.lblMonth = New System.Windows.Forms.Label
        Me.mtbMonth = New System.Windows.Forms.MaskedTextBox
        Me.lblYear = New System.Windows.Forms.Label
        Me.mtbYear = New System.Windows.Forms.MaskedTextBox
        Me.btnDetermine = New System.Windows.Forms.Button
        Me.txtOutput = New System.Windows.Forms.TextBox
        Me.SuspendLayout()
        '
        'lblMonth
        '
        Me.lblMonth.AutoSize = True
        Me.lblMonth.Location = New System.Drawing.Point(38, 11)
        Me.lblMonth.Name = "lblMonth"
        Me.lblMonth.Size = New System.Drawing.Size(76, 13)
        Me.lblMonth.TabIndex = 0
        Me.lblMonth.Text = "Month (1 - 12):" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'mtbMonth
        '
        Me.mtbMonth.Location = New System.Drawing.Point(119, 8)
        Me.mtbMonth.Mask = "00"
        Me.mtbMonth.Name = "mtbMonth"
        Me.mtbMonth.Size = New System.Drawing.Size(22, 20)
        Me.mtbMonth.TabIndex = 1
        '
        'lblYear
        '
        Me.lblYear.AutoSize = True
        Me.lblYear.Location = New System.Drawing.Point(83, 37)
        Me.lblYear.Name = "lblYear"
        Me.lblYear.Size = New System.Drawing.Size(32, 13)
        Me.lblYear.TabIndex = 2
        Me.lblYear.Text = "Year:"
        '
        'mtbYear
        '
        Me.mtbYear.Location = New System.Drawing.Point(120, 34)
        Me.mtbYear.Mask = "0000"
        Me.mtbYear.Name = "mtbYear"
        Me.mtbYear.Size = New System.Drawing.Size(33, 20)
        Me.mtbYear.TabIndex = 3
        '
        'btnDetermine
        '
        Me.btnDetermine.Location = New System.Drawing.Point(33, 60)
        Me.btnDetermine.Name = "btnDetermine"
        Me.btnDetermine.Size = New System.Drawing.Size(113, 39)
        Me.btnDetermine.TabIndex = 4
        Me.btnDetermine.Text = "Determine Number of Days in Month"
        Me.btnDetermine.UseVisualStyleBackColor = True
        '
        'txtOutput
        '
        Me.txtOutput.Location = New System.Drawing.Point(33, 105)
        Me.txtOutput.Name = "txtOutput"
        Me.txtOutput.ReadOnly = True
        Me.txtOutput.Size = New System.Drawing.Size(113, 20)
        Me.txtOutput.TabIndex = 5
        '
        'frmDays
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(179, 135)
        Me.Controls.Add(Me.txtOutput)
        Me.Controls.Add(Me.btnDetermine)
        Me.Controls.Add(Me.mtbYear)
        Me.Controls.Add(Me.lblYear)
        Me.Controls.Add(Me.mtbMonth)
        Me.Controls.Add(Me.lblMonth)
        Me.Name = "frmDays"
        Me.Text = "Count Days"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblMonth As System.Windows.Forms.Label
    Friend WithEvents mtbMonth As System.Windows.Forms.MaskedTextBox
    Friend WithEvents lblYear As System.Windows.Forms.Label
    Friend WithEvents mtbYear As System.Windows.Forms.MaskedTextBox
    Friend WithEvents btnDetermine As System.Windows.Forms.Button
    Friend WithEvents txtOutput As System.Windows.Forms.TextBox

End Class
