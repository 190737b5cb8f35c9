Namespace Tests
    ''' <summary>
    ''' Starts the program through its own entry point (My.Application, Form1 first) and runs the
    ''' tests from a timer inside its message loop. Prints the counts; exits 1 on any failure.
    ''' Run with the argument "quit" it only clicks Form1's 終了 button.
    ''' </summary>
    Module Program
        Private Passed, Failed As Integer
        Friend LastDialog As String = ""

        <STAThread>
        Function Main(args As String()) As Integer
            Dim quitOnly = args.Length > 0 AndAlso args(0) = "quit"
            Dim watchdog As New Threading.Timer(Sub()
                                                    Console.WriteLine("timed out: a dialog or the message loop did not end")
                                                    Environment.Exit(2)
                                                End Sub, Nothing, 180000, Threading.Timeout.Infinite)
            Dim start As New Timer With {.Interval = 500}
            AddHandler start.Tick, Sub()
                                       start.Stop()
                                       If quitOnly Then
                                           Find(Of Button)(Application.OpenForms("Form1"), "Button_Quit").PerformClick()
                                       Else
                                           ScreenTests.RunAll()
                                       End If
                                   End Sub
            start.Start()
            GetType(Form1).Assembly.EntryPoint.Invoke(Nothing, New Object() {New String() {}})
            If quitOnly Then Return 0
            Console.WriteLine($"{Passed} passed, {Failed} failed")
            Return If(Failed = 0, 0, 1)
        End Function

        Sub Test(name As String, body As Action)
            LastDialog = ""
            Try
                body()
                Passed += 1
                Console.WriteLine("PASS " & name)
            Catch ex As Exception
                Failed += 1
                Console.WriteLine("FAIL " & name & ": " & If(ex.InnerException, ex).Message)
            End Try
        End Sub

        Sub Expect(actual As Object, expected As Object, what As String)
            If Not Object.Equals(actual, expected) Then Throw New Exception($"{what}: expected [{expected}], got [{actual}]")
        End Sub

        Function Find(Of T As Control)(form As Form, name As String) As T
            Return CType(form.Controls.Find(name, True)(0), T)
        End Function

        ''' <summary>Raises a control's protected On… method (OnLeave, OnClick, OnKeyPress) as the user's action does.</summary>
        Sub Raise(c As Control, onEvent As String, e As EventArgs)
            GetType(Control).GetMethod(onEvent, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(c, New Object() {e})
        End Sub

        ''' <summary>Types text into a box and leaves it.</summary>
        Sub TypeIn(form As Form, box As String, text As String)
            Dim tb = Find(Of TextBox)(form, box)
            tb.Text = text
            Raise(tb, "OnLeave", EventArgs.Empty)
        End Sub

        ''' <summary>Once a dialog with the named button is shown, records its labels in LastDialog and clicks that button.</summary>
        Sub AnswerDialog(button As String)
            Dim t As New Timer With {.Interval = 100}
            AddHandler t.Tick, Sub()
                                   For Each f As Form In Application.OpenForms
                                       Dim found = f.Controls.Find(button, True)
                                       If found.Length > 0 AndAlso f.Visible Then
                                           t.Stop()
                                           LastDialog = String.Join("|", From c In f.Controls.OfType(Of Label)() Order By c.Name Select c.Text)
                                           CType(found(0), Button).PerformClick()
                                           Exit For
                                       End If
                                   Next
                               End Sub
            t.Start()
        End Sub
    End Module
End Namespace
