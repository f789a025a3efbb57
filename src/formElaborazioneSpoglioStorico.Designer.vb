<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class formElaborazioneSpoglioStorico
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
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(formElaborazioneSpoglioStorico))
        Me.Timer1 = New System.Windows.Forms.Timer(components)
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.labelColonneElaborate = New System.Windows.Forms.Label()
        Me.Label_Tempo = New System.Windows.Forms.Label()
        Me.labelESC = New System.Windows.Forms.Label()
        Me.Panel4.SuspendLayout()
        Me.SuspendLayout()
        '
        'Timer1
        '
        Me.Timer1.Interval = 10
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label1.Location = New System.Drawing.Point(104, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(199, 23)
        Me.Label1.TabIndex = 33
        Me.Label1.Text = "Colonne elaborate"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel4
        '
        Me.Panel4.BackgroundImage = CType(resources.GetObject("Panel4.BackgroundImage"), System.Drawing.Image)
        Me.Panel4.Controls.Add(Me.labelColonneElaborate)
        Me.Panel4.Location = New System.Drawing.Point(103, 35)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(200, 60)
        Me.Panel4.TabIndex = 34
        '
        'labelColonneElaborate
        '
        Me.labelColonneElaborate.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labelColonneElaborate.ForeColor = System.Drawing.Color.SteelBlue
        Me.labelColonneElaborate.Location = New System.Drawing.Point(4, 8)
        Me.labelColonneElaborate.Name = "labelColonneElaborate"
        Me.labelColonneElaborate.Size = New System.Drawing.Size(191, 46)
        Me.labelColonneElaborate.TabIndex = 4
        Me.labelColonneElaborate.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_Tempo
        '
        Me.Label_Tempo.AutoSize = True
        Me.Label_Tempo.BackColor = System.Drawing.Color.SteelBlue
        Me.Label_Tempo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.25!, System.Drawing.FontStyle.Bold)
        Me.Label_Tempo.ForeColor = System.Drawing.Color.White
        Me.Label_Tempo.Location = New System.Drawing.Point(359, 107)
        Me.Label_Tempo.Name = "Label_Tempo"
        Me.Label_Tempo.Size = New System.Drawing.Size(56, 16)
        Me.Label_Tempo.TabIndex = 36
        Me.Label_Tempo.Text = "9:45:23"
        Me.Label_Tempo.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'labelESC
        '
        Me.labelESC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.5!)
        Me.labelESC.ForeColor = System.Drawing.Color.SteelBlue
        Me.labelESC.Location = New System.Drawing.Point(8, 110)
        Me.labelESC.Name = "labelESC"
        Me.labelESC.Size = New System.Drawing.Size(343, 13)
        Me.labelESC.TabIndex = 35
        Me.labelESC.Text = "Premere ESC per interrompere l'elaborazione"
        Me.labelESC.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'formElaborazioneProspettoVincite
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(424, 146)
        Me.Controls.Add(Me.Label_Tempo)
        Me.Controls.Add(Me.labelESC)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Panel4)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "formElaborazioneProspettoVincite"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Elaborazione prospetto vincite"
        Me.Panel4.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents labelColonneElaborate As System.Windows.Forms.Label
    Friend WithEvents Label_Tempo As System.Windows.Forms.Label
    Friend WithEvents labelESC As System.Windows.Forms.Label
End Class
