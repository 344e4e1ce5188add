' The base of the table adapters of the typed DataSets DsBMD, dsGLS and dsNachnahme.
Imports MySql.Data.MySqlClient

'''<summary>
'''What the table adapters share: the connection, ClearBeforeFill and a MySqlDataAdapter
'''that fills and saves the table.
'''</summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public MustInherit Class TableAdapterBase
    Inherits Global.System.ComponentModel.Component
    
    Protected ReadOnly Adapter As New MySqlDataAdapter()
    
    'An own connection until the form's Load hands over CurrentDB: FormNachnahme requeries while it is still being built.
    Friend Property Connection() As MySqlConnection = New MySqlConnection(IntraSell_DLL.FunctionsDB.GetConnString())
    
    Public Property ClearBeforeFill() As Boolean = true
    
    Protected Function FillTable(ByVal dataTable As Global.System.Data.DataTable, ByVal sql As String, ByVal ParamArray parameters() As MySqlParameter) As Integer
        Me.Adapter.SelectCommand = New MySqlCommand(sql, Me.Connection)
        Me.Adapter.SelectCommand.Parameters.AddRange(parameters)
        If (Me.ClearBeforeFill = true) Then
            dataTable.Clear
        End If
        Return Me.Adapter.Fill(dataTable)
    End Function
    
    Protected Function UpdateTable(ByVal dataTable As Global.System.Data.DataTable) As Integer
        For Each cmd As MySqlCommand In New MySqlCommand() {Me.Adapter.InsertCommand, Me.Adapter.UpdateCommand, Me.Adapter.DeleteCommand}
            If (Not (cmd) Is Nothing) Then
                cmd.Connection = Me.Connection
            End If
        Next
        Return Me.Adapter.Update(dataTable)
    End Function
    
    'Runs the command on the connection with the values for its parameters in turn; opens the connection for it if it is closed.
    Protected Function Execute(ByVal cmd As MySqlCommand, ByVal ParamArray values() As Object) As Integer
        For i As Integer = 0 To values.Length - 1
            cmd.Parameters(i).Value = values(i)
        Next
        cmd.Connection = Me.Connection
        Dim previousConnectionState As Global.System.Data.ConnectionState = cmd.Connection.State
        If ((cmd.Connection.State And Global.System.Data.ConnectionState.Open) <> Global.System.Data.ConnectionState.Open) Then
            cmd.Connection.Open
        End If
        Try 
            Return cmd.ExecuteNonQuery
        Finally
            If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                cmd.Connection.Close
            End If
        End Try
    End Function
    
    'A command whose parameter @Name takes the row's value of column Name, @Original_Name the value the row was read with;
    'a column written "Name:Type" gives the parameter that MySqlDbType.
    Protected Shared Function Command(ByVal sql As String, ByVal ParamArray columns() As String) As MySqlCommand
        Dim cmd As New MySqlCommand(sql)
        For Each column As String In columns
            Dim nameAndType() As String = column.Split(":"c)
            Dim p As New MySqlParameter() With {.ParameterName = "@" & nameAndType(0), .SourceColumn = nameAndType(0).Replace("Original_", "")}
            If (nameAndType.Length > 1) Then
                p.MySqlDbType = CType([Enum].Parse(GetType(MySqlDbType), nameAndType(1)), MySqlDbType)
            End If
            If column.StartsWith("Original_") Then
                p.SourceVersion = Global.System.Data.DataRowVersion.Original
            End If
            cmd.Parameters.Add(p)
        Next
        Return cmd
    End Function
End Class
