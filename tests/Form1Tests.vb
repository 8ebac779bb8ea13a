<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the calculator form in-process: each test fills both inputs, clicks one operation button
''' and checks the text of the message box it shows. The tests cover the four operations, lenient
''' number reading, results past Integer range and a zero divisor, and a last test checks the
''' program stays running under mono.
''' </summary>
Public Class Form1Tests
    ' Fills both fields of a real Form1, clicks the named button and returns the text of the
    ' message box that it shows; under Mono that box is a form of its own in Application.OpenForms.
    Private Shared Function Shown(adad1 As String, adad2 As String, button As String) As String
        Dim shownText As String = Nothing
        Using form As New MashinHesab_easy_.Form1(), timer As New Timer With {.Interval = 100}
            ' PerformClick blocks until the modal box closes; this tick runs inside that box's
            ' message loop every 100 ms, reads its text and closes it so the click returns.
            AddHandler timer.Tick,
                Sub()
                    For Each open As Form In Application.OpenForms
                        If open.GetType().Name = "MessageBoxForm" Then
                            ' Mono's message box keeps its text in a private field, read here by
                            ' reflection.
                            shownText = open.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(open)
                            open.Close()
                            Exit For
                        End If
                    Next
                End Sub
            form.Show()
            form.Controls("txtAdad1").Text = adad1
            form.Controls("txtAdad2").Text = adad2
            timer.Start()
            CType(form.Controls(button), Button).PerformClick()
        End Using
        Return shownText
    End Function

    <Theory>
    <InlineData("btnJam", "9")>
    <InlineData("btnMenha", "5")>
    <InlineData("btnZarb", "14")>
    <InlineData("btnTaghsim", "4")>
    Public Sub EachButtonShowsItsResult(button As String, result As String)
        Assert.Equal(result, Shown("7", "2", button))
    End Sub

    <Fact>
    Public Sub InputsAreReadAsWholeNumbers()
        ' An empty field is read as zero, so 0 - 5 gives -5.
        Assert.Equal("-5", Shown("", "5", "btnMenha"))
        Assert.Equal("12", Shown("12abc", "0", "btnJam"))
        ' 2.5 expects 2 and 3.5 expects 4, so halves round to the even neighbour.
        Assert.Equal("2", Shown("2.5", "0", "btnJam"))
        Assert.Equal("4", Shown("3.5", "0", "btnJam"))
        Assert.Equal("2", Shown("5", "2", "btnTaghsim"))
    End Sub

    <Fact>
    Public Sub ResultsOutsideIntegerRangeAndZeroDivisorDoNotCrash()
        ' Results past Integer.MaxValue (2147483647) must still show in full.
        Assert.Equal("4000000000", Shown("2000000000", "2000000000", "btnJam"))
        Assert.Equal("-4000000000", Shown("-2000000000", "2000000000", "btnMenha"))
        Assert.Equal("10000000000", Shown("100000", "100000", "btnZarb"))
        Assert.Equal("تقسیم بر صفر ممکن نیست", Shown("7", "", "btnTaghsim"))
    End Sub

    <Fact>
    Public Sub ProgramStartsAndKeepsRunning()
        Using program As Diagnostics.Process = Diagnostics.Process.Start("mono", """" & GetType(MashinHesab_easy_.Form1).Assembly.Location & """")
            Try
                ' False means the process was still running after 3 seconds.
                Assert.False(program.WaitForExit(3000))
            Finally
                If Not program.HasExited Then program.Kill()
            End Try
        End Using
    End Sub
End Class
