''' <summary>
''' Windows form that takes a learner through one fixed word problem: 200 kg of green apples plus 6
''' crates of red apples at 46 kg each, for a total of 476 kg. The learner first shows the problem,
''' then clicks a chain of labels to set up the unknowns x and y; each click handler fills its own
''' label and reveals the next one, and the last reveals BtnDomande. domande then runs a long fixed
''' script of questions, each posed by setting domSingola and the expected answer in risposta and
''' calling controllo, which repeats an InputBox until the uppercased reply matches. All state is
''' shared through the form's fields, so the order of assignments before each controllo call
''' matters. Typing C at a prompt closes the application, and a demo flag makes any reply other than
''' C or NO count as correct.
''' </summary>
Public Class RAGIONAMENTO

    ''' <summary>
    ''' The problem statement is split over two strings, which Button1_Click joins with a line break
    ''' at the top of Label1.
    ''' </summary>
    Dim frase1 As String = "Giorgio ha 200 kg di mele verdi e 6 casse di mele rosse con"
    Dim frase2 As String = "46 kg di mele per cassa. Quanti kg di mele ha?"

    ''' <summary>
    ''' Data names: dato1 to dato3 are the three given quantities, datoy is the red-apple weight (y)
    ''' and datox is the wanted total (x); the same strings serve as expected replies in the
    ''' missing-word round of domande.
    ''' </summary>
    Dim dato1 As String = "kg MELE VERDI"
    Dim numDato1 As Integer = 200

    Dim dato2 As String = "CASSE MELE ROSSE"
    Dim dato3 As String = "kg MELE ROSSE/CASSA"
    Dim datoy As String = "kg MELE ROSSE"
    Dim datox As String = "kg MELE"

    Dim numDato2 As Integer = 6
    Dim numDato3 As Integer = 46
    Dim expr As String = "(46x6)+200"
    ''' <summary>
    ''' Per-crate weight times crate count, 46 * 6 = 276, the value of y; domande also expects it as
    ''' the result of 476 - 200.
    ''' </summary>
    Dim numRisul1 As Integer = 276

    ''' <summary>
    ''' Final result x = y + 200 = 276 + 200 = 476 kg of apples.
    ''' </summary>
    Dim numRisul2 As Integer = 476
    Dim risul1 As String = "(46 * 6)"

    ''' <summary>
    ''' Printed on lblAdd2bis and lblAddUno followed by the result, e.g. "46 * 6 =  276".
    ''' </summary>
    Dim primOperazione = "46 * 6 ="

    Dim secondOperazione = "276 + 200 ="
    Dim risul2 As String = "( 46 * 6)+ 200)"
    ''' <summary>
    ''' Expressions the learner must copy exactly; controllo uppercases both sides, so "x=y+200"
    ''' matches but "x = y + 200" does not, because spaces are compared too.
    ''' </summary>
    Dim opIcs As String = "x=y+200"
    Dim opIpsilon As String = "y=46*6"
    Dim numdatoy As String = "y"

    Dim numdatox As String = "x"

    ''' <summary>
    ''' Expected replies to the two 'which operation' questions; because controllo uppercases them,
    ''' any letter case the learner types will match.
    ''' </summary>
    Dim OperazPrima As String = "addizione"

    Dim InversaUno As String = "sottrazione"
    Dim OperazSeconda As String = "moltiplicazione"

    Dim segnoDue As String = "*"
    Dim segnoUno As String = "+"
    Dim InversaDue As String = "divisione"

    ''' <summary>
    ''' Used only to build the reverse-operation questions, e.g. "476-200" expecting 276 and
    ''' "276:46" expecting 6.
    ''' </summary>
    Dim segnoInversoUno As String = "-"
    Dim segnoInversoDue As String = ":"
    ''' <summary>
    ''' Expected one-word replies in the sign round; UCase turns "più" into "PIÙ", so the learner
    ''' has to type the accent.
    ''' </summary>
    Dim segnoParolaUno As String = "più"
    Dim segnoParolaDue As String = "per"

    Dim segnoInverParolaUno As String = "meno"
    Dim segnoInverParolaDue As String = "diviso"

    ''' <summary>
    ''' DOMANDA is the question header, domSingola the current question and risposta its expected
    ''' answer; domande sets them before each controllo call. rispostaUtente keeps the last
    ''' uppercased reply, which domande reads afterwards to detect C.
    ''' </summary>
    Dim DOMANDA As String
    Dim domSingola As String
    Dim risposta As String
    Dim risposta1 As String
    Dim rispostaUtente As String
    Dim rispostaMaiusc As String
    Dim testoMio As String
    Dim testo As String
    Dim lavoro As Integer = 0
    ''' <summary>
    ''' Demo flag: at 1, controllo replaces the learner's reply with the correct answer;
    ''' Button1_Click or the reply PROVA sets it, and the reply NO clears it.
    ''' </summary>
    Dim prova As Integer = 0
    ''' <summary>
    ''' At 1, controllo leaves Label1 (the problem text) visible while asking; domande sets it once
    ''' the earlier rounds are done.
    ''' </summary>
    Dim evidenziaDati As Integer = 0
    Dim numCar As Integer

    Private Sub RAGIONAMENTO_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click

    End Sub

    ''' <summary>
    ''' Optionally turns on demo mode, then writes the problem and a data list into Label1 (one
    ''' quantity per line, next to its number or to the letter y or x) and reveals lblRagionamento
    ''' to start the click chain.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If MessageBox.Show("Vuoi la modalità DEMO?", "Attenzione", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
            prova = 1
        End If

        Label1.Visible = True

        Label1.Text = (frase1 + vbCrLf + frase2 + vbCrLf + vbCrLf + " DATI " + vbCrLf + vbCrLf + CStr(numDato1) + "   " + dato1 + vbCrLf + CStr(numDato2) + "   " + dato2 + vbCrLf + CStr(numDato3) + "   " + dato3 + vbCrLf + numdatoy + "  " + datoy + vbCrLf + numdatox + "    " + datox)
        lblRagionamento.Visible = True

        Button1.Visible = False

        If lavoro = 1 Then
            domande()
        End If
    End Sub

    ''' <summary>
    ''' First step of the click chain: titles the reasoning area and reveals Label6, whose handler
    ''' introduces x.
    ''' </summary>
    Private Sub lblRagionamento_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblRagionamento.Click

        lblRagionamento.Text = "RAGIONAMENTO RISOLUTIVO"
        Label6.Visible = True

        If lavoro = 1 Then
            BtnDomande.Visible = True
            Label6.Visible = False
        End If

        LBLcOMMENTO.Text = ("Impostiamo il RAGIONAMENTO " + vbCrLf + " per risolvere il problema")
        LBLcOMMENTO.Visible = True
    End Sub

    ''' <summary>
    ''' Writes x next to the wanted total and reveals LblDatoy.
    ''' </summary>
    Private Sub lblDatox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblDatox.Click

        lblDatox.Text = (numdatox + "  " + datox)

        LblDatoy.Visible = True
    End Sub

    ''' <summary>
    ''' Calls the unknown red-apple weight y and reveals LblDato1, which brings in the known 200 kg.
    ''' </summary>
    Private Sub LblDatoy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LblDatoy.Click

        LBLcOMMENTO.Text = (" Penso di usare il numero di " + vbCrLf + datoy + ", non lo conosco, lo chiamo y.")

        LblDatoy.Text = (numdatoy + "  " + datoy)
        LblDato1.Visible = True
    End Sub
    ''' <summary>
    ''' Starts the first operation, x = y + 200, by explaining that x is the wanted total, and
    ''' reveals lblDatox.
    ''' </summary>
    Private Sub Label6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label6.Click

        Label6.Text = "PRIMA OPERAZIONE" + vbCrLf + "DEL RAGIONAMENTO"

        LBLcOMMENTO.Text = (" Devo calcolare il numero di  " + datox + ".") + vbCrLf + "Chiamo x (ics non per) il numero di" + datox + "."
        lblDatox.Visible = True
    End Sub
    ''' <summary>
    ''' Writes 200 next to the green-apple label and reveals Label5, which starts the second
    ''' operation.
    ''' </summary>
    Private Sub LblDato1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LblDato1.Click

        LBLcOMMENTO.Text = (" Penso di usare  il numero di  " + dato1) + ("," + vbCrLf + "che è " + CStr(numDato1)) + "."

        LblDato1.Text = (CStr(numDato1) + "  " + dato1)


        Label5.Visible = True
    End Sub


    ''' <summary>
    ''' Starts the second operation, y = 46 * 6, and reveals LblDatoy2, the second place where y
    ''' appears.
    ''' </summary>
    Private Sub Label5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label5.Click
        Label5.Text = "SECONDA OPERAZIONE" + vbCrLf + "DEL RAGIONAMENTO"
        LBLcOMMENTO.Text = (" Imposto l'operazione per trovare   " + vbCrLf + " y " + datoy + ".")
        LblDatoy2.Visible = True
    End Sub


    Private Sub LblDatoy2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LblDatoy2.Click
        LBLcOMMENTO.Text = (" Imposto l'operazione per trovare   " + vbCrLf + " y " + datoy + ".")
        LblDatoy2.Text = (numdatoy + "    " + datoy)
        LblDato2.Visible = True
    End Sub

    ''' <summary>
    ''' Writes 6 next to the crate label and reveals LblDato3.
    ''' </summary>
    Private Sub LblDato2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LblDato2.Click
        LblDato2.Text = (CStr(numDato2) + "  " + dato2)

        LBLcOMMENTO.Text = (" Penso di usare  " + vbCrLf + dato2 + " che sono " + CStr(numDato2) + ".")
        LblDato3.Visible = True
    End Sub

    ''' <summary>
    ''' End of the chain: appends to the text LblDato2_Click wrote, then reveals BtnDomande and
    ''' hides the comment label so the question phase can begin.
    ''' </summary>
    Private Sub LblDato3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LblDato3.Click
        LblDato3.Text = (CStr(numDato3) + "  " + dato3)

        LBLcOMMENTO.Text = (LBLcOMMENTO.Text + vbCrLf + dato3 + " che sono " + CStr(numDato3) + ".")
        MessageBox.Show("ABBIAMO IMPOSTATO IL RAGIONAMENTO")
        BtnDomande.Visible = True
        LBLcOMMENTO.Visible = False
    End Sub


    Private Sub BtnDomande_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnDomande.Click
        domande()
    End Sub


    ''' <summary>
    ''' Asks the current question until it is answered correctly: shows DOMANDA and domSingola in
    ''' LblDomanda and in an InputBox and compares the uppercased reply with risposta. The replies
    ''' C, PROVA and NO work as commands instead of answers.
    ''' </summary>
    Sub controllo()
        Do
            ' Outside evidenziaDati = 1, Label1 is hidden while asking, so the learner works
            ' without the data list.
            If evidenziaDati = 1 Then
            Else
                Label1.Visible = False
            End If
            LblCorrezione.Visible = False

            LblDomanda.Visible = True
            ' Uppercasing risposta in place makes the check case-insensitive and leaves risposta
            ' uppercase for the caller. An Integer assigned to risposta is already text here, e.g.
            ' "276".
            risposta = UCase(risposta)

            LblDomanda.Text = (" Per passare alla modalità DEMO scrivi PROVA " + vbCrLf + vbCrLf + DOMANDA + vbCrLf + vbCrLf + domSingola)

            If prova = 1 Then

                ' In demo mode the label also shows the expected answer.
                LblDomanda.Text = (" DEMO " + vbCrLf + " per uscire da modalità DEMO scrivi NO " + vbCrLf + vbCrLf + DOMANDA + vbCrLf + vbCrLf + domSingola + vbCrLf + "risposta giusta " + risposta)
            End If


            ' The box is placed relative to the form's Left and Top. Cancel returns an empty
            ' string, which outside demo mode counts as a wrong answer.
            rispostaUtente = InputBox((DOMANDA + vbCrLf + domSingola), "CIAO", "Scrivi qui  ", Left + 50, Top + 500)
            LblCorrezione.Visible = False
            rispostaUtente = UCase(rispostaUtente)
            ' Application.Exit only asks the message loop to close, so this sub still returns.
            ' domande checks rispostaUtente for C afterwards so the script stops as well; the
            ' restore steps after the loop are skipped.
            If rispostaUtente = "C" Then
                Application.Exit()
                Exit Sub
            End If
            ' PROVA turns demo on and then goes into the Else branch with prova = 1, so it also
            ' counts as a correct answer to the current question.
            If rispostaUtente = "PROVA" Then

                prova = 1
            End If
            ' NO turns demo off and skips the check, so the same question is asked again.
            If rispostaUtente = "NO" Then

                prova = 0
            Else
                ' In demo mode any other reply is replaced by the expected answer, so the match
                ' below succeeds.
                If prova = 1 Then
                    rispostaUtente = risposta

                End If
                ' Equals: with =, the unset risposta1 (Nothing) would match an empty answer.
                If rispostaUtente = risposta Or rispostaUtente.Equals(risposta1) Then

                    MessageBox.Show("GIUSTO ")
                    Exit Do
                End If


                ' Wrong answer: LblCorrezione shows the expected and typed text, and the loop asks
                ' the same question again.
                LblCorrezione.Visible = True
                LblCorrezione.Text = "  La risposta corretta è questa " + vbCrLf + risposta
                LblCorrezione.Text = (LblCorrezione.Text + vbCrLf + "tu hai scritto " + vbCrLf + rispostaUtente)
                MessageBox.Show(" ERRATO")

            End If
        Loop
        ' Reached only through Exit Do after a correct answer; shows Label1 again, since the loop
        ' may have hidden it.
        LblCorrezione.Visible = False
        LblDomanda.Visible = True
        Label1.Visible = True
    End Sub

    Sub esco()

    End Sub

    ''' <summary>
    ''' Runs the fixed script in rounds: building x = y + 200 and y = 46 * 6, computing 276 and 476,
    ''' recalling each number, inverse operations, operation signs in words, retyping blanked data
    ''' names, and naming the terms of multiplication and division. Each step sets domSingola and
    ''' risposta and calls controllo, and most steps return at once if the reply was C.
    ''' </summary>
    Sub domande()

        If lavoro = 1 Then
        Else

            BtnDomande.Visible = False

            DOMANDA = " PER USCIRE DAL PROGRAMMA  SCRIVI C " + vbCrLf + "Questa è la domanda. "
            domSingola = "Quale operazione servirà, quando conosceremo y," + vbCrLf + " per calcolare  l'incognita    x,  cioè il numero di  "
            domSingola = domSingola + datox + vbCrLf + "(addizione, sottrazione, moltiplicazione, divisione)?"
            risposta = OperazPrima
            controllo()
            If rispostaUtente = "C" Then

                Exit Sub
            End If

            lblAddUno.Visible = True

            ' risposta is now the uppercased ADDIZIONE left by controllo, so the label shows the
            ' word in capitals before risposta is reused.
            lblAddUno.Text = (" Serve una " + risposta + vbCrLf + opIcs)
            risposta = opIcs
            domSingola = "Copia l'espressione " + opIcs

            controllo()
            If rispostaUtente = "C" Then

                Exit Sub
            End If
            domSingola = "Operazione per calcolare y  " + datoy + vbCrLf + "(addizione, sottrazione, moltiplicazione, divisione)?"
            risposta = OperazSeconda


            controllo()
            If rispostaUtente = "C" Then

                Exit Sub
            End If
            lblAdd2bis.Visible = True
            lblAdd2bis.Text = (" Serve una " + vbCrLf + risposta + vbCrLf + opIpsilon)
            risposta = opIpsilon

            domSingola = "Copia l'espressione " + opIpsilon
            controllo()
            If rispostaUtente = "C" Then

                Exit Sub
            End If
            domSingola = "Scrivi il risultato di " + opIpsilon

            ' Shows "46 * 6 =  276" on lblAdd2bis; the expected reply is 276.
            lblAdd2bis.Text = (primOperazione & "  " & numRisul1)
            risposta = numRisul1


            controllo()
            If rispostaUtente = "C" Then

                Exit Sub
            End If
            domSingola = "numero di " + vbCrLf + datoy

            risposta = numRisul1
            controllo()
            If rispostaUtente = "C" Then

                Exit Sub
            End If


            ' Once y is known, its value replaces the letter y in the second scheme; LblDatoy in
            ' the first scheme gets the same change after the next question.
            LblDatoy2.Text = CStr(numRisul1) + " " + datoy
            LblDomanda.Visible = False


            MessageBox.Show("Sostituiamo y nel primo schema")
            domSingola = "numero di " + vbCrLf + datoy
            risposta = numRisul1
            controllo()
            If rispostaUtente = "C" Then

                Exit Sub
            End If
            LblDatoy.Text = CStr(numRisul1) + " " + datoy

            ' Second operation, 276 + 200 = 476, the value of x, which then replaces x on
            ' lblDatox.
            risposta = numRisul2

            domSingola = "Scrivi il risultato di " + vbCrLf & secondOperazione
            lblAddUno.Text = (secondOperazione & "  " & numRisul2)

            controllo()

            If rispostaUtente = "C" Then

                Exit Sub
            End If


            lblDatox.Text = CStr(numRisul2) + "  " + datox
            LblDomanda.Visible = True


            ' Recall round: asks for each number in turn, 476, 276, 200, 6 and 46.
            risposta = CStr(numRisul2)
            domSingola = "Numero  di " + datox
            controllo()
            If rispostaUtente = "C" Then

                Exit Sub
            End If

            risposta = CStr(numRisul1)
            domSingola = "Numero  di " + datoy
            controllo()
            If rispostaUtente = "C" Then

                Exit Sub
            End If
            risposta = CStr(numDato1)

            domSingola = "Numero  di " + dato1
            controllo()
            If rispostaUtente = "C" Then

                Exit Sub
            End If
            risposta = CStr(numDato2)

            domSingola = "Numero  di " + dato2
            controllo()
            If rispostaUtente = "C" Then

                Exit Sub
            End If
            risposta = CStr(numDato3)

            domSingola = "Numero  di " + dato3
            controllo()
            If rispostaUtente = "C" Then

                Exit Sub
            End If

            ' Inverse operations, each undoing one already done: 476 - 200 = 276, 476 - 276 = 200,
            ' 276 : 46 = 6 and 276 : 6 = 46.
            risposta = numRisul1
            domSingola = ("risultato di  " + CStr(numRisul2) + segnoInversoUno + CStr(numDato1))
            controllo()
            If rispostaUtente = "C" Then

                Exit Sub
            End If
            risposta = numDato1
            domSingola = ("risultato di  " + CStr(numRisul2) + segnoInversoUno + CStr(numRisul1))
            controllo()
            If rispostaUtente = "C" Then

                Exit Sub
            End If


            risposta = numDato2
            domSingola = ("risultato di  " + CStr(numRisul1) + segnoInversoDue + CStr(numDato3))
            controllo()
            If rispostaUtente = "C" Then

                Exit Sub
            End If

            risposta = numDato3

            domSingola = "risultato di  " + CStr(numRisul1) + segnoInversoDue + CStr(numDato2)
            controllo()
            If rispostaUtente = "C" Then

                Exit Sub
            End If
            ' Sign round: the expected replies are più, per, diviso and meno; for example,
            ' red-apple kg to crates expects diviso, because 276 diviso 6 = 46.
            LblDomanda.Text = ("Alle prossime domande rispondi con" + vbCrLf + " più, meno, per, diviso")
            Label1.Visible = False
            MessageBox.Show("Alle prossime domande rispondi con" + vbCrLf + " più, meno, per, diviso")

            risposta = segnoParolaUno
            domSingola = "segno di operazione  tra  " + vbCrLf + datoy + "...." + dato1 + vbCrLf + "(rispondi con una parola)"


            controllo()
            If rispostaUtente = "C" Then

                Exit Sub
            End If
            risposta = segnoParolaDue
            domSingola = "segno di operazione  tra  " + vbCrLf + dato2 + "...." + dato3 + vbCrLf + "(rispondi con una parola)"


            controllo()
            If rispostaUtente = "C" Then

                Exit Sub
            End If
            risposta = segnoInverParolaDue
            domSingola = "segno di operazione  tra  " + vbCrLf + datoy + "...." + dato3 + vbCrLf + "(rispondi con una parola)"


            controllo()
            If rispostaUtente = "C" Then

                Exit Sub
            End If
            risposta = segnoInverParolaUno
            domSingola = "segno di operazione  tra  " + vbCrLf + datox + "...." + dato1 + vbCrLf + "(rispondi con una parola)"


            controllo()
            If rispostaUtente = "C" Then

                Exit Sub
            End If
            risposta = segnoInverParolaUno
            domSingola = "segno di operazione  tra  " + vbCrLf + datox + "...." + datoy + vbCrLf + "(rispondi con una parola)"


            controllo()
            If rispostaUtente = "C" Then

                Exit Sub
            End If
            risposta = segnoInverParolaDue
            domSingola = "segno di operazione  tra  " + vbCrLf + datoy + "...." + dato2 + vbCrLf + "(rispondi con una parola)"


            controllo()
            If rispostaUtente = "C" Then

                Exit Sub
            End If
            MessageBox.Show("ARRIVEDERCI, FINE DEL LAVORO")
            LblDomanda.Text = ("FINE DEL LAVORO" + vbCrLf + "arrivederci")
            MessageBox.Show("Ooops, mi sono sbagliato," + vbCrLf + " non hai ancora finito")
            LblDomanda.Text = ("Ooops, mi sono sbagliato," + vbCrLf + " non hai ancora finito")
            Label1.Visible = True
            ' From here on, controllo no longer hides Label1, so the problem text stays on screen
            ' for the missing-word questions.
            evidenziaDati = 1

            ' Missing-word round: each data label in turn is blanked and turned red, the learner
            ' types its name exactly (uppercased, e.g. KG MELE), and the label is refilled and
            ' recoloured before the next.
            lblDatox.Visible = True
            lblDatox.BackColor = Color.Red
            lblDatox.Text = "                             "

            risposta = datox
            domSingola = "Scrivi la parola scomparsa   " + vbCrLf + "nella casella"
            controllo()
            If rispostaUtente = "C" Then Exit Sub
            lblDatox.BackColor = Color.Orange
            lblDatox.Text = datox
            LblDatoy.Visible = True
            LblDatoy.BackColor = Color.Red
            LblDatoy.Text = "                                 "
            risposta = datoy
            domSingola = "Scrivi la parola scomparsa   " + vbCrLf + "nella casella"
            controllo()
            If rispostaUtente = "C" Then Exit Sub
            LblDatoy.BackColor = Color.Orange
            LblDatoy.Text = datoy
            LblDato1.Text = dato1
            LblDato1.Visible = True
            LblDato1.BackColor = Color.Red
            LblDato1.Text = "                                 "
            risposta = dato1
            domSingola = "Scrivi la parola scomparsa   " + vbCrLf + "nella casella"
            controllo()
            If rispostaUtente = "C" Then Exit Sub
            LblDato1.Text = dato1
            LblDato1.BackColor = Color.Orange
            LblDatoy2.Visible = True
            LblDatoy2.BackColor = Color.Red
            LblDatoy2.Text = "                                 "
            risposta = datoy
            domSingola = "Scrivi la parola scomparsa   " + vbCrLf + "nella casella"
            controllo()
            If rispostaUtente = "C" Then Exit Sub
            LblDatoy2.BackColor = Color.PapayaWhip
            LblDatoy2.Text = datoy
            LblDato2.Visible = True
            LblDato2.BackColor = Color.Red
            LblDato2.Text = "                                 "
            risposta = dato2
            domSingola = "Scrivi la parola scomparsa   " + vbCrLf + "nella casella"
            controllo()
            If rispostaUtente = "C" Then Exit Sub
            LblDato2.BackColor = Color.PapayaWhip
            LblDato2.Text = dato2
            LblDato3.Visible = True
            LblDato3.BackColor = Color.Red
            LblDato3.Text = "                                 "
            risposta = dato3
            domSingola = "Scrivi la parola scomparsa   " + vbCrLf + "nella casella"
            controllo()
            If rispostaUtente = "C" Then Exit Sub
            LblDato3.BackColor = Color.PapayaWhip
            LblDato3.Text = dato3


        End If
        MessageBox.Show(" Ora abbiamo davvero finito")
        MessageBox.Show("OOOps, mi sono sbagliato, non hai finito")
        ' cancella has to run before the lines below, because it hides lblRagionamento, which is
        ' then shown again to hold the list of term names.
        cancella()
        evidenziaDati = 1
        Label1.Visible = True
        Label1.BackColor = Color.Aqua

        ' Label1 now shows the multiplication in words, kg per crate times crates = red-apple kg,
        ' so its two factors and its product can be named.
        Label1.Text = (dato3 + " " + segnoDue + "  " + dato2 + " = " + datoy)
        lblRagionamento.Visible = True
        lblRagionamento.Text = "ADDENDO" + vbCrLf + vbCrLf + "SOMMA" + vbCrLf + vbCrLf + "MINUENDO " + vbCrLf + vbCrLf + "SOTTRAENDO" + vbCrLf + vbCrLf + "RESTO" + vbCrLf + vbCrLf + "FATTORE" + vbCrLf + vbCrLf + "PRODOTTO" + vbCrLf + vbCrLf + "DIVIDENDO" + vbCrLf + vbCrLf + "DIVISORE" + vbCrLf + vbCrLf + "QUOTO"

        ' DOMANDA still holds the earlier header, so the new instruction goes in front of it.
        DOMANDA = " Leggi in ALTO (operazione tra parole) " + vbCrLf + DOMANDA
        domSingola = "Scegli la parola giusta   " + vbCrLf + "nella nomenclatura a destra" + vbCrLf + "per " + dato3
        ' A lowercase expected word works because controllo uppercases both sides: typing
        ' "Fattore" or "FATTORE" matches.
        risposta = "fattore"
        controllo()
        If rispostaUtente = "C" Then Exit Sub


        domSingola = "Scegli la parola giusta   " + vbCrLf + "nella nomenclatura a destra" + vbCrLf + "per " + dato2
        risposta = "fattore"
        controllo()
        If rispostaUtente = "C" Then Exit Sub

        domSingola = "Scegli la parola giusta   " + vbCrLf + "nella nomenclatura a destra" + vbCrLf + "per " + datoy
        risposta = "prodotto"
        controllo()
        If rispostaUtente = "C" Then Exit Sub
        ' The same quantities as a division, 276 : 46 = 6: red-apple kg is the dividendo, crates
        ' the quoto and kg per crate the divisore.
        Label1.Text = (datoy + " : " + dato3 + " = " + dato2)
        domSingola = "Scegli la parola giusta   " + vbCrLf + "nella nomenclatura a destra" + vbCrLf + "per " + datoy
        risposta = "dividendo"
        controllo()
        If rispostaUtente = "C" Then Exit Sub

        domSingola = "Scegli la parola giusta   " + vbCrLf + "nella nomenclatura a destra" + vbCrLf + "per " + dato2
        risposta = "quoto"
        controllo()
        If rispostaUtente = "C" Then Exit Sub
        domSingola = "Scegli la parola giusta   " + vbCrLf + "nella nomenclatura a destra" + vbCrLf + "per " + dato3
        risposta = "divisore"
        controllo()
        LblDomanda.Text = " ABBIAMO DAVVERO FINITO"
        btnEsco.Visible = True

    End Sub


    ''' <summary>
    ''' Hides the labels from the earlier rounds and turns the form background coral before the
    ''' terminology round.
    ''' </summary>
    Sub cancella()
        lblAddUno.Visible = False
        lblAddDue.Visible = False
        lblDatox.Visible = False
        LblDatoy.Visible = False
        LblDato1.Visible = False
        LblDato2.Visible = False
        LblDatoy2.Visible = False
        LblDato3.Visible = False
        Button1.Visible = False

        LblDomanda.Visible = False
        lblRagionamento.Visible = False
        Label5.Visible = False
        Label6.Visible = False
        lblAddUno.Visible = False
        lblAdd2bis.Visible = False
        lblAddDue.Visible = False
        Me.BackColor = Color.Coral

    End Sub

    Private Sub TxtRisposte_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Exit button, shown at the end of domande; closes the application.
    ''' </summary>
    Private Sub btnEsco_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEsco.Click
        Application.Exit()
    End Sub

End Class
