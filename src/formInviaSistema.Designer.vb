<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class formInviaSistema
    Inherits formMaster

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(formInviaSistema))
        Me.Label2 = New System.Windows.Forms.Label
        Me.TextTo = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.TextSystem = New System.Windows.Forms.TextBox
        Me.OpenFileDialog = New System.Windows.Forms.OpenFileDialog
        Me.Annulla = New System.Windows.Forms.Button
        Me.btnInvia = New System.Windows.Forms.Button
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.LabelFooter = New System.Windows.Forms.Label
        Me.TextBoxBody = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.buttonOpenFolderDefaultSave = New System.Windows.Forms.Button
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label2.Location = New System.Drawing.Point(21, 24)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(95, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Invia a"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextTo
        '
        Me.TextTo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextTo.ForeColor = System.Drawing.Color.SteelBlue
        Me.TextTo.Location = New System.Drawing.Point(123, 23)
        Me.TextTo.Name = "TextTo"
        Me.TextTo.Size = New System.Drawing.Size(278, 22)
        Me.TextTo.TabIndex = 2
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label5.Location = New System.Drawing.Point(18, 55)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(98, 13)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "Sistema"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextSystem
        '
        Me.TextSystem.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextSystem.ForeColor = System.Drawing.Color.SteelBlue
        Me.TextSystem.Location = New System.Drawing.Point(123, 54)
        Me.TextSystem.Name = "TextSystem"
        Me.TextSystem.Size = New System.Drawing.Size(278, 22)
        Me.TextSystem.TabIndex = 10
        '
        'OpenFileDialog
        '
        Me.OpenFileDialog.DereferenceLinks = False
        Me.OpenFileDialog.Filter = "Eurojackpot3000|*.ejk3000"
        Me.OpenFileDialog.Title = "Apri sistema"
        '
        'Annulla
        '
        Me.Annulla.BackColor = System.Drawing.Color.Transparent
        Me.Annulla.Cursor = System.Windows.Forms.Cursors.Default
        Me.Annulla.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Annulla.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Annulla.ForeColor = System.Drawing.Color.SteelBlue
        Me.Annulla.Location = New System.Drawing.Point(493, 301)
        Me.Annulla.Name = "Annulla"
        Me.Annulla.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Annulla.Size = New System.Drawing.Size(70, 25)
        Me.Annulla.TabIndex = 85
        Me.Annulla.Text = "Cancel"
        Me.Annulla.UseVisualStyleBackColor = False
        '
        'btnInvia
        '
        Me.btnInvia.BackColor = System.Drawing.Color.White
        Me.btnInvia.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnInvia.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnInvia.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.btnInvia.ForeColor = System.Drawing.Color.SteelBlue
        Me.btnInvia.Location = New System.Drawing.Point(372, 301)
        Me.btnInvia.Name = "btnInvia"
        Me.btnInvia.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnInvia.Size = New System.Drawing.Size(115, 25)
        Me.btnInvia.TabIndex = 84
        Me.btnInvia.Text = "Invia"
        Me.btnInvia.UseVisualStyleBackColor = False
        '
        'Panel1
        '
        Me.Panel1.BackgroundImage = CType(resources.GetObject("Panel1.BackgroundImage"), System.Drawing.Image)
        Me.Panel1.Controls.Add(Me.LabelFooter)
        Me.Panel1.Controls.Add(Me.TextBoxBody)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.buttonOpenFolderDefaultSave)
        Me.Panel1.Controls.Add(Me.TextTo)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.TextSystem)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Location = New System.Drawing.Point(12, 12)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(550, 280)
        Me.Panel1.TabIndex = 86
        '
        'LabelFooter
        '
        Me.LabelFooter.BackColor = System.Drawing.Color.Transparent
        Me.LabelFooter.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelFooter.ForeColor = System.Drawing.Color.SteelBlue
        Me.LabelFooter.Location = New System.Drawing.Point(123, 203)
        Me.LabelFooter.Name = "LabelFooter"
        Me.LabelFooter.Size = New System.Drawing.Size(278, 46)
        Me.LabelFooter.TabIndex = 90
        Me.LabelFooter.Text = "Sistema realizzato con Eurojackpot 3000 "
        Me.LabelFooter.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBoxBody
        '
        Me.TextBoxBody.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxBody.ForeColor = System.Drawing.Color.SteelBlue
        Me.TextBoxBody.Location = New System.Drawing.Point(123, 86)
        Me.TextBoxBody.MaxLength = 250
        Me.TextBoxBody.Multiline = True
        Me.TextBoxBody.Name = "TextBoxBody"
        Me.TextBoxBody.Size = New System.Drawing.Size(278, 102)
        Me.TextBoxBody.TabIndex = 88
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label1.Location = New System.Drawing.Point(24, 86)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(92, 16)
        Me.Label1.TabIndex = 89
        Me.Label1.Text = "Testo"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'buttonOpenFolderDefaultSave
        '
        Me.buttonOpenFolderDefaultSave.BackColor = System.Drawing.Color.White
        Me.buttonOpenFolderDefaultSave.Cursor = System.Windows.Forms.Cursors.Default
        Me.buttonOpenFolderDefaultSave.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.buttonOpenFolderDefaultSave.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.buttonOpenFolderDefaultSave.ForeColor = System.Drawing.Color.SteelBlue
        Me.buttonOpenFolderDefaultSave.Location = New System.Drawing.Point(407, 54)
        Me.buttonOpenFolderDefaultSave.Name = "buttonOpenFolderDefaultSave"
        Me.buttonOpenFolderDefaultSave.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.buttonOpenFolderDefaultSave.Size = New System.Drawing.Size(89, 22)
        Me.buttonOpenFolderDefaultSave.TabIndex = 87
        Me.buttonOpenFolderDefaultSave.Text = "Seleziona"
        Me.buttonOpenFolderDefaultSave.UseVisualStyleBackColor = False
        '
        'formInviaSistema
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(575, 335)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Annulla)
        Me.Controls.Add(Me.btnInvia)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "formInviaSistema"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Invia sistema"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextTo As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TextSystem As System.Windows.Forms.TextBox
    Friend WithEvents OpenFileDialog As System.Windows.Forms.OpenFileDialog
    Public WithEvents Annulla As System.Windows.Forms.Button
    Public WithEvents btnInvia As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Public WithEvents buttonOpenFolderDefaultSave As System.Windows.Forms.Button
    Friend WithEvents LabelFooter As System.Windows.Forms.Label
    Friend WithEvents TextBoxBody As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
