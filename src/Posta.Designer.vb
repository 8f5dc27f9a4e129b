<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Posta
    Inherits System.Windows.Forms.Form

    'Form sovrascrive il metodo Dispose per pulire l'elenco dei componenti.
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Posta))
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Label_Argomenti = New System.Windows.Forms.Label()
        Me.Label_Info1 = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.TextBox_Email = New System.Windows.Forms.TextBox()
        Me.TextBox_posta = New System.Windows.Forms.TextBox()
        Me.TextBox_Password = New System.Windows.Forms.TextBox()
        Me.TextBox_SMTP = New System.Windows.Forms.TextBox()
        Me.TextBox_SMTP_Porta = New System.Windows.Forms.TextBox()
        Me.Button_OK_Posta = New System.Windows.Forms.Button()
        Me.Button_InviaTest = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TextBox_Messaggio = New System.Windows.Forms.TextBox()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape4 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape3 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape2 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Button_ApriCartella = New System.Windows.Forms.Button()
        Me.Label8 = New System.Windows.Forms.Label()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.DarkRed
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.ForeColor = System.Drawing.Color.White
        Me.Button3.Location = New System.Drawing.Point(558, 543)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(89, 27)
        Me.Button3.TabIndex = 15
        Me.Button3.Text = "Scrivania"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Label_Argomenti
        '
        Me.Label_Argomenti.AutoSize = True
        Me.Label_Argomenti.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Argomenti.ForeColor = System.Drawing.Color.DarkRed
        Me.Label_Argomenti.Location = New System.Drawing.Point(12, 9)
        Me.Label_Argomenti.Name = "Label_Argomenti"
        Me.Label_Argomenti.Size = New System.Drawing.Size(613, 32)
        Me.Label_Argomenti.TabIndex = 16
        Me.Label_Argomenti.Text = "CARICA IL FILE CONTENENTE LA LISTA DEGLI INDIRIZZI DEI DESTINATARI (max 500)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) &
    Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label_Info1
        '
        Me.Label_Info1.AutoSize = True
        Me.Label_Info1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Info1.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label_Info1.Location = New System.Drawing.Point(409, 90)
        Me.Label_Info1.Name = "Label_Info1"
        Me.Label_Info1.Size = New System.Drawing.Size(80, 16)
        Me.Label_Info1.TabIndex = 22
        Me.Label_Info1.Text = ">>>>>>>>>"
        Me.Label_Info1.Visible = False
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(263, 78)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(131, 37)
        Me.Button2.TabIndex = 21
        Me.Button2.Text = "Carica il file selezionato"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(199, 78)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(49, 35)
        Me.Button1.TabIndex = 20
        Me.Button1.Text = "Cerca"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(15, 86)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(178, 20)
        Me.TextBox1.TabIndex = 19
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'TextBox_Email
        '
        Me.TextBox_Email.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Email.ForeColor = System.Drawing.Color.MediumBlue
        Me.TextBox_Email.Location = New System.Drawing.Point(12, 119)
        Me.TextBox_Email.Multiline = True
        Me.TextBox_Email.Name = "TextBox_Email"
        Me.TextBox_Email.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox_Email.Size = New System.Drawing.Size(477, 133)
        Me.TextBox_Email.TabIndex = 23
        '
        'TextBox_posta
        '
        Me.TextBox_posta.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_posta.ForeColor = System.Drawing.Color.DarkBlue
        Me.TextBox_posta.Location = New System.Drawing.Point(17, 332)
        Me.TextBox_posta.Name = "TextBox_posta"
        Me.TextBox_posta.Size = New System.Drawing.Size(180, 20)
        Me.TextBox_posta.TabIndex = 26
        '
        'TextBox_Password
        '
        Me.TextBox_Password.ForeColor = System.Drawing.Color.DarkBlue
        Me.TextBox_Password.Location = New System.Drawing.Point(203, 332)
        Me.TextBox_Password.Name = "TextBox_Password"
        Me.TextBox_Password.Size = New System.Drawing.Size(180, 20)
        Me.TextBox_Password.TabIndex = 27
        Me.TextBox_Password.UseSystemPasswordChar = True
        '
        'TextBox_SMTP
        '
        Me.TextBox_SMTP.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_SMTP.ForeColor = System.Drawing.Color.DarkBlue
        Me.TextBox_SMTP.Location = New System.Drawing.Point(15, 385)
        Me.TextBox_SMTP.Name = "TextBox_SMTP"
        Me.TextBox_SMTP.Size = New System.Drawing.Size(186, 21)
        Me.TextBox_SMTP.TabIndex = 29
        '
        'TextBox_SMTP_Porta
        '
        Me.TextBox_SMTP_Porta.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_SMTP_Porta.ForeColor = System.Drawing.Color.DarkBlue
        Me.TextBox_SMTP_Porta.Location = New System.Drawing.Point(219, 385)
        Me.TextBox_SMTP_Porta.Name = "TextBox_SMTP_Porta"
        Me.TextBox_SMTP_Porta.Size = New System.Drawing.Size(43, 21)
        Me.TextBox_SMTP_Porta.TabIndex = 31
        Me.TextBox_SMTP_Porta.Text = "587"
        '
        'Button_OK_Posta
        '
        Me.Button_OK_Posta.Location = New System.Drawing.Point(342, 421)
        Me.Button_OK_Posta.Name = "Button_OK_Posta"
        Me.Button_OK_Posta.Size = New System.Drawing.Size(85, 44)
        Me.Button_OK_Posta.TabIndex = 32
        Me.Button_OK_Posta.Text = "INSERISCI"
        Me.Button_OK_Posta.UseVisualStyleBackColor = True
        '
        'Button_InviaTest
        '
        Me.Button_InviaTest.BackColor = System.Drawing.Color.DarkRed
        Me.Button_InviaTest.Enabled = False
        Me.Button_InviaTest.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_InviaTest.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Button_InviaTest.Location = New System.Drawing.Point(501, 348)
        Me.Button_InviaTest.Name = "Button_InviaTest"
        Me.Button_InviaTest.Size = New System.Drawing.Size(137, 58)
        Me.Button_InviaTest.TabIndex = 33
        Me.Button_InviaTest.Text = "Invia i Test" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "per E-Mail"
        Me.Button_InviaTest.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.DarkRed
        Me.Label1.Location = New System.Drawing.Point(12, 282)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(212, 15)
        Me.Label1.TabIndex = 34
        Me.Label1.Text = "INSERISCI DATI DEL MITTENTE"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(14, 367)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(37, 13)
        Me.Label2.TabIndex = 35
        Me.Label2.Text = "SMTP"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(217, 367)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(32, 13)
        Me.Label3.TabIndex = 36
        Me.Label3.Text = "Porta"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(14, 316)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(76, 13)
        Me.Label4.TabIndex = 37
        Me.Label4.Text = "Indirizzo E-mail"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(200, 316)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(53, 13)
        Me.Label5.TabIndex = 38
        Me.Label5.Text = "Password"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(14, 421)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(104, 13)
        Me.Label6.TabIndex = 39
        Me.Label6.Text = "Testo del messaggio"
        '
        'TextBox_Messaggio
        '
        Me.TextBox_Messaggio.ForeColor = System.Drawing.Color.DarkBlue
        Me.TextBox_Messaggio.Location = New System.Drawing.Point(15, 437)
        Me.TextBox_Messaggio.Multiline = True
        Me.TextBox_Messaggio.Name = "TextBox_Messaggio"
        Me.TextBox_Messaggio.Size = New System.Drawing.Size(307, 54)
        Me.TextBox_Messaggio.TabIndex = 40
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape4, Me.LineShape3, Me.LineShape2, Me.LineShape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(650, 578)
        Me.ShapeContainer1.TabIndex = 41
        Me.ShapeContainer1.TabStop = False
        '
        'LineShape4
        '
        Me.LineShape4.BorderColor = System.Drawing.Color.DarkRed
        Me.LineShape4.BorderWidth = 4
        Me.LineShape4.Name = "LineShape4"
        Me.LineShape4.X1 = 452
        Me.LineShape4.X2 = 495
        Me.LineShape4.Y1 = 380
        Me.LineShape4.Y2 = 380
        '
        'LineShape3
        '
        Me.LineShape3.BorderColor = System.Drawing.Color.DarkRed
        Me.LineShape3.BorderWidth = 4
        Me.LineShape3.Name = "LineShape3"
        Me.LineShape3.X1 = 12
        Me.LineShape3.X2 = 452
        Me.LineShape3.Y1 = 499
        Me.LineShape3.Y2 = 499
        '
        'LineShape2
        '
        Me.LineShape2.BorderColor = System.Drawing.Color.DarkRed
        Me.LineShape2.BorderWidth = 4
        Me.LineShape2.Name = "LineShape2"
        Me.LineShape2.X1 = 452
        Me.LineShape2.X2 = 451
        Me.LineShape2.Y1 = 290
        Me.LineShape2.Y2 = 500
        '
        'LineShape1
        '
        Me.LineShape1.BorderColor = System.Drawing.Color.DarkRed
        Me.LineShape1.BorderWidth = 4
        Me.LineShape1.Name = "LineShape1"
        Me.LineShape1.X1 = 229
        Me.LineShape1.X2 = 452
        Me.LineShape1.Y1 = 292
        Me.LineShape1.Y2 = 292
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.ForeColor = System.Drawing.Color.DarkRed
        Me.Label7.Location = New System.Drawing.Point(11, 521)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(383, 26)
        Me.Label7.TabIndex = 42
        Me.Label7.Text = "PRIMA DI INVIARE I TEST VERIFICA CHE IL NR. DI DOMANDE PRESENTI  " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
    "NELLA CARTELLA  C:\TEST SIA >= AL NR. DI INDIRIZZI E-MAIL CARICATI"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.SydaRio
        Me.PictureBox1.Location = New System.Drawing.Point(540, 155)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(84, 65)
        Me.PictureBox1.TabIndex = 25
        Me.PictureBox1.TabStop = False
        '
        'Button_ApriCartella
        '
        Me.Button_ApriCartella.Location = New System.Drawing.Point(400, 511)
        Me.Button_ApriCartella.Name = "Button_ApriCartella"
        Me.Button_ApriCartella.Size = New System.Drawing.Size(74, 42)
        Me.Button_ApriCartella.TabIndex = 43
        Me.Button_ApriCartella.Text = " Apri Cartella" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "TEST" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Button_ApriCartella.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.ForeColor = System.Drawing.Color.DarkRed
        Me.Label8.Location = New System.Drawing.Point(14, 32)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(610, 26)
        Me.Label8.TabIndex = 44
        Me.Label8.Text = resources.GetString("Label8.Text")
        '
        'Posta
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Moccasin
        Me.ClientSize = New System.Drawing.Size(650, 578)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Button_ApriCartella)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.TextBox_Messaggio)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button_InviaTest)
        Me.Controls.Add(Me.Button_OK_Posta)
        Me.Controls.Add(Me.TextBox_SMTP_Porta)
        Me.Controls.Add(Me.TextBox_SMTP)
        Me.Controls.Add(Me.TextBox_Password)
        Me.Controls.Add(Me.TextBox_posta)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.TextBox_Email)
        Me.Controls.Add(Me.Label_Info1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Label_Argomenti)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Posta"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Posta"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Label_Argomenti As System.Windows.Forms.Label
    Friend WithEvents Label_Info1 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents TextBox_Email As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents TextBox_posta As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Password As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_SMTP As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_SMTP_Porta As System.Windows.Forms.TextBox
    Friend WithEvents Button_OK_Posta As System.Windows.Forms.Button
    Friend WithEvents Button_InviaTest As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TextBox_Messaggio As System.Windows.Forms.TextBox
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents LineShape2 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape1 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape3 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Button_ApriCartella As System.Windows.Forms.Button
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents LineShape4 As Microsoft.VisualBasic.PowerPacks.LineShape
End Class
