<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class formStampaInfoSistema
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
        Me.ButtonAnnulla = New System.Windows.Forms.Button()
        Me.ButtonOk = New System.Windows.Forms.Button()
        Me.comboPrinters = New System.Windows.Forms.ComboBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog()
        Me.ButtonStampa = New System.Windows.Forms.Button()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.CheckBoxProbabilita = New System.Windows.Forms.CheckBox()
        Me.CheckBoxColonne = New System.Windows.Forms.CheckBox()
        Me.CheckBoxCondizionamenti = New System.Windows.Forms.CheckBox()
        Me.CheckBoxConcorso = New System.Windows.Forms.CheckBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.radioButtonQuote = New System.Windows.Forms.RadioButton()
        Me.radioButtonPresentazione = New System.Windows.Forms.RadioButton()
        Me.radioButtonInfo = New System.Windows.Forms.RadioButton()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.RadioButtonQuotePers = New System.Windows.Forms.RadioButton()
        Me.RadioButtonUnaCopia = New System.Windows.Forms.RadioButton()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ButtonAnnulla
        '
        Me.ButtonAnnulla.BackColor = System.Drawing.Color.Transparent
        Me.ButtonAnnulla.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonAnnulla.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonAnnulla.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonAnnulla.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ButtonAnnulla.ForeColor = System.Drawing.Color.SteelBlue
        Me.ButtonAnnulla.Location = New System.Drawing.Point(437, 280)
        Me.ButtonAnnulla.Name = "ButtonAnnulla"
        Me.ButtonAnnulla.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonAnnulla.Size = New System.Drawing.Size(70, 25)
        Me.ButtonAnnulla.TabIndex = 28
        Me.ButtonAnnulla.Text = "Cancel"
        Me.ButtonAnnulla.UseVisualStyleBackColor = False
        '
        'ButtonOk
        '
        Me.ButtonOk.BackColor = System.Drawing.Color.Transparent
        Me.ButtonOk.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonOk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonOk.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ButtonOk.ForeColor = System.Drawing.Color.SteelBlue
        Me.ButtonOk.Location = New System.Drawing.Point(359, 280)
        Me.ButtonOk.Name = "ButtonOk"
        Me.ButtonOk.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonOk.Size = New System.Drawing.Size(70, 25)
        Me.ButtonOk.TabIndex = 27
        Me.ButtonOk.Text = "Ok"
        Me.ButtonOk.UseVisualStyleBackColor = False
        '
        'comboPrinters
        '
        Me.comboPrinters.FormattingEnabled = True
        Me.comboPrinters.Location = New System.Drawing.Point(15, 23)
        Me.comboPrinters.Name = "comboPrinters"
        Me.comboPrinters.Size = New System.Drawing.Size(207, 21)
        Me.comboPrinters.TabIndex = 0
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.comboPrinters)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(236, 56)
        Me.GroupBox2.TabIndex = 29
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Stampante"
        '
        'PrintDocument1
        '
        '
        'PrintDialog1
        '
        Me.PrintDialog1.UseEXDialog = True
        '
        'ButtonStampa
        '
        Me.ButtonStampa.BackColor = System.Drawing.Color.Transparent
        Me.ButtonStampa.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonStampa.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonStampa.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ButtonStampa.ForeColor = System.Drawing.Color.SteelBlue
        Me.ButtonStampa.Location = New System.Drawing.Point(283, 280)
        Me.ButtonStampa.Name = "ButtonStampa"
        Me.ButtonStampa.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonStampa.Size = New System.Drawing.Size(70, 25)
        Me.ButtonStampa.TabIndex = 44
        Me.ButtonStampa.Text = "Stampa"
        Me.ButtonStampa.UseVisualStyleBackColor = False
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.CheckBoxProbabilita)
        Me.GroupBox4.Controls.Add(Me.CheckBoxColonne)
        Me.GroupBox4.Controls.Add(Me.CheckBoxCondizionamenti)
        Me.GroupBox4.Controls.Add(Me.CheckBoxConcorso)
        Me.GroupBox4.Location = New System.Drawing.Point(272, 115)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(235, 141)
        Me.GroupBox4.TabIndex = 46
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Dati da stampare"
        '
        'CheckBoxProbabilita
        '
        Me.CheckBoxProbabilita.AutoSize = True
        Me.CheckBoxProbabilita.Enabled = False
        Me.CheckBoxProbabilita.Location = New System.Drawing.Point(53, 84)
        Me.CheckBoxProbabilita.Name = "CheckBoxProbabilita"
        Me.CheckBoxProbabilita.Size = New System.Drawing.Size(105, 17)
        Me.CheckBoxProbabilita.TabIndex = 5
        Me.CheckBoxProbabilita.Text = "Prospetto vincite"
        Me.CheckBoxProbabilita.UseVisualStyleBackColor = True
        '
        'CheckBoxColonne
        '
        Me.CheckBoxColonne.AutoSize = True
        Me.CheckBoxColonne.Checked = True
        Me.CheckBoxColonne.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxColonne.Location = New System.Drawing.Point(53, 106)
        Me.CheckBoxColonne.Name = "CheckBoxColonne"
        Me.CheckBoxColonne.Size = New System.Drawing.Size(65, 17)
        Me.CheckBoxColonne.TabIndex = 3
        Me.CheckBoxColonne.Text = "Colonne"
        Me.CheckBoxColonne.UseVisualStyleBackColor = True
        '
        'CheckBoxCondizionamenti
        '
        Me.CheckBoxCondizionamenti.AutoSize = True
        Me.CheckBoxCondizionamenti.Checked = True
        Me.CheckBoxCondizionamenti.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxCondizionamenti.Location = New System.Drawing.Point(53, 62)
        Me.CheckBoxCondizionamenti.Name = "CheckBoxCondizionamenti"
        Me.CheckBoxCondizionamenti.Size = New System.Drawing.Size(103, 17)
        Me.CheckBoxCondizionamenti.TabIndex = 1
        Me.CheckBoxCondizionamenti.Text = "Condizionamenti"
        Me.CheckBoxCondizionamenti.UseVisualStyleBackColor = True
        '
        'CheckBoxConcorso
        '
        Me.CheckBoxConcorso.AutoSize = True
        Me.CheckBoxConcorso.Checked = True
        Me.CheckBoxConcorso.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxConcorso.Location = New System.Drawing.Point(53, 40)
        Me.CheckBoxConcorso.Name = "CheckBoxConcorso"
        Me.CheckBoxConcorso.Size = New System.Drawing.Size(104, 17)
        Me.CheckBoxConcorso.TabIndex = 0
        Me.CheckBoxConcorso.Text = "Concorso e data"
        Me.CheckBoxConcorso.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.radioButtonQuote)
        Me.GroupBox3.Controls.Add(Me.radioButtonPresentazione)
        Me.GroupBox3.Controls.Add(Me.radioButtonInfo)
        Me.GroupBox3.Location = New System.Drawing.Point(12, 115)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(236, 141)
        Me.GroupBox3.TabIndex = 45
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Tipo di stampa"
        '
        'radioButtonQuote
        '
        Me.radioButtonQuote.AutoSize = True
        Me.radioButtonQuote.Location = New System.Drawing.Point(50, 95)
        Me.radioButtonQuote.Name = "radioButtonQuote"
        Me.radioButtonQuote.Size = New System.Drawing.Size(54, 17)
        Me.radioButtonQuote.TabIndex = 2
        Me.radioButtonQuote.Text = "Quote"
        Me.radioButtonQuote.UseVisualStyleBackColor = True
        '
        'radioButtonPresentazione
        '
        Me.radioButtonPresentazione.AutoSize = True
        Me.radioButtonPresentazione.Location = New System.Drawing.Point(50, 67)
        Me.radioButtonPresentazione.Name = "radioButtonPresentazione"
        Me.radioButtonPresentazione.Size = New System.Drawing.Size(122, 17)
        Me.radioButtonPresentazione.TabIndex = 1
        Me.radioButtonPresentazione.Text = "Presentazione quote"
        Me.radioButtonPresentazione.UseVisualStyleBackColor = True
        '
        'radioButtonInfo
        '
        Me.radioButtonInfo.AutoSize = True
        Me.radioButtonInfo.Checked = True
        Me.radioButtonInfo.Location = New System.Drawing.Point(50, 40)
        Me.radioButtonInfo.Name = "radioButtonInfo"
        Me.radioButtonInfo.Size = New System.Drawing.Size(135, 17)
        Me.radioButtonInfo.TabIndex = 0
        Me.radioButtonInfo.TabStop = True
        Me.radioButtonInfo.Text = "Informazioni sul sistema"
        Me.radioButtonInfo.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.TextBox1)
        Me.GroupBox1.Controls.Add(Me.RadioButtonQuotePers)
        Me.GroupBox1.Controls.Add(Me.RadioButtonUnaCopia)
        Me.GroupBox1.Location = New System.Drawing.Point(271, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(236, 88)
        Me.GroupBox1.TabIndex = 46
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Numero copie"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(167, 56)
        Me.TextBox1.MaxLength = 2
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(44, 20)
        Me.TextBox1.TabIndex = 2
        '
        'RadioButtonQuotePers
        '
        Me.RadioButtonQuotePers.AutoSize = True
        Me.RadioButtonQuotePers.Location = New System.Drawing.Point(53, 56)
        Me.RadioButtonQuotePers.Name = "RadioButtonQuotePers"
        Me.RadioButtonQuotePers.Size = New System.Drawing.Size(93, 17)
        Me.RadioButtonQuotePers.TabIndex = 1
        Me.RadioButtonQuotePers.Text = "Personalizzato"
        Me.RadioButtonQuotePers.UseVisualStyleBackColor = True
        '
        'RadioButtonUnaCopia
        '
        Me.RadioButtonUnaCopia.AutoSize = True
        Me.RadioButtonUnaCopia.Checked = True
        Me.RadioButtonUnaCopia.Cursor = System.Windows.Forms.Cursors.Default
        Me.RadioButtonUnaCopia.Location = New System.Drawing.Point(53, 29)
        Me.RadioButtonUnaCopia.Name = "RadioButtonUnaCopia"
        Me.RadioButtonUnaCopia.Size = New System.Drawing.Size(74, 17)
        Me.RadioButtonUnaCopia.TabIndex = 0
        Me.RadioButtonUnaCopia.TabStop = True
        Me.RadioButtonUnaCopia.Text = "Una copia"
        Me.RadioButtonUnaCopia.UseVisualStyleBackColor = True
        '
        'formStampaInfoSistema
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.ButtonAnnulla
        Me.ClientSize = New System.Drawing.Size(521, 326)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.ButtonStampa)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.ButtonAnnulla)
        Me.Controls.Add(Me.ButtonOk)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "formStampaInfoSistema"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Stampa tabulati"
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Public WithEvents ButtonAnnulla As System.Windows.Forms.Button
    Public WithEvents ButtonOk As System.Windows.Forms.Button
    Friend WithEvents comboPrinters As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Public WithEvents ButtonStampa As System.Windows.Forms.Button
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBoxProbabilita As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxColonne As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxCondizionamenti As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxConcorso As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents radioButtonQuote As System.Windows.Forms.RadioButton
    Friend WithEvents radioButtonPresentazione As System.Windows.Forms.RadioButton
    Friend WithEvents radioButtonInfo As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents RadioButtonQuotePers As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonUnaCopia As System.Windows.Forms.RadioButton
End Class
