Imports DataBindingExam.OrdersDataSetTableAdapters
Imports Xunit

' Runs Form1 against the Orders database on MariaDB, loaded from src/Orders.sql.
Public Class Form1Tests
    ''' <summary>
    ''' Each call builds a fresh OrdersDataSet table, so it has the CustomerID primary key that
    ''' Rows.Find needs, and fills it straight from the database, independent of the form's own
    ''' copy.
    ''' </summary>
    Private Shared Function ReadBack() As DataTable
        Dim table As DataTable = New OrdersDataSet().TblCustomers
        Call New TblCustomersTableAdapter().Fill(table)
        Return table
    End Function

    ''' <summary>
    ''' DoEvents lets queued window messages run after Show, so the bound controls hold their values
    ''' before a test reads them.
    ''' </summary>
    Private Shared Function Opened() As Form1
        Dim form As New Form1()
        form.Show()
        Application.DoEvents()
        Return form
    End Function

    ' Types into a bound field and leaves it, as the user's Tab does.
    Private Shared Sub Type(form As Form1, field As TextBox, text As String)
        field.Focus()
        field.Text = text
        ' Moving focus forward, with wrap, makes the field lose focus as a Tab would, which the
        ' tests rely on to carry the typed text into the current row.
        form.SelectNextControl(field, True, True, False, True)
    End Sub

    <Fact>
    Public Sub OpensOnTheFirstCustomerAndBrowses()
        ' Expected values come from the database rather than constants, so the data must hold at
        ' least two customers for Rows(1) and Rows(last - 1).
        Dim customers As DataTable = ReadBack()
        Dim last As Integer = customers.Rows.Count - 1
        Using form As Form1 = Opened()
            Assert.Equal(customers.Rows(0)("CustomerID").ToString(), form.Label5.Text)
            Assert.Equal(customers.Rows(0)("CustomerName"), form.TextBox1.Text)
            Assert.Equal(customers.Rows(0)("CustomerAddress"), form.TextBox3.Text)
            Assert.Equal(customers.Rows(0)("ZipCode"), form.TextBox4.Text)
            ' The count item reads "of N" and the position item is 1-based, so the first row shows
            ' "1".
            Assert.Equal("of " & customers.Rows.Count, form.BindingNavigatorCountItem.Text)
            Assert.Equal("1", form.BindingNavigatorPositionItem.Text)
            form.BindingNavigatorMoveNextItem.PerformClick()
            Assert.Equal(customers.Rows(1)("CustomerName"), form.TextBox1.Text)
            form.BindingNavigatorMoveLastItem.PerformClick()
            Assert.Equal(customers.Rows(last)("CustomerName"), form.TextBox1.Text)
            Assert.Equal(customers.Rows.Count.ToString(), form.BindingNavigatorPositionItem.Text)
            form.BindingNavigatorMovePreviousItem.PerformClick()
            Assert.Equal(customers.Rows(last - 1)("CustomerID").ToString(), form.Label5.Text)
            form.BindingNavigatorMoveFirstItem.PerformClick()
            Assert.Equal(customers.Rows(0)("ZipCode"), form.TextBox4.Text)
        End Using
    End Sub

    <Fact>
    Public Sub AddsACustomerThenChangesItInTheSameSession()
        Dim id As Integer
        Try
            Using form As Form1 = Opened()
                ' MoveLast selects the added row before typing, so the fields edit the new row.
                form.BindingNavigatorAddNewItem.PerformClick()
                form.BindingNavigatorMoveLastItem.PerformClick()
                Type(form, form.TextBox3, "9 Test Road")
                Type(form, form.TextBox4, "10200")
                Type(form, form.TextBox1, "Added Customer")
                ' The tests treat ToolStripButton1 as the save: after each click the database must
                ' show the change.
                form.ToolStripButton1.PerformClick()
                ' Mono's bound label shows the new ID only once the user moves; the row holds it at once.
                id = CType(form.BindingSource1.Current, DataRowView)("CustomerID")
                ' Until saved, the row held a negative temporary ID; the RowUpdated handler in
                ' Update replaced it with LastInsertedId, so a positive value shows the insert
                ' reached the database.
                Assert.True(id > 0, "the new row holds the database's ID")
                Dim saved As DataRow = ReadBack().Rows.Find(id)
                Assert.Equal("Added Customer", saved("CustomerName"))
                Assert.Equal("9 Test Road", saved("CustomerAddress"))
                Assert.Equal("10200", saved("ZipCode"))

                ' Because the row now carries its database ID, this second save must change that
                ' same customer rather than insert another.
                Type(form, form.TextBox4, "10300")
                form.ToolStripButton1.PerformClick()
                Assert.Equal("10300", ReadBack().Rows.Find(id)("ZipCode"))
            End Using
        Finally
            ' Cleanup runs even when an assertion fails, deleting the added customer through a
            ' fresh read and the adapter's Update.
            Dim customers As DataTable = ReadBack()
            If customers.Rows.Find(id) IsNot Nothing Then
                customers.Rows.Find(id).Delete()
                Call New TblCustomersTableAdapter().Update(customers)
            End If
        End Try
    End Sub

    <Fact>
    Public Sub EditsACustomer()
        ' The original ZipCode of the first row is kept so the Finally block can restore it; with
        ' no navigation the form stays on that row.
        Dim zipCode As String = ReadBack().Rows(0)("ZipCode")
        Using form As Form1 = Opened()
            Try
                Type(form, form.TextBox4, "99999")
                form.ToolStripButton1.PerformClick()
                Assert.Equal("99999", ReadBack().Rows(0)("ZipCode"))
            Finally
                Type(form, form.TextBox4, zipCode)
                form.ToolStripButton1.PerformClick()
            End Try
        End Using
        Assert.Equal(zipCode, ReadBack().Rows(0)("ZipCode"))
    End Sub

    <Fact>
    Public Sub DeletesACustomer()
        Dim customers As DataTable = ReadBack()
        ' Nothing in the CustomerID slot lets the auto-increment column give a temporary negative
        ' ID, which Update then replaces with the database's.
        customers.Rows.Add(Nothing, "To Delete", "1 Test Road", "10100")
        Call New TblCustomersTableAdapter().Update(customers)
        Dim id As Integer = customers.Rows(customers.Rows.Count - 1)("CustomerID")
        Using form As Form1 = Opened()
            form.BindingNavigatorMoveLastItem.PerformClick()
            ' This checks that the form orders the new customer last, as the table read back does.
            Assert.Equal(id.ToString(), form.Label5.Text)
            form.BindingNavigatorDeleteItem.PerformClick()
            form.ToolStripButton1.PerformClick()
        End Using
        ' The Using block has closed the form before the database is read back.
        Assert.Null(ReadBack().Rows.Find(id))
    End Sub
End Class
