' Replacement for the outside library IntraSell_DLL (data access), which can't be had: running SQL on
' the program's connection.
Imports MySql.Data.MySqlClient

Public Module ModuleCommons

    ''' <summary>
    ''' The program's folder, with the trailing backslash the forms give it.
    ''' </summary>
    Public appPath As String

    Public Sub RunSQL(sql As String)
        RunSQL(New MySqlCommand(sql))
    End Sub

    ''' <summary>
    ''' Runs the command (several statements may follow each other) and gives the number of rows it
    ''' changed.
    ''' </summary>
    Public Function RunSQL(cmd As MySqlCommand) As Integer
        Return Ausfuehren(cmd, Function() cmd.ExecuteNonQuery())
    End Function

    Public Function OpenRecordsetInMemory(sql As String) As DataTable
        Return OpenRecordsetInMemory(New MySqlCommand(sql))
    End Function

    Public Function OpenRecordsetInMemory(cmd As MySqlCommand) As DataTable
        Dim t As New DataTable
        Ausfuehren(cmd, Function() New MySqlDataAdapter(cmd).Fill(t))
        Return t
    End Function

    ''' <summary>
    ''' Binds the query's rows to the combo box; the value is the display column when no other is given.
    ''' </summary>
    Public Sub FillComboBox(combo As ComboBox, sql As String, displayMember As String, Optional valueMember As String = Nothing)
        combo.DisplayMember = displayMember
        combo.ValueMember = If(valueMember, displayMember)
        combo.DataSource = OpenRecordsetInMemory(sql)
    End Sub

    ''' <summary>
    ''' Does the action of the command on its connection, CurrentDB when it has none. A closed
    ''' connection is opened for it and closed again; an open one is left as it is, so the command runs
    ''' inside a transaction begun on it.
    ''' </summary>
    Friend Function Ausfuehren(cmd As MySqlCommand, aktion As Func(Of Object)) As Object
        If cmd.Connection Is Nothing Then cmd.Connection = CurrentDB
        Dim oeffnen = cmd.Connection.State <> ConnectionState.Open
        If oeffnen Then cmd.Connection.Open()
        Try
            Return aktion()
        Finally
            If oeffnen Then cmd.Connection.Close()
        End Try
    End Function

End Module
