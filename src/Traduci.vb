Imports System.Text.RegularExpressions
Imports System.Resources
Module Traduci

    ''' <summary>
    ''' Accepts an optional sign, digits with optional commas, an optional fraction and an exponent
    ''' whose sign is required: 1,234.5 and .5 match, and 1e+5 matches but 1e5 does not.
    ''' </summary>
    Public isNumber As New Regex("(^[-+]?\d+(,?\d*)*\.?\d*([Ee][-+]\d*)?$)|(^[-+]?\d?(,?\d*)*\.\d+([Ee][-+]\d*)?$)")
    ''' <summary>
    ''' Lookups read the Common resources of this assembly for the current UI culture; each
    ''' translation helper uses the control's current text as the key.
    ''' </summary>
    Public resMgr As ResourceManager = New ResourceManager("Eurojackpot_3000.Common", System.Reflection.Assembly.GetExecutingAssembly())

    Public Sub tradTool(ByRef ctrlMenu As ToolStrip)
        Dim ctrl As Object
        For Each ctrl In ctrlMenu.Items
            If TypeOf ctrl Is ToolStripButton Then
                ' GetString returns Nothing for an unknown key, so untranslated buttons keep their
                ' text; the tooltip copies the translated text.
                If resMgr.GetString(CType(ctrl, ToolStripButton).Text) IsNot Nothing Then
                    CType(ctrl, ToolStripButton).Text = resMgr.GetString(CType(ctrl, ToolStripButton).Text)
                    CType(ctrl, ToolStripButton).ToolTipText = CType(ctrl, ToolStripButton).Text
                End If
            End If
        Next
    End Sub

    ''' <summary>
    ''' Walks three menu levels: the top items, their drop-down items and those items' drop-downs.
    ''' Separators and other item types are skipped, and deeper levels stay untranslated.
    ''' </summary>
    Public Sub tradMenu(ByRef ctrlMenu As MenuStrip)
        Dim ctrlPrima, ctrlSeconda, ctrlTerza As Object
        For Each ctrlPrima In ctrlMenu.Items
            If TypeOf ctrlPrima Is ToolStripMenuItem Then
                If resMgr.GetString(CType(ctrlPrima, ToolStripMenuItem).Text) IsNot Nothing Then
                    CType(ctrlPrima, ToolStripMenuItem).Text = resMgr.GetString(CType(ctrlPrima, ToolStripMenuItem).Text)
                End If
                For Each ctrlSeconda In CType(ctrlPrima, ToolStripMenuItem).DropDownItems
                    If TypeOf ctrlSeconda Is ToolStripMenuItem Then
                        If resMgr.GetString(CType(ctrlSeconda, ToolStripMenuItem).Text) IsNot Nothing Then
                            CType(ctrlSeconda, ToolStripMenuItem).Text = resMgr.GetString(CType(ctrlSeconda, ToolStripMenuItem).Text)
                        End If
                        For Each ctrlTerza In CType(ctrlSeconda, ToolStripMenuItem).DropDownItems
                            If TypeOf ctrlTerza Is ToolStripMenuItem Then
                                If resMgr.GetString(CType(ctrlTerza, ToolStripMenuItem).Text) IsNot Nothing Then
                                    CType(ctrlTerza, ToolStripMenuItem).Text = resMgr.GetString(CType(ctrlTerza, ToolStripMenuItem).Text)
                                End If
                            End If
                        Next
                    End If
                Next
            End If
        Next
    End Sub

    Public Sub tradContr(ByRef ctrl As Control)
        Dim cc As Control
        For Each cc In ctrl.Controls
            ' Only these control types have their Text translated; other controls are still walked
            ' for their children below.
            If TypeOf cc Is Label Or TypeOf cc Is CheckBox Or TypeOf cc Is TabPage Or TypeOf cc Is GroupBox Or TypeOf cc Is Button Or TypeOf cc Is RadioButton Then
                If resMgr.GetString(cc.Text) IsNot Nothing Then
                    cc.Text = resMgr.GetString(cc.Text)
                End If
            End If
            If TypeOf cc Is MenuStrip Then
                tradMenu(CType(cc, MenuStrip))
            End If
            If TypeOf cc Is ToolStrip Then
                tradTool(CType(cc, ToolStrip))
            End If
            If TypeOf cc Is DataGridView Then
                For Each col As DataGridViewColumn In CType(cc, DataGridView).Columns
                    If resMgr.GetString(col.HeaderText) IsNot Nothing Then
                        col.HeaderText = resMgr.GetString(col.HeaderText)
                    End If
                Next
            End If
            ' The test is on the parent, which has children whenever this loop runs, so every
            ' child is walked; a child with no controls ends at once in an empty loop.
            If ctrl.HasChildren Then
                tradContr(cc)
            End If
        Next
    End Sub

#Region "Traduzione Statica"

    ''' <summary>
    ''' Translates the form's caption first, then every control beneath it through tradContr.
    ''' </summary>
    Public Sub trad(ByRef frm As Form)
        If resMgr.GetString(frm.Text) IsNot Nothing Then
            frm.Text = resMgr.GetString(frm.Text)
        End If
        tradContr(CType(frm, Control))
    End Sub


    ''' <summary>
    ''' Returns the input itself when no resource exists, so an untranslated message still shows as
    ''' written.
    ''' </summary>
    Public Function tradDirect(ByVal s As String) As String
        If resMgr.GetString(s) IsNot Nothing Then
            Return resMgr.GetString(s)
        End If
        Return s
    End Function

#End Region

End Module
