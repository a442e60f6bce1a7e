<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.BtnAvvio = New System.Windows.Forms.Button()
        Me.LbltESTO = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.btnContinua = New System.Windows.Forms.Button()
        Me.BtnCopiatesto = New System.Windows.Forms.Button()
        Me.LblErrore = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'BtnAvvio
        '
        Me.BtnAvvio.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnAvvio.Location = New System.Drawing.Point(339, 303)
        Me.BtnAvvio.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.BtnAvvio.Name = "BtnAvvio"
        Me.BtnAvvio.Size = New System.Drawing.Size(339, 80)
        Me.BtnAvvio.TabIndex = 0
        Me.BtnAvvio.Text = "CLICCA PER INIZIARE"
        Me.BtnAvvio.UseVisualStyleBackColor = True
        '
        'LbltESTO
        '
        Me.LbltESTO.AutoSize = True
        Me.LbltESTO.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbltESTO.Location = New System.Drawing.Point(138, 45)
        Me.LbltESTO.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LbltESTO.Name = "LbltESTO"
        Me.LbltESTO.Size = New System.Drawing.Size(82, 25)
        Me.LbltESTO.TabIndex = 1
        Me.LbltESTO.Text = "TESTO"
        Me.LbltESTO.Visible = False
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.Yellow
        Me.TextBox1.Location = New System.Drawing.Point(56, 203)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(704, 102)
        Me.TextBox1.TabIndex = 2
        '
        'btnContinua
        '
        Me.btnContinua.Location = New System.Drawing.Point(239, 396)
        Me.btnContinua.Name = "btnContinua"
        Me.btnContinua.Size = New System.Drawing.Size(89, 38)
        Me.btnContinua.TabIndex = 3
        Me.btnContinua.Text = "continua"
        Me.btnContinua.UseVisualStyleBackColor = True
        Me.btnContinua.Visible = False
        '
        'BtnCopiatesto
        '
        Me.BtnCopiatesto.Location = New System.Drawing.Point(187, 134)
        Me.BtnCopiatesto.Name = "BtnCopiatesto"
        Me.BtnCopiatesto.Size = New System.Drawing.Size(402, 35)
        Me.BtnCopiatesto.TabIndex = 4
        Me.BtnCopiatesto.Text = "Copia il testo del problema"
        Me.BtnCopiatesto.UseVisualStyleBackColor = True
        Me.BtnCopiatesto.Visible = False
        '
        'LblErrore
        '
        Me.LblErrore.AutoSize = True
        Me.LblErrore.BackColor = System.Drawing.Color.Red
        Me.LblErrore.Location = New System.Drawing.Point(59, 337)
        Me.LblErrore.Name = "LblErrore"
        Me.LblErrore.Size = New System.Drawing.Size(51, 20)
        Me.LblErrore.TabIndex = 5
        Me.LblErrore.Text = "errore"
        Me.LblErrore.Visible = False
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(916, 583)
        Me.Controls.Add(Me.LblErrore)
        Me.Controls.Add(Me.BtnCopiatesto)
        Me.Controls.Add(Me.btnContinua)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.LbltESTO)
        Me.Controls.Add(Me.BtnAvvio)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Name = "Form1"
        Me.Text = "Form1"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BtnAvvio As System.Windows.Forms.Button
    Friend WithEvents LbltESTO As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents btnContinua As System.Windows.Forms.Button
    Friend WithEvents BtnCopiatesto As System.Windows.Forms.Button
    Friend WithEvents LblErrore As System.Windows.Forms.Label

End Class
