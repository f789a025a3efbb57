<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class formAggiungiEuronumeri
    Inherits Eurojackpot_3000.formMaster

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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(formAggiungiEuronumeri))
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.NumeriCasuali = New System.Windows.Forms.TabPage()
        Me.DataGridViewNC = New System.Windows.Forms.DataGridView()
        Me.c1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NumeriFrequenti = New System.Windows.Forms.TabPage()
        Me.DataGridViewNF = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NumeriRitardatari = New System.Windows.Forms.TabPage()
        Me.DataGridViewNR = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NumeriProbabili = New System.Windows.Forms.TabPage()
        Me.DataGridViewNP = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.Ok = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TabControl1.SuspendLayout()
        Me.NumeriCasuali.SuspendLayout()
        CType(Me.DataGridViewNC, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NumeriFrequenti.SuspendLayout()
        CType(Me.DataGridViewNF, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NumeriRitardatari.SuspendLayout()
        CType(Me.DataGridViewNR, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NumeriProbabili.SuspendLayout()
        CType(Me.DataGridViewNP, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.NumeriCasuali)
        Me.TabControl1.Controls.Add(Me.NumeriFrequenti)
        Me.TabControl1.Controls.Add(Me.NumeriRitardatari)
        Me.TabControl1.Controls.Add(Me.NumeriProbabili)
        Me.TabControl1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl1.ItemSize = New System.Drawing.Size(46, 25)
        Me.TabControl1.Location = New System.Drawing.Point(12, 56)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(330, 160)
        Me.TabControl1.TabIndex = 0
        '
        'NumeriCasuali
        '
        Me.NumeriCasuali.Controls.Add(Me.DataGridViewNC)
        Me.NumeriCasuali.Location = New System.Drawing.Point(4, 29)
        Me.NumeriCasuali.Name = "NumeriCasuali"
        Me.NumeriCasuali.Padding = New System.Windows.Forms.Padding(3)
        Me.NumeriCasuali.Size = New System.Drawing.Size(322, 127)
        Me.NumeriCasuali.TabIndex = 0
        Me.NumeriCasuali.Text = "Casuali"
        Me.NumeriCasuali.UseVisualStyleBackColor = True
        '
        'DataGridViewNC
        '
        Me.DataGridViewNC.AllowUserToResizeColumns = False
        Me.DataGridViewNC.AllowUserToResizeRows = False
        Me.DataGridViewNC.BackgroundColor = System.Drawing.Color.White
        Me.DataGridViewNC.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewNC.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridViewNC.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewNC.ColumnHeadersVisible = False
        Me.DataGridViewNC.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.c1, Me.c2, Me.c3, Me.c4})
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewNC.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridViewNC.Location = New System.Drawing.Point(61, 13)
        Me.DataGridViewNC.Name = "DataGridViewNC"
        Me.DataGridViewNC.ReadOnly = True
        Me.DataGridViewNC.RowHeadersVisible = False
        Me.DataGridViewNC.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridViewNC.Size = New System.Drawing.Size(200, 100)
        Me.DataGridViewNC.TabIndex = 2
        '
        'c1
        '
        Me.c1.HeaderText = ""
        Me.c1.Name = "c1"
        Me.c1.ReadOnly = True
        Me.c1.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.c1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.c1.Width = 50
        '
        'c2
        '
        Me.c2.HeaderText = ""
        Me.c2.Name = "c2"
        Me.c2.ReadOnly = True
        Me.c2.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.c2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.c2.Width = 50
        '
        'c3
        '
        Me.c3.HeaderText = ""
        Me.c3.Name = "c3"
        Me.c3.ReadOnly = True
        Me.c3.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.c3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.c3.Width = 50
        '
        'c4
        '
        Me.c4.HeaderText = ""
        Me.c4.Name = "c4"
        Me.c4.ReadOnly = True
        Me.c4.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.c4.Width = 50
        '
        'NumeriFrequenti
        '
        Me.NumeriFrequenti.Controls.Add(Me.DataGridViewNF)
        Me.NumeriFrequenti.Location = New System.Drawing.Point(4, 29)
        Me.NumeriFrequenti.Name = "NumeriFrequenti"
        Me.NumeriFrequenti.Padding = New System.Windows.Forms.Padding(3)
        Me.NumeriFrequenti.Size = New System.Drawing.Size(322, 127)
        Me.NumeriFrequenti.TabIndex = 1
        Me.NumeriFrequenti.Text = "Frequenti"
        Me.NumeriFrequenti.UseVisualStyleBackColor = True
        '
        'DataGridViewNF
        '
        Me.DataGridViewNF.AllowUserToResizeColumns = False
        Me.DataGridViewNF.AllowUserToResizeRows = False
        Me.DataGridViewNF.BackgroundColor = System.Drawing.Color.White
        Me.DataGridViewNF.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewNF.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridViewNF.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewNF.ColumnHeadersVisible = False
        Me.DataGridViewNF.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4})
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewNF.DefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridViewNF.Location = New System.Drawing.Point(61, 13)
        Me.DataGridViewNF.Name = "DataGridViewNF"
        Me.DataGridViewNF.ReadOnly = True
        Me.DataGridViewNF.RowHeadersVisible = False
        Me.DataGridViewNF.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridViewNF.Size = New System.Drawing.Size(200, 100)
        Me.DataGridViewNF.TabIndex = 3
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.HeaderText = ""
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn1.Width = 50
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.HeaderText = ""
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn2.Width = 50
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.HeaderText = ""
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn3.Width = 50
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.HeaderText = ""
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Width = 50
        '
        'NumeriRitardatari
        '
        Me.NumeriRitardatari.Controls.Add(Me.DataGridViewNR)
        Me.NumeriRitardatari.Location = New System.Drawing.Point(4, 29)
        Me.NumeriRitardatari.Name = "NumeriRitardatari"
        Me.NumeriRitardatari.Size = New System.Drawing.Size(322, 127)
        Me.NumeriRitardatari.TabIndex = 2
        Me.NumeriRitardatari.Text = "Ritardatari"
        Me.NumeriRitardatari.UseVisualStyleBackColor = True
        '
        'DataGridViewNR
        '
        Me.DataGridViewNR.AllowUserToResizeColumns = False
        Me.DataGridViewNR.AllowUserToResizeRows = False
        Me.DataGridViewNR.BackgroundColor = System.Drawing.Color.White
        Me.DataGridViewNR.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewNR.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridViewNR.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewNR.ColumnHeadersVisible = False
        Me.DataGridViewNR.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13})
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewNR.DefaultCellStyle = DataGridViewCellStyle6
        Me.DataGridViewNR.Location = New System.Drawing.Point(61, 13)
        Me.DataGridViewNR.Name = "DataGridViewNR"
        Me.DataGridViewNR.ReadOnly = True
        Me.DataGridViewNR.RowHeadersVisible = False
        Me.DataGridViewNR.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridViewNR.Size = New System.Drawing.Size(200, 100)
        Me.DataGridViewNR.TabIndex = 4
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.HeaderText = ""
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        Me.DataGridViewTextBoxColumn10.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn10.Width = 50
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.HeaderText = ""
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        Me.DataGridViewTextBoxColumn11.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn11.Width = 50
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.HeaderText = ""
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        Me.DataGridViewTextBoxColumn12.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn12.Width = 50
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.HeaderText = ""
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.ReadOnly = True
        Me.DataGridViewTextBoxColumn13.Width = 50
        '
        'NumeriProbabili
        '
        Me.NumeriProbabili.Controls.Add(Me.DataGridViewNP)
        Me.NumeriProbabili.Location = New System.Drawing.Point(4, 29)
        Me.NumeriProbabili.Name = "NumeriProbabili"
        Me.NumeriProbabili.Size = New System.Drawing.Size(322, 127)
        Me.NumeriProbabili.TabIndex = 3
        Me.NumeriProbabili.Text = "Probabili"
        Me.NumeriProbabili.UseVisualStyleBackColor = True
        '
        'DataGridViewNP
        '
        Me.DataGridViewNP.AllowUserToResizeColumns = False
        Me.DataGridViewNP.AllowUserToResizeRows = False
        Me.DataGridViewNP.BackgroundColor = System.Drawing.Color.White
        Me.DataGridViewNP.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewNP.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle7
        Me.DataGridViewNP.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewNP.ColumnHeadersVisible = False
        Me.DataGridViewNP.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn22})
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle8.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewNP.DefaultCellStyle = DataGridViewCellStyle8
        Me.DataGridViewNP.Location = New System.Drawing.Point(61, 13)
        Me.DataGridViewNP.Name = "DataGridViewNP"
        Me.DataGridViewNP.ReadOnly = True
        Me.DataGridViewNP.RowHeadersVisible = False
        Me.DataGridViewNP.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridViewNP.Size = New System.Drawing.Size(200, 100)
        Me.DataGridViewNP.TabIndex = 5
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.HeaderText = ""
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        Me.DataGridViewTextBoxColumn19.ReadOnly = True
        Me.DataGridViewTextBoxColumn19.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn19.Width = 50
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.HeaderText = ""
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        Me.DataGridViewTextBoxColumn20.ReadOnly = True
        Me.DataGridViewTextBoxColumn20.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn20.Width = 50
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.HeaderText = ""
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        Me.DataGridViewTextBoxColumn21.ReadOnly = True
        Me.DataGridViewTextBoxColumn21.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn21.Width = 50
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.HeaderText = ""
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        Me.DataGridViewTextBoxColumn22.ReadOnly = True
        Me.DataGridViewTextBoxColumn22.Width = 50
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox1.ForeColor = System.Drawing.Color.SteelBlue
        Me.CheckBox1.Location = New System.Drawing.Point(12, 224)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(242, 17)
        Me.CheckBox1.TabIndex = 1
        Me.CheckBox1.Text = "Mantieni gli euronumeri già selezionati"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'Ok
        '
        Me.Ok.BackColor = System.Drawing.Color.Transparent
        Me.Ok.Cursor = System.Windows.Forms.Cursors.Default
        Me.Ok.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Ok.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ok.ForeColor = System.Drawing.Color.SteelBlue
        Me.Ok.Location = New System.Drawing.Point(270, 224)
        Me.Ok.Name = "Ok"
        Me.Ok.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Ok.Size = New System.Drawing.Size(70, 25)
        Me.Ok.TabIndex = 21
        Me.Ok.Text = "Ok"
        Me.Ok.UseVisualStyleBackColor = False
        '
        'Panel1
        '
        Me.Panel1.BackgroundImage = CType(resources.GetObject("Panel1.BackgroundImage"), System.Drawing.Image)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Location = New System.Drawing.Point(11, 10)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(330, 40)
        Me.Panel1.TabIndex = 22
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label1.Location = New System.Drawing.Point(89, 10)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(153, 17)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Aggiungi euronumeri"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'formAggiungiEuronumeri
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(350, 258)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Ok)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.TabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "formAggiungiEuronumeri"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Aggiungi euronumeri"
        Me.TabControl1.ResumeLayout(False)
        Me.NumeriCasuali.ResumeLayout(False)
        CType(Me.DataGridViewNC, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NumeriFrequenti.ResumeLayout(False)
        CType(Me.DataGridViewNF, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NumeriRitardatari.ResumeLayout(False)
        CType(Me.DataGridViewNR, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NumeriProbabili.ResumeLayout(False)
        CType(Me.DataGridViewNP, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents NumeriCasuali As System.Windows.Forms.TabPage
    Friend WithEvents NumeriFrequenti As System.Windows.Forms.TabPage
    Friend WithEvents NumeriRitardatari As System.Windows.Forms.TabPage
    Friend WithEvents NumeriProbabili As System.Windows.Forms.TabPage
    Friend WithEvents DataGridViewNC As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewNF As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewNR As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewNP As System.Windows.Forms.DataGridView
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Public WithEvents Ok As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents c1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn21 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn22 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
