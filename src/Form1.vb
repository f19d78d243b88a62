Public Class Form1
    Public strPWI As String
    Public strF1 As String
 
    Public intK1, intN3 As Integer
    Dim intJ As Integer
    Dim intSSN As Integer


    Private Sub btnProceed_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnProceed.Click

        strPWI = txtT10.Text
        txtT15.ReadOnly = True
        txtT13.ReadOnly = True
        txtT12.ReadOnly = True
        ' Val gives 0 for non-numeric text; txtT14 is read-only and starts at "1".
        intJ = Val(txtT14.Text)
        Me.TopMost = False
        Form2.Show()

    End Sub

    Private Sub btnFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFile.Click
        ' Cancelling the dialog, or any error from it or the file name, jumps to EH1 and exits,
        ' leaving Proceed and the chosen file as they were.
        On Error GoTo EH1
        If OFD1.ShowDialog() <> DialogResult.OK Then GoTo EH1
        txtT11.Text = OFD1.FileName()
        strF1 = OFD1.FileName()

        btnProceed.Enabled = True
EH1:
        Exit Sub
    End Sub


    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        txtRly2.Text = Today
    End Sub
End Class
