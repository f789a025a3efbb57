''' <summary>
''' Holds the program's shared state as module fields: the current system, recent files, mail and
''' archive settings, the draw archive cv with per-number statistic tables, condition arrays and
''' ticket print layout values. It also builds registry key paths and data folder paths from the
''' user's profile, and defines small record classes pairing a Byte number with an Int32 value.
''' </summary>
Module GlobalVar
    ' application globals
    Public lingua As String
    Public filerecente1 As String
    Public filerecente2 As String
    Public filerecente3 As String
    Public filerecente4 As String
    ''' <summary>
    ''' Condizioni reads its condition flags and Numeri_Fisse from here, so it must be set before
    ''' those routines run.
    ''' </summary>
    Public sistemaCorrente As Sistema
    ' variabili connessione e-mail
    Public smtp As String
    Public usr As String
    Public pwd As String
    Public mail As String
    ' indirizzo dell'archivio concorsi (formAggiornaArchivio.file)
    Public urlArchivio As String

    Public costoColonna As Single
    Public numeroQuote As Single
    Public elaborazioneSistemaOK As Boolean
    Public pathFile As String
    Public queryString As String
    Public NumeroColonne As Int32

    Public isUpdated As Boolean = False
    Public anni() As String
    Public isClosingCancel As Boolean = False
    ''' <summary>
    ''' Each bound is the highest index, so SpoglioStoricoChart has 13 elements.
    ''' </summary>
    Public SpoglioStoricoChart(12) As Int32
    Public SpoglioStoricoNumeri(5) As UInt32
    Public SpoglioStoricoEuronumeri(2) As UInt32

    Public Class Freq
        Public Numero As Byte
        Public rf As Int32
    End Class

    Public Class FreqEuro
        Public Numero As Byte
        Public rf As Int32
    End Class

    ''' <summary>
    ''' Indices 0 to 50; slots stay Nothing until objects are assigned.
    ''' </summary>
    Public aFreq(50) As Freq  ' numeri
    Public aFreqEuro(8) As FreqEuro 'euronumeri


    Public Class Rit
        Public Numero As Byte
        Public rf As Int32
    End Class

    Public Class RitEuro
        Public Numero As Byte
        Public rf As Int32
    End Class

    Public aRit(50) As Rit
    Public aRitEuro(8) As RitEuro

    Public Class Prob
        Public Numero As Byte
        Public rf As Int32
    End Class

    Public Class ProbEuro
        Public Numero As Byte
        Public rf As Int32
    End Class

    Public aProb(50) As Prob
    Public aProbEuro(8) As ProbEuro

    ''' <summary>
    ''' One archived draw; Condizioni reads col at indices 0 to 4, and several tests expect those
    ''' values ascending.
    ''' </summary>
    Public Class ColArchivio
        Public concorso As Int32
        Public data As Date
        Public col As List(Of UInteger)
    End Class
    ''' <summary>
    ''' Condizioni treats index 0 as outside the draws: its loops start at 1 and its percentages
    ''' divide by cv.Count - 1.
    ''' </summary>
    Public cv() As ColArchivio
    ' condizionamenti
    Public aSomma(8) As UInt32
    Public aPari(5) As UInt32
    Public aGemelli(4) As UInt32
    Public aDecine(5) As UInt32
    Public aConsecutivi(4) As UInt32
    Public aSimmetrie(2) As UInt32
    Public aParalleli(2) As UInt32
    Public aComplementari(2) As UInt32
    Public aVertibili(2) As UInt32
    Public aCadenze(5) As UInt32
    ''' <summary>
    ''' PaperSize takes hundredths of an inch, so 390 by 871 is 3.90 by 8.71 inches.
    ''' </summary>
    Public paperSizeSched1 As New System.Drawing.Printing.PaperSize("Schedina Eurojackpot 1 pannello", 390, 871)
    Public paperSizeSched5 As New System.Drawing.Printing.PaperSize("Schedina Eurojackpot 5 pannelli", 390, 867)

    ' registro di sistema
    Public keyName As String = _
    My.Computer.Registry.CurrentUser.Name & "\Software\" & My.Application.Info.Title
    ''' <summary>
    ''' Paths begin with the full HKEY_CURRENT_USER root name, the form
    ''' My.Computer.Registry.GetValue and SetValue accept; print settings go under the Stampa
    ''' subkey.
    ''' </summary>
    Public keyNamePrint As String = _
    My.Computer.Registry.CurrentUser.Name & "\Software\" & _
                My.Application.Info.Title & "\Stampa"

    ' Cartelle dati applicazione
    Public folderAppData As String = Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData) & "\Eurojackpot 3000\"
    ''' <summary>
    ''' Both folders end with a backslash so names such as ArchivioZip can be appended directly.
    ''' </summary>
    Public folderDefaultSave As String = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\Eurojackpot 3000\"
    Public ArchivioZip As String = "archivioeurojackpot.zip"
    Public ArchivioMdb As String = "archivioeurojackpot.mdb"

    Public tipoSched As String
    'variabili per la stampa delle schedine della lottomatica
    'schedina lottomatica
    Public Sched1Landscape As Boolean
    Public Sched1X As Single
    Public Sched1Y As Single
    Public Sched1DistX As Single
    Public Sched1DistY As Single
    Public Sched1Marcatore As Byte
    Public Sched1RectW As Single
    Public Sched1RectH As Single
    Public Sched1RectColor As Byte
    Public Sched1CircW As Single
    Public Sched1CircH As Single
    Public Sched1CircColor As Byte
    Public Sched1ScrittaX As Single
    Public Sched1ScrittaY As Single
    Public Sched1ScrittaFont As String
    Public Sched1ScrittaFontSize As Int32
    Public Sched1ScrittaFontBold As Int32

    'schedina lottomatica 5
    Public Sched5Landscape As Boolean
    ''' <summary>
    ''' Same fields as the Sched1 block, plus Sched5DistYPanel.
    ''' </summary>
    Public Sched5X As Single
    Public Sched5Y As Single
    Public Sched5DistX As Single
    Public Sched5DistY As Single
    Public Sched5DistYPanel As Single
    Public Sched5Marcatore As Byte
    Public Sched5RectW As Single
    Public Sched5RectH As Single
    Public Sched5RectColor As Byte
    Public Sched5CircW As Single
    Public Sched5CircH As Single
    Public Sched5CircColor As Byte
    Public Sched5ScrittaX As Single
    Public Sched5ScrittaY As Single
    Public Sched5ScrittaFont As String
    Public Sched5ScrittaFontSize As Int32
    Public Sched5ScrittaFontBold As Int32
End Module
