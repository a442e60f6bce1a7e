<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RAGIONAMENTO
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.lblRagionamento = New System.Windows.Forms.Label()
        Me.lblDatox = New System.Windows.Forms.Label()
        Me.LblDatoy = New System.Windows.Forms.Label()
        Me.LblDato1 = New System.Windows.Forms.Label()
        Me.LblDato2 = New System.Windows.Forms.Label()
        Me.LblDatoy2 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.LblDato3 = New System.Windows.Forms.Label()
        Me.BtnDomande = New System.Windows.Forms.Button()
        Me.LblDomanda = New System.Windows.Forms.Label()
        Me.lblAddUno = New System.Windows.Forms.Label()
        Me.lblAddDue = New System.Windows.Forms.Label()
        Me.LblCorrezione = New System.Windows.Forms.Label()
        Me.LBLcOMMENTO = New System.Windows.Forms.Label()
        Me.lblAdd2bis = New System.Windows.Forms.Label()
        Me.btnEsco = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(78, 52)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(66, 24)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Label1"
        Me.Label1.Visible = False
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(570, 18)
        Me.Button1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(117, 82)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "AVANTI"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'lblRagionamento
        '
        Me.lblRagionamento.AutoSize = True
        Me.lblRagionamento.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblRagionamento.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRagionamento.Location = New System.Drawing.Point(914, 33)
        Me.lblRagionamento.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblRagionamento.Name = "lblRagionamento"
        Me.lblRagionamento.Size = New System.Drawing.Size(88, 25)
        Me.lblRagionamento.TabIndex = 2
        Me.lblRagionamento.Text = "CLICCA"
        Me.lblRagionamento.Visible = False
        '
        'lblDatox
        '
        Me.lblDatox.AutoSize = True
        Me.lblDatox.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDatox.Location = New System.Drawing.Point(960, 177)
        Me.lblDatox.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblDatox.Name = "lblDatox"
        Me.lblDatox.Size = New System.Drawing.Size(100, 25)
        Me.lblDatox.TabIndex = 3
        Me.lblDatox.Text = "CLICCA2"
        Me.lblDatox.Visible = False
        '
        'LblDatoy
        '
        Me.LblDatoy.AutoSize = True
        Me.LblDatoy.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDatoy.Location = New System.Drawing.Point(960, 234)
        Me.LblDatoy.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LblDatoy.Name = "LblDatoy"
        Me.LblDatoy.Size = New System.Drawing.Size(100, 25)
        Me.LblDatoy.TabIndex = 4
        Me.LblDatoy.Text = "CLICCA3"
        Me.LblDatoy.Visible = False
        '
        'LblDato1
        '
        Me.LblDato1.AutoSize = True
        Me.LblDato1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDato1.Location = New System.Drawing.Point(960, 292)
        Me.LblDato1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LblDato1.Name = "LblDato1"
        Me.LblDato1.Size = New System.Drawing.Size(100, 25)
        Me.LblDato1.TabIndex = 5
        Me.LblDato1.Text = "CLICCA4"
        Me.LblDato1.Visible = False
        '
        'LblDato2
        '
        Me.LblDato2.AutoSize = True
        Me.LblDato2.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDato2.Location = New System.Drawing.Point(965, 479)
        Me.LblDato2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LblDato2.Name = "LblDato2"
        Me.LblDato2.Size = New System.Drawing.Size(100, 25)
        Me.LblDato2.TabIndex = 8
        Me.LblDato2.Text = "CLICCA7"
        Me.LblDato2.Visible = False
        '
        'LblDatoy2
        '
        Me.LblDatoy2.AutoSize = True
        Me.LblDatoy2.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDatoy2.Location = New System.Drawing.Point(965, 420)
        Me.LblDatoy2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LblDatoy2.Name = "LblDatoy2"
        Me.LblDatoy2.Size = New System.Drawing.Size(100, 25)
        Me.LblDatoy2.TabIndex = 7
        Me.LblDatoy2.Text = "CLICCA6"
        Me.LblDatoy2.Visible = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.White
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(977, 346)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(76, 20)
        Me.Label5.TabIndex = 6
        Me.Label5.Text = "CLICCA5"
        Me.Label5.Visible = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.White
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(960, 111)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(76, 20)
        Me.Label6.TabIndex = 9
        Me.Label6.Text = "CLICCA1"
        Me.Label6.Visible = False
        '
        'LblDato3
        '
        Me.LblDato3.AutoSize = True
        Me.LblDato3.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDato3.Location = New System.Drawing.Point(965, 556)
        Me.LblDato3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LblDato3.Name = "LblDato3"
        Me.LblDato3.Size = New System.Drawing.Size(100, 25)
        Me.LblDato3.TabIndex = 10
        Me.LblDato3.Text = "CLICCA8"
        Me.LblDato3.Visible = False
        '
        'BtnDomande
        '
        Me.BtnDomande.Location = New System.Drawing.Point(496, 178)
        Me.BtnDomande.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.BtnDomande.Name = "BtnDomande"
        Me.BtnDomande.Size = New System.Drawing.Size(357, 157)
        Me.BtnDomande.TabIndex = 11
        Me.BtnDomande.Text = " CI SONO DELLE DOMANDE" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                       " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            " & _
            "        PER TE" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                  CLICCAMI"
        Me.BtnDomande.UseVisualStyleBackColor = True
        Me.BtnDomande.Visible = False
        '
        'LblDomanda
        '
        Me.LblDomanda.AutoSize = True
        Me.LblDomanda.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LblDomanda.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDomanda.Location = New System.Drawing.Point(290, 95)
        Me.LblDomanda.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LblDomanda.Name = "LblDomanda"
        Me.LblDomanda.Size = New System.Drawing.Size(90, 24)
        Me.LblDomanda.TabIndex = 13
        Me.LblDomanda.Text = "domanda"
        Me.LblDomanda.Visible = False
        '
        'lblAddUno
        '
        Me.lblAddUno.AutoSize = True
        Me.lblAddUno.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lblAddUno.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAddUno.Location = New System.Drawing.Point(773, 234)
        Me.lblAddUno.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblAddUno.Name = "lblAddUno"
        Me.lblAddUno.Size = New System.Drawing.Size(59, 20)
        Me.lblAddUno.TabIndex = 14
        Me.lblAddUno.Text = "op1rag"
        Me.lblAddUno.Visible = False
        '
        'lblAddDue
        '
        Me.lblAddDue.AutoSize = True
        Me.lblAddDue.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lblAddDue.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAddDue.Location = New System.Drawing.Point(962, 829)
        Me.lblAddDue.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblAddDue.Name = "lblAddDue"
        Me.lblAddDue.Size = New System.Drawing.Size(57, 20)
        Me.lblAddDue.TabIndex = 15
        Me.lblAddDue.Text = "Label2"
        Me.lblAddDue.Visible = False
        '
        'LblCorrezione
        '
        Me.LblCorrezione.AutoSize = True
        Me.LblCorrezione.BackColor = System.Drawing.Color.Snow
        Me.LblCorrezione.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCorrezione.Location = New System.Drawing.Point(50, 253)
        Me.LblCorrezione.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LblCorrezione.Name = "LblCorrezione"
        Me.LblCorrezione.Size = New System.Drawing.Size(100, 24)
        Me.LblCorrezione.TabIndex = 16
        Me.LblCorrezione.Text = "correzione"
        Me.LblCorrezione.Visible = False
        '
        'LBLcOMMENTO
        '
        Me.LBLcOMMENTO.AutoSize = True
        Me.LBLcOMMENTO.BackColor = System.Drawing.Color.LemonChiffon
        Me.LBLcOMMENTO.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBLcOMMENTO.Location = New System.Drawing.Point(49, 327)
        Me.LBLcOMMENTO.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LBLcOMMENTO.Name = "LBLcOMMENTO"
        Me.LBLcOMMENTO.Size = New System.Drawing.Size(137, 25)
        Me.LBLcOMMENTO.TabIndex = 17
        Me.LBLcOMMENTO.Text = "COMMENTO"
        Me.LBLcOMMENTO.Visible = False
        '
        'lblAdd2bis
        '
        Me.lblAdd2bis.AutoSize = True
        Me.lblAdd2bis.BackColor = System.Drawing.Color.White
        Me.lblAdd2bis.Location = New System.Drawing.Point(777, 429)
        Me.lblAdd2bis.Name = "lblAdd2bis"
        Me.lblAdd2bis.Size = New System.Drawing.Size(59, 20)
        Me.lblAdd2bis.TabIndex = 18
        Me.lblAdd2bis.Text = "op2rg2"
        Me.lblAdd2bis.Visible = False
        '
        'btnEsco
        '
        Me.btnEsco.Location = New System.Drawing.Point(521, 473)
        Me.btnEsco.Name = "btnEsco"
        Me.btnEsco.Size = New System.Drawing.Size(203, 43)
        Me.btnEsco.TabIndex = 19
        Me.btnEsco.Text = "ESCO"
        Me.btnEsco.UseVisualStyleBackColor = True
        Me.btnEsco.Visible = False
        '
        'RAGIONAMENTO
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Lime
        Me.ClientSize = New System.Drawing.Size(1276, 774)
        Me.Controls.Add(Me.btnEsco)
        Me.Controls.Add(Me.lblAdd2bis)
        Me.Controls.Add(Me.LBLcOMMENTO)
        Me.Controls.Add(Me.LblCorrezione)
        Me.Controls.Add(Me.lblAddDue)
        Me.Controls.Add(Me.lblAddUno)
        Me.Controls.Add(Me.LblDomanda)
        Me.Controls.Add(Me.BtnDomande)
        Me.Controls.Add(Me.LblDato3)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.LblDato2)
        Me.Controls.Add(Me.LblDatoy2)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.LblDato1)
        Me.Controls.Add(Me.LblDatoy)
        Me.Controls.Add(Me.lblDatox)
        Me.Controls.Add(Me.lblRagionamento)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Name = "RAGIONAMENTO"
        Me.Text = "RAGIONAMENTO RISOLUTIVO"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents lblRagionamento As System.Windows.Forms.Label
    Friend WithEvents lblDatox As System.Windows.Forms.Label
    Friend WithEvents LblDatoy As System.Windows.Forms.Label
    Friend WithEvents LblDato1 As System.Windows.Forms.Label
    Friend WithEvents LblDato2 As System.Windows.Forms.Label
    Friend WithEvents LblDatoy2 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents LblDato3 As System.Windows.Forms.Label
    Friend WithEvents BtnDomande As System.Windows.Forms.Button
    Friend WithEvents LblDomanda As System.Windows.Forms.Label
    Friend WithEvents lblAddUno As System.Windows.Forms.Label
    Friend WithEvents lblAddDue As System.Windows.Forms.Label
    Friend WithEvents LblCorrezione As System.Windows.Forms.Label
    Friend WithEvents LBLcOMMENTO As System.Windows.Forms.Label
    Friend WithEvents lblAdd2bis As System.Windows.Forms.Label
    Friend WithEvents btnEsco As System.Windows.Forms.Button
End Class
