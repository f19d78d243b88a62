''' <summary>
''' Runs the whole program from Form1 to Form10 on the sample workbook, and runs Get Data on lists
''' longer than the sample's. Form10 copies Form7's and Form9's totals at load, so the walk checks
''' those totals on both screens.
''' </summary>
Public Class RunTests

    <Fact>
    Public Sub WalkFromForm1EndsOnForm10WithBothTotals()
        Using app As New RunningProgram
            Dim f1 = app.Shown(Of MCNTM_Calculations.Form1)()
            app.Act(Sub() f1.txtT10.Text = "SSE/4")
            ' Complete sets BG on Form2, which is why Form3 then shows BG.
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
            ' Form10 formats Form9's sum of 577.984 + 1029.8 = 1607.784 with "####", which gives
            ' 1608, the same as Form9 shows.
            Assert.Equal({"7642", "1608"}, app.Read(Function() {f10.txtManMisc.Text, f10.txtManSite.Text}))
            Assert.Equal("SSE/4", app.Read(Function() f10.txtT11.Text))
        End Using
    End Sub

    <Fact>
    Public Sub GetDataOnForm2AndForm6TakesLongLists()
        Using app As New RunningProgram
            Dim f2 = app.Proceed(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "data", "long-lists.xls"))
            app.Complete(f2)
            ' All 22 segments reach Grid1, against 3 in the sample.
            Assert.Equal(22, app.Rows(f2.Grid1))
            app.Click(app.Shown(Of MCNTM_Calculations.Form3)().btnNext)
            Dim f6 = app.Shown(Of MCNTM_Calculations.Form6)()
            app.Complete(f6)
            ' 14 beat lengths and 14 locations, each of 1 day, 1 beat, 1 shift and 1 man.
            Assert.Equal({14, 14}, {app.Rows(f6.Grid1), app.Rows(f6.Grid2)})
            ' M1 and M4 both come to 14, one for each row.
            Assert.Equal({"14", "14"}, app.Read(Function() {f6.txtM12.Text, f6.txtM42.Text}))
        End Using
    End Sub

End Class
