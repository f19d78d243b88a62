<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form2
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
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.txtT10 = New System.Windows.Forms.TextBox
        Me.lblT10 = New System.Windows.Forms.Label
        Me.txtT11 = New System.Windows.Forms.TextBox
        Me.lblT11 = New System.Windows.Forms.Label
        Me.txtT12 = New System.Windows.Forms.TextBox
        Me.lblT12 = New System.Windows.Forms.Label
        Me.txtT13 = New System.Windows.Forms.TextBox
        Me.lblT13 = New System.Windows.Forms.Label
        Me.GB1 = New System.Windows.Forms.GroupBox
        Me.optNG = New System.Windows.Forms.RadioButton
        Me.optMG = New System.Windows.Forms.RadioButton
        Me.optBG = New System.Windows.Forms.RadioButton
        Me.txtT14 = New System.Windows.Forms.TextBox
        Me.GB2 = New System.Windows.Forms.GroupBox
        Me.ChkSub = New System.Windows.Forms.CheckBox
        Me.txtRly2 = New System.Windows.Forms.TextBox
        Me.btnCopy = New System.Windows.Forms.Button
        Me.btnNext = New System.Windows.Forms.Button
        Me.btnPrint = New System.Windows.Forms.Button
        Me.btnCompute = New System.Windows.Forms.Button
        Me.txtNSeg = New System.Windows.Forms.TextBox
        Me.lblT14 = New System.Windows.Forms.Label
        Me.Grid1 = New System.Windows.Forms.DataGridView
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column7 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column8 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column9 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column14 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column15 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column16 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column10 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.TB1 = New System.Windows.Forms.TextBox
        Me.TB2 = New System.Windows.Forms.TextBox
        Me.TB3 = New System.Windows.Forms.TextBox
        Me.TB4 = New System.Windows.Forms.TextBox
        Me.TB5 = New System.Windows.Forms.TextBox
        Me.TB6 = New System.Windows.Forms.TextBox
        Me.TB7 = New System.Windows.Forms.TextBox
        Me.TB8 = New System.Windows.Forms.TextBox
        Me.TB9 = New System.Windows.Forms.TextBox
        Me.TB10 = New System.Windows.Forms.TextBox
        Me.TB11 = New System.Windows.Forms.TextBox
        Me.lblConc = New System.Windows.Forms.Label
        Me.PDG1 = New System.Windows.Forms.PrintDialog
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument
        Me.GB1.SuspendLayout()
        Me.GB2.SuspendLayout()
        CType(Me.Grid1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtT10
        '
        Me.txtT10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtT10.Location = New System.Drawing.Point(88, 23)
        Me.txtT10.Name = "txtT10"
        Me.txtT10.Size = New System.Drawing.Size(98, 21)
        Me.txtT10.TabIndex = 0
        Me.txtT10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblT10
        '
        Me.lblT10.AutoSize = True
        Me.lblT10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblT10.Location = New System.Drawing.Point(15, 26)
        Me.lblT10.Name = "lblT10"
        Me.lblT10.Size = New System.Drawing.Size(67, 15)
        Me.lblT10.TabIndex = 5
        Me.lblT10.Text = "Section ?"
        '
        'txtT11
        '
        Me.txtT11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtT11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtT11.Location = New System.Drawing.Point(137, 83)
        Me.txtT11.Name = "txtT11"
        Me.txtT11.ReadOnly = True
        Me.txtT11.Size = New System.Drawing.Size(44, 21)
        Me.txtT11.TabIndex = 8
        Me.txtT11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblT11
        '
        Me.lblT11.AutoSize = True
        Me.lblT11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblT11.Location = New System.Drawing.Point(3, 86)
        Me.lblT11.Name = "lblT11"
        Me.lblT11.Size = New System.Drawing.Size(128, 15)
        Me.lblT11.TabIndex = 7
        Me.lblT11.Text = "Sr. SE with index ?"
        '
        'txtT12
        '
        Me.txtT12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtT12.Location = New System.Drawing.Point(300, 23)
        Me.txtT12.Name = "txtT12"
        Me.txtT12.Size = New System.Drawing.Size(91, 21)
        Me.txtT12.TabIndex = 1
        Me.txtT12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblT12
        '
        Me.lblT12.AutoSize = True
        Me.lblT12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblT12.Location = New System.Drawing.Point(201, 26)
        Me.lblT12.Name = "lblT12"
        Me.lblT12.Size = New System.Drawing.Size(93, 15)
        Me.lblT12.TabIndex = 9
        Me.lblT12.Text = "Jurisdiction ?"
        '
        'txtT13
        '
        Me.txtT13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtT13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtT13.Location = New System.Drawing.Point(310, 82)
        Me.txtT13.Name = "txtT13"
        Me.txtT13.ReadOnly = True
        Me.txtT13.Size = New System.Drawing.Size(45, 21)
        Me.txtT13.TabIndex = 12
        Me.txtT13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblT13
        '
        Me.lblT13.AutoSize = True
        Me.lblT13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblT13.Location = New System.Drawing.Point(243, 85)
        Me.lblT13.Name = "lblT13"
        Me.lblT13.Size = New System.Drawing.Size(61, 15)
        Me.lblT13.TabIndex = 11
        Me.lblT13.Text = "Gauge ?"
        '
        'GB1
        '
        Me.GB1.Controls.Add(Me.optNG)
        Me.GB1.Controls.Add(Me.optMG)
        Me.GB1.Controls.Add(Me.optBG)
        Me.GB1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GB1.Location = New System.Drawing.Point(397, 12)
        Me.GB1.Name = "GB1"
        Me.GB1.Size = New System.Drawing.Size(77, 91)
        Me.GB1.TabIndex = 2
        Me.GB1.TabStop = False
        Me.GB1.Text = "Gauge ?"
        '
        'optNG
        '
        Me.optNG.AutoSize = True
        Me.optNG.Location = New System.Drawing.Point(14, 66)
        Me.optNG.Name = "optNG"
        Me.optNG.Size = New System.Drawing.Size(45, 19)
        Me.optNG.TabIndex = 2
        Me.optNG.TabStop = True
        Me.optNG.Text = "NG"
        Me.optNG.UseVisualStyleBackColor = True
        '
        'optMG
        '
        Me.optMG.AutoSize = True
        Me.optMG.Location = New System.Drawing.Point(15, 45)
        Me.optMG.Name = "optMG"
        Me.optMG.Size = New System.Drawing.Size(47, 19)
        Me.optMG.TabIndex = 1
        Me.optMG.TabStop = True
        Me.optMG.Text = "MG"
        Me.optMG.UseVisualStyleBackColor = True
        '
        'optBG
        '
        Me.optBG.AutoSize = True
        Me.optBG.Location = New System.Drawing.Point(15, 20)
        Me.optBG.Name = "optBG"
        Me.optBG.Size = New System.Drawing.Size(44, 19)
        Me.optBG.TabIndex = 0
        Me.optBG.TabStop = True
        Me.optBG.Text = "BG"
        Me.optBG.UseVisualStyleBackColor = True
        '
        'txtT14
        '
        Me.txtT14.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtT14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtT14.Location = New System.Drawing.Point(192, 83)
        Me.txtT14.Name = "txtT14"
        Me.txtT14.ReadOnly = True
        Me.txtT14.Size = New System.Drawing.Size(45, 21)
        Me.txtT14.TabIndex = 14
        Me.txtT14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GB2
        '
        Me.GB2.Controls.Add(Me.ChkSub)
        Me.GB2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GB2.Location = New System.Drawing.Point(493, 57)
        Me.GB2.Name = "GB2"
        Me.GB2.Size = New System.Drawing.Size(150, 46)
        Me.GB2.TabIndex = 15
        Me.GB2.TabStop = False
        Me.GB2.Text = "Suburban Section ?"
        '
        'ChkSub
        '
        Me.ChkSub.AutoSize = True
        Me.ChkSub.Location = New System.Drawing.Point(15, 21)
        Me.ChkSub.Name = "ChkSub"
        Me.ChkSub.Size = New System.Drawing.Size(49, 19)
        Me.ChkSub.TabIndex = 16
        Me.ChkSub.Text = "Yes"
        Me.ChkSub.UseVisualStyleBackColor = True
        '
        'txtRly2
        '
        Me.txtRly2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtRly2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRly2.Location = New System.Drawing.Point(480, 20)
        Me.txtRly2.Name = "txtRly2"
        Me.txtRly2.ReadOnly = True
        Me.txtRly2.Size = New System.Drawing.Size(122, 21)
        Me.txtRly2.TabIndex = 16
        Me.txtRly2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'btnCopy
        '
        Me.btnCopy.Enabled = False
        Me.btnCopy.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCopy.Location = New System.Drawing.Point(608, 21)
        Me.btnCopy.Name = "btnCopy"
        Me.btnCopy.Size = New System.Drawing.Size(80, 24)
        Me.btnCopy.TabIndex = 3
        Me.btnCopy.Text = "Get Data "
        Me.btnCopy.UseVisualStyleBackColor = True
        '
        'btnNext
        '
        Me.btnNext.Enabled = False
        Me.btnNext.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNext.Location = New System.Drawing.Point(720, 50)
        Me.btnNext.Name = "btnNext"
        Me.btnNext.Size = New System.Drawing.Size(52, 23)
        Me.btnNext.TabIndex = 18
        Me.btnNext.Text = "Next"
        Me.btnNext.UseVisualStyleBackColor = True
        '
        'btnPrint
        '
        Me.btnPrint.Enabled = False
        Me.btnPrint.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPrint.Location = New System.Drawing.Point(662, 51)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(52, 23)
        Me.btnPrint.TabIndex = 19
        Me.btnPrint.Text = "Print"
        Me.btnPrint.UseVisualStyleBackColor = True
        '
        'btnCompute
        '
        Me.btnCompute.Enabled = False
        Me.btnCompute.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCompute.Location = New System.Drawing.Point(695, 21)
        Me.btnCompute.Name = "btnCompute"
        Me.btnCompute.Size = New System.Drawing.Size(77, 23)
        Me.btnCompute.TabIndex = 4
        Me.btnCompute.Text = "Compute"
        Me.btnCompute.UseVisualStyleBackColor = True
        '
        'txtNSeg
        '
        Me.txtNSeg.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtNSeg.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNSeg.Location = New System.Drawing.Point(137, 54)
        Me.txtNSeg.Name = "txtNSeg"
        Me.txtNSeg.ReadOnly = True
        Me.txtNSeg.Size = New System.Drawing.Size(44, 21)
        Me.txtNSeg.TabIndex = 22
        Me.txtNSeg.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblT14
        '
        Me.lblT14.AutoSize = True
        Me.lblT14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblT14.Location = New System.Drawing.Point(3, 57)
        Me.lblT14.Name = "lblT14"
        Me.lblT14.Size = New System.Drawing.Size(123, 15)
        Me.lblT14.TabIndex = 21
        Me.lblT14.Text = "No. of segments ?"
        '
        'Grid1
        '
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Grid1.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.Grid1.BackgroundColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Grid1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.Grid1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Grid1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2, Me.Column3, Me.Column4, Me.Column5, Me.Column6, Me.Column7, Me.Column8, Me.Column9, Me.Column14, Me.Column15, Me.Column16, Me.Column10})
        Me.Grid1.GridColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Grid1.Location = New System.Drawing.Point(0, 150)
        Me.Grid1.Name = "Grid1"
        Me.Grid1.RowHeadersVisible = False
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.NullValue = Nothing
        Me.Grid1.RowsDefaultCellStyle = DataGridViewCellStyle3
        Me.Grid1.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.Grid1.Size = New System.Drawing.Size(783, 82)
        Me.Grid1.TabIndex = 78
        '
        'Column1
        '
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Column1.DefaultCellStyle = DataGridViewCellStyle4
        Me.Column1.HeaderText = "Segment No."
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        Me.Column1.Width = 60
        '
        'Column2
        '
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Column2.DefaultCellStyle = DataGridViewCellStyle5
        Me.Column2.HeaderText = "Line"
        Me.Column2.Name = "Column2"
        Me.Column2.ReadOnly = True
        Me.Column2.Width = 30
        '
        'Column3
        '
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Column3.DefaultCellStyle = DataGridViewCellStyle6
        Me.Column3.HeaderText = "Km from"
        Me.Column3.Name = "Column3"
        Me.Column3.ReadOnly = True
        Me.Column3.Width = 50
        '
        'Column4
        '
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Column4.DefaultCellStyle = DataGridViewCellStyle7
        Me.Column4.HeaderText = "Km to"
        Me.Column4.Name = "Column4"
        Me.Column4.ReadOnly = True
        Me.Column4.Width = 50
        '
        'Column5
        '
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle8.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Column5.DefaultCellStyle = DataGridViewCellStyle8
        Me.Column5.HeaderText = "Extra Kms ( if any)"
        Me.Column5.Name = "Column5"
        Me.Column5.ReadOnly = True
        Me.Column5.Width = 65
        '
        'Column6
        '
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle9.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Column6.DefaultCellStyle = DataGridViewCellStyle9
        Me.Column6.HeaderText = "Total Kms"
        Me.Column6.Name = "Column6"
        Me.Column6.ReadOnly = True
        Me.Column6.Width = 50
        '
        'Column7
        '
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle10.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Column7.DefaultCellStyle = DataGridViewCellStyle10
        Me.Column7.HeaderText = "Length (km)"
        Me.Column7.Name = "Column7"
        Me.Column7.ReadOnly = True
        Me.Column7.Width = 55
        '
        'Column8
        '
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle11.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Column8.DefaultCellStyle = DataGridViewCellStyle11
        Me.Column8.HeaderText = "no. of Eq. Turnouts"
        Me.Column8.Name = "Column8"
        Me.Column8.ReadOnly = True
        Me.Column8.Width = 55
        '
        'Column9
        '
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle12.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Column9.DefaultCellStyle = DataGridViewCellStyle12
        Me.Column9.HeaderText = "Total no.of Eq. Turnouts"
        Me.Column9.Name = "Column9"
        Me.Column9.ReadOnly = True
        Me.Column9.Width = 70
        '
        'Column14
        '
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle13.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Column14.DefaultCellStyle = DataGridViewCellStyle13
        Me.Column14.HeaderText = "GMT"
        Me.Column14.Name = "Column14"
        Me.Column14.Width = 50
        '
        'Column15
        '
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle14.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Column15.DefaultCellStyle = DataGridViewCellStyle14
        Me.Column15.HeaderText = "LWR"
        Me.Column15.Name = "Column15"
        Me.Column15.Width = 50
        '
        'Column16
        '
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle15.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Column16.DefaultCellStyle = DataGridViewCellStyle15
        Me.Column16.HeaderText = "Method of Maintenance"
        Me.Column16.Name = "Column16"
        Me.Column16.Width = 120
        '
        'Column10
        '
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle16.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Column10.DefaultCellStyle = DataGridViewCellStyle16
        Me.Column10.HeaderText = "Equvivalent  Length"
        Me.Column10.Name = "Column10"
        Me.Column10.Width = 80
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1000
        '
        'TB1
        '
        Me.TB1.Location = New System.Drawing.Point(6, 711)
        Me.TB1.Name = "TB1"
        Me.TB1.Size = New System.Drawing.Size(76, 20)
        Me.TB1.TabIndex = 80
        Me.TB1.Visible = False
        '
        'TB2
        '
        Me.TB2.Location = New System.Drawing.Point(88, 711)
        Me.TB2.Name = "TB2"
        Me.TB2.Size = New System.Drawing.Size(77, 20)
        Me.TB2.TabIndex = 81
        Me.TB2.Visible = False
        '
        'TB3
        '
        Me.TB3.Location = New System.Drawing.Point(171, 711)
        Me.TB3.Name = "TB3"
        Me.TB3.Size = New System.Drawing.Size(77, 20)
        Me.TB3.TabIndex = 82
        Me.TB3.Visible = False
        '
        'TB4
        '
        Me.TB4.Location = New System.Drawing.Point(254, 711)
        Me.TB4.Name = "TB4"
        Me.TB4.Size = New System.Drawing.Size(77, 20)
        Me.TB4.TabIndex = 83
        Me.TB4.Visible = False
        '
        'TB5
        '
        Me.TB5.Location = New System.Drawing.Point(337, 711)
        Me.TB5.Name = "TB5"
        Me.TB5.Size = New System.Drawing.Size(77, 20)
        Me.TB5.TabIndex = 84
        Me.TB5.Visible = False
        '
        'TB6
        '
        Me.TB6.Location = New System.Drawing.Point(424, 711)
        Me.TB6.Name = "TB6"
        Me.TB6.Size = New System.Drawing.Size(77, 20)
        Me.TB6.TabIndex = 85
        Me.TB6.Visible = False
        '
        'TB7
        '
        Me.TB7.Location = New System.Drawing.Point(508, 711)
        Me.TB7.Name = "TB7"
        Me.TB7.Size = New System.Drawing.Size(77, 20)
        Me.TB7.TabIndex = 86
        Me.TB7.Visible = False
        '
        'TB8
        '
        Me.TB8.Location = New System.Drawing.Point(591, 711)
        Me.TB8.Name = "TB8"
        Me.TB8.Size = New System.Drawing.Size(77, 20)
        Me.TB8.TabIndex = 87
        Me.TB8.Visible = False
        '
        'TB9
        '
        Me.TB9.Location = New System.Drawing.Point(674, 711)
        Me.TB9.Name = "TB9"
        Me.TB9.Size = New System.Drawing.Size(77, 20)
        Me.TB9.TabIndex = 88
        Me.TB9.Visible = False
        '
        'TB10
        '
        Me.TB10.Location = New System.Drawing.Point(6, 737)
        Me.TB10.Name = "TB10"
        Me.TB10.Size = New System.Drawing.Size(77, 20)
        Me.TB10.TabIndex = 89
        Me.TB10.Visible = False
        '
        'TB11
        '
        Me.TB11.Location = New System.Drawing.Point(89, 737)
        Me.TB11.Name = "TB11"
        Me.TB11.Size = New System.Drawing.Size(77, 20)
        Me.TB11.TabIndex = 90
        Me.TB11.Visible = False
        '
        'lblConc
        '
        Me.lblConc.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblConc.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblConc.Location = New System.Drawing.Point(288, 126)
        Me.lblConc.Name = "lblConc"
        Me.lblConc.Size = New System.Drawing.Size(136, 24)
        Me.lblConc.TabIndex = 91
        Me.lblConc.Text = "On Conc. Sleepers" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "   "
        Me.lblConc.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PDG1
        '
        Me.PDG1.UseEXDialog = True
        '
        'Form2
        '
        Me.AcceptButton = Me.btnCompute
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(784, 814)
        Me.Controls.Add(Me.lblConc)
        Me.Controls.Add(Me.TB11)
        Me.Controls.Add(Me.TB10)
        Me.Controls.Add(Me.TB9)
        Me.Controls.Add(Me.TB8)
        Me.Controls.Add(Me.TB7)
        Me.Controls.Add(Me.TB6)
        Me.Controls.Add(Me.TB5)
        Me.Controls.Add(Me.TB4)
        Me.Controls.Add(Me.TB3)
        Me.Controls.Add(Me.TB2)
        Me.Controls.Add(Me.TB1)
        Me.Controls.Add(Me.Grid1)
        Me.Controls.Add(Me.txtNSeg)
        Me.Controls.Add(Me.lblT14)
        Me.Controls.Add(Me.btnCompute)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.btnNext)
        Me.Controls.Add(Me.btnCopy)
        Me.Controls.Add(Me.txtRly2)
        Me.Controls.Add(Me.GB2)
        Me.Controls.Add(Me.txtT14)
        Me.Controls.Add(Me.GB1)
        Me.Controls.Add(Me.txtT13)
        Me.Controls.Add(Me.lblT13)
        Me.Controls.Add(Me.txtT12)
        Me.Controls.Add(Me.lblT12)
        Me.Controls.Add(Me.txtT11)
        Me.Controls.Add(Me.lblT11)
        Me.Controls.Add(Me.txtT10)
        Me.Controls.Add(Me.lblT10)
        Me.Name = "Form2"
        Me.Text = "Entering Track Data"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.GB1.ResumeLayout(False)
        Me.GB1.PerformLayout()
        Me.GB2.ResumeLayout(False)
        Me.GB2.PerformLayout()
        CType(Me.Grid1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtT10 As System.Windows.Forms.TextBox
    Friend WithEvents lblT10 As System.Windows.Forms.Label
    Friend WithEvents txtT11 As System.Windows.Forms.TextBox
    Friend WithEvents lblT11 As System.Windows.Forms.Label
    Friend WithEvents txtT12 As System.Windows.Forms.TextBox
    Friend WithEvents lblT12 As System.Windows.Forms.Label
    Friend WithEvents txtT13 As System.Windows.Forms.TextBox
    Friend WithEvents lblT13 As System.Windows.Forms.Label
    Friend WithEvents GB1 As System.Windows.Forms.GroupBox
    Friend WithEvents optNG As System.Windows.Forms.RadioButton
    Friend WithEvents optMG As System.Windows.Forms.RadioButton
    Friend WithEvents optBG As System.Windows.Forms.RadioButton
    Friend WithEvents txtT14 As System.Windows.Forms.TextBox
    Friend WithEvents GB2 As System.Windows.Forms.GroupBox
    Friend WithEvents ChkSub As System.Windows.Forms.CheckBox
    Friend WithEvents txtRly2 As System.Windows.Forms.TextBox
    Friend WithEvents btnCopy As System.Windows.Forms.Button
    Friend WithEvents btnNext As System.Windows.Forms.Button
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents btnCompute As System.Windows.Forms.Button
    Friend WithEvents txtNSeg As System.Windows.Forms.TextBox
    Friend WithEvents lblT14 As System.Windows.Forms.Label
    Friend WithEvents Grid1 As System.Windows.Forms.DataGridView
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents TB1 As System.Windows.Forms.TextBox
    Friend WithEvents TB2 As System.Windows.Forms.TextBox
    Friend WithEvents TB3 As System.Windows.Forms.TextBox
    Friend WithEvents TB4 As System.Windows.Forms.TextBox
    Friend WithEvents TB5 As System.Windows.Forms.TextBox
    Friend WithEvents TB6 As System.Windows.Forms.TextBox
    Friend WithEvents TB7 As System.Windows.Forms.TextBox
    Friend WithEvents TB8 As System.Windows.Forms.TextBox
    Friend WithEvents TB9 As System.Windows.Forms.TextBox
    Friend WithEvents TB10 As System.Windows.Forms.TextBox
    Friend WithEvents TB11 As System.Windows.Forms.TextBox
    Friend WithEvents lblConc As System.Windows.Forms.Label
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PDG1 As System.Windows.Forms.PrintDialog
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
End Class
