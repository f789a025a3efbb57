<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class formEsporta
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
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.CheckCondizionamenti = New System.Windows.Forms.CheckBox()
        Me.CheckColonne = New System.Windows.Forms.CheckBox()
        Me.CheckEuronumeri = New System.Windows.Forms.CheckBox()
        Me.CheckNumeri = New System.Windows.Forms.CheckBox()
        Me.btnEsporta = New System.Windows.Forms.Button()
        Me.Annulla = New System.Windows.Forms.Button()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.RadioButton3)
        Me.GroupBox1.Controls.Add(Me.RadioButton2)
        Me.GroupBox1.Controls.Add(Me.RadioButton1)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.SteelBlue
        Me.GroupBox1.Location = New System.Drawing.Point(13, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(469, 78)
        Me.GroupBox1.TabIndex = 4
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Seleziona formato"
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton3.ForeColor = System.Drawing.Color.Black
        Me.RadioButton3.Location = New System.Drawing.Point(206, 36)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(46, 20)
        Me.RadioButton3.TabIndex = 2
        Me.RadioButton3.Text = "Pdf"
        Me.RadioButton3.UseMnemonic = False
        Me.RadioButton3.UseVisualStyleBackColor = True
        Me.RadioButton3.Visible = False
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton2.ForeColor = System.Drawing.Color.Black
        Me.RadioButton2.Location = New System.Drawing.Point(127, 36)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(59, 20)
        Me.RadioButton2.TabIndex = 1
        Me.RadioButton2.Text = "Excel"
        Me.RadioButton2.UseMnemonic = False
        Me.RadioButton2.UseVisualStyleBackColor = True
        Me.RadioButton2.Visible = False
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Checked = True
        Me.RadioButton1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton1.ForeColor = System.Drawing.Color.Black
        Me.RadioButton1.Location = New System.Drawing.Point(45, 36)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(61, 20)
        Me.RadioButton1.TabIndex = 0
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "Testo"
        Me.RadioButton1.UseMnemonic = False
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.CheckCondizionamenti)
        Me.GroupBox2.Controls.Add(Me.CheckColonne)
        Me.GroupBox2.Controls.Add(Me.CheckEuronumeri)
        Me.GroupBox2.Controls.Add(Me.CheckNumeri)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.Color.SteelBlue
        Me.GroupBox2.Location = New System.Drawing.Point(13, 96)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(469, 78)
        Me.GroupBox2.TabIndex = 5
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Opzioni"
        '
        'CheckCondizionamenti
        '
        Me.CheckCondizionamenti.AutoSize = True
        Me.CheckCondizionamenti.Checked = True
        Me.CheckCondizionamenti.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckCondizionamenti.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckCondizionamenti.ForeColor = System.Drawing.Color.Black
        Me.CheckCondizionamenti.Location = New System.Drawing.Point(242, 40)
        Me.CheckCondizionamenti.Name = "CheckCondizionamenti"
        Me.CheckCondizionamenti.Size = New System.Drawing.Size(126, 20)
        Me.CheckCondizionamenti.TabIndex = 3
        Me.CheckCondizionamenti.Text = "Condizionamenti"
        Me.CheckCondizionamenti.UseVisualStyleBackColor = True
        '
        'CheckColonne
        '
        Me.CheckColonne.AutoSize = True
        Me.CheckColonne.Checked = True
        Me.CheckColonne.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckColonne.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckColonne.ForeColor = System.Drawing.Color.Black
        Me.CheckColonne.Location = New System.Drawing.Point(376, 40)
        Me.CheckColonne.Name = "CheckColonne"
        Me.CheckColonne.Size = New System.Drawing.Size(77, 20)
        Me.CheckColonne.TabIndex = 2
        Me.CheckColonne.Text = "Colonne"
        Me.CheckColonne.UseVisualStyleBackColor = True
        '
        'CheckEuronumeri
        '
        Me.CheckEuronumeri.AutoSize = True
        Me.CheckEuronumeri.Checked = True
        Me.CheckEuronumeri.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckEuronumeri.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckEuronumeri.ForeColor = System.Drawing.Color.Black
        Me.CheckEuronumeri.Location = New System.Drawing.Point(130, 40)
        Me.CheckEuronumeri.Name = "CheckEuronumeri"
        Me.CheckEuronumeri.Size = New System.Drawing.Size(95, 20)
        Me.CheckEuronumeri.TabIndex = 1
        Me.CheckEuronumeri.Text = "Euronumeri"
        Me.CheckEuronumeri.UseVisualStyleBackColor = True
        '
        'CheckNumeri
        '
        Me.CheckNumeri.AutoSize = True
        Me.CheckNumeri.Checked = True
        Me.CheckNumeri.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckNumeri.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckNumeri.ForeColor = System.Drawing.Color.Black
        Me.CheckNumeri.Location = New System.Drawing.Point(45, 40)
        Me.CheckNumeri.Name = "CheckNumeri"
        Me.CheckNumeri.Size = New System.Drawing.Size(70, 20)
        Me.CheckNumeri.TabIndex = 0
        Me.CheckNumeri.Text = "Numeri"
        Me.CheckNumeri.UseVisualStyleBackColor = True
        '
        'btnEsporta
        '
        Me.btnEsporta.BackColor = System.Drawing.Color.White
        Me.btnEsporta.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnEsporta.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnEsporta.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.btnEsporta.ForeColor = System.Drawing.Color.SteelBlue
        Me.btnEsporta.Location = New System.Drawing.Point(291, 198)
        Me.btnEsporta.Name = "btnEsporta"
        Me.btnEsporta.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnEsporta.Size = New System.Drawing.Size(115, 25)
        Me.btnEsporta.TabIndex = 82
        Me.btnEsporta.Text = "Esporta"
        Me.btnEsporta.UseVisualStyleBackColor = False
        '
        'Annulla
        '
        Me.Annulla.BackColor = System.Drawing.Color.White
        Me.Annulla.Cursor = System.Windows.Forms.Cursors.Default
        Me.Annulla.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Annulla.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Annulla.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Annulla.ForeColor = System.Drawing.Color.SteelBlue
        Me.Annulla.Location = New System.Drawing.Point(412, 198)
        Me.Annulla.Name = "Annulla"
        Me.Annulla.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Annulla.Size = New System.Drawing.Size(70, 25)
        Me.Annulla.TabIndex = 83
        Me.Annulla.Text = "Cancel"
        Me.Annulla.UseVisualStyleBackColor = False
        '
        'formEsporta
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Annulla
        Me.ClientSize = New System.Drawing.Size(494, 235)
        Me.Controls.Add(Me.Annulla)
        Me.Controls.Add(Me.btnEsporta)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "formEsporta"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Esporta"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckNumeri As System.Windows.Forms.CheckBox
    Friend WithEvents CheckCondizionamenti As System.Windows.Forms.CheckBox
    Friend WithEvents CheckColonne As System.Windows.Forms.CheckBox
    Friend WithEvents CheckEuronumeri As System.Windows.Forms.CheckBox
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Public WithEvents btnEsporta As System.Windows.Forms.Button
    Public WithEvents Annulla As System.Windows.Forms.Button
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
End Class
