<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form9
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
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.btnCopy = New System.Windows.Forms.Button
        Me.btnCompute = New System.Windows.Forms.Button
        Me.btnPrint = New System.Windows.Forms.Button
        Me.btnNext = New System.Windows.Forms.Button
        Me.txtRly2 = New System.Windows.Forms.TextBox
        Me.txtT14 = New System.Windows.Forms.TextBox
        Me.txtT13 = New System.Windows.Forms.TextBox
        Me.lblT13 = New System.Windows.Forms.Label
        Me.txtT11 = New System.Windows.Forms.TextBox
        Me.lblT11 = New System.Windows.Forms.Label
        Me.lblS5 = New System.Windows.Forms.Label
        Me.txtTB1 = New System.Windows.Forms.TextBox
        Me.lblS51 = New System.Windows.Forms.Label
        Me.Grid1 = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Grid2 = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.lblS61 = New System.Windows.Forms.Label
        Me.lblS6 = New System.Windows.Forms.Label
        Me.txtTB2 = New System.Windows.Forms.TextBox
        Me.txtMan14 = New System.Windows.Forms.TextBox
        Me.lblS52 = New System.Windows.Forms.Label
        Me.txtMan15 = New System.Windows.Forms.TextBox
        Me.lblS62 = New System.Windows.Forms.Label
        Me.txtS71 = New System.Windows.Forms.TextBox
        Me.lblS71 = New System.Windows.Forms.Label
        Me.lblS7 = New System.Windows.Forms.Label
        Me.txtS72 = New System.Windows.Forms.TextBox
        Me.txtS73 = New System.Windows.Forms.TextBox
        Me.txtTB3 = New System.Windows.Forms.TextBox
        Me.lblS81 = New System.Windows.Forms.Label
        Me.lblS8 = New System.Windows.Forms.Label
        Me.txtS93 = New System.Windows.Forms.TextBox
        Me.txtS92 = New System.Windows.Forms.TextBox
        Me.txtS91 = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.lblS9 = New System.Windows.Forms.Label
        Me.txtMan16 = New System.Windows.Forms.TextBox
        Me.lblS72 = New System.Windows.Forms.Label
        Me.txtMan17 = New System.Windows.Forms.TextBox
        Me.lblS82 = New System.Windows.Forms.Label
        Me.txtMan18 = New System.Windows.Forms.TextBox
        Me.lblS92 = New System.Windows.Forms.Label
        Me.txtMan19 = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtTB4 = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.lblS10 = New System.Windows.Forms.Label
        Me.Grid3 = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.txtManSite = New System.Windows.Forms.TextBox
        Me.lblTot = New System.Windows.Forms.Label
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.TB2 = New System.Windows.Forms.TextBox
        Me.TB1 = New System.Windows.Forms.TextBox
        Me.txtKey = New System.Windows.Forms.TextBox
        Me.txtLR = New System.Windows.Forms.TextBox
        Me.txtSS = New System.Windows.Forms.TextBox
        Me.txtSDC = New System.Windows.Forms.TextBox
        Me.PDG1 = New System.Windows.Forms.PrintDialog
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument
        CType(Me.Grid1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Grid2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Grid3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnCopy
        '
        Me.btnCopy.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCopy.Location = New System.Drawing.Point(372, 13)
        Me.btnCopy.Name = "btnCopy"
        Me.btnCopy.Size = New System.Drawing.Size(77, 23)
        Me.btnCopy.TabIndex = 210
        Me.btnCopy.Text = "Get Data "
        Me.btnCopy.UseVisualStyleBackColor = True
        '
        'btnCompute
        '
        Me.btnCompute.Enabled = False
        Me.btnCompute.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCompute.Location = New System.Drawing.Point(455, 12)
        Me.btnCompute.Name = "btnCompute"
        Me.btnCompute.Size = New System.Drawing.Size(77, 23)
        Me.btnCompute.TabIndex = 207
        Me.btnCompute.Text = "Compute"
        Me.btnCompute.UseVisualStyleBackColor = True
        '
        'btnPrint
        '
        Me.btnPrint.Enabled = False
        Me.btnPrint.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPrint.Location = New System.Drawing.Point(534, 12)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(50, 23)
        Me.btnPrint.TabIndex = 209
        Me.btnPrint.Text = "Print"
        Me.btnPrint.UseVisualStyleBackColor = True
        '
        'btnNext
        '
        Me.btnNext.Enabled = False
        Me.btnNext.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNext.Location = New System.Drawing.Point(590, 12)
        Me.btnNext.Name = "btnNext"
        Me.btnNext.Size = New System.Drawing.Size(54, 23)
        Me.btnNext.TabIndex = 208
        Me.btnNext.Text = "Next"
        Me.btnNext.UseVisualStyleBackColor = True
        '
        'txtRly2
        '
        Me.txtRly2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtRly2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRly2.Location = New System.Drawing.Point(650, 12)
        Me.txtRly2.Name = "txtRly2"
        Me.txtRly2.ReadOnly = True
        Me.txtRly2.Size = New System.Drawing.Size(125, 21)
        Me.txtRly2.TabIndex = 206
        Me.txtRly2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtT14
        '
        Me.txtT14.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtT14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtT14.Location = New System.Drawing.Point(203, 13)
        Me.txtT14.Name = "txtT14"
        Me.txtT14.ReadOnly = True
        Me.txtT14.Size = New System.Drawing.Size(45, 21)
        Me.txtT14.TabIndex = 205
        Me.txtT14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtT13
        '
        Me.txtT13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtT13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtT13.Location = New System.Drawing.Point(321, 15)
        Me.txtT13.Name = "txtT13"
        Me.txtT13.ReadOnly = True
        Me.txtT13.Size = New System.Drawing.Size(45, 21)
        Me.txtT13.TabIndex = 204
        Me.txtT13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblT13
        '
        Me.lblT13.AutoSize = True
        Me.lblT13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblT13.Location = New System.Drawing.Point(254, 18)
        Me.lblT13.Name = "lblT13"
        Me.lblT13.Size = New System.Drawing.Size(61, 15)
        Me.lblT13.TabIndex = 203
        Me.lblT13.Text = "Gauge ?"
        '
        'txtT11
        '
        Me.txtT11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtT11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtT11.Location = New System.Drawing.Point(148, 14)
        Me.txtT11.Name = "txtT11"
        Me.txtT11.ReadOnly = True
        Me.txtT11.Size = New System.Drawing.Size(44, 21)
        Me.txtT11.TabIndex = 202
        Me.txtT11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblT11
        '
        Me.lblT11.AutoSize = True
        Me.lblT11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblT11.Location = New System.Drawing.Point(14, 17)
        Me.lblT11.Name = "lblT11"
        Me.lblT11.Size = New System.Drawing.Size(128, 15)
        Me.lblT11.TabIndex = 201
        Me.lblT11.Text = "Sr. SE with index ?"
        '
        'lblS5
        '
        Me.lblS5.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblS5.ForeColor = System.Drawing.Color.Red
        Me.lblS5.Location = New System.Drawing.Point(13, 75)
        Me.lblS5.Name = "lblS5"
        Me.lblS5.Size = New System.Drawing.Size(269, 42)
        Me.lblS5.TabIndex = 212
        Me.lblS5.Text = "S5. Maintenance of Extremely Bad Formations -  (not more than 8)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.lblS5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtTB1
        '
        Me.txtTB1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtTB1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTB1.Location = New System.Drawing.Point(172, 123)
        Me.txtTB1.Name = "txtTB1"
        Me.txtTB1.ReadOnly = True
        Me.txtTB1.Size = New System.Drawing.Size(44, 21)
        Me.txtTB1.TabIndex = 213
        Me.txtTB1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblS51
        '
        Me.lblS51.AutoSize = True
        Me.lblS51.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblS51.Location = New System.Drawing.Point(14, 123)
        Me.lblS51.Name = "lblS51"
        Me.lblS51.Size = New System.Drawing.Size(152, 15)
        Me.lblS51.TabIndex = 214
        Me.lblS51.Text = "Number of Locations ?"
        '
        'Grid1
        '
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Grid1.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.Grid1.BackgroundColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Grid1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.Grid1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Grid1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2})
        Me.Grid1.GridColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Grid1.Location = New System.Drawing.Point(16, 179)
        Me.Grid1.Name = "Grid1"
        Me.Grid1.RowHeadersVisible = False
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Grid1.RowsDefaultCellStyle = DataGridViewCellStyle4
        Me.Grid1.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.Grid1.Size = New System.Drawing.Size(203, 48)
        Me.Grid1.TabIndex = 215
        '
        'DataGridViewTextBoxColumn1
        '
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridViewTextBoxColumn1.HeaderText = "Vulnerable Location No."
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        '
        'DataGridViewTextBoxColumn2
        '
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn2.DefaultCellStyle = DataGridViewCellStyle6
        Me.DataGridViewTextBoxColumn2.HeaderText = "Length Of Location (m)"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'Grid2
        '
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle7.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Grid2.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle7
        Me.Grid2.BackgroundColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle8.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Grid2.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle8
        Me.Grid2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Grid2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5})
        Me.Grid2.GridColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Grid2.Location = New System.Drawing.Point(17, 553)
        Me.Grid2.Name = "Grid2"
        Me.Grid2.RowHeadersVisible = False
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Grid2.RowsDefaultCellStyle = DataGridViewCellStyle9
        Me.Grid2.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.Grid2.Size = New System.Drawing.Size(303, 48)
        Me.Grid2.TabIndex = 216
        '
        'DataGridViewTextBoxColumn3
        '
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn3.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridViewTextBoxColumn3.HeaderText = "Gang No."
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Width = 50
        '
        'DataGridViewTextBoxColumn4
        '
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle10.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn4.DefaultCellStyle = DataGridViewCellStyle10
        Me.DataGridViewTextBoxColumn4.HeaderText = "Length of Track with poor visibility in the Gang (kms)"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Width = 150
        '
        'DataGridViewTextBoxColumn5
        '
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle11.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn5.DefaultCellStyle = DataGridViewCellStyle11
        Me.DataGridViewTextBoxColumn5.HeaderText = "Length of Gang (kms)"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        '
        'lblS61
        '
        Me.lblS61.AutoSize = True
        Me.lblS61.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblS61.Location = New System.Drawing.Point(14, 494)
        Me.lblS61.Name = "lblS61"
        Me.lblS61.Size = New System.Drawing.Size(131, 15)
        Me.lblS61.TabIndex = 219
        Me.lblS61.Text = "Number of Gangs ?"
        '
        'lblS6
        '
        Me.lblS6.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblS6.ForeColor = System.Drawing.Color.Red
        Me.lblS6.Location = New System.Drawing.Point(14, 449)
        Me.lblS6.Name = "lblS6"
        Me.lblS6.Size = New System.Drawing.Size(229, 42)
        Me.lblS6.TabIndex = 217
        Me.lblS6.Text = "S6. Look out Man Duties -  (not more than 9)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.lblS6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtTB2
        '
        Me.txtTB2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtTB2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTB2.Location = New System.Drawing.Point(151, 494)
        Me.txtTB2.Name = "txtTB2"
        Me.txtTB2.ReadOnly = True
        Me.txtTB2.Size = New System.Drawing.Size(44, 21)
        Me.txtTB2.TabIndex = 218
        Me.txtTB2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtMan14
        '
        Me.txtMan14.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtMan14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMan14.Location = New System.Drawing.Point(172, 148)
        Me.txtMan14.Name = "txtMan14"
        Me.txtMan14.ReadOnly = True
        Me.txtMan14.Size = New System.Drawing.Size(111, 21)
        Me.txtMan14.TabIndex = 221
        Me.txtMan14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblS52
        '
        Me.lblS52.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblS52.Location = New System.Drawing.Point(39, 151)
        Me.lblS52.Name = "lblS52"
        Me.lblS52.Size = New System.Drawing.Size(127, 16)
        Me.lblS52.TabIndex = 220
        Me.lblS52.Text = " Calculated Mandays"
        Me.lblS52.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtMan15
        '
        Me.txtMan15.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtMan15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMan15.Location = New System.Drawing.Point(151, 522)
        Me.txtMan15.Name = "txtMan15"
        Me.txtMan15.ReadOnly = True
        Me.txtMan15.Size = New System.Drawing.Size(111, 21)
        Me.txtMan15.TabIndex = 223
        Me.txtMan15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblS62
        '
        Me.lblS62.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblS62.Location = New System.Drawing.Point(18, 525)
        Me.lblS62.Name = "lblS62"
        Me.lblS62.Size = New System.Drawing.Size(127, 16)
        Me.lblS62.TabIndex = 222
        Me.lblS62.Text = " Calculated Mandays"
        Me.lblS62.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtS71
        '
        Me.txtS71.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtS71.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtS71.Location = New System.Drawing.Point(390, 167)
        Me.txtS71.Name = "txtS71"
        Me.txtS71.ReadOnly = True
        Me.txtS71.Size = New System.Drawing.Size(50, 21)
        Me.txtS71.TabIndex = 225
        Me.txtS71.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblS71
        '
        Me.lblS71.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblS71.Location = New System.Drawing.Point(391, 106)
        Me.lblS71.Name = "lblS71"
        Me.lblS71.Size = New System.Drawing.Size(179, 49)
        Me.lblS71.TabIndex = 226
        Me.lblS71.Text = "Number of Mandays actually utilised fot this duty during last 3 years "
        Me.lblS71.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblS7
        '
        Me.lblS7.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblS7.ForeColor = System.Drawing.Color.Red
        Me.lblS7.Location = New System.Drawing.Point(384, 84)
        Me.lblS7.Name = "lblS7"
        Me.lblS7.Size = New System.Drawing.Size(229, 22)
        Me.lblS7.TabIndex = 224
        Me.lblS7.Text = "S7. Fog Signalman duties -  " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.lblS7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtS72
        '
        Me.txtS72.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtS72.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtS72.Location = New System.Drawing.Point(456, 167)
        Me.txtS72.Name = "txtS72"
        Me.txtS72.ReadOnly = True
        Me.txtS72.Size = New System.Drawing.Size(50, 21)
        Me.txtS72.TabIndex = 227
        Me.txtS72.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtS73
        '
        Me.txtS73.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtS73.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtS73.Location = New System.Drawing.Point(520, 167)
        Me.txtS73.Name = "txtS73"
        Me.txtS73.ReadOnly = True
        Me.txtS73.Size = New System.Drawing.Size(50, 21)
        Me.txtS73.TabIndex = 228
        Me.txtS73.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtTB3
        '
        Me.txtTB3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtTB3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTB3.Location = New System.Drawing.Point(577, 264)
        Me.txtTB3.Name = "txtTB3"
        Me.txtTB3.ReadOnly = True
        Me.txtTB3.Size = New System.Drawing.Size(50, 21)
        Me.txtTB3.TabIndex = 230
        Me.txtTB3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblS81
        '
        Me.lblS81.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblS81.Location = New System.Drawing.Point(384, 252)
        Me.lblS81.Name = "lblS81"
        Me.lblS81.Size = New System.Drawing.Size(179, 33)
        Me.lblS81.TabIndex = 231
        Me.lblS81.Text = "Number of Gangs having this type of Problem ?"
        Me.lblS81.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblS8
        '
        Me.lblS8.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblS8.ForeColor = System.Drawing.Color.Red
        Me.lblS8.Location = New System.Drawing.Point(387, 230)
        Me.lblS8.Name = "lblS8"
        Me.lblS8.Size = New System.Drawing.Size(229, 22)
        Me.lblS8.TabIndex = 229
        Me.lblS8.Text = "S8. Filth Removal from Track -  " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.lblS8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtS93
        '
        Me.txtS93.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtS93.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtS93.Location = New System.Drawing.Point(520, 400)
        Me.txtS93.Name = "txtS93"
        Me.txtS93.ReadOnly = True
        Me.txtS93.Size = New System.Drawing.Size(50, 21)
        Me.txtS93.TabIndex = 238
        Me.txtS93.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtS92
        '
        Me.txtS92.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtS92.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtS92.Location = New System.Drawing.Point(456, 400)
        Me.txtS92.Name = "txtS92"
        Me.txtS92.ReadOnly = True
        Me.txtS92.Size = New System.Drawing.Size(50, 21)
        Me.txtS92.TabIndex = 237
        Me.txtS92.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtS91
        '
        Me.txtS91.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtS91.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtS91.Location = New System.Drawing.Point(390, 400)
        Me.txtS91.Name = "txtS91"
        Me.txtS91.ReadOnly = True
        Me.txtS91.Size = New System.Drawing.Size(50, 21)
        Me.txtS91.TabIndex = 235
        Me.txtS91.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(391, 339)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(179, 49)
        Me.Label3.TabIndex = 236
        Me.Label3.Text = "Number of Mandays actually utilised fot this duty during last 3 years "
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblS9
        '
        Me.lblS9.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblS9.ForeColor = System.Drawing.Color.Red
        Me.lblS9.Location = New System.Drawing.Point(390, 317)
        Me.lblS9.Name = "lblS9"
        Me.lblS9.Size = New System.Drawing.Size(203, 22)
        Me.lblS9.TabIndex = 234
        Me.lblS9.Text = "S9. Security Patrolling -  " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.lblS9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtMan16
        '
        Me.txtMan16.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtMan16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMan16.Location = New System.Drawing.Point(520, 191)
        Me.txtMan16.Name = "txtMan16"
        Me.txtMan16.ReadOnly = True
        Me.txtMan16.Size = New System.Drawing.Size(111, 21)
        Me.txtMan16.TabIndex = 240
        Me.txtMan16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblS72
        '
        Me.lblS72.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblS72.Location = New System.Drawing.Point(387, 194)
        Me.lblS72.Name = "lblS72"
        Me.lblS72.Size = New System.Drawing.Size(127, 16)
        Me.lblS72.TabIndex = 239
        Me.lblS72.Text = " Calculated Mandays"
        Me.lblS72.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtMan17
        '
        Me.txtMan17.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtMan17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMan17.Location = New System.Drawing.Point(520, 291)
        Me.txtMan17.Name = "txtMan17"
        Me.txtMan17.ReadOnly = True
        Me.txtMan17.Size = New System.Drawing.Size(111, 21)
        Me.txtMan17.TabIndex = 242
        Me.txtMan17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblS82
        '
        Me.lblS82.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblS82.Location = New System.Drawing.Point(387, 294)
        Me.lblS82.Name = "lblS82"
        Me.lblS82.Size = New System.Drawing.Size(127, 16)
        Me.lblS82.TabIndex = 241
        Me.lblS82.Text = " Calculated Mandays"
        Me.lblS82.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtMan18
        '
        Me.txtMan18.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtMan18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMan18.Location = New System.Drawing.Point(520, 425)
        Me.txtMan18.Name = "txtMan18"
        Me.txtMan18.ReadOnly = True
        Me.txtMan18.Size = New System.Drawing.Size(111, 21)
        Me.txtMan18.TabIndex = 244
        Me.txtMan18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblS92
        '
        Me.lblS92.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblS92.Location = New System.Drawing.Point(387, 428)
        Me.lblS92.Name = "lblS92"
        Me.lblS92.Size = New System.Drawing.Size(127, 16)
        Me.lblS92.TabIndex = 243
        Me.lblS92.Text = " Calculated Mandays"
        Me.lblS92.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtMan19
        '
        Me.txtMan19.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtMan19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMan19.Location = New System.Drawing.Point(552, 522)
        Me.txtMan19.Name = "txtMan19"
        Me.txtMan19.ReadOnly = True
        Me.txtMan19.Size = New System.Drawing.Size(111, 21)
        Me.txtMan19.TabIndex = 250
        Me.txtMan19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.Enabled = False
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(419, 525)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(127, 16)
        Me.Label1.TabIndex = 249
        Me.Label1.Text = " Calculated Mandays"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtTB4
        '
        Me.txtTB4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtTB4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTB4.Location = New System.Drawing.Point(552, 494)
        Me.txtTB4.Name = "txtTB4"
        Me.txtTB4.ReadOnly = True
        Me.txtTB4.Size = New System.Drawing.Size(44, 21)
        Me.txtTB4.TabIndex = 247
        Me.txtTB4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Enabled = False
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(415, 494)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(131, 15)
        Me.Label2.TabIndex = 248
        Me.Label2.Text = "Number of Gangs ?"
        '
        'lblS10
        '
        Me.lblS10.Enabled = False
        Me.lblS10.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblS10.ForeColor = System.Drawing.Color.Red
        Me.lblS10.Location = New System.Drawing.Point(372, 449)
        Me.lblS10.Name = "lblS10"
        Me.lblS10.Size = New System.Drawing.Size(400, 42)
        Me.lblS10.TabIndex = 246
        Me.lblS10.Text = "S10. Watching water levels at Vulnerable locations in suburban Sections -  (not mo" & _
            "re than 6)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.lblS10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Grid3
        '
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle12.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Grid3.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle12
        Me.Grid3.BackgroundColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle13.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle13.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle13.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle13.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle13.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Grid3.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle13
        Me.Grid3.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Grid3.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8})
        Me.Grid3.Enabled = False
        Me.Grid3.GridColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Grid3.Location = New System.Drawing.Point(418, 553)
        Me.Grid3.Name = "Grid3"
        Me.Grid3.ReadOnly = True
        Me.Grid3.RowHeadersVisible = False
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Grid3.RowsDefaultCellStyle = DataGridViewCellStyle14
        Me.Grid3.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.Grid3.Size = New System.Drawing.Size(303, 49)
        Me.Grid3.TabIndex = 245
        '
        'DataGridViewTextBoxColumn6
        '
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle15.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn6.DefaultCellStyle = DataGridViewCellStyle15
        Me.DataGridViewTextBoxColumn6.HeaderText = "Location No."
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.Width = 60
        '
        'DataGridViewTextBoxColumn7
        '
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle16.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn7.DefaultCellStyle = DataGridViewCellStyle16
        Me.DataGridViewTextBoxColumn7.HeaderText = "No of Shifts required"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        '
        'DataGridViewTextBoxColumn8
        '
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle17.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn8.DefaultCellStyle = DataGridViewCellStyle17
        Me.DataGridViewTextBoxColumn8.HeaderText = "No of Days watching required at the Location"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        Me.DataGridViewTextBoxColumn8.Width = 150
        '
        'txtManSite
        '
        Me.txtManSite.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtManSite.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtManSite.Location = New System.Drawing.Point(661, 44)
        Me.txtManSite.Name = "txtManSite"
        Me.txtManSite.ReadOnly = True
        Me.txtManSite.Size = New System.Drawing.Size(111, 21)
        Me.txtManSite.TabIndex = 252
        Me.txtManSite.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblTot
        '
        Me.lblTot.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTot.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblTot.Location = New System.Drawing.Point(94, 44)
        Me.lblTot.Name = "lblTot"
        Me.lblTot.Size = New System.Drawing.Size(542, 21)
        Me.lblTot.TabIndex = 251
        Me.lblTot.Text = "Total number of Calculated Mandays for Site Specefic Activities-"
        Me.lblTot.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1000
        '
        'TB2
        '
        Me.TB2.Location = New System.Drawing.Point(98, 782)
        Me.TB2.Name = "TB2"
        Me.TB2.Size = New System.Drawing.Size(77, 20)
        Me.TB2.TabIndex = 254
        Me.TB2.Visible = False
        '
        'TB1
        '
        Me.TB1.Location = New System.Drawing.Point(16, 782)
        Me.TB1.Name = "TB1"
        Me.TB1.Size = New System.Drawing.Size(76, 20)
        Me.TB1.TabIndex = 253
        Me.TB1.Visible = False
        '
        'txtKey
        '
        Me.txtKey.Location = New System.Drawing.Point(243, 782)
        Me.txtKey.Name = "txtKey"
        Me.txtKey.Size = New System.Drawing.Size(77, 20)
        Me.txtKey.TabIndex = 255
        Me.txtKey.Visible = False
        '
        'txtLR
        '
        Me.txtLR.Location = New System.Drawing.Point(326, 782)
        Me.txtLR.Name = "txtLR"
        Me.txtLR.Size = New System.Drawing.Size(77, 20)
        Me.txtLR.TabIndex = 256
        Me.txtLR.Visible = False
        '
        'txtSS
        '
        Me.txtSS.Location = New System.Drawing.Point(409, 782)
        Me.txtSS.Name = "txtSS"
        Me.txtSS.Size = New System.Drawing.Size(77, 20)
        Me.txtSS.TabIndex = 257
        Me.txtSS.Visible = False
        '
        'txtSDC
        '
        Me.txtSDC.Location = New System.Drawing.Point(492, 782)
        Me.txtSDC.Name = "txtSDC"
        Me.txtSDC.Size = New System.Drawing.Size(77, 20)
        Me.txtSDC.TabIndex = 258
        Me.txtSDC.Visible = False
        '
        'PDG1
        '
        Me.PDG1.UseEXDialog = True
        '
        'PrintDocument1
        '
        '
        'Form9
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(784, 814)
        Me.Controls.Add(Me.txtSDC)
        Me.Controls.Add(Me.txtSS)
        Me.Controls.Add(Me.txtLR)
        Me.Controls.Add(Me.txtKey)
        Me.Controls.Add(Me.TB2)
        Me.Controls.Add(Me.TB1)
        Me.Controls.Add(Me.txtManSite)
        Me.Controls.Add(Me.lblTot)
        Me.Controls.Add(Me.txtMan19)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtTB4)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lblS10)
        Me.Controls.Add(Me.Grid3)
        Me.Controls.Add(Me.txtMan18)
        Me.Controls.Add(Me.lblS92)
        Me.Controls.Add(Me.txtMan17)
        Me.Controls.Add(Me.lblS82)
        Me.Controls.Add(Me.txtMan16)
        Me.Controls.Add(Me.lblS72)
        Me.Controls.Add(Me.txtS93)
        Me.Controls.Add(Me.txtS92)
        Me.Controls.Add(Me.txtS91)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.lblS9)
        Me.Controls.Add(Me.txtTB3)
        Me.Controls.Add(Me.lblS81)
        Me.Controls.Add(Me.lblS8)
        Me.Controls.Add(Me.txtS73)
        Me.Controls.Add(Me.txtS72)
        Me.Controls.Add(Me.txtS71)
        Me.Controls.Add(Me.lblS71)
        Me.Controls.Add(Me.lblS7)
        Me.Controls.Add(Me.txtMan15)
        Me.Controls.Add(Me.lblS62)
        Me.Controls.Add(Me.txtMan14)
        Me.Controls.Add(Me.lblS52)
        Me.Controls.Add(Me.txtTB2)
        Me.Controls.Add(Me.lblS61)
        Me.Controls.Add(Me.lblS6)
        Me.Controls.Add(Me.Grid2)
        Me.Controls.Add(Me.Grid1)
        Me.Controls.Add(Me.lblS51)
        Me.Controls.Add(Me.txtTB1)
        Me.Controls.Add(Me.lblS5)
        Me.Controls.Add(Me.btnCopy)
        Me.Controls.Add(Me.btnCompute)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.btnNext)
        Me.Controls.Add(Me.txtRly2)
        Me.Controls.Add(Me.txtT14)
        Me.Controls.Add(Me.txtT13)
        Me.Controls.Add(Me.lblT13)
        Me.Controls.Add(Me.txtT11)
        Me.Controls.Add(Me.lblT11)
        Me.Name = "Form9"
        Me.Text = "Data Entry for Site Specefic Activities 'S' (continued)"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.Grid1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Grid2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Grid3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnCopy As System.Windows.Forms.Button
    Friend WithEvents btnCompute As System.Windows.Forms.Button
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents btnNext As System.Windows.Forms.Button
    Friend WithEvents txtRly2 As System.Windows.Forms.TextBox
    Friend WithEvents txtT14 As System.Windows.Forms.TextBox
    Friend WithEvents txtT13 As System.Windows.Forms.TextBox
    Friend WithEvents lblT13 As System.Windows.Forms.Label
    Friend WithEvents txtT11 As System.Windows.Forms.TextBox
    Friend WithEvents lblT11 As System.Windows.Forms.Label
    Friend WithEvents lblS5 As System.Windows.Forms.Label
    Friend WithEvents txtTB1 As System.Windows.Forms.TextBox
    Friend WithEvents lblS51 As System.Windows.Forms.Label
    Friend WithEvents Grid1 As System.Windows.Forms.DataGridView
    Friend WithEvents Grid2 As System.Windows.Forms.DataGridView
    Friend WithEvents lblS61 As System.Windows.Forms.Label
    Friend WithEvents lblS6 As System.Windows.Forms.Label
    Friend WithEvents txtTB2 As System.Windows.Forms.TextBox
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents txtMan14 As System.Windows.Forms.TextBox
    Friend WithEvents lblS52 As System.Windows.Forms.Label
    Friend WithEvents txtMan15 As System.Windows.Forms.TextBox
    Friend WithEvents lblS62 As System.Windows.Forms.Label
    Friend WithEvents txtS71 As System.Windows.Forms.TextBox
    Friend WithEvents lblS71 As System.Windows.Forms.Label
    Friend WithEvents lblS7 As System.Windows.Forms.Label
    Friend WithEvents txtS72 As System.Windows.Forms.TextBox
    Friend WithEvents txtS73 As System.Windows.Forms.TextBox
    Friend WithEvents txtTB3 As System.Windows.Forms.TextBox
    Friend WithEvents lblS81 As System.Windows.Forms.Label
    Friend WithEvents lblS8 As System.Windows.Forms.Label
    Friend WithEvents txtS93 As System.Windows.Forms.TextBox
    Friend WithEvents txtS92 As System.Windows.Forms.TextBox
    Friend WithEvents txtS91 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lblS9 As System.Windows.Forms.Label
    Friend WithEvents txtMan16 As System.Windows.Forms.TextBox
    Friend WithEvents lblS72 As System.Windows.Forms.Label
    Friend WithEvents txtMan17 As System.Windows.Forms.TextBox
    Friend WithEvents lblS82 As System.Windows.Forms.Label
    Friend WithEvents txtMan18 As System.Windows.Forms.TextBox
    Friend WithEvents lblS92 As System.Windows.Forms.Label
    Friend WithEvents txtMan19 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtTB4 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblS10 As System.Windows.Forms.Label
    Friend WithEvents Grid3 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents txtManSite As System.Windows.Forms.TextBox
    Friend WithEvents lblTot As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TB2 As System.Windows.Forms.TextBox
    Friend WithEvents TB1 As System.Windows.Forms.TextBox
    Friend WithEvents txtKey As System.Windows.Forms.TextBox
    Friend WithEvents txtLR As System.Windows.Forms.TextBox
    Friend WithEvents txtSS As System.Windows.Forms.TextBox
    Friend WithEvents txtSDC As System.Windows.Forms.TextBox
    Friend WithEvents PDG1 As System.Windows.Forms.PrintDialog
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
End Class
