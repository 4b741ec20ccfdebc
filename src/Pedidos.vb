Public Class Pedidos
    Private Sub CustomersBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CustomersBindingNavigatorSaveItem.Click
        ' Commits a cell still being edited so the save includes it.
        Me.Validate()
        Me.CustomersBindingSource.EndEdit()
        ' Saves all three tables: inserts first, then updates, then deletes.
        Me.TableAdapterManager.UpdateAll(Me.PizzaDBDataSet)

    End Sub

    Private Sub Pedidos_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.PizzasTableAdapter.Fill(Me.PizzaDBDataSet.Pizzas)
        Me.OrdersTableAdapter.Fill(Me.PizzaDBDataSet.Orders)
        Me.CustomersTableAdapter.Fill(Me.PizzaDBDataSet.Customers)

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub
End Class
