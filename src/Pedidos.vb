Public Class Pedidos
    Private Sub CustomersBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CustomersBindingNavigatorSaveItem.Click
        ' Commits a cell still being edited so the save includes it (Mono's grids commit it only on their own EndEdit),
        ' and drops a new row that was never typed into.
        Me.Validate()
        Me.DropUntouchedNewRow()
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
        RemoveHandler System.Windows.Forms.Application.ThreadException, AddressOf Application_ThreadException
        AddHandler System.Windows.Forms.Application.ThreadException, AddressOf Application_ThreadException

    End Sub

    ' Also for Mono: it ends the program on an exception in an event handler unless a handler shows the dialog that .NET
    ' shows; its Abort button ends the program, Ignore goes on.
    Private Shared Sub Application_ThreadException(ByVal sender As System.Object, ByVal e As System.Threading.ThreadExceptionEventArgs)
        Using dialog As New System.Windows.Forms.ThreadExceptionDialog(e.Exception)
            dialog.ShowDialog()
        End Using
    End Sub

    ' Also for Mono: a detail grid is unbound while the row above it changes, and bound again once its list is replaced;
    ' what was typed into it is committed first.
    Private Sub CustomersBindingSource_CurrentChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.EndDetailEdit(Me.OrdersBindingSource)
        Me.OrdersBindingSource_CurrentChanged(sender, e)
        Me.OrdersDataGridView.DataSource = Nothing
        Me.PizzasBindingSource.DataSource = Nothing
    End Sub

    Private Sub OrdersBindingSource_CurrentChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.EndDetailEdit(Me.PizzasBindingSource)
        Me.PizzasDataGridView.DataSource = Nothing
    End Sub

    Private Sub EndDetailEdit(ByVal source As System.Windows.Forms.BindingSource)
        If source Is Me.untouchedNewRow Then
            Me.DropUntouchedNewRow()
        End If
        Try
            Me.GridOf(source).EndEdit()
            source.EndEdit()
        Catch ex As System.Exception
            ' A row that cannot be committed stays with the row above it: the error is shown and the row dropped.
            System.Windows.Forms.Application.OnThreadException(ex)
            source.CancelEdit()
        End Try
    End Sub

    Private Sub OrdersBindingSource_ListChanged(ByVal sender As System.Object, ByVal e As System.ComponentModel.ListChangedEventArgs)
        If e.ListChangedType = System.ComponentModel.ListChangedType.Reset AndAlso Me.OrdersBindingSource.DataMember <> "" AndAlso Me.OrdersDataGridView.DataSource Is Nothing Then
            Me.OrdersDataGridView.DataSource = Me.OrdersBindingSource
            Me.BindPizzas()
        End If
    End Sub

    Private Sub PizzasBindingSource_ListChanged(ByVal sender As System.Object, ByVal e As System.ComponentModel.ListChangedEventArgs)
        If e.ListChangedType = System.ComponentModel.ListChangedType.Reset AndAlso Me.PizzasBindingSource.DataMember <> "" AndAlso Me.PizzasDataGridView.DataSource Is Nothing Then
            Me.PizzasDataGridView.DataSource = Me.PizzasBindingSource
        End If
    End Sub

    ' Also for Mono: a grid loses or doubles the row that its new-row line adds, takes the first row added to an empty
    ' list for that line, and shows a committed row twice. The BindingSource adds the new row instead, the grid is bound
    ' again after each added row, and a new row that is left before a value was typed into it is dropped again, as the
    ' grid does on .NET (Mono's would commit it and fail on its empty key).
    Private untouchedNewRow As System.Windows.Forms.BindingSource

    Private Sub DataGridView_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CustomersDataGridView.MouseDown, OrdersDataGridView.MouseDown, PizzasDataGridView.MouseDown
        Dim grid As System.Windows.Forms.DataGridView = CType(sender, System.Windows.Forms.DataGridView)
        ' Mono leaves no control focused when a cell editor of another grid closes.
        grid.Focus()
        If grid.DataSource IsNot Me.untouchedNewRow OrElse grid.HitTest(e.X, e.Y).RowIndex <> Me.untouchedNewRow.Position Then
            Me.DropUntouchedNewRow()
        End If
        Me.AddNewRowAt(grid, grid.HitTest(e.X, e.Y).RowIndex)
    End Sub

    Private Sub DataGridView_CurrentCellChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CustomersDataGridView.CurrentCellChanged, OrdersDataGridView.CurrentCellChanged, PizzasDataGridView.CurrentCellChanged
        Dim grid As System.Windows.Forms.DataGridView = CType(sender, System.Windows.Forms.DataGridView)
        If grid.CurrentCell IsNot Nothing Then
            Try
                Me.AddNewRowAt(grid, grid.CurrentCell.RowIndex)
            Catch ex As System.Exception
                ' Also for Mono: an exception while a grid handles a key (e.g. Enter) would end the program without
                ' Application.ThreadException; the grid is bound again so that it adds no row of its own.
                System.Windows.Forms.Application.OnThreadException(ex)
                Me.BindGrid(grid.DataSource)
            End Try
        End If
    End Sub

    Private Sub AddNewRowAt(ByVal grid As System.Windows.Forms.DataGridView, ByVal rowIndex As Integer)
        Dim source As System.Windows.Forms.BindingSource = CType(grid.DataSource, System.Windows.Forms.BindingSource)
        If source IsNot Nothing AndAlso rowIndex = grid.NewRowIndex AndAlso rowIndex = source.Count Then
            ' The rows so far are committed first, and the detail list is made anew, so that the new row takes their keys.
            Me.DropUntouchedNewRow()
            Me.CustomersBindingSource.EndEdit()
            Me.OrdersBindingSource.EndEdit()
            Me.PizzasBindingSource.EndEdit()
            If grid Is Me.OrdersDataGridView Then
                Me.BindOrders()
            ElseIf grid Is Me.PizzasDataGridView Then
                Me.BindPizzas()
            End If
            source.AddNew()
            grid.Focus()
        End If
    End Sub

    ' Also for Mono: its grid writes a typed value into the row at once, and a row that then leaves its list (given another
    ' order or customer) or moves in a sorted grid ends the program, or takes the value into the next rows, while the grid
    ' moves on. As on .NET, the row is edited until it is left; it is committed once the grid has moved, and the row moved
    ' to stays the current one.
    Private Sub DataGridView_CellValidated(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles CustomersDataGridView.CellValidated, OrdersDataGridView.CellValidated, PizzasDataGridView.CellValidated
        TryCast(CType(sender, System.Windows.Forms.DataGridView).Rows(e.RowIndex).DataBoundItem, System.ComponentModel.IEditableObject)?.BeginEdit()
    End Sub

    Private Sub DataGridView_RowLeave(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles CustomersDataGridView.RowLeave, OrdersDataGridView.RowLeave, PizzasDataGridView.RowLeave
        Dim grid As System.Windows.Forms.DataGridView = CType(sender, System.Windows.Forms.DataGridView)
        Dim row As System.Data.DataRowView = TryCast(grid.Rows(e.RowIndex).DataBoundItem, System.Data.DataRowView)
        If row IsNot Nothing AndAlso row.Row.HasVersion(System.Data.DataRowVersion.Proposed) AndAlso Not row.IsNew Then
            Dim values() As Object = row.Row.ItemArray
            row.CancelEdit()
            Me.BeginInvoke(New System.Action(Of System.Windows.Forms.BindingSource, System.Data.DataRow, Object())(AddressOf Me.CommitRow), grid.DataSource, row.Row, values)
        End If
    End Sub

    Private Sub CommitRow(ByVal source As System.Windows.Forms.BindingSource, ByVal row As System.Data.DataRow, ByVal values() As Object)
        Dim current As Object = source.Current
        Try
            row.ItemArray = values
        Catch ex As System.Exception
            ' A row that cannot be committed keeps its former values: the error is shown.
            System.Windows.Forms.Application.OnThreadException(ex)
        End Try
        source.Position = source.IndexOf(current)
    End Sub

    Private Sub DataGridView_CellValueChanged(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles CustomersDataGridView.CellValueChanged, OrdersDataGridView.CellValueChanged, PizzasDataGridView.CellValueChanged
        Me.untouchedNewRow = Nothing
    End Sub

    Private Sub DataGridView_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles CustomersDataGridView.KeyDown, OrdersDataGridView.KeyDown, PizzasDataGridView.KeyDown
        ' These keys leave the new row for a row above it.
        If e.KeyCode = System.Windows.Forms.Keys.Up OrElse e.KeyCode = System.Windows.Forms.Keys.PageUp Then
            Me.DropUntouchedNewRow()
        End If
    End Sub

    Private Sub BindingNavigatorDeleteItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorDeleteItem.Click
        ' Runs before the navigator deletes the row: Mono's grid would keep the row's cell editor open.
        Me.CustomersDataGridView.EndEdit()
    End Sub

    ' For Mono: its BindingNavigator does not move to the position typed into its box (on Enter or when the box is left).
    Private Sub BindingNavigatorPositionItem_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles BindingNavigatorPositionItem.KeyDown
        If e.KeyCode = System.Windows.Forms.Keys.Enter Then
            Me.BindingNavigatorPositionItem_Leave(sender, e)
        End If
    End Sub

    Private Sub BindingNavigatorPositionItem_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorPositionItem.Leave
        Dim position As Integer
        If Integer.TryParse(Me.BindingNavigatorPositionItem.Text, position) Then
            Me.CustomersBindingSource.Position = position - 1
        End If
        Me.BindingNavigatorPositionItem.Text = (Me.CustomersBindingSource.Position + 1).ToString()
    End Sub

    Private Sub DropUntouchedNewRow()
        Dim source As System.Windows.Forms.BindingSource = Me.untouchedNewRow
        ' Mono's IsCurrentCellDirty stays False while a value is typed; the cell's editor knows it.
        If source IsNot Nothing AndAlso Not (Me.GridOf(source).IsCurrentCellInEditMode AndAlso CType(Me.GridOf(source).EditingControl, System.Windows.Forms.IDataGridViewEditingControl).EditingControlValueChanged) Then
            Me.untouchedNewRow = Nothing
            Me.GridOf(source).DataSource = Nothing
            source.CancelEdit()
            Me.GridOf(source).DataSource = source
        End If
    End Sub

    Private Sub BindingSource_AddingNew(ByVal sender As System.Object, ByVal e As System.ComponentModel.AddingNewEventArgs)
        Me.untouchedNewRow = CType(sender, System.Windows.Forms.BindingSource)
        If Me.untouchedNewRow.Count = 0 Then
            Me.GridOf(sender).DataSource = Nothing
        End If
    End Sub

    Private Sub BindingSource_ListChanged(ByVal sender As System.Object, ByVal e As System.ComponentModel.ListChangedEventArgs)
        If e.ListChangedType = System.ComponentModel.ListChangedType.ItemAdded AndAlso CType(sender, System.Windows.Forms.BindingSource)(e.NewIndex).IsNew Then
            Me.BindGrid(sender)
            CType(sender, System.Windows.Forms.BindingSource).Position = e.NewIndex
            If sender Is Me.OrdersBindingSource Then
                Me.BindPizzas()
            ElseIf sender Is Me.CustomersBindingSource AndAlso Me.CustomersBindingSource.Count = 1 Then
                ' The first customer: the orders list was set up without customers.
                Me.BindOrders()
            End If
        ElseIf e.ListChangedType = System.ComponentModel.ListChangedType.ItemAdded Then
            ' A row is committed, maybe while the grid moves to another row: the grid is bound again after that.
            If sender Is Me.untouchedNewRow Then
                Me.untouchedNewRow = Nothing
            End If
            Me.BeginInvoke(New System.Action(Of Object)(AddressOf Me.BindGrid), sender)
        ElseIf e.ListChangedType = System.ComponentModel.ListChangedType.ItemDeleted AndAlso sender Is Me.untouchedNewRow Then
            ' The grid adds a row when the deleted row was its last one.
            Me.DropUntouchedNewRow()
        End If
    End Sub

    Private Sub BindGrid(ByVal source As Object)
        Me.GridOf(source).DataSource = Nothing
        Me.GridOf(source).DataSource = source
    End Sub

    ' The current customer's orders list is made anew; the orders grid and the pizzas follow once it is there.
    Private Sub BindOrders()
        Me.CustomersBindingSource_CurrentChanged(Me, System.EventArgs.Empty)
        Me.OrdersBindingSource.DataSource = Nothing
        Me.OrdersBindingSource.DataSource = Me.CustomersBindingSource
        Me.OrdersBindingSource.DataMember = "CustomersOrders"
    End Sub

    ' The current order's pizzas list is made anew (also for a new or just committed order); the pizzas grid is bound
    ' again once it is there.
    Private Sub BindPizzas()
        Me.PizzasDataGridView.DataSource = Nothing
        Me.PizzasBindingSource.DataSource = Nothing
        Me.PizzasBindingSource.DataSource = Me.OrdersBindingSource
        Me.PizzasBindingSource.DataMember = "OrdersPizzas"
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
