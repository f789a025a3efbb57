<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class formSomma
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
    'Può essere modificata utilizzando Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(formSomma))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TrackBarMax = New System.Windows.Forms.TrackBar()
        Me.TrackBarMin = New System.Windows.Forms.TrackBar()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.LabelCopertura = New System.Windows.Forms.Label()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.lblMax = New System.Windows.Forms.Label()
        Me.lblMin = New System.Windows.Forms.Label()
        Me.TextBoxMax = New System.Windows.Forms.TextBox()
        Me.TextBoxMin = New System.Windows.Forms.TextBox()
        Me.Annulla = New System.Windows.Forms.Button()
        Me.OK = New System.Windows.Forms.Button()
        Me.Check1 = New System.Windows.Forms.CheckBox()
        Me.Panel1.SuspendLayout()
        CType(Me.TrackBarMax, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBarMin, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackgroundImage = CType(resources.GetObject("Panel1.BackgroundImage"), System.Drawing.Image)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.TrackBarMax)
        Me.Panel1.Controls.Add(Me.TrackBarMin)
        Me.Panel1.Location = New System.Drawing.Point(10, 56)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(550, 100)
        Me.Panel1.TabIndex = 22
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label2.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label2.Location = New System.Drawing.Point(491, 8)
        Me.Label2.MaximumSize = New System.Drawing.Size(35, 20)
        Me.Label2.MinimumSize = New System.Drawing.Size(35, 20)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(35, 20)
        Me.Label2.TabIndex = 29
        Me.Label2.Text = "240"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label1.Location = New System.Drawing.Point(15, 8)
        Me.Label1.MaximumSize = New System.Drawing.Size(35, 20)
        Me.Label1.MinimumSize = New System.Drawing.Size(35, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(35, 20)
        Me.Label1.TabIndex = 28
        Me.Label1.Text = "15"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TrackBarMax
        '
        Me.TrackBarMax.BackColor = System.Drawing.SystemColors.Control
        Me.TrackBarMax.Location = New System.Drawing.Point(272, 31)
        Me.TrackBarMax.Name = "TrackBarMax"
        Me.TrackBarMax.Size = New System.Drawing.Size(254, 45)
        Me.TrackBarMax.TabIndex = 1
        Me.TrackBarMax.TabStop = False
        Me.TrackBarMax.TickStyle = System.Windows.Forms.TickStyle.Both
        '
        'TrackBarMin
        '
        Me.TrackBarMin.BackColor = System.Drawing.SystemColors.Control
        Me.TrackBarMin.Location = New System.Drawing.Point(18, 31)
        Me.TrackBarMin.Name = "TrackBarMin"
        Me.TrackBarMin.Size = New System.Drawing.Size(254, 45)
        Me.TrackBarMin.TabIndex = 0
        Me.TrackBarMin.TabStop = False
        Me.TrackBarMin.TickStyle = System.Windows.Forms.TickStyle.Both
        '
        'Panel2
        '
        Me.Panel2.BackgroundImage = CType(resources.GetObject("Panel2.BackgroundImage"), System.Drawing.Image)
        Me.Panel2.Controls.Add(Me.LabelCopertura)
        Me.Panel2.Controls.Add(Me.ProgressBar1)
        Me.Panel2.Controls.Add(Me.lblMax)
        Me.Panel2.Controls.Add(Me.lblMin)
        Me.Panel2.Controls.Add(Me.TextBoxMax)
        Me.Panel2.Controls.Add(Me.TextBoxMin)
        Me.Panel2.Location = New System.Drawing.Point(10, 10)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(550, 40)
        Me.Panel2.TabIndex = 23
        '
        'LabelCopertura
        '
        Me.LabelCopertura.AutoSize = True
        Me.LabelCopertura.BackColor = System.Drawing.Color.Transparent
        Me.LabelCopertura.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.5!, System.Drawing.FontStyle.Bold)
        Me.LabelCopertura.ForeColor = System.Drawing.Color.DarkBlue
        Me.LabelCopertura.Location = New System.Drawing.Point(481, 14)
        Me.LabelCopertura.Name = "LabelCopertura"
        Me.LabelCopertura.Size = New System.Drawing.Size(55, 15)
        Me.LabelCopertura.TabIndex = 29
        Me.LabelCopertura.Text = "99,99%"
        Me.LabelCopertura.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ProgressBar1
        '
        Me.ProgressBar1.ForeColor = System.Drawing.Color.SteelBlue
        Me.ProgressBar1.Location = New System.Drawing.Point(322, 14)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(153, 15)
        Me.ProgressBar1.TabIndex = 28
        '
        'lblMax
        '
        Me.lblMax.AutoSize = True
        Me.lblMax.BackColor = System.Drawing.Color.Transparent
        Me.lblMax.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblMax.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblMax.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblMax.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblMax.Location = New System.Drawing.Point(209, 11)
        Me.lblMax.MaximumSize = New System.Drawing.Size(35, 20)
        Me.lblMax.MinimumSize = New System.Drawing.Size(35, 20)
        Me.lblMax.Name = "lblMax"
        Me.lblMax.Size = New System.Drawing.Size(35, 20)
        Me.lblMax.TabIndex = 27
        Me.lblMax.Text = "Max"
        Me.lblMax.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMin
        '
        Me.lblMin.AutoSize = True
        Me.lblMin.BackColor = System.Drawing.Color.Transparent
        Me.lblMin.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblMin.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblMin.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblMin.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblMin.Location = New System.Drawing.Point(56, 11)
        Me.lblMin.MaximumSize = New System.Drawing.Size(35, 20)
        Me.lblMin.MinimumSize = New System.Drawing.Size(35, 20)
        Me.lblMin.Name = "lblMin"
        Me.lblMin.Size = New System.Drawing.Size(35, 20)
        Me.lblMin.TabIndex = 26
        Me.lblMin.Text = "Min"
        Me.lblMin.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBoxMax
        '
        Me.TextBoxMax.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxMax.ForeColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.TextBoxMax.Location = New System.Drawing.Point(153, 11)
        Me.TextBoxMax.Name = "TextBoxMax"
        Me.TextBoxMax.Size = New System.Drawing.Size(50, 20)
        Me.TextBoxMax.TabIndex = 5
        Me.TextBoxMax.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxMin
        '
        Me.TextBoxMin.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxMin.ForeColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.TextBoxMin.Location = New System.Drawing.Point(97, 11)
        Me.TextBoxMin.Name = "TextBoxMin"
        Me.TextBoxMin.Size = New System.Drawing.Size(50, 20)
        Me.TextBoxMin.TabIndex = 4
        Me.TextBoxMin.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Annulla
        '
        Me.Annulla.BackColor = System.Drawing.Color.Transparent
        Me.Annulla.Cursor = System.Windows.Forms.Cursors.Default
        Me.Annulla.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Annulla.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Annulla.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Annulla.ForeColor = System.Drawing.Color.SteelBlue
        Me.Annulla.Location = New System.Drawing.Point(490, 163)
        Me.Annulla.Name = "Annulla"
        Me.Annulla.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Annulla.Size = New System.Drawing.Size(70, 25)
        Me.Annulla.TabIndex = 27
        Me.Annulla.Text = "Cancel"
        Me.Annulla.UseVisualStyleBackColor = False
        '
        'OK
        '
        Me.OK.BackColor = System.Drawing.Color.Transparent
        Me.OK.Cursor = System.Windows.Forms.Cursors.Default
        Me.OK.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OK.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OK.ForeColor = System.Drawing.Color.SteelBlue
        Me.OK.Location = New System.Drawing.Point(415, 163)
        Me.OK.Name = "OK"
        Me.OK.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OK.Size = New System.Drawing.Size(70, 25)
        Me.OK.TabIndex = 26
        Me.OK.Text = "Ok"
        Me.OK.UseVisualStyleBackColor = False
        '
        'Check1
        '
        Me.Check1.AutoSize = True
        Me.Check1.BackColor = System.Drawing.Color.Transparent
        Me.Check1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Check1.ForeColor = System.Drawing.Color.SteelBlue
        Me.Check1.Location = New System.Drawing.Point(10, 168)
        Me.Check1.Name = "Check1"
        Me.Check1.Size = New System.Drawing.Size(59, 17)
        Me.Check1.TabIndex = 24
        Me.Check1.Text = "Attiva"
        Me.Check1.UseVisualStyleBackColor = False
        '
        'formSomma
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.CancelButton = Me.Annulla
        Me.ClientSize = New System.Drawing.Size(570, 195)
        Me.Controls.Add(Me.Annulla)
        Me.Controls.Add(Me.OK)
        Me.Controls.Add(Me.Check1)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "formSomma"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Somma"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.TrackBarMax, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBarMin, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents TrackBarMin As System.Windows.Forms.TrackBar
    Friend WithEvents TrackBarMax As System.Windows.Forms.TrackBar
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents TextBoxMax As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxMin As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblMax As System.Windows.Forms.Label
    Friend WithEvents lblMin As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents Annulla As System.Windows.Forms.Button
    Public WithEvents OK As System.Windows.Forms.Button
    Friend WithEvents Check1 As System.Windows.Forms.CheckBox
    Friend WithEvents LabelCopertura As System.Windows.Forms.Label
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
End Class
