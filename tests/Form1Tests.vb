' Each test works the real Form1 as a user would: it sets the text boxes, checks the radio
' buttons and clicks the buttons, then reads what the form shows.
Public Class Form1Tests
    ''' <summary>
    ''' Shows the form so its controls and handlers work as in the running program; each test
    ''' disposes it with Using.
    ''' </summary>
    Private Function Shown() As Form1
        Dim f As New Form1
        f.Show()
        Return f
    End Function

    ' Runs work under a culture whose decimal separator is not a period, as on a Persian desktop.
    Private Sub UnderCommaCulture(work As Action)
        ' The Finally restores the saved culture even when work throws, so later tests run under
        ' the original culture.
        Dim saved = Threading.Thread.CurrentThread.CurrentCulture
        ' de-DE writes decimals with a comma, so 1.5 is formatted as "1,5".
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("de-DE")
        Try
            work()
        Finally
            Threading.Thread.CurrentThread.CurrentCulture = saved
        End Try
    End Sub

    <Fact>
    Public Sub StartsWithArithmeticAndTheRadioButtonsSwitchTheGroups()
        Using f = Shown()
            Assert.True(f.حسابی.Enabled)
            Assert.False(f.هندسی.Enabled)
            f.RadioButton2.Checked = True
            Assert.False(f.حسابی.Enabled)
            Assert.True(f.هندسی.Enabled)
            f.RadioButton1.Checked = True
            Assert.True(f.حسابی.Enabled)
            Assert.False(f.هندسی.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub InputThatIsNotANumberBecomesZeroAndCalculateWaitsForAllThree()
        Using f = Shown()
            f.TextBox1.Text = "abc"
            Assert.Equal("0", f.TextBox1.Text)
            ' Typed key by key, a sign and a point stay.
            f.TextBox1.Text = ""
            ' The partial inputs "-", "-1" and "-1." are not full numbers yet, but the form must
            ' keep them rather than reset them to "0".
            For Each key In "-1.5"
                f.TextBox1.Text &= key
            Next
            Assert.Equal("-1.5", f.TextBox1.Text)
            f.TextBox2.Text = "7"
            ' TextBox3 is still empty, so Calculate stays off.
            Assert.False(f.Button1.Enabled)
            f.TextBox3.Text = "5"
            Assert.True(f.Button1.Enabled)
            ' A non-number turns into "0", and with that zero Calculate turns off again.
            f.TextBox2.Text = "x"
            Assert.Equal("0", f.TextBox2.Text)
            Assert.False(f.Button1.Enabled)

            f.RadioButton2.Checked = True
            f.a1.Text = "2"
            f.a2.Text = "6"
            ' The term count gets the same treatment: a non-number becomes "0" and Button4 stays
            ' off.
            f.n.Text = "y"
            Assert.Equal("0", f.n.Text)
            Assert.False(f.Button4.Enabled)
            f.n.Text = "4"
            Assert.True(f.Button4.Enabled)
            ' The ratio divides by the first term.
            f.a1.Text = "0"
            Assert.False(f.Button4.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub ArithmeticTermsAreShownAndCopied()
        Using f = Shown()
            f.TextBox1.Text = "3"
            f.TextBox2.Text = "7"
            f.TextBox3.Text = "5"
            f.Button1.PerformClick()
            ' 3 and 7 give a step of 4, and TextBox3 asks for five terms: 3, 7, 11, 15, 19, joined
            ' with the Arabic comma.
            Assert.Equal("3،7،11،15،19", f.jomleha.Text)
            f.Button2.PerformClick()
            Assert.Equal("3،7،11،15،19", Clipboard.GetText())
            f.TextBox3.Text = "2"
            f.Button1.PerformClick()
            Assert.Equal("3،7", f.jomleha.Text)
            UnderCommaCulture(Sub()
                                  f.TextBox1.Text = "0.5"
                                  f.TextBox2.Text = "1"
                                  f.TextBox3.Text = "3"
                                  f.Button1.PerformClick()
                              End Sub)
            ' The typed "0.5" keeps its period under de-DE. The terms show it was read as one
            ' half: a step of 0.5 gives 0.5, 1 and 1.5, printed as "1,5".
            Assert.Equal("0.5", f.TextBox1.Text)
            Assert.Equal("0.5،1،1,5", f.jomleha.Text)
        End Using
    End Sub

    <Fact>
    Public Sub GeometricTermsAreShownAndCopied()
        Using f = Shown()
            f.RadioButton2.Checked = True
            f.a1.Text = "2"
            f.a2.Text = "6"
            f.n.Text = "4"
            f.Button4.PerformClick()
            ' The ratio is 6 / 2 = 3, so the four terms are 2, 6, 18, 54.
            Assert.Equal("2،6،18،54", f.jomles.Text)
            f.Button3.PerformClick()
            Assert.Equal("2،6،18،54", Clipboard.GetText())
            f.a2.Text = "3"
            ' A ratio of 3 / 2 = 1.5 gives 2, 3, 4.5, 6.75, and the culture prints them with
            ' decimal commas.
            UnderCommaCulture(AddressOf f.Button4.PerformClick)
            Assert.Equal("2،3،4,5،6,75", f.jomles.Text)
        End Using
    End Sub

    <Fact>
    Public Sub AboutShowsTheTextFromTheResources()
        ' The timer fires every 300 ms on the UI thread, so it still runs while the modal box
        ' blocks.
        Using f = Shown(), closer As New Timer With {.Interval = 300}
            Dim title As String = Nothing
            ' The message box is modal: the timer closes it from inside its message loop.
            AddHandler closer.Tick, Sub()
                                        ' The first open form that is not f is taken to be the
                                        ' message box.
                                        For Each open As Form In Application.OpenForms
                                            If open IsNot f Then title = open.Text : closer.Stop() : open.Close() : Exit For
                                        Next
                                    End Sub
            closer.Start()
            ' PerformClick returns only after the timer has closed the box.
            f.Button6.PerformClick()
            Assert.Equal("درباره برنامه ...", title)
            Assert.NotEmpty(f.Label4.Text)
            ' Label4 must show exactly the "Label4.Text" string from Form1's resources.
            Assert.Equal(New ComponentModel.ComponentResourceManager(GetType(Form1)).GetString("Label4.Text"), f.Label4.Text)
        End Using
    End Sub
End Class
