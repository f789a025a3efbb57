' Startup settings, menu enabling, resets of the current system and archive statistics are kept
' here as shared procedures. Impostazioni runs at startup: it reads each setting from the user's
' registry key and writes it back, sets the UI culture, fills formMain's four recent-file entries
' and then loads the print layouts through initPrintSettings. The reset routines clear
' sistemaCorrente and the classic-system and conditions forms, then call disabilitaControlli or
' abilitaControlli so the menus match what has been entered. ColonneVincenti reads every past draw
' into cv and builds condition histograms plus frequency, delay and combined rankings for numbers
' 1–50 and euronumbers 1–8. The recent-file list is a four-slot queue shared by
' AggiornaFilerecenti and RimuoviFilerecenti and mirrored in both the registry and the menu.
Imports System.Globalization
Imports System.Threading
Imports System.Data.OleDb

Module Inizializza

    ''' <summary>
    ''' Must run before ColonneVincenti, since it sets queryString and DataDirectory. Each setting
    ''' is read with GetValue using a default and then written straight back with SetValue, so after
    ''' the first run every value exists in the registry and values edited there are picked up on
    ''' the next start.
    ''' </summary>
    Sub Impostazioni()
        'Stringa Query connessione al database
        queryString = "SELECT * FROM Estrazioni ORDER BY Concorso DESC, Data DESC"
        ' |DataDirectory| in My.Settings.archivioeurojackpotConnectionString names the data folder.
        AppDomain.CurrentDomain.SetData("DataDirectory", folderAppData)

        ' Creates HKCU\Software\<application title> if it is missing (CreateSubKey just opens it
        ' otherwise). Registry.GetValue returns Nothing rather than the default when the named key
        ' does not exist, which is why the key is made before any read. Both handles are closed at
        ' once because only the key's existence matters.
        Dim registryKey As Microsoft.Win32.RegistryKey
        Dim registrySuccess As Microsoft.Win32.RegistryKey
        registryKey = My.Computer.Registry.CurrentUser.CreateSubKey("Software")
        registrySuccess = registryKey.CreateSubKey(My.Application.Info.Title)
        registrySuccess.Close() : registryKey.Close()

        ' Default language is "it". An unknown culture name stored here makes the CultureInfo
        ' constructor throw, and the new CurrentUICulture only affects resources looked up
        ' afterwards on this thread.
        lingua = My.Computer.Registry.GetValue(keyName, "Lingua", "it")
        My.Computer.Registry.SetValue(keyName, "Lingua", lingua)
        System.Threading.Thread.CurrentThread.CurrentUICulture = New System.Globalization.CultureInfo(lingua)

        ' Cost per column, default 2.0, follows the same read-then-write pattern.
        costoColonna = My.Computer.Registry.GetValue(keyName, "Costo Colonna", 2.0)
        My.Computer.Registry.SetValue(keyName, "Costo Colonna", costoColonna)

        ' Each recent-file slot keeps the full path in Tag and the AccorciaPath-shortened form as
        ' the visible text; an empty slot is hidden. The same steps repeat for slots 2 to 4.
        filerecente1 = My.Computer.Registry.GetValue(keyName, "File recente 1", "")
        My.Computer.Registry.SetValue(keyName, "File recente 1", filerecente1)
        formMain.menuFile_FileRecenti1.Tag = filerecente1
        formMain.menuFile_FileRecenti1.Text = AccorciaPath(filerecente1)
        If filerecente1 = "" Then
            formMain.menuFile_FileRecenti1.Visible = False
        End If

        filerecente2 = My.Computer.Registry.GetValue(keyName, "File recente 2", "")
        My.Computer.Registry.SetValue(keyName, "File recente 2", filerecente2)
        formMain.menuFile_FileRecenti2.Tag = filerecente2
        formMain.menuFile_FileRecenti2.Text = AccorciaPath(filerecente2)
        If filerecente2 = "" Then
            formMain.menuFile_FileRecenti2.Visible = False
        End If

        filerecente3 = My.Computer.Registry.GetValue(keyName, "File recente 3", "")
        My.Computer.Registry.SetValue(keyName, "File recente 3", filerecente3)
        formMain.menuFile_FileRecenti3.Tag = filerecente3
        formMain.menuFile_FileRecenti3.Text = AccorciaPath(filerecente3)
        If filerecente3 = "" Then
            formMain.menuFile_FileRecenti3.Visible = False
        End If

        filerecente4 = My.Computer.Registry.GetValue(keyName, "File recente 4", "")
        My.Computer.Registry.SetValue(keyName, "File recente 4", filerecente4)
        formMain.menuFile_FileRecenti4.Tag = filerecente4
        formMain.menuFile_FileRecenti4.Text = AccorciaPath(filerecente4)
        If filerecente4 = "" Then
            formMain.menuFile_FileRecenti4.Visible = False
        End If

        ' The separator before the recent files shows only when at least one of the four slots
        ' holds a path.
        If filerecente1 = "" And filerecente2 = "" And filerecente3 = "" And filerecente4 = "" Then
            formMain.ToolStripSeparatorRecenti.Visible = False
        Else
            formMain.ToolStripSeparatorRecenti.Visible = True
        End If

        ' The current value of folderDefaultSave is used as the default, so whatever it held
        ' before this call is kept when the registry has no entry.
        folderDefaultSave = My.Computer.Registry.GetValue(keyName, "folderDefaultSave", folderDefaultSave)
        My.Computer.Registry.SetValue(keyName, "folderDefaultSave", folderDefaultSave)

        ' Mail settings smtp, usr, pwd and mail default to empty strings and follow the same
        ' read-then-write pattern.
        smtp = My.Computer.Registry.GetValue(keyName, "smtp", "")
        My.Computer.Registry.SetValue(keyName, "smtp", smtp)
        usr = My.Computer.Registry.GetValue(keyName, "usr", "")
        My.Computer.Registry.SetValue(keyName, "usr", usr)
        pwd = My.Computer.Registry.GetValue(keyName, "pwd", "")
        My.Computer.Registry.SetValue(keyName, "pwd", pwd)
        mail = My.Computer.Registry.GetValue(keyName, "mail", "")
        My.Computer.Registry.SetValue(keyName, "mail", mail)

        ' Both the archive download address and the release address come from the registry with
        ' built-in defaults; the release address is kept on formMain.SourceFile rather than in a
        ' module variable.
        urlArchivio = My.Computer.Registry.GetValue(keyName, "archivio", "http://www.archive-host.example/downloads/archivio.zip")
        My.Computer.Registry.SetValue(keyName, "archivio", urlArchivio)
        formMain.SourceFile = My.Computer.Registry.GetValue(keyName, "release", "http://www.lotterysoftware.example/release.txt")
        My.Computer.Registry.SetValue(keyName, "release", formMain.SourceFile)

        ' Print settings live under a separate Stampa subkey and are loaded last.
        initPrintSettings()
    End Sub

    ''' <summary>
    ''' Loads the layouts of the two play-slip types, 1 and 5, from the Stampa subkey using the same
    ''' read-default-then-write-back pattern as Impostazioni.
    ''' </summary>
    Sub initPrintSettings()
        'TIPO DI STAMPA (SCHEDA GIOCO E TABULATO)
        Dim registryKey As Microsoft.Win32.RegistryKey
        Dim registrySuccess As Microsoft.Win32.RegistryKey
        ' Creates Software\<title>\Stampa if missing, for the same reason the main key is created
        ' first in Impostazioni.
        registryKey = My.Computer.Registry.CurrentUser.CreateSubKey("Software\" & My.Application.Info.Title)
        registrySuccess = registryKey.CreateSubKey("Stampa")
        registrySuccess.Close() : registryKey.Close()
        ' Which slip type is used is stored as the string "5" by default, not as a number.
        tipoSched = My.Computer.Registry.GetValue(keyNamePrint, "tipoSched", "5")
        My.Computer.Registry.SetValue(keyNamePrint, "tipoSched", tipoSched)

        'IMPOSTAZIONI SCHEDA GIOCO TIPO1
        Sched1Landscape = My.Computer.Registry.GetValue(keyNamePrint, "Sched1Landscape", False)
        My.Computer.Registry.SetValue(keyNamePrint, "Sched1Landscape", Sched1Landscape)
        ' Type 1 values come in groups: orientation and start point, distances between cells,
        ' rectangle and circle mark sizes and colours, then the text position and font. The
        ' default font is Verdana size 8 with the bold value 0.
        Sched1X = My.Computer.Registry.GetValue(keyNamePrint, "Sched1X", 78.3)
        My.Computer.Registry.SetValue(keyNamePrint, "Sched1X", Sched1X)
        Sched1Y = My.Computer.Registry.GetValue(keyNamePrint, "Sched1Y", 105.0)
        My.Computer.Registry.SetValue(keyNamePrint, "Sched1Y", Sched1Y)

        Sched1DistX = My.Computer.Registry.GetValue(keyNamePrint, "Sched1DistX", 10.07)
        My.Computer.Registry.SetValue(keyNamePrint, "Sched1DistX", Sched1DistX)
        Sched1DistY = My.Computer.Registry.GetValue(keyNamePrint, "Sched1DistY", 9.1)
        My.Computer.Registry.SetValue(keyNamePrint, "Sched1DistY", Sched1DistY)

        Sched1Marcatore = My.Computer.Registry.GetValue(keyNamePrint, "Sched1Marcatore", 0)
        My.Computer.Registry.SetValue(keyNamePrint, "Sched1Marcatore", Sched1Marcatore)
        Sched1RectW = My.Computer.Registry.GetValue(keyNamePrint, "Sched1RectW", 2.6)
        My.Computer.Registry.SetValue(keyNamePrint, "Sched1RectW", Sched1RectW)
        Sched1RectH = My.Computer.Registry.GetValue(keyNamePrint, "Sched1RectH", 1.6)
        My.Computer.Registry.SetValue(keyNamePrint, "Sched1RectH", Sched1RectH)
        Sched1RectColor = My.Computer.Registry.GetValue(keyNamePrint, "Sched1RectColor", 1)
        My.Computer.Registry.SetValue(keyNamePrint, "Sched1RectColor", Sched1RectColor)

        Sched1CircW = My.Computer.Registry.GetValue(keyNamePrint, "Sched1CircW", 2.6)
        My.Computer.Registry.SetValue(keyNamePrint, "Sched1CircW", Sched1CircW)
        Sched1CircH = My.Computer.Registry.GetValue(keyNamePrint, "Sched1CircH", 2.6)
        My.Computer.Registry.SetValue(keyNamePrint, "Sched1CircH", Sched1CircH)
        Sched1CircColor = My.Computer.Registry.GetValue(keyNamePrint, "Sched1CircColor", 1)
        My.Computer.Registry.SetValue(keyNamePrint, "Sched1CircColor", Sched1CircColor)

        Sched1ScrittaX = My.Computer.Registry.GetValue(keyNamePrint, "Sched1ScrittaX", 2.0)
        My.Computer.Registry.SetValue(keyNamePrint, "Sched1ScrittaX", Sched1ScrittaX)
        Sched1ScrittaY = My.Computer.Registry.GetValue(keyNamePrint, "Sched1ScrittaY", 8.0)
        My.Computer.Registry.SetValue(keyNamePrint, "Sched1ScrittaY", Sched1ScrittaY)
        Sched1ScrittaFont = My.Computer.Registry.GetValue(keyNamePrint, "Sched1ScrittaFont", "Verdana")
        My.Computer.Registry.SetValue(keyNamePrint, "Sched1ScrittaFont", Sched1ScrittaFont)
        Sched1ScrittaFontSize = My.Computer.Registry.GetValue(keyNamePrint, "Sched1ScrittaFontSize", 8)
        My.Computer.Registry.SetValue(keyNamePrint, "Sched1ScrittaFontSize", Sched1ScrittaFontSize)
        Sched1ScrittaFontBold = My.Computer.Registry.GetValue(keyNamePrint, "Sched1ScrittaFontBold", 0)
        My.Computer.Registry.SetValue(keyNamePrint, "Sched1ScrittaFontBold", Sched1ScrittaFontBold)

        'IMPOSTAZIONI SCHEDA GIOCO TIPO5
        Sched5Landscape = My.Computer.Registry.GetValue(keyNamePrint, "Sched5Landscape", False)
        My.Computer.Registry.SetValue(keyNamePrint, "Sched5Landscape", Sched5Landscape)
        ' Type 5 has the same groups plus Sched5DistYPanel (default 21.8), and it uses smaller
        ' defaults than type 1 for spacing and mark sizes.
        Sched5X = My.Computer.Registry.GetValue(keyNamePrint, "Sched5X", 7.5)
        My.Computer.Registry.SetValue(keyNamePrint, "Sched5X", Sched5X)
        Sched5Y = My.Computer.Registry.GetValue(keyNamePrint, "Sched5Y", 61.5)
        My.Computer.Registry.SetValue(keyNamePrint, "Sched5Y", Sched5Y)

        Sched5DistX = My.Computer.Registry.GetValue(keyNamePrint, "Sched5DistX", 5.0)
        My.Computer.Registry.SetValue(keyNamePrint, "Sched5DistX", Sched5DistX)
        Sched5DistY = My.Computer.Registry.GetValue(keyNamePrint, "Sched5DistY", 3.2)
        My.Computer.Registry.SetValue(keyNamePrint, "Sched5DistY", Sched5DistY)
        Sched5DistYPanel = My.Computer.Registry.GetValue(keyNamePrint, "Sched5DistYPanel", 21.8)
        My.Computer.Registry.SetValue(keyNamePrint, "Sched5DistYPanel", Sched5DistYPanel)
        Sched5Marcatore = My.Computer.Registry.GetValue(keyNamePrint, "Sched5Marcatore", 0)
        My.Computer.Registry.SetValue(keyNamePrint, "Sched5Marcatore", Sched5Marcatore)
        Sched5RectW = My.Computer.Registry.GetValue(keyNamePrint, "Sched5RectW", 2.4)
        My.Computer.Registry.SetValue(keyNamePrint, "Sched5RectW", Sched5RectW)
        Sched5RectH = My.Computer.Registry.GetValue(keyNamePrint, "Sched5RectH", 1.6)
        My.Computer.Registry.SetValue(keyNamePrint, "Sched5RectH", Sched5RectH)
        Sched5RectColor = My.Computer.Registry.GetValue(keyNamePrint, "Sched5RectColor", 1)
        My.Computer.Registry.SetValue(keyNamePrint, "Sched5RectColor", Sched5RectColor)

        Sched5CircW = My.Computer.Registry.GetValue(keyNamePrint, "Sched5CircW", 2.4)
        My.Computer.Registry.SetValue(keyNamePrint, "Sched5CircW", Sched5CircW)
        Sched5CircH = My.Computer.Registry.GetValue(keyNamePrint, "Sched5CircH", 2.4)
        My.Computer.Registry.SetValue(keyNamePrint, "Sched5CircH", Sched5CircH)
        Sched5CircColor = My.Computer.Registry.GetValue(keyNamePrint, "Sched5CircColor", 1)
        My.Computer.Registry.SetValue(keyNamePrint, "Sched5CircColor", Sched5CircColor)

        Sched5ScrittaX = My.Computer.Registry.GetValue(keyNamePrint, "Sched5ScrittaX", 1.0)
        My.Computer.Registry.SetValue(keyNamePrint, "Sched5ScrittaX", Sched5ScrittaX)
        Sched5ScrittaY = My.Computer.Registry.GetValue(keyNamePrint, "Sched5ScrittaY", 42.5)
        My.Computer.Registry.SetValue(keyNamePrint, "Sched5ScrittaY", Sched5ScrittaY)
        Sched5ScrittaFont = My.Computer.Registry.GetValue(keyNamePrint, "Sched5ScrittaFont", "Verdana")
        My.Computer.Registry.SetValue(keyNamePrint, "Sched5ScrittaFont", Sched5ScrittaFont)
        Sched5ScrittaFontSize = My.Computer.Registry.GetValue(keyNamePrint, "Sched5ScrittaFontSize", 8)
        My.Computer.Registry.SetValue(keyNamePrint, "Sched5ScrittaFontSize", Sched5ScrittaFontSize)
        Sched5ScrittaFontBold = My.Computer.Registry.GetValue(keyNamePrint, "Sched5ScrittaFontBold", 0)
        My.Computer.Registry.SetValue(keyNamePrint, "Sched5ScrittaFontBold", Sched5ScrittaFontBold)
    End Sub

    ''' <summary>
    ''' Enables menus according to a state code. File, number entry, conditioning and window
    ''' commands are enabled for every code. Elabora is enabled only for "A" or "E". Results, views,
    ''' spoglio and printing are enabled for "A" always, and for "E" only once elaborazioneSistemaOK
    ''' is set. Any other code, such as the "N" from azzeraTutto, enables just the first group.
    ''' Nothing is disabled here, so an earlier disabilitaControlli call decides what stays off.
    ''' </summary>
    Sub abilitaControlli(ByVal type As String)
        formMain.menuFile_Salva.Enabled = True
        formMain.menuFile_SalvaConNome.Enabled = True
        formMain.menuFile_Chiudi.Enabled = True
        formMain.menuFile_Elimina.Enabled = True
        formMain.toolbar_Salva.Enabled = True

        formMain.menuSistema_AggiungiNumeri.Enabled = True
        formMain.menuSistema_AggiungiEuronumeri.Enabled = True
        formMain.menuSistema_Azzera.Enabled = True

        If type = "A" Or type = "E" Then
            formMain.menuSistema_Elabora.Enabled = True
            formMain.toolbar_Elabora.Enabled = True
            ' For "A" the results menus are enabled even when elaborazioneSistemaOK is False;
            ' OpenSistema uses this path.
            If elaborazioneSistemaOK Or type = "A" Then
                formMain.menuSistema_ProspettoVincite.Enabled = True
                formMain.menuSistema_Quote.Enabled = True
                formMain.menuSistema_Esporta.Enabled = True

                formMain.menuVisualizza_ColonneSistema.Enabled = True
                formMain.menuVisualizza_DistribuzioneNumeri.Enabled = True
                formMain.menuVisualizza_InfoSistema.Enabled = True
                formMain.menuVisualizza_SpoglioColonne.Enabled = True
                formMain.toolbar_ColonneSistema.Enabled = True
                formMain.toolbar_InfoSistema.Enabled = True

                formMain.menuTools_SpoglioStorico.Enabled = True

                formMain.menuStampa_StampaSchedine.Enabled = True
                formMain.toolbar_StampaSchedine.Enabled = True
                formMain.menuStampa_StampaTabulati.Enabled = True
                formMain.toolbar_StampaTabulati.Enabled = True
                formMain.menuStampa_ImpostazioniDiStampa.Enabled = True
            End If
        End If

        formMain.menuCondizionamenti_Pari.Enabled = True
        formMain.menuCondizionamenti_Somma.Enabled = True
        formMain.menuCondizionamenti_Consecutivi.Enabled = True
        formMain.menuCondizionamenti_Simmetrie.Enabled = True
        formMain.menuCondizionamenti_Paralleli.Enabled = True
        formMain.menuCondizionamenti_Gemelli.Enabled = True
        formMain.menuCondizionamenti_Decine.Enabled = True
        formMain.menuCondizionamenti_Complementari.Enabled = True
        formMain.menuCondizionamenti_Vertibili.Enabled = True
        formMain.menuCondizionamenti_Cadenze.Enabled = True

        formMain.menuFinestre_Condizionamenti.Enabled = True
        formMain.menuFinestre_Disponi.Enabled = True
        formMain.menuFinestre_Centra.Enabled = True
    End Sub

    ''' <summary>
    ''' Disables commands according to a state code. "C" or "I" also turns off saving, closing and
    ''' deleting. "AN" keeps number entry, conditioning and window menus usable while dropping
    ''' everything that needs a fresh elaboration. Any other code disables all but the file group.
    ''' Elabora, results, views, printing and historical spoglio are disabled for every code.
    ''' </summary>
    Sub disabilitaControlli(ByVal type As String)

        If type = "C" Or type = "I" Then
            formMain.menuFile_Salva.Enabled = False
            formMain.menuFile_SalvaConNome.Enabled = False
            formMain.menuFile_Elimina.Enabled = False
            formMain.menuFile_Chiudi.Enabled = False
            formMain.toolbar_Salva.Enabled = False
        End If

        formMain.menuSistema_Elabora.Enabled = False
        formMain.toolbar_Elabora.Enabled = False
        formMain.menuSistema_ProspettoVincite.Enabled = False
        formMain.menuSistema_Quote.Enabled = False
        formMain.menuSistema_Esporta.Enabled = False

        ' Both number resets pass "AN", so after clearing numbers the user can still pick new ones
        ' and set conditions.
        If type <> "AN" Then
            formMain.menuSistema_AggiungiNumeri.Enabled = False
            formMain.menuSistema_AggiungiEuronumeri.Enabled = False
            formMain.menuSistema_Azzera.Enabled = False
        End If

        formMain.menuVisualizza_ColonneSistema.Enabled = False
        formMain.menuVisualizza_DistribuzioneNumeri.Enabled = False
        formMain.menuVisualizza_InfoSistema.Enabled = False
        formMain.menuVisualizza_SpoglioColonne.Enabled = False
        formMain.toolbar_ColonneSistema.Enabled = False
        formMain.toolbar_InfoSistema.Enabled = False


        formMain.menuStampa_StampaSchedine.Enabled = False
        formMain.toolbar_StampaSchedine.Enabled = False
        formMain.menuStampa_StampaTabulati.Enabled = False
        formMain.toolbar_StampaTabulati.Enabled = False

        formMain.menuTools_SpoglioStorico.Enabled = False

        If type <> "AN" Then
            formMain.menuCondizionamenti_Pari.Enabled = False
            formMain.menuCondizionamenti_Somma.Enabled = False
            formMain.menuCondizionamenti_Consecutivi.Enabled = False
            formMain.menuCondizionamenti_Simmetrie.Enabled = False
            formMain.menuCondizionamenti_Paralleli.Enabled = False
            formMain.menuCondizionamenti_Gemelli.Enabled = False
            formMain.menuCondizionamenti_Decine.Enabled = False
            formMain.menuCondizionamenti_Complementari.Enabled = False
            formMain.menuCondizionamenti_Vertibili.Enabled = False
            formMain.menuCondizionamenti_Cadenze.Enabled = False
        End If

        If type <> "AN" Then
            formMain.menuFinestre_Condizionamenti.Enabled = False
            formMain.menuFinestre_Disponi.Enabled = False
            formMain.menuFinestre_Centra.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' Clears the 50 main numbers of sistemaCorrente and restores their labels, then wipes the win
    ''' probabilities and column counts, because they no longer match the selection. Labels are
    ''' looked up by the names "Label1" to "Label50" in TableLayoutPanel1; a missing name yields
    ''' Nothing and the following line throws.
    ''' </summary>
    Sub azzeraNumeri()
        Dim i As Byte
        Dim labelNumero As Label

        'RESET GRAFICO NUMERI
        For i = 1 To 50
            labelNumero = formSistemaClassico.TableLayoutPanel1.Controls.Item("Label" & i.ToString())
            labelNumero.ForeColor = TESTONUMERICLASSICO
            labelNumero.BackColor = SFONDONUMERICLASSICO
            labelNumero.Image = IMMAGINELABELNUMERI
        Next

        'AZZERAMENTO NUMERI SCELTI
        sistemaCorrente.n = 0
        ' aNumeri is used from index 1 to 50; index 0 is left untouched.
        For i = 1 To 50
            sistemaCorrente.aNumeri(i) = False
        Next
        formSistemaClassico.labelNumSel.Text = ""

        'AZZERAMENTO PROBABILITA'
        For i = 1 To 5
            sistemaCorrente.Probabilità_Vincita(i) = 0
        Next

        'AZZERAMENTO COLONNE VINCENTI!!!!
        sistemaCorrente.colInt = 0
        sistemaCorrente.colRid = 0
        sistemaCorrente.colCond = 0
        formSistemaClassico.labelColInt.Text = ""
        formSistemaClassico.labelColCond.Text = ""
        formSistemaClassico.labelColRid.Text = ""

        ' Called after the counts are cleared; "AN" disables results and printing but keeps number
        ' entry and conditions available.
        disabilitaControlli("AN")

        'AZZERAMENTO LABELS - CAMBIAMENTO SCHEDA CORRENTE
        formSistemaClassico.labelCostoSis.Text = ""

        'AZZERAMENTO PARAMETRI FISSE
        If (sistemaCorrente.Fisse) Then
            ' Fixed numbers are cleared only when Fisse was on; NumeroFisse and Numeri_Fisse
            ' (indexes 1 to 50) are reset along with it.
            sistemaCorrente.Fisse = False
            sistemaCorrente.NumeroFisse = 0
            For i = 1 To 50
                sistemaCorrente.Numeri_Fisse(i) = False
            Next
        End If

    End Sub

    ''' <summary>
    ''' Same reset as azzeraNumeri, applied to the 8 euronumbers (LabelEuronum1 to LabelEuronum8 in
    ''' TableLayoutPanel2), and it likewise clears probabilities and column counts. The fixed-number
    ''' settings are not touched here.
    ''' </summary>
    Sub azzeraEuronumeri()
        Dim i As Byte
        Dim labelNumero As Label

        'RESET GRAFICO NUMERI
        For i = 1 To 8
            labelNumero = formSistemaClassico.TableLayoutPanel2.Controls.Item("LabelEuronum" & i.ToString())
            labelNumero.ForeColor = TESTOEURONUMERICLASSICO
            labelNumero.BackColor = SFONDOEURONUMERICLASSICO
            labelNumero.Image = IMMAGINELABELEURONUMERI
        Next

        'AZZERAMENTO EURONUMERI SCELTI
        sistemaCorrente.en = 0
        For i = 1 To 8
            sistemaCorrente.aEuroNumeri(i) = False
        Next
        formSistemaClassico.LabelEuronumSel.Text = ""

        'AZZERAMENTO PROBABILITA'
        For i = 1 To 5
            sistemaCorrente.Probabilità_Vincita(i) = 0
        Next

        'AZZERAMENTO COLONNE VINCENTI!!!!
        sistemaCorrente.colInt = 0
        sistemaCorrente.colRid = 0
        sistemaCorrente.colCond = 0
        formSistemaClassico.labelColInt.Text = ""
        formSistemaClassico.labelColCond.Text = ""
        formSistemaClassico.labelColRid.Text = ""

        disabilitaControlli("AN")

        'AZZERAMENTO LABELS - CAMBIAMENTO SCHEDA CORRENTE
        formSistemaClassico.labelCostoSis.Text = ""
    End Sub

    ''' <summary>
    ''' Turns off every condition of sistemaCorrente. For each one, the flag goes False, its label
    ''' in formCondizionamenti returns to the FONTPULSANTE colour, its checkbox is unchecked and its
    ''' allowed-values array is cleared. The loop bounds set the size each array must have: 0–5 for
    ''' Pari, Decine and Cadenze, 0–4 for Gemelli and Consecutivi, and 0–2 for the rest. An array
    ''' with fewer elements throws here.
    ''' </summary>
    Sub azzeraCondizionamenti()
        Dim i As Integer

        'AZZERAMENTO CONDIZIONI DI SOMMA
        sistemaCorrente.Somma = False
        formCondizionamenti.lblCondSomma.ForeColor = FONTPULSANTE
        formCondizionamenti.CheckSomma.Checked = False
        sistemaCorrente.SommaMin = 0
        sistemaCorrente.SommaMax = 0

        'AZZERAMENTO CONDIZIONI DI PARI
        sistemaCorrente.Pari = False
        formCondizionamenti.lblCondPari.ForeColor = FONTPULSANTE
        formCondizionamenti.CheckPari.Checked = False
        For i = 0 To 5
            sistemaCorrente.PariAmmessi(i) = False
        Next

        'AZZERAMENTO CONDIZIONI DI GEMELLI
        sistemaCorrente.Gemelli = False
        formCondizionamenti.lblCondGemelli.ForeColor = FONTPULSANTE
        formCondizionamenti.CheckGemelli.Checked = False
        For i = 0 To 4
            sistemaCorrente.GemelliAmmessi(i) = False
        Next

        'AZZERAMENTO CONDIZIONI DI DECINE
        sistemaCorrente.Decine = False
        formCondizionamenti.lblCondDecine.ForeColor = FONTPULSANTE
        formCondizionamenti.CheckDecine.Checked = False
        For i = 0 To 5
            sistemaCorrente.DecineAmmesse(i) = False
        Next

        'AZZERAMENTO CONDIZIONI DI CONSECUTIVI
        sistemaCorrente.Consecutivi = False
        formCondizionamenti.CheckConsecutivi.Checked = False
        formCondizionamenti.lblCondConsecutivi.ForeColor = FONTPULSANTE
        For i = 0 To 4
            sistemaCorrente.ConsecutiviAmmessi(i) = False
        Next

        'AZZERAMENTO CONDIZIONI DI SIMMETRIE
        sistemaCorrente.Simmetrie = False
        formCondizionamenti.lblCondSimmetrie.ForeColor = FONTPULSANTE
        formCondizionamenti.CheckSimmetrie.Checked = False
        For i = 0 To 2
            sistemaCorrente.SimmetrieAmmesse(i) = False
        Next

        'AZZERAMENTO CONDIZIONI DI PARALLELI
        sistemaCorrente.Paralleli = False
        formCondizionamenti.lblCondParalleli.ForeColor = FONTPULSANTE
        formCondizionamenti.CheckParalleli.Checked = False
        For i = 0 To 2
            sistemaCorrente.ParalleliAmmessi(i) = False
        Next

        'AZZERAMENTO CONDIZIONI DI COMPLEMENTARI
        sistemaCorrente.Complementari = False
        formCondizionamenti.lblCondComplementari.ForeColor = FONTPULSANTE
        formCondizionamenti.CheckComplementari.Checked = False
        For i = 0 To 2
            sistemaCorrente.ComplementariAmmessi(i) = False
        Next

        'AZZERAMENTO CONDIZIONI DI VERTIBILI
        sistemaCorrente.Vertibili = False
        formCondizionamenti.lblCondVertibili.ForeColor = FONTPULSANTE
        formCondizionamenti.CheckVertibili.Checked = False
        For i = 0 To 2
            sistemaCorrente.VertibiliAmmessi(i) = False
        Next

        'AZZERAMENTO CONDIZIONI DI CADENZE
        sistemaCorrente.Cadenze = False
        formCondizionamenti.lblCondCadenze.ForeColor = FONTPULSANTE
        formCondizionamenti.CheckCadenze.Checked = False
        For i = 0 To 5
            sistemaCorrente.CadenzeAmmesse(i) = False
        Next

    End Sub

    ''' <summary>
    ''' Full reset in this order: numbers, conditions, euronumbers, then abilitaControlli("N"). The
    ''' "AN" calls inside the number resets leave results disabled. "N" re-enables only the file,
    ''' number and condition groups, so Elabora stays off until a later call with "A" or "E".
    ''' </summary>
    Sub azzeraTutto()
        Call azzeraNumeri()
        Call azzeraCondizionamenti()
        Call azzeraEuronumeri()
        Call abilitaControlli("N") 'gestione abilita controlli
    End Sub

    ''' <summary>
    ''' Loads every draw from the archive into cv and builds the statistics read elsewhere:
    ''' histograms of condition values and, for numbers 1–50 and euronumbers 1–8, a frequency
    ''' ranking, a delay ranking and a combined score ranking. It needs queryString from
    ''' Impostazioni. If the database is missing it only shows a message and the archive update
    ''' dialog, leaving the statistics from any earlier run as they were.
    ''' </summary>
    Sub ColonneVincenti()
        Dim j As Integer
        Dim i As Integer
        Dim c As Integer
        Dim d As Integer
        Dim connection As New OleDbConnection()
        Dim command As New OleDbCommand()
        Dim reader As OleDbDataReader

        Dim colTemp As UInt32
        Dim colArchTemp As ColArchivio

        Dim freqTemp As Freq
        Dim probTemp As Prob
        Dim ritTemp As Rit
        Dim freqEuroTemp As FreqEuro
        Dim probEuroTemp As ProbEuro
        Dim ritEuroTemp As RitEuro

        ' Ensures folderAppData exists before checkDb and the connection below use it.
        If My.Computer.FileSystem.DirectoryExists(folderAppData) = False Then
            My.Computer.FileSystem.CreateDirectory(folderAppData)
        End If

        If checkDb() = False Then
            MsgBox(Traduci.tradDirect("Archivio concorsi non trovato!"))
            formAggiornaArchivio.ShowDialog()
        Else
            ' The connection string is built here from folderAppData and ArchivioMdb with the Jet
            ' 4.0 OLE DB provider, not from the |DataDirectory| value set in Impostazioni.
            connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & folderAppData & ArchivioMdb & ";Persist Security Info=False"
            connection.Open()

            ' queryString sorts by Concorso and then Data, both descending, so row 1 is the latest
            ' draw; the delay calculation below depends on this order.
            command = New OleDbCommand(queryString, connection)
            reader = command.ExecuteReader()

            ' The histograms are shared module arrays and each call recounts the whole archive, so
            ' they are zeroed first.
            Array.Clear(aSomma, 0, aSomma.Length)
            Array.Clear(aPari, 0, aPari.Length)
            Array.Clear(aConsecutivi, 0, aConsecutivi.Length)
            Array.Clear(aSimmetrie, 0, aSimmetrie.Length)
            Array.Clear(aParalleli, 0, aParalleli.Length)
            Array.Clear(aGemelli, 0, aGemelli.Length)
            Array.Clear(aDecine, 0, aDecine.Length)
            Array.Clear(aComplementari, 0, aComplementari.Length)
            Array.Clear(aVertibili, 0, aVertibili.Length)
            Array.Clear(aCadenze, 0, aCadenze.Length)

            ' NumeroColonne counts the draws and is also the top index of cv, which is 1-based:
            ' ReDim Preserve grows it by one per row and cv(0) stays unused.
            NumeroColonne = 0

            Dim DaOrdinareFrequenza As List(Of UInt32)

            While reader.Read()

                'raccolgo la colonna
                NumeroColonne += 1
                colArchTemp = New ColArchivio

                ' Each draw is stored as a list of seven values: indexes 0–4 hold n1–n5 and 5–6
                ' hold en1–en2. The later loops rely on these positions.
                colArchTemp.data = reader("data")
                colArchTemp.concorso = reader("concorso")
                colArchTemp.col = New List(Of UInteger)
                colArchTemp.col.Add(reader("n1"))
                colArchTemp.col.Add(reader("n2"))
                colArchTemp.col.Add(reader("n3"))
                colArchTemp.col.Add(reader("n4"))
                colArchTemp.col.Add(reader("n5"))
                colArchTemp.col.Add(reader("en1"))
                colArchTemp.col.Add(reader("en2"))

                ReDim Preserve cv(NumeroColonne)
                cv(NumeroColonne) = colArchTemp

                'raccolgo le condizioni
                DaOrdinareFrequenza = New List(Of UInt32)
                DaOrdinareFrequenza.Add(reader("n1"))
                DaOrdinareFrequenza.Add(reader("n2"))
                DaOrdinareFrequenza.Add(reader("n3"))
                DaOrdinareFrequenza.Add(reader("n4"))
                DaOrdinareFrequenza.Add(reader("n5"))

                'somma
                colTemp = Condizioni.somma(colArchTemp.col)
                ' Sums fall into nine buckets of width 25: up to 25 goes to bucket 0, 26–50 to
                ' bucket 1, and so on up to 176–200 in bucket 7, with anything above 200 in bucket
                ' 8. For example, 87 goes to aSomma(3) and exactly 200 to aSomma(7). The other
                ' Condizioni results are used directly as array indexes, so each must lie within
                ' its array's bounds.
                If colTemp <= 25 Then
                    aSomma(0) += 1
                End If
                If colTemp > 25 And colTemp <= 50 Then
                    aSomma(1) += 1
                End If
                If colTemp > 50 And colTemp <= 75 Then
                    aSomma(2) += 1
                End If
                If colTemp > 75 And colTemp <= 100 Then
                    aSomma(3) += 1
                End If
                If colTemp > 100 And colTemp <= 125 Then
                    aSomma(4) += 1
                End If
                If colTemp > 125 And colTemp <= 150 Then
                    aSomma(5) += 1
                End If
                If colTemp > 150 And colTemp <= 175 Then
                    aSomma(6) += 1
                End If
                If colTemp > 175 And colTemp <= 200 Then
                    aSomma(7) += 1
                End If
                If colTemp > 200 Then
                    aSomma(8) += 1
                End If
                'pari
                aPari(Condizioni.pari(colArchTemp.col)) += 1
                'consecutivi
                aConsecutivi(Condizioni.consecutivi(colArchTemp.col)) += 1
                'simmetrie
                aSimmetrie(Condizioni.simmetrie(colArchTemp.col)) += 1
                'paralleli
                aParalleli(Condizioni.paralleli(colArchTemp.col)) += 1
                'gemelli
                aGemelli(Condizioni.gemelli(colArchTemp.col)) += 1
                'decine
                aDecine(Condizioni.decine(colArchTemp.col)) += 1
                'complementari
                aComplementari(Condizioni.complementari(colArchTemp.col)) += 1
                'vertibili
                aVertibili(Condizioni.vertibili(colArchTemp.col)) += 1
                'cadenze
                aCadenze(Condizioni.cadenze(colArchTemp.col)) += 1
            End While

            ' The reader is closed before the connection is disposed; all later work uses only cv
            ' and NumeroColonne in memory.
            reader.Close()
            connection.Dispose()

            'Calcolo Probabilità
            For i = 1 To 50
                ' Every entry 1 to 50 of aRit, aFreq and aProb is replaced by a fresh zeroed
                ' record, so counts from an earlier call do not carry over.
                ritTemp = New Rit
                ritTemp.Numero = 0
                ritTemp.rf = 0
                aRit(i) = ritTemp

                freqTemp = New Freq
                freqTemp.Numero = 0
                freqTemp.rf = 0
                aFreq(i) = freqTemp

                probTemp = New Prob
                probTemp.Numero = 0
                probTemp.rf = 0
                aProb(i) = probTemp

            Next

            'calcolo delle frequenze
            For i = 1 To 50
                ' The frequency of number i is the number of draws whose first five values contain
                ' it; Exit For makes each draw count at most once.
                aFreq(i).Numero = i
                For j = 1 To NumeroColonne
                    For c = 0 To 4
                        If cv(j).col(c) = i Then
                            aFreq(i).rf += 1
                            Exit For
                        End If
                    Next
                Next
            Next

            'ordinamento delle frequenze
            Dim maxFreq As Byte = aFreq(1).Numero
            Dim maxRf As Integer = aFreq(1).rf
            ' Exchange sort into descending frequency, putting the lower number first on ties, so
            ' aFreq(1) ends up as the most frequent number. Swaps only move records, so each
            ' number 1–50 still appears exactly once.
            For j = 1 To 49
                For i = j + 1 To 50
                    If aFreq(i).rf > aFreq(j).rf Or (aFreq(i).rf = aFreq(j).rf And aFreq(i).Numero < aFreq(j).Numero) Then
                        maxFreq = aFreq(i).Numero
                        maxRf = aFreq(i).rf
                        aFreq(i).Numero = aFreq(j).Numero
                        aFreq(i).rf = aFreq(j).rf
                        aFreq(j).Numero = maxFreq
                        aFreq(j).rf = maxRf
                    End If
                Next
            Next

            'calcolo dei ritardi
            Dim flgRit As Boolean = False
            ' The delay of number i is how many draws ago it last appeared. Because rows run
            ' newest first, finding it in row j gives j - 1: a number in the latest draw has delay
            ' 0, and one last seen in row 4 has delay 3. A number never drawn gets NumeroColonne.
            For i = 1 To 50
                aRit(i).Numero = i
                For j = 1 To NumeroColonne
                    flgRit = False
                    For c = 0 To 4
                        If cv(j).col(c) = i Then
                            aRit(i).rf = j - 1
                            flgRit = True
                            Exit For
                        End If
                    Next
                    If flgRit Then Exit For
                Next
                If flgRit = False Then aRit(i).rf = NumeroColonne
            Next

            'ordinamento dei ritardi
            maxFreq = aRit(1).Numero
            maxRf = aRit(1).rf
            ' Same exchange sort, by descending delay with the lower number first on ties.
            For j = 1 To 49
                For i = j + 1 To 50
                    If aRit(i).rf > aRit(j).rf Or (aRit(i).rf = aRit(j).rf And aRit(i).Numero < aRit(j).Numero) Then
                        maxFreq = aRit(i).Numero
                        maxRf = aRit(i).rf
                        aRit(i).Numero = aRit(j).Numero
                        aRit(i).rf = aRit(j).rf
                        aRit(j).Numero = maxFreq
                        aRit(j).rf = maxRf
                    End If
                Next
            Next

            'calcolo delle probabilità
            For i = 1 To 50
                ' For number i, d and c end at its position in the sorted frequency and delay
                ' arrays. Both searches always stop early, because each number occurs once in each
                ' array, so neither index passes 50.
                For d = 1 To 50
                    If aFreq(d).Numero = i Then Exit For
                Next
                For c = 1 To 50
                    If aRit(c).Numero = i Then Exit For
                Next
                aProb(i).Numero = i
                ' The score is frequency plus delay; for example, a number drawn 40 times and
                ' absent for the last 5 draws scores 45.
                aProb(i).rf = aFreq(d).rf + aRit(c).rf
            Next

            'ordinamento dei probabilità
            maxFreq = aProb(1).Numero
            maxRf = aProb(1).rf
            ' Sorted by descending score only; records with equal scores have no second key, so
            ' their order is whatever the swaps leave.
            For j = 1 To 49
                For i = j + 1 To 50
                    If aProb(i).rf > aProb(j).rf Then
                        maxFreq = aProb(i).Numero
                        maxRf = aProb(i).rf
                        aProb(i).Numero = aProb(j).Numero
                        aProb(i).rf = aProb(j).rf
                        aProb(j).Numero = maxFreq
                        aProb(j).rf = maxRf
                    End If
                Next
            Next

            ' The euronumber pass repeats the same four steps for 1 to 8, using columns 5 and 6 of
            ' each draw.
            For i = 1 To 8
                ritEuroTemp = New RitEuro
                ritEuroTemp.Numero = 0
                ritEuroTemp.rf = 0
                aRitEuro(i) = ritEuroTemp

                freqEuroTemp = New FreqEuro
                freqEuroTemp.Numero = 0
                freqEuroTemp.rf = 0
                aFreqEuro(i) = freqEuroTemp

                probEuroTemp = New ProbEuro
                probEuroTemp.Numero = 0
                probEuroTemp.rf = 0
                aProbEuro(i) = probEuroTemp
            Next

            'calcolo delle frequenze
            For i = 1 To 8
                aFreqEuro(i).Numero = i
                For j = 1 To NumeroColonne
                    ' Exit For keeps a draw that holds the same value in both euronumber columns
                    ' from counting twice.
                    For c = 5 To 6
                        If cv(j).col(c) = i Then
                            aFreqEuro(i).rf += 1
                            Exit For
                        End If
                    Next
                Next
            Next

            'ordinamento delle frequenze
            Dim maxFreqEuro As Byte = aFreqEuro(1).Numero
            Dim maxRfEuro As Integer = aFreqEuro(1).rf
            ' Sorted like aFreq: descending frequency, lower number first on ties.
            For j = 1 To 7
                For i = j + 1 To 8
                    If aFreqEuro(i).rf > aFreqEuro(j).rf Or (aFreqEuro(i).rf = aFreqEuro(j).rf And aFreqEuro(i).Numero < aFreqEuro(j).Numero) Then
                        maxFreqEuro = aFreqEuro(i).Numero
                        maxRfEuro = aFreqEuro(i).rf
                        aFreqEuro(i).Numero = aFreqEuro(j).Numero
                        aFreqEuro(i).rf = aFreqEuro(j).rf
                        aFreqEuro(j).Numero = maxFreqEuro
                        aFreqEuro(j).rf = maxRfEuro
                    End If
                Next
            Next

            'calcolo dei ritardi
            For i = 1 To 8
                ' Delay works as for the main numbers: it is the count of rows before the first
                ' draw containing i in columns 5–6, and a number never seen gets NumeroColonne.
                aRitEuro(i).Numero = i
                For j = 1 To NumeroColonne
                    flgRit = False
                    For c = 5 To 6
                        If cv(j).col(c) = i Then
                            aRitEuro(i).rf = j - 1
                            flgRit = True
                            Exit For
                        End If
                    Next
                    If flgRit Then Exit For
                Next
                If flgRit = False Then aRitEuro(i).rf = NumeroColonne
            Next

            'ordinamento dei ritardi
            maxFreqEuro = aRitEuro(1).Numero
            maxRfEuro = aRitEuro(1).rf
            For j = 1 To 7
                For i = j + 1 To 8
                    If aRitEuro(i).rf > aRitEuro(j).rf Or (aRitEuro(i).rf = aRitEuro(j).rf And aRitEuro(i).Numero < aRitEuro(j).Numero) Then
                        maxFreqEuro = aRitEuro(i).Numero
                        maxRfEuro = aRitEuro(i).rf
                        aRitEuro(i).Numero = aRitEuro(j).Numero
                        aRitEuro(i).rf = aRitEuro(j).rf
                        aRitEuro(j).Numero = maxFreqEuro
                        aRitEuro(j).rf = maxRfEuro
                    End If
                Next
            Next

            'calcolo delle probabilità
            For i = 1 To 8
                ' Positions are found as for the main numbers. Frequency plus delay becomes the
                ' score, which is then sorted with no tie key.
                For d = 1 To 8
                    If aFreqEuro(d).Numero = i Then Exit For
                Next
                For c = 1 To 8
                    If aRitEuro(c).Numero = i Then Exit For
                Next
                aProbEuro(i).Numero = i
                aProbEuro(i).rf = aFreqEuro(d).rf + aRitEuro(c).rf
            Next

            'ordinamento dei probabilità
            maxFreqEuro = aProbEuro(1).Numero
            maxRfEuro = aProbEuro(1).rf
            For j = 1 To 7
                For i = j + 1 To 8
                    If aProbEuro(i).rf > aProbEuro(j).rf Then
                        maxFreqEuro = aProbEuro(i).Numero
                        maxRfEuro = aProbEuro(i).rf
                        aProbEuro(i).Numero = aProbEuro(j).Numero
                        aProbEuro(i).rf = aProbEuro(j).rf
                        aProbEuro(j).Numero = maxFreqEuro
                        aProbEuro(j).rf = maxRfEuro
                    End If
                Next
            Next

        End If

    End Sub

    ''' <summary>
    ''' Shows the loaded sistemaCorrente. It allocates CadenzeAmmesse when it is Nothing, reopens
    ''' formSistemaClassico as an MDI child of formMain and puts the system name in the title. When
    ''' there are reduced columns it fills the reduced-column and cost labels. It then shows the
    ''' conditions window and enables menus with "A".
    ''' </summary>
    Sub OpenSistema()
        If sistemaCorrente.CadenzeAmmesse Is Nothing Then
            ' ArrayCadenze(5) has indexes 0 to 5, the same range azzeraCondizionamenti clears.
            Dim ArrayCadenze(5) As Boolean
            sistemaCorrente.CadenzeAmmesse = ArrayCadenze
        End If
        ' The form is closed before MdiParent is set and Show is called, so it is shown again for
        ' the current system.
        formSistemaClassico.Close()
        formSistemaClassico.MdiParent = formMain
        formSistemaClassico.Show()
        'MODIFICO IL TITOLO
        formMain.Text = My.Application.Info.Title & " - " & sistemaCorrente.nomeSistema

        'APRO LA FINESTRA DI GESTIONE CONDIZIONI SE CE NE SONO!
        If Not sistemaCorrente.colRid = 0 Then
            ' Runs only when colRid is non-zero; otherwise both labels keep their values. The cost
            ' is formatted by Utility.formatNumber and followed by Chr(128), the euro sign in the
            ' Windows-1252 code page.
            formSistemaClassico.labelColRid.Text = sistemaCorrente.colRid
            formSistemaClassico.labelCostoSis.Text = Utility.formatNumber(sistemaCorrente.costoSistema) & " " & Chr(128)
        End If

        showFormCondizionamenti()

        ' The "A" code enables results and printing without checking elaborazioneSistemaOK.
        abilitaControlli("A")
    End Sub

    ''' <summary>
    ''' Moves nomefile to the top of the four-slot recent list, shifting the slots above its old
    ''' place down by one; a new name pushes every slot down and the old slot 4 drops out. For
    ''' example, with A,B,C,D, opening C gives C,A,B,D and opening E gives E,A,B,C. Opening D falls
    ''' into the new-name branch, which also yields D,A,B,C.
    ''' </summary>
    Sub AggiornaFilerecenti(ByVal nomefile As String)
        If nomefile = filerecente1 Then
            'se il file è uguale al file 1
        ElseIf nomefile = filerecente2 Then
            filerecente2 = filerecente1
            filerecente1 = nomefile
        ElseIf nomefile = filerecente3 Then
            filerecente3 = filerecente2
            filerecente2 = filerecente1
            filerecente1 = nomefile
        Else
            filerecente4 = filerecente3
            filerecente3 = filerecente2
            filerecente2 = filerecente1
            filerecente1 = nomefile
        End If

        ' Only non-empty slots are written to the registry and shown; empty slots are left as they
        ' were in both places.
        If filerecente1 <> "" Then
            My.Computer.Registry.SetValue(keyName, "File recente 1", filerecente1)
            formMain.menuFile_FileRecenti1.Tag = filerecente1
            formMain.menuFile_FileRecenti1.Text = AccorciaPath(filerecente1)
            formMain.menuFile_FileRecenti1.Visible = True
        End If

        If filerecente2 <> "" Then
            My.Computer.Registry.SetValue(keyName, "File recente 2", filerecente2)
            formMain.menuFile_FileRecenti2.Tag = filerecente2
            formMain.menuFile_FileRecenti2.Text = AccorciaPath(filerecente2)
            formMain.menuFile_FileRecenti2.Visible = True
        End If

        If filerecente3 <> "" Then
            My.Computer.Registry.SetValue(keyName, "File recente 3", filerecente3)
            formMain.menuFile_FileRecenti3.Tag = filerecente3
            formMain.menuFile_FileRecenti3.Text = AccorciaPath(filerecente3)
            formMain.menuFile_FileRecenti3.Visible = True
        End If

        If filerecente4 <> "" Then
            My.Computer.Registry.SetValue(keyName, "File recente 4", filerecente4)
            formMain.menuFile_FileRecenti4.Tag = filerecente4
            formMain.menuFile_FileRecenti4.Text = AccorciaPath(filerecente4)
            formMain.menuFile_FileRecenti4.Visible = True
        End If

        If filerecente1 = "" And filerecente2 = "" And filerecente3 = "" And filerecente4 = "" Then
            formMain.ToolStripSeparatorRecenti.Visible = False
        Else
            formMain.ToolStripSeparatorRecenti.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Removes nomefile by shifting the later slots up and blanking slot 4; for example, removing B
    ''' from A,B,C,D gives A,C,D and an empty slot. If no slot matches, nothing shifts. Every slot
    ''' is then written back, empty ones included, and empty slots are hidden, so the registry and
    ''' the menu both match the new list.
    ''' </summary>
    Sub RimuoviFilerecenti(ByVal nomefile As String)

        If nomefile = filerecente1 Then
            filerecente1 = filerecente2
            filerecente2 = filerecente3
            filerecente3 = filerecente4
            filerecente4 = ""
        ElseIf nomefile = filerecente2 Then
            filerecente2 = filerecente3
            filerecente3 = filerecente4
            filerecente4 = ""
        ElseIf nomefile = filerecente3 Then
            filerecente3 = filerecente4
            filerecente4 = ""
        ElseIf nomefile = filerecente4 Then
            filerecente4 = ""
        End If

        My.Computer.Registry.SetValue(keyName, "File recente 1", filerecente1)
        formMain.menuFile_FileRecenti1.Tag = filerecente1
        formMain.menuFile_FileRecenti1.Text = AccorciaPath(filerecente1)
        If Not filerecente1 = "" Then
            formMain.menuFile_FileRecenti1.Visible = True
        Else
            formMain.menuFile_FileRecenti1.Visible = False
        End If

        My.Computer.Registry.SetValue(keyName, "File recente 2", filerecente2)
        formMain.menuFile_FileRecenti2.Tag = filerecente2
        formMain.menuFile_FileRecenti2.Text = AccorciaPath(filerecente2)
        If Not filerecente2 = "" Then
            formMain.menuFile_FileRecenti2.Visible = True
        Else
            formMain.menuFile_FileRecenti2.Visible = False
        End If

        My.Computer.Registry.SetValue(keyName, "File recente 3", filerecente3)
        formMain.menuFile_FileRecenti3.Tag = filerecente3
        formMain.menuFile_FileRecenti3.Text = AccorciaPath(filerecente3)
        If Not filerecente3 = "" Then
            formMain.menuFile_FileRecenti3.Visible = True
        Else
            formMain.menuFile_FileRecenti3.Visible = False
        End If

        My.Computer.Registry.SetValue(keyName, "File recente 4", filerecente4)
        formMain.menuFile_FileRecenti4.Tag = filerecente4
        formMain.menuFile_FileRecenti4.Text = AccorciaPath(filerecente4)
        If Not filerecente4 = "" Then
            formMain.menuFile_FileRecenti4.Visible = True
        Else
            formMain.menuFile_FileRecenti4.Visible = False
        End If

        If filerecente1 = "" And filerecente2 = "" And filerecente3 = "" And filerecente4 = "" Then
            formMain.ToolStripSeparatorRecenti.Visible = False
        Else
            formMain.ToolStripSeparatorRecenti.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Shortens a path longer than 40 characters to its first folder, "..." and its last part. For
    ''' "C:\Dati\Cartella\Sottocartella\Archivio\sistema.ejs" (51 characters), the first "\" from
    ''' position 4 is at 8 and the last is at 40, giving "C:\Dati\...\sistema.ejs". Paths of 40
    ''' characters or fewer, including "", come back unchanged.
    ''' </summary>
    Private Function AccorciaPath(ByVal path As String) As String
        Dim pathtemp As String
        Dim charTemp As String
        Dim temp1 As String = ""
        Dim temp2 As String = ""
        Dim i As Integer

        If Len(path) > 40 Then
            ' The search starts at character 4, so the "\" after a drive letter, as in "C:\", is
            ' skipped and the first kept part includes the first folder.
            For i = 4 To Len(path)
                charTemp = Mid(path, i, 1)
                If charTemp = "\" Then
                    temp1 = Mid(path, 1, i)
                    Exit For
                End If
            Next i

            ' When a For loop runs to the end without Exit For, i equals Len(path) + 1; this is
            ' how a path with no "\" from position 4 onward is detected and returned whole.
            If i = Len(path) + 1 Then 'non è stato trovato il simbolo \ >> return path
                pathtemp = path
            Else
                ' Backward search for the last "\"; temp2 keeps it and everything after it, since
                ' a Mid length of Len(path) simply takes the rest of the string.
                For i = Len(path) To 1 Step -1
                    charTemp = Mid(path, i, 1)
                    If charTemp = "\" Then
                        temp2 = Mid(path, i, Len(path))
                        Exit For
                    End If
                Next i
                If i = 0 Then
                    pathtemp = path
                Else
                    pathtemp = temp1 & "..." & temp2
                End If
            End If
        Else
            pathtemp = path
        End If


        AccorciaPath = pathtemp
    End Function


End Module
