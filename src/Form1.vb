''' <summary>
''' Runs a copy exercise on a word problem about apples. The start button shows the two sentences
''' and unlocks TextBox1, and every edit to the box is checked against the start of the joined text.
''' Each edit that does not match shows the error label and a message box, and adds one to errore.
''' When the box holds the whole text exactly, the box and the copy button are hidden and the
''' esamedati form is shown.
''' </summary>
Public Class Form1
    Private frase1 As String = "Giorgio ha 200 kg di mele verdi e 6 casse di mele rosse con"
    Private frase2 As String = "46 kg di mele per cassa. Quanti kg di mele ha?"
    Private dato1 As String = "kg di mele verdi"
    Private numDato1 As Integer = 200
    Private dato2 As String = "casse di mele rosse"
    Private numDato2 As Integer = 6
    Private dato3 As String = "kg di mele / cassa"
    Private numDato3 As Integer = 46
    Private expr As String = "(46x6)+200"
    Private numRisul1 As Integer = 276
    Private risul1 As String = "(46 * 6)"
    Private risul2 As String = "( 46 * 6)+ 200)"
    Private datoy As String = "kg mele rosse"
    Private lavoro As Integer = 0
    Private prova As Integer = 1
    Private datox As String = " kg mele"
    Private testoMio As String
    Private testo As String
   

    'copia da qui 
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    
    Private Sub BtnAvvio_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnAvvio.Click
        ' Clearing prova lets TextChanged check the input instead of emptying the box.
        prova = 0
        If (lavoro = 1) Then
            RAGIONAMENTO.Show()
        End If
        LbltESTO.Visible = True
        BtnCopiatesto.Visible = True
        LbltESTO.Text = frase1 + " " + vbCrLf + frase2
        ' The target uses a single space where the label shows a line break, so the typed copy
        ' must not break the line there.
        testo = frase1 + " " + frase2
        BtnAvvio.Visible = False

    End Sub
    Dim errore As Integer
    Private Sub TextBox1_Resize(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.Resize

    End Sub
    Dim numCar As Integer
    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        If (prova = 1) Then
            ' Before the start button the box is only emptied: testo is still unset, and setting
            ' Text to Nothing would raise TextChanged again without end.
            TextBox1.Text = ""
            Return
        Else
            testoMio = TextBox1.Text
            numCar = testoMio.Length
            ' Math.Min keeps Substring in range when more is typed than testo holds; the extra
            ' length then makes the comparison fail. Typing "Giorgio hx" takes the 10-character
            ' prefix "Giorgio ha", so it counts as an error.
            Dim nuovaStringa As String = testo.Substring(0, Math.Min(numCar, testo.Length))
            If (TextBox1.Text <> nuovaStringa) Then
                LblErrore.Visible = True
                LblErrore.Text = "ERRORE"
                MessageBox.Show("errato")
                errore = errore + 1
            Else
                LblErrore.Visible = False
            End If
            ' Only an exact full match goes on; a correct partial copy waits for more input.
            If (TextBox1.Text <> testo) Then
                Return
            End If
            TextBox1.Visible = False
            BtnCopiatesto.Visible = False
        End If

        ' Reached only from the Else branch, since the first branch returns.
        MessageBox.Show("testo completato")
        esamedati.Show()
        LblErrore.Visible = False

    End Sub

    Private Sub LbltESTO_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LbltESTO.Click

    End Sub
   
    Private Sub BtnCopiatesto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCopiatesto.Click
    End Sub

    Private Sub btnContinua_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnContinua.Click
    End Sub

   
End Class
