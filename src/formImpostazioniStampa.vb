Option Explicit On
Option Infer On

Imports System.Drawing.Printing
Imports System.Drawing.Text

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class formImpostazioniStampa
    Inherits formMaster
    'form che gestisce l'impostazione delle prefenze di stampa per gli utenti free
    'sotto al codice visuale

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'variabili locali che memorizzano i valori delle variabili globali all'apertura del form
    'servono per annullare eventuali modifiche se si chiude senza confermare
    Dim confirmPrintSettings As Boolean                             'conferma le modifiche fatte nel form?
    ''' <summary>
    ''' These initializers run when the form object is constructed, before the body of New calls
    ''' InitializeComponent, not when the form is shown or loaded. A single instance that is hidden
    ''' and shown again keeps the values captured at construction, so undoing restores those older
    ''' values rather than the ones current at reopening.
    ''' </summary>
    Dim Sched1X_local As Single = GlobalVar.Sched1X
    Dim Sched1Y_local As Single = GlobalVar.Sched1Y
    Dim Sched1DistX_local As Single = GlobalVar.Sched1DistX
    Dim Sched1DistY_local As Single = GlobalVar.Sched1DistY
    ''' <summary>
    ''' Byte holds only 0 to 255. If GlobalVar.Sched1Marcatore is a wider type, a stored value above
    ''' 255 throws an overflow when the form is constructed.
    ''' </summary>
    Dim Sched1Marcatore_local As Byte = GlobalVar.Sched1Marcatore
    Dim Sched1CircColor_local As Byte = GlobalVar.Sched1CircColor
    Dim Sched1RectColor_local As Byte = GlobalVar.Sched1RectColor
    Dim Sched1RectW_local As Single = GlobalVar.Sched1RectW
    Dim Sched1REctH_local As Single = GlobalVar.Sched1RectH
    Dim Sched1CircW_local As Single = GlobalVar.Sched1CircW
    Dim Sched1circH_local As Single = GlobalVar.Sched1CircH
    Dim Sched1ScrittaX_local As Single = GlobalVar.Sched1ScrittaX
    Dim Sched1ScrittaY_local As Single = GlobalVar.Sched1ScrittaY
    Dim Sched1ScrittaFont_local As String = GlobalVar.Sched1ScrittaFont
    Dim Sched1ScrittaFontSize_local As Single = GlobalVar.Sched1ScrittaFontSize
    ''' <summary>
    ''' The bold setting is snapshotted as an Integer, not a Boolean, so it is copied in the same
    ''' numeric form it is read in.
    ''' </summary>
    Dim Sched1ScrittaFontBold_local As Integer = GlobalVar.Sched1ScrittaFontBold

    ''' <summary>
    ''' This block mirrors the ticket-1 block field for field. A setting added to one block needs a
    ''' matching field in the other.
    ''' </summary>
    Dim Sched5X_local As Single = GlobalVar.Sched5X
    Dim Sched5Y_local As Single = GlobalVar.Sched5Y
    Dim Sched5DistX_local As Single = GlobalVar.Sched5DistX
    Dim Sched5DistY_local As Single = GlobalVar.Sched5DistY
    ''' <summary>
    ''' The same 0 to 255 Byte range applies to GlobalVar.Sched5Marcatore.
    ''' </summary>
    Dim Sched5Marcatore_local As Byte = GlobalVar.Sched5Marcatore
    Dim Sched5CircColor_local As Byte = GlobalVar.Sched5CircColor
    Dim Sched5RectColor_local As Byte = GlobalVar.Sched5RectColor
    Dim Sched5RectW_local As Single = GlobalVar.Sched5RectW
    Dim Sched5REctH_local As Single = GlobalVar.Sched5RectH
    Dim Sched5CircW_local As Single = GlobalVar.Sched5CircW
    Dim Sched5circH_local As Single = GlobalVar.Sched5CircH
    Dim Sched5ScrittaX_local As Single = GlobalVar.Sched5ScrittaX
    Dim Sched5ScrittaY_local As Single = GlobalVar.Sched5ScrittaY
    Dim Sched5ScrittaFont_local As String = GlobalVar.Sched5ScrittaFont
    Dim Sched5ScrittaFontSize_local As Single = GlobalVar.Sched5ScrittaFontSize
    Dim Sched5ScrittaFontBold_local As Integer = GlobalVar.Sched5ScrittaFontBold

    ''' <summary>
    ''' InitializeComponent builds the controls. The snapshot fields above are already filled when
    ''' it runs, so they never depend on control state.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes MyBase.Dispose run even when disposing the components throws.
        Try
            ' components stays Nothing when the designer added no components, so it is checked
            ' first. When disposing is False the call comes from the finalizer, and managed
            ' objects are left alone.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
