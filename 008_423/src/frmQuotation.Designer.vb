<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmQuotation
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
        Me.lblQuestion = New System.Windows.Forms.Label()
        Me.mtbAnswer = New System.Windows.Forms.MaskedTextBox()
        Me.btnDisplay = New System.Windows.Forms.Button()
        Me.txtQuote = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'lblQuestion
        '
        Me.lblQuestion.AutoSize = True
        Me.lblQuestion.Location = New System.Drawing.Point(8, 11)
        Me.lblQuestion.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.lblQuestion.Name = "lblQuestion"
        Me.lblQuestion.Size = New System.Drawing.Size(235, 13)
        Me.lblQuestion.TabIndex = 0
        Me.lblQuestion.Text = "Do you know what the game of skittles is (Y/N)?"
        '
        'mtbAnswer
        '
        Me.mtbAnswer.Location = New System.Drawing.Point(242, 7)
        Me.mtbAnswer.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.mtbAnswer.Mask = "L"
        Me.mtbAnswer.Name = "mtbAnswer"
        Me.mtbAnswer.Size = New System.Drawing.Size(21, 20)
        Me.mtbAnswer.TabIndex = 1
        '
        'btnDisplay
        '
        Me.btnDisplay.Location = New System.Drawing.Point(9, 34)
        Me.btnDisplay.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.btnDisplay.Name = "btnDisplay"
        Me.btnDisplay.Size = New System.Drawing.Size(253, 29)
        Me.btnDisplay.TabIndex = 2
        Me.btnDisplay.Text = "Display Quotation"
        '
        'txtQuote
        '
        Me.txtQuote.Location = New System.Drawing.Point(9, 70)
        Me.txtQuote.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtQuote.Name = "txtQuote"
        Me.txtQuote.ReadOnly = True
        Me.txtQuote.Size = New System.Drawing.Size(254, 20)
        Me.txtQuote.TabIndex = 3
        '
        'frmQuotation
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(273, 102)
        Me.Controls.Add(Me.txtQuote)
        Me.Controls.Add(Me.btnDisplay)
        Me.Controls.Add(Me.mtbAnswer)
        Me.Controls.Add(Me.lblQuestion)
        Me.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Name = "frmQuotation"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Tag = ""
        Me.Text = "Quotation"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblQuestion As System.Windows.Forms.Label
    Friend WithEvents mtbAnswer As System.Windows.Forms.MaskedTextBox
    Friend WithEvents btnDisplay As System.Windows.Forms.Button
    Friend WithEvents txtQuote As System.Windows.Forms.TextBox

End Class
