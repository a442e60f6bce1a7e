''' <summary>
''' Drives the program's forms end to end, one scenario per test: the start screen, copying the
''' problem in Form1, copying data and numbers in esamedati, then revealing the reasoning and asking
''' questions in RAGIONAMENTO. Each test gets its own Pupil, which answers the modal dialogs from a
''' timer and records their texts in Messages and Questions, so the assertions read those lists.
''' Text goes in through Pupil.Type one character at a time, so whatever reacts to a text change
''' runs once per keystroke.
''' </summary>
Public Class FormsTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance per test, so each test starts with empty Messages, Questions and
    ''' Answers.
    ''' </summary>
    Private ReadOnly Pupil As New Pupil()

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Disposes every form still open, so a form left by one test never turns up in the next
        ' test's Application.OpenForms queries.
        Pupil.Dispose()
    End Sub

    <Fact>
    Public Sub Start_opens_Form1()
        Dim shown As String = Nothing
        ' The timer ticks inside the message loop that the entry point runs; without the Close
        ' below, Invoke would never return and the test would hang.
        Dim watch As New Timer With {.Interval = 50, .Enabled = True}
        AddHandler watch.Tick, Sub()
                                   Dim main = Application.OpenForms.OfType(Of Form1)().FirstOrDefault()
                                   If main IsNot Nothing AndAlso main.Visible Then
                                       shown = main.BtnAvvio.Text
                                       main.Close()
                                   End If
                               End Sub
        ' Runs the program's Main with an empty argument array and blocks until Form1 closes.
        GetType(Form1).Assembly.EntryPoint.Invoke(Nothing, {New String() {}})
        ' Stopped here so it cannot keep closing Form1 instances in later tests.
        watch.Dispose()
        Assert.Equal("CLICCA PER INIZIARE", shown)
    End Sub

    <Fact>
    Public Sub Form1_copy_of_the_problem_opens_esamedati()
        Dim form = Pupil.Open(Of Form1)()
        ' Before BtnAvvio is clicked, typed text is expected to vanish without any dialog.
        Pupil.Type(form.TextBox1, "G")
        Assert.Equal("", form.TextBox1.Text)
        Assert.Empty(Pupil.Messages)
        form.BtnAvvio.PerformClick()
        Assert.StartsWith("Giorgio ha 200 kg", form.LbltESTO.Text)
        Assert.True(form.BtnCopiatesto.Visible)

        ' The final "b" is the wrong letter: one "errato" and the error label appear, and the text
        ' stays until it is reset by hand to the correct prefix, which hides the label.
        Pupil.Type(form.TextBox1, "Giorgio hb")
        Assert.Equal({"errato"}, Pupil.Messages)
        Assert.True(form.LblErrore.Visible)
        Assert.Equal("ERRORE", form.LblErrore.Text)
        form.TextBox1.Text = "Giorgio h"
        Assert.False(form.LblErrore.Visible)

        ' Finishing the sentence gives "testo completato", hides the box and shows esamedati.
        Pupil.Type(form.TextBox1, "a 200 kg di mele verdi e 6 casse di mele rosse con 46 kg di mele per cassa. Quanti kg di mele ha?")
        Assert.Equal({"errato", "testo completato"}, Pupil.Messages)
        Assert.False(form.TextBox1.Visible)
        Assert.True(Application.OpenForms.OfType(Of esamedati)().Single().Visible)
    End Sub

    <Fact>
    Public Sub Esamedati_copy_of_the_data()
        Dim form = Pupil.Open(Of esamedati)()
        ' Labels have no PerformClick, so Pupil.Click raises Click through OnClick.
        Pupil.Click(form.Label1)
        Assert.Contains("Quanti kg di mele ha?", form.Label1.Text)
        Assert.Contains("kg MELE/CASSA", form.LblDati.Text)
        Assert.EndsWith("dato n.1 ", form.Button1.Text)

        ' The wrong "x" is expected to be replaced by the correct "M", with the caret after it at
        ' position 4.
        Pupil.Type(form.TextBox1, "kg x")
        Assert.Equal({"errato", "Continua, ho corretto l'errore"}, Pupil.Messages)
        Assert.Equal("kg M", form.TextBox1.Text)
        Assert.Equal(4, form.TextBox1.SelectionStart)
        Pupil.Type(form.TextBox1, "ELE VERDI")
        Assert.True(form.TextBox2.Visible)
        Assert.EndsWith("dato n.2 ", form.Button1.Text)

        ' Unlike TextBox1, a wrong letter here stays in the box, so the test clears it before
        ' retyping.
        Pupil.Type(form.TextBox2, "c")
        Assert.Equal("errato", Pupil.Messages.Last())
        Assert.Equal("c", form.TextBox2.Text)
        form.TextBox2.Text = ""
        Pupil.Type(form.TextBox2, "CASSE MELE ROSSE")
        Assert.EndsWith("dato n.3 ", form.Button1.Text)
        Pupil.Type(form.TextBox3, "kg MELE/CASSA")
        Assert.EndsWith("dato n.4 ", form.Button1.Text)
        Pupil.Type(form.TextBox4, "kg MELE ROSSE")
        Assert.True(form.TextBox5.Visible)
        Assert.False(form.btnnumeri.Visible)
        Pupil.Type(form.TextBox5, "kg MELE")
        ' Each of the five data boxes reports "testo completato" once.
        Assert.Equal(5, Pupil.Messages.Where(Function(m) m = "testo completato").Count())
        Assert.Equal("HAI FINITO DI RICOPIARE I DATI", form.Button1.Text)
        Assert.True(form.btnnumeri.Visible)
    End Sub

    <Fact>
    Public Sub Esamedati_numbers_open_ragionamento()
        Dim form = Pupil.Open(Of esamedati)()
        ' Forced visible to skip copying the data and reach the numbers step directly.
        form.btnnumeri.Visible = True
        form.btnnumeri.PerformClick()
        Assert.True(form.TextBox10.Visible)

        Pupil.Type(form.TextBox6, "200")
        ' Expected 6, so the order is "testo completato" for 200, then "errato" for 7.
        Pupil.Type(form.TextBox7, "7")
        Assert.Equal({"testo completato", "errato"}, Pupil.Messages)
        form.TextBox7.Text = ""
        Pupil.Type(form.TextBox7, "6")
        Pupil.Type(form.TextBox8, "46")
        Assert.EndsWith("Devi scrivere y", form.btnAttenzione.Text)
        Pupil.Type(form.TextBox9, "y")
        Assert.EndsWith("Devi scrivere x", form.btnAttenzione.Text)
        Assert.False(form.btnRagionamento.Visible)
        Pupil.Type(form.TextBox10, "x")
        Assert.Equal(5, Pupil.Messages.Where(Function(m) m = "testo completato").Count())
        ' Or evaluates all three operands, so the assertion holds only if all three are hidden.
        Assert.False(form.btnnumeri.Visible Or form.btnAttenzione.Visible Or form.Button1.Visible)

        form.btnRagionamento.PerformClick()
        Assert.True(Application.OpenForms.OfType(Of RAGIONAMENTO)().Single().Visible)
    End Sub

    <Fact>
    Public Sub Ragionamento_reasoning_is_revealed_a_click_at_a_time()
        Dim form = Pupil.Open(Of RAGIONAMENTO)()
        form.Button1.PerformClick()
        Assert.Equal({"Vuoi la modalità DEMO?"}, Pupil.Messages)
        Assert.Contains("46   kg MELE ROSSE/CASSA", form.Label1.Text)

        ' The order in which the reasoning is revealed: clicking each control shows the next one.
        Dim chain As Control() = {form.lblRagionamento, form.Label6, form.lblDatox, form.LblDatoy, form.LblDato1,
                                  form.Label5, form.LblDatoy2, form.LblDato2, form.LblDato3, form.BtnDomande}
        ' Stops one short of the end because BtnDomande has no successor; it is checked after the
        ' loop.
        For position = 0 To chain.Length - 2
            Assert.True(chain(position).Visible)
            Assert.False(chain(position + 1).Visible)
            Pupil.Click(chain(position))
        Next
        Assert.True(form.BtnDomande.Visible)
        Assert.Equal("ABBIAMO IMPOSTATO IL RAGIONAMENTO", Pupil.Messages.Last())
    End Sub

    ''' <summary>Opens RAGIONAMENTO, answers AVANTI's demo question and starts the questions.</summary>
    Private Function AskQuestions(demo As DialogResult, ParamArray answers As String()) As RAGIONAMENTO
        Dim form = Pupil.Open(Of RAGIONAMENTO)()
        ' With Board set, each question is recorded from LblDomanda instead of the InputBox's own
        ' label.
        Pupil.Board = form.LblDomanda
        Pupil.YesNo = demo
        ' Answers must be queued before the clicks, because the timer answers the InputBoxes
        ' inside the modal loops those clicks start.
        Array.ForEach(answers, AddressOf Pupil.Answers.Enqueue)
        form.Button1.PerformClick()
        ' Forced visible to skip the reveal sequence.
        form.BtnDomande.Visible = True
        form.BtnDomande.PerformClick()
        Return form
    End Function

    <Fact>
    Public Sub Ragionamento_questions_until_esco()
        ' 37 answers for 37 questions: the empty answer and "sottrazione" are wrong, so the first
        ' question comes back at index 2, giving 2 " ERRATO" and 35 "GIUSTO ".
        Dim form = AskQuestions(DialogResult.No, "", "sottrazione", "Addizione", "x=y+200", "moltiplicazione", "y=46*6",
                                "276", "276", "276", "476", "476", "276", "200", "6", "46", "276", "200", "6", "46",
                                "più", "PER", "diviso", "meno", "meno", "diviso",
                                "kg MELE", "kg mele rosse", "kg MELE VERDI", "kg MELE ROSSE", "CASSE MELE ROSSE", "kg MELE ROSSE/CASSA",
                                "fattore", "fattore", "prodotto", "dividendo", "quoto", "divisore")
        Assert.Empty(Pupil.Answers)
        Assert.Equal(37, Pupil.Questions.Count)
        Assert.Equal(Pupil.Questions(0), Pupil.Questions(2))
        Assert.Equal({" ERRATO", " ERRATO"}, Pupil.Messages.Skip(1).Take(2))
        Assert.Equal(2, Pupil.Messages.Where(Function(m) m = " ERRATO").Count())
        Assert.Contains("ADDIZIONE" & vbCrLf & "tu hai scritto " & vbCrLf & "SOTTRAZIONE", form.LblCorrezione.Text)
        Assert.Equal(35, Pupil.Messages.Where(Function(m) m = "GIUSTO ").Count())
        Assert.True(form.btnEsco.Visible)

        form.btnEsco.PerformClick()
        Assert.True(form.IsDisposed)
    End Sub

    <Fact>
    Public Sub Demo_mode_shows_the_answer_and_passes()
        ' Demo mode shows the right answer in each question; "sbagliata" is the only rejected
        ' answer, so the same question is asked again and "prova" passes it; "C" answers the fifth
        ' question.
        AskQuestions(DialogResult.Yes, "qualunque", "NO", "sbagliata", "prova", "C")
        Assert.Contains("risposta giusta ADDIZIONE", Pupil.Questions(0))
        Assert.Contains("scrivi NO", Pupil.Questions(1))
        Assert.Contains("scrivi PROVA", Pupil.Questions(2))
        Assert.Equal(Pupil.Questions(2), Pupil.Questions(3))
        Assert.Equal({"Vuoi la modalità DEMO?", "GIUSTO ", " ERRATO", "GIUSTO "}, Pupil.Messages)
        Assert.Contains("risposta giusta MOLTIPLICAZIONE", Pupil.Questions(4))
    End Sub

    <Fact>
    Public Sub Answering_C_ends_the_program()
        ' C at the first question, at the first missing word and at the first nomenclature question.
        Dim points As (Before As Integer, LastMessage As String)() = {
            (0, "Vuoi la modalità DEMO?"),
            (23, "Ooops, mi sono sbagliato," & vbCrLf & " non hai ancora finito"),
            (29, "OOOps, mi sono sbagliato, non hai finito")}
        For Each point In points
            ' Pupil is shared across the iterations, so Questions is cleared; only the last
            ' message is checked, so Messages can keep growing.
            Pupil.Questions.Clear()
            ' Ending the program leaves a quit message queued, which would close the next modal
            ' loop at once; DoEvents removes it.
            Application.DoEvents()
            ' For example, Before = 23 gives 23 "ok" answers and then "c", so 24 questions are
            ' expected.
            Dim form = AskQuestions(DialogResult.Yes, Enumerable.Repeat("ok", point.Before).Append("c").ToArray())
            Assert.Equal(point.Before + 1, Pupil.Questions.Count)
            Assert.Equal(point.LastMessage, Pupil.Messages.Last())
            Assert.True(form.IsDisposed)
        Next
    End Sub
End Class
