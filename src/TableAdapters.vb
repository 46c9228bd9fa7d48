'The table adapters of the two typed data sets: each reads its whole table from the database named by
'My.Settings.NORLALIXConnectionString and writes the changed rows back through a command builder.
Public Class MySqlTableAdapter
    Inherits System.ComponentModel.Component

    Private ReadOnly adapter As MySqlConnector.MySqlDataAdapter

    Public Property ClearBeforeFill As Boolean

    Protected Sub New(ByVal tableName As String)
        adapter = New MySqlConnector.MySqlDataAdapter("SELECT * FROM " & tableName, My.Settings.NORLALIXConnectionString)
        ' The builder attaches itself to the adapter and makes its INSERT, UPDATE and DELETE.
        Dim builder As New MySqlConnector.MySqlCommandBuilder(adapter)
    End Sub

    Public Function Fill(ByVal table As System.Data.DataTable) As Integer
        If ClearBeforeFill Then table.Clear()
        Return adapter.Fill(table)
    End Function

    Public Function Update(ByVal table As System.Data.DataTable) As Integer
        Return adapter.Update(table)
    End Function
End Class

Namespace NORLALIXDataSetTableAdapters
    Public Class Test_DataTableAdapter
        Inherits MySqlTableAdapter

        Public Sub New()
            MyBase.New("Test_Data")
        End Sub
    End Class
End Namespace

Namespace QuaveTorDataSetTableAdapters
    Public Class Calib_TableTableAdapter
        Inherits MySqlTableAdapter

        Public Sub New()
            MyBase.New("Calib_Table")
        End Sub
    End Class
End Namespace
