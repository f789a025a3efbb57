<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class formElaborazioneClassico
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(formElaborazioneClassico))
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.labelESC = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.labelColonneGenerate = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.labelColonneElaborate = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Label_Tempo = New System.Windows.Forms.Label()
        Me.Panel2.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.SuspendLayout()
        '
        'Timer1
        '
        Me.Timer1.Interval = 10
        '
        'labelESC
        '
        Me.labelESC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.5!)
        Me.labelESC.ForeColor = System.Drawing.Color.SteelBlue
        Me.labelESC.Location = New System.Drawing.Point(8, 117)
        Me.labelESC.Name = "labelESC"
        Me.labelESC.Size = New System.Drawing.Size(343, 13)
        Me.labelESC.TabIndex = 1
        Me.labelESC.Text = "Premere ESC per interrompere l'elaborazione"
        Me.labelESC.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label2.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label2.Location = New System.Drawing.Point(216, 9)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(203, 23)
        Me.Label2.TabIndex = 33
        Me.Label2.Text = "Colonne generate"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel2
        '
        Me.Panel2.BackgroundImage = CType(resources.GetObject("Panel2.BackgroundImage"), System.Drawing.Image)
        Me.Panel2.Controls.Add(Me.labelColonneGenerate)
        Me.Panel2.Location = New System.Drawing.Point(215, 35)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(200, 60)
        Me.Panel2.TabIndex = 34
        '
        'labelColonneGenerate
        '
        Me.labelColonneGenerate.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labelColonneGenerate.ForeColor = System.Drawing.Color.SteelBlue
        Me.labelColonneGenerate.Location = New System.Drawing.Point(5, 8)
        Me.labelColonneGenerate.Name = "labelColonneGenerate"
        Me.labelColonneGenerate.Size = New System.Drawing.Size(188, 46)
        Me.labelColonneGenerate.TabIndex = 4
        Me.labelColonneGenerate.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label1.Location = New System.Drawing.Point(6, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(203, 23)
        Me.Label1.TabIndex = 31
        Me.Label1.Text = "Colonne elaborate"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'labelColonneElaborate
        '
        Me.labelColonneElaborate.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labelColonneElaborate.ForeColor = System.Drawing.Color.SteelBlue
        Me.labelColonneElaborate.Location = New System.Drawing.Point(5, 8)
        Me.labelColonneElaborate.Name = "labelColonneElaborate"
        Me.labelColonneElaborate.Size = New System.Drawing.Size(188, 46)
        Me.labelColonneElaborate.TabIndex = 4
        Me.labelColonneElaborate.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel4
        '
        Me.Panel4.BackgroundImage = CType(resources.GetObject("Panel4.BackgroundImage"), System.Drawing.Image)
        Me.Panel4.Controls.Add(Me.labelColonneElaborate)
        Me.Panel4.Location = New System.Drawing.Point(5, 35)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(200, 60)
        Me.Panel4.TabIndex = 32
        '
        'Label_Tempo
        '
        Me.Label_Tempo.AutoSize = True
        Me.Label_Tempo.BackColor = System.Drawing.Color.SteelBlue
        Me.Label_Tempo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.25!, System.Drawing.FontStyle.Bold)
        Me.Label_Tempo.ForeColor = System.Drawing.Color.White
        Me.Label_Tempo.Location = New System.Drawing.Point(359, 114)
        Me.Label_Tempo.Name = "Label_Tempo"
        Me.Label_Tempo.Size = New System.Drawing.Size(56, 16)
        Me.Label_Tempo.TabIndex = 4
        Me.Label_Tempo.Text = "9:45:23"
        Me.Label_Tempo.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'formElaborazioneClassico
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(424, 151)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Label_Tempo)
        Me.Controls.Add(Me.labelESC)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "formElaborazioneClassico"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Elaborazione sistema"
        Me.Panel2.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents labelESC As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents labelColonneGenerate As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents labelColonneElaborate As System.Windows.Forms.Label
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Label_Tempo As System.Windows.Forms.Label
End Class
