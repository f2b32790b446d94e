' One class, so that no two tests use the form or the Customers table at once.
Public Class Form1Tests

    <Fact>
    Public Sub ToggleEnabledFlipsTheComboBoxOnEachClick()
        Using form As New ComboTesting.Form1
            ' Show creates the form's controls, which runs the combo's OnCreateControl fill;
            ' PerformClick also does nothing unless the button is visible and enabled.
            form.Show()
            form.Button1.PerformClick()
            Assert.False(form.ComboBox1.Enabled)
            form.Button1.PerformClick()
            Assert.True(form.ComboBox1.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub ComboBoxListsCustomersAsLastFirstWithTheirPrimaryKeys()
        Using form As New ComboTesting.Form1
            form.Show()
            Dim combo = form.ComboBox1
            ' Each item's text comes from the population settings' FormatString. This list assumes
            ' the Customers table holds exactly these six rows, so leftover Dahl rows from the
            ' other test would break it.
            Assert.Equal({"Baker, Ann", "Baker, Tom", "Chen, Li", "Garcia, Maria", "Nielsen, Lars", "Okafor, Amara"},
                         combo.Items.Cast(Of Object).Select(Function(item) combo.GetItemText(item)))
            combo.SelectedIndex = 0
            ' SelectedValue is the ValueMember column of the first listed row, here 4.
            Assert.Equal(4, combo.SelectedValue)
        End Using
    End Sub

    <Fact>
    Public Sub FillTop100LoadsAtMost100CustomersInNameOrder()
        Using connection As New NpgsqlConnection(ConfigurationManager.ConnectionStrings("Default").ConnectionString)
            connection.Open()
            ' This inserts 120 Dahl rows named F120 down to F001; lpad pads each to three digits,
            ' so text order matches number order.
            Using insert As New NpgsqlCommand("INSERT INTO Customers (cust_FirstName, cust_LastName, cust_City, cust_Country) " &
                                              "SELECT 'F' || lpad(i::text, 3, '0'), @last, 'Oslo', 'Norway' FROM generate_series(120, 1, -1) AS i", connection)
                insert.Parameters.AddWithValue("last", "Dahl")
                insert.ExecuteNonQuery()
            End Using
            Try
                Dim bo As New ComboTesting.CustomersBO
                bo.FillTop100()
                Dim names = bo.CurrentDataTable.Rows.Cast(Of DataRow).Select(Function(row) row("cust_LastName") & "," & row("cust_FirstName")).ToList()
                Assert.Equal(100, names.Count)
                ' The three Baker and Chen rows sort before Dahl, so the 100-row limit keeps those
                ' 3 plus F001 to F097 (3 + 97 = 100).
                Assert.Equal({"Baker,Ann", "Baker,Tom", "Chen,Li", "Dahl,F001", "Dahl,F002"}, names.Take(5))
                Assert.Equal("Dahl,F097", names.Last())
            Finally
                ' Finally removes the Dahl rows even when an assertion fails, so the other tests
                ' still see only the six original customers.
                Using delete As New NpgsqlCommand("DELETE FROM Customers WHERE cust_LastName = @last", connection)
                    delete.Parameters.AddWithValue("last", "Dahl")
                    delete.ExecuteNonQuery()
                End Using
            End Try
        End Using
    End Sub
End Class
