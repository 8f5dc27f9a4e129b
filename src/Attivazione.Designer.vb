<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Attivazione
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Attivazione))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label_Codice_Installazione = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Button_Codice = New System.Windows.Forms.Button()
        Me.TextBox_Codice = New System.Windows.Forms.TextBox()
        Me.Button_Trial = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label4 = New System.Windows.Forms.Label()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.DarkRed
        Me.Label1.Location = New System.Drawing.Point(17, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(501, 92)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "             L'uso di questo software prevede una attivazione" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se non si possiede la chia" & _
            "ve di attivazione è possibile comunque" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "adoperare il software  con  tutte le sue funzionalità per 30 giorni"
        Me.Label1.Visible = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Blue
        Me.Label3.Location = New System.Drawing.Point(12, 125)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(154, 13)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "CODICE INSTALLAZIONE"
        '
        'Label_Codice_Installazione
        '
        Me.Label_Codice_Installazione.AutoSize = True
        Me.Label_Codice_Installazione.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Codice_Installazione.ForeColor = System.Drawing.Color.DarkRed
        Me.Label_Codice_Installazione.Location = New System.Drawing.Point(40, 148)
        Me.Label_Codice_Installazione.Name = "Label_Codice_Installazione"
        Me.Label_Codice_Installazione.Size = New System.Drawing.Size(73, 16)
        Me.Label_Codice_Installazione.TabIndex = 8
        Me.Label_Codice_Installazione.Text = "Anomalia"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Blue
        Me.Label2.Location = New System.Drawing.Point(18, 189)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(138, 13)
        Me.Label2.TabIndex = 11
        Me.Label2.Text = "CHIAVE ATTIVAZIONE"
        Me.Label2.Visible = False
        '
        'Button_Codice
        '
        Me.Button_Codice.Location = New System.Drawing.Point(51, 231)
        Me.Button_Codice.Name = "Button_Codice"
        Me.Button_Codice.Size = New System.Drawing.Size(62, 23)
        Me.Button_Codice.TabIndex = 10
        Me.Button_Codice.Text = "OK"
        Me.Button_Codice.UseVisualStyleBackColor = True
        Me.Button_Codice.Visible = False
        '
        'TextBox_Codice
        '
        Me.TextBox_Codice.Location = New System.Drawing.Point(12, 205)
        Me.TextBox_Codice.Name = "TextBox_Codice"
        Me.TextBox_Codice.Size = New System.Drawing.Size(145, 20)
        Me.TextBox_Codice.TabIndex = 9
        Me.TextBox_Codice.Visible = False
        '
        'Button_Trial
        '
        Me.Button_Trial.BackColor = System.Drawing.Color.DarkRed
        Me.Button_Trial.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Trial.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button_Trial.Location = New System.Drawing.Point(386, 132)
        Me.Button_Trial.Name = "Button_Trial"
        Me.Button_Trial.Size = New System.Drawing.Size(111, 93)
        Me.Button_Trial.TabIndex = 12
        Me.Button_Trial.Text = "Attiva" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Versione prova 30 giorni"
        Me.Button_Trial.UseVisualStyleBackColor = False
        Me.Button_Trial.Visible = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.SydaRio
        Me.PictureBox1.Location = New System.Drawing.Point(232, 148)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(84, 67)
        Me.PictureBox1.TabIndex = 13
        Me.PictureBox1.TabStop = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label4.Location = New System.Drawing.Point(206, 218)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(138, 20)
        Me.Label4.TabIndex = 14
        Me.Label4.Text = "info@software.example"
        '
        'Attivazione
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.Test_sfondo1
        Me.ClientSize = New System.Drawing.Size(528, 267)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Button_Trial)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Button_Codice)
        Me.Controls.Add(Me.TextBox_Codice)
        Me.Controls.Add(Me.Label_Codice_Installazione)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Attivazione"
        Me.Text = "Attivazione"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label_Codice_Installazione As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Button_Codice As System.Windows.Forms.Button
    Friend WithEvents TextBox_Codice As System.Windows.Forms.TextBox
    Friend WithEvents Button_Trial As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
End Class
