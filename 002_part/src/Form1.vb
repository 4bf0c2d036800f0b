Public Class Form1
    ''' <summary>
    ''' Holds the latest MsgBox answer, which fits in a Byte because Yes is 6 and No is 7; each
    ''' method overwrites it before testing it.
    ''' </summary>
    Private A As Byte
    ''' <summary>
    ''' Each click walks one path of a yes/no test tree and adds exactly one numbered fertilizer
    ''' name to ListBox1, which is never cleared.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        A = MsgBox("При взаимодействии с серной кислотой выделяется бурый газ?", vbQuestion + vbYesNo, "Первый вопрос")
        If A = vbYes Then Щелочь1() Else Соль()
    End Sub
    Public Sub Щелочь1()
        A = MsgBox("При взаимодействии со щелочью ощущается запах аммиака?", vbQuestion + vbYesNo, "Второй вопрос")
        If A = vbYes Then ListBox1.Items.Add("1.Аммиачная селитра") Else ListBox1.Items.Add("2.Натриевая селитра")
    End Sub
    Public Sub Соль()
        A = MsgBox("При взаимодействии с солью выпадает белый осадок?", vbQuestion + vbYesNo, "Второй вопрос")
        ' A white precipitate leads to the ammonia test; otherwise crystal colour alone separates
        ' results 5 and 6.
        If A = vbYes Then Щелочь2() Else Внешний_вид()
    End Sub
    Public Sub Щелочь2()
        A = MsgBox("При взаимодействии со щелочью ощущается запах аммиака?", vbQuestion + vbYesNo, "Третий вопрос")
        If A = vbYes Then ListBox1.Items.Add("3.Сульфат аммония") Else ListBox1.Items.Add("4.Суперфосфат")
    End Sub
    Public Sub Внешний_вид()
        A = MsgBox("Розовые кристаллы?", vbQuestion + vbYesNo, "Третий вопрос")
        If A = vbYes Then ListBox1.Items.Add("5.Сильвинит") Else ListBox1.Items.Add("6.Калийная соль")
    End Sub

End Class
