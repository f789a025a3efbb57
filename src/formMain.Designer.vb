<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class formMain
    Inherits Eurojackpot_3000.formMaster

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
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(formMain))
        Me.mainMenu = New System.Windows.Forms.MenuStrip()
        Me.menuFile = New System.Windows.Forms.ToolStripMenuItem()
        Me.menuFile_Nuovo = New System.Windows.Forms.ToolStripMenuItem()
        Me.menuFile_Apri = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.menuFile_Salva = New System.Windows.Forms.ToolStripMenuItem()
        Me.menuFile_SalvaConNome = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.menuFile_Chiudi = New System.Windows.Forms.ToolStripMenuItem()
        Me.menuFile_Elimina = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator14 = New System.Windows.Forms.ToolStripSeparator()
        Me.menuFile_Impostazioni = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparatorRecenti = New System.Windows.Forms.ToolStripSeparator()
        Me.menuFile_FileRecenti1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.menuFile_FileRecenti2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.menuFile_FileRecenti3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.menuFile_FileRecenti4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator()
        Me.menuFile_Esci = New System.Windows.Forms.ToolStripMenuItem()
        Me.menuSistema = New System.Windows.Forms.ToolStripMenuItem()
        Me.menuSistema_Elabora = New System.Windows.Forms.ToolStripMenuItem()
        Me.menuSistema_ProspettoVincite = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator13 = New System.Windows.Forms.ToolStripSeparator()
        Me.menuSistema_Quote = New System.Windows.Forms.ToolStripMenuItem()
        Me.menuSistema_Esporta = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.menuSistema_AggiungiNumeri = New System.Windows.Forms.ToolStripMenuItem()
        Me.menuSistema_AggiungiEuronumeri = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator()
        Me.menuSistema_Azzera = New System.Windows.Forms.ToolStripMenuItem()
        Me.menuSistema_Azzera_NumeriSelezionati = New System.Windows.Forms.ToolStripMenuItem()
        Me.menuSistema_Azzera_EuronumeriSelezionati = New System.Windows.Forms.ToolStripMenuItem()
        Me.menuSistema_Azzera_Sistema = New System.Windows.Forms.ToolStripMenuItem()
        Me.menuVisualizza = New System.Windows.Forms.ToolStripMenuItem()
        Me.menuVisualizza_InfoSistema = New System.Windows.Forms.ToolStripMenuItem()
        Me.menuVisualizza_ColonneSistema = New System.Windows.Forms.ToolStripMenuItem()
        Me.menuVisualizza_DistribuzioneNumeri = New System.Windows.Forms.ToolStripMenuItem()
        Me.menuVisualizza_SpoglioColonne = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.menuVisualizza_Archivio = New System.Windows.Forms.ToolStripMenuItem()
        Me.menuVisualizza_Statistiche = New System.Windows.Forms.ToolStripMenuItem()
        Me.menuStampa = New System.Windows.Forms.ToolStripMenuItem()
        Me.menuStampa_StampaSchedine = New System.Windows.Forms.ToolStripMenuItem()
        Me.menuStampa_StampaTabulati = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator12 = New System.Windows.Forms.ToolStripSeparator()
        Me.menuStampa_ImpostazioniDiStampa = New System.Windows.Forms.ToolStripMenuItem()
        Me.menuCondizionamenti = New System.Windows.Forms.ToolStripMenuItem()
        Me.menuCondizionamenti_Somma = New System.Windows.Forms.ToolStripMenuItem()
        Me.menuCondizionamenti_Pari = New System.Windows.Forms.ToolStripMenuItem()
        Me.menuCondizionamenti_Consecutivi = New System.Windows.Forms.ToolStripMenuItem()
        Me.menuCondizionamenti_Simmetrie = New System.Windows.Forms.ToolStripMenuItem()
        Me.menuCondizionamenti_Paralleli = New System.Windows.Forms.ToolStripMenuItem()
        Me.menuCondizionamenti_Gemelli = New System.Windows.Forms.ToolStripMenuItem()
        Me.menuCondizionamenti_Decine = New System.Windows.Forms.ToolStripMenuItem()
        Me.menuCondizionamenti_Complementari = New System.Windows.Forms.ToolStripMenuItem()
        Me.menuCondizionamenti_Vertibili = New System.Windows.Forms.ToolStripMenuItem()
        Me.menuCondizionamenti_Cadenze = New System.Windows.Forms.ToolStripMenuItem()
        Me.menuFinestre = New System.Windows.Forms.ToolStripMenuItem()
        Me.menuFinestre_Disponi = New System.Windows.Forms.ToolStripMenuItem()
        Me.menuFinestre_Centra = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator15 = New System.Windows.Forms.ToolStripSeparator()
        Me.menuFinestre_Condizionamenti = New System.Windows.Forms.ToolStripMenuItem()
        Me.menuTools = New System.Windows.Forms.ToolStripMenuItem()
        Me.menuTools_InviaMail = New System.Windows.Forms.ToolStripMenuItem()
        Me.menuToolsSeprator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.menuTools_SpoglioStorico = New System.Windows.Forms.ToolStripMenuItem()
        Me.menuHelp = New System.Windows.Forms.ToolStripMenuItem()
        Me.menuHelp_SitoWeb = New System.Windows.Forms.ToolStripMenuItem()
        Me.menuHelp_ReleaseNote = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator()
        Me.menuHelp_About = New System.Windows.Forms.ToolStripMenuItem()
        Me.mainToolbar = New System.Windows.Forms.ToolStrip()
        Me.toolbar_Nuovo = New System.Windows.Forms.ToolStripButton()
        Me.toolbar_Apri = New System.Windows.Forms.ToolStripButton()
        Me.toolbar_Salva = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.toolbar_Elabora = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.toolbar_Archivio = New System.Windows.Forms.ToolStripButton()
        Me.toolbar_Statistiche = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.toolbar_InfoSistema = New System.Windows.Forms.ToolStripButton()
        Me.toolbar_ColonneSistema = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator16 = New System.Windows.Forms.ToolStripSeparator()
        Me.toolbar_StampaSchedine = New System.Windows.Forms.ToolStripButton()
        Me.toolbar_StampaTabulati = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.toolbar_StampaImpostazioni = New System.Windows.Forms.ToolStripButton()
        Me.toolbar_Impostazioni = New System.Windows.Forms.ToolStripButton()
        Me.SaveFileDialog = New System.Windows.Forms.SaveFileDialog()
        Me.OpenFileDialog = New System.Windows.Forms.OpenFileDialog()
        Me.DeleteFileDialog = New System.Windows.Forms.OpenFileDialog()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.mainMenu.SuspendLayout()
        Me.mainToolbar.SuspendLayout()
        Me.SuspendLayout()
        '
        'mainMenu
        '
        Me.mainMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.menuFile, Me.menuSistema, Me.menuVisualizza, Me.menuStampa, Me.menuCondizionamenti, Me.menuFinestre, Me.menuTools, Me.menuHelp})
        Me.mainMenu.Location = New System.Drawing.Point(0, 0)
        Me.mainMenu.Name = "mainMenu"
        Me.mainMenu.Size = New System.Drawing.Size(1134, 24)
        Me.mainMenu.TabIndex = 0
        Me.mainMenu.Text = "MenuStrip1"
        '
        'menuFile
        '
        Me.menuFile.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.menuFile_Nuovo, Me.menuFile_Apri, Me.ToolStripSeparator1, Me.menuFile_Salva, Me.menuFile_SalvaConNome, Me.ToolStripSeparator2, Me.menuFile_Chiudi, Me.menuFile_Elimina, Me.ToolStripSeparator14, Me.menuFile_Impostazioni, Me.ToolStripSeparatorRecenti, Me.menuFile_FileRecenti1, Me.menuFile_FileRecenti2, Me.menuFile_FileRecenti3, Me.menuFile_FileRecenti4, Me.ToolStripSeparator11, Me.menuFile_Esci})
        Me.menuFile.Name = "menuFile"
        Me.menuFile.Size = New System.Drawing.Size(37, 20)
        Me.menuFile.Text = "File"
        '
        'menuFile_Nuovo
        '
        Me.menuFile_Nuovo.Name = "menuFile_Nuovo"
        Me.menuFile_Nuovo.Size = New System.Drawing.Size(158, 22)
        Me.menuFile_Nuovo.Text = "Nuovo"
        '
        'menuFile_Apri
        '
        Me.menuFile_Apri.Name = "menuFile_Apri"
        Me.menuFile_Apri.Size = New System.Drawing.Size(158, 22)
        Me.menuFile_Apri.Text = "Apri"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(155, 6)
        '
        'menuFile_Salva
        '
        Me.menuFile_Salva.Name = "menuFile_Salva"
        Me.menuFile_Salva.Size = New System.Drawing.Size(158, 22)
        Me.menuFile_Salva.Text = "Salva"
        '
        'menuFile_SalvaConNome
        '
        Me.menuFile_SalvaConNome.Name = "menuFile_SalvaConNome"
        Me.menuFile_SalvaConNome.Size = New System.Drawing.Size(158, 22)
        Me.menuFile_SalvaConNome.Text = "Salva con nome"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(155, 6)
        '
        'menuFile_Chiudi
        '
        Me.menuFile_Chiudi.Name = "menuFile_Chiudi"
        Me.menuFile_Chiudi.Size = New System.Drawing.Size(158, 22)
        Me.menuFile_Chiudi.Text = "Chiudi"
        '
        'menuFile_Elimina
        '
        Me.menuFile_Elimina.Name = "menuFile_Elimina"
        Me.menuFile_Elimina.Size = New System.Drawing.Size(158, 22)
        Me.menuFile_Elimina.Text = "Elimina"
        '
        'ToolStripSeparator14
        '
        Me.ToolStripSeparator14.Name = "ToolStripSeparator14"
        Me.ToolStripSeparator14.Size = New System.Drawing.Size(155, 6)
        '
        'menuFile_Impostazioni
        '
        Me.menuFile_Impostazioni.Name = "menuFile_Impostazioni"
        Me.menuFile_Impostazioni.Size = New System.Drawing.Size(158, 22)
        Me.menuFile_Impostazioni.Text = "Impostazioni"
        '
        'ToolStripSeparatorRecenti
        '
        Me.ToolStripSeparatorRecenti.Name = "ToolStripSeparatorRecenti"
        Me.ToolStripSeparatorRecenti.Size = New System.Drawing.Size(155, 6)
        '
        'menuFile_FileRecenti1
        '
        Me.menuFile_FileRecenti1.Name = "menuFile_FileRecenti1"
        Me.menuFile_FileRecenti1.Size = New System.Drawing.Size(158, 22)
        Me.menuFile_FileRecenti1.Text = "FileRecenti1"
        '
        'menuFile_FileRecenti2
        '
        Me.menuFile_FileRecenti2.Name = "menuFile_FileRecenti2"
        Me.menuFile_FileRecenti2.Size = New System.Drawing.Size(158, 22)
        Me.menuFile_FileRecenti2.Text = "FileRecenti2"
        '
        'menuFile_FileRecenti3
        '
        Me.menuFile_FileRecenti3.Name = "menuFile_FileRecenti3"
        Me.menuFile_FileRecenti3.Size = New System.Drawing.Size(158, 22)
        Me.menuFile_FileRecenti3.Text = "FileRecenti3"
        '
        'menuFile_FileRecenti4
        '
        Me.menuFile_FileRecenti4.Name = "menuFile_FileRecenti4"
        Me.menuFile_FileRecenti4.Size = New System.Drawing.Size(158, 22)
        Me.menuFile_FileRecenti4.Text = "FileRecenti4"
        '
        'ToolStripSeparator11
        '
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        Me.ToolStripSeparator11.Size = New System.Drawing.Size(155, 6)
        '
        'menuFile_Esci
        '
        Me.menuFile_Esci.Name = "menuFile_Esci"
        Me.menuFile_Esci.Size = New System.Drawing.Size(158, 22)
        Me.menuFile_Esci.Text = "Esci"
        '
        'menuSistema
        '
        Me.menuSistema.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.menuSistema_Elabora, Me.menuSistema_ProspettoVincite, Me.ToolStripSeparator13, Me.menuSistema_Quote, Me.menuSistema_Esporta, Me.ToolStripSeparator8, Me.menuSistema_AggiungiNumeri, Me.menuSistema_AggiungiEuronumeri, Me.ToolStripSeparator9, Me.menuSistema_Azzera})
        Me.menuSistema.Name = "menuSistema"
        Me.menuSistema.Size = New System.Drawing.Size(60, 20)
        Me.menuSistema.Text = "Sistema"
        '
        'menuSistema_Elabora
        '
        Me.menuSistema_Elabora.Name = "menuSistema_Elabora"
        Me.menuSistema_Elabora.ShortcutKeys = System.Windows.Forms.Keys.F5
        Me.menuSistema_Elabora.Size = New System.Drawing.Size(188, 22)
        Me.menuSistema_Elabora.Text = "Elabora"
        '
        'menuSistema_ProspettoVincite
        '
        Me.menuSistema_ProspettoVincite.Name = "menuSistema_ProspettoVincite"
        Me.menuSistema_ProspettoVincite.ShortcutKeys = System.Windows.Forms.Keys.F6
        Me.menuSistema_ProspettoVincite.Size = New System.Drawing.Size(188, 22)
        Me.menuSistema_ProspettoVincite.Text = "Prospetto vincite"
        '
        'ToolStripSeparator13
        '
        Me.ToolStripSeparator13.Name = "ToolStripSeparator13"
        Me.ToolStripSeparator13.Size = New System.Drawing.Size(185, 6)
        '
        'menuSistema_Quote
        '
        Me.menuSistema_Quote.Name = "menuSistema_Quote"
        Me.menuSistema_Quote.Size = New System.Drawing.Size(188, 22)
        Me.menuSistema_Quote.Text = "Dividi in quote"
        '
        'menuSistema_Esporta
        '
        Me.menuSistema_Esporta.Name = "menuSistema_Esporta"
        Me.menuSistema_Esporta.Size = New System.Drawing.Size(188, 22)
        Me.menuSistema_Esporta.Text = "Esporta"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(185, 6)
        '
        'menuSistema_AggiungiNumeri
        '
        Me.menuSistema_AggiungiNumeri.Name = "menuSistema_AggiungiNumeri"
        Me.menuSistema_AggiungiNumeri.Size = New System.Drawing.Size(188, 22)
        Me.menuSistema_AggiungiNumeri.Text = "Aggiungi numeri"
        '
        'menuSistema_AggiungiEuronumeri
        '
        Me.menuSistema_AggiungiEuronumeri.Name = "menuSistema_AggiungiEuronumeri"
        Me.menuSistema_AggiungiEuronumeri.Size = New System.Drawing.Size(188, 22)
        Me.menuSistema_AggiungiEuronumeri.Text = "Aggiungi euronumeri"
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(185, 6)
        '
        'menuSistema_Azzera
        '
        Me.menuSistema_Azzera.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.menuSistema_Azzera_NumeriSelezionati, Me.menuSistema_Azzera_EuronumeriSelezionati, Me.menuSistema_Azzera_Sistema})
        Me.menuSistema_Azzera.Name = "menuSistema_Azzera"
        Me.menuSistema_Azzera.Size = New System.Drawing.Size(188, 22)
        Me.menuSistema_Azzera.Text = "Azzera"
        '
        'menuSistema_Azzera_NumeriSelezionati
        '
        Me.menuSistema_Azzera_NumeriSelezionati.Name = "menuSistema_Azzera_NumeriSelezionati"
        Me.menuSistema_Azzera_NumeriSelezionati.Size = New System.Drawing.Size(194, 22)
        Me.menuSistema_Azzera_NumeriSelezionati.Text = "Numeri selezionati"
        '
        'menuSistema_Azzera_EuronumeriSelezionati
        '
        Me.menuSistema_Azzera_EuronumeriSelezionati.Name = "menuSistema_Azzera_EuronumeriSelezionati"
        Me.menuSistema_Azzera_EuronumeriSelezionati.Size = New System.Drawing.Size(194, 22)
        Me.menuSistema_Azzera_EuronumeriSelezionati.Text = "Euronumeri selezionati"
        '
        'menuSistema_Azzera_Sistema
        '
        Me.menuSistema_Azzera_Sistema.Name = "menuSistema_Azzera_Sistema"
        Me.menuSistema_Azzera_Sistema.Size = New System.Drawing.Size(194, 22)
        Me.menuSistema_Azzera_Sistema.Text = "Tutto il sistema"
        '
        'menuVisualizza
        '
        Me.menuVisualizza.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.menuVisualizza_InfoSistema, Me.menuVisualizza_ColonneSistema, Me.menuVisualizza_DistribuzioneNumeri, Me.menuVisualizza_SpoglioColonne, Me.ToolStripSeparator5, Me.menuVisualizza_Archivio, Me.menuVisualizza_Statistiche})
        Me.menuVisualizza.Name = "menuVisualizza"
        Me.menuVisualizza.Size = New System.Drawing.Size(69, 20)
        Me.menuVisualizza.Text = "Visualizza"
        '
        'menuVisualizza_InfoSistema
        '
        Me.menuVisualizza_InfoSistema.Name = "menuVisualizza_InfoSistema"
        Me.menuVisualizza_InfoSistema.Size = New System.Drawing.Size(202, 22)
        Me.menuVisualizza_InfoSistema.Text = "Informazioni sul sistema"
        '
        'menuVisualizza_ColonneSistema
        '
        Me.menuVisualizza_ColonneSistema.Name = "menuVisualizza_ColonneSistema"
        Me.menuVisualizza_ColonneSistema.Size = New System.Drawing.Size(202, 22)
        Me.menuVisualizza_ColonneSistema.Text = "Colonne nel sistema"
        '
        'menuVisualizza_DistribuzioneNumeri
        '
        Me.menuVisualizza_DistribuzioneNumeri.Name = "menuVisualizza_DistribuzioneNumeri"
        Me.menuVisualizza_DistribuzioneNumeri.Size = New System.Drawing.Size(202, 22)
        Me.menuVisualizza_DistribuzioneNumeri.Text = "Distribuzione numeri"
        '
        'menuVisualizza_SpoglioColonne
        '
        Me.menuVisualizza_SpoglioColonne.Name = "menuVisualizza_SpoglioColonne"
        Me.menuVisualizza_SpoglioColonne.Size = New System.Drawing.Size(202, 22)
        Me.menuVisualizza_SpoglioColonne.Text = "Spoglio colonne"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(199, 6)
        '
        'menuVisualizza_Archivio
        '
        Me.menuVisualizza_Archivio.Name = "menuVisualizza_Archivio"
        Me.menuVisualizza_Archivio.Size = New System.Drawing.Size(202, 22)
        Me.menuVisualizza_Archivio.Text = "Archivio concorsi"
        '
        'menuVisualizza_Statistiche
        '
        Me.menuVisualizza_Statistiche.Name = "menuVisualizza_Statistiche"
        Me.menuVisualizza_Statistiche.Size = New System.Drawing.Size(202, 22)
        Me.menuVisualizza_Statistiche.Text = "Statistiche"
        '
        'menuStampa
        '
        Me.menuStampa.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.menuStampa_StampaSchedine, Me.menuStampa_StampaTabulati, Me.ToolStripSeparator12, Me.menuStampa_ImpostazioniDiStampa})
        Me.menuStampa.Name = "menuStampa"
        Me.menuStampa.Size = New System.Drawing.Size(59, 20)
        Me.menuStampa.Text = "Stampa"
        '
        'menuStampa_StampaSchedine
        '
        Me.menuStampa_StampaSchedine.Name = "menuStampa_StampaSchedine"
        Me.menuStampa_StampaSchedine.Size = New System.Drawing.Size(197, 22)
        Me.menuStampa_StampaSchedine.Text = "Stampa schedine"
        '
        'menuStampa_StampaTabulati
        '
        Me.menuStampa_StampaTabulati.Name = "menuStampa_StampaTabulati"
        Me.menuStampa_StampaTabulati.Size = New System.Drawing.Size(197, 22)
        Me.menuStampa_StampaTabulati.Text = "Stampa tabulati"
        '
        'ToolStripSeparator12
        '
        Me.ToolStripSeparator12.Name = "ToolStripSeparator12"
        Me.ToolStripSeparator12.Size = New System.Drawing.Size(194, 6)
        '
        'menuStampa_ImpostazioniDiStampa
        '
        Me.menuStampa_ImpostazioniDiStampa.Name = "menuStampa_ImpostazioniDiStampa"
        Me.menuStampa_ImpostazioniDiStampa.Size = New System.Drawing.Size(197, 22)
        Me.menuStampa_ImpostazioniDiStampa.Text = "Impostazioni di stampa"
        '
        'menuCondizionamenti
        '
        Me.menuCondizionamenti.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.menuCondizionamenti_Somma, Me.menuCondizionamenti_Pari, Me.menuCondizionamenti_Consecutivi, Me.menuCondizionamenti_Simmetrie, Me.menuCondizionamenti_Paralleli, Me.menuCondizionamenti_Gemelli, Me.menuCondizionamenti_Decine, Me.menuCondizionamenti_Complementari, Me.menuCondizionamenti_Vertibili, Me.menuCondizionamenti_Cadenze})
        Me.menuCondizionamenti.Name = "menuCondizionamenti"
        Me.menuCondizionamenti.Size = New System.Drawing.Size(110, 20)
        Me.menuCondizionamenti.Text = "Condizionamenti"
        '
        'menuCondizionamenti_Somma
        '
        Me.menuCondizionamenti_Somma.Name = "menuCondizionamenti_Somma"
        Me.menuCondizionamenti_Somma.Size = New System.Drawing.Size(157, 22)
        Me.menuCondizionamenti_Somma.Text = "Somma"
        '
        'menuCondizionamenti_Pari
        '
        Me.menuCondizionamenti_Pari.Name = "menuCondizionamenti_Pari"
        Me.menuCondizionamenti_Pari.Size = New System.Drawing.Size(157, 22)
        Me.menuCondizionamenti_Pari.Text = "Pari"
        '
        'menuCondizionamenti_Consecutivi
        '
        Me.menuCondizionamenti_Consecutivi.Name = "menuCondizionamenti_Consecutivi"
        Me.menuCondizionamenti_Consecutivi.Size = New System.Drawing.Size(157, 22)
        Me.menuCondizionamenti_Consecutivi.Text = "Consecutivi"
        '
        'menuCondizionamenti_Simmetrie
        '
        Me.menuCondizionamenti_Simmetrie.Name = "menuCondizionamenti_Simmetrie"
        Me.menuCondizionamenti_Simmetrie.Size = New System.Drawing.Size(157, 22)
        Me.menuCondizionamenti_Simmetrie.Text = "Simmetrie"
        '
        'menuCondizionamenti_Paralleli
        '
        Me.menuCondizionamenti_Paralleli.Name = "menuCondizionamenti_Paralleli"
        Me.menuCondizionamenti_Paralleli.Size = New System.Drawing.Size(157, 22)
        Me.menuCondizionamenti_Paralleli.Text = "Paralleli"
        '
        'menuCondizionamenti_Gemelli
        '
        Me.menuCondizionamenti_Gemelli.Name = "menuCondizionamenti_Gemelli"
        Me.menuCondizionamenti_Gemelli.Size = New System.Drawing.Size(157, 22)
        Me.menuCondizionamenti_Gemelli.Text = "Gemelli"
        '
        'menuCondizionamenti_Decine
        '
        Me.menuCondizionamenti_Decine.Name = "menuCondizionamenti_Decine"
        Me.menuCondizionamenti_Decine.Size = New System.Drawing.Size(157, 22)
        Me.menuCondizionamenti_Decine.Text = "Decine"
        '
        'menuCondizionamenti_Complementari
        '
        Me.menuCondizionamenti_Complementari.Name = "menuCondizionamenti_Complementari"
        Me.menuCondizionamenti_Complementari.Size = New System.Drawing.Size(157, 22)
        Me.menuCondizionamenti_Complementari.Text = "Complementari"
        '
        'menuCondizionamenti_Vertibili
        '
        Me.menuCondizionamenti_Vertibili.Name = "menuCondizionamenti_Vertibili"
        Me.menuCondizionamenti_Vertibili.Size = New System.Drawing.Size(157, 22)
        Me.menuCondizionamenti_Vertibili.Text = "Vertibili"
        '
        'menuCondizionamenti_Cadenze
        '
        Me.menuCondizionamenti_Cadenze.Name = "menuCondizionamenti_Cadenze"
        Me.menuCondizionamenti_Cadenze.Size = New System.Drawing.Size(157, 22)
        Me.menuCondizionamenti_Cadenze.Text = "Cadenze"
        '
        'menuFinestre
        '
        Me.menuFinestre.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.menuFinestre_Disponi, Me.menuFinestre_Centra, Me.ToolStripSeparator15, Me.menuFinestre_Condizionamenti})
        Me.menuFinestre.Name = "menuFinestre"
        Me.menuFinestre.Size = New System.Drawing.Size(60, 20)
        Me.menuFinestre.Text = "Finestre"
        '
        'menuFinestre_Disponi
        '
        Me.menuFinestre_Disponi.Name = "menuFinestre_Disponi"
        Me.menuFinestre_Disponi.Size = New System.Drawing.Size(165, 22)
        Me.menuFinestre_Disponi.Text = "Disponi"
        '
        'menuFinestre_Centra
        '
        Me.menuFinestre_Centra.Name = "menuFinestre_Centra"
        Me.menuFinestre_Centra.Size = New System.Drawing.Size(165, 22)
        Me.menuFinestre_Centra.Text = "Centra"
        '
        'ToolStripSeparator15
        '
        Me.ToolStripSeparator15.Name = "ToolStripSeparator15"
        Me.ToolStripSeparator15.Size = New System.Drawing.Size(162, 6)
        '
        'menuFinestre_Condizionamenti
        '
        Me.menuFinestre_Condizionamenti.Name = "menuFinestre_Condizionamenti"
        Me.menuFinestre_Condizionamenti.Size = New System.Drawing.Size(165, 22)
        Me.menuFinestre_Condizionamenti.Text = "Condizionamenti"
        '
        'menuTools
        '
        Me.menuTools.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.menuTools_InviaMail, Me.menuToolsSeprator1, Me.menuTools_SpoglioStorico})
        Me.menuTools.Name = "menuTools"
        Me.menuTools.Size = New System.Drawing.Size(48, 20)
        Me.menuTools.Text = "Tools"
        '
        'menuTools_InviaMail
        '
        Me.menuTools_InviaMail.Name = "menuTools_InviaMail"
        Me.menuTools_InviaMail.Size = New System.Drawing.Size(153, 22)
        Me.menuTools_InviaMail.Text = "Invia mail"
        '
        'menuToolsSeprator1
        '
        Me.menuToolsSeprator1.Name = "menuToolsSeprator1"
        Me.menuToolsSeprator1.Size = New System.Drawing.Size(150, 6)
        '
        'menuTools_SpoglioStorico
        '
        Me.menuTools_SpoglioStorico.Name = "menuTools_SpoglioStorico"
        Me.menuTools_SpoglioStorico.Size = New System.Drawing.Size(153, 22)
        Me.menuTools_SpoglioStorico.Text = "Spoglio storico"
        '
        'menuHelp
        '
        Me.menuHelp.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.menuHelp_SitoWeb, Me.menuHelp_ReleaseNote, Me.ToolStripSeparator10, Me.menuHelp_About})
        Me.menuHelp.Name = "menuHelp"
        Me.menuHelp.Size = New System.Drawing.Size(24, 20)
        Me.menuHelp.Text = "?"
        '
        'menuHelp_SitoWeb
        '
        Me.menuHelp_SitoWeb.Name = "menuHelp_SitoWeb"
        Me.menuHelp_SitoWeb.Size = New System.Drawing.Size(249, 22)
        Me.menuHelp_SitoWeb.Text = "Eurojackpot 3000 sul web"
        '
        'menuHelp_ReleaseNote
        '
        Me.menuHelp_ReleaseNote.Name = "menuHelp_ReleaseNote"
        Me.menuHelp_ReleaseNote.Size = New System.Drawing.Size(249, 22)
        Me.menuHelp_ReleaseNote.Text = "Note di rilascio"
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        Me.ToolStripSeparator10.Size = New System.Drawing.Size(246, 6)
        '
        'menuHelp_About
        '
        Me.menuHelp_About.Name = "menuHelp_About"
        Me.menuHelp_About.Size = New System.Drawing.Size(249, 22)
        Me.menuHelp_About.Text = "Informazioni su Eurojackpot 3000"
        '
        'mainToolbar
        '
        Me.mainToolbar.ImageScalingSize = New System.Drawing.Size(36, 36)
        Me.mainToolbar.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.toolbar_Nuovo, Me.toolbar_Apri, Me.toolbar_Salva, Me.ToolStripSeparator3, Me.toolbar_Elabora, Me.ToolStripSeparator4, Me.toolbar_Archivio, Me.toolbar_Statistiche, Me.ToolStripSeparator6, Me.toolbar_InfoSistema, Me.toolbar_ColonneSistema, Me.ToolStripSeparator16, Me.toolbar_StampaSchedine, Me.toolbar_StampaTabulati, Me.ToolStripSeparator7, Me.toolbar_StampaImpostazioni, Me.toolbar_Impostazioni})
        Me.mainToolbar.Location = New System.Drawing.Point(0, 24)
        Me.mainToolbar.Name = "mainToolbar"
        Me.mainToolbar.Size = New System.Drawing.Size(1134, 43)
        Me.mainToolbar.Stretch = True
        Me.mainToolbar.TabIndex = 1
        Me.mainToolbar.Text = "mainToolbar"
        '
        'toolbar_Nuovo
        '
        Me.toolbar_Nuovo.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.toolbar_Nuovo.Image = CType(resources.GetObject("toolbar_Nuovo.Image"), System.Drawing.Image)
        Me.toolbar_Nuovo.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.toolbar_Nuovo.Name = "toolbar_Nuovo"
        Me.toolbar_Nuovo.Size = New System.Drawing.Size(40, 40)
        Me.toolbar_Nuovo.Text = "Nuovo"
        Me.toolbar_Nuovo.ToolTipText = "Nuovo"
        '
        'toolbar_Apri
        '
        Me.toolbar_Apri.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.toolbar_Apri.Image = CType(resources.GetObject("toolbar_Apri.Image"), System.Drawing.Image)
        Me.toolbar_Apri.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.toolbar_Apri.Name = "toolbar_Apri"
        Me.toolbar_Apri.Size = New System.Drawing.Size(40, 40)
        Me.toolbar_Apri.Text = "Apri"
        '
        'toolbar_Salva
        '
        Me.toolbar_Salva.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.toolbar_Salva.Image = CType(resources.GetObject("toolbar_Salva.Image"), System.Drawing.Image)
        Me.toolbar_Salva.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.toolbar_Salva.Name = "toolbar_Salva"
        Me.toolbar_Salva.Size = New System.Drawing.Size(40, 40)
        Me.toolbar_Salva.Text = "Salva"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 43)
        '
        'toolbar_Elabora
        '
        Me.toolbar_Elabora.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.toolbar_Elabora.Image = CType(resources.GetObject("toolbar_Elabora.Image"), System.Drawing.Image)
        Me.toolbar_Elabora.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.toolbar_Elabora.Name = "toolbar_Elabora"
        Me.toolbar_Elabora.Size = New System.Drawing.Size(40, 40)
        Me.toolbar_Elabora.Text = "Elabora"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(6, 43)
        '
        'toolbar_Archivio
        '
        Me.toolbar_Archivio.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.toolbar_Archivio.Image = CType(resources.GetObject("toolbar_Archivio.Image"), System.Drawing.Image)
        Me.toolbar_Archivio.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.toolbar_Archivio.Name = "toolbar_Archivio"
        Me.toolbar_Archivio.Size = New System.Drawing.Size(40, 40)
        Me.toolbar_Archivio.Text = "Archivio concorsi"
        '
        'toolbar_Statistiche
        '
        Me.toolbar_Statistiche.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.toolbar_Statistiche.Image = CType(resources.GetObject("toolbar_Statistiche.Image"), System.Drawing.Image)
        Me.toolbar_Statistiche.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.toolbar_Statistiche.Name = "toolbar_Statistiche"
        Me.toolbar_Statistiche.Size = New System.Drawing.Size(40, 40)
        Me.toolbar_Statistiche.Text = "Statistiche"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(6, 43)
        '
        'toolbar_InfoSistema
        '
        Me.toolbar_InfoSistema.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.toolbar_InfoSistema.Image = CType(resources.GetObject("toolbar_InfoSistema.Image"), System.Drawing.Image)
        Me.toolbar_InfoSistema.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.toolbar_InfoSistema.Name = "toolbar_InfoSistema"
        Me.toolbar_InfoSistema.Size = New System.Drawing.Size(40, 40)
        Me.toolbar_InfoSistema.Text = "Informazioni sul sistema"
        Me.toolbar_InfoSistema.ToolTipText = "Informazioni sul sistema"
        '
        'toolbar_ColonneSistema
        '
        Me.toolbar_ColonneSistema.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.toolbar_ColonneSistema.Image = CType(resources.GetObject("toolbar_ColonneSistema.Image"), System.Drawing.Image)
        Me.toolbar_ColonneSistema.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.toolbar_ColonneSistema.Name = "toolbar_ColonneSistema"
        Me.toolbar_ColonneSistema.Size = New System.Drawing.Size(40, 40)
        Me.toolbar_ColonneSistema.Text = "Colonne nel sistema"
        Me.toolbar_ColonneSistema.ToolTipText = "Colonne nel sistema"
        '
        'ToolStripSeparator16
        '
        Me.ToolStripSeparator16.Name = "ToolStripSeparator16"
        Me.ToolStripSeparator16.Size = New System.Drawing.Size(6, 43)
        '
        'toolbar_StampaSchedine
        '
        Me.toolbar_StampaSchedine.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.toolbar_StampaSchedine.Image = CType(resources.GetObject("toolbar_StampaSchedine.Image"), System.Drawing.Image)
        Me.toolbar_StampaSchedine.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.toolbar_StampaSchedine.Name = "toolbar_StampaSchedine"
        Me.toolbar_StampaSchedine.Size = New System.Drawing.Size(40, 40)
        Me.toolbar_StampaSchedine.Text = "Stampa schedine"
        '
        'toolbar_StampaTabulati
        '
        Me.toolbar_StampaTabulati.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.toolbar_StampaTabulati.Image = CType(resources.GetObject("toolbar_StampaTabulati.Image"), System.Drawing.Image)
        Me.toolbar_StampaTabulati.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.toolbar_StampaTabulati.Name = "toolbar_StampaTabulati"
        Me.toolbar_StampaTabulati.Size = New System.Drawing.Size(40, 40)
        Me.toolbar_StampaTabulati.Text = "Stampa tabulati"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(6, 43)
        '
        'toolbar_StampaImpostazioni
        '
        Me.toolbar_StampaImpostazioni.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.toolbar_StampaImpostazioni.Image = CType(resources.GetObject("toolbar_StampaImpostazioni.Image"), System.Drawing.Image)
        Me.toolbar_StampaImpostazioni.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.toolbar_StampaImpostazioni.Name = "toolbar_StampaImpostazioni"
        Me.toolbar_StampaImpostazioni.Size = New System.Drawing.Size(40, 40)
        Me.toolbar_StampaImpostazioni.Text = "Impostazioni di stampa"
        '
        'toolbar_Impostazioni
        '
        Me.toolbar_Impostazioni.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.toolbar_Impostazioni.Image = CType(resources.GetObject("toolbar_Impostazioni.Image"), System.Drawing.Image)
        Me.toolbar_Impostazioni.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.toolbar_Impostazioni.Name = "toolbar_Impostazioni"
        Me.toolbar_Impostazioni.Size = New System.Drawing.Size(40, 40)
        Me.toolbar_Impostazioni.Text = "Impostazioni"
        '
        'SaveFileDialog
        '
        Me.SaveFileDialog.Filter = "Eurojackpot3000|*.ejk3000"
        Me.SaveFileDialog.Title = "Salva sistema"
        '
        'OpenFileDialog
        '
        Me.OpenFileDialog.DereferenceLinks = False
        Me.OpenFileDialog.Filter = "Eurojackpot3000|*.ejk3000"
        Me.OpenFileDialog.Title = "Apri sistema"
        '
        'DeleteFileDialog
        '
        Me.DeleteFileDialog.DereferenceLinks = False
        Me.DeleteFileDialog.Filter = "Eurojackpot3000|*.ejk3000"
        Me.DeleteFileDialog.Title = "Elimina sistema"
        '
        'Timer1
        '
        Me.Timer1.Interval = 15000
        '
        'formMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(1134, 562)
        Me.Controls.Add(Me.mainToolbar)
        Me.Controls.Add(Me.mainMenu)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.MainMenuStrip = Me.mainMenu
        Me.Name = "formMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Eurojackpot 3000"
        Me.mainMenu.ResumeLayout(False)
        Me.mainMenu.PerformLayout()
        Me.mainToolbar.ResumeLayout(False)
        Me.mainToolbar.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents mainMenu As System.Windows.Forms.MenuStrip
    Friend WithEvents menuFile As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuFile_Nuovo As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuFile_Apri As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents menuFile_Salva As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuFile_SalvaConNome As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents menuFile_Chiudi As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuFile_Elimina As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuFile_Impostazioni As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuSistema As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuSistema_Elabora As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mainToolbar As System.Windows.Forms.ToolStrip
    Friend WithEvents toolbar_Nuovo As System.Windows.Forms.ToolStripButton
    Friend WithEvents toolbar_Apri As System.Windows.Forms.ToolStripButton
    Friend WithEvents toolbar_Elabora As System.Windows.Forms.ToolStripButton
    Friend WithEvents menuVisualizza As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuVisualizza_InfoSistema As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuVisualizza_ColonneSistema As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents toolbar_InfoSistema As System.Windows.Forms.ToolStripButton
    Friend WithEvents toolbar_ColonneSistema As System.Windows.Forms.ToolStripButton
    Friend WithEvents SaveFileDialog As System.Windows.Forms.SaveFileDialog
    Friend WithEvents OpenFileDialog As System.Windows.Forms.OpenFileDialog
    Friend WithEvents menuStampa As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuCondizionamenti As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuFinestre As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuFinestre_Condizionamenti As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents menuVisualizza_Archivio As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuVisualizza_Statistiche As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuCondizionamenti_Pari As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolbar_Salva As System.Windows.Forms.ToolStripButton
    Friend WithEvents toolbar_Archivio As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents toolbar_Statistiche As System.Windows.Forms.ToolStripButton
    Friend WithEvents menuStampa_StampaSchedine As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolbar_StampaSchedine As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents menuSistema_ProspettoVincite As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents menuSistema_AggiungiNumeri As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents menuSistema_Azzera As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuSistema_Azzera_NumeriSelezionati As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuSistema_Azzera_Sistema As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuCondizionamenti_Somma As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuCondizionamenti_Consecutivi As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuCondizionamenti_Simmetrie As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuCondizionamenti_Paralleli As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuCondizionamenti_Gemelli As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuCondizionamenti_Decine As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparatorRecenti As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents menuFile_FileRecenti1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuFile_FileRecenti2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuFile_FileRecenti3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuFile_FileRecenti4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator11 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents menuFile_Esci As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator12 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents menuStampa_ImpostazioniDiStampa As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuCondizionamenti_Complementari As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuCondizionamenti_Vertibili As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator13 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents menuSistema_Quote As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuSistema_Azzera_EuronumeriSelezionati As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuVisualizza_SpoglioColonne As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolbar_Impostazioni As System.Windows.Forms.ToolStripButton
    Friend WithEvents menuVisualizza_DistribuzioneNumeri As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuSistema_Esporta As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuTools As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuTools_InviaMail As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuSistema_AggiungiEuronumeri As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuHelp As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuHelp_About As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuHelp_SitoWeb As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator10 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents menuHelp_ReleaseNote As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DeleteFileDialog As System.Windows.Forms.OpenFileDialog
    Friend WithEvents menuToolsSeprator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents menuTools_SpoglioStorico As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuFinestre_Disponi As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator15 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents menuFinestre_Centra As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator14 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents menuStampa_StampaTabulati As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator16 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents toolbar_StampaTabulati As System.Windows.Forms.ToolStripButton
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents toolbar_StampaImpostazioni As System.Windows.Forms.ToolStripButton
    Friend WithEvents menuCondizionamenti_Cadenze As System.Windows.Forms.ToolStripMenuItem
End Class
