Partial Class formImpostazioniStampa
    Inherits Eurojackpot_3000.formMaster


    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(formImpostazioniStampa))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.imgSched5 = New System.Windows.Forms.PictureBox
        Me.radioTipoSchedina5 = New System.Windows.Forms.RadioButton
        Me.radioTipoSchedina1 = New System.Windows.Forms.RadioButton
        Me.imgSched1 = New System.Windows.Forms.PictureBox
        Me.buttonProvaStampa = New System.Windows.Forms.Button
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog
        Me.buttonAnnulla = New System.Windows.Forms.Button
        Me.buttonOK = New System.Windows.Forms.Button
        Me.upDownSched1RectW = New System.Windows.Forms.NumericUpDown
        Me.upDownSched1RectH = New System.Windows.Forms.NumericUpDown
        Me.groupBoxSched1MarcSize = New System.Windows.Forms.GroupBox
        Me.upDownSched1CircH = New System.Windows.Forms.NumericUpDown
        Me.upDownSched1CircW = New System.Windows.Forms.NumericUpDown
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.groupBoxSched1Dist = New System.Windows.Forms.GroupBox
        Me.Sched1DistLeft = New System.Windows.Forms.Button
        Me.Sched1DistRight = New System.Windows.Forms.Button
        Me.Sched1DistDown = New System.Windows.Forms.Button
        Me.Sched1DistUp = New System.Windows.Forms.Button
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.textSched1DistY = New System.Windows.Forms.TextBox
        Me.textSched1DistX = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.comboPrinters = New System.Windows.Forms.ComboBox
        Me.groupBoxSched1XY = New System.Windows.Forms.GroupBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.textSched1Y = New System.Windows.Forms.TextBox
        Me.textSched1X = New System.Windows.Forms.TextBox
        Me.buttonSched1Left = New System.Windows.Forms.Button
        Me.buttonSched1Right = New System.Windows.Forms.Button
        Me.buttonSched1Down = New System.Windows.Forms.Button
        Me.buttonSched1Up = New System.Windows.Forms.Button
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.groupBoxSched5XY = New System.Windows.Forms.GroupBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.textSched5Y = New System.Windows.Forms.TextBox
        Me.textSched5X = New System.Windows.Forms.TextBox
        Me.buttonSched5Left = New System.Windows.Forms.Button
        Me.buttonSched5Right = New System.Windows.Forms.Button
        Me.buttonSched5Down = New System.Windows.Forms.Button
        Me.buttonSched5Up = New System.Windows.Forms.Button
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.groupBoxSched1MarcStyle = New System.Windows.Forms.GroupBox
        Me.ComboSched1CircColor = New System.Windows.Forms.ComboBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.comboSched1Marcatore = New System.Windows.Forms.ComboBox
        Me.ComboSched1RectColor = New System.Windows.Forms.ComboBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.groupBoxSched1Scritta = New System.Windows.Forms.GroupBox
        Me.buttonSched1ScrittaLeft = New System.Windows.Forms.Button
        Me.buttonSched1ScrittaRight = New System.Windows.Forms.Button
        Me.buttonSched1ScrittaDown = New System.Windows.Forms.Button
        Me.buttonSched1ScrittaUp = New System.Windows.Forms.Button
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.textSched1ScrittaY = New System.Windows.Forms.TextBox
        Me.textSched1ScrittaX = New System.Windows.Forms.TextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.groupBoxSched5Scritta = New System.Windows.Forms.GroupBox
        Me.buttonSched5ScrittaLeft = New System.Windows.Forms.Button
        Me.buttonSched5ScrittaRight = New System.Windows.Forms.Button
        Me.buttonSched5ScrittaDown = New System.Windows.Forms.Button
        Me.buttonSched5ScrittaUp = New System.Windows.Forms.Button
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.textSched5ScrittaY = New System.Windows.Forms.TextBox
        Me.textSched5ScrittaX = New System.Windows.Forms.TextBox
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.buttonDefault = New System.Windows.Forms.Button
        Me.groupBoxSched1FormatScritta = New System.Windows.Forms.GroupBox
        Me.checkSched1ScrittaFontBold = New System.Windows.Forms.CheckBox
        Me.comboSched1ScrittaFontSize = New System.Windows.Forms.ComboBox
        Me.Label39 = New System.Windows.Forms.Label
        Me.comboSched1ScrittaFont = New System.Windows.Forms.ComboBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.groupBoxSched5MarcSize = New System.Windows.Forms.GroupBox
        Me.upDownSched5CircH = New System.Windows.Forms.NumericUpDown
        Me.upDownSched5CircW = New System.Windows.Forms.NumericUpDown
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.upDownSched5RectW = New System.Windows.Forms.NumericUpDown
        Me.upDownSched5RectH = New System.Windows.Forms.NumericUpDown
        Me.groupBoxSched5Dist = New System.Windows.Forms.GroupBox
        Me.Sched5DistLeft = New System.Windows.Forms.Button
        Me.Sched5DistRight = New System.Windows.Forms.Button
        Me.Sched5DistDown = New System.Windows.Forms.Button
        Me.Sched5DistUp = New System.Windows.Forms.Button
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.textSched5DistY = New System.Windows.Forms.TextBox
        Me.textSched5DistX = New System.Windows.Forms.TextBox
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.groupBoxSched5Landscape = New System.Windows.Forms.GroupBox
        Me.radioSched5Oriz = New System.Windows.Forms.RadioButton
        Me.radioSched5Vert = New System.Windows.Forms.RadioButton
        Me.groupBoxSched1Landscape = New System.Windows.Forms.GroupBox
        Me.radioSched1Oriz = New System.Windows.Forms.RadioButton
        Me.radioSched1Vert = New System.Windows.Forms.RadioButton
        Me.groupBoxSched5FormatScritta = New System.Windows.Forms.GroupBox
        Me.checkSched5ScrittaFontBold = New System.Windows.Forms.CheckBox
        Me.comboSched5ScrittaFontSize = New System.Windows.Forms.ComboBox
        Me.Label40 = New System.Windows.Forms.Label
        Me.comboSched5ScrittaFont = New System.Windows.Forms.ComboBox
        Me.Label34 = New System.Windows.Forms.Label
        Me.groupBoxSched5MarcStyle = New System.Windows.Forms.GroupBox
        Me.ComboSched5CircColor = New System.Windows.Forms.ComboBox
        Me.Label28 = New System.Windows.Forms.Label
        Me.comboSched5Marcatore = New System.Windows.Forms.ComboBox
        Me.ComboSched5RectColor = New System.Windows.Forms.ComboBox
        Me.Label29 = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.imgPrint5 = New System.Windows.Forms.PictureBox
        Me.imgPrint1 = New System.Windows.Forms.PictureBox
        Me.labelPrintHelp2 = New System.Windows.Forms.Label
        Me.labelPrintHelp1 = New System.Windows.Forms.Label
        Me.GroupBox1.SuspendLayout()
        CType(Me.imgSched5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgSched1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.upDownSched1RectW, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.upDownSched1RectH, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.groupBoxSched1MarcSize.SuspendLayout()
        CType(Me.upDownSched1CircH, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.upDownSched1CircW, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.groupBoxSched1Dist.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.groupBoxSched1XY.SuspendLayout()
        Me.groupBoxSched5XY.SuspendLayout()
        Me.groupBoxSched1MarcStyle.SuspendLayout()
        Me.groupBoxSched1Scritta.SuspendLayout()
        Me.groupBoxSched5Scritta.SuspendLayout()
        Me.groupBoxSched1FormatScritta.SuspendLayout()
        Me.groupBoxSched5MarcSize.SuspendLayout()
        CType(Me.upDownSched5CircH, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.upDownSched5CircW, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.upDownSched5RectW, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.upDownSched5RectH, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.groupBoxSched5Dist.SuspendLayout()
        Me.groupBoxSched5Landscape.SuspendLayout()
        Me.groupBoxSched1Landscape.SuspendLayout()
        Me.groupBoxSched5FormatScritta.SuspendLayout()
        Me.groupBoxSched5MarcStyle.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.imgPrint5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgPrint1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.imgSched5)
        Me.GroupBox1.Controls.Add(Me.radioTipoSchedina5)
        Me.GroupBox1.Controls.Add(Me.radioTipoSchedina1)
        Me.GroupBox1.Controls.Add(Me.imgSched1)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 74)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(236, 185)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Tipo schedina"
        '
        'imgSched5
        '
        Me.imgSched5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.imgSched5.Image = CType(resources.GetObject("imgSched5.Image"), System.Drawing.Image)
        Me.imgSched5.Location = New System.Drawing.Point(15, 19)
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
        'buttonProvaStampa
        '
        Me.buttonProvaStampa.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.buttonProvaStampa.Location = New System.Drawing.Point(202, 472)
        Me.buttonProvaStampa.Name = "buttonProvaStampa"
        Me.buttonProvaStampa.Size = New System.Drawing.Size(98, 27)
        Me.buttonProvaStampa.TabIndex = 1
        Me.buttonProvaStampa.Text = "Prova di stampa"
        Me.buttonProvaStampa.UseVisualStyleBackColor = True
        '
        'PrintDocument1
        '
        '
        'PrintDialog1
        '
        Me.PrintDialog1.UseEXDialog = True
        '
        'buttonAnnulla
        '
        Me.buttonAnnulla.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.buttonAnnulla.Location = New System.Drawing.Point(400, 472)
        Me.buttonAnnulla.Name = "buttonAnnulla"
        Me.buttonAnnulla.Size = New System.Drawing.Size(89, 27)
        Me.buttonAnnulla.TabIndex = 1
        Me.buttonAnnulla.Text = "Annulla"
        Me.buttonAnnulla.UseVisualStyleBackColor = True
        '
        'buttonOK
        '
        Me.buttonOK.Location = New System.Drawing.Point(306, 472)
        Me.buttonOK.Name = "buttonOK"
        Me.buttonOK.Size = New System.Drawing.Size(89, 27)
        Me.buttonOK.TabIndex = 2
        Me.buttonOK.Text = "OK"
        Me.buttonOK.UseVisualStyleBackColor = True
        '
        'upDownSched1RectW
        '
        Me.upDownSched1RectW.DecimalPlaces = 1
        Me.upDownSched1RectW.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.upDownSched1RectW.Location = New System.Drawing.Point(77, 27)
        Me.upDownSched1RectW.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.upDownSched1RectW.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.upDownSched1RectW.Name = "upDownSched1RectW"
        Me.upDownSched1RectW.Size = New System.Drawing.Size(45, 20)
        Me.upDownSched1RectW.TabIndex = 2
        Me.upDownSched1RectW.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'upDownSched1RectH
        '
        Me.upDownSched1RectH.DecimalPlaces = 1
        Me.upDownSched1RectH.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.upDownSched1RectH.Location = New System.Drawing.Point(77, 56)
        Me.upDownSched1RectH.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.upDownSched1RectH.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.upDownSched1RectH.Name = "upDownSched1RectH"
        Me.upDownSched1RectH.Size = New System.Drawing.Size(45, 20)
        Me.upDownSched1RectH.TabIndex = 3
        Me.upDownSched1RectH.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'groupBoxSched1MarcSize
        '
        Me.groupBoxSched1MarcSize.Controls.Add(Me.upDownSched1CircH)
        Me.groupBoxSched1MarcSize.Controls.Add(Me.upDownSched1CircW)
        Me.groupBoxSched1MarcSize.Controls.Add(Me.Label14)
        Me.groupBoxSched1MarcSize.Controls.Add(Me.Label13)
        Me.groupBoxSched1MarcSize.Controls.Add(Me.Label2)
        Me.groupBoxSched1MarcSize.Controls.Add(Me.Label1)
        Me.groupBoxSched1MarcSize.Controls.Add(Me.upDownSched1RectW)
        Me.groupBoxSched1MarcSize.Controls.Add(Me.upDownSched1RectH)
        Me.groupBoxSched1MarcSize.Location = New System.Drawing.Point(253, 265)
        Me.groupBoxSched1MarcSize.Name = "groupBoxSched1MarcSize"
        Me.groupBoxSched1MarcSize.Size = New System.Drawing.Size(236, 95)
        Me.groupBoxSched1MarcSize.TabIndex = 4
        Me.groupBoxSched1MarcSize.TabStop = False
        Me.groupBoxSched1MarcSize.Text = "Dimensioni marcatore di stampa"
        '
        'upDownSched1CircH
        '
        Me.upDownSched1CircH.DecimalPlaces = 1
        Me.upDownSched1CircH.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.upDownSched1CircH.Location = New System.Drawing.Point(77, 56)
        Me.upDownSched1CircH.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.upDownSched1CircH.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.upDownSched1CircH.Name = "upDownSched1CircH"
        Me.upDownSched1CircH.Size = New System.Drawing.Size(45, 20)
        Me.upDownSched1CircH.TabIndex = 19
        Me.upDownSched1CircH.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'upDownSched1CircW
        '
        Me.upDownSched1CircW.DecimalPlaces = 1
        Me.upDownSched1CircW.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.upDownSched1CircW.Location = New System.Drawing.Point(77, 27)
        Me.upDownSched1CircW.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.upDownSched1CircW.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.upDownSched1CircW.Name = "upDownSched1CircW"
        Me.upDownSched1CircW.Size = New System.Drawing.Size(45, 20)
        Me.upDownSched1CircW.TabIndex = 18
        Me.upDownSched1CircW.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(124, 58)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(23, 13)
        Me.Label14.TabIndex = 17
        Me.Label14.Text = "mm"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(124, 29)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(23, 13)
        Me.Label13.TabIndex = 16
        Me.Label13.Text = "mm"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(30, 58)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(41, 13)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Altezza"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(15, 29)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(56, 13)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Larghezza"
        '
        'groupBoxSched1Dist
        '
        Me.groupBoxSched1Dist.Controls.Add(Me.Sched1DistLeft)
        Me.groupBoxSched1Dist.Controls.Add(Me.Sched1DistRight)
        Me.groupBoxSched1Dist.Controls.Add(Me.Sched1DistDown)
        Me.groupBoxSched1Dist.Controls.Add(Me.Sched1DistUp)
        Me.groupBoxSched1Dist.Controls.Add(Me.Label12)
        Me.groupBoxSched1Dist.Controls.Add(Me.Label11)
        Me.groupBoxSched1Dist.Controls.Add(Me.textSched1DistY)
        Me.groupBoxSched1Dist.Controls.Add(Me.textSched1DistX)
        Me.groupBoxSched1Dist.Controls.Add(Me.Label3)
        Me.groupBoxSched1Dist.Controls.Add(Me.Label4)
        Me.groupBoxSched1Dist.Location = New System.Drawing.Point(254, 170)
        Me.groupBoxSched1Dist.Name = "groupBoxSched1Dist"
        Me.groupBoxSched1Dist.Size = New System.Drawing.Size(236, 89)
        Me.groupBoxSched1Dist.TabIndex = 5
        Me.groupBoxSched1Dist.TabStop = False
        Me.groupBoxSched1Dist.Text = "Distanza tra i numeri"
        '
        'Sched1DistLeft
        '
        Me.Sched1DistLeft.Image = CType(resources.GetObject("Sched1DistLeft.Image"), System.Drawing.Image)
        Me.Sched1DistLeft.Location = New System.Drawing.Point(158, 35)
        Me.Sched1DistLeft.Name = "Sched1DistLeft"
        Me.Sched1DistLeft.Size = New System.Drawing.Size(24, 24)
        Me.Sched1DistLeft.TabIndex = 19
        Me.Sched1DistLeft.UseVisualStyleBackColor = True
        '
        'Sched1DistRight
        '
        Me.Sched1DistRight.Image = CType(resources.GetObject("Sched1DistRight.Image"), System.Drawing.Image)
        Me.Sched1DistRight.Location = New System.Drawing.Point(204, 36)
        Me.Sched1DistRight.Name = "Sched1DistRight"
        Me.Sched1DistRight.Size = New System.Drawing.Size(24, 24)
        Me.Sched1DistRight.TabIndex = 18
        Me.Sched1DistRight.UseVisualStyleBackColor = True
        '
        'Sched1DistDown
        '
        Me.Sched1DistDown.Image = CType(resources.GetObject("Sched1DistDown.Image"), System.Drawing.Image)
        Me.Sched1DistDown.Location = New System.Drawing.Point(181, 58)
        Me.Sched1DistDown.Name = "Sched1DistDown"
        Me.Sched1DistDown.Size = New System.Drawing.Size(24, 24)
        Me.Sched1DistDown.TabIndex = 17
        Me.Sched1DistDown.UseVisualStyleBackColor = True
        '
        'Sched1DistUp
        '
        Me.Sched1DistUp.Image = CType(resources.GetObject("Sched1DistUp.Image"), System.Drawing.Image)
        Me.Sched1DistUp.Location = New System.Drawing.Point(181, 12)
        Me.Sched1DistUp.Name = "Sched1DistUp"
        Me.Sched1DistUp.Size = New System.Drawing.Size(24, 24)
        Me.Sched1DistUp.TabIndex = 16
        Me.Sched1DistUp.UseVisualStyleBackColor = True
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(123, 55)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(23, 13)
        Me.Label12.TabIndex = 15
        Me.Label12.Text = "mm"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(123, 29)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(23, 13)
        Me.Label11.TabIndex = 14
        Me.Label11.Text = "mm"
        '
        'textSched1DistY
        '
        Me.textSched1DistY.Location = New System.Drawing.Point(76, 52)
        Me.textSched1DistY.MaxLength = 5
        Me.textSched1DistY.Name = "textSched1DistY"
        Me.textSched1DistY.Size = New System.Drawing.Size(45, 20)
        Me.textSched1DistY.TabIndex = 13
        '
        'textSched1DistX
        '
        Me.textSched1DistX.Location = New System.Drawing.Point(76, 26)
        Me.textSched1DistX.MaxLength = 5
        Me.textSched1DistX.Name = "textSched1DistX"
        Me.textSched1DistX.Size = New System.Drawing.Size(45, 20)
        Me.textSched1DistX.TabIndex = 12
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(25, 55)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(48, 13)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Verticale"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(14, 29)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(59, 13)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "Orizzontale"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.comboPrinters)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(236, 56)
        Me.GroupBox2.TabIndex = 6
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
        'groupBoxSched1XY
        '
        Me.groupBoxSched1XY.Controls.Add(Me.Label10)
        Me.groupBoxSched1XY.Controls.Add(Me.Label9)
        Me.groupBoxSched1XY.Controls.Add(Me.textSched1Y)
        Me.groupBoxSched1XY.Controls.Add(Me.textSched1X)
        Me.groupBoxSched1XY.Controls.Add(Me.buttonSched1Left)
        Me.groupBoxSched1XY.Controls.Add(Me.buttonSched1Right)
        Me.groupBoxSched1XY.Controls.Add(Me.buttonSched1Down)
        Me.groupBoxSched1XY.Controls.Add(Me.buttonSched1Up)
        Me.groupBoxSched1XY.Controls.Add(Me.Label5)
        Me.groupBoxSched1XY.Controls.Add(Me.Label6)
        Me.groupBoxSched1XY.Location = New System.Drawing.Point(254, 74)
        Me.groupBoxSched1XY.Name = "groupBoxSched1XY"
        Me.groupBoxSched1XY.Size = New System.Drawing.Size(236, 89)
        Me.groupBoxSched1XY.TabIndex = 7
        Me.groupBoxSched1XY.TabStop = False
        Me.groupBoxSched1XY.Text = "Posizione primo numero"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(123, 55)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(23, 13)
        Me.Label10.TabIndex = 14
        Me.Label10.Text = "mm"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(123, 23)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(23, 13)
        Me.Label9.TabIndex = 13
        Me.Label9.Text = "mm"
        '
        'textSched1Y
        '
        Me.textSched1Y.Location = New System.Drawing.Point(76, 52)
        Me.textSched1Y.MaxLength = 6
        Me.textSched1Y.Name = "textSched1Y"
        Me.textSched1Y.Size = New System.Drawing.Size(45, 20)
        Me.textSched1Y.TabIndex = 12
        '
        'textSched1X
        '
        Me.textSched1X.Location = New System.Drawing.Point(76, 23)
        Me.textSched1X.MaxLength = 6
        Me.textSched1X.Name = "textSched1X"
        Me.textSched1X.Size = New System.Drawing.Size(45, 20)
        Me.textSched1X.TabIndex = 11
        '
        'buttonSched1Left
        '
        Me.buttonSched1Left.Image = CType(resources.GetObject("buttonSched1Left.Image"), System.Drawing.Image)
        Me.buttonSched1Left.Location = New System.Drawing.Point(158, 35)
        Me.buttonSched1Left.Name = "buttonSched1Left"
        Me.buttonSched1Left.Size = New System.Drawing.Size(24, 24)
        Me.buttonSched1Left.TabIndex = 10
        Me.buttonSched1Left.UseVisualStyleBackColor = True
        '
        'buttonSched1Right
        '
        Me.buttonSched1Right.Image = CType(resources.GetObject("buttonSched1Right.Image"), System.Drawing.Image)
        Me.buttonSched1Right.Location = New System.Drawing.Point(204, 36)
        Me.buttonSched1Right.Name = "buttonSched1Right"
        Me.buttonSched1Right.Size = New System.Drawing.Size(24, 24)
        Me.buttonSched1Right.TabIndex = 9
        Me.buttonSched1Right.UseVisualStyleBackColor = True
        '
        'buttonSched1Down
        '
        Me.buttonSched1Down.Image = CType(resources.GetObject("buttonSched1Down.Image"), System.Drawing.Image)
        Me.buttonSched1Down.Location = New System.Drawing.Point(181, 58)
        Me.buttonSched1Down.Name = "buttonSched1Down"
        Me.buttonSched1Down.Size = New System.Drawing.Size(24, 24)
        Me.buttonSched1Down.TabIndex = 8
        Me.buttonSched1Down.UseVisualStyleBackColor = True
        '
        'buttonSched1Up
        '
        Me.buttonSched1Up.Image = CType(resources.GetObject("buttonSched1Up.Image"), System.Drawing.Image)
        Me.buttonSched1Up.Location = New System.Drawing.Point(181, 12)
        Me.buttonSched1Up.Name = "buttonSched1Up"
        Me.buttonSched1Up.Size = New System.Drawing.Size(24, 24)
        Me.buttonSched1Up.TabIndex = 7
        Me.buttonSched1Up.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(25, 52)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(48, 13)
        Me.Label5.TabIndex = 5
        Me.Label5.Text = "Verticale"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(14, 26)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(59, 13)
        Me.Label6.TabIndex = 4
        Me.Label6.Text = "Orizzontale"
        '
        'groupBoxSched5XY
        '
        Me.groupBoxSched5XY.Controls.Add(Me.Label20)
        Me.groupBoxSched5XY.Controls.Add(Me.Label21)
        Me.groupBoxSched5XY.Controls.Add(Me.textSched5Y)
        Me.groupBoxSched5XY.Controls.Add(Me.textSched5X)
        Me.groupBoxSched5XY.Controls.Add(Me.buttonSched5Left)
        Me.groupBoxSched5XY.Controls.Add(Me.buttonSched5Right)
        Me.groupBoxSched5XY.Controls.Add(Me.buttonSched5Down)
        Me.groupBoxSched5XY.Controls.Add(Me.buttonSched5Up)
        Me.groupBoxSched5XY.Controls.Add(Me.Label22)
        Me.groupBoxSched5XY.Controls.Add(Me.Label23)
        Me.groupBoxSched5XY.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.groupBoxSched5XY.Location = New System.Drawing.Point(254, 74)
        Me.groupBoxSched5XY.Name = "groupBoxSched5XY"
        Me.groupBoxSched5XY.Size = New System.Drawing.Size(236, 89)
        Me.groupBoxSched5XY.TabIndex = 11
        Me.groupBoxSched5XY.TabStop = False
        Me.groupBoxSched5XY.Text = "Posizione primo numero"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(123, 55)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(23, 13)
        Me.Label20.TabIndex = 14
        Me.Label20.Text = "mm"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(123, 23)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(23, 13)
        Me.Label21.TabIndex = 13
        Me.Label21.Text = "mm"
        '
        'textSched5Y
        '
        Me.textSched5Y.Location = New System.Drawing.Point(76, 52)
        Me.textSched5Y.MaxLength = 6
        Me.textSched5Y.Name = "textSched5Y"
        Me.textSched5Y.Size = New System.Drawing.Size(45, 20)
        Me.textSched5Y.TabIndex = 12
        '
        'textSched5X
        '
        Me.textSched5X.Location = New System.Drawing.Point(76, 23)
        Me.textSched5X.MaxLength = 6
        Me.textSched5X.Name = "textSched5X"
        Me.textSched5X.Size = New System.Drawing.Size(45, 20)
        Me.textSched5X.TabIndex = 11
        '
        'buttonSched5Left
        '
        Me.buttonSched5Left.Image = CType(resources.GetObject("buttonSched5Left.Image"), System.Drawing.Image)
        Me.buttonSched5Left.Location = New System.Drawing.Point(158, 35)
        Me.buttonSched5Left.Name = "buttonSched5Left"
        Me.buttonSched5Left.Size = New System.Drawing.Size(24, 24)
        Me.buttonSched5Left.TabIndex = 10
        Me.buttonSched5Left.UseVisualStyleBackColor = True
        '
        'buttonSched5Right
        '
        Me.buttonSched5Right.Image = CType(resources.GetObject("buttonSched5Right.Image"), System.Drawing.Image)
        Me.buttonSched5Right.Location = New System.Drawing.Point(204, 36)
        Me.buttonSched5Right.Name = "buttonSched5Right"
        Me.buttonSched5Right.Size = New System.Drawing.Size(24, 24)
        Me.buttonSched5Right.TabIndex = 9
        Me.buttonSched5Right.UseVisualStyleBackColor = True
        '
        'buttonSched5Down
        '
        Me.buttonSched5Down.Image = CType(resources.GetObject("buttonSched5Down.Image"), System.Drawing.Image)
        Me.buttonSched5Down.Location = New System.Drawing.Point(181, 58)
        Me.buttonSched5Down.Name = "buttonSched5Down"
        Me.buttonSched5Down.Size = New System.Drawing.Size(24, 24)
        Me.buttonSched5Down.TabIndex = 8
        Me.buttonSched5Down.UseVisualStyleBackColor = True
        '
        'buttonSched5Up
        '
        Me.buttonSched5Up.Image = CType(resources.GetObject("buttonSched5Up.Image"), System.Drawing.Image)
        Me.buttonSched5Up.Location = New System.Drawing.Point(181, 12)
        Me.buttonSched5Up.Name = "buttonSched5Up"
        Me.buttonSched5Up.Size = New System.Drawing.Size(24, 24)
        Me.buttonSched5Up.TabIndex = 7
        Me.buttonSched5Up.UseVisualStyleBackColor = True
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(25, 52)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(48, 13)
        Me.Label22.TabIndex = 5
        Me.Label22.Text = "Verticale"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(14, 26)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(59, 13)
        Me.Label23.TabIndex = 4
        Me.Label23.Text = "Orizzontale"
        '
        'groupBoxSched1MarcStyle
        '
        Me.groupBoxSched1MarcStyle.Controls.Add(Me.ComboSched1CircColor)
        Me.groupBoxSched1MarcStyle.Controls.Add(Me.Label18)
        Me.groupBoxSched1MarcStyle.Controls.Add(Me.comboSched1Marcatore)
        Me.groupBoxSched1MarcStyle.Controls.Add(Me.ComboSched1RectColor)
        Me.groupBoxSched1MarcStyle.Controls.Add(Me.Label8)
        Me.groupBoxSched1MarcStyle.Location = New System.Drawing.Point(12, 265)
        Me.groupBoxSched1MarcStyle.Name = "groupBoxSched1MarcStyle"
        Me.groupBoxSched1MarcStyle.Size = New System.Drawing.Size(236, 95)
        Me.groupBoxSched1MarcStyle.TabIndex = 8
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
        'groupBoxSched1Scritta
        '
        Me.groupBoxSched1Scritta.Controls.Add(Me.buttonSched1ScrittaLeft)
        Me.groupBoxSched1Scritta.Controls.Add(Me.buttonSched1ScrittaRight)
        Me.groupBoxSched1Scritta.Controls.Add(Me.buttonSched1ScrittaDown)
        Me.groupBoxSched1Scritta.Controls.Add(Me.buttonSched1ScrittaUp)
        Me.groupBoxSched1Scritta.Controls.Add(Me.Label7)
        Me.groupBoxSched1Scritta.Controls.Add(Me.Label15)
        Me.groupBoxSched1Scritta.Controls.Add(Me.textSched1ScrittaY)
        Me.groupBoxSched1Scritta.Controls.Add(Me.textSched1ScrittaX)
        Me.groupBoxSched1Scritta.Controls.Add(Me.Label16)
        Me.groupBoxSched1Scritta.Controls.Add(Me.Label17)
        Me.groupBoxSched1Scritta.Location = New System.Drawing.Point(253, 366)
        Me.groupBoxSched1Scritta.Name = "groupBoxSched1Scritta"
        Me.groupBoxSched1Scritta.Size = New System.Drawing.Size(236, 89)
        Me.groupBoxSched1Scritta.TabIndex = 6
        Me.groupBoxSched1Scritta.TabStop = False
        Me.groupBoxSched1Scritta.Text = "Posizione scritta"
        '
        'buttonSched1ScrittaLeft
        '
        Me.buttonSched1ScrittaLeft.Image = CType(resources.GetObject("buttonSched1ScrittaLeft.Image"), System.Drawing.Image)
        Me.buttonSched1ScrittaLeft.Location = New System.Drawing.Point(159, 36)
        Me.buttonSched1ScrittaLeft.Name = "buttonSched1ScrittaLeft"
        Me.buttonSched1ScrittaLeft.Size = New System.Drawing.Size(24, 24)
        Me.buttonSched1ScrittaLeft.TabIndex = 25
        Me.buttonSched1ScrittaLeft.UseVisualStyleBackColor = True
        '
        'buttonSched1ScrittaRight
        '
        Me.buttonSched1ScrittaRight.Image = CType(resources.GetObject("buttonSched1ScrittaRight.Image"), System.Drawing.Image)
        Me.buttonSched1ScrittaRight.Location = New System.Drawing.Point(205, 37)
        Me.buttonSched1ScrittaRight.Name = "buttonSched1ScrittaRight"
        Me.buttonSched1ScrittaRight.Size = New System.Drawing.Size(24, 24)
        Me.buttonSched1ScrittaRight.TabIndex = 24
        Me.buttonSched1ScrittaRight.UseVisualStyleBackColor = True
        '
        'buttonSched1ScrittaDown
        '
        Me.buttonSched1ScrittaDown.Image = CType(resources.GetObject("buttonSched1ScrittaDown.Image"), System.Drawing.Image)
        Me.buttonSched1ScrittaDown.Location = New System.Drawing.Point(182, 59)
        Me.buttonSched1ScrittaDown.Name = "buttonSched1ScrittaDown"
        Me.buttonSched1ScrittaDown.Size = New System.Drawing.Size(24, 24)
        Me.buttonSched1ScrittaDown.TabIndex = 23
        Me.buttonSched1ScrittaDown.UseVisualStyleBackColor = True
        '
        'buttonSched1ScrittaUp
        '
        Me.buttonSched1ScrittaUp.Image = CType(resources.GetObject("buttonSched1ScrittaUp.Image"), System.Drawing.Image)
        Me.buttonSched1ScrittaUp.Location = New System.Drawing.Point(182, 13)
        Me.buttonSched1ScrittaUp.Name = "buttonSched1ScrittaUp"
        Me.buttonSched1ScrittaUp.Size = New System.Drawing.Size(24, 24)
        Me.buttonSched1ScrittaUp.TabIndex = 22
        Me.buttonSched1ScrittaUp.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(124, 28)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(23, 13)
        Me.Label7.TabIndex = 21
        Me.Label7.Text = "mm"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(124, 54)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(23, 13)
        Me.Label15.TabIndex = 20
        Me.Label15.Text = "mm"
        '
        'textSched1ScrittaY
        '
        Me.textSched1ScrittaY.Location = New System.Drawing.Point(77, 51)
        Me.textSched1ScrittaY.MaxLength = 5
        Me.textSched1ScrittaY.Name = "textSched1ScrittaY"
        Me.textSched1ScrittaY.Size = New System.Drawing.Size(45, 20)
        Me.textSched1ScrittaY.TabIndex = 19
        '
        'textSched1ScrittaX
        '
        Me.textSched1ScrittaX.Location = New System.Drawing.Point(77, 25)
        Me.textSched1ScrittaX.MaxLength = 5
        Me.textSched1ScrittaX.Name = "textSched1ScrittaX"
        Me.textSched1ScrittaX.Size = New System.Drawing.Size(45, 20)
        Me.textSched1ScrittaX.TabIndex = 18
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(26, 54)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(48, 13)
        Me.Label16.TabIndex = 17
        Me.Label16.Text = "Verticale"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(15, 28)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(59, 13)
        Me.Label17.TabIndex = 16
        Me.Label17.Text = "Orizzontale"
        '
        'groupBoxSched5Scritta
        '
        Me.groupBoxSched5Scritta.Controls.Add(Me.buttonSched5ScrittaLeft)
        Me.groupBoxSched5Scritta.Controls.Add(Me.buttonSched5ScrittaRight)
        Me.groupBoxSched5Scritta.Controls.Add(Me.buttonSched5ScrittaDown)
        Me.groupBoxSched5Scritta.Controls.Add(Me.buttonSched5ScrittaUp)
        Me.groupBoxSched5Scritta.Controls.Add(Me.Label35)
        Me.groupBoxSched5Scritta.Controls.Add(Me.Label36)
        Me.groupBoxSched5Scritta.Controls.Add(Me.textSched5ScrittaY)
        Me.groupBoxSched5Scritta.Controls.Add(Me.textSched5ScrittaX)
        Me.groupBoxSched5Scritta.Controls.Add(Me.Label37)
        Me.groupBoxSched5Scritta.Controls.Add(Me.Label38)
        Me.groupBoxSched5Scritta.Location = New System.Drawing.Point(253, 366)
        Me.groupBoxSched5Scritta.Name = "groupBoxSched5Scritta"
        Me.groupBoxSched5Scritta.Size = New System.Drawing.Size(236, 89)
        Me.groupBoxSched5Scritta.TabIndex = 17
        Me.groupBoxSched5Scritta.TabStop = False
        Me.groupBoxSched5Scritta.Text = "Posizione scritta"
        '
        'buttonSched5ScrittaLeft
        '
        Me.buttonSched5ScrittaLeft.Image = CType(resources.GetObject("buttonSched5ScrittaLeft.Image"), System.Drawing.Image)
        Me.buttonSched5ScrittaLeft.Location = New System.Drawing.Point(159, 36)
        Me.buttonSched5ScrittaLeft.Name = "buttonSched5ScrittaLeft"
        Me.buttonSched5ScrittaLeft.Size = New System.Drawing.Size(24, 24)
        Me.buttonSched5ScrittaLeft.TabIndex = 25
        Me.buttonSched5ScrittaLeft.UseVisualStyleBackColor = True
        '
        'buttonSched5ScrittaRight
        '
        Me.buttonSched5ScrittaRight.Image = CType(resources.GetObject("buttonSched5ScrittaRight.Image"), System.Drawing.Image)
        Me.buttonSched5ScrittaRight.Location = New System.Drawing.Point(205, 37)
        Me.buttonSched5ScrittaRight.Name = "buttonSched5ScrittaRight"
        Me.buttonSched5ScrittaRight.Size = New System.Drawing.Size(24, 24)
        Me.buttonSched5ScrittaRight.TabIndex = 24
        Me.buttonSched5ScrittaRight.UseVisualStyleBackColor = True
        '
        'buttonSched5ScrittaDown
        '
        Me.buttonSched5ScrittaDown.Image = CType(resources.GetObject("buttonSched5ScrittaDown.Image"), System.Drawing.Image)
        Me.buttonSched5ScrittaDown.Location = New System.Drawing.Point(182, 59)
        Me.buttonSched5ScrittaDown.Name = "buttonSched5ScrittaDown"
        Me.buttonSched5ScrittaDown.Size = New System.Drawing.Size(24, 24)
        Me.buttonSched5ScrittaDown.TabIndex = 23
        Me.buttonSched5ScrittaDown.UseVisualStyleBackColor = True
        '
        'buttonSched5ScrittaUp
        '
        Me.buttonSched5ScrittaUp.Image = CType(resources.GetObject("buttonSched5ScrittaUp.Image"), System.Drawing.Image)
        Me.buttonSched5ScrittaUp.Location = New System.Drawing.Point(182, 13)
        Me.buttonSched5ScrittaUp.Name = "buttonSched5ScrittaUp"
        Me.buttonSched5ScrittaUp.Size = New System.Drawing.Size(24, 24)
        Me.buttonSched5ScrittaUp.TabIndex = 22
        Me.buttonSched5ScrittaUp.UseVisualStyleBackColor = True
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(124, 28)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(23, 13)
        Me.Label35.TabIndex = 21
        Me.Label35.Text = "mm"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(124, 54)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(23, 13)
        Me.Label36.TabIndex = 20
        Me.Label36.Text = "mm"
        '
        'textSched5ScrittaY
        '
        Me.textSched5ScrittaY.Location = New System.Drawing.Point(77, 51)
        Me.textSched5ScrittaY.MaxLength = 5
        Me.textSched5ScrittaY.Name = "textSched5ScrittaY"
        Me.textSched5ScrittaY.Size = New System.Drawing.Size(45, 20)
        Me.textSched5ScrittaY.TabIndex = 19
        '
        'textSched5ScrittaX
        '
        Me.textSched5ScrittaX.Location = New System.Drawing.Point(77, 25)
        Me.textSched5ScrittaX.MaxLength = 5
        Me.textSched5ScrittaX.Name = "textSched5ScrittaX"
        Me.textSched5ScrittaX.Size = New System.Drawing.Size(45, 20)
        Me.textSched5ScrittaX.TabIndex = 18
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(26, 54)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(48, 13)
        Me.Label37.TabIndex = 17
        Me.Label37.Text = "Verticale"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(15, 28)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(59, 13)
        Me.Label38.TabIndex = 16
        Me.Label38.Text = "Orizzontale"
        '
        'buttonDefault
        '
        Me.buttonDefault.Location = New System.Drawing.Point(98, 472)
        Me.buttonDefault.Name = "buttonDefault"
        Me.buttonDefault.Size = New System.Drawing.Size(98, 27)
        Me.buttonDefault.TabIndex = 9
        Me.buttonDefault.Text = "Reset to default"
        Me.buttonDefault.UseVisualStyleBackColor = True
        '
        'groupBoxSched1FormatScritta
        '
        Me.groupBoxSched1FormatScritta.Controls.Add(Me.checkSched1ScrittaFontBold)
        Me.groupBoxSched1FormatScritta.Controls.Add(Me.comboSched1ScrittaFontSize)
        Me.groupBoxSched1FormatScritta.Controls.Add(Me.Label39)
        Me.groupBoxSched1FormatScritta.Controls.Add(Me.comboSched1ScrittaFont)
        Me.groupBoxSched1FormatScritta.Controls.Add(Me.Label19)
        Me.groupBoxSched1FormatScritta.Location = New System.Drawing.Point(12, 366)
        Me.groupBoxSched1FormatScritta.Name = "groupBoxSched1FormatScritta"
        Me.groupBoxSched1FormatScritta.Size = New System.Drawing.Size(236, 89)
        Me.groupBoxSched1FormatScritta.TabIndex = 10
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
        'groupBoxSched5MarcSize
        '
        Me.groupBoxSched5MarcSize.Controls.Add(Me.upDownSched5CircH)
        Me.groupBoxSched5MarcSize.Controls.Add(Me.upDownSched5CircW)
        Me.groupBoxSched5MarcSize.Controls.Add(Me.Label30)
        Me.groupBoxSched5MarcSize.Controls.Add(Me.Label31)
        Me.groupBoxSched5MarcSize.Controls.Add(Me.Label32)
        Me.groupBoxSched5MarcSize.Controls.Add(Me.Label33)
        Me.groupBoxSched5MarcSize.Controls.Add(Me.upDownSched5RectW)
        Me.groupBoxSched5MarcSize.Controls.Add(Me.upDownSched5RectH)
        Me.groupBoxSched5MarcSize.Location = New System.Drawing.Point(253, 265)
        Me.groupBoxSched5MarcSize.Name = "groupBoxSched5MarcSize"
        Me.groupBoxSched5MarcSize.Size = New System.Drawing.Size(236, 95)
        Me.groupBoxSched5MarcSize.TabIndex = 14
        Me.groupBoxSched5MarcSize.TabStop = False
        Me.groupBoxSched5MarcSize.Text = "Dimensioni marcatore di stampa"
        '
        'upDownSched5CircH
        '
        Me.upDownSched5CircH.DecimalPlaces = 1
        Me.upDownSched5CircH.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.upDownSched5CircH.Location = New System.Drawing.Point(77, 56)
        Me.upDownSched5CircH.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.upDownSched5CircH.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.upDownSched5CircH.Name = "upDownSched5CircH"
        Me.upDownSched5CircH.Size = New System.Drawing.Size(45, 20)
        Me.upDownSched5CircH.TabIndex = 19
        Me.upDownSched5CircH.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'upDownSched5CircW
        '
        Me.upDownSched5CircW.DecimalPlaces = 1
        Me.upDownSched5CircW.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.upDownSched5CircW.Location = New System.Drawing.Point(77, 27)
        Me.upDownSched5CircW.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.upDownSched5CircW.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.upDownSched5CircW.Name = "upDownSched5CircW"
        Me.upDownSched5CircW.Size = New System.Drawing.Size(45, 20)
        Me.upDownSched5CircW.TabIndex = 18
        Me.upDownSched5CircW.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(124, 58)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(23, 13)
        Me.Label30.TabIndex = 17
        Me.Label30.Text = "mm"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(124, 29)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(23, 13)
        Me.Label31.TabIndex = 16
        Me.Label31.Text = "mm"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(30, 58)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(41, 13)
        Me.Label32.TabIndex = 5
        Me.Label32.Text = "Altezza"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(15, 29)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(56, 13)
        Me.Label33.TabIndex = 4
        Me.Label33.Text = "Larghezza"
        '
        'upDownSched5RectW
        '
        Me.upDownSched5RectW.DecimalPlaces = 1
        Me.upDownSched5RectW.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.upDownSched5RectW.Location = New System.Drawing.Point(77, 27)
        Me.upDownSched5RectW.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.upDownSched5RectW.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.upDownSched5RectW.Name = "upDownSched5RectW"
        Me.upDownSched5RectW.Size = New System.Drawing.Size(45, 20)
        Me.upDownSched5RectW.TabIndex = 2
        Me.upDownSched5RectW.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'upDownSched5RectH
        '
        Me.upDownSched5RectH.DecimalPlaces = 1
        Me.upDownSched5RectH.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.upDownSched5RectH.Location = New System.Drawing.Point(77, 56)
        Me.upDownSched5RectH.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.upDownSched5RectH.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.upDownSched5RectH.Name = "upDownSched5RectH"
        Me.upDownSched5RectH.Size = New System.Drawing.Size(45, 20)
        Me.upDownSched5RectH.TabIndex = 3
        Me.upDownSched5RectH.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'groupBoxSched5Dist
        '
        Me.groupBoxSched5Dist.Controls.Add(Me.Sched5DistLeft)
        Me.groupBoxSched5Dist.Controls.Add(Me.Sched5DistRight)
        Me.groupBoxSched5Dist.Controls.Add(Me.Sched5DistDown)
        Me.groupBoxSched5Dist.Controls.Add(Me.Sched5DistUp)
        Me.groupBoxSched5Dist.Controls.Add(Me.Label24)
        Me.groupBoxSched5Dist.Controls.Add(Me.Label25)
        Me.groupBoxSched5Dist.Controls.Add(Me.textSched5DistY)
        Me.groupBoxSched5Dist.Controls.Add(Me.textSched5DistX)
        Me.groupBoxSched5Dist.Controls.Add(Me.Label26)
        Me.groupBoxSched5Dist.Controls.Add(Me.Label27)
        Me.groupBoxSched5Dist.Location = New System.Drawing.Point(254, 170)
        Me.groupBoxSched5Dist.Name = "groupBoxSched5Dist"
        Me.groupBoxSched5Dist.Size = New System.Drawing.Size(236, 89)
        Me.groupBoxSched5Dist.TabIndex = 18
        Me.groupBoxSched5Dist.TabStop = False
        Me.groupBoxSched5Dist.Text = "Distanza numeri"
        '
        'Sched5DistLeft
        '
        Me.Sched5DistLeft.Image = CType(resources.GetObject("Sched5DistLeft.Image"), System.Drawing.Image)
        Me.Sched5DistLeft.Location = New System.Drawing.Point(158, 35)
        Me.Sched5DistLeft.Name = "Sched5DistLeft"
        Me.Sched5DistLeft.Size = New System.Drawing.Size(24, 24)
        Me.Sched5DistLeft.TabIndex = 19
        Me.Sched5DistLeft.UseVisualStyleBackColor = True
        '
        'Sched5DistRight
        '
        Me.Sched5DistRight.Image = CType(resources.GetObject("Sched5DistRight.Image"), System.Drawing.Image)
        Me.Sched5DistRight.Location = New System.Drawing.Point(204, 36)
        Me.Sched5DistRight.Name = "Sched5DistRight"
        Me.Sched5DistRight.Size = New System.Drawing.Size(24, 24)
        Me.Sched5DistRight.TabIndex = 18
        Me.Sched5DistRight.UseVisualStyleBackColor = True
        '
        'Sched5DistDown
        '
        Me.Sched5DistDown.Image = CType(resources.GetObject("Sched5DistDown.Image"), System.Drawing.Image)
        Me.Sched5DistDown.Location = New System.Drawing.Point(181, 58)
        Me.Sched5DistDown.Name = "Sched5DistDown"
        Me.Sched5DistDown.Size = New System.Drawing.Size(24, 24)
        Me.Sched5DistDown.TabIndex = 17
        Me.Sched5DistDown.UseVisualStyleBackColor = True
        '
        'Sched5DistUp
        '
        Me.Sched5DistUp.Image = CType(resources.GetObject("Sched5DistUp.Image"), System.Drawing.Image)
        Me.Sched5DistUp.Location = New System.Drawing.Point(181, 12)
        Me.Sched5DistUp.Name = "Sched5DistUp"
        Me.Sched5DistUp.Size = New System.Drawing.Size(24, 24)
        Me.Sched5DistUp.TabIndex = 16
        Me.Sched5DistUp.UseVisualStyleBackColor = True
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(123, 55)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(23, 13)
        Me.Label24.TabIndex = 15
        Me.Label24.Text = "mm"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(123, 29)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(23, 13)
        Me.Label25.TabIndex = 14
        Me.Label25.Text = "mm"
        '
        'textSched5DistY
        '
        Me.textSched5DistY.Location = New System.Drawing.Point(76, 52)
        Me.textSched5DistY.MaxLength = 5
        Me.textSched5DistY.Name = "textSched5DistY"
        Me.textSched5DistY.Size = New System.Drawing.Size(45, 20)
        Me.textSched5DistY.TabIndex = 13
        '
        'textSched5DistX
        '
        Me.textSched5DistX.Location = New System.Drawing.Point(76, 26)
        Me.textSched5DistX.MaxLength = 5
        Me.textSched5DistX.Name = "textSched5DistX"
        Me.textSched5DistX.Size = New System.Drawing.Size(45, 20)
        Me.textSched5DistX.TabIndex = 12
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(25, 55)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(48, 13)
        Me.Label26.TabIndex = 5
        Me.Label26.Text = "Verticale"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(14, 29)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(59, 13)
        Me.Label27.TabIndex = 4
        Me.Label27.Text = "Orizzontale"
        '
        'groupBoxSched5Landscape
        '
        Me.groupBoxSched5Landscape.Controls.Add(Me.radioSched5Oriz)
        Me.groupBoxSched5Landscape.Controls.Add(Me.radioSched5Vert)
        Me.groupBoxSched5Landscape.Location = New System.Drawing.Point(254, 12)
        Me.groupBoxSched5Landscape.Name = "groupBoxSched5Landscape"
        Me.groupBoxSched5Landscape.Size = New System.Drawing.Size(236, 56)
        Me.groupBoxSched5Landscape.TabIndex = 19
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
        'groupBoxSched1Landscape
        '
        Me.groupBoxSched1Landscape.Controls.Add(Me.radioSched1Oriz)
        Me.groupBoxSched1Landscape.Controls.Add(Me.radioSched1Vert)
        Me.groupBoxSched1Landscape.Location = New System.Drawing.Point(254, 12)
        Me.groupBoxSched1Landscape.Name = "groupBoxSched1Landscape"
        Me.groupBoxSched1Landscape.Size = New System.Drawing.Size(236, 56)
        Me.groupBoxSched1Landscape.TabIndex = 20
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
        'groupBoxSched5FormatScritta
        '
        Me.groupBoxSched5FormatScritta.Controls.Add(Me.checkSched5ScrittaFontBold)
        Me.groupBoxSched5FormatScritta.Controls.Add(Me.comboSched5ScrittaFontSize)
        Me.groupBoxSched5FormatScritta.Controls.Add(Me.Label40)
        Me.groupBoxSched5FormatScritta.Controls.Add(Me.comboSched5ScrittaFont)
        Me.groupBoxSched5FormatScritta.Controls.Add(Me.Label34)
        Me.groupBoxSched5FormatScritta.Location = New System.Drawing.Point(12, 366)
        Me.groupBoxSched5FormatScritta.Name = "groupBoxSched5FormatScritta"
        Me.groupBoxSched5FormatScritta.Size = New System.Drawing.Size(236, 89)
        Me.groupBoxSched5FormatScritta.TabIndex = 21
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
        'groupBoxSched5MarcStyle
        '
        Me.groupBoxSched5MarcStyle.Controls.Add(Me.ComboSched5CircColor)
        Me.groupBoxSched5MarcStyle.Controls.Add(Me.Label28)
        Me.groupBoxSched5MarcStyle.Controls.Add(Me.comboSched5Marcatore)
        Me.groupBoxSched5MarcStyle.Controls.Add(Me.ComboSched5RectColor)
        Me.groupBoxSched5MarcStyle.Controls.Add(Me.Label29)
        Me.groupBoxSched5MarcStyle.Location = New System.Drawing.Point(12, 265)
        Me.groupBoxSched5MarcStyle.Name = "groupBoxSched5MarcStyle"
        Me.groupBoxSched5MarcStyle.Size = New System.Drawing.Size(236, 95)
        Me.groupBoxSched5MarcStyle.TabIndex = 25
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
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.imgPrint5)
        Me.GroupBox3.Controls.Add(Me.imgPrint1)
        Me.GroupBox3.Controls.Add(Me.labelPrintHelp2)
        Me.GroupBox3.Controls.Add(Me.labelPrintHelp1)
        Me.GroupBox3.Location = New System.Drawing.Point(496, 13)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(320, 486)
        Me.GroupBox3.TabIndex = 26
        Me.GroupBox3.TabStop = False
        '
        'imgPrint5
        '
        Me.imgPrint5.Image = CType(resources.GetObject("imgPrint5.Image"), System.Drawing.Image)
        Me.imgPrint5.Location = New System.Drawing.Point(36, 44)
        Me.imgPrint5.Name = "imgPrint5"
        Me.imgPrint5.Size = New System.Drawing.Size(253, 299)
        Me.imgPrint5.TabIndex = 3
        Me.imgPrint5.TabStop = False
        '
        'imgPrint1
        '
        Me.imgPrint1.Image = CType(resources.GetObject("imgPrint1.Image"), System.Drawing.Image)
        Me.imgPrint1.Location = New System.Drawing.Point(36, 44)
        Me.imgPrint1.Name = "imgPrint1"
        Me.imgPrint1.Size = New System.Drawing.Size(253, 299)
        Me.imgPrint1.TabIndex = 0
        Me.imgPrint1.TabStop = False
        '
        'labelPrintHelp2
        '
        Me.labelPrintHelp2.Location = New System.Drawing.Point(6, 345)
        Me.labelPrintHelp2.Name = "labelPrintHelp2"
        Me.labelPrintHelp2.Size = New System.Drawing.Size(310, 138)
        Me.labelPrintHelp2.TabIndex = 2
        Me.labelPrintHelp2.Text = "LabelPrintHelp2"
        '
        'labelPrintHelp1
        '
        Me.labelPrintHelp1.BackColor = System.Drawing.Color.Transparent
        Me.labelPrintHelp1.Location = New System.Drawing.Point(6, 18)
        Me.labelPrintHelp1.Name = "labelPrintHelp1"
        Me.labelPrintHelp1.Size = New System.Drawing.Size(309, 37)
        Me.labelPrintHelp1.TabIndex = 1
        Me.labelPrintHelp1.Text = "labelPrintHelp2"
        '
        'formImpostazioniStampa
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.buttonAnnulla
        Me.ClientSize = New System.Drawing.Size(826, 514)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.groupBoxSched5MarcStyle)
        Me.Controls.Add(Me.groupBoxSched5FormatScritta)
        Me.Controls.Add(Me.buttonProvaStampa)
        Me.Controls.Add(Me.groupBoxSched1Landscape)
        Me.Controls.Add(Me.groupBoxSched5Landscape)
        Me.Controls.Add(Me.groupBoxSched1Dist)
        Me.Controls.Add(Me.groupBoxSched1MarcStyle)
        Me.Controls.Add(Me.groupBoxSched5Dist)
        Me.Controls.Add(Me.groupBoxSched5Scritta)
        Me.Controls.Add(Me.groupBoxSched1Scritta)
        Me.Controls.Add(Me.groupBoxSched5MarcSize)
        Me.Controls.Add(Me.groupBoxSched5XY)
        Me.Controls.Add(Me.groupBoxSched1FormatScritta)
        Me.Controls.Add(Me.buttonDefault)
        Me.Controls.Add(Me.groupBoxSched1XY)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.groupBoxSched1MarcSize)
        Me.Controls.Add(Me.buttonOK)
        Me.Controls.Add(Me.buttonAnnulla)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "formImpostazioniStampa"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Impostazioni di stampa"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.imgSched5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgSched1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.upDownSched1RectW, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.upDownSched1RectH, System.ComponentModel.ISupportInitialize).EndInit()
        Me.groupBoxSched1MarcSize.ResumeLayout(False)
        Me.groupBoxSched1MarcSize.PerformLayout()
        CType(Me.upDownSched1CircH, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.upDownSched1CircW, System.ComponentModel.ISupportInitialize).EndInit()
        Me.groupBoxSched1Dist.ResumeLayout(False)
        Me.groupBoxSched1Dist.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.groupBoxSched1XY.ResumeLayout(False)
        Me.groupBoxSched1XY.PerformLayout()
        Me.groupBoxSched5XY.ResumeLayout(False)
        Me.groupBoxSched5XY.PerformLayout()
        Me.groupBoxSched1MarcStyle.ResumeLayout(False)
        Me.groupBoxSched1MarcStyle.PerformLayout()
        Me.groupBoxSched1Scritta.ResumeLayout(False)
        Me.groupBoxSched1Scritta.PerformLayout()
        Me.groupBoxSched5Scritta.ResumeLayout(False)
        Me.groupBoxSched5Scritta.PerformLayout()
        Me.groupBoxSched1FormatScritta.ResumeLayout(False)
        Me.groupBoxSched1FormatScritta.PerformLayout()
        Me.groupBoxSched5MarcSize.ResumeLayout(False)
        Me.groupBoxSched5MarcSize.PerformLayout()
        CType(Me.upDownSched5CircH, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.upDownSched5CircW, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.upDownSched5RectW, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.upDownSched5RectH, System.ComponentModel.ISupportInitialize).EndInit()
        Me.groupBoxSched5Dist.ResumeLayout(False)
        Me.groupBoxSched5Dist.PerformLayout()
        Me.groupBoxSched5Landscape.ResumeLayout(False)
        Me.groupBoxSched5Landscape.PerformLayout()
        Me.groupBoxSched1Landscape.ResumeLayout(False)
        Me.groupBoxSched1Landscape.PerformLayout()
        Me.groupBoxSched5FormatScritta.ResumeLayout(False)
        Me.groupBoxSched5FormatScritta.PerformLayout()
        Me.groupBoxSched5MarcStyle.ResumeLayout(False)
        Me.groupBoxSched5MarcStyle.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        CType(Me.imgPrint5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgPrint1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
