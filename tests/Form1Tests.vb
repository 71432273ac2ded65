Imports Microsoft.VisualBasic.ApplicationServices
Imports Xunit

' Presses Form1's buttons as a user would: a timer answers each InputBox in turn and reads and
' closes each MsgBox, noting which picture the form shows meanwhile.
Public Class Form1Tests
    ''' <summary>
    ''' Order sets the order of the names that Visible returns, so the expected arrays in the
    ''' asserts follow it.
    ''' </summary>
    Private ReadOnly pictures As String() = {"PictureBox1", "PictureBox2", "PictureBox3", "PictureBox4", "PictureBox5"}
    ''' <summary>
    ''' Press refills this queue for each click; Answer empties it one InputBox at a time.
    ''' </summary>
    Private answers As Queue(Of String)
    ''' <summary>
    ''' xUnit builds a new instance for each test, so these lists gather the dialogs of one test
    ''' only.
    ''' </summary>
    Private ReadOnly prompts As New List(Of String)
    Private ReadOnly messages As New List(Of String)
    Private ReadOnly shown As New List(Of String)

    ''' <summary>
    ''' Returns the names of the visible PictureBoxes in the order of pictures, for example
    ''' {"PictureBox2"} while a dialog of Button1 is open.
    ''' </summary>
    Private Function Visible(form As Form) As String()
        Return pictures.Where(Function(name) form.Controls(name).Visible).ToArray()
    End Function

    Private Sub Answer(form As Form)
        ' Any other visible open form is taken to be the modal dialog that Form1 is waiting on; on
        ' ticks with no dialog open, nothing is done.
        Dim dialog = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f IsNot form AndAlso f.Visible)
        If dialog Is Nothing Then Return
        ' Records the visible pictures while a dialog is open, before it is answered and closed.
        shown.Add(String.Join(", ", Visible(form)))
        ' Mono's message box keeps its text in this field; an InputBox has none.
        Dim text = dialog.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        If text Is Nothing Then
            prompts.Add(dialog.Controls.OfType(Of Label)().First().Text)
            ' Once the queue is empty, an InputBox gets an empty answer, which Press then sees
            ' through Assert.Empty.
            dialog.Controls.OfType(Of TextBox)().First().Text = If(answers.Count > 0, answers.Dequeue(), "")
        Else
            messages.Add(text.GetValue(dialog))
        End If
        ' Setting DialogResult on a modal dialog closes it and lets the click handler go on.
        dialog.DialogResult = DialogResult.OK
    End Sub

    Private Sub Press(button As String, ParamArray typed As String())
        Using form As New Ripetizioni.Form1
            form.Show()
            answers = New Queue(Of String)(typed)
            Using timer As New Timer With {.Interval = 20}
                AddHandler timer.Tick, Sub() Answer(form)
                timer.Start()
                ' PerformClick returns only when the handler ends; while it waits, each modal
                ' dialog pumps messages, so the timer's ticks run Answer.
                CType(form.Controls(button), Button).PerformClick()
            End Using
            Assert.Empty(answers)
            ' After the handler, the form must be back to the first picture.
            Assert.Equal({"PictureBox1"}, Visible(form))
        End Using
    End Sub

    <Fact>
    Public Sub StartOpensForm1WithTheFirstPictureOnly()
        ' The application class is looked up by name and built through its non-public constructor,
        ' which is why True is passed.
        Dim start = GetType(Ripetizioni.Form1).Assembly.GetType("Ripetizioni.My.MyApplication")
        Dim app = CType(Activator.CreateInstance(start, True), WindowsFormsApplicationBase)
        Dim form As Form = Nothing
        Using timer As New Timer With {.Interval = 20}
            AddHandler timer.Tick, Sub()
                                       ' Stopping first keeps the check to one tick, even while
                                       ' Assert or Close runs.
                                       timer.Stop()
                                       form = Application.OpenForms(0)
                                       Assert.Equal({"PictureBox1"}, Visible(form))
                                       Assert.All(pictures, Sub(name) Assert.NotNull(CType(form.Controls(name), PictureBox).Image))
                                       form.Close()
                                   End Sub
            timer.Start()
            ' Run blocks until the tick closes the form, so form is set by the time the asserts
            ' below run.
            app.Run({})
        End Using
        Assert.IsType(Of Ripetizioni.Form1)(form)
        Assert.Equal("RIPETIZIONI", form.Text)
    End Sub

    <Fact>
    Public Sub PostTestWhileTrueRepeatsUntilNo()
        ' "otto" is not a number, so the grade is asked again and 8 is used: (7 + 8) / 2 gives
        ' 7.5.
        Press("Button1", "italiano", "7", "si", "storia", "otto", "8", "no")
        Assert.Equal({"inserisci materia", "inserisci voto", "Vuoi continuare ? SI/NO"}, prompts.Take(3))
        Assert.Equal({" La Media è….7.5"}, messages)
        Assert.All(shown, Sub(name) Assert.Equal("PictureBox2", name))
    End Sub

    <Fact>
    Public Sub PostTestWhileFalseRepeatsWhileTheListIsNotFinished()
        ' Here "no" goes on and "si" ends, and the empty grade is asked again before 8.
        Press("Button2", "italiano", "7", "no", "storia", "", "8", "si")
        Assert.Equal("Elenco finito - SI/NO", prompts(2))
        Assert.Equal({" La Media è….7.5"}, messages)
        Assert.All(shown, Sub(name) Assert.Equal("PictureBox3", name))
    End Sub

    <Fact>
    Public Sub PreTestWhileTrueSkipsTheBodyOnAnImmediateNo()
        ' A single "no" ends the loop before its body, so only one prompt appears.
        Press("Button3", "no")
        Assert.Equal({"Vuoi continuare ? SI/NO"}, prompts)
        Assert.Equal({"non ci sono dati sufficienti per calcolare al media"}, messages)
        Assert.All(shown, Sub(name) Assert.Equal("PictureBox4", name))
    End Sub

    <Fact>
    Public Sub PreTestWhileFalseSkipsTheBodyUnlessTheFirstAnswerIsNo()
        Press("Button4", "si")
        Assert.Equal({"Elenco finito -  SI/NO"}, prompts)
        Assert.Equal({"non ci sono dati sufficienti per calcolare al media"}, messages)
        Assert.All(shown, Sub(name) Assert.Equal("PictureBox5", name))
    End Sub

    ' Once the body of a pre-test loop has run, the average covers every grade, and a grade
    ' that is not a number is asked again.
    <Theory>
    <InlineData("Button3", "si", "no")>
    <InlineData("Button4", "no", "si")>
    Public Sub PreTestLoopsAverageTheGradesOnceTheBodyRuns(button As String, goOn As String, done As String)
        ' goOn lets the body run twice, and done ends the loop after the second grade.
        Press(button, goOn, "italiano", "7", goOn, "storia", "otto", "8", done)
        Assert.Equal({" La Media è….7.5"}, messages)
    End Sub
End Class
