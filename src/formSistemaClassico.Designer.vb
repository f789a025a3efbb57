<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class formSistemaClassico
    Inherits formMaster

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(Disposing)
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'Nota: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel
        Me.LabelConcorso = New System.Windows.Forms.Label
        Me.TextNumeroConcorso = New System.Windows.Forms.TextBox
        Me.LabelData = New System.Windows.Forms.Label
        Me.DataSistema = New System.Windows.Forms.DateTimePicker
        Me.LabelNumeri = New System.Windows.Forms.Label
        Me.LabelEuronumeri = New System.Windows.Forms.Label
        Me.LabelFisse = New System.Windows.Forms.Label
        Me.LabelTitolo1 = New System.Windows.Forms.Label
        Me.labelNumSel = New System.Windows.Forms.Label
        Me.LabelTitolo2 = New System.Windows.Forms.Label
        Me.LabelEuronumSel = New System.Windows.Forms.Label
        Me.LabelTitolo3 = New System.Windows.Forms.Label
        Me.labelColInt = New System.Windows.Forms.Label
        Me.LabelTitolo4 = New System.Windows.Forms.Label
        Me.labelColCond = New System.Windows.Forms.Label
        Me.LabelTitolo5 = New System.Windows.Forms.Label
        Me.labelColRid = New System.Windows.Forms.Label
        Me.LabelTitolo6 = New System.Windows.Forms.Label
        Me.labelCostoSis = New System.Windows.Forms.Label
        Me.LabelGaranzia = New System.Windows.Forms.Label
        Me.ComboGaranzia = New System.Windows.Forms.ComboBox
        Me.SuspendLayout()
        '
        'LabelConcorso
        '
        Me.LabelConcorso.AutoSize = True
        Me.LabelConcorso.Location = New System.Drawing.Point(12, 15)
        Me.LabelConcorso.Name = "LabelConcorso"
        Me.LabelConcorso.Text = "Concorso"
        '
        'TextNumeroConcorso
        '
        Me.TextNumeroConcorso.Location = New System.Drawing.Point(90, 12)
        Me.TextNumeroConcorso.MaxLength = 6
        Me.TextNumeroConcorso.Name = "TextNumeroConcorso"
        Me.TextNumeroConcorso.Size = New System.Drawing.Size(60, 20)
        Me.TextNumeroConcorso.Text = "0"
        '
        'LabelData
        '
        Me.LabelData.AutoSize = True
        Me.LabelData.Location = New System.Drawing.Point(170, 15)
        Me.LabelData.Name = "LabelData"
        Me.LabelData.Text = "Data"
        '
        'DataSistema
        '
        Me.DataSistema.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.DataSistema.Location = New System.Drawing.Point(220, 12)
        Me.DataSistema.Name = "DataSistema"
        Me.DataSistema.Size = New System.Drawing.Size(110, 20)
        '
        'LabelNumeri
        '
        Me.LabelNumeri.AutoSize = True
        Me.LabelNumeri.Location = New System.Drawing.Point(12, 45)
        Me.LabelNumeri.Name = "LabelNumeri"
        Me.LabelNumeri.Text = "Numeri"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 10
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(12, 62)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 5
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(350, 175)
        '
        'LabelEuronumeri
        '
        Me.LabelEuronumeri.AutoSize = True
        Me.LabelEuronumeri.Location = New System.Drawing.Point(12, 245)
        Me.LabelEuronumeri.Name = "LabelEuronumeri"
        Me.LabelEuronumeri.Text = "Euronumeri"
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 8
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(12, 262)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 1
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(280, 35)
        '
        'LabelFisse
        '
        Me.LabelFisse.AutoSize = True
        Me.LabelFisse.Location = New System.Drawing.Point(12, 305)
        Me.LabelFisse.Name = "LabelFisse"
        Me.LabelFisse.Text = "Tasto destro su un numero scelto: numero fisso"
        '
        'LabelTitolo1
        '
        Me.LabelTitolo1.AutoSize = True
        Me.LabelTitolo1.Location = New System.Drawing.Point(380, 62)
        Me.LabelTitolo1.Name = "LabelTitolo1"
        Me.LabelTitolo1.Text = "Numeri selezionati"
        '
        'labelNumSel
        '
        Me.labelNumSel.Location = New System.Drawing.Point(520, 62)
        Me.labelNumSel.Name = "labelNumSel"
        Me.labelNumSel.Size = New System.Drawing.Size(80, 15)
        '
        'LabelTitolo2
        '
        Me.LabelTitolo2.AutoSize = True
        Me.LabelTitolo2.Location = New System.Drawing.Point(380, 87)
        Me.LabelTitolo2.Name = "LabelTitolo2"
        Me.LabelTitolo2.Text = "Euronumeri selezionati"
        '
        'LabelEuronumSel
        '
        Me.LabelEuronumSel.Location = New System.Drawing.Point(520, 87)
        Me.LabelEuronumSel.Name = "LabelEuronumSel"
        Me.LabelEuronumSel.Size = New System.Drawing.Size(80, 15)
        '
        'LabelTitolo3
        '
        Me.LabelTitolo3.AutoSize = True
        Me.LabelTitolo3.Location = New System.Drawing.Point(380, 112)
        Me.LabelTitolo3.Name = "LabelTitolo3"
        Me.LabelTitolo3.Text = "Colonne integrali"
        '
        'labelColInt
        '
        Me.labelColInt.Location = New System.Drawing.Point(520, 112)
        Me.labelColInt.Name = "labelColInt"
        Me.labelColInt.Size = New System.Drawing.Size(80, 15)
        '
        'LabelTitolo4
        '
        Me.LabelTitolo4.AutoSize = True
        Me.LabelTitolo4.Location = New System.Drawing.Point(380, 137)
        Me.LabelTitolo4.Name = "LabelTitolo4"
        Me.LabelTitolo4.Text = "Colonne condizionate"
        '
        'labelColCond
        '
        Me.labelColCond.Location = New System.Drawing.Point(520, 137)
        Me.labelColCond.Name = "labelColCond"
        Me.labelColCond.Size = New System.Drawing.Size(80, 15)
        '
        'LabelTitolo5
        '
        Me.LabelTitolo5.AutoSize = True
        Me.LabelTitolo5.Location = New System.Drawing.Point(380, 162)
        Me.LabelTitolo5.Name = "LabelTitolo5"
        Me.LabelTitolo5.Text = "Colonne ridotte"
        '
        'labelColRid
        '
        Me.labelColRid.Location = New System.Drawing.Point(520, 162)
        Me.labelColRid.Name = "labelColRid"
        Me.labelColRid.Size = New System.Drawing.Size(80, 15)
        '
        'LabelTitolo6
        '
        Me.LabelTitolo6.AutoSize = True
        Me.LabelTitolo6.Location = New System.Drawing.Point(380, 187)
        Me.LabelTitolo6.Name = "LabelTitolo6"
        Me.LabelTitolo6.Text = "Costo sistema"
        '
        'labelCostoSis
        '
        Me.labelCostoSis.Location = New System.Drawing.Point(520, 187)
        Me.labelCostoSis.Name = "labelCostoSis"
        Me.labelCostoSis.Size = New System.Drawing.Size(80, 15)
        '
        'LabelGaranzia
        '
        Me.LabelGaranzia.AutoSize = True
        Me.LabelGaranzia.Location = New System.Drawing.Point(380, 215)
        Me.LabelGaranzia.Name = "LabelGaranzia"
        Me.LabelGaranzia.Text = "Garanzia"
        '
        'ComboGaranzia
        '
        Me.ComboGaranzia.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboGaranzia.Items.AddRange(New Object() {"1", "2", "3", "4", "5"})
        Me.ComboGaranzia.Location = New System.Drawing.Point(520, 212)
        Me.ComboGaranzia.Name = "ComboGaranzia"
        Me.ComboGaranzia.Size = New System.Drawing.Size(50, 21)
        '
        'formSistemaClassico
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(620, 330)
        Me.Controls.Add(Me.LabelConcorso)
        Me.Controls.Add(Me.TextNumeroConcorso)
        Me.Controls.Add(Me.LabelData)
        Me.Controls.Add(Me.DataSistema)
        Me.Controls.Add(Me.LabelNumeri)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.LabelEuronumeri)
        Me.Controls.Add(Me.TableLayoutPanel2)
        Me.Controls.Add(Me.LabelFisse)
        Me.Controls.Add(Me.LabelTitolo1)
        Me.Controls.Add(Me.labelNumSel)
        Me.Controls.Add(Me.LabelTitolo2)
        Me.Controls.Add(Me.LabelEuronumSel)
        Me.Controls.Add(Me.LabelTitolo3)
        Me.Controls.Add(Me.labelColInt)
        Me.Controls.Add(Me.LabelTitolo4)
        Me.Controls.Add(Me.labelColCond)
        Me.Controls.Add(Me.LabelTitolo5)
        Me.Controls.Add(Me.labelColRid)
        Me.Controls.Add(Me.LabelTitolo6)
        Me.Controls.Add(Me.labelCostoSis)
        Me.Controls.Add(Me.LabelGaranzia)
        Me.Controls.Add(Me.ComboGaranzia)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "formSistemaClassico"
        Me.Text = "Sistema classico"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents LabelConcorso As System.Windows.Forms.Label
    Friend WithEvents TextNumeroConcorso As System.Windows.Forms.TextBox
    Friend WithEvents LabelData As System.Windows.Forms.Label
    Friend WithEvents DataSistema As System.Windows.Forms.DateTimePicker
    Friend WithEvents LabelNumeri As System.Windows.Forms.Label
    Friend WithEvents LabelEuronumeri As System.Windows.Forms.Label
    Friend WithEvents LabelFisse As System.Windows.Forms.Label
    Friend WithEvents LabelTitolo1 As System.Windows.Forms.Label
    Friend WithEvents labelNumSel As System.Windows.Forms.Label
    Friend WithEvents LabelTitolo2 As System.Windows.Forms.Label
    Friend WithEvents LabelEuronumSel As System.Windows.Forms.Label
    Friend WithEvents LabelTitolo3 As System.Windows.Forms.Label
    Friend WithEvents labelColInt As System.Windows.Forms.Label
    Friend WithEvents LabelTitolo4 As System.Windows.Forms.Label
    Friend WithEvents labelColCond As System.Windows.Forms.Label
    Friend WithEvents LabelTitolo5 As System.Windows.Forms.Label
    Friend WithEvents labelColRid As System.Windows.Forms.Label
    Friend WithEvents LabelTitolo6 As System.Windows.Forms.Label
    Friend WithEvents labelCostoSis As System.Windows.Forms.Label
    Friend WithEvents LabelGaranzia As System.Windows.Forms.Label
    Friend WithEvents ComboGaranzia As System.Windows.Forms.ComboBox
End Class
