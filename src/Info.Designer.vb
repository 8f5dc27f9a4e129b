<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Info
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Info))
        Me.Label_Intestazione = New System.Windows.Forms.Label()
        Me.Label_Release = New System.Windows.Forms.Label()
        Me.Label_Contatto = New System.Windows.Forms.Label()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label_Intestazione
        '
        Me.Label_Intestazione.AutoSize = True
        Me.Label_Intestazione.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Intestazione.ForeColor = System.Drawing.Color.DarkRed
        Me.Label_Intestazione.Location = New System.Drawing.Point(12, 9)
        Me.Label_Intestazione.Name = "Label_Intestazione"
        Me.Label_Intestazione.Size = New System.Drawing.Size(518, 23)
        Me.Label_Intestazione.TabIndex = 0
        Me.Label_Intestazione.Text = "SOFTWARE PER L'ELABORAZIONE DI TEST A RISPOSTA MULTIPLA"
        '
        'Label_Release
        '
        Me.Label_Release.AutoSize = True
        Me.Label_Release.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Release.ForeColor = System.Drawing.Color.DarkRed
        Me.Label_Release.Location = New System.Drawing.Point(13, 48)
        Me.Label_Release.Name = "Label_Release"
        Me.Label_Release.Size = New System.Drawing.Size(85, 20)
        Me.Label_Release.TabIndex = 1
        Me.Label_Release.Text = "Release 3.0"
        '
        'Label_Contatto
        '
        Me.Label_Contatto.AutoSize = True
        Me.Label_Contatto.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Contatto.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label_Contatto.Location = New System.Drawing.Point(13, 80)
        Me.Label_Contatto.Name = "Label_Contatto"
        Me.Label_Contatto.Size = New System.Drawing.Size(138, 20)
        Me.Label_Contatto.TabIndex = 2
        Me.Label_Contatto.Text = "info@software.example"
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.DarkRed
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.ForeColor = System.Drawing.Color.White
        Me.Button3.Location = New System.Drawing.Point(445, 113)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(85, 27)
        Me.Button3.TabIndex = 3
        Me.Button3.Text = "Scrivania"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Info
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Wheat
        Me.ClientSize = New System.Drawing.Size(542, 152)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Label_Contatto)
        Me.Controls.Add(Me.Label_Release)
        Me.Controls.Add(Me.Label_Intestazione)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Info"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Info"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label_Intestazione As System.Windows.Forms.Label
    Friend WithEvents Label_Release As System.Windows.Forms.Label
    Friend WithEvents Label_Contatto As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
End Class
