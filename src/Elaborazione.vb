' Lets the user choose how many questions to take from each topic of a question bank, then writes
' that many randomized multiple-choice exams, their answer keys and one combined answer grid into
' C:\TEST. When the form loads, it lists every topic with its question count and sets up one label
' and one NumericUpDown for each of the first twenty topics, capping each spinner at that topic's
' count. Conferma adds up the chosen counts and copies the flat question arrays into per-topic
' two-dimensional arrays. Genera reads those arrays, so Conferma has to run first, and Conferma is
' the step that enables Button_Genera. For every exam, Genera draws distinct question indices per
' topic, builds the exam and key as lists of text pieces, and writes them as text files, PDF files
' through iTextSharp, or both, depending on two check boxes.
Imports System.IO
Imports iTextSharp.text
Imports iTextSharp.text.pdf

''' <summary>
''' A form whose only field of its own is the random generator; the topic and question arrays it
''' reads and fills are declared outside this class.
''' </summary>
Public Class Elaborazione

    ''' <summary>
    ''' A single generator is shared by every draw. New Random instances created in quick succession
    ''' on .NET Framework can get the same time-based seed and repeat the same sequence.
    ''' </summary>
    Private Shared ReadOnly Generatore_Casuale As New Random()

    ''' <summary>
    ''' Fills the topic summary and prepares the spinners from the shared topic arrays, which are
    ''' read 1-based from index 1 to ContTotalArgomenti. Every topic appears in the text box, but
    ''' only the first twenty get a label and spinner pair, because the form has twenty such pairs.
    ''' </summary>
    Private Sub Elaborazione_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


        'Visualizzazione degli argomenti presenti nel db

        For k = 1 To ContTotalArgomenti

            ' Each topic is added as "name - count" on a new line. The added text starts with a
            ' newline, so the first line of the box stays empty, and it is appended to whatever
            ' the box already held.
            TextBox_1.Text = TextBox_1.Text + System.Environment.NewLine & Argomento(k) & " - " & ContArg(k)

        Next





        'Attivazione folder of numeric

        If ContTotalArgomenti >= 1 Then

            ' The thresholds are cumulative: with ContTotalArgomenti = 3, the blocks for topics 1,
            ' 2 and 3 run, and the pairs for topics 4 to 20 are left untouched.
            Label_Arg1.Text = Argomento(1)
            Label_Arg1.Visible = True
            NumericUpDown1.Visible = True
            ' Setting Maximum to the topic's question count is what lets the draw loop in Genera
            ' finish: a spinner can never ask for more distinct questions than the topic holds.
            ' For example, with ContArg(1) = 12, at most 12 questions can be requested from topic
            ' 1.
            NumericUpDown1.Maximum = ContArg(1)
        End If

        If ContTotalArgomenti >= 2 Then
            Label_Arg2.Text = Argomento(2)
            Label_Arg2.Visible = True
            NumericUpDown2.Visible = True
            NumericUpDown2.Maximum = ContArg(2)
        End If

        If ContTotalArgomenti >= 3 Then
            Label_Arg3.Text = Argomento(3)
            Label_Arg3.Visible = True
            NumericUpDown3.Visible = True
            NumericUpDown3.Maximum = ContArg(3)
        End If

        If ContTotalArgomenti >= 4 Then
            Label_Arg4.Text = Argomento(4)
            Label_Arg4.Visible = True
            NumericUpDown4.Visible = True
            NumericUpDown4.Maximum = ContArg(4)
        End If

        If ContTotalArgomenti >= 5 Then
            Label_Arg5.Text = Argomento(5)
            Label_Arg5.Visible = True
            NumericUpDown5.Visible = True
            NumericUpDown5.Maximum = ContArg(5)
        End If

        If ContTotalArgomenti >= 6 Then
            Label_Arg6.Text = Argomento(6)
            Label_Arg6.Visible = True
            NumericUpDown6.Visible = True
            NumericUpDown6.Maximum = ContArg(6)
        End If

        If ContTotalArgomenti >= 7 Then
            Label_Arg7.Text = Argomento(7)
            Label_Arg7.Visible = True
            NumericUpDown7.Visible = True
            NumericUpDown7.Maximum = ContArg(7)
        End If

        If ContTotalArgomenti >= 8 Then
            Label_Arg8.Text = Argomento(8)
            Label_Arg8.Visible = True
            NumericUpDown8.Visible = True
            NumericUpDown8.Maximum = ContArg(8)
        End If

        If ContTotalArgomenti >= 9 Then
            Label_Arg9.Text = Argomento(9)
            Label_Arg9.Visible = True
            NumericUpDown9.Visible = True
            NumericUpDown9.Maximum = ContArg(9)
        End If

        ' The same pattern continues topic by topic; each spinner's cap comes from the ContArg
        ' entry with the same index as its label.
        If ContTotalArgomenti >= 10 Then
            Label_Arg10.Text = Argomento(10)
            Label_Arg10.Visible = True
            NumericUpDown10.Visible = True
            NumericUpDown10.Maximum = ContArg(10)
        End If

        If ContTotalArgomenti >= 11 Then
            Label_Arg11.Text = Argomento(11)
            Label_Arg11.Visible = True
            NumericUpDown11.Visible = True
            NumericUpDown11.Maximum = ContArg(11)
        End If

        If ContTotalArgomenti >= 12 Then
            Label_Arg12.Text = Argomento(12)
            Label_Arg12.Visible = True
            NumericUpDown12.Visible = True
            NumericUpDown12.Maximum = ContArg(12)
        End If

        If ContTotalArgomenti >= 13 Then
            Label_Arg13.Text = Argomento(13)
            Label_Arg13.Visible = True
            NumericUpDown13.Visible = True
            NumericUpDown13.Maximum = ContArg(13)
        End If

        If ContTotalArgomenti >= 14 Then
            Label_Arg14.Text = Argomento(14)
            Label_Arg14.Visible = True
            NumericUpDown14.Visible = True
            NumericUpDown14.Maximum = ContArg(14)
        End If

        If ContTotalArgomenti >= 15 Then
            Label_Arg15.Text = Argomento(15)
            Label_Arg15.Visible = True
            NumericUpDown15.Visible = True
            NumericUpDown15.Maximum = ContArg(15)
        End If

        If ContTotalArgomenti >= 16 Then
            Label_Arg16.Text = Argomento(16)
            Label_Arg16.Visible = True
            NumericUpDown16.Visible = True
            NumericUpDown16.Maximum = ContArg(16)
        End If

        If ContTotalArgomenti >= 17 Then
            Label_Arg17.Text = Argomento(17)
            Label_Arg17.Visible = True
            NumericUpDown17.Visible = True
            NumericUpDown17.Maximum = ContArg(17)
        End If

        If ContTotalArgomenti >= 18 Then
            Label_Arg18.Text = Argomento(18)
            Label_Arg18.Visible = True
            NumericUpDown18.Visible = True
            NumericUpDown18.Maximum = ContArg(18)
        End If

        If ContTotalArgomenti >= 19 Then
            Label_Arg19.Text = Argomento(19)
            Label_Arg19.Visible = True
            NumericUpDown19.Visible = True
            NumericUpDown19.Maximum = ContArg(19)
        End If

        If ContTotalArgomenti >= 20 Then
            Label_Arg20.Text = Argomento(20)
            Label_Arg20.Visible = True
            NumericUpDown20.Visible = True
            ' The twentieth pair is the last one; the reset and draw code work on the same twenty
            ' spinners.
            NumericUpDown20.Maximum = ContArg(20)
        End If

    End Sub
    ''' <summary>
    ''' Reads the twenty spinners, shows the number of questions per exam, and regroups the question
    ''' bank by topic for the generation step.
    ''' </summary>
    Private Sub Button_Conferma_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Conferma.Click

        ' Declared Decimal because NumericUpDown.Value is Decimal; the sum is only shown in the
        ' label and is not passed on.
        Dim Domande_per_ciascun_Test As Decimal
        Dim Cont_domande_Per_Test As Integer

        ' Every spinner is summed, including those of topics not in use, which add whatever value
        ' they hold. For example, 3 from topic 1, 2 from topic 2 and 0 elsewhere gives "Domande
        ' per ciascun Test = 5".
        Domande_per_ciascun_Test = NumericUpDown1.Value + NumericUpDown2.Value + NumericUpDown3.Value + NumericUpDown4.Value + NumericUpDown5.Value + NumericUpDown6.Value _
        + NumericUpDown7.Value + NumericUpDown8.Value + NumericUpDown9.Value + NumericUpDown10.Value + NumericUpDown11.Value + NumericUpDown12.Value + NumericUpDown13.Value + NumericUpDown14.Value + NumericUpDown15.Value _
        + NumericUpDown16.Value + NumericUpDown17.Value + NumericUpDown18.Value + NumericUpDown19.Value + NumericUpDown20.Value

        Label_Domande.Text = "Domande per ciascun Test = " & Domande_per_ciascun_Test


        'Trasferimento delle domande da db aereo a db argomenti provvisori

        For i = 1 To ContTotalArgomenti

            ' The counter restarts for each topic, so row i of the per-topic arrays is filled from
            ' column 1 upward. Pressing Conferma again rewrites the same cells from column 1.
            Cont_domande_Per_Test = 0

            ' Scans the whole bank once per topic, so the work grows as the number of topics times
            ' the number of questions.
            For j = 1 To ContTotalDomande

                ' A question is assigned to a topic when its topic field equals the topic name
                ' under the = string comparison, so the bank's order is kept inside each row. For
                ' example, if questions 2, 5 and 9 carry topic 1's name, they land in columns 1, 2
                ' and 3 of row 1.
                If Argomento(i) = ARG(j) Then
                    ' Genera draws columns 1 to ContArg(i), so it reads filled cells only when
                    ' ContArg(i) equals the number of matches counted here for topic i.
                    Cont_domande_Per_Test = Cont_domande_Per_Test + 1
                    ' All six arrays are written at the same (topic, column) position. This lets
                    ' the generator rebuild a question, its three options, its correct answer and
                    ' its topic from one drawn column index.
                    DOMarg(i, Cont_domande_Per_Test) = DOM(j)
                    RISPAarg(i, Cont_domande_Per_Test) = RISP_A(j)
                    RISPBarg(i, Cont_domande_Per_Test) = RISP_B(j)
                    RISPCarg(i, Cont_domande_Per_Test) = RISP_C(j)
                    RISPESATTAarg(i, Cont_domande_Per_Test) = RISP_Esatta(j)
                    ARGarg(i, Cont_domande_Per_Test) = ARG(j)


                End If
            Next
        Next

        ' Generation reads the arrays filled above, so it is enabled only at the end of this
        ' handler.
        Button_Genera.Enabled = True
    End Sub

    ''' <summary>
    ''' Sets every spinner back to 0 and resets the label to match. The per-topic arrays and the
    ''' enabled state of Button_Genera stay as Conferma left them, so Genera can still run; it would
    ''' then produce exams holding only headings and the closing marker.
    ''' </summary>
    Private Sub Button_Cancella_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Cancella.Click

        NumericUpDown1.Value = 0
        NumericUpDown2.Value = 0
        NumericUpDown3.Value = 0
        NumericUpDown4.Value = 0
        NumericUpDown5.Value = 0
        NumericUpDown6.Value = 0
        NumericUpDown7.Value = 0
        NumericUpDown8.Value = 0
        NumericUpDown9.Value = 0
        NumericUpDown10.Value = 0
        NumericUpDown11.Value = 0
        NumericUpDown12.Value = 0
        NumericUpDown13.Value = 0
        NumericUpDown14.Value = 0
        NumericUpDown15.Value = 0
        NumericUpDown16.Value = 0
        NumericUpDown17.Value = 0
        NumericUpDown18.Value = 0
        NumericUpDown19.Value = 0
        NumericUpDown20.Value = 0

        Label_Domande.Text = "Domande per ciascun Test = 0"

    End Sub

    ''' <summary>
    ''' Writes the exams. Every exam takes the counts set in the spinners for each topic, but each
    ''' exam makes its own draws from the shared generator, so two exams can share questions or even
    ''' match. Output goes to the fixed folder C:\TEST, which must already exist, because FileStream
    ''' does not create missing folders.
    ''' </summary>
    Private Sub Button_Genera_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Genera.Click


        ' The number of exams requested, 1 to 500 in the designer.
        Nr_Test_Generati = NumericUpDown_Test_da_Generare.Value


        'Controllo se nella cartella esistono file precedenti

        If System.IO.File.Exists("C:\TEST\Griglia_Risposte.pdf") = True Then

            ' The grid PDF is the last file written in a run, so finding it is treated as the sign
            ' of an earlier run, and nothing is generated. Only this file is checked. The text
            ' files are opened in append mode, so a leftover CompitoN.txt without a grid would get
            ' the new text after its old content.
            MsgBox("Nella cartella C:\TEST esistono file di elaborazioni precedenti ! Bisogna cancellarli !", , "ATTENZIONE !")
        Else




        'Generazione dei compiti

        Dim Griglia_risposte As New List(Of String)
        Dim Cont_Griglia_Risposte As Integer = 0

        ' The grid collects one line per exam across the whole run and is written once, after the
        ' exam loop, so it is created outside that loop.
        Griglia_risposte.Add("GRIGLIA DELLE RISPOSTE ESATTE ")
        Griglia_risposte.Add(ControlChars.NewLine)
        Griglia_risposte.Add("Compito Nr.   -    Domanda1    -    Domanda2    -    Domanda3    -    ..... ")
        Griglia_risposte.Add(ControlChars.NewLine)
        Griglia_risposte.Add(ControlChars.NewLine)

        ' The upper bound is read from the spinner again rather than from Nr_Test_Generati; both
        ' hold the same value here. q is the exam number used in headings and file names, starting
        ' at 1.
        For q = 1 To NumericUpDown_Test_da_Generare.Value

            ' This exam's grid line starts here. It grows by one "n > answer" item per question in
            ' the topic blocks below and is closed by the two newlines added at the end of the
            ' exam.
            Griglia_risposte.Add("Compito Nr." & q & "   ")

            ' Holds the distinct column indices of row 1 picked for this exam, in draw order; that
            ' order becomes the order of topic 1's questions on the page.
            Dim Giochiamo1 = New List(Of Integer)

            ' Rejection sampling: draws repeat until the list holds as many indices as the spinner
            ' asks for, and any index already taken is skipped. A request of 0 skips the loop. The
            ' loop ends only because the spinner's Maximum equals ContArg(1), and the closer the
            ' request is to ContArg(1), the more draws are wasted near the end.
            While Giochiamo1.Count <> NumericUpDown1.Value

                ' Random.Next excludes its upper bound, so adding 1 makes the range 1 to
                ' ContArg(1) inclusive, matching the 1-based columns filled by Conferma. For
                ' example, ContArg(1) = 5 gives values 1 to 5.
                Dim NumeroACaso1 = Generatore_Casuale.Next(1, ContArg(1) + 1)

                ' IndexOf returns -1 when the value is absent, so only new indices are kept. For
                ' example, with a request of 3, the draws 4, 2, 4, 5 give the list 4, 2, 5, and
                ' the exam shows columns 4, 2 and 5 of row 1 as questions 1 to 3.
                If Giochiamo1.IndexOf(NumeroACaso1) = -1 Then
                    Giochiamo1.Add(NumeroACaso1)
                End If
            End While



            'Creo 2   Liste di appoggio servono per scrive contenuto classe e  se le mischio mi perdo tut
            Dim Total_Terns As New List(Of String)
            ' The exam and its key are built as two parallel lists of text pieces. Each piece
            ' later becomes one text-file write and one PDF Phrase, so list order is page order.
            Dim Total_Terns_solutions As New List(Of String)

            ' Both counters start at 0 for every exam and grow by one per question, in the same
            ' topic and draw order. So question n in the exam is entry n in the key and item n in
            ' the grid. For example, 3 questions from topic 1 and 2 from topic 2 are numbered 1 to
            ' 5 in all three outputs.
            Dim Cont_Total_Terns As Integer = 0
            Dim Cont_Total_Terns_solutions As Integer = 0


            'Primo inserimento exam
            Total_Terns_solutions.Add("COMPITO Nr.")
            ' The exam number is added as a separate piece and converted to text, so the heading
            ' reads "COMPITO Nr." followed directly by the number.
            Total_Terns_solutions.Add(q)
            Total_Terns_solutions.Add(" - RISPOSTE")
            Total_Terns_solutions.Add(ControlChars.NewLine)
            Total_Terns_solutions.Add(ControlChars.NewLine)

            Total_Terns.Add("COMPITO Nr.")
            Total_Terns.Add(q)
            Total_Terns.Add(" - DOMANDE A RISPOSTA MULTIPLA ")
            Total_Terns.Add(ControlChars.NewLine)
            Total_Terns.Add(ControlChars.NewLine)


            'Riorganizzo db con domande random


            For i = 0 To Giochiamo1.Count - 1

                ' Each question becomes seven pieces: the numbered stem, a blank line, options A,
                ' B and C, and two blank lines. The stem and all options come from the same drawn
                ' column of row 1.
                Cont_Total_Terns = Cont_Total_Terns + 1

                Total_Terns.Add(Cont_Total_Terns & "  " & DOMarg(1, Giochiamo1(i)) & ControlChars.NewLine)
                Total_Terns.Add((ControlChars.NewLine))
                Total_Terns.Add(("A >  " & RISPAarg(1, Giochiamo1(i)) & ControlChars.NewLine))
                Total_Terns.Add(("B >  " & RISPBarg(1, Giochiamo1(i)) & ControlChars.NewLine))
                Total_Terns.Add(("C >  " & RISPCarg(1, Giochiamo1(i)) & ControlChars.NewLine))
                Total_Terns.Add(ControlChars.NewLine)
                Total_Terns.Add(ControlChars.NewLine)

            Next
            ' A second pass over the same list in the same order writes the key, so its numbering
            ' lines up with the exam text above.
            For j = 0 To Giochiamo1.Count - 1

                Cont_Total_Terns_solutions = Cont_Total_Terns_solutions + 1

                ' Each key entry pairs the correct answer with the topic name stored for that
                ' question.
                Total_Terns_solutions.Add((Cont_Total_Terns_solutions & " Giusta:  " & RISPESATTAarg(1, Giochiamo1(j)) & "    Argomento:  "))
                Total_Terns_solutions.Add((ARGarg(1, Giochiamo1(j)) & ControlChars.NewLine))
                Total_Terns_solutions.Add(ControlChars.NewLine)
                Total_Terns_solutions.Add(ControlChars.NewLine)

                ' The grid item reuses the key's running number, so it reads as the question
                ' number, " > " and the correct answer, all on this exam's single grid line.
                Griglia_risposte.Add(Cont_Total_Terns_solutions & " > " & RISPESATTAarg(1, Giochiamo1(j)) & "   ")

            Next



            ' Topic 2 repeats topic 1's steps with its own spinner and row 2. Its questions follow
            ' topic 1's, and numbering continues from Cont_Total_Terns, so with 3 questions from
            ' topic 1, its first question is number 4.
            Dim Giochiamo2 = New List(Of Integer)

            While Giochiamo2.Count <> NumericUpDown2.Value

                ' Draws come from the same shared generator, so topic 2's picks depend on how many
                ' draws topic 1 used in this exam.
                Dim NumeroaCaso2 = Generatore_Casuale.Next(1, ContArg(2) + 1)

                If Giochiamo2.IndexOf(NumeroaCaso2) = -1 Then
                    Giochiamo2.Add(NumeroaCaso2)
                End If
            End While


            ' The exam text for topic 2 looks up each index of Giochiamo2 in row 2 of the
            ' per-topic arrays.
            For k = 0 To Giochiamo2.Count - 1

                Cont_Total_Terns = Cont_Total_Terns + 1

                Total_Terns.Add(Cont_Total_Terns & "  " & DOMarg(2, Giochiamo2(k)) & ControlChars.NewLine)
                Total_Terns.Add((ControlChars.NewLine))
                Total_Terns.Add(("A >  " & RISPAarg(2, Giochiamo2(k)) & ControlChars.NewLine))
                Total_Terns.Add(("B >  " & RISPBarg(2, Giochiamo2(k)) & ControlChars.NewLine))
                Total_Terns.Add(("C >  " & RISPCarg(2, Giochiamo2(k)) & ControlChars.NewLine))
                Total_Terns.Add(ControlChars.NewLine)
                Total_Terns.Add(ControlChars.NewLine)

            Next

            ' Key and grid entries for topic 2 follow the same order as the exam text written just
            ' above.
            For j = 0 To Giochiamo2.Count - 1

                Cont_Total_Terns_solutions = Cont_Total_Terns_solutions + 1

                Total_Terns_solutions.Add((Cont_Total_Terns_solutions & " Giusta:  " & RISPESATTAarg(2, Giochiamo2(j)) & "    Argomento:  "))
                Total_Terns_solutions.Add((ARGarg(2, Giochiamo2(j)) & ControlChars.NewLine))
                Total_Terns_solutions.Add(ControlChars.NewLine)
                Total_Terns_solutions.Add(ControlChars.NewLine)

                Griglia_risposte.Add(Cont_Total_Terns_solutions & " > " & RISPESATTAarg(2, Giochiamo2(j)) & "   ")

            Next

            ' Topic 3 block, reading row 3; the request is capped by NumericUpDown3's Maximum,
            ' which Load sets to ContArg(3).
            Dim Giochiamo3 = New List(Of Integer)

            While Giochiamo3.Count <> NumericUpDown3.Value

                Dim NumeroaCaso3 = Generatore_Casuale.Next(1, ContArg(3) + 1)

                If Giochiamo3.IndexOf(NumeroaCaso3) = -1 Then
                    Giochiamo3.Add(NumeroaCaso3)
                End If
            End While


            For k = 0 To Giochiamo3.Count - 1

                Cont_Total_Terns = Cont_Total_Terns + 1

                Total_Terns.Add(Cont_Total_Terns & "  " & DOMarg(3, Giochiamo3(k)) & ControlChars.NewLine)
                Total_Terns.Add((ControlChars.NewLine))
                Total_Terns.Add(("A >  " & RISPAarg(3, Giochiamo3(k)) & ControlChars.NewLine))
                Total_Terns.Add(("B >  " & RISPBarg(3, Giochiamo3(k)) & ControlChars.NewLine))
                Total_Terns.Add(("C >  " & RISPCarg(3, Giochiamo3(k)) & ControlChars.NewLine))
                Total_Terns.Add(ControlChars.NewLine)
                Total_Terns.Add(ControlChars.NewLine)

            Next

            For j = 0 To Giochiamo3.Count - 1

                Cont_Total_Terns_solutions = Cont_Total_Terns_solutions + 1

                Total_Terns_solutions.Add((Cont_Total_Terns_solutions & " Giusta:  " & RISPESATTAarg(3, Giochiamo3(j)) & "    Argomento:  "))
                Total_Terns_solutions.Add((ARGarg(3, Giochiamo3(j)) & ControlChars.NewLine))
                Total_Terns_solutions.Add(ControlChars.NewLine)
                Total_Terns_solutions.Add(ControlChars.NewLine)

                Griglia_risposte.Add(Cont_Total_Terns_solutions & " > " & RISPESATTAarg(3, Giochiamo3(j)) & "   ")

            Next

            ' Topic 4 block; when NumericUpDown4 holds 0, it adds nothing to the exam, the key or
            ' the grid.
            Dim Giochiamo4 = New List(Of Integer)

            While Giochiamo4.Count <> NumericUpDown4.Value

                Dim NumeroaCaso4 = Generatore_Casuale.Next(1, ContArg(4) + 1)

                If Giochiamo4.IndexOf(NumeroaCaso4) = -1 Then
                    Giochiamo4.Add(NumeroaCaso4)
                End If
            End While

            For k = 0 To Giochiamo4.Count - 1

                Cont_Total_Terns = Cont_Total_Terns + 1

                Total_Terns.Add(Cont_Total_Terns & "  " & DOMarg(4, Giochiamo4(k)) & ControlChars.NewLine)
                Total_Terns.Add((ControlChars.NewLine))
                Total_Terns.Add(("A >  " & RISPAarg(4, Giochiamo4(k)) & ControlChars.NewLine))
                Total_Terns.Add(("B >  " & RISPBarg(4, Giochiamo4(k)) & ControlChars.NewLine))
                Total_Terns.Add(("C >  " & RISPCarg(4, Giochiamo4(k)) & ControlChars.NewLine))
                Total_Terns.Add(ControlChars.NewLine)
                Total_Terns.Add(ControlChars.NewLine)

            Next

            For j = 0 To Giochiamo4.Count - 1

                Cont_Total_Terns_solutions = Cont_Total_Terns_solutions + 1

                Total_Terns_solutions.Add((Cont_Total_Terns_solutions & " Giusta:  " & RISPESATTAarg(4, Giochiamo4(j)) & "    Argomento:  "))
                Total_Terns_solutions.Add((ARGarg(4, Giochiamo4(j)) & ControlChars.NewLine))
                Total_Terns_solutions.Add(ControlChars.NewLine)
                Total_Terns_solutions.Add(ControlChars.NewLine)

                Griglia_risposte.Add(Cont_Total_Terns_solutions & " > " & RISPESATTAarg(4, Giochiamo4(j)) & "   ")

            Next

            ' Topic 5 block; when its spinner is 0, the draw loop never starts, so ContArg(5) is
            ' not read.
            Dim Giochiamo5 = New List(Of Integer)

            While Giochiamo5.Count <> NumericUpDown5.Value

                Dim NumeroaCaso5 = Generatore_Casuale.Next(1, ContArg(5) + 1)

                If Giochiamo5.IndexOf(NumeroaCaso5) = -1 Then
                    Giochiamo5.Add(NumeroaCaso5)
                End If
            End While


            For k = 0 To Giochiamo5.Count - 1

                Cont_Total_Terns = Cont_Total_Terns + 1

                Total_Terns.Add(Cont_Total_Terns & "  " & DOMarg(5, Giochiamo5(k)) & ControlChars.NewLine)
                Total_Terns.Add((ControlChars.NewLine))
                Total_Terns.Add(("A >  " & RISPAarg(5, Giochiamo5(k)) & ControlChars.NewLine))
                Total_Terns.Add(("B >  " & RISPBarg(5, Giochiamo5(k)) & ControlChars.NewLine))
                Total_Terns.Add(("C >  " & RISPCarg(5, Giochiamo5(k)) & ControlChars.NewLine))
                Total_Terns.Add(ControlChars.NewLine)
                Total_Terns.Add(ControlChars.NewLine)

            Next

            For j = 0 To Giochiamo5.Count - 1

                Cont_Total_Terns_solutions = Cont_Total_Terns_solutions + 1

                Total_Terns_solutions.Add((Cont_Total_Terns_solutions & " Giusta:  " & RISPESATTAarg(5, Giochiamo5(j)) & "    Argomento:  "))
                Total_Terns_solutions.Add((ARGarg(5, Giochiamo5(j)) & ControlChars.NewLine))
                Total_Terns_solutions.Add(ControlChars.NewLine)
                Total_Terns_solutions.Add(ControlChars.NewLine)

                Griglia_risposte.Add(Cont_Total_Terns_solutions & " > " & RISPESATTAarg(5, Giochiamo5(j)) & "   ")

            Next

            ' Topic 6 block; like every topic, it builds a fresh index list for each exam, so the
            ' exams draw independently of each other.
            Dim Giochiamo6 = New List(Of Integer)

            While Giochiamo6.Count <> NumericUpDown6.Value

                Dim NumeroaCaso6 = Generatore_Casuale.Next(1, ContArg(6) + 1)

                If Giochiamo6.IndexOf(NumeroaCaso6) = -1 Then
                    Giochiamo6.Add(NumeroaCaso6)
                End If
            End While


            For k = 0 To Giochiamo6.Count - 1

                Cont_Total_Terns = Cont_Total_Terns + 1

                Total_Terns.Add(Cont_Total_Terns & "  " & DOMarg(6, Giochiamo6(k)) & ControlChars.NewLine)
                Total_Terns.Add((ControlChars.NewLine))
                Total_Terns.Add(("A >  " & RISPAarg(6, Giochiamo6(k)) & ControlChars.NewLine))
                Total_Terns.Add(("B >  " & RISPBarg(6, Giochiamo6(k)) & ControlChars.NewLine))
                Total_Terns.Add(("C >  " & RISPCarg(6, Giochiamo6(k)) & ControlChars.NewLine))
                Total_Terns.Add(ControlChars.NewLine)
                Total_Terns.Add(ControlChars.NewLine)

            Next

            For j = 0 To Giochiamo6.Count - 1

                Cont_Total_Terns_solutions = Cont_Total_Terns_solutions + 1

                Total_Terns_solutions.Add((Cont_Total_Terns_solutions & " Giusta:  " & RISPESATTAarg(6, Giochiamo6(j)) & "    Argomento:  "))
                Total_Terns_solutions.Add((ARGarg(6, Giochiamo6(j)) & ControlChars.NewLine))
                Total_Terns_solutions.Add(ControlChars.NewLine)
                Total_Terns_solutions.Add(ControlChars.NewLine)

                Griglia_risposte.Add(Cont_Total_Terns_solutions & " > " & RISPESATTAarg(6, Giochiamo6(j)) & "   ")

            Next

            ' Topic 7 block, reading row 7; the order of the draws is the order in which its
            ' questions are printed.
            Dim Giochiamo7 = New List(Of Integer)

            While Giochiamo7.Count <> NumericUpDown7.Value

                Dim NumeroaCaso7 = Generatore_Casuale.Next(1, ContArg(7) + 1)

                If Giochiamo7.IndexOf(NumeroaCaso7) = -1 Then
                    Giochiamo7.Add(NumeroaCaso7)
                End If
            End While


            For k = 0 To Giochiamo7.Count - 1

                Cont_Total_Terns = Cont_Total_Terns + 1

                Total_Terns.Add(Cont_Total_Terns & "  " & DOMarg(7, Giochiamo7(k)) & ControlChars.NewLine)
                Total_Terns.Add((ControlChars.NewLine))
                Total_Terns.Add(("A >  " & RISPAarg(7, Giochiamo7(k)) & ControlChars.NewLine))
                Total_Terns.Add(("B >  " & RISPBarg(7, Giochiamo7(k)) & ControlChars.NewLine))
                Total_Terns.Add(("C >  " & RISPCarg(7, Giochiamo7(k)) & ControlChars.NewLine))
                Total_Terns.Add(ControlChars.NewLine)
                Total_Terns.Add(ControlChars.NewLine)

            Next

            For j = 0 To Giochiamo7.Count - 1

                Cont_Total_Terns_solutions = Cont_Total_Terns_solutions + 1

                Total_Terns_solutions.Add((Cont_Total_Terns_solutions & " Giusta:  " & RISPESATTAarg(7, Giochiamo7(j)) & "    Argomento:  "))
                Total_Terns_solutions.Add((ARGarg(7, Giochiamo7(j)) & ControlChars.NewLine))
                Total_Terns_solutions.Add(ControlChars.NewLine)
                Total_Terns_solutions.Add(ControlChars.NewLine)

                Griglia_risposte.Add(Cont_Total_Terns_solutions & " > " & RISPESATTAarg(7, Giochiamo7(j)) & "   ")

            Next

            ' Topic 8 block, same shape: draw distinct columns of row 8, write the exam text, then
            ' the key and grid entries.
            Dim Giochiamo8 = New List(Of Integer)

            While Giochiamo8.Count <> NumericUpDown8.Value

                Dim NumeroaCaso8 = Generatore_Casuale.Next(1, ContArg(8) + 1)

                If Giochiamo8.IndexOf(NumeroaCaso8) = -1 Then
                    Giochiamo8.Add(NumeroaCaso8)
                End If
            End While


            For k = 0 To Giochiamo8.Count - 1

                Cont_Total_Terns = Cont_Total_Terns + 1

                Total_Terns.Add(Cont_Total_Terns & "  " & DOMarg(8, Giochiamo8(k)) & ControlChars.NewLine)
                Total_Terns.Add((ControlChars.NewLine))
                Total_Terns.Add(("A >  " & RISPAarg(8, Giochiamo8(k)) & ControlChars.NewLine))
                Total_Terns.Add(("B >  " & RISPBarg(8, Giochiamo8(k)) & ControlChars.NewLine))
                Total_Terns.Add(("C >  " & RISPCarg(8, Giochiamo8(k)) & ControlChars.NewLine))
                Total_Terns.Add(ControlChars.NewLine)
                Total_Terns.Add(ControlChars.NewLine)

            Next

            For j = 0 To Giochiamo8.Count - 1

                Cont_Total_Terns_solutions = Cont_Total_Terns_solutions + 1

                Total_Terns_solutions.Add((Cont_Total_Terns_solutions & " Giusta:  " & RISPESATTAarg(8, Giochiamo8(j)) & "    Argomento:  "))
                Total_Terns_solutions.Add((ARGarg(8, Giochiamo8(j)) & ControlChars.NewLine))
                Total_Terns_solutions.Add(ControlChars.NewLine)
                Total_Terns_solutions.Add(ControlChars.NewLine)

                Griglia_risposte.Add(Cont_Total_Terns_solutions & " > " & RISPESATTAarg(8, Giochiamo8(j)) & "   ")

            Next

            ' Topic 9 block; each question drawn here takes the next number after those from
            ' topics 1 to 8.
            Dim Giochiamo9 = New List(Of Integer)

            While Giochiamo9.Count <> NumericUpDown9.Value

                Dim NumeroaCaso9 = Generatore_Casuale.Next(1, ContArg(9) + 1)

                If Giochiamo9.IndexOf(NumeroaCaso9) = -1 Then
                    Giochiamo9.Add(NumeroaCaso9)
                End If
            End While


            For k = 0 To Giochiamo9.Count - 1

                Cont_Total_Terns = Cont_Total_Terns + 1

                Total_Terns.Add(Cont_Total_Terns & "  " & DOMarg(9, Giochiamo9(k)) & ControlChars.NewLine)
                Total_Terns.Add((ControlChars.NewLine))
                Total_Terns.Add(("A >  " & RISPAarg(9, Giochiamo9(k)) & ControlChars.NewLine))
                Total_Terns.Add(("B >  " & RISPBarg(9, Giochiamo9(k)) & ControlChars.NewLine))
                Total_Terns.Add(("C >  " & RISPCarg(9, Giochiamo9(k)) & ControlChars.NewLine))
                Total_Terns.Add(ControlChars.NewLine)
                Total_Terns.Add(ControlChars.NewLine)

            Next

            For j = 0 To Giochiamo9.Count - 1

                Cont_Total_Terns_solutions = Cont_Total_Terns_solutions + 1

                Total_Terns_solutions.Add((Cont_Total_Terns_solutions & " Giusta:  " & RISPESATTAarg(9, Giochiamo9(j)) & "    Argomento:  "))
                Total_Terns_solutions.Add((ARGarg(9, Giochiamo9(j)) & ControlChars.NewLine))
                Total_Terns_solutions.Add(ControlChars.NewLine)
                Total_Terns_solutions.Add(ControlChars.NewLine)

                Griglia_risposte.Add(Cont_Total_Terns_solutions & " > " & RISPESATTAarg(9, Giochiamo9(j)) & "   ")

            Next

            ' Topic 10 block. For example, with two questions from each of topics 1 to 9, topic
            ' 10's first question is numbered 19.
            Dim Giochiamo10 = New List(Of Integer)

            While Giochiamo10.Count <> NumericUpDown10.Value

                Dim NumeroaCaso10 = Generatore_Casuale.Next(1, ContArg(10) + 1)

                If Giochiamo10.IndexOf(NumeroaCaso10) = -1 Then
                    Giochiamo10.Add(NumeroaCaso10)
                End If
            End While


            For k = 0 To Giochiamo10.Count - 1

                Cont_Total_Terns = Cont_Total_Terns + 1

                Total_Terns.Add(Cont_Total_Terns & "  " & DOMarg(10, Giochiamo10(k)) & ControlChars.NewLine)
                Total_Terns.Add((ControlChars.NewLine))
                Total_Terns.Add(("A >  " & RISPAarg(10, Giochiamo10(k)) & ControlChars.NewLine))
                Total_Terns.Add(("B >  " & RISPBarg(10, Giochiamo10(k)) & ControlChars.NewLine))
                Total_Terns.Add(("C >  " & RISPCarg(10, Giochiamo10(k)) & ControlChars.NewLine))
                Total_Terns.Add(ControlChars.NewLine)
                Total_Terns.Add(ControlChars.NewLine)

            Next

            For j = 0 To Giochiamo10.Count - 1

                Cont_Total_Terns_solutions = Cont_Total_Terns_solutions + 1

                Total_Terns_solutions.Add((Cont_Total_Terns_solutions & " Giusta:  " & RISPESATTAarg(10, Giochiamo10(j)) & "    Argomento:  "))
                Total_Terns_solutions.Add((ARGarg(10, Giochiamo10(j)) & ControlChars.NewLine))
                Total_Terns_solutions.Add(ControlChars.NewLine)
                Total_Terns_solutions.Add(ControlChars.NewLine)

                Griglia_risposte.Add(Cont_Total_Terns_solutions & " > " & RISPESATTAarg(10, Giochiamo10(j)) & "   ")

            Next

            ' Topic 11 block; Load sets up NumericUpDown11 and its cap only when at least 11
            ' topics exist.
            Dim Giochiamo11 = New List(Of Integer)

            While Giochiamo11.Count <> NumericUpDown11.Value

                Dim NumeroaCaso11 = Generatore_Casuale.Next(1, ContArg(11) + 1)

                If Giochiamo11.IndexOf(NumeroaCaso11) = -1 Then
                    Giochiamo11.Add(NumeroaCaso11)
                End If
            End While


            For k = 0 To Giochiamo11.Count - 1

                Cont_Total_Terns = Cont_Total_Terns + 1

                Total_Terns.Add(Cont_Total_Terns & "  " & DOMarg(11, Giochiamo11(k)) & ControlChars.NewLine)
                Total_Terns.Add((ControlChars.NewLine))
                Total_Terns.Add(("A >  " & RISPAarg(11, Giochiamo11(k)) & ControlChars.NewLine))
                Total_Terns.Add(("B >  " & RISPBarg(11, Giochiamo11(k)) & ControlChars.NewLine))
                Total_Terns.Add(("C >  " & RISPCarg(11, Giochiamo11(k)) & ControlChars.NewLine))
                Total_Terns.Add(ControlChars.NewLine)
                Total_Terns.Add(ControlChars.NewLine)

            Next

            For j = 0 To Giochiamo11.Count - 1

                Cont_Total_Terns_solutions = Cont_Total_Terns_solutions + 1

                Total_Terns_solutions.Add((Cont_Total_Terns_solutions & " Giusta:  " & RISPESATTAarg(11, Giochiamo11(j)) & "    Argomento:  "))
                Total_Terns_solutions.Add((ARGarg(11, Giochiamo11(j)) & ControlChars.NewLine))
                Total_Terns_solutions.Add(ControlChars.NewLine)
                Total_Terns_solutions.Add(ControlChars.NewLine)

                Griglia_risposte.Add(Cont_Total_Terns_solutions & " > " & RISPESATTAarg(11, Giochiamo11(j)) & "   ")

            Next

            ' Topic 12 block; its grid items go on the same exam line as those of every earlier
            ' topic, so an exam with many questions gives a long grid line.
            Dim Giochiamo12 = New List(Of Integer)

            While Giochiamo12.Count <> NumericUpDown12.Value

                Dim NumeroaCaso12 = Generatore_Casuale.Next(1, ContArg(12) + 1)

                If Giochiamo12.IndexOf(NumeroaCaso12) = -1 Then
                    Giochiamo12.Add(NumeroaCaso12)
                End If
            End While


            For k = 0 To Giochiamo12.Count - 1

                Cont_Total_Terns = Cont_Total_Terns + 1

                Total_Terns.Add(Cont_Total_Terns & "  " & DOMarg(12, Giochiamo12(k)) & ControlChars.NewLine)
                Total_Terns.Add((ControlChars.NewLine))
                Total_Terns.Add(("A >  " & RISPAarg(12, Giochiamo12(k)) & ControlChars.NewLine))
                Total_Terns.Add(("B >  " & RISPBarg(12, Giochiamo12(k)) & ControlChars.NewLine))
                Total_Terns.Add(("C >  " & RISPCarg(12, Giochiamo12(k)) & ControlChars.NewLine))
                Total_Terns.Add(ControlChars.NewLine)
                Total_Terns.Add(ControlChars.NewLine)

            Next

            For j = 0 To Giochiamo12.Count - 1

                Cont_Total_Terns_solutions = Cont_Total_Terns_solutions + 1

                Total_Terns_solutions.Add((Cont_Total_Terns_solutions & " Giusta:  " & RISPESATTAarg(12, Giochiamo12(j)) & "    Argomento:  "))
                Total_Terns_solutions.Add((ARGarg(12, Giochiamo12(j)) & ControlChars.NewLine))
                Total_Terns_solutions.Add(ControlChars.NewLine)
                Total_Terns_solutions.Add(ControlChars.NewLine)

                Griglia_risposte.Add(Cont_Total_Terns_solutions & " > " & RISPESATTAarg(12, Giochiamo12(j)) & "   ")

            Next

            ' Topic 13 block, drawing columns 1 to ContArg(13) of row 13.
            Dim Giochiamo13 = New List(Of Integer)

            While Giochiamo13.Count <> NumericUpDown13.Value

                Dim NumeroaCaso13 = Generatore_Casuale.Next(1, ContArg(13) + 1)

                If Giochiamo13.IndexOf(NumeroaCaso13) = -1 Then
                    Giochiamo13.Add(NumeroaCaso13)
                End If
            End While


            For k = 0 To Giochiamo13.Count - 1

                Cont_Total_Terns = Cont_Total_Terns + 1

                Total_Terns.Add(Cont_Total_Terns & "  " & DOMarg(13, Giochiamo13(k)) & ControlChars.NewLine)
                Total_Terns.Add((ControlChars.NewLine))
                Total_Terns.Add(("A >  " & RISPAarg(13, Giochiamo13(k)) & ControlChars.NewLine))
                Total_Terns.Add(("B >  " & RISPBarg(13, Giochiamo13(k)) & ControlChars.NewLine))
                Total_Terns.Add(("C >  " & RISPCarg(13, Giochiamo13(k)) & ControlChars.NewLine))
                Total_Terns.Add(ControlChars.NewLine)
                Total_Terns.Add(ControlChars.NewLine)

            Next

            For j = 0 To Giochiamo13.Count - 1

                Cont_Total_Terns_solutions = Cont_Total_Terns_solutions + 1

                Total_Terns_solutions.Add((Cont_Total_Terns_solutions & " Giusta:  " & RISPESATTAarg(13, Giochiamo13(j)) & "    Argomento:  "))
                Total_Terns_solutions.Add((ARGarg(13, Giochiamo13(j)) & ControlChars.NewLine))
                Total_Terns_solutions.Add(ControlChars.NewLine)
                Total_Terns_solutions.Add(ControlChars.NewLine)

                Griglia_risposte.Add(Cont_Total_Terns_solutions & " > " & RISPESATTAarg(13, Giochiamo13(j)) & "   ")

            Next

            ' Topic 14 block; the key entries again use the shared running number, keeping exam
            ' and key aligned.
            Dim Giochiamo14 = New List(Of Integer)

            While Giochiamo14.Count <> NumericUpDown14.Value

                Dim NumeroaCaso14 = Generatore_Casuale.Next(1, ContArg(14) + 1)

                If Giochiamo14.IndexOf(NumeroaCaso14) = -1 Then
                    Giochiamo14.Add(NumeroaCaso14)
                End If
            End While


            For k = 0 To Giochiamo14.Count - 1

                Cont_Total_Terns = Cont_Total_Terns + 1

                Total_Terns.Add(Cont_Total_Terns & "  " & DOMarg(14, Giochiamo14(k)) & ControlChars.NewLine)
                Total_Terns.Add((ControlChars.NewLine))
                Total_Terns.Add(("A >  " & RISPAarg(14, Giochiamo14(k)) & ControlChars.NewLine))
                Total_Terns.Add(("B >  " & RISPBarg(14, Giochiamo14(k)) & ControlChars.NewLine))
                Total_Terns.Add(("C >  " & RISPCarg(14, Giochiamo14(k)) & ControlChars.NewLine))
                Total_Terns.Add(ControlChars.NewLine)
                Total_Terns.Add(ControlChars.NewLine)

            Next

            For j = 0 To Giochiamo14.Count - 1

                Cont_Total_Terns_solutions = Cont_Total_Terns_solutions + 1

                Total_Terns_solutions.Add((Cont_Total_Terns_solutions & " Giusta:  " & RISPESATTAarg(14, Giochiamo14(j)) & "    Argomento:  "))
                Total_Terns_solutions.Add((ARGarg(14, Giochiamo14(j)) & ControlChars.NewLine))
                Total_Terns_solutions.Add(ControlChars.NewLine)
                Total_Terns_solutions.Add(ControlChars.NewLine)

                Griglia_risposte.Add(Cont_Total_Terns_solutions & " > " & RISPESATTAarg(14, Giochiamo14(j)) & "   ")

            Next

            ' Topic 15 block, reading row 15 of all six per-topic arrays through the same drawn
            ' index.
            Dim Giochiamo15 = New List(Of Integer)

            While Giochiamo15.Count <> NumericUpDown15.Value

                Dim NumeroaCaso15 = Generatore_Casuale.Next(1, ContArg(15) + 1)

                If Giochiamo15.IndexOf(NumeroaCaso15) = -1 Then
                    Giochiamo15.Add(NumeroaCaso15)
                End If
            End While


            For k = 0 To Giochiamo15.Count - 1

                Cont_Total_Terns = Cont_Total_Terns + 1

                Total_Terns.Add(Cont_Total_Terns & "  " & DOMarg(15, Giochiamo15(k)) & ControlChars.NewLine)
                Total_Terns.Add((ControlChars.NewLine))
                Total_Terns.Add(("A >  " & RISPAarg(15, Giochiamo15(k)) & ControlChars.NewLine))
                Total_Terns.Add(("B >  " & RISPBarg(15, Giochiamo15(k)) & ControlChars.NewLine))
                Total_Terns.Add(("C >  " & RISPCarg(15, Giochiamo15(k)) & ControlChars.NewLine))
                Total_Terns.Add(ControlChars.NewLine)
                Total_Terns.Add(ControlChars.NewLine)

            Next

            For j = 0 To Giochiamo15.Count - 1

                Cont_Total_Terns_solutions = Cont_Total_Terns_solutions + 1

                Total_Terns_solutions.Add((Cont_Total_Terns_solutions & " Giusta:  " & RISPESATTAarg(15, Giochiamo15(j)) & "    Argomento:  "))
                Total_Terns_solutions.Add((ARGarg(15, Giochiamo15(j)) & ControlChars.NewLine))
                Total_Terns_solutions.Add(ControlChars.NewLine)
                Total_Terns_solutions.Add(ControlChars.NewLine)

                Griglia_risposte.Add(Cont_Total_Terns_solutions & " > " & RISPESATTAarg(15, Giochiamo15(j)) & "   ")

            Next

            ' Topic 16 block; distinct indices keep a question from appearing twice within one
            ' exam.
            Dim Giochiamo16 = New List(Of Integer)

            While Giochiamo16.Count <> NumericUpDown16.Value

                Dim NumeroaCaso16 = Generatore_Casuale.Next(1, ContArg(16) + 1)

                If Giochiamo16.IndexOf(NumeroaCaso16) = -1 Then
                    Giochiamo16.Add(NumeroaCaso16)
                End If
            End While


            For k = 0 To Giochiamo16.Count - 1

                Cont_Total_Terns = Cont_Total_Terns + 1

                Total_Terns.Add(Cont_Total_Terns & "  " & DOMarg(16, Giochiamo16(k)) & ControlChars.NewLine)
                Total_Terns.Add((ControlChars.NewLine))
                Total_Terns.Add(("A >  " & RISPAarg(16, Giochiamo16(k)) & ControlChars.NewLine))
                Total_Terns.Add(("B >  " & RISPBarg(16, Giochiamo16(k)) & ControlChars.NewLine))
                Total_Terns.Add(("C >  " & RISPCarg(16, Giochiamo16(k)) & ControlChars.NewLine))
                Total_Terns.Add(ControlChars.NewLine)
                Total_Terns.Add(ControlChars.NewLine)

            Next

            For j = 0 To Giochiamo16.Count - 1

                Cont_Total_Terns_solutions = Cont_Total_Terns_solutions + 1

                Total_Terns_solutions.Add((Cont_Total_Terns_solutions & " Giusta:  " & RISPESATTAarg(16, Giochiamo16(j)) & "    Argomento:  "))
                Total_Terns_solutions.Add((ARGarg(16, Giochiamo16(j)) & ControlChars.NewLine))
                Total_Terns_solutions.Add(ControlChars.NewLine)
                Total_Terns_solutions.Add(ControlChars.NewLine)

                Griglia_risposte.Add(Cont_Total_Terns_solutions & " > " & RISPESATTAarg(16, Giochiamo16(j)) & "   ")

            Next

            ' Topic 17 block, same draw, exam, key and grid steps as topic 1.
            Dim Giochiamo17 = New List(Of Integer)

            While Giochiamo17.Count <> NumericUpDown17.Value

                Dim NumeroaCaso17 = Generatore_Casuale.Next(1, ContArg(17) + 1)

                If Giochiamo17.IndexOf(NumeroaCaso17) = -1 Then
                    Giochiamo17.Add(NumeroaCaso17)
                End If
            End While


            For k = 0 To Giochiamo17.Count - 1

                Cont_Total_Terns = Cont_Total_Terns + 1

                Total_Terns.Add(Cont_Total_Terns & "  " & DOMarg(17, Giochiamo17(k)) & ControlChars.NewLine)
                Total_Terns.Add((ControlChars.NewLine))
                Total_Terns.Add(("A >  " & RISPAarg(17, Giochiamo17(k)) & ControlChars.NewLine))
                Total_Terns.Add(("B >  " & RISPBarg(17, Giochiamo17(k)) & ControlChars.NewLine))
                Total_Terns.Add(("C >  " & RISPCarg(17, Giochiamo17(k)) & ControlChars.NewLine))
                Total_Terns.Add(ControlChars.NewLine)
                Total_Terns.Add(ControlChars.NewLine)

            Next

            For j = 0 To Giochiamo17.Count - 1

                Cont_Total_Terns_solutions = Cont_Total_Terns_solutions + 1

                Total_Terns_solutions.Add((Cont_Total_Terns_solutions & " Giusta:  " & RISPESATTAarg(17, Giochiamo17(j)) & "    Argomento:  "))
                Total_Terns_solutions.Add((ARGarg(17, Giochiamo17(j)) & ControlChars.NewLine))
                Total_Terns_solutions.Add(ControlChars.NewLine)
                Total_Terns_solutions.Add(ControlChars.NewLine)

                Griglia_risposte.Add(Cont_Total_Terns_solutions & " > " & RISPESATTAarg(17, Giochiamo17(j)) & "   ")

            Next

            ' Topic 18 block, drawing its own distinct indices into row 18.
            Dim Giochiamo18 = New List(Of Integer)

            While Giochiamo18.Count <> NumericUpDown18.Value

                Dim NumeroaCaso18 = Generatore_Casuale.Next(1, ContArg(18) + 1)

                If Giochiamo18.IndexOf(NumeroaCaso18) = -1 Then
                    Giochiamo18.Add(NumeroaCaso18)
                End If
            End While


            For k = 0 To Giochiamo18.Count - 1

                Cont_Total_Terns = Cont_Total_Terns + 1

                Total_Terns.Add(Cont_Total_Terns & "  " & DOMarg(18, Giochiamo18(k)) & ControlChars.NewLine)
                Total_Terns.Add((ControlChars.NewLine))
                Total_Terns.Add(("A >  " & RISPAarg(18, Giochiamo18(k)) & ControlChars.NewLine))
                Total_Terns.Add(("B >  " & RISPBarg(18, Giochiamo18(k)) & ControlChars.NewLine))
                Total_Terns.Add(("C >  " & RISPCarg(18, Giochiamo18(k)) & ControlChars.NewLine))
                Total_Terns.Add(ControlChars.NewLine)
                Total_Terns.Add(ControlChars.NewLine)

            Next

            For j = 0 To Giochiamo18.Count - 1

                Cont_Total_Terns_solutions = Cont_Total_Terns_solutions + 1

                Total_Terns_solutions.Add((Cont_Total_Terns_solutions & " Giusta:  " & RISPESATTAarg(18, Giochiamo18(j)) & "    Argomento:  "))
                Total_Terns_solutions.Add((ARGarg(18, Giochiamo18(j)) & ControlChars.NewLine))
                Total_Terns_solutions.Add(ControlChars.NewLine)
                Total_Terns_solutions.Add(ControlChars.NewLine)

                Griglia_risposte.Add(Cont_Total_Terns_solutions & " > " & RISPESATTAarg(18, Giochiamo18(j)) & "   ")

            Next

            ' Topic 19 block; its numbering continues after all questions from topics 1 to 18.
            Dim Giochiamo19 = New List(Of Integer)

            While Giochiamo19.Count <> NumericUpDown19.Value

                Dim NumeroaCaso19 = Generatore_Casuale.Next(1, ContArg(19) + 1)

                If Giochiamo19.IndexOf(NumeroaCaso19) = -1 Then
                    Giochiamo19.Add(NumeroaCaso19)
                End If
            End While

            For k = 0 To Giochiamo19.Count - 1

                Cont_Total_Terns = Cont_Total_Terns + 1

                Total_Terns.Add(Cont_Total_Terns & "  " & DOMarg(19, Giochiamo19(k)) & ControlChars.NewLine)
                Total_Terns.Add((ControlChars.NewLine))
                Total_Terns.Add(("A >  " & RISPAarg(19, Giochiamo19(k)) & ControlChars.NewLine))
                Total_Terns.Add(("B >  " & RISPBarg(19, Giochiamo19(k)) & ControlChars.NewLine))
                Total_Terns.Add(("C >  " & RISPCarg(19, Giochiamo19(k)) & ControlChars.NewLine))
                Total_Terns.Add(ControlChars.NewLine)
                Total_Terns.Add(ControlChars.NewLine)

            Next

            For j = 0 To Giochiamo19.Count - 1

                Cont_Total_Terns_solutions = Cont_Total_Terns_solutions + 1

                Total_Terns_solutions.Add((Cont_Total_Terns_solutions & " Giusta:  " & RISPESATTAarg(19, Giochiamo19(j)) & "    Argomento:  "))
                Total_Terns_solutions.Add((ARGarg(19, Giochiamo19(j)) & ControlChars.NewLine))
                Total_Terns_solutions.Add(ControlChars.NewLine)
                Total_Terns_solutions.Add(ControlChars.NewLine)

                Griglia_risposte.Add(Cont_Total_Terns_solutions & " > " & RISPESATTAarg(19, Giochiamo19(j)) & "   ")

            Next

            ' Topic 20 is the last block; a bank with more than twenty topics contributes nothing
            ' beyond it, because there is no twenty-first spinner.
            Dim Giochiamo20 = New List(Of Integer)

            While Giochiamo20.Count <> NumericUpDown20.Value

                ' As for every topic, the range is 1 to ContArg(20) inclusive, matching the
                ' columns Conferma filled in row 20.
                Dim NumeroaCaso20 = Generatore_Casuale.Next(1, ContArg(20) + 1)

                If Giochiamo20.IndexOf(NumeroaCaso20) = -1 Then
                    Giochiamo20.Add(NumeroaCaso20)
                End If
            End While

            For k = 0 To Giochiamo20.Count - 1

                Cont_Total_Terns = Cont_Total_Terns + 1

                Total_Terns.Add(Cont_Total_Terns & "  " & DOMarg(20, Giochiamo20(k)) & ControlChars.NewLine)
                Total_Terns.Add((ControlChars.NewLine))
                Total_Terns.Add(("A >  " & RISPAarg(20, Giochiamo20(k)) & ControlChars.NewLine))
                Total_Terns.Add(("B >  " & RISPBarg(20, Giochiamo20(k)) & ControlChars.NewLine))
                Total_Terns.Add(("C >  " & RISPCarg(20, Giochiamo20(k)) & ControlChars.NewLine))
                Total_Terns.Add(ControlChars.NewLine)
                Total_Terns.Add(ControlChars.NewLine)

            Next

            For j = 0 To Giochiamo20.Count - 1

                Cont_Total_Terns_solutions = Cont_Total_Terns_solutions + 1

                Total_Terns_solutions.Add((Cont_Total_Terns_solutions & " Giusta:  " & RISPESATTAarg(20, Giochiamo20(j)) & "    Argomento:  "))
                Total_Terns_solutions.Add((ARGarg(20, Giochiamo20(j)) & ControlChars.NewLine))
                Total_Terns_solutions.Add(ControlChars.NewLine)
                Total_Terns_solutions.Add(ControlChars.NewLine)

                Griglia_risposte.Add(Cont_Total_Terns_solutions & " > " & RISPESATTAarg(20, Giochiamo20(j)) & "   ")

            Next

            ' After all twenty topics, two blank lines and the "Fine Elenco" marker close both the
            ' exam and the key.
            Total_Terns.Add((ControlChars.NewLine))
            Total_Terns.Add((ControlChars.NewLine))

            Total_Terns_solutions.Add((ControlChars.NewLine))
            Total_Terns_solutions.Add((ControlChars.NewLine))


            Total_Terns.Add(("Fine Elenco"))
            Total_Terns.Add((ControlChars.NewLine))

            Total_Terns_solutions.Add(("Fine Elenco"))
            Total_Terns_solutions.Add((ControlChars.NewLine))

            '''''''''''Salvataggio compito e risposte su file txt


            If CheckBox_TXT.Checked = True Then

                ' Runs only when the TXT box is checked. Each piece is written with its own
                ' WriteAllText call with append set to True, so the file is opened and closed once
                ' per piece and grows in list order.
                For i = 0 To Total_Terns.Count - 1

                    ' The file name carries the exam number; for example, q = 3 writes to
                    ' C:\TEST\Compito3.txt.
                    My.Computer.FileSystem.WriteAllText("C:\TEST\Compito" & q & ".txt", Total_Terns(i), True)

                Next
                ' The key goes to RisposteN.txt with the same N as the exam, written piece by
                ' piece in the same way.
                For j = 0 To Total_Terns_solutions.Count - 1

                    My.Computer.FileSystem.WriteAllText("C:\TEST\Risposte" & q & ".txt", Total_Terns_solutions(j), True)

                Next

            End If

            '''''''''''''''''''''''''''''''''''''''''''''''''''''


            If CheckBox_PDF.Checked = True Then


                ''''''''''''''''''''''''''Salvataggio compito in formato pdf'''''''''''''''''''''''''''''''''''''

                Dim My_Document1 As New Document(iTextSharp.text.PageSize.A4)

                Dim My_Document_Writer1 As PdfWriter
                Dim My_Stream1 As FileStream

                ' FileMode.Create replaces an existing CompitoN.pdf, whereas the text files are
                ' appended to.
                My_Stream1 = New FileStream("C:\TEST\Compito" & q & ".pdf", FileMode.Create)
                ' GetInstance attaches the writer to the document and stream; it has to come
                ' before Open so that the added content reaches the file.
                My_Document_Writer1 = PdfWriter.GetInstance(My_Document1, My_Stream1)

                ' Arial is loaded from the Windows fonts folder with IDENTITY_H encoding and
                ' embedded in the PDF, so Unicode characters in the questions are drawn with it.
                ' The font file must exist at that path.
                Dim brFont As BaseFont = BaseFont.CreateFont("c:\windows\fonts\arial.ttf", BaseFont.IDENTITY_H, BaseFont.EMBEDDED)
                Dim MyFont As New Font(brFont, 12)

                My_Document1.Open()

                ' Each list piece becomes one Phrase. Phrases run on as continuous text, and the
                ' newline pieces create the line breaks.
                For i = 0 To Total_Terns.Count - 1

                    My_Document1.Add(New Phrase((Total_Terns.Item(i)), MyFont))

                Next

                ' Close completes the PDF and, with iTextSharp's default settings, also closes the
                ' file stream.
                My_Document1.Close()

                ''''''''''''''''''''''''''Salvataggio risposte in formato pdf'''''''''''''''''''''''''''''''''''''


                Dim My_Document2 As New Document(iTextSharp.text.PageSize.A4)

                Dim My_Document_Writer2 As PdfWriter
                Dim My_Stream2 As FileStream

                ' Same steps as for the exam PDF, for the answer key in RisposteN.pdf, with its
                ' own document, writer and stream.
                My_Stream2 = New FileStream("C:\TEST\Risposte" & q & ".pdf", FileMode.Create)
                My_Document_Writer2 = PdfWriter.GetInstance(My_Document2, My_Stream2)

                ' The font is loaded again for this document with the same path and settings as
                ' the exam's.
                Dim brFont2 As BaseFont = BaseFont.CreateFont("c:\windows\fonts\arial.ttf", BaseFont.IDENTITY_H, BaseFont.EMBEDDED)
                Dim MyFont2 As New Font(brFont2, 12)

                My_Document2.Open()

                For i = 0 To Total_Terns_solutions.Count - 1

                    My_Document2.Add(New Phrase((Total_Terns_solutions.Item(i)), MyFont2))

                Next

                My_Document2.Close()
            End If

            ' Ends this exam's line in the grid before the next exam starts.
            Griglia_risposte.Add(ControlChars.NewLine)
            Griglia_risposte.Add(ControlChars.NewLine)

        Next

        ''''''''''''''''''Salvataggio griglia generale delle risposte in formato pdf'''''''''''''''''''''''''''''''''''''

        Dim My_Document3 As New Document(iTextSharp.text.PageSize.A4.Rotate)


        Dim My_Document_Writer3 As PdfWriter
        Dim My_Stream3 As FileStream

        ' The grid is written once after every exam, on a landscape A4 page, whether or not either
        ' check box is set. This is also the file whose presence blocks the next run.
        My_Stream3 = New FileStream("C:\TEST\Griglia_Risposte.pdf", FileMode.Create)
        My_Document_Writer3 = PdfWriter.GetInstance(My_Document3, My_Stream3)

        ' Same embedded Arial as the exam and key PDFs, at 12 points.
        Dim brFont3 As BaseFont = BaseFont.CreateFont("c:\windows\fonts\arial.ttf", BaseFont.IDENTITY_H, BaseFont.EMBEDDED)
        Dim MyFont3 As New Font(brFont3, 12)

        My_Document3.Open()

        For i = 0 To Griglia_risposte.Count - 1

            ' The header pieces come first, then each exam's line of "n > answer" items, in exam
            ' order.
            My_Document3.Add(New Phrase((Griglia_risposte.Item(i)), MyFont3))

        Next

        ' Closing finishes the grid PDF, after which the completion message is shown.
        My_Document3.Close()

        MsgBox("I COMPITI sono stati generati nella cartella c:\TEST", , "Compiti generati")

        End If

        ' These two lines come after End If, so they run even when the run was refused because
        ' earlier files were found.
        Button_ApriCartella.Visible = True
        ' Enables Button_Posta on the Scrivania form once this handler has run.
        Scrivania.Button_Posta.Enabled = True
    End Sub

    Private Sub Button_ApriCartella_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_ApriCartella.Click
        ' Opens C:\TEST in Windows Explorer by passing the folder path as Explorer's argument.
        Process.Start("Explorer.exe", "C:\TEST\")
    End Sub
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Closes the form; it does not clear the shared arrays or the files already written.
        Me.Close()
    End Sub

End Class
