''' <summary>Print on a data screen, against the PDF printer queue that .ci/run sets up.</summary>
Public Class PrintTests

    ''' <summary>
    ''' Printed pages arrive as PDF files in HOME/PDF, and the tests compare the set of files before
    ''' and after a print.
    ''' </summary>
    Private Shared ReadOnly PdfFolder As String = Path.Combine(Environment.GetEnvironmentVariable("HOME"), "PDF")

    Private Shared Function Pdfs() As String()
        ' A folder that does not exist counts as no PDFs, so the first check before any print does
        ' not throw.
        Return If(Directory.Exists(PdfFolder), Directory.GetFiles(PdfFolder, "*.pdf"), New String() {})
    End Function

    ''' <summary>
    ''' Print is enabled only after Compute, so each print test first fetches and computes with BG
    ''' chosen.
    ''' </summary>
    Private Shared Function ComputedForm2(app As RunningProgram) As MCNTM_Calculations.Form2
        Dim f2 = app.Proceed()
        app.Act(Sub() f2.optBG.PerformClick())
        app.Click(f2.btnCopy)
        app.Click(f2.btnCompute)
        Return f2
    End Function

    <Fact>
    Public Sub PrintAnsweredYesAndOkPrintsTheCapturedPage()
        Using app As New RunningProgram
            Dim f2 = ComputedForm2(app)
            Dim before = Pdfs()
            ' Yes answers the print question, then OK closes the print dialog.
            app.Click(f2.btnPrint, "Yes", "OK")
            RunningProgram.WaitFor(Function() Pdfs().Except(before).ToArray().Length > 0, "a new PDF")
            ' Gives the print queue time to finish the file, and to produce any second file,
            ' before the count and content checks.
            Thread.Sleep(2000)
            Dim made = Pdfs().Except(before).ToArray()
            Assert.Single(made)
            ' "/Image" in the PDF shows that the page was sent as a captured picture.
            Assert.Contains("/Image", File.ReadAllText(made(0)))
            ' Whatever the answer, Print ends disabled and Next ends enabled.
            Assert.True(app.Read(Function() Not f2.btnPrint.Enabled AndAlso f2.btnNext.Enabled))
        End Using
    End Sub

    <Fact>
    Public Sub PrintAnsweredNoPrintsNothing()
        Using app As New RunningProgram
            Dim f2 = ComputedForm2(app)
            Dim before = Pdfs()
            app.Click(f2.btnPrint, "No")
            ' There is nothing to wait for here, so a fixed pause gives any stray print time to
            ' appear.
            Thread.Sleep(3000)
            Assert.Empty(Pdfs().Except(before))
            Assert.True(app.Read(Function() Not f2.btnPrint.Enabled AndAlso f2.btnNext.Enabled))
        End Using
    End Sub

    <Fact>
    Public Sub PrintCancelledInTheDialogPrintsNothingOnAnyScreen()
        Using app As New RunningProgram
            Dim before = Pdfs()
            ' Each data screen from Form2 to Form9 answers Yes and then Cancel; reaching Form10
            ' shows that every screen went on regardless.
            app.Complete(app.Proceed(), "Yes", "Cancel")
            app.Click(app.Shown(Of MCNTM_Calculations.Form3)().btnNext)
            app.Complete(app.Shown(Of MCNTM_Calculations.Form6)(), "Yes", "Cancel")
            app.Complete(app.Shown(Of MCNTM_Calculations.Form7)(), "Yes", "Cancel")
            app.Complete(app.Shown(Of MCNTM_Calculations.Form8)(), "Yes", "Cancel")
            app.Complete(app.Shown(Of MCNTM_Calculations.Form9)(), "Yes", "Cancel")
            app.Shown(Of MCNTM_Calculations.Form10)()
            Thread.Sleep(3000)
            Assert.Empty(Pdfs().Except(before))
        End Using
    End Sub

End Class
