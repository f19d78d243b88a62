''' <summary>
''' The program started as its start command starts it (MyApplication.Main, on a thread of its
''' own), and a user's hand on its screens: clicks, answers to its dialogs, what the screens show.
''' </summary>
Public NotInheritable Class RunningProgram
    Implements IDisposable

    Public Shared ReadOnly Sample As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "srse-data.xls")
    Private ReadOnly ui As Thread
    Private ReadOnly main As Form

    Public Sub New()
        Dim failure As Exception = Nothing
        ui = New Thread(Sub()
                            Try
                                MCNTM_Calculations.My.MyApplication.Main(New String() {})
                            Catch ex As Exception
                                failure = ex
                            End Try
                        End Sub)
        ui.SetApartmentState(ApartmentState.STA)
        ui.IsBackground = True
        ui.Start()
        main = WaitFor(Function()
                           If failure IsNot Nothing Then Throw New InvalidOperationException("The program did not start", failure)
                           Return Application.OpenForms.OfType(Of MCNTM_Calculations.Form1)().FirstOrDefault(Function(f) f.Visible)
                       End Function, "Form1")
    End Sub

    ''' <summary>Runs f on the program's thread, where its screens live.</summary>
    Public Function Read(Of T)(f As Func(Of T)) As T
        Return CType(main.Invoke(f), T)
    End Function

    Public Sub Act(a As Action)
        main.Invoke(a)
    End Sub

    Public Shared Function WaitFor(Of T)(f As Func(Of T), Optional what As String = "the screen") As T
        Dim until = DateTime.Now.AddSeconds(60)
        Do
            Dim value = f()
            If value IsNot Nothing AndAlso Not value.Equals(False) AndAlso Not value.Equals("") Then Return value
            If DateTime.Now > until Then Throw New TimeoutException("Waited in vain for " & what)
            Thread.Sleep(20)
        Loop
    End Function

    ''' <summary>The form of this type once the program has shown it.</summary>
    Public Function Shown(Of T As Form)() As T
        Return WaitFor(Function() Application.OpenForms.OfType(Of T)().FirstOrDefault(Function(f) f.Visible), GetType(T).Name)
    End Function

    ''' <summary>A dialog that the program has open: a form that is not one of its own screens.</summary>
    Private Function OpenDialog() As Form
        Return Read(Function() Application.OpenForms.Cast(Of Form)().FirstOrDefault(
            Function(f) f.Visible AndAlso f.GetType().Assembly IsNot main.GetType().Assembly))
    End Function

    ''' <summary>
    ''' Clicks a button as a user does and answers each dialog that opens, in order, with the button
    ''' of that text ("Open|path" types the path into a file dialog first). Returns the dialogs' captions.
    ''' </summary>
    Public Function Click(button As Button, ParamArray answers As String()) As List(Of String)
        Assert.True(Read(Function() button.Enabled), button.Name & " is not enabled")
        Dim captions As New List(Of String)
        Dim done = button.BeginInvoke(New MethodInvoker(AddressOf button.PerformClick))
        For Each answer In answers
            Dim dialog = WaitFor(Function()
                                     If done.IsCompleted Then
                                         button.EndInvoke(done)
                                         Throw New InvalidOperationException(button.Name & " ended with no dialog to answer " & answer)
                                     End If
                                     Return OpenDialog()
                                 End Function, "a dialog to answer " & answer)
            Dim parts = answer.Split("|"c)
            captions.Add(Read(Function() dialog.Text))
            Dim all = Read(Function() Controls(dialog).ToList())
            If parts.Length > 1 Then Act(Sub() all.OfType(Of ComboBox)().First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = parts(1))
            Dim answerButton = all.OfType(Of Button)().First(Function(b) Read(Function() b.Text.Replace("&", "")) = parts(0))
            answerButton.BeginInvoke(New MethodInvoker(AddressOf answerButton.PerformClick))
            WaitFor(Function() Not Read(Function() dialog.Visible), "the dialog to close")
        Next
        WaitFor(Function() done.IsCompleted, button.Name & "'s work to end")
        button.EndInvoke(done)
        Assert.Null(OpenDialog())
        Return captions
    End Function

    Private Shared Function Controls(parent As Control) As IEnumerable(Of Control)
        Return parent.Controls.Cast(Of Control)().SelectMany(Function(c) {c}.Concat(Controls(c)))
    End Function

    ''' <summary>Browse on Form1, the file chosen in its dialog, then Proceed: the run up to Form2.</summary>
    Public Function Proceed(Optional file As String = Nothing) As MCNTM_Calculations.Form2
        Dim f1 = CType(main, MCNTM_Calculations.Form1)
        Click(f1.btnFile, "Open|" & If(file, Sample))
        Click(f1.btnProceed)
        Return Shown(Of MCNTM_Calculations.Form2)()
    End Function

    ''' <summary>Get Data, Compute, Print answered No (or as given), then Next, as each data screen has them.</summary>
    Public Sub Complete(screen As Form, ParamArray printAnswers As String())
        If TypeOf screen Is MCNTM_Calculations.Form2 Then Act(Sub() DirectCast(screen, MCNTM_Calculations.Form2).optBG.Checked = True)
        For Each name In {"btnCopy", "btnCompute", "btnPrint", "btnNext"}
            Click(CType(screen.Controls(name), Button), If(name <> "btnPrint", {}, If(printAnswers.Length > 0, printAnswers, {"No"})))
        Next
    End Sub

    ''' <summary>The cells of a grid's row as the screen shows them.</summary>
    Public Function Row(grid As DataGridView, index As Integer) As String()
        Return Read(Function() grid.Rows(index).Cells.Cast(Of DataGridViewCell)().Select(Function(c) CStr(c.FormattedValue)).ToArray())
    End Function

    Public Function Rows(grid As DataGridView) As Integer
        Return Read(Function() grid.Rows.Cast(Of DataGridViewRow)().Count(Function(r) Not r.IsNewRow))
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Act(Sub()
                For Each f In Application.OpenForms.Cast(Of Form)().Reverse().ToList()
                    f.Close()
                Next
            End Sub)
        ui.Join(10000)
    End Sub

End Class
