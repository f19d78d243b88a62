''' <summary>
''' Checks Form8 and Form9 on the sample workbook: the values Get Data reads and the S1 to S10
''' figures that Compute derives from them. ReachForm8 completes every screen from Form2 to Form7
''' first, because each screen is shown only by Next on the one before it.
''' </summary>
Public Class SiteSpecificTests

    ''' <summary>
    ''' Completes Form6 and Form7 after MiscellaneousTests.ReachForm6, so Form8 opens with every
    ''' earlier screen computed.
    ''' </summary>
    Friend Shared Function ReachForm8(app As RunningProgram) As MCNTM_Calculations.Form8
        app.Complete(MiscellaneousTests.ReachForm6(app))
        app.Complete(app.Shown(Of MCNTM_Calculations.Form7)())
        Return app.Shown(Of MCNTM_Calculations.Form8)()
    End Function

    <Fact>
    Public Sub Form8GetDataAndComputeGiveS1ToS4()
        Using app As New RunningProgram
            Dim f8 = ReachForm8(app)
            app.Click(f8.btnCopy)
            Assert.Equal({"2", "1", "0", "1"}, app.Read(Function() {f8.txtND.Text, f8.txtND1.Text, f8.txtND2.Text, f8.txtND3.Text}))
            Assert.Equal({"100", "50", "40", "20", "10", "1.5"}, app.Read(Function() {f8.txtND4.Text, f8.txtND5.Text, f8.txtND8.Text, f8.txtND9.Text, f8.txtND10.Text, f8.txtND12.Text}))

            ' The results show as whole numbers: S1 = 0.348 × 8 = 2.784 shows as 3, S2 = 0.319 ×
            ' 200 = 63.8 as 64, and S3 = 0.64 × 110 = 70.4 as 70.
            app.Click(f8.btnCompute)
            ' S1 = 0.348*(1*2 + 2*1 + 4*1); S2 = 0.319*(1*100 + 2*50); S3 = 0.64*(1*40 + 2*20 + 3*10); S4 = 294*1.5.
            Assert.Equal({"3", "64", "70", "441"}, app.Read(Function() {f8.txtMan10.Text, f8.txtMan11.Text, f8.txtMan12.Text, f8.txtMan13.Text}))
        End Using
    End Sub

    <Fact>
    Public Sub Form9GetDataAndComputeGiveS5ToS10AndTheTotalWithForm8()
        Using app As New RunningProgram
            app.Complete(ReachForm8(app))
            Dim f9 = app.Shown(Of MCNTM_Calculations.Form9)()
            app.Click(f9.btnCopy)
            Assert.Equal({"2", "2", "1", "2"}, app.Read(Function() {f9.txtTB1.Text, f9.txtTB2.Text, f9.txtTB3.Text, f9.txtTB4.Text}))
            Assert.Equal({"2", "50"}, app.Row(f9.Grid1, 1))
            Assert.Equal({"2", "3", "6"}, app.Row(f9.Grid2, 1))
            Assert.Equal({"2", "2", "45"}, app.Row(f9.Grid3, 1))
            Assert.Equal({"120", "150", "180", "100", "110", "120"}, app.Read(Function() {f9.txtS71.Text, f9.txtS72.Text, f9.txtS73.Text, f9.txtS91.Text, f9.txtS92.Text, f9.txtS93.Text}))
            Assert.Equal({"1", "2", "3", "4"}, app.Read(Function() {f9.txtKey.Text, f9.txtLR.Text, f9.txtSS.Text, f9.txtSDC.Text}))

            ' S6 = 294 × 0.7 = 205.8 shows as 206, S7 averages 120, 150 and 180 to 150, and S9
            ' averages 100, 110 and 120 to 110. The total uses the unrounded values: Form8's 2.784
            ' + 63.8 + 70.4 + 441 = 577.984, plus Form9's 90 + 205.8 + 150 + 294 + 110 + 180 =
            ' 1029.8.
            app.Click(f9.btnCompute)
            ' S5 = 0.6*(100 + 50); S6 = 294*(2/10 + 3/6); S7 and S9 average 3 years; S8 = 294*1;
            ' S10 = 3*30 + 2*45.
            Assert.Equal({"90", "206", "150", "294", "110", "180"}, app.Read(Function() {f9.txtMan14.Text, f9.txtMan15.Text, f9.txtMan16.Text, f9.txtMan17.Text, f9.txtMan18.Text, f9.txtMan19.Text}))
            ' S1 to S10: Form8's 577.984 and these 1029.8.
            Assert.Equal("1608", app.Read(Function() f9.txtManSite.Text))
        End Using
    End Sub

End Class
