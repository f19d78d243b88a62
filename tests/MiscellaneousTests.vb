Public Class MiscellaneousTests

    ''' <summary>Form1 to Form3 on the sample workbook, then Form6 as Form3's Next shows it.</summary>
    Friend Shared Function ReachForm6(app As RunningProgram) As MCNTM_Calculations.Form6
        app.Complete(app.Proceed())
        app.Click(app.Shown(Of MCNTM_Calculations.Form3)().btnNext)
        Return app.Shown(Of MCNTM_Calculations.Form6)()
    End Function

    <Fact>
    Public Sub Form6GetDataAndComputeGiveM1ToM4()
        Using app As New RunningProgram
            Dim f6 = ReachForm6(app)
            ' Hot and cold weather patrolling run over Form2's LWR total: 5 + 8 + 0 km.
            Assert.Equal("13", app.Read(Function() f6.txtM21.Text))
            app.Click(f6.btnCopy)
            Assert.Equal({"2", "2"}, app.Read(Function() {f6.txtM11.Text, f6.txtM41.Text}))
            Assert.Equal({"1", "90", "3", "2", "2"}, app.Row(f6.Grid1, 0))
            Assert.Equal({"2", "60", "2", "1", "2"}, app.Row(f6.Grid1, 1))
            Assert.Equal({"2", "30", "2"}, app.Row(f6.Grid2, 1))

            app.Click(f6.btnCompute)
            ' M1 = 90*2*3*2 + 60*1*2*2; M2 = 30*13; M3 = 12*13; M4 = 60*3 + 30*2.
            Assert.Equal({"1320", "390", "156", "240"}, app.Read(Function() {f6.txtM12.Text, f6.txtM22.Text, f6.txtM32.Text, f6.txtM42.Text}))
        End Using
    End Sub

    <Fact>
    Public Sub Form7GetDataCapsStoreLocationsAndTotalAddsForm6()
        Using app As New RunningProgram
            app.Complete(ReachForm6(app))
            Dim f7 = app.Shown(Of MCNTM_Calculations.Form7)()
            app.Click(f7.btnCopy)
            Assert.Equal({"5", "4", "2", "1", "3", "2"}, app.Read(Function() {f7.txtNLC.Text, f7.txtLCN.Text, f7.txtLCN1.Text, f7.txtLCN2.Text, f7.txtKBeats.Text, f7.txtNG.Text}))
            ' The sheet has 4 store locations; the screen caps them at 2.
            Assert.Equal("2", app.Read(Function() f7.txtSL.Text))

            app.Click(f7.btnCompute)
            ' M5 = 365*(4*1 + 2*2 + 1*3) - 5*294; M6 = 3*71; M7 = 2*294; M8 = 2*3*365.
            Assert.Equal({"2545", "213", "588", "2190"}, app.Read(Function() {f7.txtM52.Text, f7.txtM62.Text, f7.txtM72.Text, f7.txtM82.Text}))
            ' M5 to M8 plus Form6's M1 to M4 (2106).
            Assert.Equal("7642", app.Read(Function() f7.txtManMisc.Text))
        End Using
    End Sub

End Class
