<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Guida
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Guida))
        Me.Label_Guida = New System.Windows.Forms.Label()
        Me.TextBox_Guida = New System.Windows.Forms.TextBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label_Guida
        '
        Me.Label_Guida.AutoSize = True
        Me.Label_Guida.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Guida.ForeColor = System.Drawing.Color.DarkRed
        Me.Label_Guida.Location = New System.Drawing.Point(9, 9)
        Me.Label_Guida.Name = "Label_Guida"
        Me.Label_Guida.Size = New System.Drawing.Size(231, 16)
        Me.Label_Guida.TabIndex = 0
        Me.Label_Guida.Text = "GUIDA ALL'USO DEL SOFTWARE"
        '
        'TextBox_Guida
        '
        Me.TextBox_Guida.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Guida.ForeColor = System.Drawing.Color.MediumBlue
        Me.TextBox_Guida.Location = New System.Drawing.Point(12, 36)
        Me.TextBox_Guida.Multiline = True
        Me.TextBox_Guida.Name = "TextBox_Guida"
        Me.TextBox_Guida.ReadOnly = True
        Me.TextBox_Guida.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox_Guida.Size = New System.Drawing.Size(593, 425)
        Me.TextBox_Guida.TabIndex = 1
        Me.TextBox_Guida.TabStop = False
        Me.TextBox_Guida.Text = resources.GetString("TextBox_Guida.Text")
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.DarkRed
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.ForeColor = System.Drawing.Color.White
        Me.Button3.Location = New System.Drawing.Point(520, 470)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(85, 27)
        Me.Button3.TabIndex = 2
        Me.Button3.Text = "Scrivania"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Guida
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Wheat
        Me.ClientSize = New System.Drawing.Size(617, 509)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.TextBox_Guida)
        Me.Controls.Add(Me.Label_Guida)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Guida"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Guida"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label_Guida As System.Windows.Forms.Label
    Friend WithEvents TextBox_Guida As System.Windows.Forms.TextBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
End Class
