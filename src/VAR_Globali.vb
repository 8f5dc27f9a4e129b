Module VAR_Globali
    'dichiarazione variabili gestione archivio Argomenti
    Public Argomento(20) As Object 'rappresenta l'elenco completo degli argomenti presenti in archivio
    Public ContArg(20) As Integer  'registra il numero delle domande associate ad un certo argomento

    Public ContTotalArgomenti As Integer    'conta il totale degli argomenti presenti in archivio

    Public ContTotalDomande As Integer      'conta il totale delle domande inserite in archivio


    Public Nr_Test_Generati As Integer  'registra l'effettivo numero dei test generati
    ''' <summary>
    ''' DOM, RISP_A, RISP_B, RISP_C, RISP_Esatta and ARG share index i for one question, its three
    ''' options, right answer and topic.
    ''' </summary>
    Public DOM(10000) As Object       'elenco delle domande
    Public RISP_A(10000) As Object
    Public RISP_B(10000) As Object
    Public RISP_C(10000) As Object
    Public RISP_Esatta(10000) As Object               'elenco delle risposte
    Public ARG(10000) As Object       'elenco degli argomenti trattati nelle domande

    ''' <summary>
    ''' First index is the topic, 0 to 20; second is the question within it, 0 to 500.
    ''' </summary>
    Public DOMarg(20, 500) As Object       'elenco delle domande
    Public RISPAarg(20, 500) As Object
    Public RISPBarg(20, 500) As Object
    Public RISPCarg(20, 500) As Object
    Public RISPESATTAarg(20, 500) As Object               'elenco delle risposte
    Public ARGarg(20, 500) As Object       'elenco degli argomenti trattati nelle domande
    '
    '........VARIABILI ASSOCIATE ALLA GESTIONE DELL'INVIO EMAIL DEI TEST    
    '    
    Public Email(500) As Object    'contiene l'indirizzo Email a cui verra' inviato successivamente il file PDF
    'di un determinato Test
    Public cont_Email As Integer  'contiene il numero progressivo delle Email
End Module
