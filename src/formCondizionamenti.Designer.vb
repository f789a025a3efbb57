<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class formCondizionamenti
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(formCondizionamenti))
        Me.lblCondSomma = New System.Windows.Forms.Label()
        Me.lblCondPari = New System.Windows.Forms.Label()
        Me.lblCondSimmetrie = New System.Windows.Forms.Label()
        Me.lblCondConsecutivi = New System.Windows.Forms.Label()
        Me.lblCondParalleli = New System.Windows.Forms.Label()
        Me.CheckSomma = New System.Windows.Forms.CheckBox()
        Me.CheckPari = New System.Windows.Forms.CheckBox()
        Me.CheckConsecutivi = New System.Windows.Forms.CheckBox()
        Me.CheckSimmetrie = New System.Windows.Forms.CheckBox()
        Me.CheckParalleli = New System.Windows.Forms.CheckBox()
        Me.CheckGemelli = New System.Windows.Forms.CheckBox()
        Me.lblCondGemelli = New System.Windows.Forms.Label()
        Me.CheckDecine = New System.Windows.Forms.CheckBox()
        Me.lblCondDecine = New System.Windows.Forms.Label()
        Me.CheckVertibili = New System.Windows.Forms.CheckBox()
        Me.lblCondVertibili = New System.Windows.Forms.Label()
        Me.CheckComplementari = New System.Windows.Forms.CheckBox()
        Me.lblCondComplementari = New System.Windows.Forms.Label()
        Me.lblCondCadenze = New System.Windows.Forms.Label()
        Me.CheckCadenze = New System.Windows.Forms.CheckBox()
        Me.SuspendLayout()
        '
        'lblCondSomma
        '
        Me.lblCondSomma.AutoSize = True
        Me.lblCondSomma.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblCondSomma.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCondSomma.ForeColor = System.Drawing.Color.Gray
        Me.lblCondSomma.Image = CType(resources.GetObject("lblCondSomma.Image"), System.Drawing.Image)
        Me.lblCondSomma.Location = New System.Drawing.Point(9, 9)
        Me.lblCondSomma.MaximumSize = New System.Drawing.Size(180, 25)
        Me.lblCondSomma.MinimumSize = New System.Drawing.Size(180, 25)
        Me.lblCondSomma.Name = "lblCondSomma"
        Me.lblCondSomma.Size = New System.Drawing.Size(180, 25)
        Me.lblCondSomma.TabIndex = 8
        Me.lblCondSomma.Tag = "Somma"
        Me.lblCondSomma.Text = "Somma"
        Me.lblCondSomma.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCondPari
        '
        Me.lblCondPari.AutoSize = True
        Me.lblCondPari.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblCondPari.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCondPari.ForeColor = System.Drawing.Color.Gray
        Me.lblCondPari.Image = CType(resources.GetObject("lblCondPari.Image"), System.Drawing.Image)
        Me.lblCondPari.Location = New System.Drawing.Point(9, 40)
        Me.lblCondPari.MaximumSize = New System.Drawing.Size(180, 25)
        Me.lblCondPari.MinimumSize = New System.Drawing.Size(180, 25)
        Me.lblCondPari.Name = "lblCondPari"
        Me.lblCondPari.Size = New System.Drawing.Size(180, 25)
        Me.lblCondPari.TabIndex = 9
        Me.lblCondPari.Tag = "Pari"
        Me.lblCondPari.Text = "Pari"
        Me.lblCondPari.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCondSimmetrie
        '
        Me.lblCondSimmetrie.AutoSize = True
        Me.lblCondSimmetrie.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblCondSimmetrie.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCondSimmetrie.ForeColor = System.Drawing.Color.Gray
        Me.lblCondSimmetrie.Image = CType(resources.GetObject("lblCondSimmetrie.Image"), System.Drawing.Image)
        Me.lblCondSimmetrie.Location = New System.Drawing.Point(9, 102)
        Me.lblCondSimmetrie.MaximumSize = New System.Drawing.Size(180, 25)
        Me.lblCondSimmetrie.MinimumSize = New System.Drawing.Size(180, 25)
        Me.lblCondSimmetrie.Name = "lblCondSimmetrie"
        Me.lblCondSimmetrie.Size = New System.Drawing.Size(180, 25)
        Me.lblCondSimmetrie.TabIndex = 11
        Me.lblCondSimmetrie.Tag = "Simmetrie"
        Me.lblCondSimmetrie.Text = "Simmetrie"
        Me.lblCondSimmetrie.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCondConsecutivi
        '
        Me.lblCondConsecutivi.AutoSize = True
        Me.lblCondConsecutivi.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblCondConsecutivi.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCondConsecutivi.ForeColor = System.Drawing.Color.Gray
        Me.lblCondConsecutivi.Image = CType(resources.GetObject("lblCondConsecutivi.Image"), System.Drawing.Image)
        Me.lblCondConsecutivi.Location = New System.Drawing.Point(9, 71)
        Me.lblCondConsecutivi.MaximumSize = New System.Drawing.Size(180, 25)
        Me.lblCondConsecutivi.MinimumSize = New System.Drawing.Size(180, 25)
        Me.lblCondConsecutivi.Name = "lblCondConsecutivi"
        Me.lblCondConsecutivi.Size = New System.Drawing.Size(180, 25)
        Me.lblCondConsecutivi.TabIndex = 10
        Me.lblCondConsecutivi.Tag = "Consecutivi"
        Me.lblCondConsecutivi.Text = "Consecutivi"
        Me.lblCondConsecutivi.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCondParalleli
        '
        Me.lblCondParalleli.AutoSize = True
        Me.lblCondParalleli.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblCondParalleli.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCondParalleli.ForeColor = System.Drawing.Color.Gray
        Me.lblCondParalleli.Image = CType(resources.GetObject("lblCondParalleli.Image"), System.Drawing.Image)
        Me.lblCondParalleli.Location = New System.Drawing.Point(9, 133)
        Me.lblCondParalleli.MaximumSize = New System.Drawing.Size(180, 25)
        Me.lblCondParalleli.MinimumSize = New System.Drawing.Size(180, 25)
        Me.lblCondParalleli.Name = "lblCondParalleli"
        Me.lblCondParalleli.Size = New System.Drawing.Size(180, 25)
        Me.lblCondParalleli.TabIndex = 12
        Me.lblCondParalleli.Tag = "Paralleli"
        Me.lblCondParalleli.Text = "Paralleli"
        Me.lblCondParalleli.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CheckSomma
        '
        Me.CheckSomma.AutoSize = True
        Me.CheckSomma.Location = New System.Drawing.Point(207, 15)
        Me.CheckSomma.Name = "CheckSomma"
        Me.CheckSomma.Size = New System.Drawing.Size(15, 14)
        Me.CheckSomma.TabIndex = 15
        Me.CheckSomma.UseVisualStyleBackColor = True
        '
        'CheckPari
        '
        Me.CheckPari.AutoSize = True
        Me.CheckPari.Location = New System.Drawing.Point(207, 46)
        Me.CheckPari.Name = "CheckPari"
        Me.CheckPari.Size = New System.Drawing.Size(15, 14)
        Me.CheckPari.TabIndex = 16
        Me.CheckPari.UseVisualStyleBackColor = True
        '
        'CheckConsecutivi
        '
        Me.CheckConsecutivi.AutoSize = True
        Me.CheckConsecutivi.Location = New System.Drawing.Point(207, 77)
        Me.CheckConsecutivi.Name = "CheckConsecutivi"
        Me.CheckConsecutivi.Size = New System.Drawing.Size(15, 14)
        Me.CheckConsecutivi.TabIndex = 17
        Me.CheckConsecutivi.UseVisualStyleBackColor = True
        '
        'CheckSimmetrie
        '
        Me.CheckSimmetrie.AutoSize = True
        Me.CheckSimmetrie.Location = New System.Drawing.Point(207, 108)
        Me.CheckSimmetrie.Name = "CheckSimmetrie"
        Me.CheckSimmetrie.Size = New System.Drawing.Size(15, 14)
        Me.CheckSimmetrie.TabIndex = 18
        Me.CheckSimmetrie.UseVisualStyleBackColor = True
        '
        'CheckParalleli
        '
        Me.CheckParalleli.AutoSize = True
        Me.CheckParalleli.Location = New System.Drawing.Point(207, 139)
        Me.CheckParalleli.Name = "CheckParalleli"
        Me.CheckParalleli.Size = New System.Drawing.Size(15, 14)
        Me.CheckParalleli.TabIndex = 19
        Me.CheckParalleli.UseVisualStyleBackColor = True
        '
        'CheckGemelli
        '
        Me.CheckGemelli.AutoSize = True
        Me.CheckGemelli.Location = New System.Drawing.Point(207, 170)
        Me.CheckGemelli.Name = "CheckGemelli"
        Me.CheckGemelli.Size = New System.Drawing.Size(15, 14)
        Me.CheckGemelli.TabIndex = 23
        Me.CheckGemelli.UseVisualStyleBackColor = True
        '
        'lblCondGemelli
        '
        Me.lblCondGemelli.AutoSize = True
        Me.lblCondGemelli.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblCondGemelli.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCondGemelli.ForeColor = System.Drawing.Color.Gray
        Me.lblCondGemelli.Image = CType(resources.GetObject("lblCondGemelli.Image"), System.Drawing.Image)
        Me.lblCondGemelli.Location = New System.Drawing.Point(9, 164)
        Me.lblCondGemelli.MaximumSize = New System.Drawing.Size(180, 25)
        Me.lblCondGemelli.MinimumSize = New System.Drawing.Size(180, 25)
        Me.lblCondGemelli.Name = "lblCondGemelli"
        Me.lblCondGemelli.Size = New System.Drawing.Size(180, 25)
        Me.lblCondGemelli.TabIndex = 22
        Me.lblCondGemelli.Tag = "Gemelli"
        Me.lblCondGemelli.Text = "Gemelli"
        Me.lblCondGemelli.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CheckDecine
        '
        Me.CheckDecine.AutoSize = True
        Me.CheckDecine.Location = New System.Drawing.Point(207, 201)
        Me.CheckDecine.Name = "CheckDecine"
        Me.CheckDecine.Size = New System.Drawing.Size(15, 14)
        Me.CheckDecine.TabIndex = 25
        Me.CheckDecine.UseVisualStyleBackColor = True
        '
        'lblCondDecine
        '
        Me.lblCondDecine.AutoSize = True
        Me.lblCondDecine.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblCondDecine.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCondDecine.ForeColor = System.Drawing.Color.Gray
        Me.lblCondDecine.Image = CType(resources.GetObject("lblCondDecine.Image"), System.Drawing.Image)
        Me.lblCondDecine.Location = New System.Drawing.Point(9, 195)
        Me.lblCondDecine.MaximumSize = New System.Drawing.Size(180, 25)
        Me.lblCondDecine.MinimumSize = New System.Drawing.Size(180, 25)
        Me.lblCondDecine.Name = "lblCondDecine"
        Me.lblCondDecine.Size = New System.Drawing.Size(180, 25)
        Me.lblCondDecine.TabIndex = 24
        Me.lblCondDecine.Tag = "Decine"
        Me.lblCondDecine.Text = "Decine"
        Me.lblCondDecine.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CheckVertibili
        '
        Me.CheckVertibili.AutoSize = True
        Me.CheckVertibili.Location = New System.Drawing.Point(207, 264)
        Me.CheckVertibili.Name = "CheckVertibili"
        Me.CheckVertibili.Size = New System.Drawing.Size(15, 14)
        Me.CheckVertibili.TabIndex = 29
        Me.CheckVertibili.UseVisualStyleBackColor = True
        '
        'lblCondVertibili
        '
        Me.lblCondVertibili.AutoSize = True
        Me.lblCondVertibili.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblCondVertibili.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCondVertibili.ForeColor = System.Drawing.Color.Gray
        Me.lblCondVertibili.Image = CType(resources.GetObject("lblCondVertibili.Image"), System.Drawing.Image)
        Me.lblCondVertibili.Location = New System.Drawing.Point(9, 258)
        Me.lblCondVertibili.MaximumSize = New System.Drawing.Size(180, 25)
        Me.lblCondVertibili.MinimumSize = New System.Drawing.Size(180, 25)
        Me.lblCondVertibili.Name = "lblCondVertibili"
        Me.lblCondVertibili.Size = New System.Drawing.Size(180, 25)
        Me.lblCondVertibili.TabIndex = 28
        Me.lblCondVertibili.Tag = "Vertibili"
        Me.lblCondVertibili.Text = "Vertibili"
        Me.lblCondVertibili.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CheckComplementari
        '
        Me.CheckComplementari.AutoSize = True
        Me.CheckComplementari.Location = New System.Drawing.Point(207, 233)
        Me.CheckComplementari.Name = "CheckComplementari"
        Me.CheckComplementari.Size = New System.Drawing.Size(15, 14)
        Me.CheckComplementari.TabIndex = 27
        Me.CheckComplementari.UseVisualStyleBackColor = True
        '
        'lblCondComplementari
        '
        Me.lblCondComplementari.AutoSize = True
        Me.lblCondComplementari.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblCondComplementari.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCondComplementari.ForeColor = System.Drawing.Color.Gray
        Me.lblCondComplementari.Image = CType(resources.GetObject("lblCondComplementari.Image"), System.Drawing.Image)
        Me.lblCondComplementari.Location = New System.Drawing.Point(9, 227)
        Me.lblCondComplementari.MaximumSize = New System.Drawing.Size(180, 25)
        Me.lblCondComplementari.MinimumSize = New System.Drawing.Size(180, 25)
        Me.lblCondComplementari.Name = "lblCondComplementari"
        Me.lblCondComplementari.Size = New System.Drawing.Size(180, 25)
        Me.lblCondComplementari.TabIndex = 26
        Me.lblCondComplementari.Tag = "Complementari"
        Me.lblCondComplementari.Text = "Complementari"
        Me.lblCondComplementari.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCondCadenze
        '
        Me.lblCondCadenze.AutoSize = True
        Me.lblCondCadenze.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblCondCadenze.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCondCadenze.ForeColor = System.Drawing.Color.Gray
        Me.lblCondCadenze.Image = CType(resources.GetObject("lblCondCadenze.Image"), System.Drawing.Image)
        Me.lblCondCadenze.Location = New System.Drawing.Point(9, 289)
        Me.lblCondCadenze.MaximumSize = New System.Drawing.Size(180, 25)
        Me.lblCondCadenze.MinimumSize = New System.Drawing.Size(180, 25)
        Me.lblCondCadenze.Name = "lblCondCadenze"
        Me.lblCondCadenze.Size = New System.Drawing.Size(180, 25)
        Me.lblCondCadenze.TabIndex = 30
        Me.lblCondCadenze.Tag = "Cadenze"
        Me.lblCondCadenze.Text = "Cadenze"
        Me.lblCondCadenze.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CheckCadenze
        '
        Me.CheckCadenze.AutoSize = True
        Me.CheckCadenze.Location = New System.Drawing.Point(207, 295)
        Me.CheckCadenze.Name = "CheckCadenze"
        Me.CheckCadenze.Size = New System.Drawing.Size(15, 14)
        Me.CheckCadenze.TabIndex = 31
        Me.CheckCadenze.UseVisualStyleBackColor = True
        '
        'formCondizionamenti
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(234, 325)
        Me.Controls.Add(Me.CheckCadenze)
        Me.Controls.Add(Me.lblCondCadenze)
        Me.Controls.Add(Me.CheckVertibili)
        Me.Controls.Add(Me.lblCondVertibili)
        Me.Controls.Add(Me.CheckComplementari)
        Me.Controls.Add(Me.lblCondComplementari)
        Me.Controls.Add(Me.CheckDecine)
        Me.Controls.Add(Me.lblCondDecine)
        Me.Controls.Add(Me.CheckGemelli)
        Me.Controls.Add(Me.lblCondGemelli)
        Me.Controls.Add(Me.CheckParalleli)
        Me.Controls.Add(Me.CheckSimmetrie)
        Me.Controls.Add(Me.CheckConsecutivi)
        Me.Controls.Add(Me.CheckPari)
        Me.Controls.Add(Me.CheckSomma)
        Me.Controls.Add(Me.lblCondParalleli)
        Me.Controls.Add(Me.lblCondSimmetrie)
        Me.Controls.Add(Me.lblCondConsecutivi)
        Me.Controls.Add(Me.lblCondPari)
        Me.Controls.Add(Me.lblCondSomma)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "formCondizionamenti"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Tag = "Condizionamenti"
        Me.Text = "Condizionamenti"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblCondSomma As System.Windows.Forms.Label
    Friend WithEvents lblCondPari As System.Windows.Forms.Label
    Friend WithEvents lblCondSimmetrie As System.Windows.Forms.Label
    Friend WithEvents lblCondConsecutivi As System.Windows.Forms.Label
    Friend WithEvents lblCondParalleli As System.Windows.Forms.Label
    Friend WithEvents CheckSomma As System.Windows.Forms.CheckBox
    Friend WithEvents CheckPari As System.Windows.Forms.CheckBox
    Friend WithEvents CheckConsecutivi As System.Windows.Forms.CheckBox
    Friend WithEvents CheckSimmetrie As System.Windows.Forms.CheckBox
    Friend WithEvents CheckParalleli As System.Windows.Forms.CheckBox
    Friend WithEvents CheckGemelli As System.Windows.Forms.CheckBox
    Friend WithEvents lblCondGemelli As System.Windows.Forms.Label
    Friend WithEvents CheckDecine As System.Windows.Forms.CheckBox
    Friend WithEvents lblCondDecine As System.Windows.Forms.Label
    Friend WithEvents CheckVertibili As System.Windows.Forms.CheckBox
    Friend WithEvents lblCondVertibili As System.Windows.Forms.Label
    Friend WithEvents CheckComplementari As System.Windows.Forms.CheckBox
    Friend WithEvents lblCondComplementari As System.Windows.Forms.Label
    Friend WithEvents lblCondCadenze As System.Windows.Forms.Label
    Friend WithEvents CheckCadenze As System.Windows.Forms.CheckBox
End Class
