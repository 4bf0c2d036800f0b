''' <summary>
''' Drives the recognition form's yes/no questions from a test. Recognise starts a timer and clicks
''' Button1, and each timer tick answers whichever message box is open with the next scripted reply.
''' Items reads back the names collected in ListBox1, and because the tests chain several Recognise
''' calls on one form, the list must keep every earlier name in order.
''' </summary>
Public Class Form1Tests
    ''' <summary>
    ''' Clicks Button1 and answers each MsgBox that opens, in turn, with the next answer ("Yes" or
    ''' "No"), as a user would; a question past the given answers gets "No" and fails the count.
    ''' </summary>
    Private Shared Sub Recognise(f As Form, ParamArray answers As String())
        Dim left As New Queue(Of String)(answers)
        Dim answered As Form = Nothing
        Dim asked = 0
        Using t As New Timer With {.Interval = 100}
            AddHandler t.Tick,
                Sub()
                    ' The tick is handled while the message box waits for a click, so any open
                    ' form other than the tested one is the question. Skipping the one just
                    ' answered keeps a box that has not closed yet from being counted twice.
                    Dim question = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(o) o IsNot f AndAlso o IsNot answered)
                    If question Is Nothing Then Return
                    answered = question
                    asked += 1
                    Dim answer = If(left.Count > 0, left.Dequeue(), "No")
                    question.Controls.OfType(Of Button)().First(Function(b) b.Text = answer).PerformClick()
                End Sub
            t.Start()
            Press(f, "Button1")
        End Using
        ' Too many questions raise asked above the number of answers and too few leave it below,
        ' so either case fails here.
        Assert.Equal(answers.Length, asked)
    End Sub

    Private Shared Function Items(f As Form) As String()
        Return CType(f.Controls("ListBox1"), ListBox).Items.Cast(Of String)().ToArray()
    End Function

    <Fact>
    Public Sub Button1_YesYesNamesAmmoniumNitrate()
        Using f As New Распознавание_удобрений.Form1()
            Open(f)
            Recognise(f, "Yes", "Yes")
            Assert.Equal({"1.Аммиачная селитра"}, Items(f))
        End Using
    End Sub

    <Fact>
    Public Sub Button1_EachAnswerPathAddsItsOwnNameAndKeepsTheEarlierOnes()
        Using f As New Распознавание_удобрений.Form1()
            Open(f)
            Recognise(f, "Yes", "Yes")
            Recognise(f, "Yes", "No")
            Recognise(f, "No", "Yes", "Yes")
            Recognise(f, "No", "Yes", "No")
            Recognise(f, "No", "No", "Yes")
            Recognise(f, "No", "No", "No")
            Assert.Equal({"1.Аммиачная селитра", "2.Натриевая селитра", "3.Сульфат аммония",
                          "4.Суперфосфат", "5.Сильвинит", "6.Калийная соль"}, Items(f))
        End Using
    End Sub
End Class
