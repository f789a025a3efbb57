' Slides a notice up from the bottom-right corner of the primary screen, then slides it down and
' closes it when it is clicked. Both timers share the step counter i and the position fields, so
' the descent starts from the value the ascent left.
Imports System.Windows.Forms

Public Class formPopup

    Dim i As Integer

    Dim leftPos As Integer
    Dim topPos As Integer

    Private Sub formPopup_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label2.Click, Label1.Click, Me.Click

        Timer2.Start()

    End Sub

    Private Sub formPopup_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Sets a 5-pixel right margin, and starts the form at the screen height, just below the
        ' visible area.
        leftPos = Screen.PrimaryScreen.Bounds.Width - Me.Width - 5
        topPos = Screen.PrimaryScreen.Bounds.Height

        Me.Location = New Point(leftPos, topPos)

        i = 16
        Timer1.Start()

    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        ' The stop comes before the move, so the tick with i at 21 still moves; the rise totals
        ' 16+17+…+21 = 111 pixels and leaves i at 22.
        If i > 20 Then Timer1.Stop()

        topPos = topPos - i
        Me.Location = New Point(leftPos, topPos)

        i = i + 1


    End Sub

    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick

        ' Starting from 22, the steps 22 down to 16 lower the form 133 pixels, until i reaches 15
        ' and this check closes it.
        If i < 16 Then
            Timer2.Stop()

            Me.Close()

        End If

        topPos = topPos + i
        Me.Location = New Point(leftPos, topPos)

        i = i - 1

    End Sub

End Class
