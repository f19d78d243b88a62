''' <summary>
''' A data-entry form that reads segment rows from the first sheet of the workbook chosen in Form1's
''' file dialog, derives two kilometre figures per segment, lists them in Grid1 and can print a
''' picture of itself. Buttons unlock in order: choosing a gauge option enables Get Data (btnCopy),
''' which fills the shared arrays and enables Compute; Compute enables Print; Print enables Next,
''' which shows Form3. The public arrays hold the values read and computed, indexed 0 to intK1 - 1,
''' after the handlers return. Memoryimage carries the screen capture from CaptureScreen to the
''' PrintPage handler.
''' </summary>
Public Class Form2
    Inherits System.Windows.Forms.Form
    
    ''' <summary>
    ''' These Excel objects are set and used only inside btnCopy_Click, which quits the application
    ''' in its Finally block.
    ''' </summary>
    Dim APP As Excel.Application
    Dim worksheet As Excel.Worksheet
    Dim workbook As Excel.Workbook
    Dim strFI As String

    Public intK1 As Integer
    Public intI As Integer
    Public intJ As Integer
    Public intK As Integer
    Public intN3 As Integer
    Public intN4 As Integer
    Public intN5 As Integer
    Public strSec As String, strJur As String, strPWI As String
    ''' <summary>
    ''' The size of 20 is replaced by ReDim each time data is read.
    ''' </summary>
    Public strSn(20) As String
    Public strMaint(20) As String
    Public strLn(20) As String
    Public sngHLWR As Single
    Public sngTkm(20) As Single
    Public sngEqtkm(20) As Single
    Public sngLWR(20) As Single
    Public sngTTkm As Single
    Public sngConc1(20) As Single
    Public sngConc2(20) As Single
    Public sngTout(20) As Single
    Public sngGMT(20) As Single
    ''' <summary>
    ''' These hold columns 3, 4 and 5 of each segment row; the Compute check treats the first two as
    ''' 'Km from' and 'Km to'.
    ''' </summary>
    Dim sngKmf(20) As Single, sngKmt(20) As Single, sngKm1(20) As Single
    Dim intQ As Integer

#Region "Print"
    ''' <summary>
    ''' Holds the latest capture; CaptureScreen disposes the previous bitmap before making a new
    ''' one.
    ''' </summary>
    Private Memoryimage As Bitmap

#End Region
    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        txtT11.Text = Form1.txtT10.Text
        txtT14.Text = Form1.txtT14.Text
        sngHLWR = 0
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        txtRly2.Text = Date.Today
    End Sub

    Private Sub optBG_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optBG.CheckedChanged
        txtT13.Text = "BG"
        btnCopy.Enabled = True
    End Sub

    Private Sub optMG_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optMG.CheckedChanged
        txtT13.Text = "MG"
        btnCopy.Enabled = True
    End Sub

    Private Sub optNG_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optNG.CheckedChanged
        txtT13.Text = "NG"
        btnCopy.Enabled = True
    End Sub

    Private Sub btnCopy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCopy.Click
        ' Excel starts for this read and is quit when it ends, even if the read fails, so Get Data
        ' can run again after another gauge is chosen.
        APP = New Excel.ApplicationClass
        Try
            workbook = APP.Workbooks.Open(Form1.OFD1.FileName)
            worksheet = workbook.Sheets(1)

            ' Cell B1 holds the segment count, and segment rows start at sheet row 3. The arrays are
            ' sized to that count.
            txtNSeg.Text = worksheet.Cells(1, 2).value
            ' Val gives 0 for a blank or non-numeric B1, so no rows are read. Example: B1 = 5
            ' reads sheet rows 3 to 7 into indices 0 to 4.
            intK1 = Val(txtNSeg.Text)
            ' ReDim without Preserve drops values from an earlier read; bounds 0 to intK1 leave
            ' one slot past the last segment unused.
            ReDim strSn(intK1), strMaint(intK1), strLn(intK1), sngTkm(intK1), sngEqtkm(intK1), sngLWR(intK1), sngConc1(intK1)
            ReDim sngConc2(intK1), sngTout(intK1), sngGMT(intK1), sngKmf(intK1), sngKmt(intK1), sngKm1(intK1)

            For intI = 0 To intK1 - 1

                ' Each cell passes through its TextBox, so Val sees the cell's text and turns
                ' empty or non-numeric cells into 0.
                TB1.Text = worksheet.Cells(intI + 3, 1).value
                strSn(intI) = TB1.Text

                TB2.Text = worksheet.Cells(intI + 3, 2).value
                strLn(intI) = TB2.Text

                TB3.Text = worksheet.Cells(intI + 3, 3).value
                sngKmf(intI) = Val(TB3.Text)

                TB4.Text = worksheet.Cells(intI + 3, 4).value
                sngKmt(intI) = Val(TB4.Text)

                TB5.Text = worksheet.Cells(intI + 3, 5).value
                sngKm1(intI) = Val(TB5.Text)

                TB6.Text = worksheet.Cells(intI + 3, 6).value
                sngConc1(intI) = Val(TB6.Text)

                TB7.Text = worksheet.Cells(intI + 3, 7).value
                sngConc2(intI) = Val(TB7.Text)

                TB8.Text = worksheet.Cells(intI + 3, 8).value
                sngTout(intI) = Val(TB8.Text)

                TB9.Text = worksheet.Cells(intI + 3, 9).value
                sngGMT(intI) = Val(TB9.Text)

                TB10.Text = worksheet.Cells(intI + 3, 10).value
                sngLWR(intI) = Val(TB10.Text)

                TB11.Text = worksheet.Cells(intI + 3, 11).value
                strMaint(intI) = TB11.Text

                ' Clearing the TextBoxes after each row leaves the values only in the arrays.
                TB1.Text = "" : TB2.Text = "" : TB3.Text = "" : TB4.Text = ""
                TB5.Text = "" : TB6.Text = "" : TB7.Text = "" : TB8.Text = ""
                TB9.Text = "" : TB10.Text = "" : TB11.Text = ""

            Next

            APP.ActiveWorkbook.Close(False, strFI)
        Finally
            APP.Quit()
        End Try

        ' Setting RowCount to 1 removes rows left by an earlier read or compute before the segment
        ' rows are added.
        Grid1.RowCount = 1

        For intI = 0 To intK1 - 1
            ' Columns 6 and 13 stay blank here; Compute fills them with sngTkm and sngEqtkm.
            Grid1.Rows.Add(strSn(intI), strLn(intI), sngKmf(intI), sngKmt(intI), sngKm1(intI), "", sngConc1(intI), sngConc2(intI), sngTout(intI), sngGMT(intI), sngLWR(intI), strMaint(intI), "")
            ' Height is 60 plus 22 per segment, so 5 segments give 170.
            Grid1.Height = 60 + (intK1 * 22)
        Next

        btnCompute.Enabled = True
        btnCopy.Enabled = False

    End Sub

    Private Sub btnCompute_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCompute.Click

        Grid1.RowCount = 1
        Grid1.Height = 68
        intN3 = Val(txtT14.Text)

        intQ = 0
        sngHLWR = 0

        For intI = 0 To intK1 - 1

            ' One bad segment stops the whole Compute with an empty grid, though totals for
            ' earlier segments have already been added.
            If sngKmt(intI) < sngKmf(intI) Then
                intQ = MsgBox("'Kilometer to' can not be less than 'Km from'", MsgBoxStyle.Critical, "Revise Values of 'Km from' and 'Km to in the Excel Sheet'")
                Grid1.RowCount = 1
                Grid1.Height = 68
                Exit Sub
            End If

            ' These are running totals over every segment. sngHLWR starts at zero on each Compute.
            sngHLWR = sngHLWR + sngLWR(intI)
            ' Example: from 10, to 14.5, column 5 value 0.5 and sngTout 3 give sngTkm 5 and
            ' sngEqtkm 5.3.
            sngTkm(intI) = sngKmt(intI) - sngKmf(intI) + sngKm1(intI)
            sngEqtkm(intI) = sngTkm(intI) + (0.1 * sngTout(intI))
            sngTTkm = sngTTkm + sngTkm(intI)

        Next

        For intI = 0 To intK1 - 1
            ' Format with "####.##" shows at most two decimal places for the two computed columns.
            Grid1.Rows.Add(strSn(intI), strLn(intI), sngKmf(intI), sngKmt(intI), sngKm1(intI), Format(sngTkm(intI), "####.##"), sngConc1(intI), sngConc2(intI), sngTout(intI), sngGMT(intI), sngLWR(intI), strMaint(intI), Format(sngEqtkm(intI), "####.##"))
            Grid1.Height = 60 + (intK1 * 22)
        Next

        btnPrint.Enabled = True
        btnCompute.Enabled = False

    End Sub

    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        Form3.Show()
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click

        Dim MsgAns As Integer = MsgBox("Click 'Yes' to take a print", MsgBoxStyle.YesNo, "Do you want a Print of the Page?")

        ' MsgBox returns a MsgBoxResult, compared here with the vbYes constant.
        If MsgAns = vbYes Then
            ' The capture is taken before the print dialog opens, so the dialog does not appear in
            ' the picture.
            CaptureScreen()
            ' Only OK prints, on the printer settings chosen in the dialog.
            PDG1.PrinterSettings = PrintDocument1.PrinterSettings

            If PDG1.ShowDialog = DialogResult.OK Then
                PrintDocument1.PrinterSettings = PDG1.PrinterSettings
                PrintDocument1.Print()
            End If
        End If

        ' These run whether or not a page was printed, so answering No still enables Next.
        btnPrint.Enabled = False
        btnNext.Enabled = True

    End Sub
    Private Sub CaptureScreen()
        Dim myGraphics As Graphics = Me.CreateGraphics()
        Dim s As Size = Me.Size
        If Memoryimage IsNot Nothing Then Memoryimage.Dispose()
        Memoryimage = New Bitmap(s.Width, s.Height, myGraphics)
        Dim memoryGraphics As Graphics = Graphics.FromImage(Memoryimage)
        ' Copies whatever is on screen over the form's bounds, so any window covering the form is
        ' captured too.
        memoryGraphics.CopyFromScreen(Me.Location.X, Me.Location.Y, 0, 0, s)
        memoryGraphics.Dispose()
        myGraphics.Dispose()
    End Sub
    Private Sub printDocument1_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        ' Draws the capture at the page origin; HasMorePages is not set, so one page prints.
        e.Graphics.DrawImage(Memoryimage, 0, 0)
    End Sub

End Class
