Imports MySqlConnector

' The Orders database: its table TblCustomers, as Form1 binds it.
Public Class OrdersDataSet
    Inherits DataSet

    Public ReadOnly Property TblCustomers As DataTable

    Public Sub New()
        TblCustomers = Tables.Add("TblCustomers")
        ' The database numbers the customers; new rows get temporary IDs below zero until saved.
        Dim customerID As DataColumn = TblCustomers.Columns.Add("CustomerID", GetType(Integer))
        customerID.AutoIncrement = True
        customerID.AutoIncrementSeed = -1
        customerID.AutoIncrementStep = -1
        TblCustomers.PrimaryKey = {customerID}
        TblCustomers.Columns.Add("CustomerName", GetType(String))
        TblCustomers.Columns.Add("CustomerAddress", GetType(String))
        TblCustomers.Columns.Add("ZipCode", GetType(String))
    End Sub
End Class

Namespace OrdersDataSetTableAdapters
    ' Reads and saves TblCustomers through the connection string OrdersConnectionString of App.config.
    Public Class TblCustomersTableAdapter
        Inherits System.ComponentModel.Component

        Public Property ClearBeforeFill As Boolean

        Private Function NewAdapter() As MySqlDataAdapter
            Dim connection As New MySqlConnection(Configuration.ConfigurationManager.ConnectionStrings("OrdersConnectionString").ConnectionString)
            Dim adapter As New MySqlDataAdapter("SELECT CustomerID, CustomerName, CustomerAddress, ZipCode FROM TblCustomers", connection)
            Dim builder As New MySqlCommandBuilder(adapter)
            Return adapter
        End Function

        Public Function Fill(dataTable As DataTable) As Integer
            If ClearBeforeFill Then dataTable.Clear()
            Using adapter As MySqlDataAdapter = NewAdapter()
                Return adapter.Fill(dataTable)
            End Using
        End Function

        Public Function Update(dataTable As DataTable) As Integer
            Using adapter As MySqlDataAdapter = NewAdapter()
                ' An added row takes the CustomerID that the database gave it.
                AddHandler adapter.RowUpdated,
                    Sub(sender, e)
                        If e.StatementType = StatementType.Insert AndAlso e.Status = UpdateStatus.Continue Then
                            e.Row("CustomerID") = e.Command.LastInsertedId
                        End If
                    End Sub
                Return adapter.Update(dataTable)
            End Using
        End Function
    End Class
End Namespace
