<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.txtTitle = New System.Windows.Forms.Label
        Me.txtTitle1 = New System.Windows.Forms.Label
        Me.PB1 = New System.Windows.Forms.PictureBox
        Me.lblT12 = New System.Windows.Forms.Label
        Me.txtT15 = New System.Windows.Forms.TextBox
        Me.txtT12 = New System.Windows.Forms.TextBox
        Me.lblT10 = New System.Windows.Forms.Label
        Me.txtT13 = New System.Windows.Forms.TextBox
        Me.lblT13 = New System.Windows.Forms.Label
        Me.txtT10 = New System.Windows.Forms.TextBox
        Me.lblT15 = New System.Windows.Forms.Label
        Me.txtT11 = New System.Windows.Forms.TextBox
        Me.lblT11 = New System.Windows.Forms.Label
        Me.txtT14 = New System.Windows.Forms.TextBox
        Me.lblT14 = New System.Windows.Forms.Label
        Me.btnFile = New System.Windows.Forms.Button
        Me.btnProceed = New System.Windows.Forms.Button
        Me.OFD1 = New System.Windows.Forms.OpenFileDialog
        Me.txtRly2 = New System.Windows.Forms.TextBox
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.lblUpdate = New System.Windows.Forms.Label
        CType(Me.PB1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtTitle
        '
        Me.txtTitle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtTitle.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTitle.ForeColor = System.Drawing.Color.Blue
        Me.txtTitle.Location = New System.Drawing.Point(293, 9)
        Me.txtTitle.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.txtTitle.Name = "txtTitle"
        Me.txtTitle.Size = New System.Drawing.Size(567, 85)
        Me.txtTitle.TabIndex = 0
        Me.txtTitle.Text = resources.GetString("txtTitle.Text")
        '
        'txtTitle1
        '
        Me.txtTitle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtTitle1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtTitle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTitle1.ForeColor = System.Drawing.Color.Blue
        Me.txtTitle1.Location = New System.Drawing.Point(13, 190)
        Me.txtTitle1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.txtTitle1.Name = "txtTitle1"
        Me.txtTitle1.Size = New System.Drawing.Size(546, 285)
        Me.txtTitle1.TabIndex = 1
        Me.txtTitle1.Text = resources.GetString("txtTitle1.Text")
        '
        'PB1
        '
        Me.PB1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PB1.Image = CType(resources.GetObject("PB1.Image"), System.Drawing.Image)
        Me.PB1.Location = New System.Drawing.Point(677, 190)
        Me.PB1.Name = "PB1"
        Me.PB1.Size = New System.Drawing.Size(301, 225)
        Me.PB1.TabIndex = 2
        Me.PB1.TabStop = False
        '
        'lblT12
        '
        Me.lblT12.AutoSize = True
        Me.lblT12.Location = New System.Drawing.Point(219, 540)
        Me.lblT12.Name = "lblT12"
        Me.lblT12.Size = New System.Drawing.Size(75, 16)
        Me.lblT12.TabIndex = 3
        Me.lblT12.Text = "Railway ?"
        '
        'txtT15
        '
        Me.txtT15.Location = New System.Drawing.Point(300, 537)
        Me.txtT15.Name = "txtT15"
        Me.txtT15.Size = New System.Drawing.Size(113, 22)
        Me.txtT15.TabIndex = 0
        Me.txtT15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtT12
        '
        Me.txtT12.Location = New System.Drawing.Point(349, 579)
        Me.txtT12.Name = "txtT12"
        Me.txtT12.Size = New System.Drawing.Size(64, 22)
        Me.txtT12.TabIndex = 1
        Me.txtT12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblT10
        '
        Me.lblT10.AutoSize = True
        Me.lblT10.Location = New System.Drawing.Point(257, 582)
        Me.lblT10.Name = "lblT10"
        Me.lblT10.Size = New System.Drawing.Size(76, 16)
        Me.lblT10.TabIndex = 5
        Me.lblT10.Text = "Division ?"
        '
        'txtT13
        '
        Me.txtT13.Location = New System.Drawing.Point(372, 620)
        Me.txtT13.Name = "txtT13"
        Me.txtT13.Size = New System.Drawing.Size(41, 22)
        Me.txtT13.TabIndex = 2
        Me.txtT13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblT13
        '
        Me.lblT13.AutoSize = True
        Me.lblT13.Location = New System.Drawing.Point(140, 623)
        Me.lblT13.Name = "lblT13"
        Me.lblT13.Size = New System.Drawing.Size(226, 16)
        Me.lblT13.TabIndex = 7
        Me.lblT13.Text = "No. of Sr. SE's on the Division ?"
        '
        'txtT10
        '
        Me.txtT10.Location = New System.Drawing.Point(349, 663)
        Me.txtT10.Name = "txtT10"
        Me.txtT10.Size = New System.Drawing.Size(64, 22)
        Me.txtT10.TabIndex = 3
        Me.txtT10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblT15
        '
        Me.lblT15.AutoSize = True
        Me.lblT15.Location = New System.Drawing.Point(270, 666)
        Me.lblT15.Name = "lblT15"
        Me.lblT15.Size = New System.Drawing.Size(63, 16)
        Me.lblT15.TabIndex = 9
        Me.lblT15.Text = "Sr. SE ?"
        '
        'txtT11
        '
        Me.txtT11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtT11.Location = New System.Drawing.Point(692, 534)
        Me.txtT11.Name = "txtT11"
        Me.txtT11.ReadOnly = True
        Me.txtT11.Size = New System.Drawing.Size(202, 22)
        Me.txtT11.TabIndex = 12
        Me.txtT11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblT11
        '
        Me.lblT11.AutoSize = True
        Me.lblT11.Location = New System.Drawing.Point(523, 537)
        Me.lblT11.Name = "lblT11"
        Me.lblT11.Size = New System.Drawing.Size(163, 16)
        Me.lblT11.TabIndex = 11
        Me.lblT11.Text = "Data file of the Sr.SE ?"
        '
        'txtT14
        '
        Me.txtT14.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtT14.Location = New System.Drawing.Point(852, 576)
        Me.txtT14.Name = "txtT14"
        Me.txtT14.ReadOnly = True
        Me.txtT14.Size = New System.Drawing.Size(42, 22)
        Me.txtT14.TabIndex = 14
        Me.txtT14.Text = "1"
        Me.txtT14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblT14
        '
        Me.lblT14.AutoSize = True
        Me.lblT14.Location = New System.Drawing.Point(797, 579)
        Me.lblT14.Name = "lblT14"
        Me.lblT14.Size = New System.Drawing.Size(49, 16)
        Me.lblT14.TabIndex = 13
        Me.lblT14.Text = "Index "
        '
        'btnFile
        '
        Me.btnFile.Location = New System.Drawing.Point(903, 530)
        Me.btnFile.Name = "btnFile"
        Me.btnFile.Size = New System.Drawing.Size(75, 23)
        Me.btnFile.TabIndex = 4
        Me.btnFile.Text = "Browse"
        Me.btnFile.UseVisualStyleBackColor = True
        '
        'btnProceed
        '
        Me.btnProceed.Enabled = False
        Me.btnProceed.Location = New System.Drawing.Point(903, 576)
        Me.btnProceed.Name = "btnProceed"
        Me.btnProceed.Size = New System.Drawing.Size(75, 23)
        Me.btnProceed.TabIndex = 5
        Me.btnProceed.Text = "Proceed"
        Me.btnProceed.UseVisualStyleBackColor = True
        '
        'OFD1
        '
        Me.OFD1.Filter = "Excel Files|*.xls|All Files|*.*"
        '
        'txtRly2
        '
        Me.txtRly2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtRly2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRly2.Location = New System.Drawing.Point(117, 23)
        Me.txtRly2.Multiline = True
        Me.txtRly2.Name = "txtRly2"
        Me.txtRly2.ReadOnly = True
        Me.txtRly2.Size = New System.Drawing.Size(137, 30)
        Me.txtRly2.TabIndex = 17
        Me.txtRly2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1000
        '
        'lblUpdate
        '
        Me.lblUpdate.AutoSize = True
        Me.lblUpdate.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUpdate.ForeColor = System.Drawing.Color.Maroon
        Me.lblUpdate.Location = New System.Drawing.Point(913, 9)
        Me.lblUpdate.Name = "lblUpdate"
        Me.lblUpdate.Size = New System.Drawing.Size(167, 16)
        Me.lblUpdate.TabIndex = 61
        Me.lblUpdate.Text = "Updated on 15-01-2011"
        '
        'Form1
        '
        Me.AcceptButton = Me.btnProceed
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1184, 814)
        Me.Controls.Add(Me.lblUpdate)
        Me.Controls.Add(Me.txtRly2)
        Me.Controls.Add(Me.btnProceed)
        Me.Controls.Add(Me.btnFile)
        Me.Controls.Add(Me.txtT14)
        Me.Controls.Add(Me.lblT14)
        Me.Controls.Add(Me.txtT11)
        Me.Controls.Add(Me.lblT11)
        Me.Controls.Add(Me.txtT10)
        Me.Controls.Add(Me.lblT15)
        Me.Controls.Add(Me.txtT13)
        Me.Controls.Add(Me.lblT13)
        Me.Controls.Add(Me.txtT12)
        Me.Controls.Add(Me.lblT10)
        Me.Controls.Add(Me.txtT15)
        Me.Controls.Add(Me.lblT12)
        Me.Controls.Add(Me.PB1)
        Me.Controls.Add(Me.txtTitle1)
        Me.Controls.Add(Me.txtTitle)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "Form1"
        Me.Text = "Calculations of Gang Strength based on MCNTM Committee's Report"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.PB1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtTitle As System.Windows.Forms.Label
    Friend WithEvents txtTitle1 As System.Windows.Forms.Label
    Friend WithEvents PB1 As System.Windows.Forms.PictureBox
    Friend WithEvents lblT12 As System.Windows.Forms.Label
    Friend WithEvents txtT15 As System.Windows.Forms.TextBox
    Friend WithEvents txtT12 As System.Windows.Forms.TextBox
    Friend WithEvents lblT10 As System.Windows.Forms.Label
    Friend WithEvents txtT13 As System.Windows.Forms.TextBox
    Friend WithEvents lblT13 As System.Windows.Forms.Label
    Friend WithEvents txtT10 As System.Windows.Forms.TextBox
    Friend WithEvents lblT15 As System.Windows.Forms.Label
    Friend WithEvents txtT11 As System.Windows.Forms.TextBox
    Friend WithEvents lblT11 As System.Windows.Forms.Label
    Friend WithEvents txtT14 As System.Windows.Forms.TextBox
    Friend WithEvents lblT14 As System.Windows.Forms.Label
    Friend WithEvents btnFile As System.Windows.Forms.Button
    Friend WithEvents btnProceed As System.Windows.Forms.Button
    Friend WithEvents OFD1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents txtRly2 As System.Windows.Forms.TextBox
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents lblUpdate As System.Windows.Forms.Label

End Class
