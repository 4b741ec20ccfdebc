Imports System.Data
Imports System.Windows.Forms
Imports Xunit

''' <summary>
''' Every test here runs on its own database file: it shows the form, works its grids, binding
''' sources and navigator as a user would, then checks either the in-memory data set or the rows
''' that Query reads back from the file.
''' </summary>
Public Class PedidosTests
    Public Sub New()
        ' xUnit makes a new instance of the class for each test, so this runs before every test;
        ' Create writes a fresh temp file with a random name and points the connection setting at
        ' it, so no test sees another's edits.
        TestDatabase.Create()
    End Sub

    <Fact>
    Public Sub StartLoadsEveryRowOfTheDatabase()
        ' ShowForm returns the form already shown, with DoEvents run, and the Using disposes it
        ' when the test ends.
        Using form = ShowForm()
            Dim data = form.PizzaDBDataSet
            ' The expected values are the three customers, three orders and four pizzas from
            ' TestDatabase.Rows; sorting first means the order in which rows are loaded does not
            ' matter.
            Assert.Equal({"555-0101", "555-0202", "555-0303"}, data.Customers.Select(Function(c) c.PhoneNumber).OrderBy(Function(p) p))
            Assert.Equal({1, 2, 3}, data.Orders.Select(Function(o) o.OrderNumber).OrderBy(Function(n) n))
            Assert.Equal(4, data.Pizzas.Count)
            ' 25.5D is a Decimal literal, and order 1 was inserted with the text '2026-12-01
            ' 12:30:00', so these lines check the cost type and that the date is read back as a
            ' Date.
            Assert.Equal(25.5D, data.Orders.FindByOrderNumber(1).TotalCost)
            Assert.Equal(New Date(2026, 12, 1, 12, 30, 0), data.Orders.FindByOrderNumber(1).OrderDate)
        End Using
    End Sub

    <Fact>
    Public Sub FecharClosesTheForm()
        Using form = ShowForm()
            form.Button1.PerformClick()
            ' DoEvents lets the close's window messages run before the form's state is checked.
            Application.DoEvents()
            Assert.True(form.IsDisposed)
        End Using
    End Sub

    <Fact>
    Public Sub GridsShowTheSelectedCustomersOrdersAndTheSelectedOrdersPizzas()
        Using form = ShowForm()
            ' Column leaves out the new-row line, so the grids show the first customer, 555-0101,
            ' with orders 1 and 2 and the two pizzas of order 1.
            Assert.Equal({"555-0101", "555-0202", "555-0303"}, Column(form.CustomersDataGridView, "PhoneNumber"))
            Assert.Equal({"1", "2"}, Column(form.OrdersDataGridView, "OrderNumber"))
            Assert.Equal({"Pepperoni", "Cheese"}, Column(form.PizzasDataGridView, "Toppings"))
            ' Position 1 selects order 2, whose only pizza is Mushroom, and DoEvents lets the grid
            ' refresh before it is read.
            form.OrdersBindingSource.Position = 1
            Application.DoEvents()
            Assert.Equal({"Mushroom"}, Column(form.PizzasDataGridView, "Toppings"))
            ' Customer 555-0202 has only order 3, so the pizza grid must follow the new current
            ' order: Hawaiian.
            form.CustomersBindingSource.Position = 1
            Application.DoEvents()
            Assert.Equal({"3"}, Column(form.OrdersDataGridView, "OrderNumber"))
            Assert.Equal({"555-0202"}, Column(form.OrdersDataGridView, "PhoneNumber"))
            Assert.Equal({"Hawaiian"}, Column(form.PizzasDataGridView, "Toppings"))
            ' 555-0303 has no orders, so both child grids must be empty; moving back to 0 checks
            ' that the first customer's rows return.
            form.CustomersBindingSource.Position = 2
            Application.DoEvents()
            Assert.Empty(Column(form.OrdersDataGridView, "OrderNumber"))
            Assert.Empty(Column(form.PizzasDataGridView, "Toppings"))
            form.CustomersBindingSource.Position = 0
            Application.DoEvents()
            Assert.Equal({"1", "2"}, Column(form.OrdersDataGridView, "OrderNumber"))
            Assert.Equal({"Pepperoni", "Cheese"}, Column(form.PizzasDataGridView, "Toppings"))
        End Using
    End Sub

    <Fact>
    Public Sub NewRowLinesAddAnOrderForTheSelectedCustomerAndAPizzaForTheSelectedOrder()
        Using form = ShowForm()
            ' The customer has no orders, so the row added below becomes row 0 of the orders grid.
            form.CustomersBindingSource.Position = 2
            Application.DoEvents()
            Dim orders = form.OrdersDataGridView
            ' Putting the current cell on the new-row line makes the grid add a row; the 7 is then
            ' typed into that row's fourth column.
            orders.CurrentCell = orders.Rows(orders.NewRowIndex).Cells(0)
            orders.CurrentCell = orders.Rows(0).Cells(3)
            TypeIntoCurrentCell(orders, "7")
            Dim pizzas = form.PizzasDataGridView
            ' The assertions show that the new order took the selected customer's phone and the
            ' new pizza took order number 7.
            pizzas.CurrentCell = pizzas.Rows(pizzas.NewRowIndex).Cells(0)
            Application.DoEvents()
            Assert.Equal({"555-0303"}, Column(orders, "PhoneNumber"))
            Assert.Equal({"7"}, Column(orders, "OrderNumber"))
            Assert.Equal({"7"}, Column(pizzas, "OrderNumber"))
            ' The pizza was never typed into: Save drops it.
            form.CustomersBindingNavigatorSaveItem.PerformClick()
        End Using
        ' Query joins each row's values with "|", so "555-0303|7" is one row of phone and order
        ' number.
        Assert.Equal({"555-0303|7"}, Query("SELECT PhoneNumber, OrderNumber FROM Orders WHERE OrderNumber = 7"))
        Assert.Empty(Query("SELECT * FROM Pizzas WHERE OrderNumber = 7"))
    End Sub

    <Fact>
    Public Sub OnAnEmptyDatabaseTheFirstCustomerTakesAnOrder()
        ' Children are deleted before parents, which leaves all three tables empty.
        Execute("DELETE FROM Pizzas; DELETE FROM Orders; DELETE FROM Customers")
        Using form = ShowForm()
            Dim customers = form.CustomersDataGridView
            ' Typing a phone into the first customer's new row, and then opening an order row,
            ' must carry 555-0909 into that order.
            customers.CurrentCell = customers.Rows(customers.NewRowIndex).Cells(0)
            TypeIntoCurrentCell(customers, "555-0909")
            Dim orders = form.OrdersDataGridView
            orders.CurrentCell = orders.Rows(orders.NewRowIndex).Cells(0)
            Application.DoEvents()
            Assert.Equal({"555-0909"}, Column(orders, "PhoneNumber"))
        End Using
    End Sub

    <Fact>
    Public Sub ValuesLeftInACellEditorAreKeptOnSaveAndOnAMoveToAnotherCustomer()
        Using form = ShowForm()
            Dim customers = form.CustomersDataGridView
            ' Focus goes to the grid as a click would give it, before the navigator's Add New
            ' button is used.
            form.ActiveControl = customers
            form.BindingNavigatorAddNewItem.PerformClick()
            TypeIntoCurrentCell(customers, "555-0404", endEdit:=False)
            form.CustomersBindingNavigatorSaveItem.PerformClick()
            ' A new pizza typed into, then a click on another customer.
            form.CustomersBindingSource.Position = 1
            Application.DoEvents()
            Dim pizzas = form.PizzasDataGridView
            form.ActiveControl = pizzas
            ' Customer position 1 is 555-0202 with order 3, whose Hawaiian pizza is row 0, so the
            ' new pizza lands in row 1.
            pizzas.CurrentCell = pizzas.Rows(pizzas.NewRowIndex).Cells(0)
            pizzas.CurrentCell = pizzas.Rows(1).Cells(3)
            TypeIntoCurrentCell(pizzas, "Olives")
            customers.CurrentCell = customers.Rows(2).Cells(1)
            Application.DoEvents()
            ' A new order's number still in its editor, then the navigator moves to another customer.
            Dim orders = form.OrdersDataGridView
            form.ActiveControl = orders
            orders.CurrentCell = orders.Rows(orders.NewRowIndex).Cells(0)
            orders.CurrentCell = orders.Rows(0).Cells(3)
            TypeIntoCurrentCell(orders, "7", endEdit:=False)
            form.BindingNavigatorMoveFirstItem.PerformClick()
            form.CustomersBindingNavigatorSaveItem.PerformClick()
        End Using
        Assert.Equal({"555-0404"}, Query("SELECT PhoneNumber FROM Customers WHERE PhoneNumber = '555-0404'"))
        ' ORDER BY rowid gives insertion order, so the new Olives row comes after the existing
        ' Hawaiian.
        Assert.Equal({"3|Hawaiian", "3|Olives"}, Query("SELECT OrderNumber, Toppings FROM Pizzas WHERE OrderNumber = 3 ORDER BY rowid"))
        Assert.Equal({"555-0303|7"}, Query("SELECT PhoneNumber, OrderNumber FROM Orders WHERE OrderNumber = 7"))
    End Sub

    <Fact>
    Public Sub ARowGivenAnotherOrderCustomerOrPlaceInTheSortMovesThereWhenTheGridMovesOn()
        Using form = ShowForm()
            Dim pizzas = form.PizzasDataGridView
            form.ActiveControl = pizzas
            pizzas.CurrentCell = pizzas.Rows(0).Cells(0)
            ' Pepperoni's order number changes from 1 to 2 in the editor only; moving to another
            ' row must drop it from order 1's list, leaving Cheese.
            TypeIntoCurrentCell(pizzas, "2", endEdit:=False)
            pizzas.CurrentCell = pizzas.Rows(1).Cells(3)
            Application.DoEvents()
            Assert.Equal({"Cheese"}, Column(pizzas, "Toppings"))
            Dim orders = form.OrdersDataGridView
            form.ActiveControl = orders
            orders.CurrentCell = orders.Rows(0).Cells(0)
            ' Order 1 is moved to 555-0303, so 555-0101 keeps only order 2, which now holds
            ' Pepperoni and Mushroom.
            TypeIntoCurrentCell(orders, "555-0303", endEdit:=False)
            orders.CurrentCell = orders.Rows(1).Cells(2)
            Application.DoEvents()
            Assert.Equal({"2"}, Column(orders, "OrderNumber"))
            Assert.Equal({"Pepperoni", "Mushroom"}, Column(pizzas, "Toppings"))
            ' In a sorted grid the row takes its new place and the row moved to stays the current one.
            Dim customers = form.CustomersDataGridView
            form.ActiveControl = customers
            ' Sorting by FirstName gives Ana, Bruno, Carla; Ana renamed Zeca moves to the end, and
            ' the current row stays Bruno, whose only order is 3.
            customers.Sort(customers.Columns(1), System.ComponentModel.ListSortDirection.Ascending)
            customers.CurrentCell = customers.Rows(0).Cells(1)
            TypeIntoCurrentCell(customers, "Zeca", endEdit:=False)
            customers.CurrentCell = customers.Rows(1).Cells(1)
            Application.DoEvents()
            Assert.Equal({"Bruno", "Carla", "Zeca"}, Column(customers, "FirstName"))
            Assert.Equal("Bruno", CType(form.CustomersBindingSource.Current, DataRowView)("FirstName"))
            Assert.Equal({"3"}, Column(orders, "OrderNumber"))
            ' The same with the value still in the cell's editor when the navigator moves on.
            customers.CurrentCell = customers.Rows(0).Cells(1)
            ' Row 0 is now Bruno; renamed Xavier and followed by Move Next, the order becomes
            ' Carla, Xavier, Zeca, with Carla current.
            TypeIntoCurrentCell(customers, "Xavier", endEdit:=False)
            form.BindingNavigatorMoveNextItem.PerformClick()
            Application.DoEvents()
            Assert.Equal({"Carla", "Xavier", "Zeca"}, Column(customers, "FirstName"))
            Assert.Equal("Carla", CType(form.CustomersBindingSource.Current, DataRowView)("FirstName"))
            form.CustomersBindingNavigatorSaveItem.PerformClick()
        End Using
        ' Order 1's new phone, Pepperoni's new order and the two renames must all reach the file
        ' once saved.
        Assert.Equal({"555-0303|1", "555-0101|2", "555-0202|3"}, Query("SELECT PhoneNumber, OrderNumber FROM Orders ORDER BY OrderNumber"))
        Assert.Equal({"2|Pepperoni", "1|Cheese"}, Query("SELECT OrderNumber, Toppings FROM Pizzas WHERE OrderNumber < 3 AND Toppings <> 'Mushroom' ORDER BY rowid"))
        ' Ordered by phone: 555-0101 was Ana, now Zeca; 555-0202 was Bruno, now Xavier; 555-0303
        ' is still Carla.
        Assert.Equal({"Zeca", "Xavier", "Carla"}, Query("SELECT FirstName FROM Customers ORDER BY PhoneNumber"))
    End Sub

    <Fact>
    Public Sub APositionTypedIntoTheNavigatorSelectsThatCustomer()
        Using form = ShowForm()
            Dim box = form.BindingNavigatorPositionItem.TextBox
            ' OnKeyDown is protected on Control, so reflection calls it to press Enter in the
            ' navigator's text box.
            Dim pressEnter = Sub() GetType(Control).GetMethod("OnKeyDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(box, {New KeyEventArgs(Keys.Enter)})
            ' The box counts from 1, so "3" selects position 2, the customer with no orders.
            box.Text = "3"
            pressEnter()
            Application.DoEvents()
            Assert.Equal(2, form.CustomersBindingSource.Position)
            Assert.Empty(Column(form.OrdersDataGridView, "OrderNumber"))
            ' Text that is not a number leaves the position as it was, and the box shows "3"
            ' again.
            box.Text = "x"
            pressEnter()
            Assert.Equal(2, form.CustomersBindingSource.Position)
            Assert.Equal("3", box.Text)
        End Using
    End Sub

    <Fact>
    Public Sub SaveWritesAddedChangedAndDeletedRowsOfAllThreeTables()
        Using form = ShowForm()
            form.BindingNavigatorAddNewItem.PerformClick()
            Dim customer = CType(form.CustomersBindingSource.Current, DataRowView)
            customer("PhoneNumber") = "555-0404"
            customer("FirstName") = "Dora"
            customer.EndEdit()
            ' AddNew on the orders source makes an order for the current customer, 555-0404; the
            ' pizza made next belongs to order 4.
            Dim order = CType(form.OrdersBindingSource.AddNew(), DataRowView)
            order("OrderNumber") = 4
            order("TotalCost") = 9.5D
            order.EndEdit()
            Dim pizza = CType(form.PizzasBindingSource.AddNew(), DataRowView)
            pizza("Toppings") = "Olives"
            pizza.EndEdit()
            form.PizzaDBDataSet.Customers.FindByPhoneNumber("555-0202").City = "Faro"
            form.PizzaDBDataSet.Orders.FindByOrderNumber(2).TotalCost = 13D
            form.PizzaDBDataSet.Pizzas.First(Function(p) p.Toppings = "Hawaiian").Cost = 19D
            form.PizzaDBDataSet.Pizzas.First(Function(p) p.Toppings = "Cheese").Delete()
            form.PizzaDBDataSet.Orders.FindByOrderNumber(3).Delete()
            form.CustomersBindingSource.Position = 2
            form.BindingNavigatorDeleteItem.PerformClick()
            form.CustomersBindingNavigatorSaveItem.PerformClick()
            ' No changes left means every table's changes were accepted after the writes.
            Assert.False(form.PizzaDBDataSet.HasChanges())
        End Using
        ' A null City comes back from Convert.ToString as an empty string, so "555-0404|" ends in
        ' an empty field.
        Assert.Equal({"555-0101|Lisboa", "555-0202|Faro", "555-0404|"}, Query("SELECT PhoneNumber, City FROM Customers ORDER BY PhoneNumber"))
        Assert.Equal({"555-0101|1|25.5", "555-0101|2|13", "555-0404|4|9.5"}, Query("SELECT PhoneNumber, OrderNumber, TotalCost FROM Orders ORDER BY OrderNumber"))
        ' The Hawaiian row is still expected under order 3 after order 3 was deleted; Olives has
        ' no cost.
        Assert.Equal({"1|Pepperoni|15.5", "2|Mushroom|12", "3|Hawaiian|19", "4|Olives|"}, Query("SELECT OrderNumber, Toppings, Cost FROM Pizzas ORDER BY OrderNumber"))
    End Sub

    <Fact>
    Public Sub SaveIncludesACellStillBeingEditedInTheOrdersGrid()
        Using form = ShowForm()
            Dim grid = form.OrdersDataGridView
            form.ActiveControl = grid
            grid.CurrentCell = grid.Rows(1).Cells(2)
            ' The 30 stays in the editor of order 2's third cell when Save is clicked.
            TypeIntoCurrentCell(grid, "30", endEdit:=False)
            form.CustomersBindingNavigatorSaveItem.PerformClick()
        End Using
        Assert.Equal({"30"}, Query("SELECT TotalCost FROM Orders WHERE OrderNumber = 2"))
    End Sub

    <Fact>
    Public Sub ASaveThatFailsInItsLastTableWritesNothingAndKeepsTheChanges()
        Using form = ShowForm()
            Dim data = form.PizzaDBDataSet
            data.Customers.AddCustomersRow("555-0505", "Eva", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing)
            data.Orders.FindByOrderNumber(1).TotalCost = 40D
            data.Customers.FindByPhoneNumber("555-0303").Delete()
            ' The row is also deleted straight from the file, so the data set's pending delete
            ' finds no row to remove and the save throws.
            Execute("DELETE FROM Customers WHERE PhoneNumber = '555-0303'")
            Assert.Throws(Of DBConcurrencyException)(Sub() form.CustomersBindingNavigatorSaveItem.PerformClick())
            ' After the failure, every pending change keeps its row state, ready for another save.
            Assert.Equal(DataRowState.Added, data.Customers.FindByPhoneNumber("555-0505").RowState)
            Assert.Equal(DataRowState.Modified, data.Orders.FindByOrderNumber(1).RowState)
            Assert.Equal(1, data.Customers.GetChanges(DataRowState.Deleted).Rows.Count)
        End Using
        ' 555-0303 is missing only because of the direct delete; 555-0505 and the new total were
        ' not written.
        Assert.Equal({"555-0101", "555-0202"}, Query("SELECT PhoneNumber FROM Customers ORDER BY PhoneNumber"))
        Assert.Equal({"25.5"}, Query("SELECT TotalCost FROM Orders WHERE OrderNumber = 1"))
    End Sub

    <Fact>
    Public Sub DataSetConstraintsRefuseAMissingOrRepeatedPhoneNumber()
        Using form = ShowForm()
            Dim customers = form.PizzaDBDataSet.Customers
            ' Nothing as the phone breaks the table's not-null rule, and a repeated 555-0101
            ' breaks its unique key.
            Assert.Throws(Of NoNullAllowedException)(Sub() customers.AddCustomersRow(Nothing, "Sem", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing))
            Assert.Throws(Of ConstraintException)(Sub() customers.AddCustomersRow("555-0101", "Outra", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing))
        End Using
    End Sub
End Class
