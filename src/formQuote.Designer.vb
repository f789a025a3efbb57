<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class formQuote
    Inherits formMaster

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(formQuote))
        Me.Annulla = New System.Windows.Forms.Button()
        Me.OK = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.TextBoxQuote = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.labelCostoSis = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.LabelCostoQuota = New System.Windows.Forms.Label()
        Me.LabelCostoSistema = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Annulla
        '
        Me.Annulla.BackColor = System.Drawing.Color.Transparent
        Me.Annulla.Cursor = System.Windows.Forms.Cursors.Default
        Me.Annulla.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Annulla.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Annulla.ForeColor = System.Drawing.Color.SteelBlue
        Me.Annulla.Location = New System.Drawing.Point(504, 115)
        Me.Annulla.Name = "Annulla"
        Me.Annulla.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Annulla.Size = New System.Drawing.Size(70, 25)
        Me.Annulla.TabIndex = 25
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
        Me.OK.Location = New System.Drawing.Point(428, 115)
        Me.OK.Name = "OK"
        Me.OK.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OK.Size = New System.Drawing.Size(70, 25)
        Me.OK.TabIndex = 26
        Me.OK.Text = "Ok"
        Me.OK.UseVisualStyleBackColor = False
        '
        'Panel1
        '
        Me.Panel1.BackgroundImage = CType(resources.GetObject("Panel1.BackgroundImage"), System.Drawing.Image)
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel1.Controls.Add(Me.TextBoxQuote)
        Me.Panel1.Location = New System.Drawing.Point(12, 35)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(150, 60)
        Me.Panel1.TabIndex = 24
        '
        'TextBoxQuote
        '
        Me.TextBoxQuote.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxQuote.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold)
        Me.TextBoxQuote.ForeColor = System.Drawing.Color.SteelBlue
        Me.TextBoxQuote.Location = New System.Drawing.Point(23, 13)
        Me.TextBoxQuote.Name = "TextBoxQuote"
        Me.TextBoxQuote.Size = New System.Drawing.Size(100, 38)
        Me.TextBoxQuote.TabIndex = 20
        Me.TextBoxQuote.TabStop = False
        Me.TextBoxQuote.Text = "3"
        Me.TextBoxQuote.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label1.Location = New System.Drawing.Point(169, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(203, 23)
        Me.Label1.TabIndex = 27
        Me.Label1.Text = "Costo sistema"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel4
        '
        Me.Panel4.BackgroundImage = CType(resources.GetObject("Panel4.BackgroundImage"), System.Drawing.Image)
        Me.Panel4.Controls.Add(Me.labelCostoSis)
        Me.Panel4.Location = New System.Drawing.Point(168, 35)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(200, 60)
        Me.Panel4.TabIndex = 28
        '
        'labelCostoSis
        '
        Me.labelCostoSis.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labelCostoSis.ForeColor = System.Drawing.Color.SteelBlue
        Me.labelCostoSis.Location = New System.Drawing.Point(4, 8)
        Me.labelCostoSis.Name = "labelCostoSis"
        Me.labelCostoSis.Size = New System.Drawing.Size(193, 46)
        Me.labelCostoSis.TabIndex = 4
        Me.labelCostoSis.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label2.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label2.Location = New System.Drawing.Point(375, 9)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(203, 23)
        Me.Label2.TabIndex = 29
        Me.Label2.Text = "Costo quota"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel2
        '
        Me.Panel2.BackgroundImage = CType(resources.GetObject("Panel2.BackgroundImage"), System.Drawing.Image)
        Me.Panel2.Controls.Add(Me.LabelCostoQuota)
        Me.Panel2.Location = New System.Drawing.Point(374, 35)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(200, 60)
        Me.Panel2.TabIndex = 30
        '
        'LabelCostoQuota
        '
        Me.LabelCostoQuota.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCostoQuota.ForeColor = System.Drawing.Color.SteelBlue
        Me.LabelCostoQuota.Location = New System.Drawing.Point(4, 8)
        Me.LabelCostoQuota.Name = "LabelCostoQuota"
        Me.LabelCostoQuota.Size = New System.Drawing.Size(193, 46)
        Me.LabelCostoQuota.TabIndex = 4
        Me.LabelCostoQuota.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelCostoSistema
        '
        Me.LabelCostoSistema.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.LabelCostoSistema.ForeColor = System.Drawing.Color.SteelBlue
        Me.LabelCostoSistema.Location = New System.Drawing.Point(12, 9)
        Me.LabelCostoSistema.Name = "LabelCostoSistema"
        Me.LabelCostoSistema.Size = New System.Drawing.Size(150, 23)
        Me.LabelCostoSistema.TabIndex = 31
        Me.LabelCostoSistema.Text = "Numero quote"
        Me.LabelCostoSistema.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'formQuote
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(583, 152)
        Me.Controls.Add(Me.LabelCostoSistema)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.OK)
        Me.Controls.Add(Me.Annulla)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "formQuote"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Dividi in quote"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Public WithEvents Annulla As System.Windows.Forms.Button
    Public WithEvents OK As System.Windows.Forms.Button
    Friend WithEvents TextBoxQuote As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents labelCostoSis As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents LabelCostoQuota As System.Windows.Forms.Label
    Friend WithEvents LabelCostoSistema As System.Windows.Forms.Label
End Class
