''' <summary>
''' The system being edited: chosen numbers, conditions, generated columns and their cost.
''' Saved and opened whole with BinaryFormatter (.ejk3000 files).
''' </summary>
<Serializable()> _
Public Class Sistema
    Public nomeSistema As String = Traduci.tradDirect("Nuovo sistema")
    Public numeroSistema As UInteger = 0
    Public dataSistema As Date = Date.Today

    ' numeri e euronumeri scelti (indici 1..50 e 1..8)
    Public n As Integer = 0
    Public en As Integer = 0
    Public aNumeri(50) As Boolean
    Public aEuroNumeri As New List(Of Boolean)(New Boolean(8) {})
    Public Numeri_Fisse(50) As Boolean
    Public Fisse As Boolean = False
    Public NumeroFisse As Integer = 0

    ' colonne integrali, condizionate e ridotte
    Public colInt As Integer = 0
    Public colCond As Integer = 0
    Public colRid As Integer = 0
    Public aColCond As New List(Of List(Of UInteger))
    Public aColRid As New List(Of List(Of UInteger))
    Public costoSistema As Single = 0
    Public numeroQuote As Integer = 1
    Public garanzia As Integer = 5
    Public Probabilità_Vincita(5) As Integer

    ' condizionamenti
    Public Somma As Boolean = False
    Public SommaMin As Integer = 0
    Public SommaMax As Integer = 0
    Public Pari As Boolean = False
    Public PariAmmessi(5) As Boolean
    Public Consecutivi As Boolean = False
    Public ConsecutiviAmmessi(4) As Boolean
    Public Simmetrie As Boolean = False
    Public SimmetrieAmmesse(2) As Boolean
    Public Paralleli As Boolean = False
    Public ParalleliAmmessi(2) As Boolean
    Public Gemelli As Boolean = False
    Public GemelliAmmessi(4) As Boolean
    Public Decine As Boolean = False
    Public DecineAmmesse(5) As Boolean
    Public Complementari As Boolean = False
    Public ComplementariAmmessi(2) As Boolean
    Public Vertibili As Boolean = False
    Public VertibiliAmmessi(2) As Boolean
    Public Cadenze As Boolean = False
    Public CadenzeAmmesse(5) As Boolean

    ''' <summary>
    ''' Empties the conditioned and reduced columns before a new elaboration counts them again.
    ''' </summary>
    Public Sub pulisciRiduzione()
        aColCond.Clear()
        aColRid.Clear()
        colCond = 0
        colRid = 0
    End Sub
End Class
