'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true)>  _
Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Private tablehospital As hospitalDataTable
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property hospital() As hospitalDataTable
        Get
            Return Me.tablehospital
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "DataSet1"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DataSet1.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablehospital = New hospitalDataTable
        MyBase.Tables.Add(Me.tablehospital)
    End Sub
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class hospitalDataTable
        Inherits Global.System.Data.TypedTableBase(Of hospitalRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "hospital"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            MyBase.Columns.Add(New Global.System.Data.DataColumn("hn", GetType(String), Nothing, Global.System.Data.MappingType.Element) With {.MaxLength = 50})
            MyBase.Columns.Add(New Global.System.Data.DataColumn("typ", GetType(String), Nothing, Global.System.Data.MappingType.Element) With {.MaxLength = 50})
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New hospitalRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(hospitalRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class hospitalRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
End Class

Namespace DataSet1TableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class hospitalTableAdapter
        Inherits Global.parastari.TableAdapterBase
        
        Public Overridable Overloads Function Fill(ByVal dataTable As DataSet1.hospitalDataTable) As Integer
            Return Me.FillTable(dataTable, "SELECT hn, typ FROM hospital")
        End Function
        
        Public Overridable Overloads Function FillByhosname(ByVal dataTable As DataSet1.hospitalDataTable, ByVal hn As String) As Integer
            Return Me.FillTable(dataTable, "SELECT hn, typ FROM hospital WHERE hn = ?", hn)
        End Function
    End Class
End Namespace
