''' <summary>
''' Loads customer rows into a dataset at startup and writes edits back through the same table
''' adapter when the toolbar button is clicked.
''' </summary>
Public Class Form1
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.TblCustomersTableAdapter.Fill(Me.OrdersDataSet1.TblCustomers)

    End Sub


    Private Sub ToolStripButton1_Click(sender As Object, e As EventArgs) Handles ToolStripButton1.Click
        Me.Validate()
        ' Commits the current row's pending edit so that Update sees it; otherwise that row's
        ' changes would not be saved.
        Me.BindingSource1.EndEdit()
        Me.TblCustomersTableAdapter.Update(Me.OrdersDataSet1.TblCustomers)
    End Sub
End Class
