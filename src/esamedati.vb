''' <summary>
''' Walks a pupil through copying the data of an apple word problem, then its known numbers and two
''' unknown letters, one text box at a time. Clicking Label1 shows the problem and the data list and
''' opens TextBox1. Each TextChanged handler checks its box against a target string. When the box
''' matches in full, the handler reveals or focuses the next box and rewrites Button1's text as the
''' next instruction. TextBox1 to TextBox5 take the data labels; btnnumeri then opens TextBox6 to
''' TextBox8 for 200, 6 and 46, and TextBox9 and TextBox10 take y and x before btnRagionamento
''' appears.
''' </summary>
Public Class esamedati
    ''' <summary>
    ''' The two halves of the problem text, which Label1_Click joins with a line break between them.
    ''' </summary>
    Dim frase1 As String = "Giorgio ha 200 kg di mele verdi e 6 casse di mele rosse con"
    Dim frase2 As String = "46 kg di mele per cassa. Quanti kg di mele ha?"

    ''' <summary>
    ''' Each datum label is the exact text a copy box must reach, and the comparison is
    ''' case-sensitive, so the upper-case words must be typed in upper case.
    ''' </summary>
    Dim dato1 As String = "kg MELE VERDI"
    Dim numDato1 As Integer = 200
    Dim dato2 As String = "CASSE MELE ROSSE"
    Dim numDato2 As Integer = 6
    Dim dato3 As String = "kg MELE/CASSA"
    Dim numDato3 As Integer = 46
    Dim numerodato As Integer
    Dim expr As String = "(46x6)+200"
    Dim numRisul1 As Integer = 276
    Dim risul1 As String = "(46 * 6)"
    Dim risul2 As String = "( 46 * 6)+ 200)"
    Dim nuovaStringa As String
    ''' <summary>
    ''' Targets for TextBox4 and TextBox5, listed after the three data in LblDati.
    ''' </summary>
    Dim datoy As String = "kg MELE ROSSE"
    Dim datox As String = "kg MELE"
    ''' <summary>
    ''' Letters the pupil types in TextBox9 and TextBox10 for the two quantities the problem does
    ''' not give.
    ''' </summary>
    Dim numdatoy As String = "y"
    Dim numdatox As String = "x"
    Dim attenzione As String = " Attenzione alle maiuscole"
    ''' <summary>
    ''' numCar, testoMio, testo and nuovaStringa are scratch values that every TextChanged handler
    ''' overwrites before reading, so no value carries over from one handler to the next.
    ''' </summary>
    Dim numCar As Integer
    Dim testoMio As String
    Dim salto As Integer = 0
    Dim testo As String
    Dim prova As Integer = 0


    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click

        Label1.Visible = True
        LblDati.Visible = True

        Label1.Text = frase1 + " " & vbCrLf & frase2
        LblDati.Text = dato1 & vbCrLf & dato2 & vbCrLf & dato3 & vbCrLf & datoy & vbCrLf & datox
        ' This is prepended after the data lines are joined, so the heading and a blank line sit
        ' above the list.
        LblDati.Text = " DATI DEL PROBLEMA " & vbCrLf & vbCrLf & LblDati.Text
        Button1.Visible = True
        numerodato = 1
        Button1.Text = attenzione & vbCrLf & "Copia il dato n.1 "
        TextBox1.Visible = True
        ' Only the first copy box is shown; the later ones appear one by one as each datum is
        ' completed.
        TextBox2.Visible = False
        TextBox3.Visible = False
        TextBox4.Visible = False
        TextBox5.Visible = False
        TextBox1.Focus()


    End Sub

    ''' <summary>
    ''' Hides the five copy boxes, so nothing can be typed until Label1 is clicked to show the
    ''' problem.
    ''' </summary>
    Private Sub esamedati_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        TextBox1.Visible = False
        TextBox2.Visible = False
        TextBox3.Visible = False
        TextBox4.Visible = False
        TextBox5.Visible = False

    End Sub

    ''' <summary>
    ''' Returns to the first copy step by showing only TextBox1 and hiding Button1, but leaves the
    ''' text already typed in every box.
    ''' </summary>
    Private Sub LblDati_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LblDati.Click
        TextBox1.Visible = True
        TextBox2.Visible = False
        TextBox3.Visible = False
        TextBox4.Visible = False
        TextBox5.Visible = False
        Button1.Visible = False
        TextBox1.Focus()

    End Sub

    Private Sub TextBox4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox4.TextChanged

        testo = datoy
        If salto = 1 Then
            TextBox4.Text = testo
            TextBox5.Focus()
        End If

        numCar = 0
        testoMio = TextBox4.Text
        ' The typed text is checked against the same number of leading characters of the target.
        ' With "kg MELE ROSSE", typing "kg M" gives numCar 4 and prefix "kg M", so there is no
        ' message; "kg m" differs and shows "errato". An empty box gives an empty prefix and
        ' passes.
        numCar = testoMio.Length
        ' Clamping keeps Substring inside the target: "kg MELE ROSSEx" (14 characters) is compared
        ' with all 13, which differs, instead of throwing ArgumentOutOfRangeException.
        If numCar > testo.Length Then numCar = testo.Length
        nuovaStringa = testo.Substring(0, numCar)

        If TextBox4.Text <> nuovaStringa Then
            MessageBox.Show("errato")

        End If
        If TextBox4.Text = testo Then
            ' A full match reveals and focuses TextBox5 and advances Button1's instruction to
            ' datum 5.
            MessageBox.Show("testo completato") : TextBox5.Visible = True : Button1.Text = attenzione & vbCrLf & "Copia il dato n.5 " : TextBox5.Focus()
        End If

        If prova = 1 Then
            TextBox1.Text = testo
        End If


    End Sub

    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged
        testo = dato2
        If salto = 1 Then
            TextBox2.Text = testo
            TextBox3.Focus()
        End If
        testoMio = TextBox2.Text
        numCar = testoMio.Length
        If numCar > testo.Length Then numCar = testo.Length

        nuovaStringa = testo.Substring(0, numCar)

        ' The message only warns and the wrong character stays, so every later keystroke shows it
        ' again until the pupil deletes that character.
        If TextBox2.Text <> nuovaStringa Then
            MessageBox.Show("errato")

        End If
        If TextBox2.Text = testo Then
            MessageBox.Show("testo completato") : TextBox3.Visible = True : Button1.Text = attenzione & vbCrLf & "Copia il dato n.3 " : TextBox3.Focus()
        End If

        If prova = 1 Then
            TextBox1.Text = testo
        End If


    End Sub

    Private Sub TextBox3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox3.TextChanged

        testo = dato3
        If salto = 1 Then
            TextBox3.Text = testo
            TextBox4.Focus()
        End If


        testoMio = TextBox3.Text
        numCar = testoMio.Length
        If numCar > testo.Length Then numCar = testo.Length

        nuovaStringa = testo.Substring(0, numCar)

        If TextBox3.Text <> nuovaStringa Then
            MessageBox.Show("errato")

        End If
        If TextBox3.Text = testo Then
            ' Completing datum 3 reveals TextBox4 for the "kg MELE ROSSE" line of the data list.
            MessageBox.Show("testo completato") : TextBox4.Visible = True : Button1.Text = attenzione & vbCrLf & "Copia il dato n.4 " : TextBox4.Focus()

        End If

        If prova = 1 Then
            TextBox1.Text = testo
        End If


    End Sub

    Private Sub TextBox5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox5.TextChanged
        testo = datox
        If salto = 1 Then
            TextBox5.Text = testo
            TextBox6.Focus()
        End If
        testoMio = TextBox5.Text
        numCar = testoMio.Length
        If numCar > testo.Length Then numCar = testo.Length
        nuovaStringa = testo.Substring(0, numCar)
        If TextBox5.Text <> nuovaStringa Then
            MessageBox.Show("errato")
        End If
        ' This is the last copy step: instead of another box, btnnumeri appears to start entering
        ' the numbers.
        If TextBox5.Text = testo Then
            MessageBox.Show("testo completato")
            If prova = 1 Then
                TextBox1.Text = testo
            End If
            Button1.Text = "HAI FINITO DI RICOPIARE I DATI"
            btnnumeri.Visible = True
        End If


    End Sub

    Private Sub TextBox6_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox6.TextChanged
        ' numDato1 is an Integer, so it becomes the string "200" and is checked with the same
        ' prefix rule: "2" and "20" pass, while "21" shows "errato".
        testo = numDato1
        testoMio = TextBox6.Text

        numCar = 0
        numCar = testoMio.Length
        If numCar > testo.Length Then numCar = testo.Length
        nuovaStringa = testo.Substring(0, numCar)

        If TextBox6.Text <> nuovaStringa Then
            MessageBox.Show("errato")
        End If

        ' Completion highlights TextBox7 in coral and moves focus there. All the boxes are already
        ' visible, so the colour and focus only suggest the order.
        If TextBox6.Text = testo Then

            MessageBox.Show("testo completato")
            Button1.Text = "Scrivi il numero del secondo dato "
            TextBox7.BackColor = Color.Coral
            TextBox7.Focus()

        End If

    End Sub

    ''' <summary>
    ''' Shows all ten boxes at once, hides Button1 and starts the number phase in TextBox6; the copy
    ''' boxes stay visible with their finished text.
    ''' </summary>
    Private Sub btnnumeri_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnnumeri.Click

        TextBox1.Visible = True
        TextBox2.Visible = True
        TextBox3.Visible = True
        TextBox4.Visible = True
        TextBox5.Visible = True
        TextBox6.Visible = True
        TextBox7.Visible = True
        TextBox8.Visible = True
        TextBox9.Visible = True
        TextBox10.Visible = True
        Button1.Visible = False
        btnnumeri.Text = "scrivi il numero nella casella"


        TextBox6.BackColor = Color.Coral
        TextBox6.Focus()

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

    End Sub

    Private Sub TextBox7_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox7.TextChanged
        ' This becomes "6", so a single correct keystroke completes the step.
        testo = numDato2
        testoMio = TextBox7.Text

        numCar = 0
        numCar = testoMio.Length
        If numCar > testo.Length Then numCar = testo.Length
        nuovaStringa = testo.Substring(0, numCar)

        If TextBox7.Text <> nuovaStringa Then
            MessageBox.Show("errato")
        End If

        If TextBox7.Text = testo Then

            MessageBox.Show("testo completato")
            Button1.Text = "Scrivi il numero del terzo dato "
            TextBox8.BackColor = Color.Coral
            TextBox8.Focus()

        End If

    End Sub

    Private Sub TextBox8_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox8.TextChanged
        ' This becomes "46"; typing "4" passes the prefix check and "46" completes it.
        testo = numDato3
        testoMio = TextBox8.Text

        numCar = 0
        numCar = testoMio.Length
        If numCar > testo.Length Then numCar = testo.Length
        nuovaStringa = testo.Substring(0, numCar)

        If TextBox8.Text <> nuovaStringa Then
            MessageBox.Show("errato")
        End If

        If TextBox8.Text = testo Then

            MessageBox.Show("testo completato")

            ' After the last known number, TextBox9 is marked azure rather than coral, and
            ' btnAttenzione appears to say that this value is unknown and must be written as y.
            Button1.Text = "ATTENZIONE: NON ABBIAMO ALTRI NUMERI NOTI  "
            TextBox9.BackColor = Color.Azure
            TextBox9.Focus()
            btnAttenzione.Visible = True
            btnAttenzione.Text = " Questo numero" & vbCrLf & "è ancora da trovare." & vbCrLf & "Devi scrivere y"


        End If

    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        ' Uses the same prefix check as the other copy boxes, against "kg MELE VERDI", but a
        ' mismatch is repaired instead of only reported.
        testo = dato1
        If salto = 1 Then
            TextBox1.Text = testo
        End If
        testoMio = TextBox1.Text
        numCar = testoMio.Length
        If numCar > testo.Length Then numCar = testo.Length

        nuovaStringa = testo.Substring(0, numCar)

        If TextBox1.Text <> nuovaStringa Then
            MessageBox.Show("errato")
            ' Writing Text here raises TextChanged again; the nested pass sees a correct prefix,
            ' so the pupil's wrong character is replaced by the right one before the next message.
            ' When that prefix is the whole datum, the nested pass completes the step, so this
            ' pass does not. This is the only box that undoes the mistake; the others only warn.
            TextBox1.Text = nuovaStringa
            ' Setting Text puts the caret at the start; the pupil goes on typing at the end.
            TextBox1.SelectionStart = TextBox1.Text.Length
            MessageBox.Show("Continua, ho corretto l'errore")
        ElseIf TextBox1.Text = testo Then
            ' Hides TextBox3 while revealing TextBox2, so only the next copy box is newly offered.
            MessageBox.Show("testo completato") : TextBox3.Visible = False : TextBox2.Visible = True : TextBox2.Focus()
            Button1.Text = attenzione & vbCrLf & "Copia il dato n.2 "

        End If


    End Sub

    Private Sub TextBox10_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox10.TextChanged
        testo = numdatox

        ' The whole text is compared, not a prefix: any text other than "x" shows "errato",
        ' including a box emptied by a deletion.
        If TextBox10.Text <> testo Then
            MessageBox.Show("errato")

        End If
        If TextBox10.Text = testo Then
            ' Completing the final letter hides the instruction and helper buttons and leaves
            ' btnRagionamento as the way forward.
            MessageBox.Show("testo completato") : Button1.Visible = False : btnAttenzione.Visible = False : btnnumeri.Visible = False : btnRagionamento.Visible = True
        End If

    End Sub

    Private Sub TextBox9_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox9.TextChanged
        testo = numdatoy
        testoMio = TextBox9.Text

        ' Uses the same whole-text rule as TextBox10, with "y" as the target.
        If TextBox9.Text <> testo Then
            MessageBox.Show("errato")

        End If
        If TextBox9.Text = testo Then
            MessageBox.Show("testo completato")
            TextBox10.BackColor = Color.Azure
            TextBox10.Focus()
            Button1.Visible = False
            ' btnAttenzione stays visible, and its text now points the pupil to x for TextBox10.
            btnAttenzione.Text = " Anche questo numero" & vbCrLf & "è ancora da trovare." & vbCrLf & "Devi scrivere x"

        End If


    End Sub


    Private Sub btnRagionamento_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRagionamento.Click


        ' Show opens RAGIONAMENTO without closing this form or waiting for the new one.
        RAGIONAMENTO.Show()

    End Sub



End Class
