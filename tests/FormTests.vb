' form1's jobs, run as a user would under Xvfb; prints "N passed, N failed" and exits 1 on a failure.
Module FormTests

    ''' <summary>
    ''' Both counts are raised only in Check and read once by Main for the summary line and the exit
    ''' code.
    ''' </summary>
    Private passed As Integer
    Private failed As Integer

    Sub Main()
        Check("start: the program opens form1 with its resources and both tabs", AddressOf Start)
        Check("score: nothing chosen gives 99.2498% with the marker at y 145", AddressOf ScoreNothingChosen)
        Check("score: each choice adds its coefficient", AddressOf ScoreChoices)
        Check("score: a result under 50 shows 50 with the marker at y 692", AddressOf ScoreUnderFifty)
        Check("contributing factors: the second tab shows its picture", AddressOf ContributingFactors)
        Check("closing: closing form1 ends the program and its other windows", AddressOf Closing)
        Console.WriteLine(passed & " passed, " & failed & " failed")
        ' The exit code is 0 only when failed is zero, so 5 passed and 1 failed exits with 1.
        Environment.Exit(If(failed = 0, 0, 1))
    End Sub

    Private Sub Check(name As String, test As Action)
        Try
            test()
            passed += 1
            Console.WriteLine("PASS " & name)
        Catch ex As Exception
            failed += 1
            ' GetBaseException reaches the innermost exception, so a wrapped failure still prints
            ' its own message.
            Console.WriteLine("FAIL " & name & ": " & ex.GetBaseException().Message)
        End Try
    End Sub

    Private Sub Expect(condition As Boolean, what As String)
        ' The message given here is the text Check prints after FAIL.
        If Not condition Then Throw New Exception(what)
    End Sub

    Private Function Find(Of T As Control)(form As Form, name As String) As T
        ' The True argument searches nested containers such as tab pages. Single throws when the
        ' name matches no control or more than one, so a renamed or duplicated control fails the
        ' test instead of yielding Nothing.
        Return CType(form.Controls.Find(name, True).Single(), T)
    End Function

    ' Runs the program's own start and, once form1 is open, hands it to whileOpen, then closes it.
    Private Sub RunProgram(whileOpen As Action(Of form1))
        Dim failure As Exception = Nothing
        ' A Windows Forms timer raises Tick through the running message loop, so it can only fire
        ' after the entry-point call below has started.
        Using timer As New Timer With {.Interval = 500}
            AddHandler timer.Tick, Sub()
                                       ' Stopping first keeps the handler to a single run, even if
                                       ' whileOpen takes longer than the interval.
                                       timer.Stop()
                                       Dim open As form1 = Application.OpenForms.OfType(Of form1)().Single()
                                       Try
                                           whileOpen(open)
                                       Catch ex As Exception
                                           ' The failure is kept rather than thrown here, so form1
                                           ' still closes and the entry-point call can return; it
                                           ' is rethrown at the end.
                                           failure = ex
                                       End Try
                                       open.Close()
                                   End Sub
            timer.Start()
            ' Invoke runs the program's own entry point with no arguments on this thread and
            ' blocks until it returns.
            GetType(form1).Assembly.EntryPoint.Invoke(Nothing, Nothing)
        End Using
        ' Rethrowing here, outside the tick handler, lets Check count a failure that happened
        ' while form1 was open.
        If failure IsNot Nothing Then Throw failure
    End Sub

    Private Sub Start()
        RunProgram(Sub(f)
                       Expect(f.Visible, "form1 is not shown")
                       Expect(Find(Of Button)(f, "Button1").BackgroundImage IsNot Nothing, "Button1.BackgroundImage")
                       For Each name In {"PictureBox1", "PictureBox2", "PictureBox8", "line1", "PictureBox3"}
                           Expect(Find(Of PictureBox)(f, name).Image IsNot Nothing, name & ".Image")
                       Next
                       ' IsNot compares references, so this passes only when form1's icon is not
                       ' the same object a new Form returns.
                       Expect(f.Icon IsNot New Form().Icon, "$this.Icon")
                       Expect(Find(Of TabControl)(f, "TabControl1").TabPages.Count = 2, "the two tab pages")
                   End Sub)
    End Sub

    ' Opens a new form1, makes the choices, clicks Button1 and checks score1 and line1.
    Private Sub Score(choose As Action(Of form1), shown As String, markerY As Integer)
        Using f As New form1()
            ' PerformClick raises Click only when the button can be selected, which needs the form
            ' to be shown.
            f.Show()
            choose(f)
            Find(Of Button)(f, "Button1").PerformClick()
            Dim score1 = Find(Of Label)(f, "score1").Text
            Dim line1 = Find(Of PictureBox)(f, "line1")
            ' StartsWith lets the label carry more digits or a suffix after the expected prefix.
            Expect(score1.StartsWith(shown), "score1 shows " & score1 & ", not " & shown)
            Expect(line1.Visible AndAlso line1.Location = New Point(635, markerY), "line1 is at " & line1.Location.ToString())
        End Using
    End Sub

    Private Sub Choose(f As form1, ParamArray choices As String())
        ' Choices come as name and value pairs, so i steps by 2 and takes its value from choices(i
        ' + 1); a check box's value is "" since it is only ticked.
        For i = 0 To choices.Length - 1 Step 2
            Dim box = Find(Of Control)(f, choices(i))
            If TypeOf box Is CheckBox Then
                CType(box, CheckBox).Checked = True
            Else
                CType(box, ComboBox).SelectedItem = choices(i + 1)
                ' Reading back the shown text catches an item name the list does not hold.
                Expect(box.Text = choices(i + 1), choices(i) & " has no item " & choices(i + 1))
            End If
        Next
    End Sub

    ' exp(4.885112) = 132.30; 132.30 / 133.30 = 99.2498%; y = 692 - 11.1 * 49.2498 = 145.3.
    Private Sub ScoreNothingChosen()
        ' Choose with only the form sets nothing, so the score comes from the base value alone.
        Score(Sub(f) Choose(f), "99.2498", 145)
    End Sub

    ''' <summary>
    ''' Each Score call makes its own form1, so the first case's choices do not carry into the
    ''' second.
    ''' </summary>
    Private Sub ScoreChoices()
        ' 4.885112 - 3.372454 + 1.323544 - 1.946806 - 3.292435 + 1.626681 + 4.630502 + 0.4593884 = 4.3135324
        ' gives 98.679%, y = 692 - 11.1 * 48.679 = 151.7.
        Score(Sub(f) Choose(f, "cs", "2", "type", "Placenta accreta", "invasion", "Complete", "incision", "Classic",
                            "incision_placenta", "No", "resection", "", "compression", ""), "98.679", 152)
        ' 4.885112 - 2.255268 - 2.69879 + 0.4593884 = 0.3904424 gives 59.638%, y = 692 - 11.1 * 9.638 = 585.0.
        Score(Sub(f) Choose(f, "cs", "1", "incision", "Low vertical", "incision_placenta", "Yes", "compression", ""),
              "59.638", 585)
    End Sub

    ' 4.885112 - 4.067434 - 1.946806 - 3.292435 = -4.421563 gives 1.19%, shown as the scale's 50.
    Private Sub ScoreUnderFifty()
        Score(Sub(f) Choose(f, "cs", "5", "invasion", "Complete", "incision", "Classic"), "50", 692)
    End Sub

    Private Sub ContributingFactors()
        Using f As New form1()
            f.Show()
            Dim picture = Find(Of PictureBox)(f, "PictureBox3")
            Expect(Not picture.Visible, "PictureBox3 shows before its tab is chosen")
            ' Index 1 is the second tab page; controls on a page that is not selected report
            ' Visible as False.
            Find(Of TabControl)(f, "TabControl1").SelectedIndex = 1
            Expect(picture.Visible AndAlso picture.Image IsNot Nothing, "PictureBox3 is not shown")
        End Using
    End Sub

    Private Sub Closing()
        Dim other As New Form()
        ' The other window is shown while form1 is open, so the test passes only if closing form1
        ' also closes it.
        RunProgram(Sub(f) other.Show())
        Expect(Not other.Visible, "the second window stays open")
    End Sub

End Module
