Imports MySqlConnector

''' <summary>
''' What every DataSet's TableAdapter shares: the one connection-string setting, ClearBeforeFill, and
''' running one SQL statement whose values are passed, in order, as its ? parameters.
''' </summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code")> _
Public MustInherit Class TableAdapterBase
    Inherits Global.System.ComponentModel.Component

    Public Property ClearBeforeFill As Boolean = True

    Private Function Run(Of T)(ByVal sql As String, ByVal values() As Object, ByVal work As Func(Of MySqlCommand, T)) As T
        Using connection As New MySqlConnection(My.Settings.parastariConnectionString), command As New MySqlCommand(sql, connection)
            For Each value As Object In values
                command.Parameters.Add(New MySqlParameter With {.Value = If(value, DBNull.Value)})
            Next
            connection.Open()
            Return work(command)
        End Using
    End Function

    ''' <summary>Fills the table with the rows the query returns (emptying it first when ClearBeforeFill is set).</summary>
    Protected Function FillTable(ByVal dataTable As DataTable, ByVal sql As String, ByVal ParamArray values() As Object) As Integer
        If Me.ClearBeforeFill Then dataTable.Clear()
        Return Run(sql, values, Function(command) New MySqlDataAdapter(command).Fill(dataTable))
    End Function

    ''' <summary>The value of a scalar query: a COUNT(*) or the next id.</summary>
    Protected Function Scalar(ByVal sql As String, ByVal ParamArray values() As Object) As Integer
        Return Run(sql, values, Function(command) Convert.ToInt32(command.ExecuteScalar()))
    End Function

    ''' <summary>Runs an INSERT, UPDATE or DELETE and returns the rows it touched.</summary>
    Protected Function Execute(ByVal sql As String, ByVal ParamArray values() As Object) As Integer
        Return Run(sql, values, Function(command) command.ExecuteNonQuery())
    End Function
End Class
