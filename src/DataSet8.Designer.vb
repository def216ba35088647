Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DataSet8"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Partial Public Class DataSet8
    Inherits Global.System.Data.DataSet
    
    Private tableperson As personDataTable
    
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
            If (Not (ds.Tables("person")) Is Nothing) Then
                MyBase.Tables.Add(New personDataTable(ds.Tables("person")))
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
    Public ReadOnly Property person() As personDataTable
        Get
            Return Me.tableperson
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
        Dim cln As DataSet8 = CType(MyBase.Clone,DataSet8)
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
            If (Not (ds.Tables("person")) Is Nothing) Then
                MyBase.Tables.Add(New personDataTable(ds.Tables("person")))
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
        Me.tableperson = CType(MyBase.Tables("person"),personDataTable)
        If (initTable = true) Then
            If (Not (Me.tableperson) Is Nothing) Then
                Me.tableperson.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "DataSet8"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DataSet8.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableperson = New personDataTable()
        MyBase.Tables.Add(Me.tableperson)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeperson() As Boolean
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
        Dim ds As DataSet8 = New DataSet8()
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
    
    Public Delegate Sub personRowChangeEventHandler(ByVal sender As Object, ByVal e As personRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class personDataTable
        Inherits Global.System.Data.TypedTableBase(Of personRow)
        
        Private columnnid As Global.System.Data.DataColumn
        
        Private columnn As Global.System.Data.DataColumn
        
        Private columnln As Global.System.Data.DataColumn
        
        Private columnmob As Global.System.Data.DataColumn
        
        Private columnfn As Global.System.Data.DataColumn
        
        Private columntt As Global.System.Data.DataColumn
        
        Private columnsh As Global.System.Data.DataColumn
        
        Private columnmd As Global.System.Data.DataColumn
        
        Private columnresh As Global.System.Data.DataColumn
        
        Private columnta As Global.System.Data.DataColumn
        
        Private columnphon As Global.System.Data.DataColumn
        
        Private columnpcod As Global.System.Data.DataColumn
        
        Private columnag As Global.System.Data.DataColumn
        
        Private columnse As Global.System.Data.DataColumn
        
        Private columnet As Global.System.Data.DataColumn
        
        Private columnde As Global.System.Data.DataColumn
        
        Private columnjm As Global.System.Data.DataColumn
        
        Private columnpos As Global.System.Data.DataColumn
        
        Private columnjresh As Global.System.Data.DataColumn
        
        Private columnpid As Global.System.Data.DataColumn
        
        Private columnstat As Global.System.Data.DataColumn
        
        Private columnendw As Global.System.Data.DataColumn
        
        Private columnhn As Global.System.Data.DataColumn
        
        Private columnad As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "person"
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
        Public ReadOnly Property nidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property nColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property lnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnln
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mobColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmob
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property fnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ttColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property shColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsh
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property reshColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresh
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property taColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property phonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnphon
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pcodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpcod
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property agColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property seColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnse
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property etColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnet
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property deColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnde
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property jmColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnjm
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property posColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpos
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property jreshColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnjresh
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property statColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property endwColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnendw
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property hnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnhn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property adColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnad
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As personRow
            Get
                Return CType(Me.Rows(index),personRow)
            End Get
        End Property
        
        Public Event personRowChanging As personRowChangeEventHandler
        
        Public Event personRowChanged As personRowChangeEventHandler
        
        Public Event personRowDeleting As personRowChangeEventHandler
        
        Public Event personRowDeleted As personRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddpersonRow(ByVal row As personRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddpersonRow( _
                    ByVal nid As String,  _
                    ByVal n As String,  _
                    ByVal ln As String,  _
                    ByVal mob As String,  _
                    ByVal fn As String,  _
                    ByVal tt As String,  _
                    ByVal sh As String,  _
                    ByVal md As String,  _
                    ByVal resh As String,  _
                    ByVal ta As String,  _
                    ByVal phon As String,  _
                    ByVal pcod As String,  _
                    ByVal ag As Decimal,  _
                    ByVal se As String,  _
                    ByVal et As String,  _
                    ByVal de As String,  _
                    ByVal jm As Decimal,  _
                    ByVal pos As String,  _
                    ByVal jresh As String,  _
                    ByVal pid As String,  _
                    ByVal stat As String,  _
                    ByVal endw As String,  _
                    ByVal hn As String,  _
                    ByVal ad As String) As personRow
            Dim rowpersonRow As personRow = CType(Me.NewRow,personRow)
            Dim columnValuesArray() As Object = New Object() {nid, n, ln, mob, fn, tt, sh, md, resh, ta, phon, pcod, ag, se, et, de, jm, pos, jresh, pid, stat, endw, hn, ad}
            rowpersonRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowpersonRow)
            Return rowpersonRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As personDataTable = CType(MyBase.Clone,personDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New personDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnnid = MyBase.Columns("nid")
            Me.columnn = MyBase.Columns("n")
            Me.columnln = MyBase.Columns("ln")
            Me.columnmob = MyBase.Columns("mob")
            Me.columnfn = MyBase.Columns("fn")
            Me.columntt = MyBase.Columns("tt")
            Me.columnsh = MyBase.Columns("sh")
            Me.columnmd = MyBase.Columns("md")
            Me.columnresh = MyBase.Columns("resh")
            Me.columnta = MyBase.Columns("ta")
            Me.columnphon = MyBase.Columns("phon")
            Me.columnpcod = MyBase.Columns("pcod")
            Me.columnag = MyBase.Columns("ag")
            Me.columnse = MyBase.Columns("se")
            Me.columnet = MyBase.Columns("et")
            Me.columnde = MyBase.Columns("de")
            Me.columnjm = MyBase.Columns("jm")
            Me.columnpos = MyBase.Columns("pos")
            Me.columnjresh = MyBase.Columns("jresh")
            Me.columnpid = MyBase.Columns("pid")
            Me.columnstat = MyBase.Columns("stat")
            Me.columnendw = MyBase.Columns("endw")
            Me.columnhn = MyBase.Columns("hn")
            Me.columnad = MyBase.Columns("ad")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnnid = New Global.System.Data.DataColumn("nid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnid)
            Me.columnn = New Global.System.Data.DataColumn("n", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnn)
            Me.columnln = New Global.System.Data.DataColumn("ln", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnln)
            Me.columnmob = New Global.System.Data.DataColumn("mob", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmob)
            Me.columnfn = New Global.System.Data.DataColumn("fn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfn)
            Me.columntt = New Global.System.Data.DataColumn("tt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntt)
            Me.columnsh = New Global.System.Data.DataColumn("sh", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsh)
            Me.columnmd = New Global.System.Data.DataColumn("md", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmd)
            Me.columnresh = New Global.System.Data.DataColumn("resh", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresh)
            Me.columnta = New Global.System.Data.DataColumn("ta", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnta)
            Me.columnphon = New Global.System.Data.DataColumn("phon", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnphon)
            Me.columnpcod = New Global.System.Data.DataColumn("pcod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpcod)
            Me.columnag = New Global.System.Data.DataColumn("ag", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnag)
            Me.columnse = New Global.System.Data.DataColumn("se", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnse)
            Me.columnet = New Global.System.Data.DataColumn("et", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnet)
            Me.columnde = New Global.System.Data.DataColumn("de", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnde)
            Me.columnjm = New Global.System.Data.DataColumn("jm", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjm)
            Me.columnpos = New Global.System.Data.DataColumn("pos", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpos)
            Me.columnjresh = New Global.System.Data.DataColumn("jresh", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjresh)
            Me.columnpid = New Global.System.Data.DataColumn("pid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpid)
            Me.columnstat = New Global.System.Data.DataColumn("stat", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstat)
            Me.columnendw = New Global.System.Data.DataColumn("endw", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnendw)
            Me.columnhn = New Global.System.Data.DataColumn("hn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnhn)
            Me.columnad = New Global.System.Data.DataColumn("ad", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnad)
            Me.columnnid.MaxLength = 50
            Me.columnn.MaxLength = 50
            Me.columnln.MaxLength = 50
            Me.columnmob.MaxLength = 50
            Me.columnfn.MaxLength = 50
            Me.columntt.MaxLength = 50
            Me.columnsh.MaxLength = 50
            Me.columnmd.MaxLength = 50
            Me.columnresh.MaxLength = 50
            Me.columnta.MaxLength = 50
            Me.columnphon.MaxLength = 50
            Me.columnpcod.MaxLength = 50
            Me.columnse.MaxLength = 50
            Me.columnet.MaxLength = 50
            Me.columnde.MaxLength = 50
            Me.columnpos.MaxLength = 50
            Me.columnjresh.MaxLength = 50
            Me.columnpid.MaxLength = 50
            Me.columnstat.MaxLength = 50
            Me.columnendw.MaxLength = 50
            Me.columnhn.MaxLength = 50
            Me.columnad.MaxLength = 500
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewpersonRow() As personRow
            Return CType(Me.NewRow,personRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New personRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(personRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.personRowChangedEvent) Is Nothing) Then
                RaiseEvent personRowChanged(Me, New personRowChangeEvent(CType(e.Row,personRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.personRowChangingEvent) Is Nothing) Then
                RaiseEvent personRowChanging(Me, New personRowChangeEvent(CType(e.Row,personRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.personRowDeletedEvent) Is Nothing) Then
                RaiseEvent personRowDeleted(Me, New personRowChangeEvent(CType(e.Row,personRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.personRowDeletingEvent) Is Nothing) Then
                RaiseEvent personRowDeleting(Me, New personRowChangeEvent(CType(e.Row,personRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovepersonRow(ByVal row As personRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DataSet8 = New DataSet8()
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
            attribute2.FixedValue = "personDataTable"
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
    Partial Public Class personRow
        Inherits Global.System.Data.DataRow
        
        Private tableperson As personDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableperson = CType(Me.Table,personDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nid() As String
            Get
                Try 
                    Return CType(Me(Me.tableperson.nidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nid' in table 'person' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableperson.nidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property n() As String
            Get
                Try 
                    Return CType(Me(Me.tableperson.nColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'n' in table 'person' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableperson.nColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ln() As String
            Get
                Try 
                    Return CType(Me(Me.tableperson.lnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ln' in table 'person' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableperson.lnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mob() As String
            Get
                Try 
                    Return CType(Me(Me.tableperson.mobColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mob' in table 'person' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableperson.mobColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property fn() As String
            Get
                Try 
                    Return CType(Me(Me.tableperson.fnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fn' in table 'person' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableperson.fnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tt() As String
            Get
                Try 
                    Return CType(Me(Me.tableperson.ttColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tt' in table 'person' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableperson.ttColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sh() As String
            Get
                Try 
                    Return CType(Me(Me.tableperson.shColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sh' in table 'person' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableperson.shColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property md() As String
            Get
                Try 
                    Return CType(Me(Me.tableperson.mdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'md' in table 'person' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableperson.mdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property resh() As String
            Get
                Try 
                    Return CType(Me(Me.tableperson.reshColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'resh' in table 'person' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableperson.reshColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ta() As String
            Get
                Try 
                    Return CType(Me(Me.tableperson.taColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ta' in table 'person' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableperson.taColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property phon() As String
            Get
                Try 
                    Return CType(Me(Me.tableperson.phonColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'phon' in table 'person' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableperson.phonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pcod() As String
            Get
                Try 
                    Return CType(Me(Me.tableperson.pcodColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pcod' in table 'person' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableperson.pcodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ag() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableperson.agColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ag' in table 'person' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableperson.agColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property se() As String
            Get
                Try 
                    Return CType(Me(Me.tableperson.seColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'se' in table 'person' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableperson.seColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property et() As String
            Get
                Try 
                    Return CType(Me(Me.tableperson.etColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'et' in table 'person' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableperson.etColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property de() As String
            Get
                Try 
                    Return CType(Me(Me.tableperson.deColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'de' in table 'person' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableperson.deColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property jm() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableperson.jmColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jm' in table 'person' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableperson.jmColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pos() As String
            Get
                Try 
                    Return CType(Me(Me.tableperson.posColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pos' in table 'person' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableperson.posColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property jresh() As String
            Get
                Try 
                    Return CType(Me(Me.tableperson.jreshColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jresh' in table 'person' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableperson.jreshColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pid() As String
            Get
                Try 
                    Return CType(Me(Me.tableperson.pidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pid' in table 'person' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableperson.pidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stat() As String
            Get
                Try 
                    Return CType(Me(Me.tableperson.statColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stat' in table 'person' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableperson.statColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property endw() As String
            Get
                Try 
                    Return CType(Me(Me.tableperson.endwColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'endw' in table 'person' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableperson.endwColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property hn() As String
            Get
                Try 
                    Return CType(Me(Me.tableperson.hnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'hn' in table 'person' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableperson.hnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ad() As String
            Get
                Try 
                    Return CType(Me(Me.tableperson.adColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ad' in table 'person' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableperson.adColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnidNull() As Boolean
            Return Me.IsNull(Me.tableperson.nidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnidNull()
            Me(Me.tableperson.nidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnNull() As Boolean
            Return Me.IsNull(Me.tableperson.nColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnNull()
            Me(Me.tableperson.nColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IslnNull() As Boolean
            Return Me.IsNull(Me.tableperson.lnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetlnNull()
            Me(Me.tableperson.lnColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsmobNull() As Boolean
            Return Me.IsNull(Me.tableperson.mobColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetmobNull()
            Me(Me.tableperson.mobColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsfnNull() As Boolean
            Return Me.IsNull(Me.tableperson.fnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetfnNull()
            Me(Me.tableperson.fnColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsttNull() As Boolean
            Return Me.IsNull(Me.tableperson.ttColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetttNull()
            Me(Me.tableperson.ttColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsshNull() As Boolean
            Return Me.IsNull(Me.tableperson.shColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetshNull()
            Me(Me.tableperson.shColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsmdNull() As Boolean
            Return Me.IsNull(Me.tableperson.mdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetmdNull()
            Me(Me.tableperson.mdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsreshNull() As Boolean
            Return Me.IsNull(Me.tableperson.reshColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetreshNull()
            Me(Me.tableperson.reshColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstaNull() As Boolean
            Return Me.IsNull(Me.tableperson.taColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettaNull()
            Me(Me.tableperson.taColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsphonNull() As Boolean
            Return Me.IsNull(Me.tableperson.phonColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetphonNull()
            Me(Me.tableperson.phonColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IspcodNull() As Boolean
            Return Me.IsNull(Me.tableperson.pcodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetpcodNull()
            Me(Me.tableperson.pcodColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsagNull() As Boolean
            Return Me.IsNull(Me.tableperson.agColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetagNull()
            Me(Me.tableperson.agColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsseNull() As Boolean
            Return Me.IsNull(Me.tableperson.seColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetseNull()
            Me(Me.tableperson.seColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsetNull() As Boolean
            Return Me.IsNull(Me.tableperson.etColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetetNull()
            Me(Me.tableperson.etColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdeNull() As Boolean
            Return Me.IsNull(Me.tableperson.deColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdeNull()
            Me(Me.tableperson.deColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsjmNull() As Boolean
            Return Me.IsNull(Me.tableperson.jmColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetjmNull()
            Me(Me.tableperson.jmColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsposNull() As Boolean
            Return Me.IsNull(Me.tableperson.posColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetposNull()
            Me(Me.tableperson.posColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsjreshNull() As Boolean
            Return Me.IsNull(Me.tableperson.jreshColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetjreshNull()
            Me(Me.tableperson.jreshColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IspidNull() As Boolean
            Return Me.IsNull(Me.tableperson.pidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetpidNull()
            Me(Me.tableperson.pidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstatNull() As Boolean
            Return Me.IsNull(Me.tableperson.statColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstatNull()
            Me(Me.tableperson.statColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsendwNull() As Boolean
            Return Me.IsNull(Me.tableperson.endwColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetendwNull()
            Me(Me.tableperson.endwColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IshnNull() As Boolean
            Return Me.IsNull(Me.tableperson.hnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SethnNull()
            Me(Me.tableperson.hnColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsadNull() As Boolean
            Return Me.IsNull(Me.tableperson.adColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetadNull()
            Me(Me.tableperson.adColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class personRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As personRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As personRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As personRow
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

Namespace DataSet8TableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class personTableAdapter
        Inherits Global.parastari.TableAdapterBase
        
        Public Overridable Overloads Function Fill(ByVal dataTable As DataSet8.personDataTable) As Integer
            Return Me.FillTable(dataTable, "SELECT nid, n, ln, mob, fn, tt, sh, md, resh, ta, phon, pcod, ag, se, et, de, jm, pos, jresh, pid, stat, endw, hn, ad FROM person")
        End Function
        
        '''<summary>All staff.</summary>
        Public Overridable Overloads Function FillByfull(ByVal dataTable As DataSet8.personDataTable) As Integer
            Return Me.FillTable(dataTable, "SELECT nid, n, ln, mob, fn, tt, sh, md, resh, ta, phon, pcod, ag, se, et, de, jm, pos, jresh, pid, stat, endw, hn, ad FROM person")
        End Function
        
        '''<summary>The staff of a hospital.</summary>
        Public Overridable Overloads Function FillByhospname(ByVal dataTable As DataSet8.personDataTable, ByVal hn As String) As Integer
            Return Me.FillTable(dataTable, "SELECT nid, n, ln, mob, fn, tt, sh, md, resh, ta, phon, pcod, ag, se, et, de, jm, pos, jresh, pid, stat, endw, hn, ad FROM person WHERE hn = ?", hn)
        End Function
        
        '''<summary>The staff of one ward of a hospital.</summary>
        Public Overridable Overloads Function FillByhospandpaid(ByVal dataTable As DataSet8.personDataTable, ByVal hn As String, ByVal pid As String) As Integer
            Return Me.FillTable(dataTable, "SELECT nid, n, ln, mob, fn, tt, sh, md, resh, ta, phon, pcod, ag, se, et, de, jm, pos, jresh, pid, stat, endw, hn, ad FROM person WHERE hn = ? AND pid = ?", hn, pid)
        End Function
        
        '''<summary>The number of rows of this national id in this ward.</summary>
        Public Overridable Function chkforentery(ByVal nid As String, ByVal pid As String) As Integer
            Return Me.Scalar("SELECT COUNT(*) FROM person WHERE nid = ? AND pid = ?", nid, pid)
        End Function
        
        Public Overridable Function DeleteQuery(ByVal nid As String, ByVal pid As String) As Integer
            Return Me.Execute("DELETE FROM person WHERE nid = ? AND pid = ?", nid, pid)
        End Function
        
        Public Overridable Overloads Function Insert(ByVal nid As String, ByVal n As String, ByVal ln As String, ByVal mob As String, ByVal fn As String, ByVal tt As String, ByVal sh As String, ByVal md As String, ByVal resh As String, ByVal ta As String, ByVal phon As String, ByVal pcod As String, ByVal ad As String, ByVal ag As Decimal, ByVal se As String, ByVal et As String, ByVal de As String, ByVal jm As Decimal, ByVal pos As String, ByVal jresh As String, ByVal pid As String, ByVal stat As String, ByVal endw As String, ByVal hn As String) As Integer
            Return Me.Execute("INSERT INTO person (nid, n, ln, mob, fn, tt, sh, md, resh, ta, phon, pcod, ad, ag, se, et, de, jm, pos, jresh, pid, stat, endw, hn) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)", nid, n, ln, mob, fn, tt, sh, md, resh, ta, phon, pcod, ad, ag, se, et, de, jm, pos, jresh, pid, stat, endw, hn)
        End Function
    End Class
End Namespace
