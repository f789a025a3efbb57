<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class formColonneVincenti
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Concorso = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Data = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Numeri = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Euronumeri = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Somma = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Pari = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Consecutivi = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Simmetrie = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Paralleli = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Gemelli = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.InterruzioniPD = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Complementari = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Vertibili = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Cadenze = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OK = New System.Windows.Forms.Button()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AllowUserToResizeColumns = False
        Me.DataGridView1.AllowUserToResizeRows = False
        Me.DataGridView1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.White
        Me.DataGridView1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DataGridView1.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.SteelBlue
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.DarkGray
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridView1.ColumnHeadersHeight = 30
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Concorso, Me.Data, Me.Numeri, Me.Euronumeri, Me.Somma, Me.Pari, Me.Consecutivi, Me.Simmetrie, Me.Paralleli, Me.Gemelli, Me.InterruzioniPD, Me.Complementari, Me.Vertibili, Me.Cadenze})
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView1.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridView1.EnableHeadersVisualStyles = False
        Me.DataGridView1.GridColor = System.Drawing.Color.DarkGray
        Me.DataGridView1.Location = New System.Drawing.Point(12, 12)
        Me.DataGridView1.MultiSelect = False
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        Me.DataGridView1.RowHeadersVisible = False
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridView1.RowsDefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridView1.Size = New System.Drawing.Size(710, 426)
        Me.DataGridView1.TabIndex = 0
        '
        'Concorso
        '
        Me.Concorso.HeaderText = "Concorso"
        Me.Concorso.Name = "Concorso"
        Me.Concorso.ReadOnly = True
        Me.Concorso.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Data
        '
        Me.Data.HeaderText = "Data"
        Me.Data.Name = "Data"
        Me.Data.ReadOnly = True
        Me.Data.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Data.Width = 95
        '
        'Numeri
        '
        Me.Numeri.HeaderText = "Numeri"
        Me.Numeri.Name = "Numeri"
        Me.Numeri.ReadOnly = True
        Me.Numeri.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Numeri.Width = 160
        '
        'Euronumeri
        '
        Me.Euronumeri.HeaderText = "Euronumeri"
        Me.Euronumeri.Name = "Euronumeri"
        Me.Euronumeri.ReadOnly = True
        Me.Euronumeri.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Somma
        '
        Me.Somma.HeaderText = "Somma"
        Me.Somma.Name = "Somma"
        Me.Somma.ReadOnly = True
        Me.Somma.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Somma.Width = 60
        '
        'Pari
        '
        Me.Pari.HeaderText = "Pari"
        Me.Pari.Name = "Pari"
        Me.Pari.ReadOnly = True
        Me.Pari.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Pari.Width = 60
        '
        'Consecutivi
        '
        Me.Consecutivi.HeaderText = "Consecutivi"
        Me.Consecutivi.Name = "Consecutivi"
        Me.Consecutivi.ReadOnly = True
        Me.Consecutivi.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Consecutivi.Width = 90
        '
        'Simmetrie
        '
        Me.Simmetrie.HeaderText = "Simmetrie"
        Me.Simmetrie.Name = "Simmetrie"
        Me.Simmetrie.ReadOnly = True
        Me.Simmetrie.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Simmetrie.Width = 85
        '
        'Paralleli
        '
        Me.Paralleli.HeaderText = "Paralleli"
        Me.Paralleli.Name = "Paralleli"
        Me.Paralleli.ReadOnly = True
        Me.Paralleli.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Paralleli.Width = 70
        '
        'Gemelli
        '
        Me.Gemelli.HeaderText = "Gemelli"
        Me.Gemelli.Name = "Gemelli"
        Me.Gemelli.ReadOnly = True
        Me.Gemelli.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Gemelli.Width = 70
        '
        'InterruzioniPD
        '
        Me.InterruzioniPD.HeaderText = "Decine"
        Me.InterruzioniPD.Name = "InterruzioniPD"
        Me.InterruzioniPD.ReadOnly = True
        Me.InterruzioniPD.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.InterruzioniPD.Width = 80
        '
        'Complementari
        '
        Me.Complementari.HeaderText = "Complementari"
        Me.Complementari.Name = "Complementari"
        Me.Complementari.ReadOnly = True
        Me.Complementari.Width = 120
        '
        'Vertibili
        '
        Me.Vertibili.HeaderText = "Vertibili"
        Me.Vertibili.Name = "Vertibili"
        Me.Vertibili.ReadOnly = True
        Me.Vertibili.Width = 70
        '
        'Cadenze
        '
        Me.Cadenze.HeaderText = "Cadenze"
        Me.Cadenze.Name = "Cadenze"
        Me.Cadenze.ReadOnly = True
        Me.Cadenze.Width = 70
        '
        'OK
        '
        Me.OK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.OK.BackColor = System.Drawing.Color.Transparent
        Me.OK.Cursor = System.Windows.Forms.Cursors.Default
        Me.OK.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OK.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OK.ForeColor = System.Drawing.Color.SteelBlue
        Me.OK.Location = New System.Drawing.Point(652, 449)
        Me.OK.Name = "OK"
        Me.OK.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OK.Size = New System.Drawing.Size(70, 25)
        Me.OK.TabIndex = 37
        Me.OK.Text = "Ok"
        Me.OK.UseVisualStyleBackColor = False
        '
        'formColonneVincenti
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(734, 483)
        Me.Controls.Add(Me.OK)
        Me.Controls.Add(Me.DataGridView1)
        Me.Name = "formColonneVincenti"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Colonne vincenti"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Public WithEvents OK As System.Windows.Forms.Button
    Friend WithEvents Concorso As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Data As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Numeri As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Euronumeri As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Somma As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Pari As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Consecutivi As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Simmetrie As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Paralleli As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Gemelli As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents InterruzioniPD As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Complementari As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Vertibili As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Cadenze As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
