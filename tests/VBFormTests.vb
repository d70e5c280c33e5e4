' The form is driven as a user drives it: one test at a time, each message box closed from a timer.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class VBFormTests
    ' Runs the action, closing each message box it shows, and returns their captions in order.
    Private Shared Function Boxes(action As Action) As List(Of String)
        ' Captions pile up over every tick while the action runs, so boxes shown one after another
        ' are all recorded, in the order the timer finds them.
        Dim captions As New List(Of String)
        ' The Using disposes the timer when the action returns, so no later tick closes forms
        ' shown after Boxes ends.
        Using timer As New Timer With {.Interval = 50}
            AddHandler timer.Tick,
                Sub()
                    ' Every open form other than a VBForm counts as a box. ToList takes a snapshot
                    ' because Close removes forms from Application.OpenForms during the loop.
                    For Each box As Form In Application.OpenForms.Cast(Of Form).Where(Function(f) Not TypeOf f Is VBForm).ToList()
                        captions.Add(box.Text)
                        box.Close()
                    Next
                End Sub
            ' Ticks only fire while the action pumps messages, as a modal message box does. An
            ' action that shows no box returns an empty list.
            timer.Start()
            action()
        End Using
        Return captions
    End Function

    Private Shared Function Opened() As VBForm
        Dim form As New VBForm()
        ' Showing the form raises a welcome box, and closing it here leaves an idle form for the
        ' test.
        Boxes(AddressOf form.Show)
        Return form
    End Function

    <Fact>
    Public Sub Start_ShowsWelcomeBox()
        Using form As New VBForm()
            Assert.Equal({"GITHUB TESTING VERSION 1"}, Boxes(AddressOf form.Show))
        End Using
    End Sub

    <Fact>
    Public Sub OK_LogsUserInformation()
        Dim out As New StringWriter()
        ' The Finally puts the console back even when an assertion fails.
        Dim originalOut = Console.Out
        Console.SetOut(out)
        Try
            Using form = Opened()
                form.txtName.Text = "Ana"
                form.txtGrade.Text = "10"
                form.txtSection.Text = "Rizal"
                Assert.Equal({"User information has been logged."}, Boxes(AddressOf form.btnOK.PerformClick))
            End Using
        Finally
            Console.SetOut(originalOut)
        End Try
        Assert.Contains("Name: Ana, Grade & Section: 10 - Rizal", out.ToString())
    End Sub

    <Fact>
    Public Sub Calculator_FourOperations()
        Using form = Opened()
            form.txtVal1.Text = "7"
            form.txtVal2.Text = "2"
            Dim answers As New List(Of String)
            ' Each click overwrites txtAnswer, so reading it after every click gives one result
            ' per operation. For 7 and 2 that is 9, 5, 14 and 3.5.
            For Each button In {form.btnAdd, form.btnSub, form.btnMul, form.btnDiv}
                Assert.Empty(Boxes(AddressOf button.PerformClick))
                answers.Add(form.txtAnswer.Text)
            Next
            Assert.Equal({"9", "5", "14", "3.5"}, answers)
        End Using
    End Sub

    <Fact>
    Public Sub Calculator_ErrorPaths()
        Using form = Opened()
            form.txtAnswer.Text = "before"
            form.txtVal1.Text = "seven"
            form.txtVal2.Text = ""
            For Each button In {form.btnAdd, form.btnSub, form.btnMul, form.btnDiv}
                Assert.Equal({"Error Code: UNKNOWN_VALUE"}, Boxes(AddressOf button.PerformClick))
                Assert.Equal("before", form.txtAnswer.Text)
            Next

            ' 2147483647 + 1 and 50000 * 50000 = 2500000000 both exceed Int32.MaxValue. Each shows
            ' a box captioned "Error" and leaves txtAnswer unchanged.
            form.txtVal1.Text = "2147483647"
            form.txtVal2.Text = "1"
            Assert.Equal({"Error"}, Boxes(AddressOf form.btnAdd.PerformClick))
            form.txtVal1.Text = "50000"
            form.txtVal2.Text = "50000"
            Assert.Equal({"Error"}, Boxes(AddressOf form.btnMul.PerformClick))
            Assert.Equal("before", form.txtAnswer.Text)

            form.txtVal1.Text = "5"
            form.txtVal2.Text = "0"
            ' 5 / 0 shows no box and writes "Infinity", the text of a floating-point division by
            ' zero.
            Assert.Empty(Boxes(AddressOf form.btnDiv.PerformClick))
            Assert.Equal("Infinity", form.txtAnswer.Text)
        End Using
    End Sub

    <Fact>
    Public Sub Generate_GivesNewTwelveCharacterPasswords()
        Using form = Opened()
            form.btnGenerate.PerformClick()
            Dim first = form.txtPassword.Text
            form.btnGenerate.PerformClick()
            Dim second = form.txtPassword.Text
            ' The regex requires exactly 12 characters from letters, digits and !@#$%^&*?.
            Assert.NotEqual(first, second)
            For Each pass In {first, second}
                Assert.Matches("^[A-Za-z0-9!@#$%^&*?]{12}$", pass)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub Exit_ShowsBoxThenClosesForm()
        Using form = Opened()
            ' Exit shows one box with an empty caption, then closes and disposes the form.
            Assert.Equal({""}, Boxes(AddressOf form.btnExit.PerformClick))
            Assert.True(form.IsDisposed)
        End Using
    End Sub
End Class
