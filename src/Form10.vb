Public Class Form10

    Private Sub Form10_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        txtT11.Text = Form1.txtT10.Text
        txtT13.Text = Form2.txtT13.Text
        txtT14.Text = Form1.txtT14.Text
        ' The totals that Form7 and Form9 computed, formatted as those screens show them.
        txtManMisc.Text = Format$(Form7.sngTman2, "#####")
        txtManSite.Text = Format(Form9.sngMan20, "####")
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        txtRly2.Text = Date.Today
    End Sub

End Class
