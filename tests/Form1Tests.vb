<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' These tests run one at a time, as the assembly attribute requires, because each starts the
''' program on its own UI thread and finds its forms through the process-wide Application.OpenForms.
''' </summary>
Public Class Form1Tests

    <Fact>
    Public Sub StartOpensForm1WithTitleIntroductionAndDate()
        Using app As New RunningProgram
            Dim f1 = app.Shown(Of MCNTM_Calculations.Form1)()
            Assert.Equal("Calculations of Gang Strength based on MCNTM Committee's Report", app.Read(Function() f1.txtTitle.Text))
            Assert.StartsWith("Fill in the Railway, the Division", app.Read(Function() f1.txtTitle1.Text))
            Assert.NotNull(app.Read(Function() f1.PB1.Image))
            ' WaitFor polls because the date box may still be empty when Form1 first appears; it
            ' returns as soon as the text is non-empty.
            Assert.Equal(CStr(Today), RunningProgram.WaitFor(Function() app.Read(Function() f1.txtRly2.Text)))
        End Using
    End Sub

    <Fact>
    Public Sub BrowsePutsTheChosenFileInTxtT11AndEnablesProceed()
        Using app As New RunningProgram
            Dim f1 = app.Shown(Of MCNTM_Calculations.Form1)()
            ' Cancel in the file dialog must leave txtT11 empty and keep Proceed disabled.
            app.Click(f1.btnFile, "Cancel")
            Assert.Equal("", app.Read(Function() f1.txtT11.Text))
            Assert.False(app.Read(Function() f1.btnProceed.Enabled))

            ' "Open|path" makes Click type the path into the dialog's editable combo box before it
            ' presses Open.
            app.Click(f1.btnFile, "Open|" & RunningProgram.Sample)
            Assert.Equal(RunningProgram.Sample, app.Read(Function() f1.txtT11.Text))
            Assert.True(app.Read(Function() f1.btnProceed.Enabled))
        End Using
    End Sub

    <Fact>
    Public Sub ProceedOpensForm2WithSrSEAndIndexAndLocksForm1sBoxes()
        Using app As New RunningProgram
            Dim f1 = app.Shown(Of MCNTM_Calculations.Form1)()
            ' Goes through Act because Form1's controls belong to the program's UI thread.
            app.Act(Sub() f1.txtT10.Text = "SSE/4")
            Dim f2 = app.Proceed()
            Assert.Equal("SSE/4", app.Read(Function() f2.txtT11.Text))
            Assert.Equal("1", app.Read(Function() f2.txtT14.Text))
            ' After Proceed, Form1's txtT15, txtT12 and txtT13 must all be read-only.
            Assert.True(app.Read(Function() f1.txtT15.ReadOnly AndAlso f1.txtT12.ReadOnly AndAlso f1.txtT13.ReadOnly))
        End Using
    End Sub

End Class
