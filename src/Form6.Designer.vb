<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form6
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle
        Me.btnCopy = New System.Windows.Forms.Button
        Me.Grid1 = New System.Windows.Forms.DataGridView
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.txtM12 = New System.Windows.Forms.TextBox
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.lblM12 = New System.Windows.Forms.Label
        Me.btnCompute = New System.Windows.Forms.Button
        Me.btnPrint = New System.Windows.Forms.Button
        Me.btnNext = New System.Windows.Forms.Button
        Me.txtRly2 = New System.Windows.Forms.TextBox
        Me.txtT14 = New System.Windows.Forms.TextBox
        Me.txtT13 = New System.Windows.Forms.TextBox
        Me.lblT13 = New System.Windows.Forms.Label
        Me.txtT11 = New System.Windows.Forms.TextBox
        Me.lblT11 = New System.Windows.Forms.Label
        Me.lblM1 = New System.Windows.Forms.Label
        Me.txtM11 = New System.Windows.Forms.TextBox
        Me.lblM11 = New System.Windows.Forms.Label
        Me.txtM21 = New System.Windows.Forms.TextBox
        Me.lblM21 = New System.Windows.Forms.Label
        Me.lblM2 = New System.Windows.Forms.Label
        Me.txtM22 = New System.Windows.Forms.TextBox
        Me.lblM22 = New System.Windows.Forms.Label
        Me.txtM31 = New System.Windows.Forms.TextBox
        Me.lblM3 = New System.Windows.Forms.Label
        Me.txtM32 = New System.Windows.Forms.TextBox
        Me.lblM32 = New System.Windows.Forms.Label
        Me.lblM31 = New System.Windows.Forms.Label
        Me.lblM41 = New System.Windows.Forms.Label
        Me.txtM41 = New System.Windows.Forms.TextBox
        Me.lblM4 = New System.Windows.Forms.Label
        Me.txtM42 = New System.Windows.Forms.TextBox
        Me.lblM42 = New System.Windows.Forms.Label
        Me.Grid2 = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TB5 = New System.Windows.Forms.TextBox
        Me.TB4 = New System.Windows.Forms.TextBox
        Me.TB3 = New System.Windows.Forms.TextBox
        Me.TB2 = New System.Windows.Forms.TextBox
        Me.TB1 = New System.Windows.Forms.TextBox
        Me.PDG1 = New System.Windows.Forms.PrintDialog
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument
        CType(Me.Grid1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Grid2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnCopy
        '
        Me.btnCopy.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCopy.Location = New System.Drawing.Point(357, 24)
        Me.btnCopy.Name = "btnCopy"
        Me.btnCopy.Size = New System.Drawing.Size(77, 23)
        Me.btnCopy.TabIndex = 119
        Me.btnCopy.Text = "Get Data "
        Me.btnCopy.UseVisualStyleBackColor = True
        '
        'Grid1
        '
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Grid1.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.Grid1.BackgroundColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2 = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Grid1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.Grid1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Grid1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2, Me.Column3, Me.Column4, Me.Column5})
        Me.Grid1.GridColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Grid1.Location = New System.Drawing.Point(3, 91)
        Me.Grid1.Name = "Grid1"
        Me.Grid1.RowHeadersVisible = False
        DataGridViewCellStyle3 = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Grid1.RowsDefaultCellStyle = DataGridViewCellStyle3
        Me.Grid1.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.Grid1.Size = New System.Drawing.Size(744, 71)
        Me.Grid1.TabIndex = 116
        '
        'Column1
        '
        DataGridViewCellStyle4 = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Column1.DefaultCellStyle = DataGridViewCellStyle4
        Me.Column1.HeaderText = "Beat Length No."
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        Me.Column1.Width = 150
        '
        'Column2
        '
        DataGridViewCellStyle5 = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Column2.DefaultCellStyle = DataGridViewCellStyle5
        Me.Column2.HeaderText = "Number of days needing Patrolling in the Beat Length"
        Me.Column2.Name = "Column2"
        Me.Column2.ReadOnly = True
        Me.Column2.Width = 150
        '
        'Column3
        '
        DataGridViewCellStyle6 = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Column3.DefaultCellStyle = DataGridViewCellStyle6
        Me.Column3.HeaderText = "No. of Beats in the beat Length"
        Me.Column3.Name = "Column3"
        Me.Column3.ReadOnly = True
        Me.Column3.Width = 150
        '
        'Column4
        '
        DataGridViewCellStyle7 = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Column4.DefaultCellStyle = DataGridViewCellStyle7
        Me.Column4.HeaderText = "No of Shifts in the Beat Length"
        Me.Column4.Name = "Column4"
        Me.Column4.ReadOnly = True
        Me.Column4.Width = 150
        '
        'Column5
        '
        DataGridViewCellStyle8 = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle8.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Column5.DefaultCellStyle = DataGridViewCellStyle8
        Me.Column5.HeaderText = "No of men in each shift"
        Me.Column5.Name = "Column5"
        Me.Column5.ReadOnly = True
        Me.Column5.Width = 150
        '
        'txtM12
        '
        Me.txtM12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtM12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtM12.Location = New System.Drawing.Point(636, 57)
        Me.txtM12.Name = "txtM12"
        Me.txtM12.ReadOnly = True
        Me.txtM12.Size = New System.Drawing.Size(111, 21)
        Me.txtM12.TabIndex = 115
        Me.txtM12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1000
        '
        'lblM12
        '
        Me.lblM12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblM12.Location = New System.Drawing.Point(503, 60)
        Me.lblM12.Name = "lblM12"
        Me.lblM12.Size = New System.Drawing.Size(127, 16)
        Me.lblM12.TabIndex = 114
        Me.lblM12.Text = " Calculated Mandays"
        Me.lblM12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnCompute
        '
        Me.btnCompute.Enabled = False
        Me.btnCompute.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCompute.Location = New System.Drawing.Point(437, 24)
        Me.btnCompute.Name = "btnCompute"
        Me.btnCompute.Size = New System.Drawing.Size(77, 23)
        Me.btnCompute.TabIndex = 105
        Me.btnCompute.Text = "Compute"
        Me.btnCompute.UseVisualStyleBackColor = True
        '
        'btnPrint
        '
        Me.btnPrint.Enabled = False
        Me.btnPrint.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPrint.Location = New System.Drawing.Point(520, 23)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(53, 23)
        Me.btnPrint.TabIndex = 113
        Me.btnPrint.Text = "Print"
        Me.btnPrint.UseVisualStyleBackColor = True
        '
        'btnNext
        '
        Me.btnNext.Enabled = False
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
        'lblM1
        '
        Me.lblM1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblM1.ForeColor = System.Drawing.Color.Red
        Me.lblM1.Location = New System.Drawing.Point(55, 57)
        Me.lblM1.Name = "lblM1"
        Me.lblM1.Size = New System.Drawing.Size(214, 25)
        Me.lblM1.TabIndex = 120
        Me.lblM1.Text = "M1. Monsoon Patrolling -"
        Me.lblM1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtM11
        '
        Me.txtM11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtM11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtM11.Location = New System.Drawing.Point(465, 62)
        Me.txtM11.Name = "txtM11"
        Me.txtM11.ReadOnly = True
        Me.txtM11.Size = New System.Drawing.Size(41, 21)
        Me.txtM11.TabIndex = 122
        Me.txtM11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblM11
        '
        Me.lblM11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblM11.Location = New System.Drawing.Point(277, 62)
        Me.lblM11.Name = "lblM11"
        Me.lblM11.Size = New System.Drawing.Size(182, 16)
        Me.lblM11.TabIndex = 121
        Me.lblM11.Text = "Total Number of Beat Lengths"
        Me.lblM11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtM21
        '
        Me.txtM21.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtM21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtM21.Location = New System.Drawing.Point(440, 428)
        Me.txtM21.Name = "txtM21"
        Me.txtM21.ReadOnly = True
        Me.txtM21.Size = New System.Drawing.Size(80, 21)
        Me.txtM21.TabIndex = 127
        Me.txtM21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblM21
        '
        Me.lblM21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblM21.Location = New System.Drawing.Point(269, 421)
        Me.lblM21.Name = "lblM21"
        Me.lblM21.Size = New System.Drawing.Size(164, 30)
        Me.lblM21.TabIndex = 126
        Me.lblM21.Text = "Length of LWR track on Single line Basis (kms)"
        Me.lblM21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblM2
        '
        Me.lblM2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblM2.ForeColor = System.Drawing.Color.Red
        Me.lblM2.Location = New System.Drawing.Point(5, 421)
        Me.lblM2.Name = "lblM2"
        Me.lblM2.Size = New System.Drawing.Size(258, 28)
        Me.lblM2.TabIndex = 125
        Me.lblM2.Text = "M2. Hot Weather Patrolling -"
        Me.lblM2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtM22
        '
        Me.txtM22.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtM22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtM22.Location = New System.Drawing.Point(659, 421)
        Me.txtM22.Name = "txtM22"
        Me.txtM22.ReadOnly = True
        Me.txtM22.Size = New System.Drawing.Size(80, 21)
        Me.txtM22.TabIndex = 124
        Me.txtM22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblM22
        '
        Me.lblM22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblM22.Location = New System.Drawing.Point(526, 426)
        Me.lblM22.Name = "lblM22"
        Me.lblM22.Size = New System.Drawing.Size(127, 16)
        Me.lblM22.TabIndex = 123
        Me.lblM22.Text = " Calculated Mandays"
        Me.lblM22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtM31
        '
        Me.txtM31.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtM31.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtM31.Location = New System.Drawing.Point(440, 459)
        Me.txtM31.Name = "txtM31"
        Me.txtM31.ReadOnly = True
        Me.txtM31.Size = New System.Drawing.Size(80, 21)
        Me.txtM31.TabIndex = 132
        Me.txtM31.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblM3
        '
        Me.lblM3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblM3.ForeColor = System.Drawing.Color.Red
        Me.lblM3.Location = New System.Drawing.Point(9, 459)
        Me.lblM3.Name = "lblM3"
        Me.lblM3.Size = New System.Drawing.Size(252, 28)
        Me.lblM3.TabIndex = 130
        Me.lblM3.Text = "M3. Cold Weather Patrolling -"
        Me.lblM3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtM32
        '
        Me.txtM32.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtM32.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtM32.Location = New System.Drawing.Point(659, 454)
        Me.txtM32.Name = "txtM32"
        Me.txtM32.ReadOnly = True
        Me.txtM32.Size = New System.Drawing.Size(80, 21)
        Me.txtM32.TabIndex = 129
        Me.txtM32.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblM32
        '
        Me.lblM32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblM32.Location = New System.Drawing.Point(526, 459)
        Me.lblM32.Name = "lblM32"
        Me.lblM32.Size = New System.Drawing.Size(127, 16)
        Me.lblM32.TabIndex = 128
        Me.lblM32.Text = " Calculated Mandays"
        Me.lblM32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblM31
        '
        Me.lblM31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblM31.Location = New System.Drawing.Point(267, 457)
        Me.lblM31.Name = "lblM31"
        Me.lblM31.Size = New System.Drawing.Size(164, 30)
        Me.lblM31.TabIndex = 133
        Me.lblM31.Text = "Length of LWR track on Single line Basis (kms)"
        Me.lblM31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblM41
        '
        Me.lblM41.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblM41.Location = New System.Drawing.Point(315, 502)
        Me.lblM41.Name = "lblM41"
        Me.lblM41.Size = New System.Drawing.Size(162, 16)
        Me.lblM41.TabIndex = 138
        Me.lblM41.Text = "No of Vulnerable locations-"
        Me.lblM41.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtM41
        '
        Me.txtM41.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtM41.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtM41.Location = New System.Drawing.Point(483, 499)
        Me.txtM41.Name = "txtM41"
        Me.txtM41.ReadOnly = True
        Me.txtM41.Size = New System.Drawing.Size(37, 21)
        Me.txtM41.TabIndex = 137
        Me.txtM41.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblM4
        '
        Me.lblM4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblM4.ForeColor = System.Drawing.Color.Red
        Me.lblM4.Location = New System.Drawing.Point(12, 495)
        Me.lblM4.Name = "lblM4"
        Me.lblM4.Size = New System.Drawing.Size(307, 28)
        Me.lblM4.TabIndex = 136
        Me.lblM4.Text = "M4. Watching Vulnerable Locations -"
        Me.lblM4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtM42
        '
        Me.txtM42.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtM42.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtM42.Location = New System.Drawing.Point(659, 499)
        Me.txtM42.Name = "txtM42"
        Me.txtM42.ReadOnly = True
        Me.txtM42.Size = New System.Drawing.Size(80, 21)
        Me.txtM42.TabIndex = 135
        Me.txtM42.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblM42
        '
        Me.lblM42.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblM42.Location = New System.Drawing.Point(526, 499)
        Me.lblM42.Name = "lblM42"
        Me.lblM42.Size = New System.Drawing.Size(127, 16)
        Me.lblM42.TabIndex = 134
        Me.lblM42.Text = " Calculated Mandays"
        Me.lblM42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Grid2
        '
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle9.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Grid2.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle9
        Me.Grid2.BackgroundColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle10 = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle10.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Grid2.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle10
        Me.Grid2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Grid2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3})
        Me.Grid2.GridColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Grid2.Location = New System.Drawing.Point(59, 526)
        Me.Grid2.Name = "Grid2"
        Me.Grid2.RowHeadersVisible = False
        DataGridViewCellStyle11 = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Grid2.RowsDefaultCellStyle = DataGridViewCellStyle11
        Me.Grid2.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.Grid2.Size = New System.Drawing.Size(627, 48)
        Me.Grid2.TabIndex = 139
        '
        'DataGridViewTextBoxColumn1
        '
        DataGridViewCellStyle12 = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle12.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle12
        Me.DataGridViewTextBoxColumn1.HeaderText = "Vulnerabl Location No."
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Width = 200
        '
        'DataGridViewTextBoxColumn2
        '
        DataGridViewCellStyle13 = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle13.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn2.DefaultCellStyle = DataGridViewCellStyle13
        Me.DataGridViewTextBoxColumn2.HeaderText = "Number of days Watching required at the Location needing Patrolling in the Beat Le" & _
            "ngth"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 225
        '
        'DataGridViewTextBoxColumn3
        '
        DataGridViewCellStyle14 = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle14.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn3.DefaultCellStyle = DataGridViewCellStyle14
        Me.DataGridViewTextBoxColumn3.HeaderText = "No. of Duty Shifts at Each LocationBeats in the beat Length"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Width = 200
        '
        'TB5
        '
        Me.TB5.Location = New System.Drawing.Point(337, 761)
        Me.TB5.Name = "TB5"
        Me.TB5.Size = New System.Drawing.Size(77, 20)
        Me.TB5.TabIndex = 144
        Me.TB5.Visible = False
        '
        'TB4
        '
        Me.TB4.Location = New System.Drawing.Point(254, 761)
        Me.TB4.Name = "TB4"
        Me.TB4.Size = New System.Drawing.Size(77, 20)
        Me.TB4.TabIndex = 143
        Me.TB4.Visible = False
        '
        'TB3
        '
        Me.TB3.Location = New System.Drawing.Point(171, 761)
        Me.TB3.Name = "TB3"
        Me.TB3.Size = New System.Drawing.Size(77, 20)
        Me.TB3.TabIndex = 142
        Me.TB3.Visible = False
        '
        'TB2
        '
        Me.TB2.Location = New System.Drawing.Point(88, 761)
        Me.TB2.Name = "TB2"
        Me.TB2.Size = New System.Drawing.Size(77, 20)
        Me.TB2.TabIndex = 141
        Me.TB2.Visible = False
        '
        'TB1
        '
        Me.TB1.Location = New System.Drawing.Point(6, 761)
        Me.TB1.Name = "TB1"
        Me.TB1.Size = New System.Drawing.Size(76, 20)
        Me.TB1.TabIndex = 140
        Me.TB1.Visible = False
        '
        'PDG1
        '
        Me.PDG1.UseEXDialog = True
        '
        'Form6
        '
        Me.AcceptButton = Me.btnCopy
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(784, 814)
        Me.Controls.Add(Me.TB5)
        Me.Controls.Add(Me.TB4)
        Me.Controls.Add(Me.TB3)
        Me.Controls.Add(Me.TB2)
        Me.Controls.Add(Me.TB1)
        Me.Controls.Add(Me.Grid2)
        Me.Controls.Add(Me.lblM41)
        Me.Controls.Add(Me.txtM41)
        Me.Controls.Add(Me.lblM4)
        Me.Controls.Add(Me.txtM42)
        Me.Controls.Add(Me.lblM42)
        Me.Controls.Add(Me.lblM31)
        Me.Controls.Add(Me.txtM31)
        Me.Controls.Add(Me.lblM3)
        Me.Controls.Add(Me.txtM32)
        Me.Controls.Add(Me.lblM32)
        Me.Controls.Add(Me.txtM21)
        Me.Controls.Add(Me.lblM21)
        Me.Controls.Add(Me.lblM2)
        Me.Controls.Add(Me.txtM22)
        Me.Controls.Add(Me.lblM22)
        Me.Controls.Add(Me.txtM11)
        Me.Controls.Add(Me.lblM11)
        Me.Controls.Add(Me.lblM1)
        Me.Controls.Add(Me.btnCopy)
        Me.Controls.Add(Me.Grid1)
        Me.Controls.Add(Me.txtM12)
        Me.Controls.Add(Me.lblM12)
        Me.Controls.Add(Me.btnCompute)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.btnNext)
        Me.Controls.Add(Me.txtRly2)
        Me.Controls.Add(Me.txtT14)
        Me.Controls.Add(Me.txtT13)
        Me.Controls.Add(Me.lblT13)
        Me.Controls.Add(Me.txtT11)
        Me.Controls.Add(Me.lblT11)
        Me.Name = "Form6"
        Me.Text = "Data Entry for Miscelleneous Activities"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.Grid1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Grid2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnCopy As System.Windows.Forms.Button
    Friend WithEvents Grid1 As System.Windows.Forms.DataGridView
    Friend WithEvents txtM12 As System.Windows.Forms.TextBox
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents lblM12 As System.Windows.Forms.Label
    Friend WithEvents btnCompute As System.Windows.Forms.Button
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents btnNext As System.Windows.Forms.Button
    Friend WithEvents txtRly2 As System.Windows.Forms.TextBox
    Friend WithEvents txtT14 As System.Windows.Forms.TextBox
    Friend WithEvents txtT13 As System.Windows.Forms.TextBox
    Friend WithEvents lblT13 As System.Windows.Forms.Label
    Friend WithEvents txtT11 As System.Windows.Forms.TextBox
    Friend WithEvents lblT11 As System.Windows.Forms.Label
    Friend WithEvents lblM1 As System.Windows.Forms.Label
    Friend WithEvents txtM11 As System.Windows.Forms.TextBox
    Friend WithEvents lblM11 As System.Windows.Forms.Label
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents txtM21 As System.Windows.Forms.TextBox
    Friend WithEvents lblM21 As System.Windows.Forms.Label
    Friend WithEvents lblM2 As System.Windows.Forms.Label
    Friend WithEvents txtM22 As System.Windows.Forms.TextBox
    Friend WithEvents lblM22 As System.Windows.Forms.Label
    Friend WithEvents txtM31 As System.Windows.Forms.TextBox
    Friend WithEvents lblM3 As System.Windows.Forms.Label
    Friend WithEvents txtM32 As System.Windows.Forms.TextBox
    Friend WithEvents lblM32 As System.Windows.Forms.Label
    Friend WithEvents lblM31 As System.Windows.Forms.Label
    Friend WithEvents lblM41 As System.Windows.Forms.Label
    Friend WithEvents txtM41 As System.Windows.Forms.TextBox
    Friend WithEvents lblM4 As System.Windows.Forms.Label
    Friend WithEvents txtM42 As System.Windows.Forms.TextBox
    Friend WithEvents lblM42 As System.Windows.Forms.Label
    Friend WithEvents Grid2 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TB5 As System.Windows.Forms.TextBox
    Friend WithEvents TB4 As System.Windows.Forms.TextBox
    Friend WithEvents TB3 As System.Windows.Forms.TextBox
    Friend WithEvents TB2 As System.Windows.Forms.TextBox
    Friend WithEvents TB1 As System.Windows.Forms.TextBox
    Friend WithEvents PDG1 As System.Windows.Forms.PrintDialog
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
End Class
