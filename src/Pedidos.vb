Public Class Pedidos
    Private Sub CustomersBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CustomersBindingNavigatorSaveItem.Click
        ' Commits a cell still being edited so the save includes it (Mono's grids commit it only on their own EndEdit).
        Me.Validate()
        Me.CustomersDataGridView.EndEdit()
        Me.OrdersDataGridView.EndEdit()
        Me.PizzasDataGridView.EndEdit()
        Me.CustomersBindingSource.EndEdit()
        Me.OrdersBindingSource.EndEdit()
        Me.PizzasBindingSource.EndEdit()
        ' Saves all three tables: inserts first, then updates, then deletes.
        Me.TableAdapterManager.UpdateAll(Me.PizzaDBDataSet)

    End Sub

    Private Sub Pedidos_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Mono loses the detail DataMembers (and finds no "OrdersPizzas" without customers) and shows stale or blank
        ' rows: the grids are bound after the data is in.
        Me.CustomersDataGridView.DataSource = Nothing
        Me.OrdersDataGridView.DataSource = Nothing
        Me.PizzasDataGridView.DataSource = Nothing
        Me.PizzasTableAdapter.Fill(Me.PizzaDBDataSet.Pizzas)
        Me.OrdersTableAdapter.Fill(Me.PizzaDBDataSet.Orders)
        Me.CustomersTableAdapter.Fill(Me.PizzaDBDataSet.Customers)
        Me.OrdersBindingSource.DataMember = "CustomersOrders"
        If Me.CustomersBindingSource.Count > 0 Then
            Me.PizzasBindingSource.DataMember = "OrdersPizzas"
        End If
        Me.CustomersDataGridView.DataSource = Me.CustomersBindingSource
        Me.OrdersDataGridView.DataSource = Me.OrdersBindingSource
        Me.PizzasDataGridView.DataSource = Me.PizzasBindingSource
        AddHandler Me.CustomersBindingSource.CurrentChanged, AddressOf CustomersBindingSource_CurrentChanged
        AddHandler Me.OrdersBindingSource.CurrentChanged, AddressOf OrdersBindingSource_CurrentChanged
        AddHandler Me.OrdersBindingSource.ListChanged, AddressOf OrdersBindingSource_ListChanged
        AddHandler Me.PizzasBindingSource.ListChanged, AddressOf PizzasBindingSource_ListChanged
        For Each source As System.Windows.Forms.BindingSource In {Me.CustomersBindingSource, Me.OrdersBindingSource, Me.PizzasBindingSource}
            AddHandler source.AddingNew, AddressOf BindingSource_AddingNew
            AddHandler source.ListChanged, AddressOf BindingSource_ListChanged
        Next

    End Sub

    ' Also for Mono: a detail grid is unbound while the row above it changes, and bound again once its list is replaced.
    Private Sub CustomersBindingSource_CurrentChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.OrdersDataGridView.DataSource = Nothing
        Me.PizzasDataGridView.DataSource = Nothing
        Me.PizzasBindingSource.DataSource = Nothing
    End Sub

    Private Sub OrdersBindingSource_CurrentChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.PizzasDataGridView.DataSource = Nothing
    End Sub

    Private Sub OrdersBindingSource_ListChanged(ByVal sender As System.Object, ByVal e As System.ComponentModel.ListChangedEventArgs)
        If e.ListChangedType = System.ComponentModel.ListChangedType.Reset AndAlso Me.OrdersDataGridView.DataSource Is Nothing Then
            Me.OrdersDataGridView.DataSource = Me.OrdersBindingSource
            Me.PizzasBindingSource.DataSource = Me.OrdersBindingSource
            Me.PizzasBindingSource.DataMember = "OrdersPizzas"
        End If
    End Sub

    Private Sub PizzasBindingSource_ListChanged(ByVal sender As System.Object, ByVal e As System.ComponentModel.ListChangedEventArgs)
        If e.ListChangedType = System.ComponentModel.ListChangedType.Reset AndAlso Me.PizzasBindingSource.DataMember <> "" AndAlso Me.PizzasDataGridView.DataSource Is Nothing Then
            Me.PizzasDataGridView.DataSource = Me.PizzasBindingSource
        End If
    End Sub

    ' Also for Mono: a grid loses or doubles the row that its new-row line adds, and takes the first row added to an
    ' empty list for that line; AddNew does not move to the new row. New rows are added by the BindingSource instead.
    Private Sub DataGridView_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CustomersDataGridView.MouseDown, OrdersDataGridView.MouseDown, PizzasDataGridView.MouseDown
        Dim grid As System.Windows.Forms.DataGridView = CType(sender, System.Windows.Forms.DataGridView)
        If grid.DataSource IsNot Nothing AndAlso grid.NewRowIndex >= 0 AndAlso grid.HitTest(e.X, e.Y).RowIndex = grid.NewRowIndex Then
            ' The rows above are committed first, so that the new row takes their keys.
            Me.CustomersBindingSource.EndEdit()
            Me.OrdersBindingSource.EndEdit()
            CType(grid.DataSource, System.Windows.Forms.BindingSource).AddNew()
        End If
    End Sub

    Private Sub BindingSource_AddingNew(ByVal sender As System.Object, ByVal e As System.ComponentModel.AddingNewEventArgs)
        If CType(sender, System.Windows.Forms.BindingSource).Count = 0 Then
            Me.GridOf(sender).DataSource = Nothing
        End If
    End Sub

    Private Sub BindingSource_ListChanged(ByVal sender As System.Object, ByVal e As System.ComponentModel.ListChangedEventArgs)
        If e.ListChangedType = System.ComponentModel.ListChangedType.ItemAdded Then
            Me.GridOf(sender).DataSource = sender
            CType(sender, System.Windows.Forms.BindingSource).Position = e.NewIndex
        End If
    End Sub

    Private Function GridOf(ByVal source As Object) As System.Windows.Forms.DataGridView
        If source Is Me.CustomersBindingSource Then Return Me.CustomersDataGridView
        If source Is Me.OrdersBindingSource Then Return Me.OrdersDataGridView
        Return Me.PizzasDataGridView
    End Function

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub
End Class
