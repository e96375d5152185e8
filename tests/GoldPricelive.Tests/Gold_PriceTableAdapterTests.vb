Imports Gold_Price_live
Imports Gold_Price_live.goldpricesqlDataSetTableAdapters

Public Class Gold_PriceTableAdapterTests

    ''' <summary>
    ''' Totals of rows with ID 99; an empty array means the row is gone.
    ''' </summary>
    Private Shared Function Totals(ByVal table As DataTable) As String()
        Return table.Select("ID = 99").Select(Function(r) CStr(r("Total"))).ToArray()
    End Function

    <Fact>
    Public Sub InsertUpdateFillDeleteARow()
        Dim adapter As New Gold_PriceTableAdapter()
        Try
            Assert.Equal(1, adapter.Insert(99, "2026-12-14", 1, "Ounce", "TEST", 24, "100.50", 1.1))
            Assert.Equal({"100.50"}, Totals(adapter.GetData()))

            ' Update takes the new values first, then the original values that must still match
            ' the stored row; 1 means exactly one row changed.
            Assert.Equal(1, adapter.Update("2026-12-15", 2, "Ounce", "TEST", 18, "200.25", 1.2, 99, "2026-12-14", 1, 24, "100.50", 1.1))
            Dim data As New goldpricesqlDataSet()
            ' Reads back through Fill into a new dataset as well as through GetData.
            adapter.Fill(data.Gold_Price)
            Assert.Equal({"200.25"}, Totals(data.Gold_Price))

            Assert.Equal(1, adapter.Delete(99, "2026-12-15", 2, 18, "200.25", 1.2))
            Assert.Empty(Totals(adapter.GetData()))
        Finally
            ' Deletes ID 99 directly so a failed assertion cannot leave the row behind for the
            ' next run.
            adapter.Connection.Open()
            Using cleanup As New MySql.Data.MySqlClient.MySqlCommand("DELETE FROM `Gold Price` WHERE ID = @ID", adapter.Connection)
                cleanup.Parameters.AddWithValue("@ID", 99)
                cleanup.ExecuteNonQuery()
            End Using
            adapter.Connection.Close()
        End Try
    End Sub
End Class
