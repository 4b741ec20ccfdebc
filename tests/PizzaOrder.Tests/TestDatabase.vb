Imports System.IO
Imports System.Windows.Forms
Imports Mono.Data.Sqlite

''' <summary>A fresh database made from src/PizzaDB.sql, with the program's setting pointed at it.</summary>
Friend Module TestDatabase
    ' 3 customers: one with 2 orders, one with 1, one with none.
    Friend Const Rows As String = "
INSERT INTO Customers VALUES ('555-0101','Ana','Silva','Rua A 1','Lisboa','LX','1000','Two orders');
INSERT INTO Customers VALUES ('555-0202','Bruno','Costa','Rua B 2','Porto','PT','4000',NULL);
INSERT INTO Customers VALUES ('555-0303','Carla','Dias','Rua C 3','Braga','BR','4700',NULL);
INSERT INTO Orders VALUES ('555-0101','2026-12-01 12:30:00',25.5,1);
INSERT INTO Orders VALUES ('555-0101','2026-12-02 19:00:00',12,2);
INSERT INTO Orders VALUES ('555-0202','2026-12-03 20:15:00',18.75,3);
INSERT INTO Pizzas VALUES (1,'Yes','Large','Pepperoni',15.5,'Extra cheese');
INSERT INTO Pizzas VALUES (1,'Yes','Small','Cheese',10,NULL);
INSERT INTO Pizzas VALUES (2,'No','Medium','Mushroom',12,NULL);
INSERT INTO Pizzas VALUES (3,'Yes','Large','Hawaiian',18.75,NULL);"

    Friend Sub Create()
        Dim path As String = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".db")
        Pizza_Order.My.MySettings.Default("PizzaDBConnectionString") = "Data Source=" & path
        Execute(File.ReadAllText(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "PizzaDB.sql")) & Rows)
    End Sub

    Friend Sub Execute(sql As String)
        Using connection As New SqliteConnection(Pizza_Order.My.MySettings.Default.PizzaDBConnectionString),
              command As New SqliteCommand(sql, connection)
            connection.Open()
            command.ExecuteNonQuery()
        End Using
    End Sub

    ''' <summary>The rows of a query, each as its values joined by "|".</summary>
    Friend Function Query(sql As String) As String()
        Dim result As New List(Of String)
        Using connection As New SqliteConnection(Pizza_Order.My.MySettings.Default.PizzaDBConnectionString),
              command As New SqliteCommand(sql, connection)
            connection.Open()
            Using reader = command.ExecuteReader()
                While reader.Read()
                    result.Add(String.Join("|", Enumerable.Range(0, reader.FieldCount).Select(Function(i) Convert.ToString(reader(i), Globalization.CultureInfo.InvariantCulture))))
                End While
            End Using
        End Using
        Return result.ToArray()
    End Function

    ''' <summary>Shows the form as the program starts it, on the database made by Create.</summary>
    Friend Function ShowForm() As Pizza_Order.Pedidos
        Dim form As New Pizza_Order.Pedidos()
        form.Show()
        Application.DoEvents()
        Return form
    End Function

    ''' <summary>Types a value into a grid's current cell as a user does, and ends the edit unless told not to.</summary>
    Friend Sub TypeIntoCurrentCell(grid As DataGridView, text As String, Optional endEdit As Boolean = True)
        grid.BeginEdit(True)
        grid.EditingControl.Text = text
        If endEdit Then grid.EndEdit()
    End Sub

    ''' <summary>The values of one column of a grid's rows, without its new-row line.</summary>
    Friend Function Column(grid As DataGridView, name As String) As String()
        Return grid.Rows.Cast(Of DataGridViewRow)().Where(Function(r) Not r.IsNewRow).Select(Function(r) Convert.ToString(r.Cells.Cast(Of DataGridViewCell)().First(Function(c) c.OwningColumn.DataPropertyName = name).Value, Globalization.CultureInfo.InvariantCulture)).ToArray()
    End Function
End Module
