<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form7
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
        Me.txtNLC = New System.Windows.Forms.TextBox
        Me.lblM51 = New System.Windows.Forms.Label
        Me.lblM5 = New System.Windows.Forms.Label
        Me.txtM52 = New System.Windows.Forms.TextBox
        Me.lblM52 = New System.Windows.Forms.Label
        Me.txtRly2 = New System.Windows.Forms.TextBox
        Me.txtT14 = New System.Windows.Forms.TextBox
        Me.txtT13 = New System.Windows.Forms.TextBox
        Me.lblT13 = New System.Windows.Forms.Label
        Me.txtT11 = New System.Windows.Forms.TextBox
        Me.lblT11 = New System.Windows.Forms.Label
        Me.txtLCS = New System.Windows.Forms.TextBox
        Me.lblM53 = New System.Windows.Forms.Label
        Me.txtLCN = New System.Windows.Forms.TextBox
        Me.lblM54 = New System.Windows.Forms.Label
        Me.txtLCS1 = New System.Windows.Forms.TextBox
        Me.txtLCS2 = New System.Windows.Forms.TextBox
        Me.txtLCN1 = New System.Windows.Forms.TextBox
        Me.txtLCN2 = New System.Windows.Forms.TextBox
        Me.txtKBeats = New System.Windows.Forms.TextBox
        Me.lblM62 = New System.Windows.Forms.Label
        Me.lblM6 = New System.Windows.Forms.Label
        Me.txtM62 = New System.Windows.Forms.TextBox
        Me.lblM63 = New System.Windows.Forms.Label
        Me.txtNG = New System.Windows.Forms.TextBox
        Me.lblM71 = New System.Windows.Forms.Label
        Me.lblM7 = New System.Windows.Forms.Label
        Me.txtM72 = New System.Windows.Forms.TextBox
        Me.lblM73 = New System.Windows.Forms.Label
        Me.txtSL = New System.Windows.Forms.TextBox
        Me.lblM81 = New System.Windows.Forms.Label
        Me.lblM8 = New System.Windows.Forms.Label
        Me.txtM82 = New System.Windows.Forms.TextBox
        Me.lblM72 = New System.Windows.Forms.Label
        Me.txtManMisc = New System.Windows.Forms.TextBox
        Me.lblTot = New System.Windows.Forms.Label
        Me.btnCopy = New System.Windows.Forms.Button
        Me.btnCompute = New System.Windows.Forms.Button
        Me.btnPrint = New System.Windows.Forms.Button
        Me.btnNext = New System.Windows.Forms.Button
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.PDG1 = New System.Windows.Forms.PrintDialog
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument
        Me.SuspendLayout()
        '
        'txtNLC
        '
        Me.txtNLC.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtNLC.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNLC.Location = New System.Drawing.Point(703, 124)
        Me.txtNLC.Name = "txtNLC"
        Me.txtNLC.ReadOnly = True
        Me.txtNLC.Size = New System.Drawing.Size(41, 21)
        Me.txtNLC.TabIndex = 133
        Me.txtNLC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblM51
        '
        Me.lblM51.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblM51.Location = New System.Drawing.Point(352, 127)
        Me.lblM51.Name = "lblM51"
        Me.lblM51.Size = New System.Drawing.Size(345, 16)
        Me.lblM51.TabIndex = 132
        Me.lblM51.Text = "Number of Gatemen's poasts sanctioned (Excluding LR)-"
        Me.lblM51.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblM5
        '
        Me.lblM5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblM5.ForeColor = System.Drawing.Color.Red
        Me.lblM5.Location = New System.Drawing.Point(6, 122)
        Me.lblM5.Name = "lblM5"
        Me.lblM5.Size = New System.Drawing.Size(368, 25)
        Me.lblM5.TabIndex = 131
        Me.lblM5.Text = "M5. Gate Keeping of Level Crossings -"
        Me.lblM5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtM52
        '
        Me.txtM52.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtM52.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtM52.Location = New System.Drawing.Point(633, 210)
        Me.txtM52.Name = "txtM52"
        Me.txtM52.ReadOnly = True
        Me.txtM52.Size = New System.Drawing.Size(111, 21)
        Me.txtM52.TabIndex = 130
        Me.txtM52.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblM52
        '
        Me.lblM52.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblM52.Location = New System.Drawing.Point(500, 213)
        Me.lblM52.Name = "lblM52"
        Me.lblM52.Size = New System.Drawing.Size(127, 16)
        Me.lblM52.TabIndex = 129
        Me.lblM52.Text = " Calculated Mandays"
        Me.lblM52.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtRly2
        '
        Me.txtRly2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtRly2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRly2.Location = New System.Drawing.Point(614, 15)
        Me.txtRly2.Name = "txtRly2"
        Me.txtRly2.ReadOnly = True
        Me.txtRly2.Size = New System.Drawing.Size(136, 21)
        Me.txtRly2.TabIndex = 128
        Me.txtRly2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtT14
        '
        Me.txtT14.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtT14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtT14.Location = New System.Drawing.Point(229, 21)
        Me.txtT14.Name = "txtT14"
        Me.txtT14.ReadOnly = True
        Me.txtT14.Size = New System.Drawing.Size(45, 21)
        Me.txtT14.TabIndex = 127
        Me.txtT14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtT13
        '
        Me.txtT13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtT13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtT13.Location = New System.Drawing.Point(360, 18)
        Me.txtT13.Name = "txtT13"
        Me.txtT13.ReadOnly = True
        Me.txtT13.Size = New System.Drawing.Size(45, 21)
        Me.txtT13.TabIndex = 126
        Me.txtT13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblT13
        '
        Me.lblT13.AutoSize = True
        Me.lblT13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblT13.Location = New System.Drawing.Point(293, 21)
        Me.lblT13.Name = "lblT13"
        Me.lblT13.Size = New System.Drawing.Size(61, 15)
        Me.lblT13.TabIndex = 125
        Me.lblT13.Text = "Gauge ?"
        '
        'txtT11
        '
        Me.txtT11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtT11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtT11.Location = New System.Drawing.Point(174, 21)
        Me.txtT11.Name = "txtT11"
        Me.txtT11.ReadOnly = True
        Me.txtT11.Size = New System.Drawing.Size(44, 21)
        Me.txtT11.TabIndex = 124
        Me.txtT11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblT11
        '
        Me.lblT11.AutoSize = True
        Me.lblT11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblT11.Location = New System.Drawing.Point(40, 24)
        Me.lblT11.Name = "lblT11"
        Me.lblT11.Size = New System.Drawing.Size(128, 15)
        Me.lblT11.TabIndex = 123
        Me.lblT11.Text = "Sr. SE with index ?"
        '
        'txtLCS
        '
        Me.txtLCS.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtLCS.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLCS.Location = New System.Drawing.Point(323, 171)
        Me.txtLCS.Name = "txtLCS"
        Me.txtLCS.ReadOnly = True
        Me.txtLCS.Size = New System.Drawing.Size(41, 21)
        Me.txtLCS.TabIndex = 135
        Me.txtLCS.Text = "1"
        Me.txtLCS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblM53
        '
        Me.lblM53.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblM53.Location = New System.Drawing.Point(195, 171)
        Me.lblM53.Name = "lblM53"
        Me.lblM53.Size = New System.Drawing.Size(122, 16)
        Me.lblM53.TabIndex = 134
        Me.lblM53.Text = "Number of Shifts -"
        Me.lblM53.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtLCN
        '
        Me.txtLCN.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtLCN.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLCN.Location = New System.Drawing.Point(323, 212)
        Me.txtLCN.Name = "txtLCN"
        Me.txtLCN.ReadOnly = True
        Me.txtLCN.Size = New System.Drawing.Size(41, 21)
        Me.txtLCN.TabIndex = 137
        Me.txtLCN.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblM54
        '
        Me.lblM54.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblM54.Location = New System.Drawing.Point(48, 215)
        Me.lblM54.Name = "lblM54"
        Me.lblM54.Size = New System.Drawing.Size(269, 16)
        Me.lblM54.TabIndex = 136
        Me.lblM54.Text = "Corresponding Number of Level Vrossings -"
        Me.lblM54.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtLCS1
        '
        Me.txtLCS1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtLCS1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLCS1.Location = New System.Drawing.Point(383, 171)
        Me.txtLCS1.Name = "txtLCS1"
        Me.txtLCS1.ReadOnly = True
        Me.txtLCS1.Size = New System.Drawing.Size(41, 21)
        Me.txtLCS1.TabIndex = 138
        Me.txtLCS1.Text = "2"
        Me.txtLCS1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtLCS2
        '
        Me.txtLCS2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtLCS2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLCS2.Location = New System.Drawing.Point(445, 171)
        Me.txtLCS2.Name = "txtLCS2"
        Me.txtLCS2.ReadOnly = True
        Me.txtLCS2.Size = New System.Drawing.Size(41, 21)
        Me.txtLCS2.TabIndex = 139
        Me.txtLCS2.Text = "3"
        Me.txtLCS2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtLCN1
        '
        Me.txtLCN1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtLCN1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLCN1.Location = New System.Drawing.Point(383, 210)
        Me.txtLCN1.Name = "txtLCN1"
        Me.txtLCN1.ReadOnly = True
        Me.txtLCN1.Size = New System.Drawing.Size(41, 21)
        Me.txtLCN1.TabIndex = 140
        Me.txtLCN1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtLCN2
        '
        Me.txtLCN2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtLCN2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLCN2.Location = New System.Drawing.Point(445, 212)
        Me.txtLCN2.Name = "txtLCN2"
        Me.txtLCN2.ReadOnly = True
        Me.txtLCN2.Size = New System.Drawing.Size(41, 21)
        Me.txtLCN2.TabIndex = 141
        Me.txtLCN2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtKBeats
        '
        Me.txtKBeats.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtKBeats.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtKBeats.Location = New System.Drawing.Point(445, 293)
        Me.txtKBeats.Name = "txtKBeats"
        Me.txtKBeats.ReadOnly = True
        Me.txtKBeats.Size = New System.Drawing.Size(41, 21)
        Me.txtKBeats.TabIndex = 147
        Me.txtKBeats.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblM62
        '
        Me.lblM62.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblM62.Location = New System.Drawing.Point(269, 296)
        Me.lblM62.Name = "lblM62"
        Me.lblM62.Size = New System.Drawing.Size(170, 16)
        Me.lblM62.TabIndex = 146
        Me.lblM62.Text = "Number of Keyman Beats -"
        Me.lblM62.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblM6
        '
        Me.lblM6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblM6.ForeColor = System.Drawing.Color.Red
        Me.lblM6.Location = New System.Drawing.Point(12, 287)
        Me.lblM6.Name = "lblM6"
        Me.lblM6.Size = New System.Drawing.Size(277, 25)
        Me.lblM6.TabIndex = 145
        Me.lblM6.Text = "M6. Rest Giving for Gatemen -"
        Me.lblM6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtM62
        '
        Me.txtM62.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtM62.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtM62.Location = New System.Drawing.Point(633, 293)
        Me.txtM62.Name = "txtM62"
        Me.txtM62.ReadOnly = True
        Me.txtM62.Size = New System.Drawing.Size(111, 21)
        Me.txtM62.TabIndex = 144
        Me.txtM62.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblM63
        '
        Me.lblM63.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblM63.Location = New System.Drawing.Point(500, 296)
        Me.lblM63.Name = "lblM63"
        Me.lblM63.Size = New System.Drawing.Size(127, 16)
        Me.lblM63.TabIndex = 143
        Me.lblM63.Text = " Calculated Mandays"
        Me.lblM63.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtNG
        '
        Me.txtNG.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtNG.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNG.Location = New System.Drawing.Point(445, 374)
        Me.txtNG.Name = "txtNG"
        Me.txtNG.ReadOnly = True
        Me.txtNG.Size = New System.Drawing.Size(41, 21)
        Me.txtNG.TabIndex = 152
        Me.txtNG.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblM71
        '
        Me.lblM71.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblM71.Location = New System.Drawing.Point(323, 377)
        Me.lblM71.Name = "lblM71"
        Me.lblM71.Size = New System.Drawing.Size(116, 16)
        Me.lblM71.TabIndex = 151
        Me.lblM71.Text = "Number of Gangs -"
        Me.lblM71.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblM7
        '
        Me.lblM7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblM7.ForeColor = System.Drawing.Color.Red
        Me.lblM7.Location = New System.Drawing.Point(-2, 368)
        Me.lblM7.Name = "lblM7"
        Me.lblM7.Size = New System.Drawing.Size(277, 25)
        Me.lblM7.TabIndex = 150
        Me.lblM7.Text = "M7. Watermen Duties -"
        Me.lblM7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtM72
        '
        Me.txtM72.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtM72.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtM72.Location = New System.Drawing.Point(633, 374)
        Me.txtM72.Name = "txtM72"
        Me.txtM72.ReadOnly = True
        Me.txtM72.Size = New System.Drawing.Size(111, 21)
        Me.txtM72.TabIndex = 149
        Me.txtM72.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblM73
        '
        Me.lblM73.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblM73.Location = New System.Drawing.Point(500, 377)
        Me.lblM73.Name = "lblM73"
        Me.lblM73.Size = New System.Drawing.Size(127, 16)
        Me.lblM73.TabIndex = 148
        Me.lblM73.Text = " Calculated Mandays"
        Me.lblM73.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtSL
        '
        Me.txtSL.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtSL.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSL.Location = New System.Drawing.Point(445, 456)
        Me.txtSL.Name = "txtSL"
        Me.txtSL.ReadOnly = True
        Me.txtSL.Size = New System.Drawing.Size(41, 21)
        Me.txtSL.TabIndex = 157
        Me.txtSL.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblM81
        '
        Me.lblM81.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblM81.Location = New System.Drawing.Point(268, 444)
        Me.lblM81.Name = "lblM81"
        Me.lblM81.Size = New System.Drawing.Size(171, 47)
        Me.lblM81.TabIndex = 156
        Me.lblM81.Text = "Number of Store Locations-" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(in addition to SR. SE's HQ ) (Not t" & _
            "o exceed 2) "
        Me.lblM81.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblM8
        '
        Me.lblM8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblM8.ForeColor = System.Drawing.Color.Red
        Me.lblM8.Location = New System.Drawing.Point(12, 452)
        Me.lblM8.Name = "lblM8"
        Me.lblM8.Size = New System.Drawing.Size(251, 25)
        Me.lblM8.TabIndex = 155
        Me.lblM8.Text = "M8. Store Watchmen duties -"
        Me.lblM8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtM82
        '
        Me.txtM82.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtM82.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtM82.Location = New System.Drawing.Point(633, 456)
        Me.txtM82.Name = "txtM82"
        Me.txtM82.ReadOnly = True
        Me.txtM82.Size = New System.Drawing.Size(111, 21)
        Me.txtM82.TabIndex = 154
        Me.txtM82.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblM72
        '
        Me.lblM72.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblM72.Location = New System.Drawing.Point(500, 459)
        Me.lblM72.Name = "lblM72"
        Me.lblM72.Size = New System.Drawing.Size(127, 16)
        Me.lblM72.TabIndex = 153
        Me.lblM72.Text = " Calculated Mandays"
        Me.lblM72.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtManMisc
        '
        Me.txtManMisc.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtManMisc.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtManMisc.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtManMisc.Location = New System.Drawing.Point(633, 570)
        Me.txtManMisc.Name = "txtManMisc"
        Me.txtManMisc.ReadOnly = True
        Me.txtManMisc.Size = New System.Drawing.Size(111, 21)
        Me.txtManMisc.TabIndex = 159
        Me.txtManMisc.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblTot
        '
        Me.lblTot.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTot.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblTot.Location = New System.Drawing.Point(63, 565)
        Me.lblTot.Name = "lblTot"
        Me.lblTot.Size = New System.Drawing.Size(545, 26)
        Me.lblTot.TabIndex = 158
        Me.lblTot.Text = "Total number of Calculated Mandays for Miscelleneous Activities-"
        Me.lblTot.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnCopy
        '
        Me.btnCopy.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCopy.Location = New System.Drawing.Point(176, 55)
        Me.btnCopy.Name = "btnCopy"
        Me.btnCopy.Size = New System.Drawing.Size(77, 23)
        Me.btnCopy.TabIndex = 163
        Me.btnCopy.Text = "Get Data "
        Me.btnCopy.UseVisualStyleBackColor = True
        '
        'btnCompute
        '
        Me.btnCompute.Enabled = False
        Me.btnCompute.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCompute.Location = New System.Drawing.Point(344, 55)
        Me.btnCompute.Name = "btnCompute"
        Me.btnCompute.Size = New System.Drawing.Size(77, 23)
        Me.btnCompute.TabIndex = 160
        Me.btnCompute.Text = "Compute"
        Me.btnCompute.UseVisualStyleBackColor = True
        '
        'btnPrint
        '
        Me.btnPrint.Enabled = False
        Me.btnPrint.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPrint.Location = New System.Drawing.Point(517, 55)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(77, 23)
        Me.btnPrint.TabIndex = 162
        Me.btnPrint.Text = "Print"
        Me.btnPrint.UseVisualStyleBackColor = True
        '
        'btnNext
        '
        Me.btnNext.Enabled = False
        Me.btnNext.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNext.Location = New System.Drawing.Point(673, 55)
        Me.btnNext.Name = "btnNext"
        Me.btnNext.Size = New System.Drawing.Size(77, 23)
        Me.btnNext.TabIndex = 161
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
        'PrintDocument1
        '
        '
        'Form7
        '
        Me.AcceptButton = Me.btnCopy
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(784, 814)
        Me.Controls.Add(Me.btnCopy)
        Me.Controls.Add(Me.btnCompute)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.btnNext)
        Me.Controls.Add(Me.txtManMisc)
        Me.Controls.Add(Me.lblTot)
        Me.Controls.Add(Me.txtSL)
        Me.Controls.Add(Me.lblM81)
        Me.Controls.Add(Me.lblM8)
        Me.Controls.Add(Me.txtM82)
        Me.Controls.Add(Me.lblM72)
        Me.Controls.Add(Me.txtNG)
        Me.Controls.Add(Me.lblM71)
        Me.Controls.Add(Me.lblM7)
        Me.Controls.Add(Me.txtM72)
        Me.Controls.Add(Me.lblM73)
        Me.Controls.Add(Me.txtKBeats)
        Me.Controls.Add(Me.lblM62)
        Me.Controls.Add(Me.lblM6)
        Me.Controls.Add(Me.txtM62)
        Me.Controls.Add(Me.lblM63)
        Me.Controls.Add(Me.txtLCN2)
        Me.Controls.Add(Me.txtLCN1)
        Me.Controls.Add(Me.txtLCS2)
        Me.Controls.Add(Me.txtLCS1)
        Me.Controls.Add(Me.txtLCN)
        Me.Controls.Add(Me.lblM54)
        Me.Controls.Add(Me.txtLCS)
        Me.Controls.Add(Me.lblM53)
        Me.Controls.Add(Me.txtNLC)
        Me.Controls.Add(Me.lblM51)
        Me.Controls.Add(Me.lblM5)
        Me.Controls.Add(Me.txtM52)
        Me.Controls.Add(Me.lblM52)
        Me.Controls.Add(Me.txtRly2)
        Me.Controls.Add(Me.txtT14)
        Me.Controls.Add(Me.txtT13)
        Me.Controls.Add(Me.lblT13)
        Me.Controls.Add(Me.txtT11)
        Me.Controls.Add(Me.lblT11)
        Me.Name = "Form7"
        Me.Text = "Data Entry for Miscelleneous Activities (Continued).."
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtNLC As System.Windows.Forms.TextBox
    Friend WithEvents lblM51 As System.Windows.Forms.Label
    Friend WithEvents lblM5 As System.Windows.Forms.Label
    Friend WithEvents txtM52 As System.Windows.Forms.TextBox
    Friend WithEvents lblM52 As System.Windows.Forms.Label
    Friend WithEvents txtRly2 As System.Windows.Forms.TextBox
    Friend WithEvents txtT14 As System.Windows.Forms.TextBox
    Friend WithEvents txtT13 As System.Windows.Forms.TextBox
    Friend WithEvents lblT13 As System.Windows.Forms.Label
    Friend WithEvents txtT11 As System.Windows.Forms.TextBox
    Friend WithEvents lblT11 As System.Windows.Forms.Label
    Friend WithEvents txtLCS As System.Windows.Forms.TextBox
    Friend WithEvents lblM53 As System.Windows.Forms.Label
    Friend WithEvents txtLCN As System.Windows.Forms.TextBox
    Friend WithEvents lblM54 As System.Windows.Forms.Label
    Friend WithEvents txtLCS1 As System.Windows.Forms.TextBox
    Friend WithEvents txtLCS2 As System.Windows.Forms.TextBox
    Friend WithEvents txtLCN1 As System.Windows.Forms.TextBox
    Friend WithEvents txtLCN2 As System.Windows.Forms.TextBox
    Friend WithEvents txtKBeats As System.Windows.Forms.TextBox
    Friend WithEvents lblM62 As System.Windows.Forms.Label
    Friend WithEvents lblM6 As System.Windows.Forms.Label
    Friend WithEvents txtM62 As System.Windows.Forms.TextBox
    Friend WithEvents lblM63 As System.Windows.Forms.Label
    Friend WithEvents txtNG As System.Windows.Forms.TextBox
    Friend WithEvents lblM71 As System.Windows.Forms.Label
    Friend WithEvents lblM7 As System.Windows.Forms.Label
    Friend WithEvents txtM72 As System.Windows.Forms.TextBox
    Friend WithEvents lblM73 As System.Windows.Forms.Label
    Friend WithEvents txtSL As System.Windows.Forms.TextBox
    Friend WithEvents lblM81 As System.Windows.Forms.Label
    Friend WithEvents lblM8 As System.Windows.Forms.Label
    Friend WithEvents txtM82 As System.Windows.Forms.TextBox
    Friend WithEvents lblM72 As System.Windows.Forms.Label
    Friend WithEvents txtManMisc As System.Windows.Forms.TextBox
    Friend WithEvents lblTot As System.Windows.Forms.Label
    Friend WithEvents btnCopy As System.Windows.Forms.Button
    Friend WithEvents btnCompute As System.Windows.Forms.Button
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents btnNext As System.Windows.Forms.Button
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents PDG1 As System.Windows.Forms.PrintDialog
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
End Class
