''' <summary>
''' Reads survey counts and values from the seventh sheet of the workbook chosen in Form1's file
''' dialog, shows them in text boxes and three grids, and works out manpower figures for several
''' site activities that are added to the four totals held by Form8. The arrays, counts and sngMan
''' fields filled by btnCopy_Click are read by btnCompute_Click. Each button handler disables its
''' own button and enables the next: Get Data, then Compute, then Print, then Next. Print captures
''' the form's screen area as a bitmap and prints it; Next opens Form10.
''' </summary>
Public Class Form9
    Dim APP As Excel.Application
    Dim worksheet As Excel.Worksheet
    Dim workbook As Excel.Workbook
    ''' <summary>
    ''' intTB1 to intTB4 hold row counts read from column B; intI is one loop counter shared by
    ''' every loop in the form.
    ''' </summary>
    Dim intTB1, intTB2, intTB3, intTB4, intI As Integer
    Dim intS71, intS72, intS73, intS91, intS92, intS93 As Integer
    ''' <summary>
    ''' Indices run 0 to 8, so the count in B3 fits at most 9 values; sngTB22/23 fit 10 and
    ''' sngTB44/45 fit 7.
    ''' </summary>
    Dim sngTB11(8) As Single
    Dim sngTB22(9), sngTB23(9) As Single
    Dim sngTB44(6), sngTB45(6) As Single
    ''' <summary>
    ''' Public so other forms can read the results. Each one is zeroed on Load and added to by
    ''' Compute.
    ''' </summary>
    Public sngMan14, sngMan15, sngMan16, sngMan17, sngMan18, sngMan19, sngMan20 As Single

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        txtRly2.Text = Date.Today
    End Sub

    Private Sub Form9_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Passing System parameters
        txtT11.Text = Form1.txtT10.Text 'Sr. SE'
        txtT13.Text = Form2.txtT13.Text 'Gauge'
        txtT14.Text = Form1.txtT14.Text 'Index'
        'Initialisations
        sngMan14 = 0
        sngMan15 = 0
        sngMan16 = 0
        sngMan17 = 0
        sngMan18 = 0
        sngMan19 = 0
        sngMan20 = 0
    End Sub

    Private Sub btnCopy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCopy.Click
        ' Excel runs for this read only, and is quit even if the read fails.
        APP = New Excel.Application()
        Try
            ' Cells(row, column) is 1-based, so Cells(3, 2) is B3.
            workbook = APP.Workbooks.Open(Form1.OFD1.FileName)
            worksheet = workbook.Sheets(7)
            txtTB1.Text = worksheet.Cells(3, 2).value
            intTB1 = Val(txtTB1.Text)
            ' Reads row 4 from column C; a count of 3 reads C4, D4 and E4 into indices 0 to 2. TB1
            ' is only a scratch box between the cell and Val.
            For intI = 0 To intTB1 - 1
                TB1.Text = worksheet.Cells(4, intI + 3).value
                sngTB11(intI) = Val(TB1.Text)
                TB1.Text = ""
            Next intI

            txtTB2.Text = worksheet.Cells(6, 2).value
            intTB2 = Val(txtTB2.Text)
            ' Rows 7 and 8 are read as pairs from the same column, so index i of both arrays
            ' belongs to one gang.
            For intI = 0 To intTB2 - 1
                TB1.Text = worksheet.Cells(7, intI + 3).value
                sngTB22(intI) = Val(TB1.Text)
                TB2.Text = worksheet.Cells(8, intI + 3).value
                sngTB23(intI) = Val(TB2.Text)
                TB1.Text = ""
                TB2.Text = ""
            Next intI

            txtTB3.Text = worksheet.Cells(12, 2).value
            intTB3 = Val(txtTB3.Text)

            txtTB4.Text = worksheet.Cells(16, 2).value
            intTB4 = Val(txtTB4.Text)
            For intI = 0 To intTB4 - 1
                TB1.Text = worksheet.Cells(17, intI + 3).value
                sngTB44(intI) = Val(TB1.Text)
                TB2.Text = worksheet.Cells(18, intI + 3).value
                sngTB45(intI) = Val(TB2.Text)
                TB1.Text = ""
                TB2.Text = ""
            Next intI

            ' Three values in C10 to E10, averaged later for S7; row 14 does the same for S9.
            txtS71.Text = worksheet.Cells(10, 3).value
            intS71 = Val(txtS71.Text)
            txtS72.Text = worksheet.Cells(10, 4).value
            intS72 = Val(txtS72.Text)
            txtS73.Text = worksheet.Cells(10, 5).value
            intS73 = Val(txtS73.Text)

            txtS91.Text = worksheet.Cells(14, 3).value
            intS91 = Val(txtS91.Text)
            txtS92.Text = worksheet.Cells(14, 4).value
            intS92 = Val(txtS92.Text)
            txtS93.Text = worksheet.Cells(14, 5).value
            intS93 = Val(txtS93.Text)
            txtKey.Text = worksheet.Cells(19, 2).value
            txtLR.Text = worksheet.Cells(20, 2).value
            txtSS.Text = worksheet.Cells(21, 2).value
            txtSDC.Text = worksheet.Cells(22, 2).value
            ' Rows.Add appends after this first row, so the data starts on the second grid row.
            Grid1.RowCount = 1 ' create or make room to store row 1
            For intI = 0 To intTB1 - 1
                Grid1.Rows.Add(intI + 1, sngTB11(intI))
                ' The height is the same on each pass: 3 rows gives 47 + 3 * 22 = 113 pixels.
                Grid1.Height = 47 + intTB1 * 22
            Next intI

            Grid2.RowCount = 1
            For intI = 0 To intTB2 - 1
                Grid2.Rows.Add(intI + 1, sngTB22(intI), sngTB23(intI))
                Grid2.Height = 47 + intTB2 * 22
            Next intI

            Grid3.RowCount = 1
            For intI = 0 To intTB4 - 1
                Grid3.Rows.Add(intI + 1, sngTB44(intI), sngTB45(intI))
                Grid3.Height = 47 + intTB4 * 22
            Next intI

            ' False closes the workbook without saving.
            APP.ActiveWorkbook.Close(False, Form1.OFD1.FileName)
        Finally
            ' Runs even if a read throws. The exception still propagates, so the buttons below
            ' stay unchanged.
            APP.Quit()
        End Try
        ' Get Data is not offered again.
        btnCopy.Enabled = False
        btnCompute.Enabled = True
    End Sub

    Private Sub btnCompute_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCompute.Click
        'S5 Maintenance of EBF 
        For intI = 0 To intTB1 - 1
            sngMan14 = sngMan14 + sngTB11(intI)
        Next intI
        sngMan14 = sngMan14 * 0.6

        'S6 Look out man duties
        For intI = 0 To intTB2 - 1
            ' A gang with no length (a blank cell) adds nothing.
            If sngTB23(intI) <> 0 Then sngMan15 = sngMan15 + sngTB22(intI) / sngTB23(intI)
        Next intI
        ' Ratios 2/4 and 3/6 sum to 1, giving 294.
        sngMan15 = 294 * sngMan15
        'S7 Fog Signalman Duties  
        sngMan16 = (intS71 + intS72 + intS73) / 3
        'S8 Filth removal from Track
        sngMan17 = 294 * intTB3

        'S9 Security Patrolling
        sngMan18 = (intS91 + intS92 + intS93) / 3

        'S10 Watching water level
        For intI = 0 To intTB4 - 1
            ' S10 adds the products of each row 17 and row 18 pair.
            sngMan19 = sngMan19 + sngTB44(intI) * sngTB45(intI)
        Next intI
        'Site Specific Activities
        sngMan20 = Form8.sngMan10 + Form8.sngMan11 + Form8.sngMan12 + Form8.sngMan13 + sngMan14 + sngMan15 + sngMan16 + sngMan17 + sngMan18 + sngMan19

        ' "####" rounds to a whole number with no padding, so 1.667 shows as 2 and zero shows as
        ' an empty box.
        txtMan14.Text = Format(sngMan14, "####")
        txtMan15.Text = Format(sngMan15, "####")
        txtMan16.Text = Format(sngMan16, "####")
        txtMan17.Text = Format(sngMan17, "####")
        txtMan18.Text = Format(sngMan18, "####")
        txtMan19.Text = Format(sngMan19, "####")

        txtManSite.Text = Format(sngMan20, "####")

        btnPrint.Enabled = True
        ' Disabled because a second click would add onto the totals already held.
        btnCompute.Enabled = False
    End Sub

    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        ' Drops this form from topmost so Form10 can sit above it.
        Me.TopMost = False
        Form10.Show()
        Form10.TopMost = True
    End Sub

    Dim Memoryimage As Bitmap
    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        Dim MsgAns As Integer
        MsgAns = MsgBox("Click 'Yes' to take a print", MsgBoxStyle.YesNo, "Do you want a Print of the Page?")
        If MsgAns = vbYes Then
            ' Captured before the print dialog opens, so the dialog is not in the image.
            CaptureScreen()
            PDG1.PrinterSettings = PrintDocument1.PrinterSettings
            If PDG1.ShowDialog = Windows.Forms.DialogResult.OK Then
                PrintDocument1.PrinterSettings = PDG1.PrinterSettings
                PrintDocument1.Print()
            End If
        End If
        ' Disabled whether or not a page was printed.
        btnPrint.Enabled = False
        btnNext.Enabled = True
    End Sub

    Private Sub CaptureScreen()
        Dim formSize As Size = Me.Size
        Dim myGraphics As Graphics
        Dim memoryGraphics As Graphics

        myGraphics = Me.CreateGraphics()
        Me.Memoryimage = New Bitmap(formSize.Width, formSize.Height, myGraphics)
        memoryGraphics = Graphics.FromImage(Me.Memoryimage)
        ' Copies the screen area under the form, including its border and anything on top of it.
        memoryGraphics.CopyFromScreen(Me.Location.X, Me.Location.Y, 0, 0, formSize)
        memoryGraphics.Dispose()
        myGraphics.Dispose()
    End Sub

    Private Sub printDocument1_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        ' Draws at the page's top-left corner. HasMorePages is not set, so one page is printed.
        e.Graphics.DrawImage(Me.Memoryimage, 0, 0)
    End Sub

End Class
