<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form3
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
        Me.components = New System.ComponentModel.Container
        Me.btnNext = New System.Windows.Forms.Button
        Me.txtRly2 = New System.Windows.Forms.TextBox
        Me.txtT14 = New System.Windows.Forms.TextBox
        Me.txtT13 = New System.Windows.Forms.TextBox
        Me.lblT13 = New System.Windows.Forms.Label
        Me.txtT11 = New System.Windows.Forms.TextBox
        Me.lblT11 = New System.Windows.Forms.Label
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.SuspendLayout()
        '
        'btnNext
        '
        Me.btnNext.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNext.Location = New System.Drawing.Point(576, 24)
        Me.btnNext.Name = "btnNext"
        Me.btnNext.Size = New System.Drawing.Size(54, 23)
        Me.btnNext.TabIndex = 112
        Me.btnNext.Text = "Next"
        Me.btnNext.UseVisualStyleBackColor = True
        '
        'txtRly2
        '
        Me.txtRly2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtRly2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRly2.Location = New System.Drawing.Point(636, 24)
        Me.txtRly2.Name = "txtRly2"
        Me.txtRly2.ReadOnly = True
        Me.txtRly2.Size = New System.Drawing.Size(110, 21)
        Me.txtRly2.TabIndex = 111
        Me.txtRly2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtT14
        '
        Me.txtT14.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtT14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtT14.Location = New System.Drawing.Point(190, 27)
        Me.txtT14.Name = "txtT14"
        Me.txtT14.ReadOnly = True
        Me.txtT14.Size = New System.Drawing.Size(45, 21)
        Me.txtT14.TabIndex = 110
        Me.txtT14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtT13
        '
        Me.txtT13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtT13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtT13.Location = New System.Drawing.Point(306, 24)
        Me.txtT13.Name = "txtT13"
        Me.txtT13.ReadOnly = True
        Me.txtT13.Size = New System.Drawing.Size(45, 21)
        Me.txtT13.TabIndex = 109
        Me.txtT13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblT13
        '
        Me.lblT13.AutoSize = True
        Me.lblT13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblT13.Location = New System.Drawing.Point(267, 27)
        Me.lblT13.Name = "lblT13"
        Me.lblT13.Size = New System.Drawing.Size(61, 15)
        Me.lblT13.TabIndex = 108
        Me.lblT13.Text = "Gauge ?"
        '
        'txtT11
        '
        Me.txtT11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtT11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtT11.Location = New System.Drawing.Point(142, 27)
        Me.txtT11.Name = "txtT11"
        Me.txtT11.ReadOnly = True
        Me.txtT11.Size = New System.Drawing.Size(44, 21)
        Me.txtT11.TabIndex = 107
        Me.txtT11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblT11
        '
        Me.lblT11.AutoSize = True
        Me.lblT11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblT11.Location = New System.Drawing.Point(8, 30)
        Me.lblT11.Name = "lblT11"
        Me.lblT11.Size = New System.Drawing.Size(128, 15)
        Me.lblT11.TabIndex = 106
        Me.lblT11.Text = "Sr. SE with index ?"
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1000
        '
        'Form3
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(784, 814)
        Me.Controls.Add(Me.btnNext)
        Me.Controls.Add(Me.txtRly2)
        Me.Controls.Add(Me.txtT14)
        Me.Controls.Add(Me.txtT13)
        Me.Controls.Add(Me.lblT13)
        Me.Controls.Add(Me.txtT11)
        Me.Controls.Add(Me.lblT11)
        Me.Name = "Form3"
        Me.Text = "Gang Strength Calculations"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnNext As System.Windows.Forms.Button
    Friend WithEvents txtRly2 As System.Windows.Forms.TextBox
    Friend WithEvents txtT14 As System.Windows.Forms.TextBox
    Friend WithEvents txtT13 As System.Windows.Forms.TextBox
    Friend WithEvents lblT13 As System.Windows.Forms.Label
    Friend WithEvents txtT11 As System.Windows.Forms.TextBox
    Friend WithEvents lblT11 As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
End Class
