Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DataSet1"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Private tableEstrazioni As EstrazioniDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("Estrazioni")) Is Nothing) Then
                MyBase.Tables.Add(New EstrazioniDataTable(ds.Tables("Estrazioni")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Estrazioni() As EstrazioniDataTable
        Get
            Return Me.tableEstrazioni
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DataSet1 = CType(MyBase.Clone,DataSet1)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("Estrazioni")) Is Nothing) Then
                MyBase.Tables.Add(New EstrazioniDataTable(ds.Tables("Estrazioni")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableEstrazioni = CType(MyBase.Tables("Estrazioni"),EstrazioniDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEstrazioni) Is Nothing) Then
                Me.tableEstrazioni.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "DataSet1"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DataSet1.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableEstrazioni = New EstrazioniDataTable()
        MyBase.Tables.Add(Me.tableEstrazioni)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeEstrazioni() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As DataSet1 = New DataSet1()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    s2.SetLength(0)
                    schema.Write(s2)
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        xs.Add(dsSchema)
        Return type
    End Function
    
    Public Delegate Sub EstrazioniRowChangeEventHandler(ByVal sender As Object, ByVal e As EstrazioniRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class EstrazioniDataTable
        Inherits Global.System.Data.TypedTableBase(Of EstrazioniRow)
        
        Private columnConcorso As Global.System.Data.DataColumn
        
        Private columnData As Global.System.Data.DataColumn
        
        Private columnn1 As Global.System.Data.DataColumn
        
        Private columnn2 As Global.System.Data.DataColumn
        
        Private columnn3 As Global.System.Data.DataColumn
        
        Private columnn4 As Global.System.Data.DataColumn
        
        Private columnn5 As Global.System.Data.DataColumn
        
        Private columnen1 As Global.System.Data.DataColumn
        
        Private columnen2 As Global.System.Data.DataColumn
        
        Private columnValuta As Global.System.Data.DataColumn
        
        Private columnCinqueDue As Global.System.Data.DataColumn
        
        Private columnQuotaCinqueDue As Global.System.Data.DataColumn
        
        Private columnCinqueUno As Global.System.Data.DataColumn
        
        Private columnQuotaCinqueUno As Global.System.Data.DataColumn
        
        Private columnCinque As Global.System.Data.DataColumn
        
        Private columnQuotaCinque As Global.System.Data.DataColumn
        
        Private columnQuattroDue As Global.System.Data.DataColumn
        
        Private columnQuotaQuattroDue As Global.System.Data.DataColumn
        
        Private columnQuattroUno As Global.System.Data.DataColumn
        
        Private columnQuotaQuattroUno As Global.System.Data.DataColumn
        
        Private columnQuattro As Global.System.Data.DataColumn
        
        Private columnQuotaQuattro As Global.System.Data.DataColumn
        
        Private columnTreDue As Global.System.Data.DataColumn
        
        Private columnQuotaTreDue As Global.System.Data.DataColumn
        
        Private columnDueDue As Global.System.Data.DataColumn
        
        Private columnQuotaDueDue As Global.System.Data.DataColumn
        
        Private columnTreUno As Global.System.Data.DataColumn
        
        Private columnQuotaTreUno As Global.System.Data.DataColumn
        
        Private columnTre As Global.System.Data.DataColumn
        
        Private columnQuotaTre As Global.System.Data.DataColumn
        
        Private columnUnoDue As Global.System.Data.DataColumn
        
        Private columnQuotaUnoDue As Global.System.Data.DataColumn
        
        Private columnDueUno As Global.System.Data.DataColumn
        
        Private columnQuotaDueUno As Global.System.Data.DataColumn
        
        Private columnjackpot As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Estrazioni"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ConcorsoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConcorso
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DataColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnData
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property n1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnn1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property n2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnn2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property n3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnn3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property n4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnn4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property n5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnn5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property en1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnen1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property en2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnen2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ValutaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValuta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CinqueDueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCinqueDue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QuotaCinqueDueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQuotaCinqueDue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CinqueUnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCinqueUno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QuotaCinqueUnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQuotaCinqueUno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CinqueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCinque
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QuotaCinqueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQuotaCinque
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QuattroDueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQuattroDue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QuotaQuattroDueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQuotaQuattroDue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QuattroUnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQuattroUno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QuotaQuattroUnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQuotaQuattroUno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QuattroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQuattro
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QuotaQuattroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQuotaQuattro
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TreDueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTreDue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QuotaTreDueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQuotaTreDue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DueDueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDueDue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QuotaDueDueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQuotaDueDue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TreUnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTreUno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QuotaTreUnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQuotaTreUno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTre
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QuotaTreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQuotaTre
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UnoDueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnoDue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QuotaUnoDueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQuotaUnoDue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DueUnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDueUno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QuotaDueUnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQuotaDueUno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property jackpotColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnjackpot
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As EstrazioniRow
            Get
                Return CType(Me.Rows(index),EstrazioniRow)
            End Get
        End Property
        
        Public Event EstrazioniRowChanging As EstrazioniRowChangeEventHandler
        
        Public Event EstrazioniRowChanged As EstrazioniRowChangeEventHandler
        
        Public Event EstrazioniRowDeleting As EstrazioniRowChangeEventHandler
        
        Public Event EstrazioniRowDeleted As EstrazioniRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddEstrazioniRow(ByVal row As EstrazioniRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddEstrazioniRow( _
                    ByVal Concorso As Integer,  _
                    ByVal Data As Date,  _
                    ByVal n1 As Integer,  _
                    ByVal n2 As Integer,  _
                    ByVal n3 As Integer,  _
                    ByVal n4 As Integer,  _
                    ByVal n5 As Byte,  _
                    ByVal en1 As Integer,  _
                    ByVal en2 As Integer,  _
                    ByVal Valuta As String,  _
                    ByVal CinqueDue As Integer,  _
                    ByVal QuotaCinqueDue As String,  _
                    ByVal CinqueUno As Integer,  _
                    ByVal QuotaCinqueUno As String,  _
                    ByVal Cinque As Integer,  _
                    ByVal QuotaCinque As String,  _
                    ByVal QuattroDue As Integer,  _
                    ByVal QuotaQuattroDue As String,  _
                    ByVal QuattroUno As Integer,  _
                    ByVal QuotaQuattroUno As String,  _
                    ByVal Quattro As Integer,  _
                    ByVal QuotaQuattro As String,  _
                    ByVal TreDue As Integer,  _
                    ByVal QuotaTreDue As String,  _
                    ByVal DueDue As Integer,  _
                    ByVal QuotaDueDue As String,  _
                    ByVal TreUno As Integer,  _
                    ByVal QuotaTreUno As String,  _
                    ByVal Tre As Integer,  _
                    ByVal QuotaTre As String,  _
                    ByVal UnoDue As Integer,  _
                    ByVal QuotaUnoDue As String,  _
                    ByVal DueUno As Integer,  _
                    ByVal QuotaDueUno As String,  _
                    ByVal jackpot As String) As EstrazioniRow
            Dim rowEstrazioniRow As EstrazioniRow = CType(Me.NewRow,EstrazioniRow)
            Dim columnValuesArray() As Object = New Object() {Concorso, Data, n1, n2, n3, n4, n5, en1, en2, Valuta, CinqueDue, QuotaCinqueDue, CinqueUno, QuotaCinqueUno, Cinque, QuotaCinque, QuattroDue, QuotaQuattroDue, QuattroUno, QuotaQuattroUno, Quattro, QuotaQuattro, TreDue, QuotaTreDue, DueDue, QuotaDueDue, TreUno, QuotaTreUno, Tre, QuotaTre, UnoDue, QuotaUnoDue, DueUno, QuotaDueUno, jackpot}
            rowEstrazioniRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowEstrazioniRow)
            Return rowEstrazioniRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByData(ByVal Data As Date) As EstrazioniRow
            Return CType(Me.Rows.Find(New Object() {Data}),EstrazioniRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As EstrazioniDataTable = CType(MyBase.Clone,EstrazioniDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New EstrazioniDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnConcorso = MyBase.Columns("Concorso")
            Me.columnData = MyBase.Columns("Data")
            Me.columnn1 = MyBase.Columns("n1")
            Me.columnn2 = MyBase.Columns("n2")
            Me.columnn3 = MyBase.Columns("n3")
            Me.columnn4 = MyBase.Columns("n4")
            Me.columnn5 = MyBase.Columns("n5")
            Me.columnen1 = MyBase.Columns("en1")
            Me.columnen2 = MyBase.Columns("en2")
            Me.columnValuta = MyBase.Columns("Valuta")
            Me.columnCinqueDue = MyBase.Columns("CinqueDue")
            Me.columnQuotaCinqueDue = MyBase.Columns("QuotaCinqueDue")
            Me.columnCinqueUno = MyBase.Columns("CinqueUno")
            Me.columnQuotaCinqueUno = MyBase.Columns("QuotaCinqueUno")
            Me.columnCinque = MyBase.Columns("Cinque")
            Me.columnQuotaCinque = MyBase.Columns("QuotaCinque")
            Me.columnQuattroDue = MyBase.Columns("QuattroDue")
            Me.columnQuotaQuattroDue = MyBase.Columns("QuotaQuattroDue")
            Me.columnQuattroUno = MyBase.Columns("QuattroUno")
            Me.columnQuotaQuattroUno = MyBase.Columns("QuotaQuattroUno")
            Me.columnQuattro = MyBase.Columns("Quattro")
            Me.columnQuotaQuattro = MyBase.Columns("QuotaQuattro")
            Me.columnTreDue = MyBase.Columns("TreDue")
            Me.columnQuotaTreDue = MyBase.Columns("QuotaTreDue")
            Me.columnDueDue = MyBase.Columns("DueDue")
            Me.columnQuotaDueDue = MyBase.Columns("QuotaDueDue")
            Me.columnTreUno = MyBase.Columns("TreUno")
            Me.columnQuotaTreUno = MyBase.Columns("QuotaTreUno")
            Me.columnTre = MyBase.Columns("Tre")
            Me.columnQuotaTre = MyBase.Columns("QuotaTre")
            Me.columnUnoDue = MyBase.Columns("UnoDue")
            Me.columnQuotaUnoDue = MyBase.Columns("QuotaUnoDue")
            Me.columnDueUno = MyBase.Columns("DueUno")
            Me.columnQuotaDueUno = MyBase.Columns("QuotaDueUno")
            Me.columnjackpot = MyBase.Columns("jackpot")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnConcorso = New Global.System.Data.DataColumn("Concorso", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConcorso)
            Me.columnData = New Global.System.Data.DataColumn("Data", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnData)
            Me.columnn1 = New Global.System.Data.DataColumn("n1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnn1)
            Me.columnn2 = New Global.System.Data.DataColumn("n2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnn2)
            Me.columnn3 = New Global.System.Data.DataColumn("n3", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnn3)
            Me.columnn4 = New Global.System.Data.DataColumn("n4", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnn4)
            Me.columnn5 = New Global.System.Data.DataColumn("n5", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnn5)
            Me.columnen1 = New Global.System.Data.DataColumn("en1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnen1)
            Me.columnen2 = New Global.System.Data.DataColumn("en2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnen2)
            Me.columnValuta = New Global.System.Data.DataColumn("Valuta", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValuta)
            Me.columnCinqueDue = New Global.System.Data.DataColumn("CinqueDue", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCinqueDue)
            Me.columnQuotaCinqueDue = New Global.System.Data.DataColumn("QuotaCinqueDue", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQuotaCinqueDue)
            Me.columnCinqueUno = New Global.System.Data.DataColumn("CinqueUno", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCinqueUno)
            Me.columnQuotaCinqueUno = New Global.System.Data.DataColumn("QuotaCinqueUno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQuotaCinqueUno)
            Me.columnCinque = New Global.System.Data.DataColumn("Cinque", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCinque)
            Me.columnQuotaCinque = New Global.System.Data.DataColumn("QuotaCinque", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQuotaCinque)
            Me.columnQuattroDue = New Global.System.Data.DataColumn("QuattroDue", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQuattroDue)
            Me.columnQuotaQuattroDue = New Global.System.Data.DataColumn("QuotaQuattroDue", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQuotaQuattroDue)
            Me.columnQuattroUno = New Global.System.Data.DataColumn("QuattroUno", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQuattroUno)
            Me.columnQuotaQuattroUno = New Global.System.Data.DataColumn("QuotaQuattroUno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQuotaQuattroUno)
            Me.columnQuattro = New Global.System.Data.DataColumn("Quattro", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQuattro)
            Me.columnQuotaQuattro = New Global.System.Data.DataColumn("QuotaQuattro", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQuotaQuattro)
            Me.columnTreDue = New Global.System.Data.DataColumn("TreDue", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTreDue)
            Me.columnQuotaTreDue = New Global.System.Data.DataColumn("QuotaTreDue", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQuotaTreDue)
            Me.columnDueDue = New Global.System.Data.DataColumn("DueDue", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDueDue)
            Me.columnQuotaDueDue = New Global.System.Data.DataColumn("QuotaDueDue", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQuotaDueDue)
            Me.columnTreUno = New Global.System.Data.DataColumn("TreUno", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTreUno)
            Me.columnQuotaTreUno = New Global.System.Data.DataColumn("QuotaTreUno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQuotaTreUno)
            Me.columnTre = New Global.System.Data.DataColumn("Tre", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTre)
            Me.columnQuotaTre = New Global.System.Data.DataColumn("QuotaTre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQuotaTre)
            Me.columnUnoDue = New Global.System.Data.DataColumn("UnoDue", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnoDue)
            Me.columnQuotaUnoDue = New Global.System.Data.DataColumn("QuotaUnoDue", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQuotaUnoDue)
            Me.columnDueUno = New Global.System.Data.DataColumn("DueUno", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDueUno)
            Me.columnQuotaDueUno = New Global.System.Data.DataColumn("QuotaDueUno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQuotaDueUno)
            Me.columnjackpot = New Global.System.Data.DataColumn("jackpot", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjackpot)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnData}, true))
            Me.columnData.AllowDBNull = false
            Me.columnData.Unique = true
            Me.columnValuta.MaxLength = 50
            Me.columnQuotaCinqueDue.MaxLength = 50
            Me.columnQuotaCinqueUno.MaxLength = 50
            Me.columnQuotaCinque.MaxLength = 50
            Me.columnQuotaQuattroDue.MaxLength = 50
            Me.columnQuotaQuattroUno.MaxLength = 50
            Me.columnQuotaQuattro.MaxLength = 50
            Me.columnQuotaTreDue.MaxLength = 50
            Me.columnQuotaDueDue.MaxLength = 50
            Me.columnQuotaTreUno.MaxLength = 50
            Me.columnQuotaTre.MaxLength = 50
            Me.columnQuotaUnoDue.MaxLength = 50
            Me.columnQuotaDueUno.MaxLength = 50
            Me.columnjackpot.MaxLength = 20
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewEstrazioniRow() As EstrazioniRow
            Return CType(Me.NewRow,EstrazioniRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New EstrazioniRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(EstrazioniRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.EstrazioniRowChangedEvent) Is Nothing) Then
                RaiseEvent EstrazioniRowChanged(Me, New EstrazioniRowChangeEvent(CType(e.Row,EstrazioniRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.EstrazioniRowChangingEvent) Is Nothing) Then
                RaiseEvent EstrazioniRowChanging(Me, New EstrazioniRowChangeEvent(CType(e.Row,EstrazioniRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.EstrazioniRowDeletedEvent) Is Nothing) Then
                RaiseEvent EstrazioniRowDeleted(Me, New EstrazioniRowChangeEvent(CType(e.Row,EstrazioniRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.EstrazioniRowDeletingEvent) Is Nothing) Then
                RaiseEvent EstrazioniRowDeleting(Me, New EstrazioniRowChangeEvent(CType(e.Row,EstrazioniRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveEstrazioniRow(ByVal row As EstrazioniRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DataSet1 = New DataSet1()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "EstrazioniDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class EstrazioniRow
        Inherits Global.System.Data.DataRow
        
        Private tableEstrazioni As EstrazioniDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableEstrazioni = CType(Me.Table,EstrazioniDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Concorso() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableEstrazioni.ConcorsoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Concorso' nella tabella 'Estrazioni' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstrazioni.ConcorsoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Data() As Date
            Get
                Return CType(Me(Me.tableEstrazioni.DataColumn),Date)
            End Get
            Set
                Me(Me.tableEstrazioni.DataColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property n1() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableEstrazioni.n1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'n1' nella tabella 'Estrazioni' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstrazioni.n1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property n2() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableEstrazioni.n2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'n2' nella tabella 'Estrazioni' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstrazioni.n2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property n3() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableEstrazioni.n3Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'n3' nella tabella 'Estrazioni' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstrazioni.n3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property n4() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableEstrazioni.n4Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'n4' nella tabella 'Estrazioni' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstrazioni.n4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property n5() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableEstrazioni.n5Column),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'n5' nella tabella 'Estrazioni' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstrazioni.n5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property en1() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableEstrazioni.en1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'en1' nella tabella 'Estrazioni' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstrazioni.en1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property en2() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableEstrazioni.en2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'en2' nella tabella 'Estrazioni' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstrazioni.en2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Valuta() As String
            Get
                Try 
                    Return CType(Me(Me.tableEstrazioni.ValutaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Valuta' nella tabella 'Estrazioni' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstrazioni.ValutaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CinqueDue() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableEstrazioni.CinqueDueColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CinqueDue' nella tabella 'Estrazioni' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstrazioni.CinqueDueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QuotaCinqueDue() As String
            Get
                Try 
                    Return CType(Me(Me.tableEstrazioni.QuotaCinqueDueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'QuotaCinqueDue' nella tabella 'Estrazioni' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstrazioni.QuotaCinqueDueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CinqueUno() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableEstrazioni.CinqueUnoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CinqueUno' nella tabella 'Estrazioni' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstrazioni.CinqueUnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QuotaCinqueUno() As String
            Get
                Try 
                    Return CType(Me(Me.tableEstrazioni.QuotaCinqueUnoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'QuotaCinqueUno' nella tabella 'Estrazioni' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstrazioni.QuotaCinqueUnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cinque() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableEstrazioni.CinqueColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Cinque' nella tabella 'Estrazioni' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstrazioni.CinqueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QuotaCinque() As String
            Get
                Try 
                    Return CType(Me(Me.tableEstrazioni.QuotaCinqueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'QuotaCinque' nella tabella 'Estrazioni' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstrazioni.QuotaCinqueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QuattroDue() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableEstrazioni.QuattroDueColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'QuattroDue' nella tabella 'Estrazioni' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstrazioni.QuattroDueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QuotaQuattroDue() As String
            Get
                Try 
                    Return CType(Me(Me.tableEstrazioni.QuotaQuattroDueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'QuotaQuattroDue' nella tabella 'Estrazioni' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstrazioni.QuotaQuattroDueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QuattroUno() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableEstrazioni.QuattroUnoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'QuattroUno' nella tabella 'Estrazioni' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstrazioni.QuattroUnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QuotaQuattroUno() As String
            Get
                Try 
                    Return CType(Me(Me.tableEstrazioni.QuotaQuattroUnoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'QuotaQuattroUno' nella tabella 'Estrazioni' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstrazioni.QuotaQuattroUnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Quattro() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableEstrazioni.QuattroColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Quattro' nella tabella 'Estrazioni' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstrazioni.QuattroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QuotaQuattro() As String
            Get
                Try 
                    Return CType(Me(Me.tableEstrazioni.QuotaQuattroColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'QuotaQuattro' nella tabella 'Estrazioni' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstrazioni.QuotaQuattroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TreDue() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableEstrazioni.TreDueColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TreDue' nella tabella 'Estrazioni' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstrazioni.TreDueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QuotaTreDue() As String
            Get
                Try 
                    Return CType(Me(Me.tableEstrazioni.QuotaTreDueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'QuotaTreDue' nella tabella 'Estrazioni' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstrazioni.QuotaTreDueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DueDue() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableEstrazioni.DueDueColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DueDue' nella tabella 'Estrazioni' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstrazioni.DueDueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QuotaDueDue() As String
            Get
                Try 
                    Return CType(Me(Me.tableEstrazioni.QuotaDueDueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'QuotaDueDue' nella tabella 'Estrazioni' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstrazioni.QuotaDueDueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TreUno() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableEstrazioni.TreUnoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TreUno' nella tabella 'Estrazioni' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstrazioni.TreUnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QuotaTreUno() As String
            Get
                Try 
                    Return CType(Me(Me.tableEstrazioni.QuotaTreUnoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'QuotaTreUno' nella tabella 'Estrazioni' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstrazioni.QuotaTreUnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tre() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableEstrazioni.TreColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Tre' nella tabella 'Estrazioni' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstrazioni.TreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QuotaTre() As String
            Get
                Try 
                    Return CType(Me(Me.tableEstrazioni.QuotaTreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'QuotaTre' nella tabella 'Estrazioni' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstrazioni.QuotaTreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UnoDue() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableEstrazioni.UnoDueColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'UnoDue' nella tabella 'Estrazioni' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstrazioni.UnoDueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QuotaUnoDue() As String
            Get
                Try 
                    Return CType(Me(Me.tableEstrazioni.QuotaUnoDueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'QuotaUnoDue' nella tabella 'Estrazioni' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstrazioni.QuotaUnoDueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DueUno() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableEstrazioni.DueUnoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DueUno' nella tabella 'Estrazioni' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstrazioni.DueUnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QuotaDueUno() As String
            Get
                Try 
                    Return CType(Me(Me.tableEstrazioni.QuotaDueUnoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'QuotaDueUno' nella tabella 'Estrazioni' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstrazioni.QuotaDueUnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property jackpot() As String
            Get
                Try 
                    Return CType(Me(Me.tableEstrazioni.jackpotColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'jackpot' nella tabella 'Estrazioni' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstrazioni.jackpotColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsConcorsoNull() As Boolean
            Return Me.IsNull(Me.tableEstrazioni.ConcorsoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetConcorsoNull()
            Me(Me.tableEstrazioni.ConcorsoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isn1Null() As Boolean
            Return Me.IsNull(Me.tableEstrazioni.n1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setn1Null()
            Me(Me.tableEstrazioni.n1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isn2Null() As Boolean
            Return Me.IsNull(Me.tableEstrazioni.n2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setn2Null()
            Me(Me.tableEstrazioni.n2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isn3Null() As Boolean
            Return Me.IsNull(Me.tableEstrazioni.n3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setn3Null()
            Me(Me.tableEstrazioni.n3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isn4Null() As Boolean
            Return Me.IsNull(Me.tableEstrazioni.n4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setn4Null()
            Me(Me.tableEstrazioni.n4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isn5Null() As Boolean
            Return Me.IsNull(Me.tableEstrazioni.n5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setn5Null()
            Me(Me.tableEstrazioni.n5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isen1Null() As Boolean
            Return Me.IsNull(Me.tableEstrazioni.en1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Seten1Null()
            Me(Me.tableEstrazioni.en1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isen2Null() As Boolean
            Return Me.IsNull(Me.tableEstrazioni.en2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Seten2Null()
            Me(Me.tableEstrazioni.en2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsValutaNull() As Boolean
            Return Me.IsNull(Me.tableEstrazioni.ValutaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetValutaNull()
            Me(Me.tableEstrazioni.ValutaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCinqueDueNull() As Boolean
            Return Me.IsNull(Me.tableEstrazioni.CinqueDueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCinqueDueNull()
            Me(Me.tableEstrazioni.CinqueDueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQuotaCinqueDueNull() As Boolean
            Return Me.IsNull(Me.tableEstrazioni.QuotaCinqueDueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQuotaCinqueDueNull()
            Me(Me.tableEstrazioni.QuotaCinqueDueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCinqueUnoNull() As Boolean
            Return Me.IsNull(Me.tableEstrazioni.CinqueUnoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCinqueUnoNull()
            Me(Me.tableEstrazioni.CinqueUnoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQuotaCinqueUnoNull() As Boolean
            Return Me.IsNull(Me.tableEstrazioni.QuotaCinqueUnoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQuotaCinqueUnoNull()
            Me(Me.tableEstrazioni.QuotaCinqueUnoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCinqueNull() As Boolean
            Return Me.IsNull(Me.tableEstrazioni.CinqueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCinqueNull()
            Me(Me.tableEstrazioni.CinqueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQuotaCinqueNull() As Boolean
            Return Me.IsNull(Me.tableEstrazioni.QuotaCinqueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQuotaCinqueNull()
            Me(Me.tableEstrazioni.QuotaCinqueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQuattroDueNull() As Boolean
            Return Me.IsNull(Me.tableEstrazioni.QuattroDueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQuattroDueNull()
            Me(Me.tableEstrazioni.QuattroDueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQuotaQuattroDueNull() As Boolean
            Return Me.IsNull(Me.tableEstrazioni.QuotaQuattroDueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQuotaQuattroDueNull()
            Me(Me.tableEstrazioni.QuotaQuattroDueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQuattroUnoNull() As Boolean
            Return Me.IsNull(Me.tableEstrazioni.QuattroUnoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQuattroUnoNull()
            Me(Me.tableEstrazioni.QuattroUnoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQuotaQuattroUnoNull() As Boolean
            Return Me.IsNull(Me.tableEstrazioni.QuotaQuattroUnoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQuotaQuattroUnoNull()
            Me(Me.tableEstrazioni.QuotaQuattroUnoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQuattroNull() As Boolean
            Return Me.IsNull(Me.tableEstrazioni.QuattroColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQuattroNull()
            Me(Me.tableEstrazioni.QuattroColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQuotaQuattroNull() As Boolean
            Return Me.IsNull(Me.tableEstrazioni.QuotaQuattroColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQuotaQuattroNull()
            Me(Me.tableEstrazioni.QuotaQuattroColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTreDueNull() As Boolean
            Return Me.IsNull(Me.tableEstrazioni.TreDueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTreDueNull()
            Me(Me.tableEstrazioni.TreDueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQuotaTreDueNull() As Boolean
            Return Me.IsNull(Me.tableEstrazioni.QuotaTreDueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQuotaTreDueNull()
            Me(Me.tableEstrazioni.QuotaTreDueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDueDueNull() As Boolean
            Return Me.IsNull(Me.tableEstrazioni.DueDueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDueDueNull()
            Me(Me.tableEstrazioni.DueDueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQuotaDueDueNull() As Boolean
            Return Me.IsNull(Me.tableEstrazioni.QuotaDueDueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQuotaDueDueNull()
            Me(Me.tableEstrazioni.QuotaDueDueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTreUnoNull() As Boolean
            Return Me.IsNull(Me.tableEstrazioni.TreUnoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTreUnoNull()
            Me(Me.tableEstrazioni.TreUnoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQuotaTreUnoNull() As Boolean
            Return Me.IsNull(Me.tableEstrazioni.QuotaTreUnoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQuotaTreUnoNull()
            Me(Me.tableEstrazioni.QuotaTreUnoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTreNull() As Boolean
            Return Me.IsNull(Me.tableEstrazioni.TreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTreNull()
            Me(Me.tableEstrazioni.TreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQuotaTreNull() As Boolean
            Return Me.IsNull(Me.tableEstrazioni.QuotaTreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQuotaTreNull()
            Me(Me.tableEstrazioni.QuotaTreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUnoDueNull() As Boolean
            Return Me.IsNull(Me.tableEstrazioni.UnoDueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUnoDueNull()
            Me(Me.tableEstrazioni.UnoDueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQuotaUnoDueNull() As Boolean
            Return Me.IsNull(Me.tableEstrazioni.QuotaUnoDueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQuotaUnoDueNull()
            Me(Me.tableEstrazioni.QuotaUnoDueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDueUnoNull() As Boolean
            Return Me.IsNull(Me.tableEstrazioni.DueUnoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDueUnoNull()
            Me(Me.tableEstrazioni.DueUnoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQuotaDueUnoNull() As Boolean
            Return Me.IsNull(Me.tableEstrazioni.QuotaDueUnoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQuotaDueUnoNull()
            Me(Me.tableEstrazioni.QuotaDueUnoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsjackpotNull() As Boolean
            Return Me.IsNull(Me.tableEstrazioni.jackpotColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetjackpotNull()
            Me(Me.tableEstrazioni.jackpotColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class EstrazioniRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As EstrazioniRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As EstrazioniRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As EstrazioniRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
