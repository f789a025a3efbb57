<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class formImpostazioni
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(formImpostazioni))
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPageGenerali = New System.Windows.Forms.TabPage()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.PictureBoxEn = New System.Windows.Forms.PictureBox()
        Me.PictureBoxIt = New System.Windows.Forms.PictureBox()
        Me.linguaENG = New System.Windows.Forms.RadioButton()
        Me.linguaITA = New System.Windows.Forms.RadioButton()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TextBoxCostoCol = New System.Windows.Forms.TextBox()
        Me.TabPageCartelle = New System.Windows.Forms.TabPage()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.buttonOpenFolderDefaultSave = New System.Windows.Forms.Button()
        Me.labelDefaultSave = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.buttonOpenFolderApp = New System.Windows.Forms.Button()
        Me.labelAppFolderData = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.labelAppFolder = New System.Windows.Forms.Label()
        Me.TabPageMail = New System.Windows.Forms.TabPage()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TextBoxMail = New System.Windows.Forms.TextBox()
        Me.TextBoxPwd = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TextBoxUsr = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextBoxSmtp = New System.Windows.Forms.TextBox()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.ButtonAnnulla = New System.Windows.Forms.Button()
        Me.ButtonOk = New System.Windows.Forms.Button()
        Me.FolderBrowserDialog2 = New System.Windows.Forms.FolderBrowserDialog()
        Me.TabControl1.SuspendLayout()
        Me.TabPageGenerali.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.PictureBoxEn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxIt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        Me.TabPageCartelle.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TabPageMail.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPageGenerali)
        Me.TabControl1.Controls.Add(Me.TabPageCartelle)
        Me.TabControl1.Controls.Add(Me.TabPageMail)
        Me.TabControl1.Location = New System.Drawing.Point(11, 12)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(500, 400)
        Me.TabControl1.TabIndex = 0
        '
        'TabPageGenerali
        '
        Me.TabPageGenerali.Controls.Add(Me.GroupBox4)
        Me.TabPageGenerali.Controls.Add(Me.GroupBox5)
        Me.TabPageGenerali.Location = New System.Drawing.Point(4, 22)
        Me.TabPageGenerali.Name = "TabPageGenerali"
        Me.TabPageGenerali.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageGenerali.Size = New System.Drawing.Size(492, 374)
        Me.TabPageGenerali.TabIndex = 1
        Me.TabPageGenerali.Text = "Impostazioni generali"
        Me.TabPageGenerali.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.PictureBoxEn)
        Me.GroupBox4.Controls.Add(Me.PictureBoxIt)
        Me.GroupBox4.Controls.Add(Me.linguaENG)
        Me.GroupBox4.Controls.Add(Me.linguaITA)
        Me.GroupBox4.Location = New System.Drawing.Point(20, 141)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(210, 113)
        Me.GroupBox4.TabIndex = 4
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Lingua"
        '
        'PictureBoxEn
        '
        Me.PictureBoxEn.Image = CType(resources.GetObject("PictureBoxEn.Image"), System.Drawing.Image)
        Me.PictureBoxEn.Location = New System.Drawing.Point(123, 44)
        Me.PictureBoxEn.Name = "PictureBoxEn"
        Me.PictureBoxEn.Size = New System.Drawing.Size(32, 32)
        Me.PictureBoxEn.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxEn.TabIndex = 4
        Me.PictureBoxEn.TabStop = False
        '
        'PictureBoxIt
        '
        Me.PictureBoxIt.Image = CType(resources.GetObject("PictureBoxIt.Image"), System.Drawing.Image)
        Me.PictureBoxIt.Location = New System.Drawing.Point(123, 44)
        Me.PictureBoxIt.Name = "PictureBoxIt"
        Me.PictureBoxIt.Size = New System.Drawing.Size(32, 32)
        Me.PictureBoxIt.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxIt.TabIndex = 3
        Me.PictureBoxIt.TabStop = False
        '
        'linguaENG
        '
        Me.linguaENG.AutoSize = True
        Me.linguaENG.Location = New System.Drawing.Point(38, 63)
        Me.linguaENG.Name = "linguaENG"
        Me.linguaENG.Size = New System.Drawing.Size(59, 17)
        Me.linguaENG.TabIndex = 2
        Me.linguaENG.TabStop = True
        Me.linguaENG.Text = "English"
        Me.linguaENG.UseVisualStyleBackColor = True
        '
        'linguaITA
        '
        Me.linguaITA.AutoSize = True
        Me.linguaITA.Location = New System.Drawing.Point(38, 39)
        Me.linguaITA.Name = "linguaITA"
        Me.linguaITA.Size = New System.Drawing.Size(59, 17)
        Me.linguaITA.TabIndex = 1
        Me.linguaITA.TabStop = True
        Me.linguaITA.Text = "Italiano"
        Me.linguaITA.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Label2)
        Me.GroupBox5.Controls.Add(Me.TextBoxCostoCol)
        Me.GroupBox5.Location = New System.Drawing.Point(20, 25)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(210, 101)
        Me.GroupBox5.TabIndex = 3
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Costo colonna"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(35, 45)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(29, 13)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Euro"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBoxCostoCol
        '
        Me.TextBoxCostoCol.Location = New System.Drawing.Point(70, 42)
        Me.TextBoxCostoCol.Name = "TextBoxCostoCol"
        Me.TextBoxCostoCol.Size = New System.Drawing.Size(85, 20)
        Me.TextBoxCostoCol.TabIndex = 0
        Me.TextBoxCostoCol.Text = "2.00"
        Me.TextBoxCostoCol.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TabPageCartelle
        '
        Me.TabPageCartelle.Controls.Add(Me.GroupBox3)
        Me.TabPageCartelle.Controls.Add(Me.GroupBox2)
        Me.TabPageCartelle.Controls.Add(Me.GroupBox1)
        Me.TabPageCartelle.Location = New System.Drawing.Point(4, 22)
        Me.TabPageCartelle.Name = "TabPageCartelle"
        Me.TabPageCartelle.Size = New System.Drawing.Size(492, 374)
        Me.TabPageCartelle.TabIndex = 3
        Me.TabPageCartelle.Text = "Impostazioni cartelle"
        Me.TabPageCartelle.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.buttonOpenFolderDefaultSave)
        Me.GroupBox3.Controls.Add(Me.labelDefaultSave)
        Me.GroupBox3.Location = New System.Drawing.Point(20, 193)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(450, 73)
        Me.GroupBox3.TabIndex = 4
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Cartella salvataggio sistemi"
        '
        'buttonOpenFolderDefaultSave
        '
        Me.buttonOpenFolderDefaultSave.Location = New System.Drawing.Point(328, 23)
        Me.buttonOpenFolderDefaultSave.Name = "buttonOpenFolderDefaultSave"
        Me.buttonOpenFolderDefaultSave.Size = New System.Drawing.Size(103, 32)
        Me.buttonOpenFolderDefaultSave.TabIndex = 2
        Me.buttonOpenFolderDefaultSave.Text = "Seleziona cartella"
        Me.buttonOpenFolderDefaultSave.UseVisualStyleBackColor = True
        '
        'labelDefaultSave
        '
        Me.labelDefaultSave.AutoSize = True
        Me.labelDefaultSave.Location = New System.Drawing.Point(19, 33)
        Me.labelDefaultSave.Name = "labelDefaultSave"
        Me.labelDefaultSave.Size = New System.Drawing.Size(165, 13)
        Me.labelDefaultSave.TabIndex = 0
        Me.labelDefaultSave.Text = "C:\Programmi\Eurojackpot 3000\"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.buttonOpenFolderApp)
        Me.GroupBox2.Controls.Add(Me.labelAppFolderData)
        Me.GroupBox2.Location = New System.Drawing.Point(20, 114)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(450, 73)
        Me.GroupBox2.TabIndex = 3
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Cartella dati applicazione"
        '
        'buttonOpenFolderApp
        '
        Me.buttonOpenFolderApp.Location = New System.Drawing.Point(328, 23)
        Me.buttonOpenFolderApp.Name = "buttonOpenFolderApp"
        Me.buttonOpenFolderApp.Size = New System.Drawing.Size(103, 32)
        Me.buttonOpenFolderApp.TabIndex = 1
        Me.buttonOpenFolderApp.Text = "Apri cartella"
        Me.buttonOpenFolderApp.UseVisualStyleBackColor = True
        '
        'labelAppFolderData
        '
        Me.labelAppFolderData.AutoSize = True
        Me.labelAppFolderData.Location = New System.Drawing.Point(19, 33)
        Me.labelAppFolderData.Name = "labelAppFolderData"
        Me.labelAppFolderData.Size = New System.Drawing.Size(165, 13)
        Me.labelAppFolderData.TabIndex = 0
        Me.labelAppFolderData.Text = "C:\Programmi\Eurojackpot 3000\"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.labelAppFolder)
        Me.GroupBox1.Location = New System.Drawing.Point(20, 25)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(450, 73)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Cartella applicazione"
        '
        'labelAppFolder
        '
        Me.labelAppFolder.AutoSize = True
        Me.labelAppFolder.Location = New System.Drawing.Point(19, 33)
        Me.labelAppFolder.Name = "labelAppFolder"
        Me.labelAppFolder.Size = New System.Drawing.Size(165, 13)
        Me.labelAppFolder.TabIndex = 0
        Me.labelAppFolder.Text = "C:\Programmi\Eurojackpot 3000\"
        '
        'TabPageMail
        '
        Me.TabPageMail.Controls.Add(Me.GroupBox6)
        Me.TabPageMail.Location = New System.Drawing.Point(4, 22)
        Me.TabPageMail.Name = "TabPageMail"
        Me.TabPageMail.Size = New System.Drawing.Size(492, 374)
        Me.TabPageMail.TabIndex = 4
        Me.TabPageMail.Text = "Impostazioni mail"
        Me.TabPageMail.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Label4)
        Me.GroupBox6.Controls.Add(Me.Label5)
        Me.GroupBox6.Controls.Add(Me.TextBoxMail)
        Me.GroupBox6.Controls.Add(Me.TextBoxPwd)
        Me.GroupBox6.Controls.Add(Me.Label3)
        Me.GroupBox6.Controls.Add(Me.TextBoxUsr)
        Me.GroupBox6.Controls.Add(Me.Label1)
        Me.GroupBox6.Controls.Add(Me.TextBoxSmtp)
        Me.GroupBox6.Location = New System.Drawing.Point(19, 22)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(448, 202)
        Me.GroupBox6.TabIndex = 4
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Account di posta"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(70, 156)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(66, 13)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Indirizzo mail"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(83, 120)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(53, 13)
        Me.Label5.TabIndex = 5
        Me.Label5.Text = "Password"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBoxMail
        '
        Me.TextBoxMail.Location = New System.Drawing.Point(142, 153)
        Me.TextBoxMail.Name = "TextBoxMail"
        Me.TextBoxMail.Size = New System.Drawing.Size(196, 20)
        Me.TextBoxMail.TabIndex = 3
        '
        'TextBoxPwd
        '
        Me.TextBoxPwd.Location = New System.Drawing.Point(142, 117)
        Me.TextBoxPwd.Name = "TextBoxPwd"
        Me.TextBoxPwd.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TextBoxPwd.Size = New System.Drawing.Size(196, 20)
        Me.TextBoxPwd.TabIndex = 2
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(81, 84)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(55, 13)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Username"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBoxUsr
        '
        Me.TextBoxUsr.Location = New System.Drawing.Point(142, 81)
        Me.TextBoxUsr.Name = "TextBoxUsr"
        Me.TextBoxUsr.Size = New System.Drawing.Size(196, 20)
        Me.TextBoxUsr.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(105, 48)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(31, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Smtp"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBoxSmtp
        '
        Me.TextBoxSmtp.Location = New System.Drawing.Point(142, 45)
        Me.TextBoxSmtp.Name = "TextBoxSmtp"
        Me.TextBoxSmtp.Size = New System.Drawing.Size(196, 20)
        Me.TextBoxSmtp.TabIndex = 0
        '
        'ButtonAnnulla
        '
        Me.ButtonAnnulla.BackColor = System.Drawing.Color.Transparent
        Me.ButtonAnnulla.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonAnnulla.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonAnnulla.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonAnnulla.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ButtonAnnulla.ForeColor = System.Drawing.Color.SteelBlue
        Me.ButtonAnnulla.Location = New System.Drawing.Point(437, 421)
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
        Me.ButtonOk.Location = New System.Drawing.Point(359, 421)
        Me.ButtonOk.Name = "ButtonOk"
        Me.ButtonOk.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonOk.Size = New System.Drawing.Size(70, 25)
        Me.ButtonOk.TabIndex = 27
        Me.ButtonOk.Text = "Ok"
        Me.ButtonOk.UseVisualStyleBackColor = False
        '
        'formImpostazioni
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.ButtonAnnulla
        Me.ClientSize = New System.Drawing.Size(521, 455)
        Me.Controls.Add(Me.ButtonAnnulla)
        Me.Controls.Add(Me.ButtonOk)
        Me.Controls.Add(Me.TabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "formImpostazioni"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Impostazioni"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPageGenerali.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.PictureBoxEn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxIt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.TabPageCartelle.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.TabPageMail.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPageGenerali As System.Windows.Forms.TabPage
    Friend WithEvents TabPageCartelle As System.Windows.Forms.TabPage
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents labelAppFolderData As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents labelAppFolder As System.Windows.Forms.Label
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextBoxCostoCol As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents labelDefaultSave As System.Windows.Forms.Label
    Friend WithEvents buttonOpenFolderApp As System.Windows.Forms.Button
    Friend WithEvents buttonOpenFolderDefaultSave As System.Windows.Forms.Button
    Public WithEvents ButtonAnnulla As System.Windows.Forms.Button
    Public WithEvents ButtonOk As System.Windows.Forms.Button
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents linguaENG As System.Windows.Forms.RadioButton
    Friend WithEvents linguaITA As System.Windows.Forms.RadioButton
    Friend WithEvents PictureBoxIt As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxEn As System.Windows.Forms.PictureBox
    Friend WithEvents FolderBrowserDialog2 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents TabPageMail As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBoxSmtp As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TextBoxUsr As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TextBoxMail As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TextBoxPwd As System.Windows.Forms.TextBox

End Class
