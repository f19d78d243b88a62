<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form8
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
        Me.txtND2 = New System.Windows.Forms.TextBox
        Me.txtND1 = New System.Windows.Forms.TextBox
        Me.txtTB2 = New System.Windows.Forms.TextBox
        Me.txtTB1 = New System.Windows.Forms.TextBox
        Me.txtND = New System.Windows.Forms.TextBox
        Me.lblS12 = New System.Windows.Forms.Label
        Me.txtTB = New System.Windows.Forms.TextBox
        Me.lblS11 = New System.Windows.Forms.Label
        Me.lblS1 = New System.Windows.Forms.Label
        Me.txtMan10 = New System.Windows.Forms.TextBox
        Me.lblS13 = New System.Windows.Forms.Label
        Me.txtRly2 = New System.Windows.Forms.TextBox
        Me.txtT14 = New System.Windows.Forms.TextBox
        Me.txtT13 = New System.Windows.Forms.TextBox
        Me.lblT13 = New System.Windows.Forms.Label
        Me.txtT11 = New System.Windows.Forms.TextBox
        Me.lblT11 = New System.Windows.Forms.Label
        Me.txtTB3 = New System.Windows.Forms.TextBox
        Me.txtND3 = New System.Windows.Forms.TextBox
        Me.txtND7 = New System.Windows.Forms.TextBox
        Me.txtTB7 = New System.Windows.Forms.TextBox
        Me.txtND6 = New System.Windows.Forms.TextBox
        Me.txtND5 = New System.Windows.Forms.TextBox
        Me.txtTB6 = New System.Windows.Forms.TextBox
        Me.txtTB5 = New System.Windows.Forms.TextBox
        Me.txtND4 = New System.Windows.Forms.TextBox
        Me.lblS22 = New System.Windows.Forms.Label
        Me.txtTB4 = New System.Windows.Forms.TextBox
        Me.lblS21 = New System.Windows.Forms.Label
        Me.lblS2 = New System.Windows.Forms.Label
        Me.txtMan11 = New System.Windows.Forms.TextBox
        Me.lblS23 = New System.Windows.Forms.Label
        Me.txtND11 = New System.Windows.Forms.TextBox
        Me.txtTB11 = New System.Windows.Forms.TextBox
        Me.txtND10 = New System.Windows.Forms.TextBox
        Me.txtND9 = New System.Windows.Forms.TextBox
        Me.txtTB10 = New System.Windows.Forms.TextBox
        Me.txtTB9 = New System.Windows.Forms.TextBox
        Me.txtND8 = New System.Windows.Forms.TextBox
        Me.lblS32 = New System.Windows.Forms.Label
        Me.txtTB8 = New System.Windows.Forms.TextBox
        Me.lblS31 = New System.Windows.Forms.Label
        Me.lblS3 = New System.Windows.Forms.Label
        Me.txtMan12 = New System.Windows.Forms.TextBox
        Me.lblS33 = New System.Windows.Forms.Label
        Me.txtND12 = New System.Windows.Forms.TextBox
        Me.lblS41 = New System.Windows.Forms.Label
        Me.lblS4 = New System.Windows.Forms.Label
        Me.txtMan13 = New System.Windows.Forms.TextBox
        Me.lblS42 = New System.Windows.Forms.Label
        Me.btnCopy = New System.Windows.Forms.Button
        Me.btnCompute = New System.Windows.Forms.Button
        Me.btnPrint = New System.Windows.Forms.Button
        Me.btnNext = New System.Windows.Forms.Button
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.PDG1 = New System.Windows.Forms.PrintDialog
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument
        Me.SuspendLayout()
        '
        'txtND2
        '
        Me.txtND2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtND2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtND2.Location = New System.Drawing.Point(410, 177)
        Me.txtND2.Name = "txtND2"
        Me.txtND2.ReadOnly = True
        Me.txtND2.Size = New System.Drawing.Size(55, 21)
        Me.txtND2.TabIndex = 160
        Me.txtND2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtND1
        '
        Me.txtND1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtND1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtND1.Location = New System.Drawing.Point(348, 175)
        Me.txtND1.Name = "txtND1"
        Me.txtND1.ReadOnly = True
        Me.txtND1.Size = New System.Drawing.Size(55, 21)
        Me.txtND1.TabIndex = 159
        Me.txtND1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtTB2
        '
        Me.txtTB2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtTB2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTB2.Location = New System.Drawing.Point(410, 136)
        Me.txtTB2.Name = "txtTB2"
        Me.txtTB2.ReadOnly = True
        Me.txtTB2.Size = New System.Drawing.Size(55, 21)
        Me.txtTB2.TabIndex = 158
        Me.txtTB2.Text = "3"
        Me.txtTB2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtTB1
        '
        Me.txtTB1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtTB1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTB1.Location = New System.Drawing.Point(348, 136)
        Me.txtTB1.Name = "txtTB1"
        Me.txtTB1.ReadOnly = True
        Me.txtTB1.Size = New System.Drawing.Size(55, 21)
        Me.txtTB1.TabIndex = 157
        Me.txtTB1.Text = "2"
        Me.txtTB1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtND
        '
        Me.txtND.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtND.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtND.Location = New System.Drawing.Point(288, 177)
        Me.txtND.Name = "txtND"
        Me.txtND.ReadOnly = True
        Me.txtND.Size = New System.Drawing.Size(55, 21)
        Me.txtND.TabIndex = 156
        Me.txtND.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblS12
        '
        Me.lblS12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblS12.Location = New System.Drawing.Point(94, 180)
        Me.lblS12.Name = "lblS12"
        Me.lblS12.Size = New System.Drawing.Size(188, 16)
        Me.lblS12.TabIndex = 155
        Me.lblS12.Text = "Length of Tunnels in meters -"
        Me.lblS12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtTB
        '
        Me.txtTB.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtTB.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTB.Location = New System.Drawing.Point(288, 136)
        Me.txtTB.Name = "txtTB"
        Me.txtTB.ReadOnly = True
        Me.txtTB.Size = New System.Drawing.Size(55, 21)
        Me.txtTB.TabIndex = 154
        Me.txtTB.Text = "1"
        Me.txtTB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblS11
        '
        Me.lblS11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblS11.Location = New System.Drawing.Point(160, 136)
        Me.lblS11.Name = "lblS11"
        Me.lblS11.Size = New System.Drawing.Size(122, 16)
        Me.lblS11.TabIndex = 153
        Me.lblS11.Text = "Number of Tracks -"
        Me.lblS11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblS1
        '
        Me.lblS1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblS1.ForeColor = System.Drawing.Color.Red
        Me.lblS1.Location = New System.Drawing.Point(46, 91)
        Me.lblS1.Name = "lblS1"
        Me.lblS1.Size = New System.Drawing.Size(252, 25)
        Me.lblS1.TabIndex = 150
        Me.lblS1.Text = "S1. Tunnel Maintenance -"
        Me.lblS1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtMan10
        '
        Me.txtMan10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtMan10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMan10.Location = New System.Drawing.Point(661, 175)
        Me.txtMan10.Name = "txtMan10"
        Me.txtMan10.ReadOnly = True
        Me.txtMan10.Size = New System.Drawing.Size(111, 21)
        Me.txtMan10.TabIndex = 149
        Me.txtMan10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblS13
        '
        Me.lblS13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblS13.Location = New System.Drawing.Point(528, 178)
        Me.lblS13.Name = "lblS13"
        Me.lblS13.Size = New System.Drawing.Size(127, 16)
        Me.lblS13.TabIndex = 148
        Me.lblS13.Text = " Calculated Mandays"
        Me.lblS13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtRly2
        '
        Me.txtRly2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtRly2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRly2.Location = New System.Drawing.Point(647, 17)
        Me.txtRly2.Name = "txtRly2"
        Me.txtRly2.ReadOnly = True
        Me.txtRly2.Size = New System.Drawing.Size(125, 21)
        Me.txtRly2.TabIndex = 147
        Me.txtRly2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtT14
        '
        Me.txtT14.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtT14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtT14.Location = New System.Drawing.Point(201, 22)
        Me.txtT14.Name = "txtT14"
        Me.txtT14.ReadOnly = True
        Me.txtT14.Size = New System.Drawing.Size(45, 21)
        Me.txtT14.TabIndex = 146
        Me.txtT14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtT13
        '
        Me.txtT13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtT13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtT13.Location = New System.Drawing.Point(318, 19)
        Me.txtT13.Name = "txtT13"
        Me.txtT13.ReadOnly = True
        Me.txtT13.Size = New System.Drawing.Size(45, 21)
        Me.txtT13.TabIndex = 145
        Me.txtT13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblT13
        '
        Me.lblT13.AutoSize = True
        Me.lblT13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblT13.Location = New System.Drawing.Point(251, 22)
        Me.lblT13.Name = "lblT13"
        Me.lblT13.Size = New System.Drawing.Size(61, 15)
        Me.lblT13.TabIndex = 144
        Me.lblT13.Text = "Gauge ?"
        '
        'txtT11
        '
        Me.txtT11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtT11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtT11.Location = New System.Drawing.Point(146, 22)
        Me.txtT11.Name = "txtT11"
        Me.txtT11.ReadOnly = True
        Me.txtT11.Size = New System.Drawing.Size(44, 21)
        Me.txtT11.TabIndex = 143
        Me.txtT11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblT11
        '
        Me.lblT11.AutoSize = True
        Me.lblT11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblT11.Location = New System.Drawing.Point(12, 25)
        Me.lblT11.Name = "lblT11"
        Me.lblT11.Size = New System.Drawing.Size(128, 15)
        Me.lblT11.TabIndex = 142
        Me.lblT11.Text = "Sr. SE with index ?"
        '
        'txtTB3
        '
        Me.txtTB3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtTB3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTB3.Location = New System.Drawing.Point(467, 136)
        Me.txtTB3.Name = "txtTB3"
        Me.txtTB3.ReadOnly = True
        Me.txtTB3.Size = New System.Drawing.Size(55, 21)
        Me.txtTB3.TabIndex = 162
        Me.txtTB3.Text = "4"
        Me.txtTB3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtND3
        '
        Me.txtND3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtND3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtND3.Location = New System.Drawing.Point(467, 176)
        Me.txtND3.Name = "txtND3"
        Me.txtND3.ReadOnly = True
        Me.txtND3.Size = New System.Drawing.Size(55, 21)
        Me.txtND3.TabIndex = 163
        Me.txtND3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtND7
        '
        Me.txtND7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtND7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtND7.Location = New System.Drawing.Point(467, 313)
        Me.txtND7.Name = "txtND7"
        Me.txtND7.ReadOnly = True
        Me.txtND7.Size = New System.Drawing.Size(55, 21)
        Me.txtND7.TabIndex = 176
        Me.txtND7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtTB7
        '
        Me.txtTB7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtTB7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTB7.Location = New System.Drawing.Point(467, 273)
        Me.txtTB7.Name = "txtTB7"
        Me.txtTB7.ReadOnly = True
        Me.txtTB7.Size = New System.Drawing.Size(55, 21)
        Me.txtTB7.TabIndex = 175
        Me.txtTB7.Text = "4"
        Me.txtTB7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtND6
        '
        Me.txtND6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtND6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtND6.Location = New System.Drawing.Point(410, 314)
        Me.txtND6.Name = "txtND6"
        Me.txtND6.ReadOnly = True
        Me.txtND6.Size = New System.Drawing.Size(55, 21)
        Me.txtND6.TabIndex = 174
        Me.txtND6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtND5
        '
        Me.txtND5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtND5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtND5.Location = New System.Drawing.Point(348, 312)
        Me.txtND5.Name = "txtND5"
        Me.txtND5.ReadOnly = True
        Me.txtND5.Size = New System.Drawing.Size(55, 21)
        Me.txtND5.TabIndex = 173
        Me.txtND5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtTB6
        '
        Me.txtTB6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtTB6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTB6.Location = New System.Drawing.Point(410, 273)
        Me.txtTB6.Name = "txtTB6"
        Me.txtTB6.ReadOnly = True
        Me.txtTB6.Size = New System.Drawing.Size(55, 21)
        Me.txtTB6.TabIndex = 172
        Me.txtTB6.Text = "3"
        Me.txtTB6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtTB5
        '
        Me.txtTB5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtTB5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTB5.Location = New System.Drawing.Point(348, 273)
        Me.txtTB5.Name = "txtTB5"
        Me.txtTB5.ReadOnly = True
        Me.txtTB5.Size = New System.Drawing.Size(55, 21)
        Me.txtTB5.TabIndex = 171
        Me.txtTB5.Text = "2"
        Me.txtTB5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtND4
        '
        Me.txtND4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtND4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtND4.Location = New System.Drawing.Point(288, 314)
        Me.txtND4.Name = "txtND4"
        Me.txtND4.ReadOnly = True
        Me.txtND4.Size = New System.Drawing.Size(55, 21)
        Me.txtND4.TabIndex = 170
        Me.txtND4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblS22
        '
        Me.lblS22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblS22.Location = New System.Drawing.Point(94, 317)
        Me.lblS22.Name = "lblS22"
        Me.lblS22.Size = New System.Drawing.Size(188, 16)
        Me.lblS22.TabIndex = 169
        Me.lblS22.Text = "Length of Tunnels in meters -"
        Me.lblS22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtTB4
        '
        Me.txtTB4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtTB4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTB4.Location = New System.Drawing.Point(288, 273)
        Me.txtTB4.Name = "txtTB4"
        Me.txtTB4.ReadOnly = True
        Me.txtTB4.Size = New System.Drawing.Size(55, 21)
        Me.txtTB4.TabIndex = 168
        Me.txtTB4.Text = "1"
        Me.txtTB4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblS21
        '
        Me.lblS21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblS21.Location = New System.Drawing.Point(160, 273)
        Me.lblS21.Name = "lblS21"
        Me.lblS21.Size = New System.Drawing.Size(122, 16)
        Me.lblS21.TabIndex = 167
        Me.lblS21.Text = "Number of Tracks -"
        Me.lblS21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblS2
        '
        Me.lblS2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblS2.ForeColor = System.Drawing.Color.Red
        Me.lblS2.Location = New System.Drawing.Point(46, 225)
        Me.lblS2.Name = "lblS2"
        Me.lblS2.Size = New System.Drawing.Size(330, 25)
        Me.lblS2.TabIndex = 166
        Me.lblS2.Text = "S2. Bridge Substructure Maintenance -"
        Me.lblS2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtMan11
        '
        Me.txtMan11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtMan11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMan11.Location = New System.Drawing.Point(661, 312)
        Me.txtMan11.Name = "txtMan11"
        Me.txtMan11.ReadOnly = True
        Me.txtMan11.Size = New System.Drawing.Size(111, 21)
        Me.txtMan11.TabIndex = 165
        Me.txtMan11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblS23
        '
        Me.lblS23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblS23.Location = New System.Drawing.Point(528, 315)
        Me.lblS23.Name = "lblS23"
        Me.lblS23.Size = New System.Drawing.Size(127, 16)
        Me.lblS23.TabIndex = 164
        Me.lblS23.Text = " Calculated Mandays"
        Me.lblS23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtND11
        '
        Me.txtND11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtND11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtND11.Location = New System.Drawing.Point(466, 478)
        Me.txtND11.Name = "txtND11"
        Me.txtND11.ReadOnly = True
        Me.txtND11.Size = New System.Drawing.Size(55, 21)
        Me.txtND11.TabIndex = 189
        Me.txtND11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtTB11
        '
        Me.txtTB11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtTB11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTB11.Location = New System.Drawing.Point(466, 438)
        Me.txtTB11.Name = "txtTB11"
        Me.txtTB11.ReadOnly = True
        Me.txtTB11.Size = New System.Drawing.Size(55, 21)
        Me.txtTB11.TabIndex = 188
        Me.txtTB11.Text = "4"
        Me.txtTB11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtND10
        '
        Me.txtND10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtND10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtND10.Location = New System.Drawing.Point(409, 479)
        Me.txtND10.Name = "txtND10"
        Me.txtND10.ReadOnly = True
        Me.txtND10.Size = New System.Drawing.Size(55, 21)
        Me.txtND10.TabIndex = 187
        Me.txtND10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtND9
        '
        Me.txtND9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtND9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtND9.Location = New System.Drawing.Point(347, 477)
        Me.txtND9.Name = "txtND9"
        Me.txtND9.ReadOnly = True
        Me.txtND9.Size = New System.Drawing.Size(55, 21)
        Me.txtND9.TabIndex = 186
        Me.txtND9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtTB10
        '
        Me.txtTB10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtTB10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTB10.Location = New System.Drawing.Point(409, 438)
        Me.txtTB10.Name = "txtTB10"
        Me.txtTB10.ReadOnly = True
        Me.txtTB10.Size = New System.Drawing.Size(55, 21)
        Me.txtTB10.TabIndex = 185
        Me.txtTB10.Text = "3"
        Me.txtTB10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtTB9
        '
        Me.txtTB9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtTB9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTB9.Location = New System.Drawing.Point(347, 438)
        Me.txtTB9.Name = "txtTB9"
        Me.txtTB9.ReadOnly = True
        Me.txtTB9.Size = New System.Drawing.Size(55, 21)
        Me.txtTB9.TabIndex = 184
        Me.txtTB9.Text = "2"
        Me.txtTB9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtND8
        '
        Me.txtND8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtND8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtND8.Location = New System.Drawing.Point(287, 479)
        Me.txtND8.Name = "txtND8"
        Me.txtND8.ReadOnly = True
        Me.txtND8.Size = New System.Drawing.Size(55, 21)
        Me.txtND8.TabIndex = 183
        Me.txtND8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblS32
        '
        Me.lblS32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblS32.Location = New System.Drawing.Point(93, 482)
        Me.lblS32.Name = "lblS32"
        Me.lblS32.Size = New System.Drawing.Size(188, 16)
        Me.lblS32.TabIndex = 182
        Me.lblS32.Text = "Length of Tunnels in meters -"
        Me.lblS32.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtTB8
        '
        Me.txtTB8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtTB8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTB8.Location = New System.Drawing.Point(287, 438)
        Me.txtTB8.Name = "txtTB8"
        Me.txtTB8.ReadOnly = True
        Me.txtTB8.Size = New System.Drawing.Size(55, 21)
        Me.txtTB8.TabIndex = 181
        Me.txtTB8.Text = "1"
        Me.txtTB8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblS31
        '
        Me.lblS31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblS31.Location = New System.Drawing.Point(159, 438)
        Me.lblS31.Name = "lblS31"
        Me.lblS31.Size = New System.Drawing.Size(122, 16)
        Me.lblS31.TabIndex = 180
        Me.lblS31.Text = "Number of Tracks -"
        Me.lblS31.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblS3
        '
        Me.lblS3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblS3.ForeColor = System.Drawing.Color.Red
        Me.lblS3.Location = New System.Drawing.Point(45, 383)
        Me.lblS3.Name = "lblS3"
        Me.lblS3.Size = New System.Drawing.Size(294, 25)
        Me.lblS3.TabIndex = 179
        Me.lblS3.Text = "S3. Long Girder Maintenance -"
        Me.lblS3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtMan12
        '
        Me.txtMan12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtMan12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMan12.Location = New System.Drawing.Point(660, 477)
        Me.txtMan12.Name = "txtMan12"
        Me.txtMan12.ReadOnly = True
        Me.txtMan12.Size = New System.Drawing.Size(111, 21)
        Me.txtMan12.TabIndex = 178
        Me.txtMan12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblS33
        '
        Me.lblS33.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblS33.Location = New System.Drawing.Point(527, 480)
        Me.lblS33.Name = "lblS33"
        Me.lblS33.Size = New System.Drawing.Size(127, 16)
        Me.lblS33.TabIndex = 177
        Me.lblS33.Text = " Calculated Mandays"
        Me.lblS33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtND12
        '
        Me.txtND12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtND12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtND12.Location = New System.Drawing.Point(409, 624)
        Me.txtND12.Name = "txtND12"
        Me.txtND12.ReadOnly = True
        Me.txtND12.Size = New System.Drawing.Size(74, 21)
        Me.txtND12.TabIndex = 196
        Me.txtND12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblS41
        '
        Me.lblS41.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblS41.Location = New System.Drawing.Point(11, 609)
        Me.lblS41.Name = "lblS41"
        Me.lblS41.Size = New System.Drawing.Size(379, 53)
        Me.lblS41.TabIndex = 195
        Me.lblS41.Text = "Total length of curves sharper than 3 Degrees on BG and 6 Degrees on MG -" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "  (NG track does not need extra maintenance on this reason)"
        Me.lblS41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblS4
        '
        Me.lblS4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblS4.ForeColor = System.Drawing.Color.Red
        Me.lblS4.Location = New System.Drawing.Point(45, 569)
        Me.lblS4.Name = "lblS4"
        Me.lblS4.Size = New System.Drawing.Size(736, 25)
        Me.lblS4.TabIndex = 192
        Me.lblS4.Text = "S4. Extra Maintenance due to Very Sharp curves ,Deep Cuttings and steep Gradients" & _
            "-"
        Me.lblS4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtMan13
        '
        Me.txtMan13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtMan13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMan13.Location = New System.Drawing.Point(660, 624)
        Me.txtMan13.Name = "txtMan13"
        Me.txtMan13.ReadOnly = True
        Me.txtMan13.Size = New System.Drawing.Size(111, 21)
        Me.txtMan13.TabIndex = 191
        Me.txtMan13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblS42
        '
        Me.lblS42.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblS42.Location = New System.Drawing.Point(527, 627)
        Me.lblS42.Name = "lblS42"
        Me.lblS42.Size = New System.Drawing.Size(127, 16)
        Me.lblS42.TabIndex = 190
        Me.lblS42.Text = " Calculated Mandays"
        Me.lblS42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnCopy
        '
        Me.btnCopy.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCopy.Location = New System.Drawing.Point(369, 17)
        Me.btnCopy.Name = "btnCopy"
        Me.btnCopy.Size = New System.Drawing.Size(77, 23)
        Me.btnCopy.TabIndex = 200
        Me.btnCopy.Text = "Get Data "
        Me.btnCopy.UseVisualStyleBackColor = True
        '
        'btnCompute
        '
        Me.btnCompute.Enabled = False
        Me.btnCompute.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCompute.Location = New System.Drawing.Point(452, 16)
        Me.btnCompute.Name = "btnCompute"
        Me.btnCompute.Size = New System.Drawing.Size(77, 23)
        Me.btnCompute.TabIndex = 197
        Me.btnCompute.Text = "Compute"
        Me.btnCompute.UseVisualStyleBackColor = True
        '
        'btnPrint
        '
        Me.btnPrint.Enabled = False
        Me.btnPrint.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPrint.Location = New System.Drawing.Point(531, 16)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(50, 23)
        Me.btnPrint.TabIndex = 199
        Me.btnPrint.Text = "Print"
        Me.btnPrint.UseVisualStyleBackColor = True
        '
        'btnNext
        '
        Me.btnNext.Enabled = False
        Me.btnNext.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNext.Location = New System.Drawing.Point(587, 16)
        Me.btnNext.Name = "btnNext"
        Me.btnNext.Size = New System.Drawing.Size(54, 23)
        Me.btnNext.TabIndex = 198
        Me.btnNext.Text = "Next"
        Me.btnNext.UseVisualStyleBackColor = True
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1000
        '
        'PDG1
        '
        Me.PDG1.UseEXDialog = True
        '
        'Form8
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(784, 814)
        Me.Controls.Add(Me.btnCopy)
        Me.Controls.Add(Me.btnCompute)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.btnNext)
        Me.Controls.Add(Me.txtND12)
        Me.Controls.Add(Me.lblS41)
        Me.Controls.Add(Me.lblS4)
        Me.Controls.Add(Me.txtMan13)
        Me.Controls.Add(Me.lblS42)
        Me.Controls.Add(Me.txtND11)
        Me.Controls.Add(Me.txtTB11)
        Me.Controls.Add(Me.txtND10)
        Me.Controls.Add(Me.txtND9)
        Me.Controls.Add(Me.txtTB10)
        Me.Controls.Add(Me.txtTB9)
        Me.Controls.Add(Me.txtND8)
        Me.Controls.Add(Me.lblS32)
        Me.Controls.Add(Me.txtTB8)
        Me.Controls.Add(Me.lblS31)
        Me.Controls.Add(Me.lblS3)
        Me.Controls.Add(Me.txtMan12)
        Me.Controls.Add(Me.lblS33)
        Me.Controls.Add(Me.txtND7)
        Me.Controls.Add(Me.txtTB7)
        Me.Controls.Add(Me.txtND6)
        Me.Controls.Add(Me.txtND5)
        Me.Controls.Add(Me.txtTB6)
        Me.Controls.Add(Me.txtTB5)
        Me.Controls.Add(Me.txtND4)
        Me.Controls.Add(Me.lblS22)
        Me.Controls.Add(Me.txtTB4)
        Me.Controls.Add(Me.lblS21)
        Me.Controls.Add(Me.lblS2)
        Me.Controls.Add(Me.txtMan11)
        Me.Controls.Add(Me.lblS23)
        Me.Controls.Add(Me.txtND3)
        Me.Controls.Add(Me.txtTB3)
        Me.Controls.Add(Me.txtND2)
        Me.Controls.Add(Me.txtND1)
        Me.Controls.Add(Me.txtTB2)
        Me.Controls.Add(Me.txtTB1)
        Me.Controls.Add(Me.txtND)
        Me.Controls.Add(Me.lblS12)
        Me.Controls.Add(Me.txtTB)
        Me.Controls.Add(Me.lblS11)
        Me.Controls.Add(Me.lblS1)
        Me.Controls.Add(Me.txtMan10)
        Me.Controls.Add(Me.lblS13)
        Me.Controls.Add(Me.txtRly2)
        Me.Controls.Add(Me.txtT14)
        Me.Controls.Add(Me.txtT13)
        Me.Controls.Add(Me.lblT13)
        Me.Controls.Add(Me.txtT11)
        Me.Controls.Add(Me.lblT11)
        Me.Name = "Form8"
        Me.Text = "Data Entry for Site Specefic activities  'S'"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtND2 As System.Windows.Forms.TextBox
    Friend WithEvents txtND1 As System.Windows.Forms.TextBox
    Friend WithEvents txtTB2 As System.Windows.Forms.TextBox
    Friend WithEvents txtTB1 As System.Windows.Forms.TextBox
    Friend WithEvents txtND As System.Windows.Forms.TextBox
    Friend WithEvents lblS12 As System.Windows.Forms.Label
    Friend WithEvents txtTB As System.Windows.Forms.TextBox
    Friend WithEvents lblS11 As System.Windows.Forms.Label
    Friend WithEvents lblS1 As System.Windows.Forms.Label
    Friend WithEvents txtMan10 As System.Windows.Forms.TextBox
    Friend WithEvents lblS13 As System.Windows.Forms.Label
    Friend WithEvents txtRly2 As System.Windows.Forms.TextBox
    Friend WithEvents txtT14 As System.Windows.Forms.TextBox
    Friend WithEvents txtT13 As System.Windows.Forms.TextBox
    Friend WithEvents lblT13 As System.Windows.Forms.Label
    Friend WithEvents txtT11 As System.Windows.Forms.TextBox
    Friend WithEvents lblT11 As System.Windows.Forms.Label
    Friend WithEvents txtTB3 As System.Windows.Forms.TextBox
    Friend WithEvents txtND3 As System.Windows.Forms.TextBox
    Friend WithEvents txtND7 As System.Windows.Forms.TextBox
    Friend WithEvents txtTB7 As System.Windows.Forms.TextBox
    Friend WithEvents txtND6 As System.Windows.Forms.TextBox
    Friend WithEvents txtND5 As System.Windows.Forms.TextBox
    Friend WithEvents txtTB6 As System.Windows.Forms.TextBox
    Friend WithEvents txtTB5 As System.Windows.Forms.TextBox
    Friend WithEvents txtND4 As System.Windows.Forms.TextBox
    Friend WithEvents lblS22 As System.Windows.Forms.Label
    Friend WithEvents txtTB4 As System.Windows.Forms.TextBox
    Friend WithEvents lblS21 As System.Windows.Forms.Label
    Friend WithEvents lblS2 As System.Windows.Forms.Label
    Friend WithEvents txtMan11 As System.Windows.Forms.TextBox
    Friend WithEvents lblS23 As System.Windows.Forms.Label
    Friend WithEvents txtND11 As System.Windows.Forms.TextBox
    Friend WithEvents txtTB11 As System.Windows.Forms.TextBox
    Friend WithEvents txtND10 As System.Windows.Forms.TextBox
    Friend WithEvents txtND9 As System.Windows.Forms.TextBox
    Friend WithEvents txtTB10 As System.Windows.Forms.TextBox
    Friend WithEvents txtTB9 As System.Windows.Forms.TextBox
    Friend WithEvents txtND8 As System.Windows.Forms.TextBox
    Friend WithEvents lblS32 As System.Windows.Forms.Label
    Friend WithEvents txtTB8 As System.Windows.Forms.TextBox
    Friend WithEvents lblS31 As System.Windows.Forms.Label
    Friend WithEvents lblS3 As System.Windows.Forms.Label
    Friend WithEvents txtMan12 As System.Windows.Forms.TextBox
    Friend WithEvents lblS33 As System.Windows.Forms.Label
    Friend WithEvents txtND12 As System.Windows.Forms.TextBox
    Friend WithEvents lblS41 As System.Windows.Forms.Label
    Friend WithEvents lblS4 As System.Windows.Forms.Label
    Friend WithEvents txtMan13 As System.Windows.Forms.TextBox
    Friend WithEvents lblS42 As System.Windows.Forms.Label
    Friend WithEvents btnCopy As System.Windows.Forms.Button
    Friend WithEvents btnCompute As System.Windows.Forms.Button
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents btnNext As System.Windows.Forms.Button
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents PDG1 As System.Windows.Forms.PrintDialog
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
End Class
