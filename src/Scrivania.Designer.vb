<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Scrivania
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
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Scrivania))
        Me.Button_Argomenti = New System.Windows.Forms.Button()
        Me.Button_Domande = New System.Windows.Forms.Button()
        Me.Button_Elaborazione = New System.Windows.Forms.Button()
        Me.Button_Info = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label_Intestazione = New System.Windows.Forms.Label()
        Me.Button_Esci = New System.Windows.Forms.Button()
        Me.Button_Posta = New System.Windows.Forms.Button()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Button_Argomenti
        '
        Me.Button_Argomenti.BackColor = System.Drawing.Color.DarkRed
        Me.Button_Argomenti.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Argomenti.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button_Argomenti.Location = New System.Drawing.Point(189, 58)
        Me.Button_Argomenti.Name = "Button_Argomenti"
        Me.Button_Argomenti.Size = New System.Drawing.Size(131, 68)
        Me.Button_Argomenti.TabIndex = 0
        Me.Button_Argomenti.Text = "Inserisci Argomenti"
        Me.Button_Argomenti.UseVisualStyleBackColor = False
        '
        'Button_Domande
        '
        Me.Button_Domande.BackColor = System.Drawing.Color.DarkRed
        Me.Button_Domande.Enabled = False
        Me.Button_Domande.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Domande.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button_Domande.Location = New System.Drawing.Point(23, 137)
        Me.Button_Domande.Name = "Button_Domande"
        Me.Button_Domande.Size = New System.Drawing.Size(131, 68)
        Me.Button_Domande.TabIndex = 1
        Me.Button_Domande.Text = "Inserisci Domande"
        Me.Button_Domande.UseVisualStyleBackColor = False
        '
        'Button_Elaborazione
        '
        Me.Button_Elaborazione.BackColor = System.Drawing.Color.DarkRed
        Me.Button_Elaborazione.Enabled = False
        Me.Button_Elaborazione.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Elaborazione.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button_Elaborazione.Location = New System.Drawing.Point(23, 227)
        Me.Button_Elaborazione.Name = "Button_Elaborazione"
        Me.Button_Elaborazione.Size = New System.Drawing.Size(131, 65)
        Me.Button_Elaborazione.TabIndex = 2
        Me.Button_Elaborazione.Text = "Imposta l'Elaborazione" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "e  Produci i Test"
        Me.Button_Elaborazione.UseVisualStyleBackColor = False
        '
        'Button_Info
        '
        Me.Button_Info.BackColor = System.Drawing.Color.DarkRed
        Me.Button_Info.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Info.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button_Info.Location = New System.Drawing.Point(23, 58)
        Me.Button_Info.Name = "Button_Info"
        Me.Button_Info.Size = New System.Drawing.Size(131, 68)
        Me.Button_Info.TabIndex = 4
        Me.Button_Info.Text = "GUIDA"
        Me.Button_Info.UseVisualStyleBackColor = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.SydaRio
        Me.PictureBox1.Location = New System.Drawing.Point(215, 144)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(87, 61)
        Me.PictureBox1.TabIndex = 5
        Me.PictureBox1.TabStop = False
        '
        'Label_Intestazione
        '
        Me.Label_Intestazione.AutoSize = True
        Me.Label_Intestazione.BackColor = System.Drawing.Color.Transparent
        Me.Label_Intestazione.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Intestazione.ForeColor = System.Drawing.Color.DarkRed
        Me.Label_Intestazione.Location = New System.Drawing.Point(19, 9)
        Me.Label_Intestazione.Name = "Label_Intestazione"
        Me.Label_Intestazione.Size = New System.Drawing.Size(518, 46)
        Me.Label_Intestazione.TabIndex = 6
        Me.Label_Intestazione.Text = "SOFTWARE PER L'ELABORAZIONE DI TEST A RISPOSTA MULTIPLA" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "       " & _
            "                                                                          " & _
            "                              Release 3.0"
        '
        'Button_Esci
        '
        Me.Button_Esci.BackColor = System.Drawing.Color.DarkRed
        Me.Button_Esci.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Esci.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Button_Esci.Location = New System.Drawing.Point(462, 264)
        Me.Button_Esci.Name = "Button_Esci"
        Me.Button_Esci.Size = New System.Drawing.Size(75, 28)
        Me.Button_Esci.TabIndex = 7
        Me.Button_Esci.Text = "ESCI"
        Me.Button_Esci.UseVisualStyleBackColor = False
        '
        'Button_Posta
        '
        Me.Button_Posta.BackColor = System.Drawing.Color.DarkRed
        Me.Button_Posta.Enabled = False
        Me.Button_Posta.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Posta.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Button_Posta.Location = New System.Drawing.Point(197, 226)
        Me.Button_Posta.Name = "Button_Posta"
        Me.Button_Posta.Size = New System.Drawing.Size(123, 68)
        Me.Button_Posta.TabIndex = 8
        Me.Button_Posta.Text = "Invia i Test" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "per E-Mail"
        Me.Button_Posta.UseVisualStyleBackColor = False
        '
        'Scrivania
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.Test_sfondo1
        Me.ClientSize = New System.Drawing.Size(544, 304)
        Me.Controls.Add(Me.Button_Posta)
        Me.Controls.Add(Me.Button_Esci)
        Me.Controls.Add(Me.Label_Intestazione)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Button_Info)
        Me.Controls.Add(Me.Button_Elaborazione)
        Me.Controls.Add(Me.Button_Domande)
        Me.Controls.Add(Me.Button_Argomenti)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(10, 10)
        Me.Name = "Scrivania"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Tag = ""
        Me.Text = "Scrivania"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button_Argomenti As System.Windows.Forms.Button
    Friend WithEvents Button_Domande As System.Windows.Forms.Button
    Friend WithEvents Button_Elaborazione As System.Windows.Forms.Button
    Friend WithEvents Button_Info As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label_Intestazione As System.Windows.Forms.Label
    Friend WithEvents Button_Esci As System.Windows.Forms.Button
    Friend WithEvents Button_Posta As System.Windows.Forms.Button
End Class
