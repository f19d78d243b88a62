''' <summary>
''' Copies Form1's txtT10 and txtT14 and Form2's txtT13 into its own boxes on load, puts today's
''' date in txtRly2 on every timer tick, and Next shows Form6.
''' </summary>
Public Class Form3

    Private Sub Form3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        txtT11.Text = Form1.txtT10.Text
        txtT13.Text = Form2.txtT13.Text
        txtT14.Text = Form1.txtT14.Text
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        txtRly2.Text = Date.Today
    End Sub

    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        Form6.Show()
    End Sub

End Class
