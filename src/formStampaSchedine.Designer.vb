<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class formStampaSchedine
    Inherits formMaster

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: the Windows Form Designer requires the following procedure
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(formStampaSchedine))
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.comboPrinters = New System.Windows.Forms.ComboBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.imgSched5 = New System.Windows.Forms.PictureBox
        Me.radioTipoSchedina5 = New System.Windows.Forms.RadioButton
        Me.radioTipoSchedina1 = New System.Windows.Forms.RadioButton
        Me.imgSched1 = New System.Windows.Forms.PictureBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.TextBoxPrintIntervalTo = New System.Windows.Forms.TextBox
        Me.TextBoxPrintIntervalFrom = New System.Windows.Forms.TextBox
        Me.TextBoxPrintOne = New System.Windows.Forms.TextBox
        Me.radioButtonPrintInterval = New System.Windows.Forms.RadioButton
        Me.radioButtonPrintOne = New System.Windows.Forms.RadioButton
        Me.radioButtonPrintAll = New System.Windows.Forms.RadioButton
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.CheckBoxNumAnno = New System.Windows.Forms.CheckBox
        Me.CheckBoxCostoSchedina = New System.Windows.Forms.CheckBox
        Me.CheckBoxNumSched = New System.Windows.Forms.CheckBox
        Me.CheckBoxNumData = New System.Windows.Forms.CheckBox
        Me.CheckBoxNomeSistema = New System.Windows.Forms.CheckBox
        Me.buttonOK = New System.Windows.Forms.Button
        Me.buttonAnnulla = New System.Windows.Forms.Button
        Me.groupBoxSched1Landscape = New System.Windows.Forms.GroupBox
        Me.radioSched1Oriz = New System.Windows.Forms.RadioButton
        Me.radioSched1Vert = New System.Windows.Forms.RadioButton
        Me.buttonStampa = New System.Windows.Forms.Button
        Me.groupBoxSched5Landscape = New System.Windows.Forms.GroupBox
        Me.radioSched5Oriz = New System.Windows.Forms.RadioButton
        Me.radioSched5Vert = New System.Windows.Forms.RadioButton
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog
        Me.groupBoxSched1FormatScritta = New System.Windows.Forms.GroupBox
        Me.checkSched1ScrittaFontBold = New System.Windows.Forms.CheckBox
        Me.comboSched1ScrittaFontSize = New System.Windows.Forms.ComboBox
        Me.Label39 = New System.Windows.Forms.Label
        Me.comboSched1ScrittaFont = New System.Windows.Forms.ComboBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.groupBoxSched5MarcStyle = New System.Windows.Forms.GroupBox
        Me.ComboSched5CircColor = New System.Windows.Forms.ComboBox
        Me.Label28 = New System.Windows.Forms.Label
        Me.comboSched5Marcatore = New System.Windows.Forms.ComboBox
        Me.ComboSched5RectColor = New System.Windows.Forms.ComboBox
        Me.Label29 = New System.Windows.Forms.Label
        Me.groupBoxSched5FormatScritta = New System.Windows.Forms.GroupBox
        Me.checkSched5ScrittaFontBold = New System.Windows.Forms.CheckBox
        Me.comboSched5ScrittaFontSize = New System.Windows.Forms.ComboBox
        Me.Label40 = New System.Windows.Forms.Label
        Me.comboSched5ScrittaFont = New System.Windows.Forms.ComboBox
        Me.Label34 = New System.Windows.Forms.Label
        Me.groupBoxSched1MarcStyle = New System.Windows.Forms.GroupBox
        Me.ComboSched1CircColor = New System.Windows.Forms.ComboBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.comboSched1Marcatore = New System.Windows.Forms.ComboBox
        Me.ComboSched1RectColor = New System.Windows.Forms.ComboBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.LabelPreviewIntestazioneSchedina = New System.Windows.Forms.Label
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.imgSched5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgSched1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.groupBoxSched1Landscape.SuspendLayout()
        Me.groupBoxSched5Landscape.SuspendLayout()
        Me.groupBoxSched1FormatScritta.SuspendLayout()
        Me.groupBoxSched5MarcStyle.SuspendLayout()
        Me.groupBoxSched5FormatScritta.SuspendLayout()
        Me.groupBoxSched1MarcStyle.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.comboPrinters)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(236, 56)
        Me.GroupBox2.TabIndex = 22
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Stampante"
        '
        'comboPrinters
        '
        Me.comboPrinters.FormattingEnabled = True
        Me.comboPrinters.Location = New System.Drawing.Point(15, 23)
        Me.comboPrinters.Name = "comboPrinters"
        Me.comboPrinters.Size = New System.Drawing.Size(207, 21)
        Me.comboPrinters.TabIndex = 0
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.imgSched5)
        Me.GroupBox1.Controls.Add(Me.radioTipoSchedina5)
        Me.GroupBox1.Controls.Add(Me.radioTipoSchedina1)
        Me.GroupBox1.Controls.Add(Me.imgSched1)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 74)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(236, 190)
        Me.GroupBox1.TabIndex = 21
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Tipo schedina"
        '
        'imgSched5
        '
        Me.imgSched5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.imgSched5.Image = CType(resources.GetObject("imgSched5.Image"), System.Drawing.Image)
        Me.imgSched5.Location = New System.Drawing.Point(15, 20)
        Me.imgSched5.Name = "imgSched5"
        Me.imgSched5.Size = New System.Drawing.Size(84, 150)
        Me.imgSched5.TabIndex = 3
        Me.imgSched5.TabStop = False
        '
        'radioTipoSchedina5
        '
        Me.radioTipoSchedina5.AutoSize = True
        Me.radioTipoSchedina5.Location = New System.Drawing.Point(129, 95)
        Me.radioTipoSchedina5.Name = "radioTipoSchedina5"
        Me.radioTipoSchedina5.Size = New System.Drawing.Size(70, 17)
        Me.radioTipoSchedina5.TabIndex = 2
        Me.radioTipoSchedina5.TabStop = True
        Me.radioTipoSchedina5.Text = "5 pannelli"
        Me.radioTipoSchedina5.UseVisualStyleBackColor = True
        '
        'radioTipoSchedina1
        '
        Me.radioTipoSchedina1.AutoSize = True
        Me.radioTipoSchedina1.Location = New System.Drawing.Point(129, 72)
        Me.radioTipoSchedina1.Name = "radioTipoSchedina1"
        Me.radioTipoSchedina1.Size = New System.Drawing.Size(74, 17)
        Me.radioTipoSchedina1.TabIndex = 1
        Me.radioTipoSchedina1.TabStop = True
        Me.radioTipoSchedina1.Text = "1 pannello"
        Me.radioTipoSchedina1.UseVisualStyleBackColor = True
        '
        'imgSched1
        '
        Me.imgSched1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.imgSched1.Image = CType(resources.GetObject("imgSched1.Image"), System.Drawing.Image)
        Me.imgSched1.Location = New System.Drawing.Point(15, 21)
        Me.imgSched1.Name = "imgSched1"
        Me.imgSched1.Size = New System.Drawing.Size(84, 150)
        Me.imgSched1.TabIndex = 0
        Me.imgSched1.TabStop = False
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.TextBoxPrintIntervalTo)
        Me.GroupBox3.Controls.Add(Me.TextBoxPrintIntervalFrom)
        Me.GroupBox3.Controls.Add(Me.TextBoxPrintOne)
        Me.GroupBox3.Controls.Add(Me.radioButtonPrintInterval)
        Me.GroupBox3.Controls.Add(Me.radioButtonPrintOne)
        Me.GroupBox3.Controls.Add(Me.radioButtonPrintAll)
        Me.GroupBox3.Location = New System.Drawing.Point(253, 270)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(236, 141)
        Me.GroupBox3.TabIndex = 25
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Intervallo di stampa"
        '
        'TextBoxPrintIntervalTo
        '
        Me.TextBoxPrintIntervalTo.Location = New System.Drawing.Point(162, 95)
        Me.TextBoxPrintIntervalTo.Name = "TextBoxPrintIntervalTo"
        Me.TextBoxPrintIntervalTo.Size = New System.Drawing.Size(28, 20)
        Me.TextBoxPrintIntervalTo.TabIndex = 26
        '
        'TextBoxPrintIntervalFrom
        '
        Me.TextBoxPrintIntervalFrom.Location = New System.Drawing.Point(124, 95)
        Me.TextBoxPrintIntervalFrom.Name = "TextBoxPrintIntervalFrom"
        Me.TextBoxPrintIntervalFrom.Size = New System.Drawing.Size(28, 20)
        Me.TextBoxPrintIntervalFrom.TabIndex = 4
        '
        'TextBoxPrintOne
        '
        Me.TextBoxPrintOne.Location = New System.Drawing.Point(162, 67)
        Me.TextBoxPrintOne.Name = "TextBoxPrintOne"
        Me.TextBoxPrintOne.Size = New System.Drawing.Size(28, 20)
        Me.TextBoxPrintOne.TabIndex = 3
        '
        'radioButtonPrintInterval
        '
        Me.radioButtonPrintInterval.AutoSize = True
        Me.radioButtonPrintInterval.Location = New System.Drawing.Point(50, 95)
        Me.radioButtonPrintInterval.Name = "radioButtonPrintInterval"
        Me.radioButtonPrintInterval.Size = New System.Drawing.Size(68, 17)
        Me.radioButtonPrintInterval.TabIndex = 2
        Me.radioButtonPrintInterval.TabStop = True
        Me.radioButtonPrintInterval.Text = "Intervallo"
        Me.radioButtonPrintInterval.UseVisualStyleBackColor = True
        '
        'radioButtonPrintOne
        '
        Me.radioButtonPrintOne.AutoSize = True
        Me.radioButtonPrintOne.Location = New System.Drawing.Point(50, 67)
        Me.radioButtonPrintOne.Name = "radioButtonPrintOne"
        Me.radioButtonPrintOne.Size = New System.Drawing.Size(106, 17)
        Me.radioButtonPrintOne.TabIndex = 1
        Me.radioButtonPrintOne.TabStop = True
        Me.radioButtonPrintOne.Text = "Singola schedina"
        Me.radioButtonPrintOne.UseVisualStyleBackColor = True
        '
        'radioButtonPrintAll
        '
        Me.radioButtonPrintAll.AutoSize = True
        Me.radioButtonPrintAll.Location = New System.Drawing.Point(50, 39)
        Me.radioButtonPrintAll.Name = "radioButtonPrintAll"
        Me.radioButtonPrintAll.Size = New System.Drawing.Size(107, 17)
        Me.radioButtonPrintAll.TabIndex = 0
        Me.radioButtonPrintAll.TabStop = True
        Me.radioButtonPrintAll.Text = "Tutte le schedine"
        Me.radioButtonPrintAll.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.CheckBoxNumAnno)
        Me.GroupBox4.Controls.Add(Me.CheckBoxCostoSchedina)
        Me.GroupBox4.Controls.Add(Me.CheckBoxNumSched)
        Me.GroupBox4.Controls.Add(Me.CheckBoxNumData)
        Me.GroupBox4.Controls.Add(Me.CheckBoxNomeSistema)
        Me.GroupBox4.Location = New System.Drawing.Point(13, 270)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(235, 141)
        Me.GroupBox4.TabIndex = 26
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Intestazione schedina"
        '
        'CheckBoxNumAnno
        '
        Me.CheckBoxNumAnno.AutoSize = True
        Me.CheckBoxNumAnno.Location = New System.Drawing.Point(47, 68)
        Me.CheckBoxNumAnno.Name = "CheckBoxNumAnno"
        Me.CheckBoxNumAnno.Size = New System.Drawing.Size(146, 17)
        Me.CheckBoxNumAnno.TabIndex = 5
        Me.CheckBoxNumAnno.Text = "Numero concorso e anno"
        Me.CheckBoxNumAnno.UseVisualStyleBackColor = True
        '
        'CheckBoxCostoSchedina
        '
        Me.CheckBoxCostoSchedina.AutoSize = True
        Me.CheckBoxCostoSchedina.Checked = True
        Me.CheckBoxCostoSchedina.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxCostoSchedina.Location = New System.Drawing.Point(47, 112)
        Me.CheckBoxCostoSchedina.Name = "CheckBoxCostoSchedina"
        Me.CheckBoxCostoSchedina.Size = New System.Drawing.Size(99, 17)
        Me.CheckBoxCostoSchedina.TabIndex = 4
        Me.CheckBoxCostoSchedina.Text = "Costo schedina"
        Me.CheckBoxCostoSchedina.UseVisualStyleBackColor = True
        '
        'CheckBoxNumSched
        '
        Me.CheckBoxNumSched.AutoSize = True
        Me.CheckBoxNumSched.Checked = True
        Me.CheckBoxNumSched.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxNumSched.Location = New System.Drawing.Point(47, 90)
        Me.CheckBoxNumSched.Name = "CheckBoxNumSched"
        Me.CheckBoxNumSched.Size = New System.Drawing.Size(109, 17)
        Me.CheckBoxNumSched.TabIndex = 3
        Me.CheckBoxNumSched.Text = "Numero schedina"
        Me.CheckBoxNumSched.UseVisualStyleBackColor = True
        '
        'CheckBoxNumData
        '
        Me.CheckBoxNumData.AutoSize = True
        Me.CheckBoxNumData.Checked = True
        Me.CheckBoxNumData.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxNumData.Location = New System.Drawing.Point(47, 46)
        Me.CheckBoxNumData.Name = "CheckBoxNumData"
        Me.CheckBoxNumData.Size = New System.Drawing.Size(143, 17)
        Me.CheckBoxNumData.TabIndex = 1
        Me.CheckBoxNumData.Text = "Numero concorso e data"
        Me.CheckBoxNumData.UseVisualStyleBackColor = True
        '
        'CheckBoxNomeSistema
        '
        Me.CheckBoxNomeSistema.AutoSize = True
        Me.CheckBoxNomeSistema.Location = New System.Drawing.Point(47, 24)
        Me.CheckBoxNomeSistema.Name = "CheckBoxNomeSistema"
        Me.CheckBoxNomeSistema.Size = New System.Drawing.Size(92, 17)
        Me.CheckBoxNomeSistema.TabIndex = 0
        Me.CheckBoxNomeSistema.Text = "Nome sistema"
        Me.CheckBoxNomeSistema.UseVisualStyleBackColor = True
        '
        'buttonOK
        '
        Me.buttonOK.Location = New System.Drawing.Point(306, 486)
        Me.buttonOK.Name = "buttonOK"
        Me.buttonOK.Size = New System.Drawing.Size(89, 27)
        Me.buttonOK.TabIndex = 28
        Me.buttonOK.Text = "OK"
        Me.buttonOK.UseVisualStyleBackColor = True
        '
        'buttonAnnulla
        '
        Me.buttonAnnulla.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.buttonAnnulla.Location = New System.Drawing.Point(400, 486)
        Me.buttonAnnulla.Name = "buttonAnnulla"
        Me.buttonAnnulla.Size = New System.Drawing.Size(89, 27)
        Me.buttonAnnulla.TabIndex = 27
        Me.buttonAnnulla.Text = "Annulla"
        Me.buttonAnnulla.UseVisualStyleBackColor = True
        '
        'groupBoxSched1Landscape
        '
        Me.groupBoxSched1Landscape.Controls.Add(Me.radioSched1Oriz)
        Me.groupBoxSched1Landscape.Controls.Add(Me.radioSched1Vert)
        Me.groupBoxSched1Landscape.Location = New System.Drawing.Point(253, 12)
        Me.groupBoxSched1Landscape.Name = "groupBoxSched1Landscape"
        Me.groupBoxSched1Landscape.Size = New System.Drawing.Size(236, 56)
        Me.groupBoxSched1Landscape.TabIndex = 29
        Me.groupBoxSched1Landscape.TabStop = False
        Me.groupBoxSched1Landscape.Text = "Orientamento"
        '
        'radioSched1Oriz
        '
        Me.radioSched1Oriz.AutoSize = True
        Me.radioSched1Oriz.Location = New System.Drawing.Point(115, 25)
        Me.radioSched1Oriz.Name = "radioSched1Oriz"
        Me.radioSched1Oriz.Size = New System.Drawing.Size(77, 17)
        Me.radioSched1Oriz.TabIndex = 3
        Me.radioSched1Oriz.TabStop = True
        Me.radioSched1Oriz.Text = "Orizzontale"
        Me.radioSched1Oriz.UseVisualStyleBackColor = True
        '
        'radioSched1Vert
        '
        Me.radioSched1Vert.AutoSize = True
        Me.radioSched1Vert.Location = New System.Drawing.Point(43, 25)
        Me.radioSched1Vert.Name = "radioSched1Vert"
        Me.radioSched1Vert.Size = New System.Drawing.Size(66, 17)
        Me.radioSched1Vert.TabIndex = 2
        Me.radioSched1Vert.TabStop = True
        Me.radioSched1Vert.Text = "Verticale"
        Me.radioSched1Vert.UseVisualStyleBackColor = True
        '
        'buttonStampa
        '
        Me.buttonStampa.Location = New System.Drawing.Point(202, 486)
        Me.buttonStampa.Name = "buttonStampa"
        Me.buttonStampa.Size = New System.Drawing.Size(98, 27)
        Me.buttonStampa.TabIndex = 32
        Me.buttonStampa.Text = "Stampa"
        Me.buttonStampa.UseVisualStyleBackColor = True
        '
        'groupBoxSched5Landscape
        '
        Me.groupBoxSched5Landscape.Controls.Add(Me.radioSched5Oriz)
        Me.groupBoxSched5Landscape.Controls.Add(Me.radioSched5Vert)
        Me.groupBoxSched5Landscape.Location = New System.Drawing.Point(253, 12)
        Me.groupBoxSched5Landscape.Name = "groupBoxSched5Landscape"
        Me.groupBoxSched5Landscape.Size = New System.Drawing.Size(237, 56)
        Me.groupBoxSched5Landscape.TabIndex = 33
        Me.groupBoxSched5Landscape.TabStop = False
        Me.groupBoxSched5Landscape.Text = "Orientamento"
        '
        'radioSched5Oriz
        '
        Me.radioSched5Oriz.AutoSize = True
        Me.radioSched5Oriz.Location = New System.Drawing.Point(115, 25)
        Me.radioSched5Oriz.Name = "radioSched5Oriz"
        Me.radioSched5Oriz.Size = New System.Drawing.Size(77, 17)
        Me.radioSched5Oriz.TabIndex = 3
        Me.radioSched5Oriz.TabStop = True
        Me.radioSched5Oriz.Text = "Orizzontale"
        Me.radioSched5Oriz.UseVisualStyleBackColor = True
        '
        'radioSched5Vert
        '
        Me.radioSched5Vert.AutoSize = True
        Me.radioSched5Vert.Location = New System.Drawing.Point(43, 25)
        Me.radioSched5Vert.Name = "radioSched5Vert"
        Me.radioSched5Vert.Size = New System.Drawing.Size(66, 17)
        Me.radioSched5Vert.TabIndex = 2
        Me.radioSched5Vert.TabStop = True
        Me.radioSched5Vert.Text = "Verticale"
        Me.radioSched5Vert.UseVisualStyleBackColor = True
        '
        'PrintDialog1
        '
        Me.PrintDialog1.UseEXDialog = True
        '
        'groupBoxSched1FormatScritta
        '
        Me.groupBoxSched1FormatScritta.Controls.Add(Me.checkSched1ScrittaFontBold)
        Me.groupBoxSched1FormatScritta.Controls.Add(Me.comboSched1ScrittaFontSize)
        Me.groupBoxSched1FormatScritta.Controls.Add(Me.Label39)
        Me.groupBoxSched1FormatScritta.Controls.Add(Me.comboSched1ScrittaFont)
        Me.groupBoxSched1FormatScritta.Controls.Add(Me.Label19)
        Me.groupBoxSched1FormatScritta.Location = New System.Drawing.Point(254, 74)
        Me.groupBoxSched1FormatScritta.Name = "groupBoxSched1FormatScritta"
        Me.groupBoxSched1FormatScritta.Size = New System.Drawing.Size(236, 89)
        Me.groupBoxSched1FormatScritta.TabIndex = 36
        Me.groupBoxSched1FormatScritta.TabStop = False
        Me.groupBoxSched1FormatScritta.Text = "Formato scritta"
        '
        'checkSched1ScrittaFontBold
        '
        Me.checkSched1ScrittaFontBold.AutoSize = True
        Me.checkSched1ScrittaFontBold.Location = New System.Drawing.Point(162, 54)
        Me.checkSched1ScrittaFontBold.Name = "checkSched1ScrittaFontBold"
        Me.checkSched1ScrittaFontBold.Size = New System.Drawing.Size(47, 17)
        Me.checkSched1ScrittaFontBold.TabIndex = 21
        Me.checkSched1ScrittaFontBold.Text = "Bold"
        Me.checkSched1ScrittaFontBold.UseVisualStyleBackColor = True
        '
        'comboSched1ScrittaFontSize
        '
        Me.comboSched1ScrittaFontSize.FormattingEnabled = True
        Me.comboSched1ScrittaFontSize.Items.AddRange(New Object() {"6", "7", "8", "9", "10", "11", "12"})
        Me.comboSched1ScrittaFontSize.Location = New System.Drawing.Point(62, 51)
        Me.comboSched1ScrittaFontSize.Name = "comboSched1ScrittaFontSize"
        Me.comboSched1ScrittaFontSize.Size = New System.Drawing.Size(94, 21)
        Me.comboSched1ScrittaFontSize.TabIndex = 20
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(28, 54)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(27, 13)
        Me.Label39.TabIndex = 19
        Me.Label39.Text = "Size"
        '
        'comboSched1ScrittaFont
        '
        Me.comboSched1ScrittaFont.FormattingEnabled = True
        Me.comboSched1ScrittaFont.Location = New System.Drawing.Point(62, 24)
        Me.comboSched1ScrittaFont.Name = "comboSched1ScrittaFont"
        Me.comboSched1ScrittaFont.Size = New System.Drawing.Size(147, 21)
        Me.comboSched1ScrittaFont.TabIndex = 18
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(28, 28)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(28, 13)
        Me.Label19.TabIndex = 17
        Me.Label19.Text = "Font"
        '
        'groupBoxSched5MarcStyle
        '
        Me.groupBoxSched5MarcStyle.Controls.Add(Me.ComboSched5CircColor)
        Me.groupBoxSched5MarcStyle.Controls.Add(Me.Label28)
        Me.groupBoxSched5MarcStyle.Controls.Add(Me.comboSched5Marcatore)
        Me.groupBoxSched5MarcStyle.Controls.Add(Me.ComboSched5RectColor)
        Me.groupBoxSched5MarcStyle.Controls.Add(Me.Label29)
        Me.groupBoxSched5MarcStyle.Location = New System.Drawing.Point(254, 169)
        Me.groupBoxSched5MarcStyle.Name = "groupBoxSched5MarcStyle"
        Me.groupBoxSched5MarcStyle.Size = New System.Drawing.Size(236, 94)
        Me.groupBoxSched5MarcStyle.TabIndex = 43
        Me.groupBoxSched5MarcStyle.TabStop = False
        Me.groupBoxSched5MarcStyle.Text = "Marcatore di stampa"
        '
        'ComboSched5CircColor
        '
        Me.ComboSched5CircColor.FormattingEnabled = True
        Me.ComboSched5CircColor.Location = New System.Drawing.Point(62, 55)
        Me.ComboSched5CircColor.Name = "ComboSched5CircColor"
        Me.ComboSched5CircColor.Size = New System.Drawing.Size(147, 21)
        Me.ComboSched5CircColor.TabIndex = 16
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(19, 58)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(37, 13)
        Me.Label28.TabIndex = 15
        Me.Label28.Text = "Colore"
        '
        'comboSched5Marcatore
        '
        Me.comboSched5Marcatore.FormattingEnabled = True
        Me.comboSched5Marcatore.Location = New System.Drawing.Point(62, 29)
        Me.comboSched5Marcatore.Name = "comboSched5Marcatore"
        Me.comboSched5Marcatore.Size = New System.Drawing.Size(147, 21)
        Me.comboSched5Marcatore.TabIndex = 14
        '
        'ComboSched5RectColor
        '
        Me.ComboSched5RectColor.FormattingEnabled = True
        Me.ComboSched5RectColor.Location = New System.Drawing.Point(62, 55)
        Me.ComboSched5RectColor.Name = "ComboSched5RectColor"
        Me.ComboSched5RectColor.Size = New System.Drawing.Size(147, 21)
        Me.ComboSched5RectColor.TabIndex = 13
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(20, 29)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(36, 13)
        Me.Label29.TabIndex = 12
        Me.Label29.Text = "Forma"
        '
        'groupBoxSched5FormatScritta
        '
        Me.groupBoxSched5FormatScritta.Controls.Add(Me.checkSched5ScrittaFontBold)
        Me.groupBoxSched5FormatScritta.Controls.Add(Me.comboSched5ScrittaFontSize)
        Me.groupBoxSched5FormatScritta.Controls.Add(Me.Label40)
        Me.groupBoxSched5FormatScritta.Controls.Add(Me.comboSched5ScrittaFont)
        Me.groupBoxSched5FormatScritta.Controls.Add(Me.Label34)
        Me.groupBoxSched5FormatScritta.Location = New System.Drawing.Point(254, 74)
        Me.groupBoxSched5FormatScritta.Name = "groupBoxSched5FormatScritta"
        Me.groupBoxSched5FormatScritta.Size = New System.Drawing.Size(236, 89)
        Me.groupBoxSched5FormatScritta.TabIndex = 41
        Me.groupBoxSched5FormatScritta.TabStop = False
        Me.groupBoxSched5FormatScritta.Text = "Formato scritta"
        '
        'checkSched5ScrittaFontBold
        '
        Me.checkSched5ScrittaFontBold.AutoSize = True
        Me.checkSched5ScrittaFontBold.Location = New System.Drawing.Point(162, 54)
        Me.checkSched5ScrittaFontBold.Name = "checkSched5ScrittaFontBold"
        Me.checkSched5ScrittaFontBold.Size = New System.Drawing.Size(47, 17)
        Me.checkSched5ScrittaFontBold.TabIndex = 24
        Me.checkSched5ScrittaFontBold.Text = "Bold"
        Me.checkSched5ScrittaFontBold.UseVisualStyleBackColor = True
        '
        'comboSched5ScrittaFontSize
        '
        Me.comboSched5ScrittaFontSize.FormattingEnabled = True
        Me.comboSched5ScrittaFontSize.Items.AddRange(New Object() {"6", "7", "8", "9", "10", "11", "12"})
        Me.comboSched5ScrittaFontSize.Location = New System.Drawing.Point(62, 51)
        Me.comboSched5ScrittaFontSize.Name = "comboSched5ScrittaFontSize"
        Me.comboSched5ScrittaFontSize.Size = New System.Drawing.Size(94, 21)
        Me.comboSched5ScrittaFontSize.TabIndex = 23
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(28, 54)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(27, 13)
        Me.Label40.TabIndex = 22
        Me.Label40.Text = "Size"
        '
        'comboSched5ScrittaFont
        '
        Me.comboSched5ScrittaFont.FormattingEnabled = True
        Me.comboSched5ScrittaFont.Location = New System.Drawing.Point(62, 24)
        Me.comboSched5ScrittaFont.Name = "comboSched5ScrittaFont"
        Me.comboSched5ScrittaFont.Size = New System.Drawing.Size(147, 21)
        Me.comboSched5ScrittaFont.TabIndex = 18
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(28, 28)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(28, 13)
        Me.Label34.TabIndex = 17
        Me.Label34.Text = "Font"
        '
        'groupBoxSched1MarcStyle
        '
        Me.groupBoxSched1MarcStyle.Controls.Add(Me.ComboSched1CircColor)
        Me.groupBoxSched1MarcStyle.Controls.Add(Me.Label18)
        Me.groupBoxSched1MarcStyle.Controls.Add(Me.comboSched1Marcatore)
        Me.groupBoxSched1MarcStyle.Controls.Add(Me.ComboSched1RectColor)
        Me.groupBoxSched1MarcStyle.Controls.Add(Me.Label8)
        Me.groupBoxSched1MarcStyle.Location = New System.Drawing.Point(254, 169)
        Me.groupBoxSched1MarcStyle.Name = "groupBoxSched1MarcStyle"
        Me.groupBoxSched1MarcStyle.Size = New System.Drawing.Size(236, 95)
        Me.groupBoxSched1MarcStyle.TabIndex = 44
        Me.groupBoxSched1MarcStyle.TabStop = False
        Me.groupBoxSched1MarcStyle.Text = "Marcatore di stampa"
        '
        'ComboSched1CircColor
        '
        Me.ComboSched1CircColor.FormattingEnabled = True
        Me.ComboSched1CircColor.Location = New System.Drawing.Point(62, 55)
        Me.ComboSched1CircColor.Name = "ComboSched1CircColor"
        Me.ComboSched1CircColor.Size = New System.Drawing.Size(147, 21)
        Me.ComboSched1CircColor.TabIndex = 16
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(19, 58)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(37, 13)
        Me.Label18.TabIndex = 15
        Me.Label18.Text = "Colore"
        '
        'comboSched1Marcatore
        '
        Me.comboSched1Marcatore.FormattingEnabled = True
        Me.comboSched1Marcatore.Location = New System.Drawing.Point(62, 29)
        Me.comboSched1Marcatore.Name = "comboSched1Marcatore"
        Me.comboSched1Marcatore.Size = New System.Drawing.Size(147, 21)
        Me.comboSched1Marcatore.TabIndex = 14
        '
        'ComboSched1RectColor
        '
        Me.ComboSched1RectColor.FormattingEnabled = True
        Me.ComboSched1RectColor.Location = New System.Drawing.Point(62, 55)
        Me.ComboSched1RectColor.Name = "ComboSched1RectColor"
        Me.ComboSched1RectColor.Size = New System.Drawing.Size(147, 21)
        Me.ComboSched1RectColor.TabIndex = 13
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(20, 29)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(36, 13)
        Me.Label8.TabIndex = 12
        Me.Label8.Text = "Forma"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.LabelPreviewIntestazioneSchedina)
        Me.GroupBox5.Location = New System.Drawing.Point(13, 417)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(476, 63)
        Me.GroupBox5.TabIndex = 45
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Preview intestazione schedina"
        '
        'LabelPreviewIntestazioneSchedina
        '
        Me.LabelPreviewIntestazioneSchedina.AutoSize = True
        Me.LabelPreviewIntestazioneSchedina.Location = New System.Drawing.Point(11, 29)
        Me.LabelPreviewIntestazioneSchedina.Name = "LabelPreviewIntestazioneSchedina"
        Me.LabelPreviewIntestazioneSchedina.Size = New System.Drawing.Size(256, 13)
        Me.LabelPreviewIntestazioneSchedina.TabIndex = 0
        Me.LabelPreviewIntestazioneSchedina.Text = "Concorso 18 del 04/05/2012 - schedina 1/4 - 2,00 €"
        '
        'formStampaSchedine
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.buttonAnnulla
        Me.ClientSize = New System.Drawing.Size(501, 524)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.groupBoxSched1MarcStyle)
        Me.Controls.Add(Me.groupBoxSched5FormatScritta)
        Me.Controls.Add(Me.groupBoxSched5MarcStyle)
        Me.Controls.Add(Me.groupBoxSched1FormatScritta)
        Me.Controls.Add(Me.groupBoxSched5Landscape)
        Me.Controls.Add(Me.buttonStampa)
        Me.Controls.Add(Me.groupBoxSched1Landscape)
        Me.Controls.Add(Me.buttonOK)
        Me.Controls.Add(Me.buttonAnnulla)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "formStampaSchedine"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Stampa schedine"
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.imgSched5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgSched1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.groupBoxSched1Landscape.ResumeLayout(False)
        Me.groupBoxSched1Landscape.PerformLayout()
        Me.groupBoxSched5Landscape.ResumeLayout(False)
        Me.groupBoxSched5Landscape.PerformLayout()
        Me.groupBoxSched1FormatScritta.ResumeLayout(False)
        Me.groupBoxSched1FormatScritta.PerformLayout()
        Me.groupBoxSched5MarcStyle.ResumeLayout(False)
        Me.groupBoxSched5MarcStyle.PerformLayout()
        Me.groupBoxSched5FormatScritta.ResumeLayout(False)
        Me.groupBoxSched5FormatScritta.PerformLayout()
        Me.groupBoxSched1MarcStyle.ResumeLayout(False)
        Me.groupBoxSched1MarcStyle.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents comboPrinters As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents imgSched5 As System.Windows.Forms.PictureBox
    Friend WithEvents radioTipoSchedina5 As System.Windows.Forms.RadioButton
    Friend WithEvents radioTipoSchedina1 As System.Windows.Forms.RadioButton
    Friend WithEvents imgSched1 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBoxPrintOne As System.Windows.Forms.TextBox
    Friend WithEvents radioButtonPrintInterval As System.Windows.Forms.RadioButton
    Friend WithEvents radioButtonPrintOne As System.Windows.Forms.RadioButton
    Friend WithEvents radioButtonPrintAll As System.Windows.Forms.RadioButton
    Friend WithEvents TextBoxPrintIntervalFrom As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxPrintIntervalTo As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents buttonOK As System.Windows.Forms.Button
    Friend WithEvents buttonAnnulla As System.Windows.Forms.Button
    Friend WithEvents groupBoxSched1Landscape As System.Windows.Forms.GroupBox
    Friend WithEvents radioSched1Oriz As System.Windows.Forms.RadioButton
    Friend WithEvents radioSched1Vert As System.Windows.Forms.RadioButton
    Friend WithEvents CheckBoxNumSched As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxNumData As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxNomeSistema As System.Windows.Forms.CheckBox
    Friend WithEvents buttonStampa As System.Windows.Forms.Button
    Friend WithEvents groupBoxSched5Landscape As System.Windows.Forms.GroupBox
    Friend WithEvents radioSched5Oriz As System.Windows.Forms.RadioButton
    Friend WithEvents radioSched5Vert As System.Windows.Forms.RadioButton
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents groupBoxSched1FormatScritta As System.Windows.Forms.GroupBox
    Friend WithEvents checkSched1ScrittaFontBold As System.Windows.Forms.CheckBox
    Friend WithEvents comboSched1ScrittaFontSize As System.Windows.Forms.ComboBox
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents comboSched1ScrittaFont As System.Windows.Forms.ComboBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents groupBoxSched5MarcStyle As System.Windows.Forms.GroupBox
    Friend WithEvents ComboSched5CircColor As System.Windows.Forms.ComboBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents comboSched5Marcatore As System.Windows.Forms.ComboBox
    Friend WithEvents ComboSched5RectColor As System.Windows.Forms.ComboBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents groupBoxSched5FormatScritta As System.Windows.Forms.GroupBox
    Friend WithEvents checkSched5ScrittaFontBold As System.Windows.Forms.CheckBox
    Friend WithEvents comboSched5ScrittaFontSize As System.Windows.Forms.ComboBox
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents comboSched5ScrittaFont As System.Windows.Forms.ComboBox
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents groupBoxSched1MarcStyle As System.Windows.Forms.GroupBox
    Friend WithEvents ComboSched1CircColor As System.Windows.Forms.ComboBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents comboSched1Marcatore As System.Windows.Forms.ComboBox
    Friend WithEvents ComboSched1RectColor As System.Windows.Forms.ComboBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents CheckBoxCostoSchedina As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxNumAnno As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents LabelPreviewIntestazioneSchedina As System.Windows.Forms.Label
End Class
