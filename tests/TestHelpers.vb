Imports System.IO

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Shared test helpers: an isolated data folder per run, and a way to answer the modal message
''' boxes and dialogs that a job opens, so a test can run it as a user would.
''' </summary>
Public Module TestHelpers

    ''' <summary>
    ''' Shows the main window once, as the program starts it (its Load reads the settings and the
    ''' archive); any message or dialog of the start is closed with Cancel.
    ''' </summary>
    Public Sub MostraMain()
        If Not My.MyProject.Forms.formMain.Visible Then
            WithDialogs(Sub() My.MyProject.Forms.formMain.Show(), Answering(DialogResult.Cancel))
        End If
    End Sub

    ''' <summary>
    ''' Runs action; every time a modal window opens (MsgBox, ShowDialog) answer is called with
    ''' that window, and should close it (for example by setting DialogResult). The windows seen are
    ''' returned in order, so a test can check what was asked.
    ''' </summary>
    Public Function WithDialogs(ByVal action As Action, ByVal answer As Action(Of Form)) As List(Of Form)
        Dim seen As New List(Of Form)
        Dim known As New HashSet(Of Form)
        For Each f As Form In System.Windows.Forms.Application.OpenForms
            known.Add(f)
        Next
        Dim t As New Timer()
        t.Interval = 100
        AddHandler t.Tick, Sub()
                               For Each f As Form In System.Windows.Forms.Application.OpenForms.Cast(Of Form)().ToList()
                                   If f.Modal AndAlso f.Visible AndAlso Not known.Contains(f) Then
                                       known.Add(f)
                                       seen.Add(f)
                                       answer(f)
                                   End If
                               Next
                           End Sub
        t.Start()
        Try
            action()
        Finally
            t.Stop()
            t.Dispose()
        End Try
        Return seen
    End Function

    ''' <summary>Closes every modal window with the given result (Yes, No, OK, Cancel ...).</summary>
    Public Function Answering(ByVal result As DialogResult) As Action(Of Form)
        Return Sub(f As Form) f.DialogResult = result
    End Function

    ''' <summary>The text shown by a message box window (its labels' text joined).</summary>
    Public Function TextOf(ByVal f As Form) As String
        Dim parts As New List(Of String)
        parts.Add(f.Text)
        ' Mono's message box draws its text itself and keeps it in a private field.
        For Each fi In f.GetType().GetFields(Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
            If fi.FieldType Is GetType(String) AndAlso fi.DeclaringType Is f.GetType() Then parts.Add(CStr(fi.GetValue(f)))
        Next
        AddText(f, parts)
        Return String.Join(" | ", parts)
    End Function

    Private Sub AddText(ByVal c As Control, ByVal parts As List(Of String))
        For Each child As Control In c.Controls
            If Not String.IsNullOrEmpty(child.Text) Then parts.Add(child.Text)
            AddText(child, parts)
        Next
    End Sub

End Module
