<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmWeather
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents txtForecast As System.Windows.Forms.TextBox
    Friend WithEvents lblColor As System.Windows.Forms.Label
    Friend WithEvents lblMode As System.Windows.Forms.Label
    Friend WithEvents btnInterpret As System.Windows.Forms.Button

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.btnInterpret = New System.Windows.Forms.Button()
        Me.txtForecast = New System.Windows.Forms.TextBox()
        Me.lblColor = New System.Windows.Forms.Label()
        Me.lblMode = New System.Windows.Forms.Label()
        Me.mtbColor = New System.Windows.Forms.MaskedTextBox()
        Me.mtbMode = New System.Windows.Forms.MaskedTextBox()
        Me.SuspendLayout()
        '
        'btnInterpret
        '
        Me.btnInterpret.Location = New System.Drawing.Point(42, 60)
        Me.btnInterpret.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.btnInterpret.Name = "btnInterpret"
        Me.btnInterpret.Size = New System.Drawing.Size(134, 29)
        Me.btnInterpret.TabIndex = 4
        Me.btnInterpret.Text = "Interpret Beacon"
        '
        'txtForecast
        '
        Me.txtForecast.Location = New System.Drawing.Point(42, 100)
        Me.txtForecast.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtForecast.Name = "txtForecast"
        Me.txtForecast.ReadOnly = True
        Me.txtForecast.Size = New System.Drawing.Size(134, 20)
        Me.txtForecast.TabIndex = 5
        '
        'lblColor
        '
        Me.lblColor.AutoSize = True
        Me.lblColor.Location = New System.Drawing.Point(34, 11)
        Me.lblColor.Margin = New System.Windows.Forms.Padding(4, 3, 2, 3)
        Me.lblColor.Name = "lblColor"
        Me.lblColor.Size = New System.Drawing.Size(125, 13)
        Me.lblColor.TabIndex = 0
        Me.lblColor.Text = "Color of the light (B or R):"
        '
        'lblMode
        '
        Me.lblMode.Location = New System.Drawing.Point(86, 36)
        Me.lblMode.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblMode.Name = "lblMode"
        Me.lblMode.Size = New System.Drawing.Size(74, 24)
        Me.lblMode.TabIndex = 2
        Me.lblMode.Text = "Mode (S or F):"
        '
        'mtbColor
        '
        Me.mtbColor.Location = New System.Drawing.Point(163, 8)
        Me.mtbColor.Margin = New System.Windows.Forms.Padding(2, 3, 4, 3)
        Me.mtbColor.Mask = "L"
        Me.mtbColor.Name = "mtbColor"
        Me.mtbColor.Size = New System.Drawing.Size(22, 20)
        Me.mtbColor.TabIndex = 1
        '
        'mtbMode
        '
        Me.mtbMode.Location = New System.Drawing.Point(163, 32)
        Me.mtbMode.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.mtbMode.Mask = "L"
        Me.mtbMode.Name = "mtbMode"
        Me.mtbMode.Size = New System.Drawing.Size(22, 20)
        Me.mtbMode.TabIndex = 3
        '
        'frmWeather
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(218, 126)
        Me.Controls.Add(Me.mtbMode)
        Me.Controls.Add(Me.mtbColor)
        Me.Controls.Add(Me.lblMode)
        Me.Controls.Add(Me.lblColor)
        Me.Controls.Add(Me.txtForecast)
        Me.Controls.Add(Me.btnInterpret)
        Me.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Name = "frmWeather"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Weather Beacon"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents mtbColor As System.Windows.Forms.MaskedTextBox
    Friend WithEvents mtbMode As System.Windows.Forms.MaskedTextBox

End Class
