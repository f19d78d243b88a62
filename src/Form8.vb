''' <summary>
''' Fills text boxes and two arrays from sheet 6 of the workbook picked in Form1's OFD1 dialog,
''' turns the arrays into four weighted totals, and can print a screen capture of the form. The
''' buttons are enabled in a fixed order, Copy, then Compute, then Print, then Next, so each step's
''' inputs are filled before it runs. The intNT and sngLen arrays carry data from btnCopy_Click to
''' btnCompute_Click, and Memoryimage carries the capture from CaptureScreen to the PrintPage
''' handler.
''' </summary>
Public Class Form8
    Dim APP As Excel.Application
    Dim worksheet As Excel.Worksheet
    Dim workbook As Excel.Workbook
    Dim intN1(12) As Integer
    Dim intI As Integer
    Dim intNT(12) As Integer
    Dim intN4, intN5 As Integer
    ''' <summary>
    ''' Only indexes 0 to 7 and 12 are filled or read; 8 to 11 stay zero.
    ''' </summary>
    Dim sngLen(12) As Single
    Public sngMan10, sngMan11, sngMan12, sngMan13 As Single

    Private Sub Form8_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        txtT11.Text = Form1.txtT10.Text
        txtT13.Text = Form2.txtT13.Text
        txtT14.Text = Form1.txtT14.Text

        txtMan10.Text = ""
        txtMan11.Text = ""
        txtMan12.Text = ""
        txtMan13.Text = ""
        ' The totals are zeroed here, not in btnCompute_Click, which adds onto them. Disabling
        ' Compute after one run keeps the sums from doubling.
        sngMan10 = 0
        sngMan11 = 0
        sngMan12 = 0
        sngMan13 = 0
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Redraws today's date on each tick.
        txtRly2.Text = Date.Today
    End Sub
    Private Sub btnCopy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCopy.Click
        ' Excel runs for this read only, and is quit even if the read fails.
        APP = New Excel.Application
        Try
            workbook = APP.Workbooks.Open(Form1.OFD1.FileName)

            worksheet = workbook.Sheets(6)
            txtND.Text = worksheet.Cells(4, 2).value
            ' Val returns 0 for text that does not start with a number, so an empty cell gives 0.
            intNT(0) = Val(txtND.Text)
            txtND1.Text = worksheet.Cells(4, 3).value
            intNT(1) = Val(txtND1.Text)
            txtND2.Text = worksheet.Cells(4, 4).value
            intNT(2) = Val(txtND2.Text)
            txtND3.Text = worksheet.Cells(4, 5).value
            intNT(3) = Val(txtND3.Text)

            txtND4.Text = worksheet.Cells(6, 2).value
            sngLen(0) = Val(txtND4.Text)
            txtND5.Text = worksheet.Cells(6, 3).value
            sngLen(1) = Val(txtND5.Text)
            txtND6.Text = worksheet.Cells(6, 4).value
            sngLen(2) = Val(txtND6.Text)
            txtND7.Text = worksheet.Cells(6, 5).value
            sngLen(3) = Val(txtND7.Text)

            txtND8.Text = worksheet.Cells(8, 2).value
            sngLen(4) = Val(txtND8.Text)
            txtND9.Text = worksheet.Cells(8, 3).value
            sngLen(5) = Val(txtND9.Text)
            txtND10.Text = worksheet.Cells(8, 4).value
            sngLen(6) = Val(txtND10.Text)
            txtND11.Text = worksheet.Cells(8, 5).value
            sngLen(7) = Val(txtND11.Text)

            txtND12.Text = worksheet.Cells(10, 2).value
            ' Row 10 feeds index 12, which only sngMan13 uses.
            sngLen(12) = Val(txtND12.Text)

            ' Changes are discarded; Excel is quit below.
            APP.ActiveWorkbook.Close(False, Form1.OFD1.FileName)
        Finally
            APP.Quit()
        End Try

        btnCopy.Enabled = False
        btnCompute.Enabled = True
    End Sub

    Private Sub btnCompute_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCompute.Click
        intI = 0
        For intI = 0 To 3
            sngMan10 = sngMan10 + ((intI + 1) * intNT(intI))
        Next intI
        sngMan10 = 0.348 * sngMan10

        For intI = 4 To 7
            ' intI - 3 runs 1 to 4 as the weight, and intI - 4 reads sngLen(0) to sngLen(3).
            sngMan11 = sngMan11 + ((intI - 3) * sngLen(intI - 4))
        Next intI
        sngMan11 = 0.319 * sngMan11

        For intI = 8 To 11
            ' Same weights 1 to 4, applied to sngLen(4) to sngLen(7).
            sngMan12 = sngMan12 + ((intI - 7) * sngLen(intI - 4))
        Next intI
        sngMan12 = 0.64 * sngMan12

        sngMan13 = 294 * sngLen(12)

        ' "#####" shows no decimals, so 10.44 is shown as "10".
        txtMan10.Text = Format(sngMan10, "#####")
        txtMan11.Text = Format(sngMan11, "#####")
        txtMan12.Text = Format(sngMan12, "#####")
        txtMan13.Text = Format(sngMan13, "#####")

        btnPrint.Enabled = True
        btnCompute.Enabled = False
    End Sub
    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        Form9.Show()
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        Dim MsgAns As Integer
        MsgAns = MsgBox("Click 'Yes' to take a print", MsgBoxStyle.YesNo, "Do you want a Print of the Page?")
        If MsgAns = MsgBoxResult.Yes Then
            ' The capture is taken before the print dialog opens, so the dialog is not in the
            ' image.
            CaptureScreen()
            PDG1.PrinterSettings = PrintDocument1.PrinterSettings
            If PDG1.ShowDialog = Windows.Forms.DialogResult.OK Then
                PrintDocument1.PrinterSettings = PDG1.PrinterSettings
                PrintDocument1.Print()
            End If
        End If
        ' These run whether or not the user chose to print, so Next is reached either way.
        btnPrint.Enabled = False
        btnNext.Enabled = True
    End Sub

    Dim Memoryimage As Bitmap

    Private Sub CaptureScreen()
        Dim myGraphics As Graphics = Me.CreateGraphics()
        Dim s As Size = Me.Size
        Memoryimage = New Bitmap(s.Width, s.Height, myGraphics)
        Dim memoryGraphics As Graphics = Graphics.FromImage(Memoryimage)
        ' This copies the screen pixels at the form's position, so anything overlapping the form
        ' is captured too.
        memoryGraphics.CopyFromScreen(Me.Location.X, Me.Location.Y, 0, 0, s)
        memoryGraphics.Dispose()
        myGraphics.Dispose()
    End Sub

    Private Sub printDocument1_PrintPage(ByVal sender As Object, ByVal _
     e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        ' Memoryimage is set by CaptureScreen, which btnPrint_Click calls before Print.
        e.Graphics.DrawImage(Memoryimage, 0, 0)
    End Sub
End Class
