<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class formAbout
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
    'Non utilizzare l'editor del codice per modificarla.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.labelTitolo = New System.Windows.Forms.Label()
        Me.labelVersione = New System.Windows.Forms.Label()
        Me.labelCopyright = New System.Windows.Forms.Label()
        Me.labelDescrizione = New System.Windows.Forms.Label()
        Me.OK = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'labelTitolo
        '
        Me.labelTitolo.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold)
        Me.labelTitolo.ForeColor = System.Drawing.Color.SteelBlue
        Me.labelTitolo.Location = New System.Drawing.Point(12, 12)
        Me.labelTitolo.Name = "labelTitolo"
        Me.labelTitolo.Size = New System.Drawing.Size(336, 30)
        Me.labelTitolo.TabIndex = 0
        '
        'labelVersione
        '
        Me.labelVersione.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.labelVersione.Location = New System.Drawing.Point(12, 50)
        Me.labelVersione.Name = "labelVersione"
        Me.labelVersione.Size = New System.Drawing.Size(336, 20)
        Me.labelVersione.TabIndex = 1
        '
        'labelCopyright
        '
        Me.labelCopyright.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.labelCopyright.Location = New System.Drawing.Point(12, 75)
        Me.labelCopyright.Name = "labelCopyright"
        Me.labelCopyright.Size = New System.Drawing.Size(336, 20)
        Me.labelCopyright.TabIndex = 2
        '
        'labelDescrizione
        '
        Me.labelDescrizione.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.labelDescrizione.Location = New System.Drawing.Point(12, 100)
        Me.labelDescrizione.Name = "labelDescrizione"
        Me.labelDescrizione.Size = New System.Drawing.Size(336, 40)
        Me.labelDescrizione.TabIndex = 3
        '
        'OK
        '
        Me.OK.BackColor = System.Drawing.Color.Transparent
        Me.OK.Cursor = System.Windows.Forms.Cursors.Default
        Me.OK.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OK.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OK.ForeColor = System.Drawing.Color.SteelBlue
        Me.OK.Location = New System.Drawing.Point(278, 148)
        Me.OK.Name = "OK"
        Me.OK.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OK.Size = New System.Drawing.Size(70, 25)
        Me.OK.TabIndex = 4
        Me.OK.Text = "Ok"
        Me.OK.UseVisualStyleBackColor = False
        '
        'formAbout
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(360, 182)
        Me.Controls.Add(Me.OK)
        Me.Controls.Add(Me.labelDescrizione)
        Me.Controls.Add(Me.labelCopyright)
        Me.Controls.Add(Me.labelVersione)
        Me.Controls.Add(Me.labelTitolo)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "formAbout"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Informazioni su Eurojackpot 3000"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents labelTitolo As System.Windows.Forms.Label
    Friend WithEvents labelVersione As System.Windows.Forms.Label
    Friend WithEvents labelCopyright As System.Windows.Forms.Label
    Friend WithEvents labelDescrizione As System.Windows.Forms.Label
    Public WithEvents OK As System.Windows.Forms.Button
End Class
