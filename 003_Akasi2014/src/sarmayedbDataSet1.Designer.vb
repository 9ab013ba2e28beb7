Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(), _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"), _
 Global.System.ComponentModel.ToolboxItem(True), _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"), _
 Global.System.Xml.Serialization.XmlRootAttribute("sarmayedbDataSet1"), _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"), _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
Public Class sarmayedbDataSet1
    Inherits Global.System.Data.DataSet

    Private tablesarmayegoz As sarmayegozDataTable

    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Sub New()
        MyBase.New()
        Me.BeginInit()
        Me.InitClass()
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit()
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, False)
        If (Me.IsBinarySerialized(info, context) = True) Then
            Me.InitVars(False)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("sarmayegoz")) Is Nothing) Then
                MyBase.Tables.Add(New sarmayegozDataTable(ds.Tables("sarmayegoz")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars()
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property sarmayegoz() As sarmayegozDataTable
        Get
            Return Me.tablesarmayegoz
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.BrowsableAttribute(True), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)> _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set(ByVal value As Global.System.Data.SchemaSerializationMode)
            Me._schemaSerializationMode = value
        End Set
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit()
        Me.InitClass()
        Me.EndInit()
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As sarmayedbDataSet1 = CType(MyBase.Clone, sarmayedbDataSet1)
        cln.InitVars()
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset()
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("sarmayegoz")) Is Nothing) Then
                MyBase.Tables.Add(New sarmayegozDataTable(ds.Tables("sarmayegoz")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars()
        Else
            Me.ReadXml(reader)
            Me.InitVars()
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Friend Overloads Sub InitVars()
        Me.InitVars(True)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tablesarmayegoz = CType(MyBase.Tables("sarmayegoz"), sarmayegozDataTable)
        If (initTable = True) Then
            If (Not (Me.tablesarmayegoz) Is Nothing) Then
                Me.tablesarmayegoz.InitVars()
            End If
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub InitClass()
        Me.DataSetName = "sarmayedbDataSet1"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/sarmayedbDataSet1.xsd"
        Me.EnforceConstraints = True
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablesarmayegoz = New sarmayegozDataTable()
        MyBase.Tables.Add(Me.tablesarmayegoz)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializesarmayegoz() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars()
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As sarmayedbDataSet1 = New sarmayedbDataSet1()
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
                    schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                    s2.SetLength(0)
                    schema.Write(s2)
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0

                        Do While ((s1.Position <> s1.Length) _
                                    AndAlso (s1.ReadByte = s2.ReadByte))


                        Loop
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If

                Loop
            Finally
                If (Not (s1) Is Nothing) Then
                    s1.Close()
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close()
                End If
            End Try
        End If
        xs.Add(dsSchema)
        Return type
    End Function

    Public Delegate Sub sarmayegozRowChangeEventHandler(ByVal sender As Object, ByVal e As sarmayegozRowChangeEvent)

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(), _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class sarmayegozDataTable
        Inherits Global.System.Data.TypedTableBase(Of sarmayegozRow)

        Private columnid As Global.System.Data.DataColumn

        Private columna1 As Global.System.Data.DataColumn

        Private columna2 As Global.System.Data.DataColumn

        Private columna3 As Global.System.Data.DataColumn

        Private columna4 As Global.System.Data.DataColumn

        Private columna5 As Global.System.Data.DataColumn

        Private columna6 As Global.System.Data.DataColumn

        Private columna7 As Global.System.Data.DataColumn

        Private columna8 As Global.System.Data.DataColumn

        Private columna9 As Global.System.Data.DataColumn

        Private columna10 As Global.System.Data.DataColumn

        Private columna11 As Global.System.Data.DataColumn

        Private columna12 As Global.System.Data.DataColumn

        Private columna13 As Global.System.Data.DataColumn

        Private columna14 As Global.System.Data.DataColumn

        Private columna15 As Global.System.Data.DataColumn

        Private columna16 As Global.System.Data.DataColumn

        Private columna17 As Global.System.Data.DataColumn

        Private columna18 As Global.System.Data.DataColumn

        Private columna19 As Global.System.Data.DataColumn

        Private columna20 As Global.System.Data.DataColumn

        Private columna21 As Global.System.Data.DataColumn

        Private columna22 As Global.System.Data.DataColumn

        Private columna23 As Global.System.Data.DataColumn

        Private columna24 As Global.System.Data.DataColumn

        Private columna25 As Global.System.Data.DataColumn

        Private columna26 As Global.System.Data.DataColumn

        Private columnyear As Global.System.Data.DataColumn

        Private columndates As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New()
            Me.TableName = "sarmayegoz"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New()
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

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property a1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columna1
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property a2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columna2
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property a3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columna3
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property a4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columna4
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property a5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columna5
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property a6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columna6
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property a7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columna7
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property a8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columna8
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property a9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columna9
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property a10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columna10
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property a11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columna11
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property a12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columna12
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property a13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columna13
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property a14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columna14
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property a15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columna15
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property a16Column() As Global.System.Data.DataColumn
            Get
                Return Me.columna16
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property a17Column() As Global.System.Data.DataColumn
            Get
                Return Me.columna17
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property a18Column() As Global.System.Data.DataColumn
            Get
                Return Me.columna18
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property a19Column() As Global.System.Data.DataColumn
            Get
                Return Me.columna19
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property a20Column() As Global.System.Data.DataColumn
            Get
                Return Me.columna20
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property a21Column() As Global.System.Data.DataColumn
            Get
                Return Me.columna21
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property a22Column() As Global.System.Data.DataColumn
            Get
                Return Me.columna22
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property a23Column() As Global.System.Data.DataColumn
            Get
                Return Me.columna23
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property a24Column() As Global.System.Data.DataColumn
            Get
                Return Me.columna24
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property a25Column() As Global.System.Data.DataColumn
            Get
                Return Me.columna25
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property a26Column() As Global.System.Data.DataColumn
            Get
                Return Me.columna26
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property yearColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnyear
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property datesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndates
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Default Public ReadOnly Property Item(ByVal index As Integer) As sarmayegozRow
            Get
                Return CType(Me.Rows(index), sarmayegozRow)
            End Get
        End Property

        Public Event sarmayegozRowChanging As sarmayegozRowChangeEventHandler

        Public Event sarmayegozRowChanged As sarmayegozRowChangeEventHandler

        Public Event sarmayegozRowDeleting As sarmayegozRowChangeEventHandler

        Public Event sarmayegozRowDeleted As sarmayegozRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Sub AddsarmayegozRow(ByVal row As sarmayegozRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Function AddsarmayegozRow(ByVal a1 As Long, ByVal a2 As String, ByVal a3 As String, ByVal a4 As String, ByVal a5 As String, ByVal a6 As String, ByVal a7 As String, ByVal a8 As String, ByVal a9 As String, ByVal a10 As String, ByVal a11 As String, ByVal a12 As String, ByVal a13 As String, ByVal a14 As String, ByVal a15 As String, ByVal a16 As String, ByVal a17 As String, ByVal a18 As String, ByVal a19 As String, ByVal a20 As String, ByVal a21 As String, ByVal a22 As String, ByVal a23 As String, ByVal a24 As String, ByVal a25 As Long, ByVal a26() As Byte, ByVal year As String, ByVal dates As String) As sarmayegozRow
            Dim rowsarmayegozRow As sarmayegozRow = CType(Me.NewRow, sarmayegozRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, a1, a2, a3, a4, a5, a6, a7, a8, a9, a10, a11, a12, a13, a14, a15, a16, a17, a18, a19, a20, a21, a22, a23, a24, a25, a26, year, dates}
            rowsarmayegozRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowsarmayegozRow)
            Return rowsarmayegozRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As sarmayegozDataTable = CType(MyBase.Clone, sarmayegozDataTable)
            cln.InitVars()
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New sarmayegozDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub InitVars()
            Me.columnid = MyBase.Columns("id")
            Me.columna1 = MyBase.Columns("a1")
            Me.columna2 = MyBase.Columns("a2")
            Me.columna3 = MyBase.Columns("a3")
            Me.columna4 = MyBase.Columns("a4")
            Me.columna5 = MyBase.Columns("a5")
            Me.columna6 = MyBase.Columns("a6")
            Me.columna7 = MyBase.Columns("a7")
            Me.columna8 = MyBase.Columns("a8")
            Me.columna9 = MyBase.Columns("a9")
            Me.columna10 = MyBase.Columns("a10")
            Me.columna11 = MyBase.Columns("a11")
            Me.columna12 = MyBase.Columns("a12")
            Me.columna13 = MyBase.Columns("a13")
            Me.columna14 = MyBase.Columns("a14")
            Me.columna15 = MyBase.Columns("a15")
            Me.columna16 = MyBase.Columns("a16")
            Me.columna17 = MyBase.Columns("a17")
            Me.columna18 = MyBase.Columns("a18")
            Me.columna19 = MyBase.Columns("a19")
            Me.columna20 = MyBase.Columns("a20")
            Me.columna21 = MyBase.Columns("a21")
            Me.columna22 = MyBase.Columns("a22")
            Me.columna23 = MyBase.Columns("a23")
            Me.columna24 = MyBase.Columns("a24")
            Me.columna25 = MyBase.Columns("a25")
            Me.columna26 = MyBase.Columns("a26")
            Me.columnyear = MyBase.Columns("year")
            Me.columndates = MyBase.Columns("dates")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitClass()
            Me.columnid = New Global.System.Data.DataColumn("id", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid)
            Me.columna1 = New Global.System.Data.DataColumn("a1", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columna1)
            Me.columna2 = New Global.System.Data.DataColumn("a2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columna2)
            Me.columna3 = New Global.System.Data.DataColumn("a3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columna3)
            Me.columna4 = New Global.System.Data.DataColumn("a4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columna4)
            Me.columna5 = New Global.System.Data.DataColumn("a5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columna5)
            Me.columna6 = New Global.System.Data.DataColumn("a6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columna6)
            Me.columna7 = New Global.System.Data.DataColumn("a7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columna7)
            Me.columna8 = New Global.System.Data.DataColumn("a8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columna8)
            Me.columna9 = New Global.System.Data.DataColumn("a9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columna9)
            Me.columna10 = New Global.System.Data.DataColumn("a10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columna10)
            Me.columna11 = New Global.System.Data.DataColumn("a11", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columna11)
            Me.columna12 = New Global.System.Data.DataColumn("a12", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columna12)
            Me.columna13 = New Global.System.Data.DataColumn("a13", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columna13)
            Me.columna14 = New Global.System.Data.DataColumn("a14", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columna14)
            Me.columna15 = New Global.System.Data.DataColumn("a15", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columna15)
            Me.columna16 = New Global.System.Data.DataColumn("a16", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columna16)
            Me.columna17 = New Global.System.Data.DataColumn("a17", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columna17)
            Me.columna18 = New Global.System.Data.DataColumn("a18", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columna18)
            Me.columna19 = New Global.System.Data.DataColumn("a19", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columna19)
            Me.columna20 = New Global.System.Data.DataColumn("a20", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columna20)
            Me.columna21 = New Global.System.Data.DataColumn("a21", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columna21)
            Me.columna22 = New Global.System.Data.DataColumn("a22", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columna22)
            Me.columna23 = New Global.System.Data.DataColumn("a23", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columna23)
            Me.columna24 = New Global.System.Data.DataColumn("a24", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columna24)
            Me.columna25 = New Global.System.Data.DataColumn("a25", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columna25)
            Me.columna26 = New Global.System.Data.DataColumn("a26", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columna26)
            Me.columnyear = New Global.System.Data.DataColumn("year", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnyear)
            Me.columndates = New Global.System.Data.DataColumn("dates", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndates)
            Me.columnid.AutoIncrement = True
            Me.columnid.AutoIncrementSeed = -1
            Me.columnid.AutoIncrementStep = -1
            Me.columnid.AllowDBNull = False
            Me.columnid.ReadOnly = True
            Me.columna2.MaxLength = 50
            Me.columna3.MaxLength = 50
            Me.columna4.MaxLength = 50
            Me.columna5.MaxLength = 50
            Me.columna6.MaxLength = 50
            Me.columna7.MaxLength = 50
            Me.columna8.MaxLength = 50
            Me.columna9.MaxLength = 50
            Me.columna10.MaxLength = 50
            Me.columna11.MaxLength = 50
            Me.columna12.MaxLength = 50
            Me.columna13.MaxLength = 50
            Me.columna14.MaxLength = 50
            Me.columna15.MaxLength = 50
            Me.columna16.MaxLength = 50
            Me.columna17.MaxLength = 50
            Me.columna18.MaxLength = 50
            Me.columna19.MaxLength = 50
            Me.columna20.MaxLength = 50
            Me.columna21.MaxLength = 50
            Me.columna22.MaxLength = 50
            Me.columna23.MaxLength = 50
            Me.columna24.MaxLength = 50
            Me.columnyear.MaxLength = 50
            Me.columndates.MaxLength = 50
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function NewsarmayegozRow() As sarmayegozRow
            Return CType(Me.NewRow, sarmayegozRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New sarmayegozRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(sarmayegozRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.sarmayegozRowChangedEvent) Is Nothing) Then
                RaiseEvent sarmayegozRowChanged(Me, New sarmayegozRowChangeEvent(CType(e.Row, sarmayegozRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.sarmayegozRowChangingEvent) Is Nothing) Then
                RaiseEvent sarmayegozRowChanging(Me, New sarmayegozRowChangeEvent(CType(e.Row, sarmayegozRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.sarmayegozRowDeletedEvent) Is Nothing) Then
                RaiseEvent sarmayegozRowDeleted(Me, New sarmayegozRowChangeEvent(CType(e.Row, sarmayegozRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.sarmayegozRowDeletingEvent) Is Nothing) Then
                RaiseEvent sarmayegozRowDeleting(Me, New sarmayegozRowChangeEvent(CType(e.Row, sarmayegozRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub RemovesarmayegozRow(ByVal row As sarmayegozRow)
            Me.Rows.Remove(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As sarmayedbDataSet1 = New sarmayedbDataSet1()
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
            attribute2.FixedValue = "sarmayegozDataTable"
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
                        schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0

                            Do While ((s1.Position <> s1.Length) _
                                        AndAlso (s1.ReadByte = s2.ReadByte))


                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If

                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close()
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close()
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
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class sarmayegozRow
        Inherits Global.System.Data.DataRow

        Private tablesarmayegoz As sarmayegozDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesarmayegoz = CType(Me.Table, sarmayegozDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property id() As Long
            Get
                Return CType(Me(Me.tablesarmayegoz.idColumn), Long)
            End Get
            Set(ByVal value As Long)
                Me(Me.tablesarmayegoz.idColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property a1() As Long
            Get
                Try 
                    Return CType(Me(Me.tablesarmayegoz.a1Column), Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'a1' in table 'sarmayegoz' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Long)
                Me(Me.tablesarmayegoz.a1Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property a2() As String
            Get
                Try 
                    Return CType(Me(Me.tablesarmayegoz.a2Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'a2' in table 'sarmayegoz' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablesarmayegoz.a2Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property a3() As String
            Get
                Try 
                    Return CType(Me(Me.tablesarmayegoz.a3Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'a3' in table 'sarmayegoz' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablesarmayegoz.a3Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property a4() As String
            Get
                Try 
                    Return CType(Me(Me.tablesarmayegoz.a4Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'a4' in table 'sarmayegoz' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablesarmayegoz.a4Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property a5() As String
            Get
                Try 
                    Return CType(Me(Me.tablesarmayegoz.a5Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'a5' in table 'sarmayegoz' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablesarmayegoz.a5Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property a6() As String
            Get
                Try 
                    Return CType(Me(Me.tablesarmayegoz.a6Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'a6' in table 'sarmayegoz' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablesarmayegoz.a6Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property a7() As String
            Get
                Try 
                    Return CType(Me(Me.tablesarmayegoz.a7Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'a7' in table 'sarmayegoz' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablesarmayegoz.a7Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property a8() As String
            Get
                Try 
                    Return CType(Me(Me.tablesarmayegoz.a8Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'a8' in table 'sarmayegoz' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablesarmayegoz.a8Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property a9() As String
            Get
                Try 
                    Return CType(Me(Me.tablesarmayegoz.a9Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'a9' in table 'sarmayegoz' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablesarmayegoz.a9Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property a10() As String
            Get
                Try 
                    Return CType(Me(Me.tablesarmayegoz.a10Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'a10' in table 'sarmayegoz' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablesarmayegoz.a10Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property a11() As String
            Get
                Try 
                    Return CType(Me(Me.tablesarmayegoz.a11Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'a11' in table 'sarmayegoz' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablesarmayegoz.a11Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property a12() As String
            Get
                Try 
                    Return CType(Me(Me.tablesarmayegoz.a12Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'a12' in table 'sarmayegoz' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablesarmayegoz.a12Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property a13() As String
            Get
                Try 
                    Return CType(Me(Me.tablesarmayegoz.a13Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'a13' in table 'sarmayegoz' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablesarmayegoz.a13Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property a14() As String
            Get
                Try 
                    Return CType(Me(Me.tablesarmayegoz.a14Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'a14' in table 'sarmayegoz' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablesarmayegoz.a14Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property a15() As String
            Get
                Try 
                    Return CType(Me(Me.tablesarmayegoz.a15Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'a15' in table 'sarmayegoz' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablesarmayegoz.a15Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property a16() As String
            Get
                Try 
                    Return CType(Me(Me.tablesarmayegoz.a16Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'a16' in table 'sarmayegoz' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablesarmayegoz.a16Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property a17() As String
            Get
                Try 
                    Return CType(Me(Me.tablesarmayegoz.a17Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'a17' in table 'sarmayegoz' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablesarmayegoz.a17Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property a18() As String
            Get
                Try 
                    Return CType(Me(Me.tablesarmayegoz.a18Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'a18' in table 'sarmayegoz' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablesarmayegoz.a18Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property a19() As String
            Get
                Try 
                    Return CType(Me(Me.tablesarmayegoz.a19Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'a19' in table 'sarmayegoz' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablesarmayegoz.a19Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property a20() As String
            Get
                Try 
                    Return CType(Me(Me.tablesarmayegoz.a20Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'a20' in table 'sarmayegoz' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablesarmayegoz.a20Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property a21() As String
            Get
                Try 
                    Return CType(Me(Me.tablesarmayegoz.a21Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'a21' in table 'sarmayegoz' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablesarmayegoz.a21Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property a22() As String
            Get
                Try 
                    Return CType(Me(Me.tablesarmayegoz.a22Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'a22' in table 'sarmayegoz' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablesarmayegoz.a22Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property a23() As String
            Get
                Try 
                    Return CType(Me(Me.tablesarmayegoz.a23Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'a23' in table 'sarmayegoz' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablesarmayegoz.a23Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property a24() As String
            Get
                Try 
                    Return CType(Me(Me.tablesarmayegoz.a24Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'a24' in table 'sarmayegoz' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablesarmayegoz.a24Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property a25() As Long
            Get
                Try 
                    Return CType(Me(Me.tablesarmayegoz.a25Column), Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'a25' in table 'sarmayegoz' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Long)
                Me(Me.tablesarmayegoz.a25Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property a26() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tablesarmayegoz.a26Column), Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'a26' in table 'sarmayegoz' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Byte())
                Me(Me.tablesarmayegoz.a26Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property year() As String
            Get
                Try 
                    Return CType(Me(Me.tablesarmayegoz.yearColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'year' in table 'sarmayegoz' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablesarmayegoz.yearColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property dates() As String
            Get
                Try 
                    Return CType(Me(Me.tablesarmayegoz.datesColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dates' in table 'sarmayegoz' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablesarmayegoz.datesColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isa1Null() As Boolean
            Return Me.IsNull(Me.tablesarmayegoz.a1Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Seta1Null()
            Me(Me.tablesarmayegoz.a1Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isa2Null() As Boolean
            Return Me.IsNull(Me.tablesarmayegoz.a2Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Seta2Null()
            Me(Me.tablesarmayegoz.a2Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isa3Null() As Boolean
            Return Me.IsNull(Me.tablesarmayegoz.a3Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Seta3Null()
            Me(Me.tablesarmayegoz.a3Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isa4Null() As Boolean
            Return Me.IsNull(Me.tablesarmayegoz.a4Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Seta4Null()
            Me(Me.tablesarmayegoz.a4Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isa5Null() As Boolean
            Return Me.IsNull(Me.tablesarmayegoz.a5Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Seta5Null()
            Me(Me.tablesarmayegoz.a5Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isa6Null() As Boolean
            Return Me.IsNull(Me.tablesarmayegoz.a6Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Seta6Null()
            Me(Me.tablesarmayegoz.a6Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isa7Null() As Boolean
            Return Me.IsNull(Me.tablesarmayegoz.a7Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Seta7Null()
            Me(Me.tablesarmayegoz.a7Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isa8Null() As Boolean
            Return Me.IsNull(Me.tablesarmayegoz.a8Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Seta8Null()
            Me(Me.tablesarmayegoz.a8Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isa9Null() As Boolean
            Return Me.IsNull(Me.tablesarmayegoz.a9Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Seta9Null()
            Me(Me.tablesarmayegoz.a9Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isa10Null() As Boolean
            Return Me.IsNull(Me.tablesarmayegoz.a10Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Seta10Null()
            Me(Me.tablesarmayegoz.a10Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isa11Null() As Boolean
            Return Me.IsNull(Me.tablesarmayegoz.a11Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Seta11Null()
            Me(Me.tablesarmayegoz.a11Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isa12Null() As Boolean
            Return Me.IsNull(Me.tablesarmayegoz.a12Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Seta12Null()
            Me(Me.tablesarmayegoz.a12Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isa13Null() As Boolean
            Return Me.IsNull(Me.tablesarmayegoz.a13Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Seta13Null()
            Me(Me.tablesarmayegoz.a13Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isa14Null() As Boolean
            Return Me.IsNull(Me.tablesarmayegoz.a14Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Seta14Null()
            Me(Me.tablesarmayegoz.a14Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isa15Null() As Boolean
            Return Me.IsNull(Me.tablesarmayegoz.a15Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Seta15Null()
            Me(Me.tablesarmayegoz.a15Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isa16Null() As Boolean
            Return Me.IsNull(Me.tablesarmayegoz.a16Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Seta16Null()
            Me(Me.tablesarmayegoz.a16Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isa17Null() As Boolean
            Return Me.IsNull(Me.tablesarmayegoz.a17Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Seta17Null()
            Me(Me.tablesarmayegoz.a17Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isa18Null() As Boolean
            Return Me.IsNull(Me.tablesarmayegoz.a18Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Seta18Null()
            Me(Me.tablesarmayegoz.a18Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isa19Null() As Boolean
            Return Me.IsNull(Me.tablesarmayegoz.a19Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Seta19Null()
            Me(Me.tablesarmayegoz.a19Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isa20Null() As Boolean
            Return Me.IsNull(Me.tablesarmayegoz.a20Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Seta20Null()
            Me(Me.tablesarmayegoz.a20Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isa21Null() As Boolean
            Return Me.IsNull(Me.tablesarmayegoz.a21Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Seta21Null()
            Me(Me.tablesarmayegoz.a21Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isa22Null() As Boolean
            Return Me.IsNull(Me.tablesarmayegoz.a22Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Seta22Null()
            Me(Me.tablesarmayegoz.a22Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isa23Null() As Boolean
            Return Me.IsNull(Me.tablesarmayegoz.a23Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Seta23Null()
            Me(Me.tablesarmayegoz.a23Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isa24Null() As Boolean
            Return Me.IsNull(Me.tablesarmayegoz.a24Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Seta24Null()
            Me(Me.tablesarmayegoz.a24Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isa25Null() As Boolean
            Return Me.IsNull(Me.tablesarmayegoz.a25Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Seta25Null()
            Me(Me.tablesarmayegoz.a25Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isa26Null() As Boolean
            Return Me.IsNull(Me.tablesarmayegoz.a26Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Seta26Null()
            Me(Me.tablesarmayegoz.a26Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsyearNull() As Boolean
            Return Me.IsNull(Me.tablesarmayegoz.yearColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetyearNull()
            Me(Me.tablesarmayegoz.yearColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsdatesNull() As Boolean
            Return Me.IsNull(Me.tablesarmayegoz.datesColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetdatesNull()
            Me(Me.tablesarmayegoz.datesColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class sarmayegozRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As sarmayegozRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As sarmayegozRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As sarmayegozRow
            Get
                Return Me.eventRow
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
