<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Elaborazione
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Elaborazione))
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Label_Test = New System.Windows.Forms.Label()
        Me.NumericUpDown_Test_da_Generare = New System.Windows.Forms.NumericUpDown()
        Me.Label_Arg1 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label_Arg20 = New System.Windows.Forms.Label()
        Me.Label_Arg19 = New System.Windows.Forms.Label()
        Me.Label_Arg18 = New System.Windows.Forms.Label()
        Me.Label_Arg17 = New System.Windows.Forms.Label()
        Me.Label_Arg16 = New System.Windows.Forms.Label()
        Me.Label_Arg15 = New System.Windows.Forms.Label()
        Me.Label_Arg14 = New System.Windows.Forms.Label()
        Me.Label_Arg13 = New System.Windows.Forms.Label()
        Me.Label_Arg12 = New System.Windows.Forms.Label()
        Me.Label_Arg11 = New System.Windows.Forms.Label()
        Me.NumericUpDown11 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown12 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown13 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown14 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown15 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown16 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown17 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown18 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown19 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown20 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown10 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown9 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown8 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown7 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown6 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown5 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown4 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown3 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown2 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown()
        Me.Label_Arg10 = New System.Windows.Forms.Label()
        Me.Label_Arg9 = New System.Windows.Forms.Label()
        Me.Label_Arg8 = New System.Windows.Forms.Label()
        Me.Label_Arg7 = New System.Windows.Forms.Label()
        Me.Label_Arg6 = New System.Windows.Forms.Label()
        Me.Label_Arg5 = New System.Windows.Forms.Label()
        Me.Label_Arg4 = New System.Windows.Forms.Label()
        Me.Label_Arg3 = New System.Windows.Forms.Label()
        Me.Label_Arg2 = New System.Windows.Forms.Label()
        Me.TextBox_1 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Button_Genera = New System.Windows.Forms.Button()
        Me.Label_Domande = New System.Windows.Forms.Label()
        Me.Button_Conferma = New System.Windows.Forms.Button()
        Me.Button_Cancella = New System.Windows.Forms.Button()
        Me.CheckBox_PDF = New System.Windows.Forms.CheckBox()
        Me.CheckBox_TXT = New System.Windows.Forms.CheckBox()
        Me.Button_ApriCartella = New System.Windows.Forms.Button()
        CType(Me.NumericUpDown_Test_da_Generare, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.NumericUpDown11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.DarkRed
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.ForeColor = System.Drawing.Color.White
        Me.Button3.Location = New System.Drawing.Point(685, 484)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(89, 27)
        Me.Button3.TabIndex = 13
        Me.Button3.Text = "Scrivania"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Label_Test
        '
        Me.Label_Test.AutoSize = True
        Me.Label_Test.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Test.ForeColor = System.Drawing.Color.DarkRed
        Me.Label_Test.Location = New System.Drawing.Point(77, 445)
        Me.Label_Test.Name = "Label_Test"
        Me.Label_Test.Size = New System.Drawing.Size(130, 20)
        Me.Label_Test.TabIndex = 14
        Me.Label_Test.Text = "Nr Test da generare"
        '
        'NumericUpDown_Test_da_Generare
        '
        Me.NumericUpDown_Test_da_Generare.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown_Test_da_Generare.ForeColor = System.Drawing.Color.MediumBlue
        Me.NumericUpDown_Test_da_Generare.Location = New System.Drawing.Point(15, 439)
        Me.NumericUpDown_Test_da_Generare.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.NumericUpDown_Test_da_Generare.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown_Test_da_Generare.Name = "NumericUpDown_Test_da_Generare"
        Me.NumericUpDown_Test_da_Generare.Size = New System.Drawing.Size(56, 26)
        Me.NumericUpDown_Test_da_Generare.TabIndex = 15
        Me.NumericUpDown_Test_da_Generare.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label_Arg1
        '
        Me.Label_Arg1.AutoSize = True
        Me.Label_Arg1.Location = New System.Drawing.Point(78, 38)
        Me.Label_Arg1.Name = "Label_Arg1"
        Me.Label_Arg1.Size = New System.Drawing.Size(79, 20)
        Me.Label_Arg1.TabIndex = 16
        Me.Label_Arg1.Text = "Label_Arg1"
        Me.Label_Arg1.Visible = False
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Gainsboro
        Me.GroupBox1.Controls.Add(Me.Label_Arg20)
        Me.GroupBox1.Controls.Add(Me.Label_Arg19)
        Me.GroupBox1.Controls.Add(Me.Label_Arg18)
        Me.GroupBox1.Controls.Add(Me.Label_Arg17)
        Me.GroupBox1.Controls.Add(Me.Label_Arg16)
        Me.GroupBox1.Controls.Add(Me.Label_Arg15)
        Me.GroupBox1.Controls.Add(Me.Label_Arg14)
        Me.GroupBox1.Controls.Add(Me.Label_Arg13)
        Me.GroupBox1.Controls.Add(Me.Label_Arg12)
        Me.GroupBox1.Controls.Add(Me.Label_Arg11)
        Me.GroupBox1.Controls.Add(Me.NumericUpDown11)
        Me.GroupBox1.Controls.Add(Me.NumericUpDown12)
        Me.GroupBox1.Controls.Add(Me.NumericUpDown13)
        Me.GroupBox1.Controls.Add(Me.NumericUpDown14)
        Me.GroupBox1.Controls.Add(Me.NumericUpDown15)
        Me.GroupBox1.Controls.Add(Me.NumericUpDown16)
        Me.GroupBox1.Controls.Add(Me.NumericUpDown17)
        Me.GroupBox1.Controls.Add(Me.NumericUpDown18)
        Me.GroupBox1.Controls.Add(Me.NumericUpDown19)
        Me.GroupBox1.Controls.Add(Me.NumericUpDown20)
        Me.GroupBox1.Controls.Add(Me.NumericUpDown10)
        Me.GroupBox1.Controls.Add(Me.NumericUpDown9)
        Me.GroupBox1.Controls.Add(Me.NumericUpDown8)
        Me.GroupBox1.Controls.Add(Me.NumericUpDown7)
        Me.GroupBox1.Controls.Add(Me.NumericUpDown6)
        Me.GroupBox1.Controls.Add(Me.NumericUpDown5)
        Me.GroupBox1.Controls.Add(Me.NumericUpDown4)
        Me.GroupBox1.Controls.Add(Me.NumericUpDown3)
        Me.GroupBox1.Controls.Add(Me.NumericUpDown2)
        Me.GroupBox1.Controls.Add(Me.NumericUpDown1)
        Me.GroupBox1.Controls.Add(Me.Label_Arg10)
        Me.GroupBox1.Controls.Add(Me.Label_Arg9)
        Me.GroupBox1.Controls.Add(Me.Label_Arg8)
        Me.GroupBox1.Controls.Add(Me.Label_Arg7)
        Me.GroupBox1.Controls.Add(Me.Label_Arg6)
        Me.GroupBox1.Controls.Add(Me.Label_Arg5)
        Me.GroupBox1.Controls.Add(Me.Label_Arg4)
        Me.GroupBox1.Controls.Add(Me.Label_Arg3)
        Me.GroupBox1.Controls.Add(Me.Label_Arg2)
        Me.GroupBox1.Controls.Add(Me.Label_Arg1)
        Me.GroupBox1.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.DarkRed
        Me.GroupBox1.Location = New System.Drawing.Point(252, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(509, 379)
        Me.GroupBox1.TabIndex = 17
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Inserire la quantità di domande per ogni argomento in ciascun Test"
        '
        'Label_Arg20
        '
        Me.Label_Arg20.AutoSize = True
        Me.Label_Arg20.Location = New System.Drawing.Point(336, 339)
        Me.Label_Arg20.Name = "Label_Arg20"
        Me.Label_Arg20.Size = New System.Drawing.Size(86, 20)
        Me.Label_Arg20.TabIndex = 55
        Me.Label_Arg20.Text = "Label_Arg20"
        Me.Label_Arg20.Visible = False
        '
        'Label_Arg19
        '
        Me.Label_Arg19.AutoSize = True
        Me.Label_Arg19.Location = New System.Drawing.Point(336, 307)
        Me.Label_Arg19.Name = "Label_Arg19"
        Me.Label_Arg19.Size = New System.Drawing.Size(86, 20)
        Me.Label_Arg19.TabIndex = 54
        Me.Label_Arg19.Text = "Label_Arg19"
        Me.Label_Arg19.Visible = False
        '
        'Label_Arg18
        '
        Me.Label_Arg18.AutoSize = True
        Me.Label_Arg18.Location = New System.Drawing.Point(336, 274)
        Me.Label_Arg18.Name = "Label_Arg18"
        Me.Label_Arg18.Size = New System.Drawing.Size(86, 20)
        Me.Label_Arg18.TabIndex = 53
        Me.Label_Arg18.Text = "Label_Arg18"
        Me.Label_Arg18.Visible = False
        '
        'Label_Arg17
        '
        Me.Label_Arg17.AutoSize = True
        Me.Label_Arg17.Location = New System.Drawing.Point(336, 243)
        Me.Label_Arg17.Name = "Label_Arg17"
        Me.Label_Arg17.Size = New System.Drawing.Size(86, 20)
        Me.Label_Arg17.TabIndex = 52
        Me.Label_Arg17.Text = "Label_Arg17"
        Me.Label_Arg17.Visible = False
        '
        'Label_Arg16
        '
        Me.Label_Arg16.AutoSize = True
        Me.Label_Arg16.Location = New System.Drawing.Point(336, 209)
        Me.Label_Arg16.Name = "Label_Arg16"
        Me.Label_Arg16.Size = New System.Drawing.Size(86, 20)
        Me.Label_Arg16.TabIndex = 51
        Me.Label_Arg16.Text = "Label_Arg16"
        Me.Label_Arg16.Visible = False
        '
        'Label_Arg15
        '
        Me.Label_Arg15.AutoSize = True
        Me.Label_Arg15.Location = New System.Drawing.Point(336, 173)
        Me.Label_Arg15.Name = "Label_Arg15"
        Me.Label_Arg15.Size = New System.Drawing.Size(86, 20)
        Me.Label_Arg15.TabIndex = 50
        Me.Label_Arg15.Text = "Label_Arg15"
        Me.Label_Arg15.Visible = False
        '
        'Label_Arg14
        '
        Me.Label_Arg14.AutoSize = True
        Me.Label_Arg14.Location = New System.Drawing.Point(336, 138)
        Me.Label_Arg14.Name = "Label_Arg14"
        Me.Label_Arg14.Size = New System.Drawing.Size(86, 20)
        Me.Label_Arg14.TabIndex = 49
        Me.Label_Arg14.Text = "Label_Arg14"
        Me.Label_Arg14.Visible = False
        '
        'Label_Arg13
        '
        Me.Label_Arg13.AutoSize = True
        Me.Label_Arg13.Location = New System.Drawing.Point(336, 104)
        Me.Label_Arg13.Name = "Label_Arg13"
        Me.Label_Arg13.Size = New System.Drawing.Size(86, 20)
        Me.Label_Arg13.TabIndex = 48
        Me.Label_Arg13.Text = "Label_Arg13"
        Me.Label_Arg13.Visible = False
        '
        'Label_Arg12
        '
        Me.Label_Arg12.AutoSize = True
        Me.Label_Arg12.Location = New System.Drawing.Point(336, 69)
        Me.Label_Arg12.Name = "Label_Arg12"
        Me.Label_Arg12.Size = New System.Drawing.Size(86, 20)
        Me.Label_Arg12.TabIndex = 47
        Me.Label_Arg12.Text = "Label_Arg12"
        Me.Label_Arg12.Visible = False
        '
        'Label_Arg11
        '
        Me.Label_Arg11.AutoSize = True
        Me.Label_Arg11.Location = New System.Drawing.Point(336, 34)
        Me.Label_Arg11.Name = "Label_Arg11"
        Me.Label_Arg11.Size = New System.Drawing.Size(86, 20)
        Me.Label_Arg11.TabIndex = 46
        Me.Label_Arg11.Text = "Label_Arg11"
        Me.Label_Arg11.Visible = False
        '
        'NumericUpDown11
        '
        Me.NumericUpDown11.ForeColor = System.Drawing.Color.MediumBlue
        Me.NumericUpDown11.Location = New System.Drawing.Point(273, 32)
        Me.NumericUpDown11.Name = "NumericUpDown11"
        Me.NumericUpDown11.Size = New System.Drawing.Size(57, 26)
        Me.NumericUpDown11.TabIndex = 45
        Me.NumericUpDown11.Visible = False
        '
        'NumericUpDown12
        '
        Me.NumericUpDown12.ForeColor = System.Drawing.Color.MediumBlue
        Me.NumericUpDown12.Location = New System.Drawing.Point(273, 67)
        Me.NumericUpDown12.Name = "NumericUpDown12"
        Me.NumericUpDown12.Size = New System.Drawing.Size(57, 26)
        Me.NumericUpDown12.TabIndex = 44
        Me.NumericUpDown12.Visible = False
        '
        'NumericUpDown13
        '
        Me.NumericUpDown13.ForeColor = System.Drawing.Color.MediumBlue
        Me.NumericUpDown13.Location = New System.Drawing.Point(273, 100)
        Me.NumericUpDown13.Name = "NumericUpDown13"
        Me.NumericUpDown13.Size = New System.Drawing.Size(57, 26)
        Me.NumericUpDown13.TabIndex = 43
        Me.NumericUpDown13.Visible = False
        '
        'NumericUpDown14
        '
        Me.NumericUpDown14.ForeColor = System.Drawing.Color.MediumBlue
        Me.NumericUpDown14.Location = New System.Drawing.Point(273, 136)
        Me.NumericUpDown14.Name = "NumericUpDown14"
        Me.NumericUpDown14.Size = New System.Drawing.Size(57, 26)
        Me.NumericUpDown14.TabIndex = 42
        Me.NumericUpDown14.Visible = False
        '
        'NumericUpDown15
        '
        Me.NumericUpDown15.ForeColor = System.Drawing.Color.MediumBlue
        Me.NumericUpDown15.Location = New System.Drawing.Point(273, 171)
        Me.NumericUpDown15.Name = "NumericUpDown15"
        Me.NumericUpDown15.Size = New System.Drawing.Size(57, 26)
        Me.NumericUpDown15.TabIndex = 41
        Me.NumericUpDown15.Visible = False
        '
        'NumericUpDown16
        '
        Me.NumericUpDown16.ForeColor = System.Drawing.Color.MediumBlue
        Me.NumericUpDown16.Location = New System.Drawing.Point(273, 207)
        Me.NumericUpDown16.Name = "NumericUpDown16"
        Me.NumericUpDown16.Size = New System.Drawing.Size(57, 26)
        Me.NumericUpDown16.TabIndex = 40
        Me.NumericUpDown16.Visible = False
        '
        'NumericUpDown17
        '
        Me.NumericUpDown17.ForeColor = System.Drawing.Color.MediumBlue
        Me.NumericUpDown17.Location = New System.Drawing.Point(273, 239)
        Me.NumericUpDown17.Name = "NumericUpDown17"
        Me.NumericUpDown17.Size = New System.Drawing.Size(57, 26)
        Me.NumericUpDown17.TabIndex = 39
        Me.NumericUpDown17.Visible = False
        '
        'NumericUpDown18
        '
        Me.NumericUpDown18.ForeColor = System.Drawing.Color.MediumBlue
        Me.NumericUpDown18.Location = New System.Drawing.Point(273, 273)
        Me.NumericUpDown18.Name = "NumericUpDown18"
        Me.NumericUpDown18.Size = New System.Drawing.Size(57, 26)
        Me.NumericUpDown18.TabIndex = 38
        Me.NumericUpDown18.Visible = False
        '
        'NumericUpDown19
        '
        Me.NumericUpDown19.ForeColor = System.Drawing.Color.MediumBlue
        Me.NumericUpDown19.Location = New System.Drawing.Point(273, 305)
        Me.NumericUpDown19.Name = "NumericUpDown19"
        Me.NumericUpDown19.Size = New System.Drawing.Size(57, 26)
        Me.NumericUpDown19.TabIndex = 37
        Me.NumericUpDown19.Visible = False
        '
        'NumericUpDown20
        '
        Me.NumericUpDown20.ForeColor = System.Drawing.Color.MediumBlue
        Me.NumericUpDown20.Location = New System.Drawing.Point(273, 337)
        Me.NumericUpDown20.Name = "NumericUpDown20"
        Me.NumericUpDown20.Size = New System.Drawing.Size(57, 26)
        Me.NumericUpDown20.TabIndex = 36
        Me.NumericUpDown20.Visible = False
        '
        'NumericUpDown10
        '
        Me.NumericUpDown10.ForeColor = System.Drawing.Color.MediumBlue
        Me.NumericUpDown10.Location = New System.Drawing.Point(15, 341)
        Me.NumericUpDown10.Name = "NumericUpDown10"
        Me.NumericUpDown10.Size = New System.Drawing.Size(57, 26)
        Me.NumericUpDown10.TabIndex = 35
        Me.NumericUpDown10.Visible = False
        '
        'NumericUpDown9
        '
        Me.NumericUpDown9.ForeColor = System.Drawing.Color.MediumBlue
        Me.NumericUpDown9.Location = New System.Drawing.Point(15, 309)
        Me.NumericUpDown9.Name = "NumericUpDown9"
        Me.NumericUpDown9.Size = New System.Drawing.Size(57, 26)
        Me.NumericUpDown9.TabIndex = 34
        Me.NumericUpDown9.Visible = False
        '
        'NumericUpDown8
        '
        Me.NumericUpDown8.ForeColor = System.Drawing.Color.MediumBlue
        Me.NumericUpDown8.Location = New System.Drawing.Point(15, 276)
        Me.NumericUpDown8.Name = "NumericUpDown8"
        Me.NumericUpDown8.Size = New System.Drawing.Size(57, 26)
        Me.NumericUpDown8.TabIndex = 33
        Me.NumericUpDown8.Visible = False
        '
        'NumericUpDown7
        '
        Me.NumericUpDown7.ForeColor = System.Drawing.Color.MediumBlue
        Me.NumericUpDown7.Location = New System.Drawing.Point(15, 243)
        Me.NumericUpDown7.Name = "NumericUpDown7"
        Me.NumericUpDown7.Size = New System.Drawing.Size(57, 26)
        Me.NumericUpDown7.TabIndex = 32
        Me.NumericUpDown7.Visible = False
        '
        'NumericUpDown6
        '
        Me.NumericUpDown6.ForeColor = System.Drawing.Color.MediumBlue
        Me.NumericUpDown6.Location = New System.Drawing.Point(15, 211)
        Me.NumericUpDown6.Name = "NumericUpDown6"
        Me.NumericUpDown6.Size = New System.Drawing.Size(57, 26)
        Me.NumericUpDown6.TabIndex = 31
        Me.NumericUpDown6.Visible = False
        '
        'NumericUpDown5
        '
        Me.NumericUpDown5.ForeColor = System.Drawing.Color.MediumBlue
        Me.NumericUpDown5.Location = New System.Drawing.Point(15, 175)
        Me.NumericUpDown5.Name = "NumericUpDown5"
        Me.NumericUpDown5.Size = New System.Drawing.Size(57, 26)
        Me.NumericUpDown5.TabIndex = 30
        Me.NumericUpDown5.Visible = False
        '
        'NumericUpDown4
        '
        Me.NumericUpDown4.ForeColor = System.Drawing.Color.MediumBlue
        Me.NumericUpDown4.Location = New System.Drawing.Point(15, 140)
        Me.NumericUpDown4.Name = "NumericUpDown4"
        Me.NumericUpDown4.Size = New System.Drawing.Size(57, 26)
        Me.NumericUpDown4.TabIndex = 29
        Me.NumericUpDown4.Visible = False
        '
        'NumericUpDown3
        '
        Me.NumericUpDown3.ForeColor = System.Drawing.Color.MediumBlue
        Me.NumericUpDown3.Location = New System.Drawing.Point(15, 106)
        Me.NumericUpDown3.Name = "NumericUpDown3"
        Me.NumericUpDown3.Size = New System.Drawing.Size(57, 26)
        Me.NumericUpDown3.TabIndex = 28
        Me.NumericUpDown3.Visible = False
        '
        'NumericUpDown2
        '
        Me.NumericUpDown2.ForeColor = System.Drawing.Color.MediumBlue
        Me.NumericUpDown2.Location = New System.Drawing.Point(15, 71)
        Me.NumericUpDown2.Name = "NumericUpDown2"
        Me.NumericUpDown2.Size = New System.Drawing.Size(57, 26)
        Me.NumericUpDown2.TabIndex = 27
        Me.NumericUpDown2.Visible = False
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.ForeColor = System.Drawing.Color.MediumBlue
        Me.NumericUpDown1.Location = New System.Drawing.Point(15, 35)
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Size = New System.Drawing.Size(57, 26)
        Me.NumericUpDown1.TabIndex = 26
        Me.NumericUpDown1.Visible = False
        '
        'Label_Arg10
        '
        Me.Label_Arg10.AutoSize = True
        Me.Label_Arg10.Location = New System.Drawing.Point(78, 343)
        Me.Label_Arg10.Name = "Label_Arg10"
        Me.Label_Arg10.Size = New System.Drawing.Size(86, 20)
        Me.Label_Arg10.TabIndex = 25
        Me.Label_Arg10.Text = "Label_Arg10"
        Me.Label_Arg10.Visible = False
        '
        'Label_Arg9
        '
        Me.Label_Arg9.AutoSize = True
        Me.Label_Arg9.Location = New System.Drawing.Point(78, 311)
        Me.Label_Arg9.Name = "Label_Arg9"
        Me.Label_Arg9.Size = New System.Drawing.Size(79, 20)
        Me.Label_Arg9.TabIndex = 24
        Me.Label_Arg9.Text = "Label_Arg9"
        Me.Label_Arg9.Visible = False
        '
        'Label_Arg8
        '
        Me.Label_Arg8.AutoSize = True
        Me.Label_Arg8.Location = New System.Drawing.Point(78, 278)
        Me.Label_Arg8.Name = "Label_Arg8"
        Me.Label_Arg8.Size = New System.Drawing.Size(79, 20)
        Me.Label_Arg8.TabIndex = 23
        Me.Label_Arg8.Text = "Label_Arg8"
        Me.Label_Arg8.Visible = False
        '
        'Label_Arg7
        '
        Me.Label_Arg7.AutoSize = True
        Me.Label_Arg7.Location = New System.Drawing.Point(78, 247)
        Me.Label_Arg7.Name = "Label_Arg7"
        Me.Label_Arg7.Size = New System.Drawing.Size(79, 20)
        Me.Label_Arg7.TabIndex = 22
        Me.Label_Arg7.Text = "Label_Arg7"
        Me.Label_Arg7.Visible = False
        '
        'Label_Arg6
        '
        Me.Label_Arg6.AutoSize = True
        Me.Label_Arg6.Location = New System.Drawing.Point(78, 213)
        Me.Label_Arg6.Name = "Label_Arg6"
        Me.Label_Arg6.Size = New System.Drawing.Size(79, 20)
        Me.Label_Arg6.TabIndex = 21
        Me.Label_Arg6.Text = "Label_Arg6"
        Me.Label_Arg6.Visible = False
        '
        'Label_Arg5
        '
        Me.Label_Arg5.AutoSize = True
        Me.Label_Arg5.Location = New System.Drawing.Point(78, 177)
        Me.Label_Arg5.Name = "Label_Arg5"
        Me.Label_Arg5.Size = New System.Drawing.Size(79, 20)
        Me.Label_Arg5.TabIndex = 20
        Me.Label_Arg5.Text = "Label_Arg5"
        Me.Label_Arg5.Visible = False
        '
        'Label_Arg4
        '
        Me.Label_Arg4.AutoSize = True
        Me.Label_Arg4.Location = New System.Drawing.Point(78, 142)
        Me.Label_Arg4.Name = "Label_Arg4"
        Me.Label_Arg4.Size = New System.Drawing.Size(79, 20)
        Me.Label_Arg4.TabIndex = 19
        Me.Label_Arg4.Text = "Label_Arg4"
        Me.Label_Arg4.Visible = False
        '
        'Label_Arg3
        '
        Me.Label_Arg3.AutoSize = True
        Me.Label_Arg3.Location = New System.Drawing.Point(78, 108)
        Me.Label_Arg3.Name = "Label_Arg3"
        Me.Label_Arg3.Size = New System.Drawing.Size(79, 20)
        Me.Label_Arg3.TabIndex = 18
        Me.Label_Arg3.Text = "Label_Arg3"
        Me.Label_Arg3.Visible = False
        '
        'Label_Arg2
        '
        Me.Label_Arg2.AutoSize = True
        Me.Label_Arg2.Location = New System.Drawing.Point(78, 73)
        Me.Label_Arg2.Name = "Label_Arg2"
        Me.Label_Arg2.Size = New System.Drawing.Size(79, 20)
        Me.Label_Arg2.TabIndex = 17
        Me.Label_Arg2.Text = "Label_Arg2"
        Me.Label_Arg2.Visible = False
        '
        'TextBox_1
        '
        Me.TextBox_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_1.ForeColor = System.Drawing.Color.MediumBlue
        Me.TextBox_1.Location = New System.Drawing.Point(12, 49)
        Me.TextBox_1.Multiline = True
        Me.TextBox_1.Name = "TextBox_1"
        Me.TextBox_1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox_1.Size = New System.Drawing.Size(225, 372)
        Me.TextBox_1.TabIndex = 18
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(209, 26)
        Me.Label1.TabIndex = 21
        Me.Label1.Text = "POPOLAZIONE DEL DATABASE  " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Quantità di do" & _
    "mande per argomento"
        '
        'Button_Genera
        '
        Me.Button_Genera.BackColor = System.Drawing.Color.DarkRed
        Me.Button_Genera.Enabled = False
        Me.Button_Genera.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Genera.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Button_Genera.Location = New System.Drawing.Point(234, 454)
        Me.Button_Genera.Name = "Button_Genera"
        Me.Button_Genera.Size = New System.Drawing.Size(117, 57)
        Me.Button_Genera.TabIndex = 22
        Me.Button_Genera.Text = "GENERA I TEST"
        Me.Button_Genera.UseVisualStyleBackColor = False
        '
        'Label_Domande
        '
        Me.Label_Domande.AutoSize = True
        Me.Label_Domande.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Domande.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label_Domande.Location = New System.Drawing.Point(377, 401)
        Me.Label_Domande.Name = "Label_Domande"
        Me.Label_Domande.Size = New System.Drawing.Size(49, 20)
        Me.Label_Domande.TabIndex = 23
        Me.Label_Domande.Text = ">>>>>"
        '
        'Button_Conferma
        '
        Me.Button_Conferma.Location = New System.Drawing.Point(249, 398)
        Me.Button_Conferma.Name = "Button_Conferma"
        Me.Button_Conferma.Size = New System.Drawing.Size(75, 23)
        Me.Button_Conferma.TabIndex = 24
        Me.Button_Conferma.Text = "Conferma"
        Me.Button_Conferma.UseVisualStyleBackColor = True
        '
        'Button_Cancella
        '
        Me.Button_Cancella.Location = New System.Drawing.Point(686, 398)
        Me.Button_Cancella.Name = "Button_Cancella"
        Me.Button_Cancella.Size = New System.Drawing.Size(75, 23)
        Me.Button_Cancella.TabIndex = 25
        Me.Button_Cancella.Text = "Cancella"
        Me.Button_Cancella.UseVisualStyleBackColor = True
        '
        'CheckBox_PDF
        '
        Me.CheckBox_PDF.AutoSize = True
        Me.CheckBox_PDF.Checked = True
        Me.CheckBox_PDF.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_PDF.Enabled = False
        Me.CheckBox_PDF.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox_PDF.ForeColor = System.Drawing.Color.DarkRed
        Me.CheckBox_PDF.Location = New System.Drawing.Point(81, 470)
        Me.CheckBox_PDF.Name = "CheckBox_PDF"
        Me.CheckBox_PDF.Size = New System.Drawing.Size(110, 24)
        Me.CheckBox_PDF.TabIndex = 26
        Me.CheckBox_PDF.Text = "Formato PDF"
        Me.CheckBox_PDF.UseVisualStyleBackColor = True
        '
        'CheckBox_TXT
        '
        Me.CheckBox_TXT.AutoSize = True
        Me.CheckBox_TXT.Checked = True
        Me.CheckBox_TXT.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_TXT.Enabled = False
        Me.CheckBox_TXT.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox_TXT.ForeColor = System.Drawing.Color.DarkRed
        Me.CheckBox_TXT.Location = New System.Drawing.Point(81, 500)
        Me.CheckBox_TXT.Name = "CheckBox_TXT"
        Me.CheckBox_TXT.Size = New System.Drawing.Size(109, 24)
        Me.CheckBox_TXT.TabIndex = 27
        Me.CheckBox_TXT.Text = "Formato TXT"
        Me.CheckBox_TXT.UseVisualStyleBackColor = True
        '
        'Button_ApriCartella
        '
        Me.Button_ApriCartella.Location = New System.Drawing.Point(366, 454)
        Me.Button_ApriCartella.Name = "Button_ApriCartella"
        Me.Button_ApriCartella.Size = New System.Drawing.Size(74, 57)
        Me.Button_ApriCartella.TabIndex = 28
        Me.Button_ApriCartella.Text = " Apri Cartella" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "TEST" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Button_ApriCartella.UseVisualStyleBackColor = True
        Me.Button_ApriCartella.Visible = False
        '
        'Elaborazione
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Wheat
        Me.ClientSize = New System.Drawing.Size(786, 523)
        Me.Controls.Add(Me.Button_ApriCartella)
        Me.Controls.Add(Me.CheckBox_TXT)
        Me.Controls.Add(Me.CheckBox_PDF)
        Me.Controls.Add(Me.Button_Cancella)
        Me.Controls.Add(Me.Button_Conferma)
        Me.Controls.Add(Me.Label_Domande)
        Me.Controls.Add(Me.Button_Genera)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TextBox_1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.NumericUpDown_Test_da_Generare)
        Me.Controls.Add(Me.Label_Test)
        Me.Controls.Add(Me.Button3)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Elaborazione"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Elaborazione"
        CType(Me.NumericUpDown_Test_da_Generare, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.NumericUpDown11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Label_Test As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown_Test_da_Generare As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label_Arg1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label_Arg10 As System.Windows.Forms.Label
    Friend WithEvents Label_Arg9 As System.Windows.Forms.Label
    Friend WithEvents Label_Arg8 As System.Windows.Forms.Label
    Friend WithEvents Label_Arg7 As System.Windows.Forms.Label
    Friend WithEvents Label_Arg6 As System.Windows.Forms.Label
    Friend WithEvents Label_Arg5 As System.Windows.Forms.Label
    Friend WithEvents Label_Arg4 As System.Windows.Forms.Label
    Friend WithEvents Label_Arg3 As System.Windows.Forms.Label
    Friend WithEvents Label_Arg2 As System.Windows.Forms.Label
    Friend WithEvents TextBox_1 As System.Windows.Forms.TextBox
    Friend WithEvents Label_Arg20 As System.Windows.Forms.Label
    Friend WithEvents Label_Arg19 As System.Windows.Forms.Label
    Friend WithEvents Label_Arg18 As System.Windows.Forms.Label
    Friend WithEvents Label_Arg17 As System.Windows.Forms.Label
    Friend WithEvents Label_Arg16 As System.Windows.Forms.Label
    Friend WithEvents Label_Arg15 As System.Windows.Forms.Label
    Friend WithEvents Label_Arg14 As System.Windows.Forms.Label
    Friend WithEvents Label_Arg13 As System.Windows.Forms.Label
    Friend WithEvents Label_Arg12 As System.Windows.Forms.Label
    Friend WithEvents Label_Arg11 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown11 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown12 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown13 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown14 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown15 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown16 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown17 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown18 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown19 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown20 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown10 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown9 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown8 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown7 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown6 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown5 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button_Genera As System.Windows.Forms.Button
    Friend WithEvents Label_Domande As System.Windows.Forms.Label
    Friend WithEvents Button_Conferma As System.Windows.Forms.Button
    Friend WithEvents Button_Cancella As System.Windows.Forms.Button
    Friend WithEvents CheckBox_PDF As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_TXT As System.Windows.Forms.CheckBox
    Friend WithEvents Button_ApriCartella As System.Windows.Forms.Button
End Class
