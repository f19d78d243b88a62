' Reads counts from the fifth sheet of the workbook picked in Form1's file dialog, multiplies them
' by fixed factors into four figures and adds Form6's total to them. It then offers to print a
' screenshot of the form. The buttons enforce the order copy, compute, print, next, because each
' handler disables itself and enables the next one. Class fields carry the read values from copy
' to compute, and the grand total sngTman2 is public.
Imports System.Drawing.Printing


Public Class Form7

    Private APP As Excel.Application
    Private worksheet As Excel.Worksheet
    Private workbook As Excel.Workbook
    Private intI, intN4, intN5 As Integer
    Private sngMan5, sngMan6, sngMan7, sngMan8 As Single
    Private intNLC, intKbeats, intNG, intSL As Integer
    Private intLCN(3), intLCS(3) As Integer
    Public sngTman2 As Single
    Private Memoryimage As Bitmap

    
    Private Sub btnCopy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCopy.Click
        ' Excel runs for this read only, and is quit even if the read fails.
        APP = New Excel.ApplicationClass
        Try
            ' The path comes from Form1's dialog, so a file must already have been chosen there.
            workbook = APP.Workbooks.Open(Form1.OFD1.FileName)
            worksheet = workbook.Sheets(5)


            '*Get the inputs

            'M5

            txtNLC.Text = worksheet.Cells(3, 2).value
            ' Val turns empty or non-numeric cell text into 0 instead of raising an error.
            intNLC = Val(txtNLC.Text)

            'M6

            txtKBeats.Text = worksheet.Cells(6, 2).value
            intKbeats = Val(txtKBeats.Text)

            'M7

            txtNG.Text = worksheet.Cells(8, 2).value
            intNG = Val(txtNG.Text)

            'M8

            txtSL.Text = worksheet.Cells(10, 2).value
            intSL = Val(txtSL.Text)
            ' The capped value is written back so the box shows the number that is actually used.
            If intSL > 2 Then
                intSL = 2
                txtSL.Text = intSL
            End If

            'Level Crossings

            txtLCN.Text = worksheet.Cells(4, 3).value
            ' Only indexes 0 to 2 are filled, matching the compute loop.
            intLCN(0) = Val(txtLCN.Text)

            'Level Crossings

            txtLCN1.Text = worksheet.Cells(4, 4).value
            intLCN(1) = Val(txtLCN1.Text)

            'Level Crossings

            txtLCN2.Text = worksheet.Cells(4, 5).value
            intLCN(2) = Val(txtLCN2.Text)

            ' Closing with False discards any changes to the workbook.
            APP.ActiveWorkbook.Close(False, Form1.OFD1.FileName)
        Finally
            APP.Quit()
        End Try
        btnCopy.Enabled = False
        btnCompute.Enabled = True
    End Sub

    Private Sub btnCompute_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCompute.Click

        ' The second factor per crossing is typed by the user, not read from the sheet.
        intLCS(0) = Val(txtLCS.Text)
        intLCS(1) = Val(txtLCS1.Text)
        intLCS(2) = Val(txtLCS2.Text)
        intI = 0

        ' For example, intLCN = {2,1,0}, intLCS = {3,4,5} and intNLC = 5 give 365*(6+4+0) = 3650,
        ' then 3650 - 1470 = 2180. The sum is reset only in Form7_Load.
        Do
            sngMan5 = sngMan5 + 365 * intLCN(intI) * intLCS(intI)
            intI = intI + 1
        Loop While intI <= 2
        sngMan5 = sngMan5 - intNLC * 294

        sngMan6 = intKbeats * 71
        sngMan7 = intNG * 294
        sngMan8 = intSL * 3 * 365

        ' With "####" there are no decimals, and a zero value shows as an empty box.
        txtM52.Text = Format$(sngMan5, "####")
        txtM62.Text = Format$(sngMan6, "####")
        txtM72.Text = Format$(sngMan7, "####")
        txtM82.Text = Format$(sngMan8, "####")

        ' Form6.sngTman1 is added to this form's four figures.
        sngTman2 = sngMan5 + sngMan6 + sngMan7 + sngMan8 + Form6.sngTman1
        txtManMisc.Text = Format$(sngTman2, "#####")

        btnPrint.Enabled = True
        btnCompute.Enabled = False

    End Sub


    Private Sub Form7_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        txtT11.Text = Form1.txtT10.Text
        txtT13.Text = Form2.txtT13.Text
        txtT14.Text = Form1.txtT14.Text
        ' Zeroing here gives the compute loop a clean starting sum.
        sngMan5 = 0 : sngMan6 = 0 : sngMan7 = 0 : sngMan8 = 0 : sngTman2 = 0
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        txtRly2.Text = Date.Today
    End Sub

    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        Form8.Show()
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        Dim MsgAns As Integer
        ' MsgBox returns a MsgBoxResult, which is compared as an integer.
        MsgAns = MsgBox("Click 'Yes' to take a print", MsgBoxStyle.YesNo, "Do you want a Print of the Page?")
        If MsgAns = MsgBoxResult.Yes Then
            CaptureScreen()
            PDG1.PrinterSettings = PrintDocument1.PrinterSettings
            If PDG1.ShowDialog = Windows.Forms.DialogResult.OK Then
                PrintDocument1.PrinterSettings = PDG1.PrinterSettings
                PrintDocument1.Print()
            End If
        End If

        ' These toggles run whether or not printing happened.
        btnPrint.Enabled = False
        btnNext.Enabled = True

    End Sub

    Private Sub CaptureScreen()
        Dim myGraphics As Graphics = Me.CreateGraphics()
        Dim s As Size = Me.Size
        ' The bitmap matches the form's outer size, including its border.
        Memoryimage = New Bitmap(s.Width, s.Height, myGraphics)
        Dim memoryGraphics As Graphics = Graphics.FromImage(Memoryimage)
        ' Screen pixels at the form's position are copied, so any window covering the form is
        ' captured too.
        memoryGraphics.CopyFromScreen(Me.Location.X, Me.Location.Y, 0, 0, s)
        memoryGraphics.Dispose()
        myGraphics.Dispose()
    End Sub

    Private Sub printDocument1_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        ' The image is drawn at the page origin without scaling.
        e.Graphics.DrawImage(Memoryimage, 0, 0)
    End Sub

End Class
