<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class formSpoglioColonne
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
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(formSpoglioColonne))
        Me.OK = New System.Windows.Forms.Button
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.LabelConcorso = New System.Windows.Forms.Label
        Me.ButtonManual = New System.Windows.Forms.Button
        Me.TextBoxM7 = New System.Windows.Forms.TextBox
        Me.TextBoxM6 = New System.Windows.Forms.TextBox
        Me.TextBoxM5 = New System.Windows.Forms.TextBox
        Me.TextBoxM4 = New System.Windows.Forms.TextBox
        Me.TextBoxM3 = New System.Windows.Forms.TextBox
        Me.TextBoxM2 = New System.Windows.Forms.TextBox
        Me.TextBoxM1 = New System.Windows.Forms.TextBox
        Me.ButtonLast = New System.Windows.Forms.Button
        Me.TextBox7 = New System.Windows.Forms.TextBox
        Me.TextBox6 = New System.Windows.Forms.TextBox
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.ButtonCheckCondizioni = New System.Windows.Forms.Button
        Me.lblCondVertibili = New System.Windows.Forms.Label
        Me.lblCondComplementari = New System.Windows.Forms.Label
        Me.lblCondDecine = New System.Windows.Forms.Label
        Me.lblCondGemelli = New System.Windows.Forms.Label
        Me.lblCondParalleli = New System.Windows.Forms.Label
        Me.lblCondSimmetrie = New System.Windows.Forms.Label
        Me.lblCondConsecutivi = New System.Windows.Forms.Label
        Me.lblCondPari = New System.Windows.Forms.Label
        Me.lblCondSomma = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.lblDueUno = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.lblQuattro = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.lblTreDue = New System.Windows.Forms.Label
        Me.lblTreUno = New System.Windows.Forms.Label
        Me.lblDueDue = New System.Windows.Forms.Label
        Me.lblTre = New System.Windows.Forms.Label
        Me.lblUnoDue = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.Label333 = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.lblCinqueDue = New System.Windows.Forms.Label
        Me.lblCinqueUno = New System.Windows.Forms.Label
        Me.lblCinque = New System.Windows.Forms.Label
        Me.lblQuattroDue = New System.Windows.Forms.Label
        Me.lblQuattroUno = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.PanelMessage = New System.Windows.Forms.Panel
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Label1 = New System.Windows.Forms.Label
        Me.LabelVincita = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.LabelMessage = New System.Windows.Forms.Label
        Me.lblCondCadenze = New System.Windows.Forms.Label
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.PanelMessage.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'OK
        '
        Me.OK.BackColor = System.Drawing.Color.Transparent
        Me.OK.Cursor = System.Windows.Forms.Cursors.Default
        Me.OK.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OK.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OK.ForeColor = System.Drawing.Color.SteelBlue
        Me.OK.Location = New System.Drawing.Point(646, 307)
        Me.OK.Name = "OK"
        Me.OK.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OK.Size = New System.Drawing.Size(70, 25)
        Me.OK.TabIndex = 26
        Me.OK.Text = "Ok"
        Me.OK.UseVisualStyleBackColor = False
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl1.Location = New System.Drawing.Point(9, 18)
        Me.TabControl1.Margin = New System.Windows.Forms.Padding(0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(477, 272)
        Me.TabControl1.TabIndex = 32
        '
        'TabPage1
        '
        Me.TabPage1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.TabPage1.Controls.Add(Me.LabelConcorso)
        Me.TabPage1.Controls.Add(Me.ButtonManual)
        Me.TabPage1.Controls.Add(Me.TextBoxM7)
        Me.TabPage1.Controls.Add(Me.TextBoxM6)
        Me.TabPage1.Controls.Add(Me.TextBoxM5)
        Me.TabPage1.Controls.Add(Me.TextBoxM4)
        Me.TabPage1.Controls.Add(Me.TextBoxM3)
        Me.TabPage1.Controls.Add(Me.TextBoxM2)
        Me.TabPage1.Controls.Add(Me.TextBoxM1)
        Me.TabPage1.Controls.Add(Me.ButtonLast)
        Me.TabPage1.Controls.Add(Me.TextBox7)
        Me.TabPage1.Controls.Add(Me.TextBox6)
        Me.TabPage1.Controls.Add(Me.TextBox5)
        Me.TabPage1.Controls.Add(Me.TextBox4)
        Me.TabPage1.Controls.Add(Me.TextBox3)
        Me.TabPage1.Controls.Add(Me.TextBox2)
        Me.TabPage1.Controls.Add(Me.TextBox1)
        Me.TabPage1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage1.ForeColor = System.Drawing.Color.SteelBlue
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Margin = New System.Windows.Forms.Padding(0)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(469, 246)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Spoglio colonne"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'LabelConcorso
        '
        Me.LabelConcorso.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.LabelConcorso.ForeColor = System.Drawing.Color.SteelBlue
        Me.LabelConcorso.Location = New System.Drawing.Point(9, 12)
        Me.LabelConcorso.Name = "LabelConcorso"
        Me.LabelConcorso.Size = New System.Drawing.Size(302, 23)
        Me.LabelConcorso.TabIndex = 89
        Me.LabelConcorso.Text = "Concorso del "
        Me.LabelConcorso.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ButtonManual
        '
        Me.ButtonManual.BackColor = System.Drawing.Color.Transparent
        Me.ButtonManual.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonManual.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonManual.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.ButtonManual.ForeColor = System.Drawing.Color.SteelBlue
        Me.ButtonManual.Location = New System.Drawing.Point(256, 205)
        Me.ButtonManual.Name = "ButtonManual"
        Me.ButtonManual.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonManual.Size = New System.Drawing.Size(200, 33)
        Me.ButtonManual.TabIndex = 88
        Me.ButtonManual.Text = "Spoglio colonna manuale"
        Me.ButtonManual.UseVisualStyleBackColor = True
        '
        'TextBoxM7
        '
        Me.TextBoxM7.BackColor = System.Drawing.Color.BlanchedAlmond
        Me.TextBoxM7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxM7.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold)
        Me.TextBoxM7.ForeColor = System.Drawing.Color.SteelBlue
        Me.TextBoxM7.Location = New System.Drawing.Point(401, 156)
        Me.TextBoxM7.MaxLength = 2
        Me.TextBoxM7.Name = "TextBoxM7"
        Me.TextBoxM7.Size = New System.Drawing.Size(55, 38)
        Me.TextBoxM7.TabIndex = 87
        Me.TextBoxM7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxM6
        '
        Me.TextBoxM6.BackColor = System.Drawing.Color.BlanchedAlmond
        Me.TextBoxM6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxM6.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold)
        Me.TextBoxM6.ForeColor = System.Drawing.Color.SteelBlue
        Me.TextBoxM6.Location = New System.Drawing.Point(340, 156)
        Me.TextBoxM6.MaxLength = 2
        Me.TextBoxM6.Name = "TextBoxM6"
        Me.TextBoxM6.Size = New System.Drawing.Size(55, 38)
        Me.TextBoxM6.TabIndex = 86
        Me.TextBoxM6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxM5
        '
        Me.TextBoxM5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxM5.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold)
        Me.TextBoxM5.ForeColor = System.Drawing.Color.SteelBlue
        Me.TextBoxM5.Location = New System.Drawing.Point(256, 156)
        Me.TextBoxM5.MaxLength = 2
        Me.TextBoxM5.Name = "TextBoxM5"
        Me.TextBoxM5.Size = New System.Drawing.Size(55, 38)
        Me.TextBoxM5.TabIndex = 85
        Me.TextBoxM5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxM4
        '
        Me.TextBoxM4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxM4.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold)
        Me.TextBoxM4.ForeColor = System.Drawing.Color.SteelBlue
        Me.TextBoxM4.Location = New System.Drawing.Point(195, 156)
        Me.TextBoxM4.MaxLength = 2
        Me.TextBoxM4.Name = "TextBoxM4"
        Me.TextBoxM4.Size = New System.Drawing.Size(55, 38)
        Me.TextBoxM4.TabIndex = 84
        Me.TextBoxM4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxM3
        '
        Me.TextBoxM3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxM3.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold)
        Me.TextBoxM3.ForeColor = System.Drawing.Color.SteelBlue
        Me.TextBoxM3.Location = New System.Drawing.Point(134, 156)
        Me.TextBoxM3.MaxLength = 2
        Me.TextBoxM3.Name = "TextBoxM3"
        Me.TextBoxM3.Size = New System.Drawing.Size(55, 38)
        Me.TextBoxM3.TabIndex = 83
        Me.TextBoxM3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxM2
        '
        Me.TextBoxM2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxM2.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold)
        Me.TextBoxM2.ForeColor = System.Drawing.Color.SteelBlue
        Me.TextBoxM2.Location = New System.Drawing.Point(73, 156)
        Me.TextBoxM2.MaxLength = 2
        Me.TextBoxM2.Name = "TextBoxM2"
        Me.TextBoxM2.Size = New System.Drawing.Size(55, 38)
        Me.TextBoxM2.TabIndex = 82
        Me.TextBoxM2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxM1
        '
        Me.TextBoxM1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxM1.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold)
        Me.TextBoxM1.ForeColor = System.Drawing.Color.SteelBlue
        Me.TextBoxM1.Location = New System.Drawing.Point(12, 156)
        Me.TextBoxM1.MaxLength = 2
        Me.TextBoxM1.Name = "TextBoxM1"
        Me.TextBoxM1.Size = New System.Drawing.Size(55, 38)
        Me.TextBoxM1.TabIndex = 81
        Me.TextBoxM1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ButtonLast
        '
        Me.ButtonLast.BackColor = System.Drawing.Color.Transparent
        Me.ButtonLast.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonLast.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonLast.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.ButtonLast.ForeColor = System.Drawing.Color.SteelBlue
        Me.ButtonLast.Location = New System.Drawing.Point(256, 88)
        Me.ButtonLast.Name = "ButtonLast"
        Me.ButtonLast.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonLast.Size = New System.Drawing.Size(200, 33)
        Me.ButtonLast.TabIndex = 80
        Me.ButtonLast.Text = "Spoglio ultima colonna"
        Me.ButtonLast.UseVisualStyleBackColor = True
        '
        'TextBox7
        '
        Me.TextBox7.BackColor = System.Drawing.Color.BlanchedAlmond
        Me.TextBox7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox7.Enabled = False
        Me.TextBox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold)
        Me.TextBox7.ForeColor = System.Drawing.Color.SteelBlue
        Me.TextBox7.Location = New System.Drawing.Point(401, 41)
        Me.TextBox7.MaxLength = 2
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(55, 38)
        Me.TextBox7.TabIndex = 27
        Me.TextBox7.Text = "33"
        Me.TextBox7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox6
        '
        Me.TextBox6.BackColor = System.Drawing.Color.BlanchedAlmond
        Me.TextBox6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox6.Enabled = False
        Me.TextBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold)
        Me.TextBox6.ForeColor = System.Drawing.Color.SteelBlue
        Me.TextBox6.Location = New System.Drawing.Point(340, 41)
        Me.TextBox6.MaxLength = 2
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(55, 38)
        Me.TextBox6.TabIndex = 26
        Me.TextBox6.Text = "33"
        Me.TextBox6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox5
        '
        Me.TextBox5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox5.Enabled = False
        Me.TextBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold)
        Me.TextBox5.ForeColor = System.Drawing.Color.SteelBlue
        Me.TextBox5.Location = New System.Drawing.Point(256, 41)
        Me.TextBox5.MaxLength = 2
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(55, 38)
        Me.TextBox5.TabIndex = 25
        Me.TextBox5.Text = "33"
        Me.TextBox5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox4
        '
        Me.TextBox4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox4.Enabled = False
        Me.TextBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold)
        Me.TextBox4.ForeColor = System.Drawing.Color.SteelBlue
        Me.TextBox4.Location = New System.Drawing.Point(195, 41)
        Me.TextBox4.MaxLength = 2
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(55, 38)
        Me.TextBox4.TabIndex = 24
        Me.TextBox4.Text = "33"
        Me.TextBox4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox3
        '
        Me.TextBox3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox3.Enabled = False
        Me.TextBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold)
        Me.TextBox3.ForeColor = System.Drawing.Color.SteelBlue
        Me.TextBox3.Location = New System.Drawing.Point(134, 41)
        Me.TextBox3.MaxLength = 2
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(55, 38)
        Me.TextBox3.TabIndex = 23
        Me.TextBox3.Text = "33"
        Me.TextBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox2
        '
        Me.TextBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox2.Enabled = False
        Me.TextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold)
        Me.TextBox2.ForeColor = System.Drawing.Color.SteelBlue
        Me.TextBox2.Location = New System.Drawing.Point(73, 41)
        Me.TextBox2.MaxLength = 2
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(55, 38)
        Me.TextBox2.TabIndex = 22
        Me.TextBox2.Text = "33"
        Me.TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1
        '
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1.Enabled = False
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold)
        Me.TextBox1.ForeColor = System.Drawing.Color.SteelBlue
        Me.TextBox1.Location = New System.Drawing.Point(12, 41)
        Me.TextBox1.MaxLength = 2
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(55, 38)
        Me.TextBox1.TabIndex = 21
        Me.TextBox1.Text = "33"
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TabPage2
        '
        Me.TabPage2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.TabPage2.Controls.Add(Me.lblCondCadenze)
        Me.TabPage2.Controls.Add(Me.ButtonCheckCondizioni)
        Me.TabPage2.Controls.Add(Me.lblCondVertibili)
        Me.TabPage2.Controls.Add(Me.lblCondComplementari)
        Me.TabPage2.Controls.Add(Me.lblCondDecine)
        Me.TabPage2.Controls.Add(Me.lblCondGemelli)
        Me.TabPage2.Controls.Add(Me.lblCondParalleli)
        Me.TabPage2.Controls.Add(Me.lblCondSimmetrie)
        Me.TabPage2.Controls.Add(Me.lblCondConsecutivi)
        Me.TabPage2.Controls.Add(Me.lblCondPari)
        Me.TabPage2.Controls.Add(Me.lblCondSomma)
        Me.TabPage2.ForeColor = System.Drawing.Color.SteelBlue
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(469, 246)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Check condizioni"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'ButtonCheckCondizioni
        '
        Me.ButtonCheckCondizioni.BackColor = System.Drawing.Color.Transparent
        Me.ButtonCheckCondizioni.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonCheckCondizioni.Enabled = False
        Me.ButtonCheckCondizioni.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonCheckCondizioni.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.ButtonCheckCondizioni.ForeColor = System.Drawing.Color.SteelBlue
        Me.ButtonCheckCondizioni.Location = New System.Drawing.Point(256, 205)
        Me.ButtonCheckCondizioni.Name = "ButtonCheckCondizioni"
        Me.ButtonCheckCondizioni.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonCheckCondizioni.Size = New System.Drawing.Size(200, 33)
        Me.ButtonCheckCondizioni.TabIndex = 89
        Me.ButtonCheckCondizioni.Text = "Check condizioni"
        Me.ButtonCheckCondizioni.UseVisualStyleBackColor = False
        '
        'lblCondVertibili
        '
        Me.lblCondVertibili.AutoSize = True
        Me.lblCondVertibili.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblCondVertibili.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCondVertibili.ForeColor = System.Drawing.Color.Gray
        Me.lblCondVertibili.Image = CType(resources.GetObject("lblCondVertibili.Image"), System.Drawing.Image)
        Me.lblCondVertibili.Location = New System.Drawing.Point(276, 113)
        Me.lblCondVertibili.MaximumSize = New System.Drawing.Size(180, 25)
        Me.lblCondVertibili.MinimumSize = New System.Drawing.Size(180, 25)
        Me.lblCondVertibili.Name = "lblCondVertibili"
        Me.lblCondVertibili.Size = New System.Drawing.Size(180, 25)
        Me.lblCondVertibili.TabIndex = 37
        Me.lblCondVertibili.Text = "Vertibili"
        Me.lblCondVertibili.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCondComplementari
        '
        Me.lblCondComplementari.AutoSize = True
        Me.lblCondComplementari.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblCondComplementari.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCondComplementari.ForeColor = System.Drawing.Color.Gray
        Me.lblCondComplementari.Image = CType(resources.GetObject("lblCondComplementari.Image"), System.Drawing.Image)
        Me.lblCondComplementari.Location = New System.Drawing.Point(276, 82)
        Me.lblCondComplementari.MaximumSize = New System.Drawing.Size(180, 25)
        Me.lblCondComplementari.MinimumSize = New System.Drawing.Size(180, 25)
        Me.lblCondComplementari.Name = "lblCondComplementari"
        Me.lblCondComplementari.Size = New System.Drawing.Size(180, 25)
        Me.lblCondComplementari.TabIndex = 36
        Me.lblCondComplementari.Text = "Complementari"
        Me.lblCondComplementari.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCondDecine
        '
        Me.lblCondDecine.AutoSize = True
        Me.lblCondDecine.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblCondDecine.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCondDecine.ForeColor = System.Drawing.Color.Gray
        Me.lblCondDecine.Image = CType(resources.GetObject("lblCondDecine.Image"), System.Drawing.Image)
        Me.lblCondDecine.Location = New System.Drawing.Point(276, 50)
        Me.lblCondDecine.MaximumSize = New System.Drawing.Size(180, 25)
        Me.lblCondDecine.MinimumSize = New System.Drawing.Size(180, 25)
        Me.lblCondDecine.Name = "lblCondDecine"
        Me.lblCondDecine.Size = New System.Drawing.Size(180, 25)
        Me.lblCondDecine.TabIndex = 35
        Me.lblCondDecine.Text = "Decine"
        Me.lblCondDecine.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCondGemelli
        '
        Me.lblCondGemelli.AutoSize = True
        Me.lblCondGemelli.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblCondGemelli.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCondGemelli.ForeColor = System.Drawing.Color.Gray
        Me.lblCondGemelli.Image = CType(resources.GetObject("lblCondGemelli.Image"), System.Drawing.Image)
        Me.lblCondGemelli.Location = New System.Drawing.Point(276, 19)
        Me.lblCondGemelli.MaximumSize = New System.Drawing.Size(180, 25)
        Me.lblCondGemelli.MinimumSize = New System.Drawing.Size(180, 25)
        Me.lblCondGemelli.Name = "lblCondGemelli"
        Me.lblCondGemelli.Size = New System.Drawing.Size(180, 25)
        Me.lblCondGemelli.TabIndex = 34
        Me.lblCondGemelli.Text = "Gemelli"
        Me.lblCondGemelli.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCondParalleli
        '
        Me.lblCondParalleli.AutoSize = True
        Me.lblCondParalleli.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblCondParalleli.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCondParalleli.ForeColor = System.Drawing.Color.Gray
        Me.lblCondParalleli.Image = CType(resources.GetObject("lblCondParalleli.Image"), System.Drawing.Image)
        Me.lblCondParalleli.Location = New System.Drawing.Point(20, 144)
        Me.lblCondParalleli.MaximumSize = New System.Drawing.Size(180, 25)
        Me.lblCondParalleli.MinimumSize = New System.Drawing.Size(180, 25)
        Me.lblCondParalleli.Name = "lblCondParalleli"
        Me.lblCondParalleli.Size = New System.Drawing.Size(180, 25)
        Me.lblCondParalleli.TabIndex = 33
        Me.lblCondParalleli.Text = "Paralleli"
        Me.lblCondParalleli.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCondSimmetrie
        '
        Me.lblCondSimmetrie.AutoSize = True
        Me.lblCondSimmetrie.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblCondSimmetrie.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCondSimmetrie.ForeColor = System.Drawing.Color.Gray
        Me.lblCondSimmetrie.Image = CType(resources.GetObject("lblCondSimmetrie.Image"), System.Drawing.Image)
        Me.lblCondSimmetrie.Location = New System.Drawing.Point(20, 112)
        Me.lblCondSimmetrie.MaximumSize = New System.Drawing.Size(180, 25)
        Me.lblCondSimmetrie.MinimumSize = New System.Drawing.Size(180, 25)
        Me.lblCondSimmetrie.Name = "lblCondSimmetrie"
        Me.lblCondSimmetrie.Size = New System.Drawing.Size(180, 25)
        Me.lblCondSimmetrie.TabIndex = 32
        Me.lblCondSimmetrie.Text = "Simmetrie"
        Me.lblCondSimmetrie.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCondConsecutivi
        '
        Me.lblCondConsecutivi.AutoSize = True
        Me.lblCondConsecutivi.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblCondConsecutivi.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCondConsecutivi.ForeColor = System.Drawing.Color.Gray
        Me.lblCondConsecutivi.Image = CType(resources.GetObject("lblCondConsecutivi.Image"), System.Drawing.Image)
        Me.lblCondConsecutivi.Location = New System.Drawing.Point(20, 81)
        Me.lblCondConsecutivi.MaximumSize = New System.Drawing.Size(180, 25)
        Me.lblCondConsecutivi.MinimumSize = New System.Drawing.Size(180, 25)
        Me.lblCondConsecutivi.Name = "lblCondConsecutivi"
        Me.lblCondConsecutivi.Size = New System.Drawing.Size(180, 25)
        Me.lblCondConsecutivi.TabIndex = 31
        Me.lblCondConsecutivi.Text = "Consecutivi"
        Me.lblCondConsecutivi.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCondPari
        '
        Me.lblCondPari.AutoSize = True
        Me.lblCondPari.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblCondPari.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCondPari.ForeColor = System.Drawing.Color.Gray
        Me.lblCondPari.Image = CType(resources.GetObject("lblCondPari.Image"), System.Drawing.Image)
        Me.lblCondPari.Location = New System.Drawing.Point(20, 50)
        Me.lblCondPari.MaximumSize = New System.Drawing.Size(180, 25)
        Me.lblCondPari.MinimumSize = New System.Drawing.Size(180, 25)
        Me.lblCondPari.Name = "lblCondPari"
        Me.lblCondPari.Size = New System.Drawing.Size(180, 25)
        Me.lblCondPari.TabIndex = 30
        Me.lblCondPari.Text = "Pari"
        Me.lblCondPari.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCondSomma
        '
        Me.lblCondSomma.AutoSize = True
        Me.lblCondSomma.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblCondSomma.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCondSomma.ForeColor = System.Drawing.Color.Gray
        Me.lblCondSomma.Image = CType(resources.GetObject("lblCondSomma.Image"), System.Drawing.Image)
        Me.lblCondSomma.Location = New System.Drawing.Point(20, 19)
        Me.lblCondSomma.MaximumSize = New System.Drawing.Size(180, 25)
        Me.lblCondSomma.MinimumSize = New System.Drawing.Size(180, 25)
        Me.lblCondSomma.Name = "lblCondSomma"
        Me.lblCondSomma.Size = New System.Drawing.Size(180, 25)
        Me.lblCondSomma.TabIndex = 29
        Me.lblCondSomma.Text = "Somma"
        Me.lblCondSomma.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel1
        '
        Me.Panel1.BackgroundImage = CType(resources.GetObject("Panel1.BackgroundImage"), System.Drawing.Image)
        Me.Panel1.Controls.Add(Me.lblDueUno)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.lblQuattro)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.lblTreDue)
        Me.Panel1.Controls.Add(Me.lblTreUno)
        Me.Panel1.Controls.Add(Me.lblDueDue)
        Me.Panel1.Controls.Add(Me.lblTre)
        Me.Panel1.Controls.Add(Me.lblUnoDue)
        Me.Panel1.Controls.Add(Me.Label41)
        Me.Panel1.Controls.Add(Me.Label42)
        Me.Panel1.Controls.Add(Me.Label43)
        Me.Panel1.Controls.Add(Me.Label333)
        Me.Panel1.Controls.Add(Me.Label45)
        Me.Panel1.Controls.Add(Me.lblCinqueDue)
        Me.Panel1.Controls.Add(Me.lblCinqueUno)
        Me.Panel1.Controls.Add(Me.lblCinque)
        Me.Panel1.Controls.Add(Me.lblQuattroDue)
        Me.Panel1.Controls.Add(Me.lblQuattroUno)
        Me.Panel1.Controls.Add(Me.Label15)
        Me.Panel1.Controls.Add(Me.Label16)
        Me.Panel1.Controls.Add(Me.Label17)
        Me.Panel1.Controls.Add(Me.Label18)
        Me.Panel1.Controls.Add(Me.Label19)
        Me.Panel1.Location = New System.Drawing.Point(499, 40)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(220, 250)
        Me.Panel1.TabIndex = 80
        '
        'lblDueUno
        '
        Me.lblDueUno.AutoSize = True
        Me.lblDueUno.BackColor = System.Drawing.Color.Transparent
        Me.lblDueUno.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDueUno.Location = New System.Drawing.Point(181, 174)
        Me.lblDueUno.Name = "lblDueUno"
        Me.lblDueUno.Size = New System.Drawing.Size(16, 16)
        Me.lblDueUno.TabIndex = 103
        Me.lblDueUno.Text = "0"
        Me.lblDueUno.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label9.Location = New System.Drawing.Point(115, 172)
        Me.Label9.MaximumSize = New System.Drawing.Size(60, 23)
        Me.Label9.MinimumSize = New System.Drawing.Size(60, 23)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(60, 23)
        Me.Label9.TabIndex = 102
        Me.Label9.Text = "2+1"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblQuattro
        '
        Me.lblQuattro.AutoSize = True
        Me.lblQuattro.BackColor = System.Drawing.Color.Transparent
        Me.lblQuattro.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQuattro.Location = New System.Drawing.Point(73, 175)
        Me.lblQuattro.Name = "lblQuattro"
        Me.lblQuattro.Size = New System.Drawing.Size(16, 16)
        Me.lblQuattro.TabIndex = 101
        Me.lblQuattro.Text = "0"
        Me.lblQuattro.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label8.Location = New System.Drawing.Point(8, 171)
        Me.Label8.MaximumSize = New System.Drawing.Size(60, 23)
        Me.Label8.MinimumSize = New System.Drawing.Size(60, 23)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(60, 23)
        Me.Label8.TabIndex = 100
        Me.Label8.Text = "4"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTreDue
        '
        Me.lblTreDue.AutoSize = True
        Me.lblTreDue.BackColor = System.Drawing.Color.Transparent
        Me.lblTreDue.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTreDue.Location = New System.Drawing.Point(180, 44)
        Me.lblTreDue.Name = "lblTreDue"
        Me.lblTreDue.Size = New System.Drawing.Size(16, 16)
        Me.lblTreDue.TabIndex = 99
        Me.lblTreDue.Text = "0"
        Me.lblTreDue.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTreUno
        '
        Me.lblTreUno.AutoSize = True
        Me.lblTreUno.BackColor = System.Drawing.Color.Transparent
        Me.lblTreUno.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTreUno.Location = New System.Drawing.Point(180, 70)
        Me.lblTreUno.Name = "lblTreUno"
        Me.lblTreUno.Size = New System.Drawing.Size(16, 16)
        Me.lblTreUno.TabIndex = 98
        Me.lblTreUno.Text = "0"
        Me.lblTreUno.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblDueDue
        '
        Me.lblDueDue.AutoSize = True
        Me.lblDueDue.BackColor = System.Drawing.Color.Transparent
        Me.lblDueDue.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDueDue.Location = New System.Drawing.Point(180, 96)
        Me.lblDueDue.Name = "lblDueDue"
        Me.lblDueDue.Size = New System.Drawing.Size(16, 16)
        Me.lblDueDue.TabIndex = 97
        Me.lblDueDue.Text = "0"
        Me.lblDueDue.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTre
        '
        Me.lblTre.AutoSize = True
        Me.lblTre.BackColor = System.Drawing.Color.Transparent
        Me.lblTre.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTre.Location = New System.Drawing.Point(180, 122)
        Me.lblTre.Name = "lblTre"
        Me.lblTre.Size = New System.Drawing.Size(16, 16)
        Me.lblTre.TabIndex = 96
        Me.lblTre.Text = "0"
        Me.lblTre.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblUnoDue
        '
        Me.lblUnoDue.AutoSize = True
        Me.lblUnoDue.BackColor = System.Drawing.Color.Transparent
        Me.lblUnoDue.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUnoDue.Location = New System.Drawing.Point(180, 148)
        Me.lblUnoDue.Name = "lblUnoDue"
        Me.lblUnoDue.Size = New System.Drawing.Size(16, 16)
        Me.lblUnoDue.TabIndex = 95
        Me.lblUnoDue.Text = "0"
        Me.lblUnoDue.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.BackColor = System.Drawing.Color.Transparent
        Me.Label41.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label41.Location = New System.Drawing.Point(114, 145)
        Me.Label41.MaximumSize = New System.Drawing.Size(60, 23)
        Me.Label41.MinimumSize = New System.Drawing.Size(60, 23)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(60, 23)
        Me.Label41.TabIndex = 94
        Me.Label41.Text = "1+2"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.BackColor = System.Drawing.Color.Transparent
        Me.Label42.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label42.Location = New System.Drawing.Point(114, 119)
        Me.Label42.MaximumSize = New System.Drawing.Size(60, 23)
        Me.Label42.MinimumSize = New System.Drawing.Size(60, 23)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(60, 23)
        Me.Label42.TabIndex = 93
        Me.Label42.Text = "3"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.BackColor = System.Drawing.Color.Transparent
        Me.Label43.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label43.Location = New System.Drawing.Point(115, 93)
        Me.Label43.MaximumSize = New System.Drawing.Size(60, 23)
        Me.Label43.MinimumSize = New System.Drawing.Size(60, 23)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(60, 23)
        Me.Label43.TabIndex = 92
        Me.Label43.Text = "2+2"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label333
        '
        Me.Label333.AutoSize = True
        Me.Label333.BackColor = System.Drawing.Color.Transparent
        Me.Label333.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label333.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label333.Location = New System.Drawing.Point(115, 66)
        Me.Label333.MaximumSize = New System.Drawing.Size(60, 23)
        Me.Label333.MinimumSize = New System.Drawing.Size(60, 23)
        Me.Label333.Name = "Label333"
        Me.Label333.Size = New System.Drawing.Size(60, 23)
        Me.Label333.TabIndex = 91
        Me.Label333.Text = "3+1"
        Me.Label333.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.BackColor = System.Drawing.Color.Transparent
        Me.Label45.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label45.Location = New System.Drawing.Point(115, 41)
        Me.Label45.MaximumSize = New System.Drawing.Size(60, 23)
        Me.Label45.MinimumSize = New System.Drawing.Size(60, 23)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(60, 23)
        Me.Label45.TabIndex = 90
        Me.Label45.Text = "3+2"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblCinqueDue
        '
        Me.lblCinqueDue.AutoSize = True
        Me.lblCinqueDue.BackColor = System.Drawing.Color.Transparent
        Me.lblCinqueDue.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCinqueDue.Location = New System.Drawing.Point(73, 44)
        Me.lblCinqueDue.Name = "lblCinqueDue"
        Me.lblCinqueDue.Size = New System.Drawing.Size(16, 16)
        Me.lblCinqueDue.TabIndex = 89
        Me.lblCinqueDue.Text = "0"
        Me.lblCinqueDue.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblCinqueUno
        '
        Me.lblCinqueUno.AutoSize = True
        Me.lblCinqueUno.BackColor = System.Drawing.Color.Transparent
        Me.lblCinqueUno.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCinqueUno.Location = New System.Drawing.Point(73, 70)
        Me.lblCinqueUno.Name = "lblCinqueUno"
        Me.lblCinqueUno.Size = New System.Drawing.Size(16, 16)
        Me.lblCinqueUno.TabIndex = 88
        Me.lblCinqueUno.Text = "0"
        Me.lblCinqueUno.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblCinque
        '
        Me.lblCinque.AutoSize = True
        Me.lblCinque.BackColor = System.Drawing.Color.Transparent
        Me.lblCinque.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCinque.Location = New System.Drawing.Point(73, 96)
        Me.lblCinque.Name = "lblCinque"
        Me.lblCinque.Size = New System.Drawing.Size(16, 16)
        Me.lblCinque.TabIndex = 87
        Me.lblCinque.Text = "0"
        Me.lblCinque.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblQuattroDue
        '
        Me.lblQuattroDue.AutoSize = True
        Me.lblQuattroDue.BackColor = System.Drawing.Color.Transparent
        Me.lblQuattroDue.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQuattroDue.Location = New System.Drawing.Point(73, 122)
        Me.lblQuattroDue.Name = "lblQuattroDue"
        Me.lblQuattroDue.Size = New System.Drawing.Size(16, 16)
        Me.lblQuattroDue.TabIndex = 86
        Me.lblQuattroDue.Text = "0"
        Me.lblQuattroDue.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblQuattroUno
        '
        Me.lblQuattroUno.AutoSize = True
        Me.lblQuattroUno.BackColor = System.Drawing.Color.Transparent
        Me.lblQuattroUno.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQuattroUno.Location = New System.Drawing.Point(73, 148)
        Me.lblQuattroUno.Name = "lblQuattroUno"
        Me.lblQuattroUno.Size = New System.Drawing.Size(16, 16)
        Me.lblQuattroUno.TabIndex = 85
        Me.lblQuattroUno.Text = "0"
        Me.lblQuattroUno.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label15.Location = New System.Drawing.Point(8, 145)
        Me.Label15.MaximumSize = New System.Drawing.Size(60, 23)
        Me.Label15.MinimumSize = New System.Drawing.Size(60, 23)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(60, 23)
        Me.Label15.TabIndex = 84
        Me.Label15.Text = "4+1"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label16.Location = New System.Drawing.Point(8, 119)
        Me.Label16.MaximumSize = New System.Drawing.Size(60, 23)
        Me.Label16.MinimumSize = New System.Drawing.Size(60, 23)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(60, 23)
        Me.Label16.TabIndex = 83
        Me.Label16.Text = "4+2"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label17.Location = New System.Drawing.Point(8, 93)
        Me.Label17.MaximumSize = New System.Drawing.Size(60, 23)
        Me.Label17.MinimumSize = New System.Drawing.Size(60, 23)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(60, 23)
        Me.Label17.TabIndex = 82
        Me.Label17.Text = "5"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label18.Location = New System.Drawing.Point(8, 67)
        Me.Label18.MaximumSize = New System.Drawing.Size(60, 23)
        Me.Label18.MinimumSize = New System.Drawing.Size(60, 23)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(60, 23)
        Me.Label18.TabIndex = 81
        Me.Label18.Text = "5+1"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label19.Location = New System.Drawing.Point(8, 41)
        Me.Label19.MaximumSize = New System.Drawing.Size(60, 23)
        Me.Label19.MinimumSize = New System.Drawing.Size(60, 23)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(60, 23)
        Me.Label19.TabIndex = 80
        Me.Label19.Text = "5+2"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PanelMessage
        '
        Me.PanelMessage.BackColor = System.Drawing.Color.White
        Me.PanelMessage.BackgroundImage = CType(resources.GetObject("PanelMessage.BackgroundImage"), System.Drawing.Image)
        Me.PanelMessage.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelMessage.Controls.Add(Me.Panel2)
        Me.PanelMessage.Controls.Add(Me.LabelVincita)
        Me.PanelMessage.Controls.Add(Me.PictureBox1)
        Me.PanelMessage.Controls.Add(Me.LabelMessage)
        Me.PanelMessage.Location = New System.Drawing.Point(144, 125)
        Me.PanelMessage.Name = "PanelMessage"
        Me.PanelMessage.Size = New System.Drawing.Size(444, 153)
        Me.PanelMessage.TabIndex = 81
        Me.PanelMessage.Visible = False
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.SteelBlue
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(442, 21)
        Me.Panel2.TabIndex = 3
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(423, -1)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(17, 20)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "x"
        '
        'LabelVincita
        '
        Me.LabelVincita.BackColor = System.Drawing.Color.Transparent
        Me.LabelVincita.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelVincita.ForeColor = System.Drawing.Color.SteelBlue
        Me.LabelVincita.Location = New System.Drawing.Point(68, 108)
        Me.LabelVincita.Name = "LabelVincita"
        Me.LabelVincita.Size = New System.Drawing.Size(354, 28)
        Me.LabelVincita.TabIndex = 2
        Me.LabelVincita.Text = "Label1"
        Me.LabelVincita.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.BackgroundImage = CType(resources.GetObject("PictureBox1.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(2, 30)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(54, 52)
        Me.PictureBox1.TabIndex = 1
        Me.PictureBox1.TabStop = False
        '
        'LabelMessage
        '
        Me.LabelMessage.BackColor = System.Drawing.Color.Transparent
        Me.LabelMessage.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelMessage.ForeColor = System.Drawing.Color.DarkOrange
        Me.LabelMessage.Location = New System.Drawing.Point(68, 30)
        Me.LabelMessage.Name = "LabelMessage"
        Me.LabelMessage.Size = New System.Drawing.Size(354, 68)
        Me.LabelMessage.TabIndex = 0
        Me.LabelMessage.Text = "Label1"
        Me.LabelMessage.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCondCadenze
        '
        Me.lblCondCadenze.AutoSize = True
        Me.lblCondCadenze.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblCondCadenze.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCondCadenze.ForeColor = System.Drawing.Color.Gray
        Me.lblCondCadenze.Image = CType(resources.GetObject("lblCondCadenze.Image"), System.Drawing.Image)
        Me.lblCondCadenze.Location = New System.Drawing.Point(276, 144)
        Me.lblCondCadenze.MaximumSize = New System.Drawing.Size(180, 25)
        Me.lblCondCadenze.MinimumSize = New System.Drawing.Size(180, 25)
        Me.lblCondCadenze.Name = "lblCondCadenze"
        Me.lblCondCadenze.Size = New System.Drawing.Size(180, 25)
        Me.lblCondCadenze.TabIndex = 90
        Me.lblCondCadenze.Text = "Cadenze"
        Me.lblCondCadenze.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'formSpoglioColonne
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(728, 345)
        Me.Controls.Add(Me.PanelMessage)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.OK)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "formSpoglioColonne"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Spoglio colonne"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.PanelMessage.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Public WithEvents OK As System.Windows.Forms.Button
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Public WithEvents ButtonLast As System.Windows.Forms.Button
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Public WithEvents ButtonManual As System.Windows.Forms.Button
    Friend WithEvents TextBoxM7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxM6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxM5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxM4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxM3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxM2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxM1 As System.Windows.Forms.TextBox
    Friend WithEvents LabelConcorso As System.Windows.Forms.Label
    Public WithEvents ButtonCheckCondizioni As System.Windows.Forms.Button
    Friend WithEvents lblCondVertibili As System.Windows.Forms.Label
    Friend WithEvents lblCondComplementari As System.Windows.Forms.Label
    Friend WithEvents lblCondDecine As System.Windows.Forms.Label
    Friend WithEvents lblCondGemelli As System.Windows.Forms.Label
    Friend WithEvents lblCondParalleli As System.Windows.Forms.Label
    Friend WithEvents lblCondSimmetrie As System.Windows.Forms.Label
    Friend WithEvents lblCondConsecutivi As System.Windows.Forms.Label
    Friend WithEvents lblCondPari As System.Windows.Forms.Label
    Friend WithEvents lblCondSomma As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents lblDueUno As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents lblQuattro As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents lblTreDue As System.Windows.Forms.Label
    Friend WithEvents lblTreUno As System.Windows.Forms.Label
    Friend WithEvents lblDueDue As System.Windows.Forms.Label
    Friend WithEvents lblTre As System.Windows.Forms.Label
    Friend WithEvents lblUnoDue As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label333 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents lblCinqueDue As System.Windows.Forms.Label
    Friend WithEvents lblCinqueUno As System.Windows.Forms.Label
    Friend WithEvents lblCinque As System.Windows.Forms.Label
    Friend WithEvents lblQuattroDue As System.Windows.Forms.Label
    Friend WithEvents lblQuattroUno As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents PanelMessage As System.Windows.Forms.Panel
    Friend WithEvents LabelMessage As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents LabelVincita As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblCondCadenze As System.Windows.Forms.Label
End Class
