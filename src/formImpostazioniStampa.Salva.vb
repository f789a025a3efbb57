' Saves the print settings from this form when OK is pressed. The fields for both layouts, type 1
' and type 5, are written to the registry under keyNamePrint, which also updates the shared fields
' the values came from. A check on every numeric box runs first, so no value is stored unless all
' of them parse. A reset button deletes the stored key and calls the two init routines again.
Partial Public Class formImpostazioniStampa
    Inherits formMaster

    ''' <summary>
    ''' Each control is copied into its field and saved at once. This happens for both layouts
    ''' whatever type is selected, so both keep matching on the next load.
    ''' </summary>
    Private Sub buttonOK_Click(sender As System.Object, e As System.EventArgs) Handles buttonOK.Click
        ' The boxes are checked before the flag is set and anything is saved, so the conversions
        ' below meet only numbers.
        If Not valoriValidi() Then Exit Sub
        confirmPrintSettings = True

        ' Anything other than the first radio button counts as type 5.
        If radioTipoSchedina1.Checked Then tipoSched = "1" Else tipoSched = "5"
        My.Computer.Registry.SetValue(keyNamePrint, "tipoSched", tipoSched)

        ' Only the orientation of the chosen type is read from the form. The other flag keeps its
        ' earlier value, yet both are written below.
        If tipoSched = "1" Then
            If radioSched1Oriz.Checked = True Then Sched1Landscape = True Else Sched1Landscape = False
        Else
            If radioSched5Oriz.Checked = True Then Sched5Landscape = True Else Sched5Landscape = False
        End If
        ' Registry.SetValue creates the key if it is missing. A Boolean is stored as the text
        ' "True" or "False", since only Int32 values become DWORDs.
        My.Computer.Registry.SetValue(keyNamePrint, "Sched1Landscape", Sched1Landscape)
        My.Computer.Registry.SetValue(keyNamePrint, "Sched5Landscape", Sched5Landscape)

        ' CSng parses with the current culture's decimal separator.
        Sched1X = CSng(textSched1X.Text)
        ' A Single is also stored as text from ToString. For example, 2.5 under an Italian culture
        ' is saved as "2,5". Since each value is written as soon as it is converted, an exception
        ' further down leaves the earlier values already saved.
        My.Computer.Registry.SetValue(keyNamePrint, "Sched1X", Sched1X)
        Sched1Y = CSng(textSched1Y.Text)
        My.Computer.Registry.SetValue(keyNamePrint, "Sched1Y", Sched1Y)
        Sched1DistX = CSng(textSched1DistX.Text)
        My.Computer.Registry.SetValue(keyNamePrint, "Sched1DistX", Sched1DistX)
        Sched1DistY = CSng(textSched1DistY.Text)
        My.Computer.Registry.SetValue(keyNamePrint, "Sched1DistY", Sched1DistY)
        ' SelectedIndex is -1 when nothing is selected, and that -1 is saved as it is.
        Sched1Marcatore = comboSched1Marcatore.SelectedIndex
        My.Computer.Registry.SetValue(keyNamePrint, "Sched1Marcatore", Sched1Marcatore)

        ' The NumericUpDown controls limit Value to their own minimum and maximum, so these values
        ' need no check.
        Sched1RectW = upDownSched1RectW.Value
        My.Computer.Registry.SetValue(keyNamePrint, "Sched1RectW", Sched1RectW)
        Sched1RectH = upDownSched1RectH.Value
        My.Computer.Registry.SetValue(keyNamePrint, "Sched1RectH", Sched1RectH)
        Sched1RectColor = ComboSched1RectColor.SelectedIndex
        My.Computer.Registry.SetValue(keyNamePrint, "Sched1RectColor", Sched1RectColor)

        Sched1CircW = upDownSched1CircW.Value
        My.Computer.Registry.SetValue(keyNamePrint, "Sched1CircW", Sched1CircW)
        Sched1CircH = upDownSched1CircH.Value
        My.Computer.Registry.SetValue(keyNamePrint, "Sched1CircH", Sched1CircH)
        Sched1CircColor = ComboSched1CircColor.SelectedIndex
        My.Computer.Registry.SetValue(keyNamePrint, "Sched1CircColor", Sched1CircColor)

        Sched1ScrittaX = CSng(textSched1ScrittaX.Text)
        My.Computer.Registry.SetValue(keyNamePrint, "Sched1ScrittaX", Sched1ScrittaX)
        Sched1ScrittaY = CSng(textSched1ScrittaY.Text)
        My.Computer.Registry.SetValue(keyNamePrint, "Sched1ScrittaY", Sched1ScrittaY)

        Sched1ScrittaFont = comboSched1ScrittaFont.Text
        My.Computer.Registry.SetValue(keyNamePrint, "Sched1ScrittaFont", Sched1ScrittaFont)
        ' CInt rounds to the nearest even number, so a size of "10.5" becomes 10 and "11.5"
        ' becomes 12.
        Sched1ScrittaFontSize = CInt(comboSched1ScrittaFontSize.Text)
        My.Computer.Registry.SetValue(keyNamePrint, "Sched1ScrittaFontSize", Sched1ScrittaFontSize)
        Sched1ScrittaFontBold = checkSched1ScrittaFontBold.Checked
        My.Computer.Registry.SetValue(keyNamePrint, "Sched1ScrittaFontBold", Sched1ScrittaFontBold)

        Sched5X = CSng(textSched5X.Text)
        My.Computer.Registry.SetValue(keyNamePrint, "Sched5X", Sched5X)
        Sched5Y = CSng(textSched5Y.Text)
        My.Computer.Registry.SetValue(keyNamePrint, "Sched5Y", Sched5Y)
        Sched5DistX = CSng(textSched5DistX.Text)
        My.Computer.Registry.SetValue(keyNamePrint, "Sched5DistX", Sched5DistX)
        Sched5DistY = CSng(textSched5DistY.Text)
        My.Computer.Registry.SetValue(keyNamePrint, "Sched5DistY", Sched5DistY)
        Sched5Marcatore = comboSched5Marcatore.SelectedIndex
        My.Computer.Registry.SetValue(keyNamePrint, "Sched5Marcatore", Sched5Marcatore)

        Sched5RectW = upDownSched5RectW.Value
        My.Computer.Registry.SetValue(keyNamePrint, "Sched5RectW", Sched5RectW)
        Sched5RectH = upDownSched5RectH.Value
        My.Computer.Registry.SetValue(keyNamePrint, "Sched5RectH", Sched5RectH)
        Sched5RectColor = ComboSched5RectColor.SelectedIndex
        My.Computer.Registry.SetValue(keyNamePrint, "Sched5RectColor", Sched5RectColor)

        Sched5CircW = upDownSched5CircW.Value
        My.Computer.Registry.SetValue(keyNamePrint, "Sched5CircW", Sched5CircW)
        Sched5CircH = upDownSched5CircH.Value
        My.Computer.Registry.SetValue(keyNamePrint, "Sched5CircH", Sched5CircH)
        Sched5CircColor = ComboSched5CircColor.SelectedIndex
        My.Computer.Registry.SetValue(keyNamePrint, "Sched5CircColor", Sched5CircColor)

        Sched5ScrittaX = CSng(textSched5ScrittaX.Text)
        My.Computer.Registry.SetValue(keyNamePrint, "Sched5ScrittaX", Sched5ScrittaX)
        Sched5ScrittaY = CSng(textSched5ScrittaY.Text)
        My.Computer.Registry.SetValue(keyNamePrint, "Sched5ScrittaY", Sched5ScrittaY)

        Sched5ScrittaFont = comboSched5ScrittaFont.Text
        My.Computer.Registry.SetValue(keyNamePrint, "Sched5ScrittaFont", Sched5ScrittaFont)
        Sched5ScrittaFontSize = CInt(comboSched5ScrittaFontSize.Text)
        My.Computer.Registry.SetValue(keyNamePrint, "Sched5ScrittaFontSize", Sched5ScrittaFontSize)
        Sched5ScrittaFontBold = checkSched5ScrittaFontBold.Checked
        My.Computer.Registry.SetValue(keyNamePrint, "Sched5ScrittaFontBold", Sched5ScrittaFontBold)

        ' The form is disposed only after every value has been written.
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' True when every position box and font size holds a number. Otherwise it says so, puts the
    ''' focus on the first that doesn't and gives False, so nothing is converted or saved.
    ''' </summary>
    Private Function valoriValidi() As Boolean
        ' The boxes are checked in this order and the loop stops at the first failure. So when
        ' several are wrong, the earliest one in the list gets the focus.
        For Each casella As Control In New Control() {textSched1X, textSched1Y, textSched1DistX, textSched1DistY, textSched1ScrittaX, textSched1ScrittaY, comboSched1ScrittaFontSize, textSched5X, textSched5Y, textSched5DistX, textSched5DistY, textSched5ScrittaX, textSched5ScrittaY, comboSched5ScrittaFontSize}
            ' IsNumeric also accepts decimal text, so a size such as "10.5" passes here and is
            ' rounded later by CInt.
            If Not IsNumeric(casella.Text) Then
                MsgBox(Traduci.tradDirect("Inserire numeri validi"), MsgBoxStyle.Information + MsgBoxStyle.OkOnly)
                casella.Focus()
                Return False
            End If
        Next
        Return True
    End Function

    Private Sub buttonDefault_Click(sender As System.Object, e As System.EventArgs) Handles buttonDefault.Click
        If MsgBox("Riportare le impostazioni di stampa ai valori di default?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            ' DeleteSubKey removes the whole Stampa key at once. It requires the key to exist and
            ' to have no subkeys of its own.
            My.Computer.Registry.CurrentUser.DeleteSubKey("Software\" + My.Application.Info.Title + "\Stampa")
            ' These run after the delete, so they find no saved values. Unlike OK, this handler
            ' leaves the form open.
            initPrintSettings()
            initPrint()
        End If
    End Sub

    Private Sub imgPrint5_Click(sender As System.Object, e As System.EventArgs) Handles imgPrint5.Click

    End Sub

    Private Sub labelPrintHelp2_Click(sender As System.Object, e As System.EventArgs) Handles labelPrintHelp2.Click

    End Sub

End Class
