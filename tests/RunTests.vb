Public Class RunTests

    <Fact>
    Public Sub WalkFromForm1EndsOnForm10WithBothTotals()
        Using app As New RunningProgram
            Dim f1 = app.Shown(Of MCNTM_Calculations.Form1)()
            app.Act(Sub() f1.txtT10.Text = "SSE/4")
            app.Complete(app.Proceed())
            Dim f3 = app.Shown(Of MCNTM_Calculations.Form3)()
            Assert.Equal({"SSE/4", "BG", "1"}, app.Read(Function() {f3.txtT11.Text, f3.txtT13.Text, f3.txtT14.Text}))
            app.Click(f3.btnNext)
            app.Complete(app.Shown(Of MCNTM_Calculations.Form6)())
            Dim f7 = app.Shown(Of MCNTM_Calculations.Form7)()
            app.Complete(f7)
            app.Complete(app.Shown(Of MCNTM_Calculations.Form8)())
            Dim f9 = app.Shown(Of MCNTM_Calculations.Form9)()
            app.Complete(f9)

            Dim f10 = app.Shown(Of MCNTM_Calculations.Form10)()
            Assert.Equal({"7642", "1608"}, app.Read(Function() {f7.txtManMisc.Text, f9.txtManSite.Text}))
            Assert.Equal({"7642", "1608"}, app.Read(Function() {f10.txtManMisc.Text, f10.txtManSite.Text}))
            Assert.Equal("SSE/4", app.Read(Function() f10.txtT11.Text))
        End Using
    End Sub

End Class
