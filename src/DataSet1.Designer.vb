'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DataSet1"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Private tableOdal As OdalDataTable
    
    Private tableAnvändare As AnvändareDataTable
    
    Private tableFAST As FASTDataTable
    
    Private tableBlma As BlmaDataTable
    
    Private tableAnv As AnvDataTable
    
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
            If (Not (ds.Tables("Odal")) Is Nothing) Then
                MyBase.Tables.Add(New OdalDataTable(ds.Tables("Odal")))
            End If
            If (Not (ds.Tables("Användare")) Is Nothing) Then
                MyBase.Tables.Add(New AnvändareDataTable(ds.Tables("Användare")))
            End If
            If (Not (ds.Tables("FAST")) Is Nothing) Then
                MyBase.Tables.Add(New FASTDataTable(ds.Tables("FAST")))
            End If
            If (Not (ds.Tables("Blma")) Is Nothing) Then
                MyBase.Tables.Add(New BlmaDataTable(ds.Tables("Blma")))
            End If
            If (Not (ds.Tables("Anv")) Is Nothing) Then
                MyBase.Tables.Add(New AnvDataTable(ds.Tables("Anv")))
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
    Public ReadOnly Property Odal() As OdalDataTable
        Get
            Return Me.tableOdal
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Användare() As AnvändareDataTable
        Get
            Return Me.tableAnvändare
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property FAST() As FASTDataTable
        Get
            Return Me.tableFAST
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Blma() As BlmaDataTable
        Get
            Return Me.tableBlma
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Anv() As AnvDataTable
        Get
            Return Me.tableAnv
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
            If (Not (ds.Tables("Odal")) Is Nothing) Then
                MyBase.Tables.Add(New OdalDataTable(ds.Tables("Odal")))
            End If
            If (Not (ds.Tables("Användare")) Is Nothing) Then
                MyBase.Tables.Add(New AnvändareDataTable(ds.Tables("Användare")))
            End If
            If (Not (ds.Tables("FAST")) Is Nothing) Then
                MyBase.Tables.Add(New FASTDataTable(ds.Tables("FAST")))
            End If
            If (Not (ds.Tables("Blma")) Is Nothing) Then
                MyBase.Tables.Add(New BlmaDataTable(ds.Tables("Blma")))
            End If
            If (Not (ds.Tables("Anv")) Is Nothing) Then
                MyBase.Tables.Add(New AnvDataTable(ds.Tables("Anv")))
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
        Me.tableOdal = CType(MyBase.Tables("Odal"),OdalDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOdal) Is Nothing) Then
                Me.tableOdal.InitVars
            End If
        End If
        Me.tableAnvändare = CType(MyBase.Tables("Användare"),AnvändareDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAnvändare) Is Nothing) Then
                Me.tableAnvändare.InitVars
            End If
        End If
        Me.tableFAST = CType(MyBase.Tables("FAST"),FASTDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFAST) Is Nothing) Then
                Me.tableFAST.InitVars
            End If
        End If
        Me.tableBlma = CType(MyBase.Tables("Blma"),BlmaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBlma) Is Nothing) Then
                Me.tableBlma.InitVars
            End If
        End If
        Me.tableAnv = CType(MyBase.Tables("Anv"),AnvDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAnv) Is Nothing) Then
                Me.tableAnv.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "DataSet1"
        Me.Prefix = ""
        Me.Namespace = "http://www.tempuri.org/DataSet1.xsd"
        Me.Locale = New Global.System.Globalization.CultureInfo("sv-SE")
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableOdal = New OdalDataTable()
        MyBase.Tables.Add(Me.tableOdal)
        Me.tableAnvändare = New AnvändareDataTable()
        MyBase.Tables.Add(Me.tableAnvändare)
        Me.tableFAST = New FASTDataTable()
        MyBase.Tables.Add(Me.tableFAST)
        Me.tableBlma = New BlmaDataTable()
        MyBase.Tables.Add(Me.tableBlma)
        Me.tableAnv = New AnvDataTable()
        MyBase.Tables.Add(Me.tableAnv)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeOdal() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeAnvändare() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeFAST() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeBlma() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeAnv() As Boolean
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
        xs.Add(ds.GetSchemaSerializable)
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Return type
    End Function
    
    Public Delegate Sub OdalRowChangeEventHandler(ByVal sender As Object, ByVal e As OdalRowChangeEvent)
    
    Public Delegate Sub AnvändareRowChangeEventHandler(ByVal sender As Object, ByVal e As AnvändareRowChangeEvent)
    
    Public Delegate Sub FASTRowChangeEventHandler(ByVal sender As Object, ByVal e As FASTRowChangeEvent)
    
    Public Delegate Sub BlmaRowChangeEventHandler(ByVal sender As Object, ByVal e As BlmaRowChangeEvent)
    
    Public Delegate Sub AnvRowChangeEventHandler(ByVal sender As Object, ByVal e As AnvRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class OdalDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnAnkomstdatum As Global.System.Data.DataColumn
        
        Private columnExpdatum As Global.System.Data.DataColumn
        
        Private columnKod1 As Global.System.Data.DataColumn
        
        Private columnKod2 As Global.System.Data.DataColumn
        
        Private columnKod3 As Global.System.Data.DataColumn
        
        Private columnkod4 As Global.System.Data.DataColumn
        
        Private columnKommentar1 As Global.System.Data.DataColumn
        
        Private columnKommentar2 As Global.System.Data.DataColumn
        
        Private columnKommentar3 As Global.System.Data.DataColumn
        
        Private columnKommentar4 As Global.System.Data.DataColumn
        
        Private columnÄrende As Global.System.Data.DataColumn
        
        Private columnID As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Odal"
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
        Public ReadOnly Property AnkomstdatumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnkomstdatum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ExpdatumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExpdatum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Kod1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKod1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Kod2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKod2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Kod3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKod3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property kod4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnkod4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Kommentar1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKommentar1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Kommentar2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKommentar2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Kommentar3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKommentar3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Kommentar4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKommentar4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ÄrendeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnÄrende
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As OdalRow
            Get
                Return CType(Me.Rows(index),OdalRow)
            End Get
        End Property
        
        Public Event OdalRowChanging As OdalRowChangeEventHandler
        
        Public Event OdalRowChanged As OdalRowChangeEventHandler
        
        Public Event OdalRowDeleting As OdalRowChangeEventHandler
        
        Public Event OdalRowDeleted As OdalRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddOdalRow(ByVal row As OdalRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddOdalRow(ByVal Ankomstdatum As Date, ByVal Expdatum As Date, ByVal Kod1 As Integer, ByVal Kod2 As Integer, ByVal Kod3 As Integer, ByVal kod4 As Integer, ByVal Kommentar1 As String, ByVal Kommentar2 As String, ByVal Kommentar3 As String, ByVal Kommentar4 As String, ByVal Ärende As String) As OdalRow
            Dim rowOdalRow As OdalRow = CType(Me.NewRow,OdalRow)
            Dim columnValuesArray() As Object = New Object() {Ankomstdatum, Expdatum, Kod1, Kod2, Kod3, kod4, Kommentar1, Kommentar2, Kommentar3, Kommentar4, Ärende, Nothing}
            rowOdalRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowOdalRow)
            Return rowOdalRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID(ByVal ID As Integer) As OdalRow
            Return CType(Me.Rows.Find(New Object() {ID}),OdalRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As OdalDataTable = CType(MyBase.Clone,OdalDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New OdalDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnAnkomstdatum = MyBase.Columns("Ankomstdatum")
            Me.columnExpdatum = MyBase.Columns("Expdatum")
            Me.columnKod1 = MyBase.Columns("Kod1")
            Me.columnKod2 = MyBase.Columns("Kod2")
            Me.columnKod3 = MyBase.Columns("Kod3")
            Me.columnkod4 = MyBase.Columns("kod4")
            Me.columnKommentar1 = MyBase.Columns("Kommentar1")
            Me.columnKommentar2 = MyBase.Columns("Kommentar2")
            Me.columnKommentar3 = MyBase.Columns("Kommentar3")
            Me.columnKommentar4 = MyBase.Columns("Kommentar4")
            Me.columnÄrende = MyBase.Columns("Ärende")
            Me.columnID = MyBase.Columns("ID")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnAnkomstdatum = New Global.System.Data.DataColumn("Ankomstdatum", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnkomstdatum)
            Me.columnExpdatum = New Global.System.Data.DataColumn("Expdatum", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpdatum)
            Me.columnKod1 = New Global.System.Data.DataColumn("Kod1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKod1)
            Me.columnKod2 = New Global.System.Data.DataColumn("Kod2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKod2)
            Me.columnKod3 = New Global.System.Data.DataColumn("Kod3", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKod3)
            Me.columnkod4 = New Global.System.Data.DataColumn("kod4", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkod4)
            Me.columnKommentar1 = New Global.System.Data.DataColumn("Kommentar1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKommentar1)
            Me.columnKommentar2 = New Global.System.Data.DataColumn("Kommentar2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKommentar2)
            Me.columnKommentar3 = New Global.System.Data.DataColumn("Kommentar3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKommentar3)
            Me.columnKommentar4 = New Global.System.Data.DataColumn("Kommentar4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKommentar4)
            Me.columnÄrende = New Global.System.Data.DataColumn("Ärende", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnÄrende)
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewOdalRow() As OdalRow
            Return CType(Me.NewRow,OdalRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New OdalRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(OdalRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent OdalRowChanged(Me, New OdalRowChangeEvent(CType(e.Row,OdalRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent OdalRowChanging(Me, New OdalRowChangeEvent(CType(e.Row,OdalRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent OdalRowDeleted(Me, New OdalRowChangeEvent(CType(e.Row,OdalRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent OdalRowDeleting(Me, New OdalRowChangeEvent(CType(e.Row,OdalRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveOdalRow(ByVal row As OdalRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DataSet1 = New DataSet1()
            xs.Add(ds.GetSchemaSerializable)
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
            attribute2.FixedValue = "OdalDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class AnvändareDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnAnv As Global.System.Data.DataColumn
        
        Private columnLösen As Global.System.Data.DataColumn
        
        Private columnID As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Användare"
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
        Public ReadOnly Property AnvColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnv
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LösenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLösen
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As AnvändareRow
            Get
                Return CType(Me.Rows(index),AnvändareRow)
            End Get
        End Property
        
        Public Event AnvändareRowChanging As AnvändareRowChangeEventHandler
        
        Public Event AnvändareRowChanged As AnvändareRowChangeEventHandler
        
        Public Event AnvändareRowDeleting As AnvändareRowChangeEventHandler
        
        Public Event AnvändareRowDeleted As AnvändareRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddAnvändareRow(ByVal row As AnvändareRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddAnvändareRow(ByVal Anv As String, ByVal Lösen As String) As AnvändareRow
            Dim rowAnvändareRow As AnvändareRow = CType(Me.NewRow,AnvändareRow)
            Dim columnValuesArray() As Object = New Object() {Anv, Lösen, Nothing}
            rowAnvändareRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAnvändareRow)
            Return rowAnvändareRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID(ByVal ID As Integer) As AnvändareRow
            Return CType(Me.Rows.Find(New Object() {ID}),AnvändareRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AnvändareDataTable = CType(MyBase.Clone,AnvändareDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AnvändareDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnAnv = MyBase.Columns("Anv")
            Me.columnLösen = MyBase.Columns("Lösen")
            Me.columnID = MyBase.Columns("ID")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnAnv = New Global.System.Data.DataColumn("Anv", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnv)
            Me.columnLösen = New Global.System.Data.DataColumn("Lösen", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLösen)
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewAnvändareRow() As AnvändareRow
            Return CType(Me.NewRow,AnvändareRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AnvändareRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AnvändareRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent AnvändareRowChanged(Me, New AnvändareRowChangeEvent(CType(e.Row,AnvändareRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent AnvändareRowChanging(Me, New AnvändareRowChangeEvent(CType(e.Row,AnvändareRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent AnvändareRowDeleted(Me, New AnvändareRowChangeEvent(CType(e.Row,AnvändareRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent AnvändareRowDeleting(Me, New AnvändareRowChangeEvent(CType(e.Row,AnvändareRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveAnvändareRow(ByVal row As AnvändareRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DataSet1 = New DataSet1()
            xs.Add(ds.GetSchemaSerializable)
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
            attribute2.FixedValue = "AnvändareDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class FASTDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnBRF As Global.System.Data.DataColumn
        
        Private column_LGH_nr As Global.System.Data.DataColumn
        
        Private columnGata As Global.System.Data.DataColumn
        
        Private column_Port_nr As Global.System.Data.DataColumn
        
        Private columnVåning As Global.System.Data.DataColumn
        
        Private column_Vind_nr As Global.System.Data.DataColumn
        
        Private column_Källare_nr As Global.System.Data.DataColumn
        
        Private column_Cykel_nr As Global.System.Data.DataColumn
        
        Private column_Brevlåda_nr As Global.System.Data.DataColumn
        
        Private column_Nyckel_nr As Global.System.Data.DataColumn
        
        Private column_Soprum_nr As Global.System.Data.DataColumn
        
        Private column_Ute_utr As Global.System.Data.DataColumn
        
        Private columnRedskap As Global.System.Data.DataColumn
        
        Private columnStyrelse As Global.System.Data.DataColumn
        
        Private columnTelefon As Global.System.Data.DataColumn
        
        Private column_E_post As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "FAST"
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
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BRFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBRF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _LGH_nrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column_LGH_nr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GataColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGata
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _Port_nrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column_Port_nr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VåningColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVåning
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _Vind_nrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column_Vind_nr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _Källare_nrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column_Källare_nr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _Cykel_nrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column_Cykel_nr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _Brevlåda_nrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column_Brevlåda_nr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _Nyckel_nrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column_Nyckel_nr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _Soprum_nrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column_Soprum_nr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _Ute_utrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column_Ute_utr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RedskapColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRedskap
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StyrelseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStyrelse
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TelefonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTelefon
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _E_postColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column_E_post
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As FASTRow
            Get
                Return CType(Me.Rows(index),FASTRow)
            End Get
        End Property
        
        Public Event FASTRowChanging As FASTRowChangeEventHandler
        
        Public Event FASTRowChanged As FASTRowChangeEventHandler
        
        Public Event FASTRowDeleting As FASTRowChangeEventHandler
        
        Public Event FASTRowDeleted As FASTRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddFASTRow(ByVal row As FASTRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddFASTRow(ByVal BRF As String, ByVal _LGH_nr As String, ByVal Gata As String, ByVal _Port_nr As String, ByVal Våning As String, ByVal _Vind_nr As String, ByVal _Källare_nr As String, ByVal _Cykel_nr As String, ByVal _Brevlåda_nr As String, ByVal _Nyckel_nr As String, ByVal _Soprum_nr As String, ByVal _Ute_utr As String, ByVal Redskap As String, ByVal Styrelse As String, ByVal Telefon As String, ByVal _E_post As String) As FASTRow
            Dim rowFASTRow As FASTRow = CType(Me.NewRow,FASTRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, BRF, _LGH_nr, Gata, _Port_nr, Våning, _Vind_nr, _Källare_nr, _Cykel_nr, _Brevlåda_nr, _Nyckel_nr, _Soprum_nr, _Ute_utr, Redskap, Styrelse, Telefon, _E_post}
            rowFASTRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowFASTRow)
            Return rowFASTRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID(ByVal ID As Integer) As FASTRow
            Return CType(Me.Rows.Find(New Object() {ID}),FASTRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As FASTDataTable = CType(MyBase.Clone,FASTDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New FASTDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnBRF = MyBase.Columns("BRF")
            Me.column_LGH_nr = MyBase.Columns("LGH-nr")
            Me.columnGata = MyBase.Columns("Gata")
            Me.column_Port_nr = MyBase.Columns("Port-nr")
            Me.columnVåning = MyBase.Columns("Våning")
            Me.column_Vind_nr = MyBase.Columns("Vind-nr")
            Me.column_Källare_nr = MyBase.Columns("Källare-nr")
            Me.column_Cykel_nr = MyBase.Columns("Cykel-nr")
            Me.column_Brevlåda_nr = MyBase.Columns("Brevlåda-nr")
            Me.column_Nyckel_nr = MyBase.Columns("Nyckel-nr")
            Me.column_Soprum_nr = MyBase.Columns("Soprum-nr")
            Me.column_Ute_utr = MyBase.Columns("Ute-utr")
            Me.columnRedskap = MyBase.Columns("Redskap")
            Me.columnStyrelse = MyBase.Columns("Styrelse")
            Me.columnTelefon = MyBase.Columns("Telefon")
            Me.column_E_post = MyBase.Columns("E-post")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnBRF = New Global.System.Data.DataColumn("BRF", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBRF)
            Me.column_LGH_nr = New Global.System.Data.DataColumn("LGH-nr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column_LGH_nr.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "_LGH_nr")
            Me.column_LGH_nr.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "_LGH_nrColumn")
            Me.column_LGH_nr.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column_LGH_nr")
            Me.column_LGH_nr.ExtendedProperties.Add("Generator_UserColumnName", "LGH-nr")
            MyBase.Columns.Add(Me.column_LGH_nr)
            Me.columnGata = New Global.System.Data.DataColumn("Gata", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGata)
            Me.column_Port_nr = New Global.System.Data.DataColumn("Port-nr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column_Port_nr.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "_Port_nr")
            Me.column_Port_nr.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "_Port_nrColumn")
            Me.column_Port_nr.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column_Port_nr")
            Me.column_Port_nr.ExtendedProperties.Add("Generator_UserColumnName", "Port-nr")
            MyBase.Columns.Add(Me.column_Port_nr)
            Me.columnVåning = New Global.System.Data.DataColumn("Våning", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVåning)
            Me.column_Vind_nr = New Global.System.Data.DataColumn("Vind-nr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column_Vind_nr.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "_Vind_nr")
            Me.column_Vind_nr.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "_Vind_nrColumn")
            Me.column_Vind_nr.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column_Vind_nr")
            Me.column_Vind_nr.ExtendedProperties.Add("Generator_UserColumnName", "Vind-nr")
            MyBase.Columns.Add(Me.column_Vind_nr)
            Me.column_Källare_nr = New Global.System.Data.DataColumn("Källare-nr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column_Källare_nr.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "_Källare_nr")
            Me.column_Källare_nr.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "_Källare_nrColumn")
            Me.column_Källare_nr.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column_Källare_nr")
            Me.column_Källare_nr.ExtendedProperties.Add("Generator_UserColumnName", "Källare-nr")
            MyBase.Columns.Add(Me.column_Källare_nr)
            Me.column_Cykel_nr = New Global.System.Data.DataColumn("Cykel-nr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column_Cykel_nr.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "_Cykel_nr")
            Me.column_Cykel_nr.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "_Cykel_nrColumn")
            Me.column_Cykel_nr.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column_Cykel_nr")
            Me.column_Cykel_nr.ExtendedProperties.Add("Generator_UserColumnName", "Cykel-nr")
            MyBase.Columns.Add(Me.column_Cykel_nr)
            Me.column_Brevlåda_nr = New Global.System.Data.DataColumn("Brevlåda-nr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column_Brevlåda_nr.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "_Brevlåda_nr")
            Me.column_Brevlåda_nr.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "_Brevlåda_nrColumn")
            Me.column_Brevlåda_nr.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column_Brevlåda_nr")
            Me.column_Brevlåda_nr.ExtendedProperties.Add("Generator_UserColumnName", "Brevlåda-nr")
            MyBase.Columns.Add(Me.column_Brevlåda_nr)
            Me.column_Nyckel_nr = New Global.System.Data.DataColumn("Nyckel-nr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column_Nyckel_nr.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "_Nyckel_nr")
            Me.column_Nyckel_nr.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "_Nyckel_nrColumn")
            Me.column_Nyckel_nr.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column_Nyckel_nr")
            Me.column_Nyckel_nr.ExtendedProperties.Add("Generator_UserColumnName", "Nyckel-nr")
            MyBase.Columns.Add(Me.column_Nyckel_nr)
            Me.column_Soprum_nr = New Global.System.Data.DataColumn("Soprum-nr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column_Soprum_nr.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "_Soprum_nr")
            Me.column_Soprum_nr.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "_Soprum_nrColumn")
            Me.column_Soprum_nr.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column_Soprum_nr")
            Me.column_Soprum_nr.ExtendedProperties.Add("Generator_UserColumnName", "Soprum-nr")
            MyBase.Columns.Add(Me.column_Soprum_nr)
            Me.column_Ute_utr = New Global.System.Data.DataColumn("Ute-utr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column_Ute_utr.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "_Ute_utr")
            Me.column_Ute_utr.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "_Ute_utrColumn")
            Me.column_Ute_utr.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column_Ute_utr")
            Me.column_Ute_utr.ExtendedProperties.Add("Generator_UserColumnName", "Ute-utr")
            MyBase.Columns.Add(Me.column_Ute_utr)
            Me.columnRedskap = New Global.System.Data.DataColumn("Redskap", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRedskap)
            Me.columnStyrelse = New Global.System.Data.DataColumn("Styrelse", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStyrelse)
            Me.columnTelefon = New Global.System.Data.DataColumn("Telefon", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelefon)
            Me.column_E_post = New Global.System.Data.DataColumn("E-post", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column_E_post.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "_E_post")
            Me.column_E_post.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "_E_postColumn")
            Me.column_E_post.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column_E_post")
            Me.column_E_post.ExtendedProperties.Add("Generator_UserColumnName", "E-post")
            MyBase.Columns.Add(Me.column_E_post)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewFASTRow() As FASTRow
            Return CType(Me.NewRow,FASTRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New FASTRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(FASTRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent FASTRowChanged(Me, New FASTRowChangeEvent(CType(e.Row,FASTRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent FASTRowChanging(Me, New FASTRowChangeEvent(CType(e.Row,FASTRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent FASTRowDeleted(Me, New FASTRowChangeEvent(CType(e.Row,FASTRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent FASTRowDeleting(Me, New FASTRowChangeEvent(CType(e.Row,FASTRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveFASTRow(ByVal row As FASTRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DataSet1 = New DataSet1()
            xs.Add(ds.GetSchemaSerializable)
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
            attribute2.FixedValue = "FASTDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class BlmaDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnLand As Global.System.Data.DataColumn
        
        Private columnVäxt As Global.System.Data.DataColumn
        
        Private columnVatten As Global.System.Data.DataColumn
        
        Private columnNäring As Global.System.Data.DataColumn
        
        Private columnJord As Global.System.Data.DataColumn
        
        Private columnPlacering As Global.System.Data.DataColumn
        
        Private columnKruka As Global.System.Data.DataColumn
        
        Private columnÖvrigt1 As Global.System.Data.DataColumn
        
        Private columnÖvrigt2 As Global.System.Data.DataColumn
        
        Private columnÖvrigt3 As Global.System.Data.DataColumn
        
        Private columnÖvrigt4 As Global.System.Data.DataColumn
        
        Private columnID As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Blma"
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
        Public ReadOnly Property LandColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLand
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VäxtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVäxt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VattenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVatten
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NäringColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNäring
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property JordColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJord
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PlaceringColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPlacering
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KrukaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKruka
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Övrigt1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnÖvrigt1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Övrigt2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnÖvrigt2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Övrigt3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnÖvrigt3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Övrigt4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnÖvrigt4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As BlmaRow
            Get
                Return CType(Me.Rows(index),BlmaRow)
            End Get
        End Property
        
        Public Event BlmaRowChanging As BlmaRowChangeEventHandler
        
        Public Event BlmaRowChanged As BlmaRowChangeEventHandler
        
        Public Event BlmaRowDeleting As BlmaRowChangeEventHandler
        
        Public Event BlmaRowDeleted As BlmaRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddBlmaRow(ByVal row As BlmaRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddBlmaRow(ByVal Land As String, ByVal Växt As String, ByVal Vatten As String, ByVal Näring As String, ByVal Jord As String, ByVal Placering As String, ByVal Kruka As String, ByVal Övrigt1 As String, ByVal Övrigt2 As String, ByVal Övrigt3 As String, ByVal Övrigt4 As String) As BlmaRow
            Dim rowBlmaRow As BlmaRow = CType(Me.NewRow,BlmaRow)
            Dim columnValuesArray() As Object = New Object() {Land, Växt, Vatten, Näring, Jord, Placering, Kruka, Övrigt1, Övrigt2, Övrigt3, Övrigt4, Nothing}
            rowBlmaRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowBlmaRow)
            Return rowBlmaRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID(ByVal ID As Integer) As BlmaRow
            Return CType(Me.Rows.Find(New Object() {ID}),BlmaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As BlmaDataTable = CType(MyBase.Clone,BlmaDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New BlmaDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnLand = MyBase.Columns("Land")
            Me.columnVäxt = MyBase.Columns("Växt")
            Me.columnVatten = MyBase.Columns("Vatten")
            Me.columnNäring = MyBase.Columns("Näring")
            Me.columnJord = MyBase.Columns("Jord")
            Me.columnPlacering = MyBase.Columns("Placering")
            Me.columnKruka = MyBase.Columns("Kruka")
            Me.columnÖvrigt1 = MyBase.Columns("Övrigt1")
            Me.columnÖvrigt2 = MyBase.Columns("Övrigt2")
            Me.columnÖvrigt3 = MyBase.Columns("Övrigt3")
            Me.columnÖvrigt4 = MyBase.Columns("Övrigt4")
            Me.columnID = MyBase.Columns("ID")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnLand = New Global.System.Data.DataColumn("Land", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLand)
            Me.columnVäxt = New Global.System.Data.DataColumn("Växt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVäxt)
            Me.columnVatten = New Global.System.Data.DataColumn("Vatten", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVatten)
            Me.columnNäring = New Global.System.Data.DataColumn("Näring", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNäring)
            Me.columnJord = New Global.System.Data.DataColumn("Jord", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJord)
            Me.columnPlacering = New Global.System.Data.DataColumn("Placering", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPlacering)
            Me.columnKruka = New Global.System.Data.DataColumn("Kruka", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKruka)
            Me.columnÖvrigt1 = New Global.System.Data.DataColumn("Övrigt1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnÖvrigt1)
            Me.columnÖvrigt2 = New Global.System.Data.DataColumn("Övrigt2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnÖvrigt2)
            Me.columnÖvrigt3 = New Global.System.Data.DataColumn("Övrigt3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnÖvrigt3)
            Me.columnÖvrigt4 = New Global.System.Data.DataColumn("Övrigt4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnÖvrigt4)
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewBlmaRow() As BlmaRow
            Return CType(Me.NewRow,BlmaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New BlmaRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(BlmaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent BlmaRowChanged(Me, New BlmaRowChangeEvent(CType(e.Row,BlmaRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent BlmaRowChanging(Me, New BlmaRowChangeEvent(CType(e.Row,BlmaRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent BlmaRowDeleted(Me, New BlmaRowChangeEvent(CType(e.Row,BlmaRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent BlmaRowDeleting(Me, New BlmaRowChangeEvent(CType(e.Row,BlmaRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveBlmaRow(ByVal row As BlmaRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DataSet1 = New DataSet1()
            xs.Add(ds.GetSchemaSerializable)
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
            attribute2.FixedValue = "BlmaDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class AnvDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnAnv As Global.System.Data.DataColumn
        
        Private columnLösen As Global.System.Data.DataColumn
        
        Private columnID As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Anv"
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
        Public ReadOnly Property AnvColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnv
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LösenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLösen
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As AnvRow
            Get
                Return CType(Me.Rows(index),AnvRow)
            End Get
        End Property
        
        Public Event AnvRowChanging As AnvRowChangeEventHandler
        
        Public Event AnvRowChanged As AnvRowChangeEventHandler
        
        Public Event AnvRowDeleting As AnvRowChangeEventHandler
        
        Public Event AnvRowDeleted As AnvRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddAnvRow(ByVal row As AnvRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddAnvRow(ByVal Anv As String, ByVal Lösen As String) As AnvRow
            Dim rowAnvRow As AnvRow = CType(Me.NewRow,AnvRow)
            Dim columnValuesArray() As Object = New Object() {Anv, Lösen, Nothing}
            rowAnvRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAnvRow)
            Return rowAnvRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID(ByVal ID As Integer) As AnvRow
            Return CType(Me.Rows.Find(New Object() {ID}),AnvRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AnvDataTable = CType(MyBase.Clone,AnvDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AnvDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnAnv = MyBase.Columns("Anv")
            Me.columnLösen = MyBase.Columns("Lösen")
            Me.columnID = MyBase.Columns("ID")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnAnv = New Global.System.Data.DataColumn("Anv", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnv)
            Me.columnLösen = New Global.System.Data.DataColumn("Lösen", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLösen)
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewAnvRow() As AnvRow
            Return CType(Me.NewRow,AnvRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AnvRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AnvRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent AnvRowChanged(Me, New AnvRowChangeEvent(CType(e.Row,AnvRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent AnvRowChanging(Me, New AnvRowChangeEvent(CType(e.Row,AnvRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent AnvRowDeleted(Me, New AnvRowChangeEvent(CType(e.Row,AnvRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent AnvRowDeleting(Me, New AnvRowChangeEvent(CType(e.Row,AnvRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveAnvRow(ByVal row As AnvRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DataSet1 = New DataSet1()
            xs.Add(ds.GetSchemaSerializable)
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
            attribute2.FixedValue = "AnvDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class OdalRow
        Inherits Global.System.Data.DataRow
        
        Private tableOdal As OdalDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableOdal = CType(Me.Table,OdalDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ankomstdatum() As Date
            Get
                Try 
                    Return CType(Me(Me.tableOdal.AnkomstdatumColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ankomstdatum' in table 'Odal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOdal.AnkomstdatumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Expdatum() As Date
            Get
                Try 
                    Return CType(Me(Me.tableOdal.ExpdatumColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Expdatum' in table 'Odal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOdal.ExpdatumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Kod1() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableOdal.Kod1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Kod1' in table 'Odal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOdal.Kod1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Kod2() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableOdal.Kod2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Kod2' in table 'Odal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOdal.Kod2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Kod3() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableOdal.Kod3Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Kod3' in table 'Odal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOdal.Kod3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property kod4() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableOdal.kod4Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'kod4' in table 'Odal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOdal.kod4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Kommentar1() As String
            Get
                Try 
                    Return CType(Me(Me.tableOdal.Kommentar1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Kommentar1' in table 'Odal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOdal.Kommentar1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Kommentar2() As String
            Get
                Try 
                    Return CType(Me(Me.tableOdal.Kommentar2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Kommentar2' in table 'Odal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOdal.Kommentar2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Kommentar3() As String
            Get
                Try 
                    Return CType(Me(Me.tableOdal.Kommentar3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Kommentar3' in table 'Odal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOdal.Kommentar3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Kommentar4() As String
            Get
                Try 
                    Return CType(Me(Me.tableOdal.Kommentar4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Kommentar4' in table 'Odal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOdal.Kommentar4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ärende() As String
            Get
                Try 
                    Return CType(Me(Me.tableOdal.ÄrendeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ärende' in table 'Odal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOdal.ÄrendeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableOdal.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableOdal.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAnkomstdatumNull() As Boolean
            Return Me.IsNull(Me.tableOdal.AnkomstdatumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAnkomstdatumNull()
            Me(Me.tableOdal.AnkomstdatumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsExpdatumNull() As Boolean
            Return Me.IsNull(Me.tableOdal.ExpdatumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetExpdatumNull()
            Me(Me.tableOdal.ExpdatumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKod1Null() As Boolean
            Return Me.IsNull(Me.tableOdal.Kod1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKod1Null()
            Me(Me.tableOdal.Kod1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKod2Null() As Boolean
            Return Me.IsNull(Me.tableOdal.Kod2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKod2Null()
            Me(Me.tableOdal.Kod2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKod3Null() As Boolean
            Return Me.IsNull(Me.tableOdal.Kod3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKod3Null()
            Me(Me.tableOdal.Kod3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iskod4Null() As Boolean
            Return Me.IsNull(Me.tableOdal.kod4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setkod4Null()
            Me(Me.tableOdal.kod4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKommentar1Null() As Boolean
            Return Me.IsNull(Me.tableOdal.Kommentar1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKommentar1Null()
            Me(Me.tableOdal.Kommentar1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKommentar2Null() As Boolean
            Return Me.IsNull(Me.tableOdal.Kommentar2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKommentar2Null()
            Me(Me.tableOdal.Kommentar2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKommentar3Null() As Boolean
            Return Me.IsNull(Me.tableOdal.Kommentar3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKommentar3Null()
            Me(Me.tableOdal.Kommentar3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKommentar4Null() As Boolean
            Return Me.IsNull(Me.tableOdal.Kommentar4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKommentar4Null()
            Me(Me.tableOdal.Kommentar4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsÄrendeNull() As Boolean
            Return Me.IsNull(Me.tableOdal.ÄrendeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetÄrendeNull()
            Me(Me.tableOdal.ÄrendeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class AnvändareRow
        Inherits Global.System.Data.DataRow
        
        Private tableAnvändare As AnvändareDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAnvändare = CType(Me.Table,AnvändareDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Anv() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnvändare.AnvColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Anv' in table 'Användare' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnvändare.AnvColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Lösen() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnvändare.LösenColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Lösen' in table 'Användare' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnvändare.LösenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableAnvändare.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableAnvändare.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAnvNull() As Boolean
            Return Me.IsNull(Me.tableAnvändare.AnvColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAnvNull()
            Me(Me.tableAnvändare.AnvColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLösenNull() As Boolean
            Return Me.IsNull(Me.tableAnvändare.LösenColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLösenNull()
            Me(Me.tableAnvändare.LösenColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class FASTRow
        Inherits Global.System.Data.DataRow
        
        Private tableFAST As FASTDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFAST = CType(Me.Table,FASTDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableFAST.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableFAST.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BRF() As String
            Get
                Try 
                    Return CType(Me(Me.tableFAST.BRFColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BRF' in table 'FAST' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFAST.BRFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _LGH_nr() As String
            Get
                Try 
                    Return CType(Me(Me.tableFAST._LGH_nrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LGH-nr' in table 'FAST' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFAST._LGH_nrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Gata() As String
            Get
                Try 
                    Return CType(Me(Me.tableFAST.GataColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Gata' in table 'FAST' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFAST.GataColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _Port_nr() As String
            Get
                Try 
                    Return CType(Me(Me.tableFAST._Port_nrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Port-nr' in table 'FAST' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFAST._Port_nrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Våning() As String
            Get
                Try 
                    Return CType(Me(Me.tableFAST.VåningColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Våning' in table 'FAST' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFAST.VåningColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _Vind_nr() As String
            Get
                Try 
                    Return CType(Me(Me.tableFAST._Vind_nrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Vind-nr' in table 'FAST' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFAST._Vind_nrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _Källare_nr() As String
            Get
                Try 
                    Return CType(Me(Me.tableFAST._Källare_nrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Källare-nr' in table 'FAST' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFAST._Källare_nrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _Cykel_nr() As String
            Get
                Try 
                    Return CType(Me(Me.tableFAST._Cykel_nrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cykel-nr' in table 'FAST' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFAST._Cykel_nrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _Brevlåda_nr() As String
            Get
                Try 
                    Return CType(Me(Me.tableFAST._Brevlåda_nrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Brevlåda-nr' in table 'FAST' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFAST._Brevlåda_nrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _Nyckel_nr() As String
            Get
                Try 
                    Return CType(Me(Me.tableFAST._Nyckel_nrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nyckel-nr' in table 'FAST' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFAST._Nyckel_nrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _Soprum_nr() As String
            Get
                Try 
                    Return CType(Me(Me.tableFAST._Soprum_nrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Soprum-nr' in table 'FAST' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFAST._Soprum_nrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _Ute_utr() As String
            Get
                Try 
                    Return CType(Me(Me.tableFAST._Ute_utrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ute-utr' in table 'FAST' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFAST._Ute_utrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Redskap() As String
            Get
                Try 
                    Return CType(Me(Me.tableFAST.RedskapColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Redskap' in table 'FAST' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFAST.RedskapColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Styrelse() As String
            Get
                Try 
                    Return CType(Me(Me.tableFAST.StyrelseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Styrelse' in table 'FAST' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFAST.StyrelseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Telefon() As String
            Get
                Try 
                    Return CType(Me(Me.tableFAST.TelefonColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Telefon' in table 'FAST' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFAST.TelefonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _E_post() As String
            Get
                Try 
                    Return CType(Me(Me.tableFAST._E_postColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'E-post' in table 'FAST' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFAST._E_postColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBRFNull() As Boolean
            Return Me.IsNull(Me.tableFAST.BRFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBRFNull()
            Me(Me.tableFAST.BRFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_LGH_nrNull() As Boolean
            Return Me.IsNull(Me.tableFAST._LGH_nrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_LGH_nrNull()
            Me(Me.tableFAST._LGH_nrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGataNull() As Boolean
            Return Me.IsNull(Me.tableFAST.GataColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGataNull()
            Me(Me.tableFAST.GataColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_Port_nrNull() As Boolean
            Return Me.IsNull(Me.tableFAST._Port_nrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_Port_nrNull()
            Me(Me.tableFAST._Port_nrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVåningNull() As Boolean
            Return Me.IsNull(Me.tableFAST.VåningColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVåningNull()
            Me(Me.tableFAST.VåningColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_Vind_nrNull() As Boolean
            Return Me.IsNull(Me.tableFAST._Vind_nrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_Vind_nrNull()
            Me(Me.tableFAST._Vind_nrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_Källare_nrNull() As Boolean
            Return Me.IsNull(Me.tableFAST._Källare_nrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_Källare_nrNull()
            Me(Me.tableFAST._Källare_nrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_Cykel_nrNull() As Boolean
            Return Me.IsNull(Me.tableFAST._Cykel_nrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_Cykel_nrNull()
            Me(Me.tableFAST._Cykel_nrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_Brevlåda_nrNull() As Boolean
            Return Me.IsNull(Me.tableFAST._Brevlåda_nrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_Brevlåda_nrNull()
            Me(Me.tableFAST._Brevlåda_nrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_Nyckel_nrNull() As Boolean
            Return Me.IsNull(Me.tableFAST._Nyckel_nrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_Nyckel_nrNull()
            Me(Me.tableFAST._Nyckel_nrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_Soprum_nrNull() As Boolean
            Return Me.IsNull(Me.tableFAST._Soprum_nrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_Soprum_nrNull()
            Me(Me.tableFAST._Soprum_nrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_Ute_utrNull() As Boolean
            Return Me.IsNull(Me.tableFAST._Ute_utrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_Ute_utrNull()
            Me(Me.tableFAST._Ute_utrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRedskapNull() As Boolean
            Return Me.IsNull(Me.tableFAST.RedskapColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRedskapNull()
            Me(Me.tableFAST.RedskapColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStyrelseNull() As Boolean
            Return Me.IsNull(Me.tableFAST.StyrelseColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStyrelseNull()
            Me(Me.tableFAST.StyrelseColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTelefonNull() As Boolean
            Return Me.IsNull(Me.tableFAST.TelefonColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTelefonNull()
            Me(Me.tableFAST.TelefonColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_E_postNull() As Boolean
            Return Me.IsNull(Me.tableFAST._E_postColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_E_postNull()
            Me(Me.tableFAST._E_postColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class BlmaRow
        Inherits Global.System.Data.DataRow
        
        Private tableBlma As BlmaDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableBlma = CType(Me.Table,BlmaDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Land() As String
            Get
                Try 
                    Return CType(Me(Me.tableBlma.LandColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Land' in table 'Blma' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBlma.LandColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Växt() As String
            Get
                Try 
                    Return CType(Me(Me.tableBlma.VäxtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Växt' in table 'Blma' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBlma.VäxtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Vatten() As String
            Get
                Try 
                    Return CType(Me(Me.tableBlma.VattenColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Vatten' in table 'Blma' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBlma.VattenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Näring() As String
            Get
                Try 
                    Return CType(Me(Me.tableBlma.NäringColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Näring' in table 'Blma' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBlma.NäringColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Jord() As String
            Get
                Try 
                    Return CType(Me(Me.tableBlma.JordColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Jord' in table 'Blma' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBlma.JordColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Placering() As String
            Get
                Try 
                    Return CType(Me(Me.tableBlma.PlaceringColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Placering' in table 'Blma' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBlma.PlaceringColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Kruka() As String
            Get
                Try 
                    Return CType(Me(Me.tableBlma.KrukaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Kruka' in table 'Blma' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBlma.KrukaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Övrigt1() As String
            Get
                Try 
                    Return CType(Me(Me.tableBlma.Övrigt1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Övrigt1' in table 'Blma' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBlma.Övrigt1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Övrigt2() As String
            Get
                Try 
                    Return CType(Me(Me.tableBlma.Övrigt2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Övrigt2' in table 'Blma' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBlma.Övrigt2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Övrigt3() As String
            Get
                Try 
                    Return CType(Me(Me.tableBlma.Övrigt3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Övrigt3' in table 'Blma' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBlma.Övrigt3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Övrigt4() As String
            Get
                Try 
                    Return CType(Me(Me.tableBlma.Övrigt4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Övrigt4' in table 'Blma' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBlma.Övrigt4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableBlma.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableBlma.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLandNull() As Boolean
            Return Me.IsNull(Me.tableBlma.LandColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLandNull()
            Me(Me.tableBlma.LandColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVäxtNull() As Boolean
            Return Me.IsNull(Me.tableBlma.VäxtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVäxtNull()
            Me(Me.tableBlma.VäxtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVattenNull() As Boolean
            Return Me.IsNull(Me.tableBlma.VattenColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVattenNull()
            Me(Me.tableBlma.VattenColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNäringNull() As Boolean
            Return Me.IsNull(Me.tableBlma.NäringColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNäringNull()
            Me(Me.tableBlma.NäringColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJordNull() As Boolean
            Return Me.IsNull(Me.tableBlma.JordColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJordNull()
            Me(Me.tableBlma.JordColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPlaceringNull() As Boolean
            Return Me.IsNull(Me.tableBlma.PlaceringColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPlaceringNull()
            Me(Me.tableBlma.PlaceringColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKrukaNull() As Boolean
            Return Me.IsNull(Me.tableBlma.KrukaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKrukaNull()
            Me(Me.tableBlma.KrukaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsÖvrigt1Null() As Boolean
            Return Me.IsNull(Me.tableBlma.Övrigt1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetÖvrigt1Null()
            Me(Me.tableBlma.Övrigt1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsÖvrigt2Null() As Boolean
            Return Me.IsNull(Me.tableBlma.Övrigt2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetÖvrigt2Null()
            Me(Me.tableBlma.Övrigt2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsÖvrigt3Null() As Boolean
            Return Me.IsNull(Me.tableBlma.Övrigt3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetÖvrigt3Null()
            Me(Me.tableBlma.Övrigt3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsÖvrigt4Null() As Boolean
            Return Me.IsNull(Me.tableBlma.Övrigt4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetÖvrigt4Null()
            Me(Me.tableBlma.Övrigt4Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class AnvRow
        Inherits Global.System.Data.DataRow
        
        Private tableAnv As AnvDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAnv = CType(Me.Table,AnvDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Anv() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnv.AnvColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Anv' in table 'Anv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnv.AnvColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Lösen() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnv.LösenColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Lösen' in table 'Anv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnv.LösenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableAnv.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableAnv.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAnvNull() As Boolean
            Return Me.IsNull(Me.tableAnv.AnvColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAnvNull()
            Me(Me.tableAnv.AnvColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLösenNull() As Boolean
            Return Me.IsNull(Me.tableAnv.LösenColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLösenNull()
            Me(Me.tableAnv.LösenColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class OdalRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As OdalRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As OdalRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As OdalRow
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
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class AnvändareRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As AnvändareRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As AnvändareRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As AnvändareRow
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
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class FASTRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As FASTRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As FASTRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As FASTRow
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
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class BlmaRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As BlmaRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As BlmaRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As BlmaRow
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
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class AnvRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As AnvRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As AnvRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As AnvRow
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
