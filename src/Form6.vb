Imports System.Data.Odbc
Imports System.Data.OleDb
Imports System.Drawing
Imports System.Windows.Forms
Imports System.Drawing.Printing

''' <summary>
''' Reads beat and vulnerable-location data from sheet 4 of the workbook chosen on Form1 and works
''' out mandays for M1 to M4. The buttons run in order: Get Data, Compute, Print, Next.
''' </summary>
Public Class Form6
    Dim APP As Excel.Application
    Dim worksheet As Excel.Worksheet
    Dim workbook As Excel.Workbook
    Dim intNB As Integer
    ''' <summary>
    ''' Get Data sizes the arrays to the sheet's counts of beat lengths and vulnerable locations.
    ''' </summary>
    Dim intTB(12) As Integer                    'tb-No days needing patrolling in button & no of equal BLs below this BL(B.L No.)
    Dim intND(12) As Integer                    'nd-No of days needing patrolling in the BL
    Dim intNBL(12) As Integer                   'nbl-No of BL in each beat length(Length)
    Dim intNS(12) As Integer                    'ns-No of Shifts(Gang here)
    Dim intNM(12) As Integer                    'nm-No of men in each shift
    Dim intI As Integer
    Dim intVL As Integer                        'vl-No of vulnerable locations
    Dim intNVL(12) As Integer                   'nvl-No of days needing Patrolling in the Beat Length
    Dim intDV(12) As Integer                    'dv-No of days watching is required
    Dim intDS(12) As Integer                    'ds-No of shifts
    Dim intN4 As Integer                        'temporary NS + 1  for   ND(10)==1
    Dim intN5 As Integer                        'temporary NS + 1  for   ND(10)<>1

    'Calculations for Form6 --------------------------------
    Dim sngMan1 As Single                       'M1. Monsoon Patrolling
    Dim sngMan2 As Single                       'M2. Hot Weather Patrolling
    Dim sngMan3 As Single                       'M3. Cold Weather Patrolling
    Dim sngMan4 As Single                       'M4. Vulnerable Location Patrolling
    Public sngTman1 As Single                   'Patrolling for Miscellaneous Activities- Mandays are stored here for transferring to Form7 for total no of Mandays
    '--------------------------------------------------------

    Dim Memoryimage As System.Drawing.Bitmap

    Private Sub Form6_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        txtT11.Text = Form1.txtT10.Text
        txtT13.Text = Form2.txtT13.Text
        txtT14.Text = Form1.txtT14.Text
        txtM21.Text = Form2.sngHLWR
        txtM31.Text = Form2.sngHLWR

        sngMan1 = 0
        sngMan2 = 0
        sngMan3 = 0
        sngMan4 = 0
        sngTman1 = 0
    End Sub

    Private Sub btnCopy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCopy.Click
        ' Excel runs for this read only, and is quit even if the read fails.
        APP = New Excel.Application
        Try
            workbook = APP.Workbooks.Open(Form1.OFD1.FileName)
            worksheet = workbook.Sheets(4)

            ' On sheet 4, column B holds the counts (row 3 for beat lengths, row 9 for locations), and
            ' each item's data runs across from column C.
            txtM11.Text = worksheet.Cells(3, 2).value     'M1a No. of Beat Lengths
            intNB = Val(txtM11.Text)
            ReDim intND(intNB), intNBL(intNB), intNS(intNB), intNM(intNB)

            For intI = 0 To (intNB - 1)
                ' The hidden TB boxes stage each cell value. Val turns blank or non-numeric cells into
                ' 0.
                TB1.Text = worksheet.Cells(4, intI + 3).Value       'No. of days Patrolling required in the beat length: number of days
                intND(intI) = Val(TB1.Text)
                TB2.Text = worksheet.Cells(5, intI + 3).Value       'Length of beat in Km: number of beats
                intNBL(intI) = Val(TB2.Text)
                TB3.Text = worksheet.Cells(6, intI + 3).Value       'No. of shifts
                intNS(intI) = Val(TB3.Text)
                TB4.Text = worksheet.Cells(7, intI + 3).Value       'No. of men in each shift
                intNM(intI) = Val(TB4.Text)
                TB1.Text = ""
                TB2.Text = ""
                TB3.Text = ""
                TB4.Text = ""
            Next intI

            Grid1.RowCount = 1

            For intI = 0 To (intNB - 1)
                Grid1.Rows.Add(intI + 1, intND(intI), intNBL(intI), intNS(intI), intNM(intI))
                ' The grid has no scroll bars, so its height must fit every row. For example, 3 rows
                ' give 47 + 66 = 113 pixels.
                Grid1.Height = 47 + (intNB * 22)
            Next intI

            txtM41.Text = worksheet.Cells(9, 2).value         'M4a No of Vulnerable locations
            intVL = Val(txtM41.Text)
            ReDim intDV(intVL), intDS(intVL)
            For intI = 0 To (intVL - 1)
                TB1.Text = worksheet.Cells(10, intI + 3).Value       'No of days required to watch at the location : number of days
                intDV(intI) = Val(TB1.Text)
                TB2.Text = worksheet.Cells(11, intI + 3).Value       'No of duty shifts : number of shifts
                intDS(intI) = Val(TB2.Text)
                TB1.Text = ""
                TB2.Text = ""
            Next intI

            Grid2.RowCount = 1

            For intI = 0 To (intVL - 1)
                Grid2.Rows.Add(intI + 1, intDV(intI), intDS(intI))
                Grid2.Height = 47 + (intVL * 22)
            Next intI

            ' Closes without saving; Excel is quit below.
            APP.ActiveWorkbook.Close(False, Form1.OFD1.FileName)
        Finally
            APP.Quit()
        End Try

        btnCopy.Enabled = False
        btnCompute.Enabled = True
    End Sub
    Private Sub btnCompute_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCompute.Click
        sngMan1 = 0                                                              'Manday for M1- monsoon patrolling
        sngMan2 = 0                                                              'Manday for M2- Hot weather patrolling
        sngMan3 = 0                                                              'Manday for M3- cold weather patrolling
        sngMan4 = 0                                                              'Manday for M4- Watching of vulnerable locations
        For intI = 0 To (intNB - 1)
            ' Days × shifts × beats × men. For example, 90 × 2 × 3 × 2 = 1080.
            sngMan1 = sngMan1 + (intND(intI) * intNS(intI) * intNBL(intI) * intNM(intI))   'Total mandays for Monsoon patrolling
        Next intI
        ' 30 mandays per km of LWR track. For example, 25 km gives 750, and the cold-weather rate
        ' of 12 gives 300.
        sngMan2 = 30 * Form2.sngHLWR                                                        'Total Hot weather patrolling
        sngMan3 = 12 * Form2.sngHLWR                                                        'Total cold weather patrolling
        For intI = 0 To (intVL - 1)
            ' Days × duty shifts. For example, 60 × 3 = 180.
            sngMan4 = sngMan4 + (intDS(intI) * intDV(intI))                                 'total mandays-watching vulnerable locations
        Next intI
        ' "####" shows whole numbers only. sngTman1 keeps the unrounded sum.
        txtM12.Text = Format(sngMan1, "####")
        txtM22.Text = Format(sngMan2, "####")
        txtM32.Text = Format(sngMan3, "####")
        txtM42.Text = Format(sngMan4, "####")
        btnPrint.Enabled = True
        btnCompute.Enabled = False
        ' Form7 reads this total. It stays 0 from Load until Compute runs.
        sngTman1 = sngMan1 + sngMan2 + sngMan3 + sngMan4                                         'Total Mandays for Patrolling for Miscellaneous Activities
    End Sub
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        txtRly2.Text = Date.Today()
    End Sub

    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        Form7.Show()
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        Dim result As Integer = MsgBox("Click 'Yes' to take a print", MsgBoxStyle.YesNo, "Do you want a Print of the Page?")
        If result = MsgBoxResult.Yes Then
            ' The capture is taken before the print dialog opens, so the dialog does not appear in
            ' the image.
            CaptureScreen()
            PDG1.PrinterSettings = PrintDocument1.PrinterSettings
            ' Cancelling the dialog prints nothing.
            If PDG1.ShowDialog() = DialogResult.OK Then
                PrintDocument1.PrinterSettings = PDG1.PrinterSettings
                PrintDocument1.Print()
            End If
        End If
        btnPrint.Enabled = False
        btnNext.Enabled = True
    End Sub

    Private Sub CaptureScreen()
        Dim myGraphics As Graphics = Me.CreateGraphics()
        Dim s As Size = Me.Size
        Memoryimage = New Bitmap(s.Width, s.Height, myGraphics)
        Dim memoryGraphics As Graphics = Graphics.FromImage(Memoryimage)
        ' Copies the screen area at the form's position, so anything covering the form is captured
        ' too.
        memoryGraphics.CopyFromScreen(Me.Location.X, Me.Location.Y, 0, 0, s)
        memoryGraphics.Dispose()
        myGraphics.Dispose()
    End Sub

    Private Sub printDocument1_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        e.Graphics.DrawImage(Memoryimage, 0, 0)
    End Sub
End Class
