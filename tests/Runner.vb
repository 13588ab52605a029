''' <summary>
''' Runs every test on one STA thread, as the program runs its forms, and prints a line a test and
''' the totals. The SQL Server and browser stand-ins are started by the test command.
''' </summary>
Module Runner

    Private ReadOnly TestClasses As Type() = {GetType(StartTests), GetType(CaloriesTests), GetType(FoodDiaryTests),
        GetType(WeighInTests), GetType(PersonalDetailsTests), GetType(ReportTests), GetType(WebPageTests), GetType(AboutTests)}

    <STAThread>
    Function Main() As Integer
        Dim passed = 0, failed = 0
        For Each testClass In TestClasses
            For Each test In testClass.GetMethods().Where(Function(m) m.DeclaringType Is testClass)
                Try
                    test.Invoke(Activator.CreateInstance(testClass), Nothing)
                    passed += 1
                    Console.WriteLine("PASS " & testClass.Name & "." & test.Name)
                Catch ex As Reflection.TargetInvocationException
                    failed += 1
                    Console.WriteLine("FAIL " & testClass.Name & "." & test.Name & ": " & ex.InnerException.ToString())
                End Try
            Next
        Next
        ' Forms left open are disposed here, before the runtime finalizes their controls at exit.
        For Each form In Application.OpenForms.Cast(Of Form)().ToList()
            form.Dispose()
        Next
        Console.WriteLine(passed & " passed, " & failed & " failed")
        Return If(failed = 0, 0, 1)
    End Function

End Module

''' <summary>
''' What the tests share: the program's main form, typing, picking dates, the browser log and checks.
''' </summary>
Module Diary

    ''' <summary>
    ''' The default instance of Form1, which the program shows as its main form and which
    ''' MdlAddCalories writes to. It is shown on first use.
    ''' </summary>
    Function MainForm() As Form1
        Dim form = My_Diet_Diary.My.MyProject.Forms.Form1
        If Not form.Visible Then form.Show()
        Return form
    End Function

    ''' <summary>
    ''' Answers the next modal window (a message box or dialog) with the given action once it shows.
    ''' </summary>
    Sub WhenModalShows(answer As Action(Of Form))
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick,
            Sub()
                Dim modal = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Modal AndAlso f.Visible)
                If modal Is Nothing Then Return
                timer.Stop()
                answer(modal)
            End Sub
        timer.Start()
    End Sub

    ''' <summary>
    ''' Types into a box as a user does: the box takes the focus first, so the box before it is
    ''' left and its text written to the record.
    ''' </summary>
    Sub TypeInto(box As Control, text As String)
        box.Focus()
        box.Text = text
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Picks a date as a user does: the picker's button drops its calendar down, the date is
    ''' chosen, and the button closes the calendar again (Mono's DateTimePicker.DropDownButtonClicked).
    ''' </summary>
    Sub PickDate(picker As DateTimePicker, value As Date)
        Dim button = GetType(DateTimePicker).GetMethod("DropDownButtonClicked", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        button.Invoke(picker, Nothing)
        Application.DoEvents()
        picker.Value = value
        button.Invoke(picker, Nothing)
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' The addresses that the browser stand-in has been asked to open, waiting up to ten seconds
    ''' for at least the given number.
    ''' </summary>
    Function BrowserLog(atLeast As Integer) As String()
        Dim log = Path.Combine(Environment.CurrentDirectory, "IExplore.log")
        Dim lines As String() = {}
        For attempt = 1 To 100
            lines = If(File.Exists(log), File.ReadAllLines(log), New String() {})
            If lines.Length >= atLeast Then Exit For
            Threading.Thread.Sleep(100)
            Application.DoEvents()
        Next
        Return lines
    End Function

    Sub AreEqual(expected As Object, actual As Object, what As String)
        If Not Equals(expected, actual) Then
            Throw New Exception(what & ": expected <" & Convert.ToString(expected) & "> but was <" & Convert.ToString(actual) & ">")
        End If
    End Sub

End Module
