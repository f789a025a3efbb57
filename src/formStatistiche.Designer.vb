<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class formStatistiche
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
        Dim ChartArea1 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim Legend1 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(formStatistiche))
        Dim Series1 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Title1 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title()
        Me.Chart1 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.LabelStat = New System.Windows.Forms.Label()
        Me.OK = New System.Windows.Forms.Button()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.DataGridViewFreqRit = New System.Windows.Forms.DataGridView()
        Me.c1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TabPageRitardo = New System.Windows.Forms.TabPage()
        Me.TabPageFrequenti = New System.Windows.Forms.TabPage()
        Me.TabPageVertibili = New System.Windows.Forms.TabPage()
        Me.TabPageComplementari = New System.Windows.Forms.TabPage()
        Me.TabPageDecine = New System.Windows.Forms.TabPage()
        Me.TabPageGemelli = New System.Windows.Forms.TabPage()
        Me.TabPageParalleli = New System.Windows.Forms.TabPage()
        Me.TabPageSimmetrie = New System.Windows.Forms.TabPage()
        Me.TabPageConsecutivi = New System.Windows.Forms.TabPage()
        Me.TabPagePari = New System.Windows.Forms.TabPage()
        Me.TabPageSomma = New System.Windows.Forms.TabPage()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPageCadenze = New System.Windows.Forms.TabPage()
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.DataGridViewFreqRit, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Chart1
        '
        Me.Chart1.BackGradientStyle = System.Windows.Forms.DataVisualization.Charting.GradientStyle.TopBottom
        Me.Chart1.BackSecondaryColor = System.Drawing.Color.SteelBlue
        Me.Chart1.BorderlineColor = System.Drawing.Color.Empty
        ChartArea1.BackColor = System.Drawing.Color.Transparent
        ChartArea1.Name = "ChartArea1"
        Me.Chart1.ChartAreas.Add(ChartArea1)
        Legend1.BackColor = System.Drawing.Color.Transparent
        Legend1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Legend1.ForeColor = System.Drawing.Color.SteelBlue
        Legend1.IsTextAutoFit = False
        Legend1.Name = "Legend1"
        Me.Chart1.Legends.Add(Legend1)
        Me.Chart1.Location = New System.Drawing.Point(12, 88)
        Me.Chart1.Margin = New System.Windows.Forms.Padding(0)
        Me.Chart1.Name = "Chart1"
        Me.Chart1.Palette = System.Windows.Forms.DataVisualization.Charting.ChartColorPalette.EarthTones
        Series1.ChartArea = "ChartArea1"
        Series1.CustomProperties = "DrawingStyle=Cylinder"
        Series1.IsVisibleInLegend = False
        Series1.LabelForeColor = System.Drawing.Color.SteelBlue
        Series1.Legend = "Legend1"
        Series1.Name = "Series1"
        Series1.ShadowColor = System.Drawing.Color.Gray
        Me.Chart1.Series.Add(Series1)
        Me.Chart1.Size = New System.Drawing.Size(770, 292)
        Me.Chart1.TabIndex = 6
        Me.Chart1.Text = "Chart1"
        Title1.Name = "Title1"
        Me.Chart1.Titles.Add(Title1)
        '
        'LabelStat
        '
        Me.LabelStat.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.LabelStat.AutoSize = True
        Me.LabelStat.ForeColor = System.Drawing.Color.SteelBlue
        Me.LabelStat.Location = New System.Drawing.Point(8, 394)
        Me.LabelStat.Name = "LabelStat"
        Me.LabelStat.Size = New System.Drawing.Size(39, 13)
        Me.LabelStat.TabIndex = 7
        Me.LabelStat.Text = "Label1"
        Me.LabelStat.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'OK
        '
        Me.OK.BackColor = System.Drawing.Color.Transparent
        Me.OK.Cursor = System.Windows.Forms.Cursors.Default
        Me.OK.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.OK.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OK.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OK.ForeColor = System.Drawing.Color.SteelBlue
        Me.OK.Location = New System.Drawing.Point(713, 389)
        Me.OK.Name = "OK"
        Me.OK.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OK.Size = New System.Drawing.Size(70, 25)
        Me.OK.TabIndex = 17
        Me.OK.Text = "Ok"
        Me.OK.UseVisualStyleBackColor = False
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Transparent
        Me.Panel2.BackgroundImage = CType(resources.GetObject("Panel2.BackgroundImage"), System.Drawing.Image)
        Me.Panel2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Location = New System.Drawing.Point(11, 10)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(770, 40)
        Me.Panel2.TabIndex = 30
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label1.Location = New System.Drawing.Point(310, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(80, 17)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Statistiche"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DataGridViewFreqRit
        '
        Me.DataGridViewFreqRit.AllowUserToAddRows = False
        Me.DataGridViewFreqRit.AllowUserToResizeColumns = False
        Me.DataGridViewFreqRit.AllowUserToResizeRows = False
        Me.DataGridViewFreqRit.BackgroundColor = System.Drawing.Color.White
        Me.DataGridViewFreqRit.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DataGridViewFreqRit.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewFreqRit.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridViewFreqRit.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewFreqRit.ColumnHeadersVisible = False
        Me.DataGridViewFreqRit.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.c1, Me.c2, Me.c3, Me.c4, Me.c5, Me.c6, Me.c7, Me.c8, Me.c9, Me.c10})
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewFreqRit.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridViewFreqRit.Enabled = False
        Me.DataGridViewFreqRit.Location = New System.Drawing.Point(79, 97)
        Me.DataGridViewFreqRit.Name = "DataGridViewFreqRit"
        Me.DataGridViewFreqRit.ReadOnly = True
        Me.DataGridViewFreqRit.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridViewFreqRit.RowHeadersVisible = False
        Me.DataGridViewFreqRit.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridViewFreqRit.Size = New System.Drawing.Size(616, 276)
        Me.DataGridViewFreqRit.TabIndex = 35
        '
        'c1
        '
        Me.c1.HeaderText = ""
        Me.c1.Name = "c1"
        Me.c1.ReadOnly = True
        Me.c1.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.c1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.c1.Width = 40
        '
        'c2
        '
        Me.c2.HeaderText = ""
        Me.c2.Name = "c2"
        Me.c2.ReadOnly = True
        Me.c2.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.c2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.c2.Width = 40
        '
        'c3
        '
        Me.c3.HeaderText = ""
        Me.c3.Name = "c3"
        Me.c3.ReadOnly = True
        Me.c3.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.c3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.c3.Width = 40
        '
        'c4
        '
        Me.c4.HeaderText = ""
        Me.c4.Name = "c4"
        Me.c4.ReadOnly = True
        Me.c4.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.c4.Width = 40
        '
        'c5
        '
        Me.c5.HeaderText = ""
        Me.c5.Name = "c5"
        Me.c5.ReadOnly = True
        Me.c5.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.c5.Width = 40
        '
        'c6
        '
        Me.c6.HeaderText = ""
        Me.c6.Name = "c6"
        Me.c6.ReadOnly = True
        Me.c6.Width = 40
        '
        'c7
        '
        Me.c7.HeaderText = ""
        Me.c7.Name = "c7"
        Me.c7.ReadOnly = True
        Me.c7.Width = 40
        '
        'c8
        '
        Me.c8.HeaderText = ""
        Me.c8.Name = "c8"
        Me.c8.ReadOnly = True
        Me.c8.Width = 40
        '
        'c9
        '
        Me.c9.HeaderText = ""
        Me.c9.Name = "c9"
        Me.c9.ReadOnly = True
        Me.c9.Width = 40
        '
        'c10
        '
        Me.c10.HeaderText = ""
        Me.c10.Name = "c10"
        Me.c10.ReadOnly = True
        Me.c10.Width = 40
        '
        'TabPageRitardo
        '
        Me.TabPageRitardo.Location = New System.Drawing.Point(4, 29)
        Me.TabPageRitardo.Name = "TabPageRitardo"
        Me.TabPageRitardo.Size = New System.Drawing.Size(766, 289)
        Me.TabPageRitardo.TabIndex = 10
        Me.TabPageRitardo.Tag = "Ritardo"
        Me.TabPageRitardo.Text = "Ritardatari"
        Me.TabPageRitardo.UseVisualStyleBackColor = True
        '
        'TabPageFrequenti
        '
        Me.TabPageFrequenti.BackColor = System.Drawing.Color.SteelBlue
        Me.TabPageFrequenti.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.TabPageFrequenti.Location = New System.Drawing.Point(4, 29)
        Me.TabPageFrequenti.Margin = New System.Windows.Forms.Padding(0)
        Me.TabPageFrequenti.Name = "TabPageFrequenti"
        Me.TabPageFrequenti.Size = New System.Drawing.Size(766, 289)
        Me.TabPageFrequenti.TabIndex = 9
        Me.TabPageFrequenti.Tag = "Frequenti"
        Me.TabPageFrequenti.Text = "Frequenti"
        Me.TabPageFrequenti.UseVisualStyleBackColor = True
        '
        'TabPageVertibili
        '
        Me.TabPageVertibili.Location = New System.Drawing.Point(4, 29)
        Me.TabPageVertibili.Name = "TabPageVertibili"
        Me.TabPageVertibili.Size = New System.Drawing.Size(766, 289)
        Me.TabPageVertibili.TabIndex = 8
        Me.TabPageVertibili.Tag = "Vertibili"
        Me.TabPageVertibili.Text = "Vertibili"
        Me.TabPageVertibili.UseVisualStyleBackColor = True
        '
        'TabPageComplementari
        '
        Me.TabPageComplementari.Location = New System.Drawing.Point(4, 29)
        Me.TabPageComplementari.Name = "TabPageComplementari"
        Me.TabPageComplementari.Size = New System.Drawing.Size(766, 289)
        Me.TabPageComplementari.TabIndex = 7
        Me.TabPageComplementari.Tag = "Complementari"
        Me.TabPageComplementari.Text = "Complementari"
        Me.TabPageComplementari.UseVisualStyleBackColor = True
        '
        'TabPageDecine
        '
        Me.TabPageDecine.BackColor = System.Drawing.Color.FromArgb(CType(CType(195, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.TabPageDecine.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TabPageDecine.ForeColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.TabPageDecine.Location = New System.Drawing.Point(4, 29)
        Me.TabPageDecine.Name = "TabPageDecine"
        Me.TabPageDecine.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageDecine.Size = New System.Drawing.Size(766, 289)
        Me.TabPageDecine.TabIndex = 6
        Me.TabPageDecine.Tag = "Decine"
        Me.TabPageDecine.Text = "Decine"
        Me.TabPageDecine.UseVisualStyleBackColor = True
        '
        'TabPageGemelli
        '
        Me.TabPageGemelli.BackColor = System.Drawing.Color.FromArgb(CType(CType(195, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.TabPageGemelli.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TabPageGemelli.ForeColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.TabPageGemelli.Location = New System.Drawing.Point(4, 29)
        Me.TabPageGemelli.Name = "TabPageGemelli"
        Me.TabPageGemelli.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageGemelli.Size = New System.Drawing.Size(766, 289)
        Me.TabPageGemelli.TabIndex = 5
        Me.TabPageGemelli.Tag = "Gemelli"
        Me.TabPageGemelli.Text = "Gemelli"
        Me.TabPageGemelli.UseVisualStyleBackColor = True
        '
        'TabPageParalleli
        '
        Me.TabPageParalleli.BackColor = System.Drawing.Color.FromArgb(CType(CType(195, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.TabPageParalleli.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TabPageParalleli.ForeColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.TabPageParalleli.Location = New System.Drawing.Point(4, 29)
        Me.TabPageParalleli.Name = "TabPageParalleli"
        Me.TabPageParalleli.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageParalleli.Size = New System.Drawing.Size(766, 289)
        Me.TabPageParalleli.TabIndex = 3
        Me.TabPageParalleli.Tag = "Paralleli"
        Me.TabPageParalleli.Text = "Paralleli"
        Me.TabPageParalleli.UseVisualStyleBackColor = True
        '
        'TabPageSimmetrie
        '
        Me.TabPageSimmetrie.BackColor = System.Drawing.Color.FromArgb(CType(CType(195, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.TabPageSimmetrie.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TabPageSimmetrie.ForeColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.TabPageSimmetrie.Location = New System.Drawing.Point(4, 29)
        Me.TabPageSimmetrie.Name = "TabPageSimmetrie"
        Me.TabPageSimmetrie.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageSimmetrie.Size = New System.Drawing.Size(766, 289)
        Me.TabPageSimmetrie.TabIndex = 4
        Me.TabPageSimmetrie.Tag = "Simmetrie"
        Me.TabPageSimmetrie.Text = "Simmetrie"
        Me.TabPageSimmetrie.UseVisualStyleBackColor = True
        '
        'TabPageConsecutivi
        '
        Me.TabPageConsecutivi.BackColor = System.Drawing.Color.FromArgb(CType(CType(195, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.TabPageConsecutivi.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TabPageConsecutivi.ForeColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.TabPageConsecutivi.Location = New System.Drawing.Point(4, 29)
        Me.TabPageConsecutivi.Name = "TabPageConsecutivi"
        Me.TabPageConsecutivi.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageConsecutivi.Size = New System.Drawing.Size(766, 289)
        Me.TabPageConsecutivi.TabIndex = 2
        Me.TabPageConsecutivi.Tag = "Consecutivi"
        Me.TabPageConsecutivi.Text = "Consecutivi"
        Me.TabPageConsecutivi.UseVisualStyleBackColor = True
        '
        'TabPagePari
        '
        Me.TabPagePari.BackColor = System.Drawing.Color.FromArgb(CType(CType(195, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.TabPagePari.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TabPagePari.ForeColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.TabPagePari.Location = New System.Drawing.Point(4, 29)
        Me.TabPagePari.Name = "TabPagePari"
        Me.TabPagePari.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPagePari.Size = New System.Drawing.Size(766, 289)
        Me.TabPagePari.TabIndex = 1
        Me.TabPagePari.Tag = "Pari"
        Me.TabPagePari.Text = "Pari"
        Me.TabPagePari.UseVisualStyleBackColor = True
        '
        'TabPageSomma
        '
        Me.TabPageSomma.BackColor = System.Drawing.Color.FromArgb(CType(CType(195, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.TabPageSomma.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.TabPageSomma.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPageSomma.ForeColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.TabPageSomma.Location = New System.Drawing.Point(4, 29)
        Me.TabPageSomma.Name = "TabPageSomma"
        Me.TabPageSomma.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageSomma.Size = New System.Drawing.Size(766, 289)
        Me.TabPageSomma.TabIndex = 0
        Me.TabPageSomma.Tag = "Somma"
        Me.TabPageSomma.Text = "Somma"
        Me.TabPageSomma.UseVisualStyleBackColor = True
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPageSomma)
        Me.TabControl1.Controls.Add(Me.TabPagePari)
        Me.TabControl1.Controls.Add(Me.TabPageConsecutivi)
        Me.TabControl1.Controls.Add(Me.TabPageSimmetrie)
        Me.TabControl1.Controls.Add(Me.TabPageParalleli)
        Me.TabControl1.Controls.Add(Me.TabPageGemelli)
        Me.TabControl1.Controls.Add(Me.TabPageDecine)
        Me.TabControl1.Controls.Add(Me.TabPageComplementari)
        Me.TabControl1.Controls.Add(Me.TabPageVertibili)
        Me.TabControl1.Controls.Add(Me.TabPageCadenze)
        Me.TabControl1.Controls.Add(Me.TabPageFrequenti)
        Me.TabControl1.Controls.Add(Me.TabPageRitardo)
        Me.TabControl1.DrawMode = System.Windows.Forms.TabDrawMode.OwnerDrawFixed
        Me.TabControl1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl1.ItemSize = New System.Drawing.Size(47, 25)
        Me.TabControl1.Location = New System.Drawing.Point(11, 60)
        Me.TabControl1.Margin = New System.Windows.Forms.Padding(0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(774, 322)
        Me.TabControl1.TabIndex = 2
        '
        'TabPageCadenze
        '
        Me.TabPageCadenze.Location = New System.Drawing.Point(4, 29)
        Me.TabPageCadenze.Name = "TabPageCadenze"
        Me.TabPageCadenze.Size = New System.Drawing.Size(766, 289)
        Me.TabPageCadenze.TabIndex = 11
        Me.TabPageCadenze.Tag = "Cadenze"
        Me.TabPageCadenze.Text = "Cadenze"
        Me.TabPageCadenze.UseVisualStyleBackColor = True
        '
        'formStatistiche
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.CancelButton = Me.OK
        Me.ClientSize = New System.Drawing.Size(796, 421)
        Me.Controls.Add(Me.DataGridViewFreqRit)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.OK)
        Me.Controls.Add(Me.LabelStat)
        Me.Controls.Add(Me.Chart1)
        Me.Controls.Add(Me.TabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "formStatistiche"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Statistiche"
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.DataGridViewFreqRit, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LabelStat As System.Windows.Forms.Label
    Public WithEvents OK As System.Windows.Forms.Button
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents DataGridViewFreqRit As System.Windows.Forms.DataGridView
    Friend WithEvents c1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Private WithEvents Chart1 As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents TabPageRitardo As System.Windows.Forms.TabPage
    Friend WithEvents TabPageFrequenti As System.Windows.Forms.TabPage
    Friend WithEvents TabPageVertibili As System.Windows.Forms.TabPage
    Friend WithEvents TabPageComplementari As System.Windows.Forms.TabPage
    Friend WithEvents TabPageDecine As System.Windows.Forms.TabPage
    Friend WithEvents TabPageGemelli As System.Windows.Forms.TabPage
    Friend WithEvents TabPageParalleli As System.Windows.Forms.TabPage
    Friend WithEvents TabPageSimmetrie As System.Windows.Forms.TabPage
    Friend WithEvents TabPageConsecutivi As System.Windows.Forms.TabPage
    Friend WithEvents TabPagePari As System.Windows.Forms.TabPage
    Friend WithEvents TabPageSomma As System.Windows.Forms.TabPage
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPageCadenze As System.Windows.Forms.TabPage
End Class
