''' <summary>
''' Drives Form2 on the sample workbook and on one extra workbook. The tests cover the gauge choice,
''' Get Data into Grid1, Compute of the totals, and the refusal when a Km to is below its Km from.
''' Each test starts the program afresh and reaches Form2 through RunningProgram.Proceed.
''' </summary>
Public Class Form2Tests

    <Fact>
    Public Sub GaugeGetDataAndComputeFillTheSegmentGrid()
        Using app As New RunningProgram
            Dim f2 = app.Proceed()
            app.Act(Sub() f2.optBG.PerformClick())
            Assert.Equal("BG", app.Read(Function() f2.txtT13.Text))

            app.Click(f2.btnCopy)
            Assert.Equal("3", app.Read(Function() f2.txtNSeg.Text))
            Assert.Equal(3, app.Rows(f2.Grid1))
            ' Before Compute, the sixth and last cells are blank, and only the sheet's own values
            ' are shown.
            Assert.Equal({"Seg-1", "UP", "10", "15.5", "0.5", "", "6", "2", "4", "20", "5", "3-tier", ""}, app.Row(f2.Grid1, 0))

            ' Compute fills Total Kms (index 5) and Equivalent Length (index 12); for row 0 that
            ' is 15.5 - 10 + 0.5 = 6 km.
            app.Click(f2.btnCompute)
            ' Total Kms = Km to - Km from + extra km; Equivalent Length adds 0.1 km a turnout.
            Assert.Equal({"Seg-1", "UP", "10", "15.5", "0.5", "6", "6", "2", "4", "20", "5", "3-tier", "6.4"}, app.Row(f2.Grid1, 0))
            Assert.Equal({"8", "8.5"}, app.Row(f2.Grid1, 1).Where(Function(c, i) i = 5 OrElse i = 12))
            Assert.Equal({"5", "5.2"}, app.Row(f2.Grid1, 2).Where(Function(c, i) i = 5 OrElse i = 12))
            ' A finished Compute enables Print and disables Compute.
            Assert.True(app.Read(Function() f2.btnPrint.Enabled AndAlso Not f2.btnCompute.Enabled))
        End Using
    End Sub

    <Fact>
    Public Sub AnotherGaugeGetsTheDataAgainAndComputeStartsAfresh()
        Using app As New RunningProgram
            Dim f2 = app.Proceed()
            ' MG is fetched and computed first, so the later BG pass must replace those figures
            ' rather than add to them.
            app.Act(Sub() f2.optMG.PerformClick())
            app.Click(f2.btnCopy)
            app.Click(f2.btnCompute)
            ' Complete chooses BG, which offers Get Data again.
            app.Complete(f2)
            app.Click(app.Shown(Of MCNTM_Calculations.Form3)().btnNext)
            Dim f6 = app.Shown(Of MCNTM_Calculations.Form6)()
            ' The LWR total counts each segment once: 5 + 8 + 0 km.
            Assert.Equal({"BG", "13"}, app.Read(Function() {f6.txtT13.Text, f6.txtM21.Text}))
        End Using
    End Sub

    <Fact>
    Public Sub ComputeRefusesKmToBelowKmFrom()
        Using app As New RunningProgram
            Dim f2 = app.Proceed(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "data", "km-to-below-km-from.xls"))
            app.Act(Sub() f2.optMG.PerformClick())
            app.Click(f2.btnCopy)
            Assert.Equal(1, app.Rows(f2.Grid1))

            ' Compute shows one message box, answered with OK; Click returns that box's caption.
            Dim shown = app.Click(f2.btnCompute, "OK")
            Assert.Equal({"Revise Values of 'Km from' and 'Km to in the Excel Sheet'"}, shown)
            ' The refused Compute empties Grid1, leaves Compute enabled and keeps Print disabled.
            Assert.Equal(0, app.Rows(f2.Grid1))
            Assert.True(app.Read(Function() f2.btnCompute.Enabled AndAlso Not f2.btnPrint.Enabled))
        End Using
    End Sub

End Class
