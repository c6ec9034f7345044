' The typed DataSet of the DBPresentation database, its stu table adapter and the TableAdapterManager that saves it.
Public Class DBPresentationDataSet
    Inherits DataSet

    Public ReadOnly Property stu As DataTable

    Public Sub New()
        stu = Tables.Add("stu")
        stu.Columns.Add("Id", GetType(Integer))
        stu.Columns.Add("stuname", GetType(String))
        stu.Columns.Add("major", GetType(String))
        stu.Columns.Add("gpa", GetType(Decimal))
        stu.PrimaryKey = {stu.Columns("Id")}
    End Sub
End Class

Namespace DBPresentationDataSetTableAdapters

    Public Class stuTableAdapter
        Inherits Component

        Public Property ClearBeforeFill As Boolean

        ' Reads and writes table stu; the command builder makes the parameterized INSERT, UPDATE and DELETE.
        Private Function NewAdapter() As MySqlDataAdapter
            Dim connection As New MySqlConnection(ConfigurationManager.ConnectionStrings("DBPresentationConnectionString").ConnectionString)
            Dim adapter As New MySqlDataAdapter("SELECT Id, stuname, major, gpa FROM stu", connection)
            Dim builder As New MySqlCommandBuilder(adapter)
            Return adapter
        End Function

        Public Function Fill(dataTable As DataTable) As Integer
            If ClearBeforeFill Then dataTable.Clear()
            Return NewAdapter().Fill(dataTable)
        End Function

        Public Function Update(dataRows As DataRow()) As Integer
            Return NewAdapter().Update(dataRows)
        End Function
    End Class

    Public Class TableAdapterManager
        Inherits Component

        Public Enum UpdateOrderOption
            InsertUpdateDelete
        End Enum

        Public Property BackupDataSetBeforeUpdate As Boolean
        Public Property stuTableAdapter As stuTableAdapter
        Public Property UpdateOrder As UpdateOrderOption

        ' Saves the added rows first, then the changed, then the deleted; the adapter accepts each saved row.
        Public Function UpdateAll(dataSet As DBPresentationDataSet) As Integer
            Dim saved = 0
            For Each state In {DataViewRowState.Added, DataViewRowState.ModifiedCurrent, DataViewRowState.Deleted}
                saved += stuTableAdapter.Update(dataSet.stu.Select("", "", state))
            Next
            Return saved
        End Function
    End Class
End Namespace
