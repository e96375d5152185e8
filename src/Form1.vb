''' <summary>
''' Fills the dataset's Gold_Price table from the database when the window loads, and shows the
''' calculator (Form2) or the account form (Form3) from its two buttons.
''' </summary>
Public Class Form1

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Gold_PriceTableAdapter.Fill(Me.GoldpricesqlDataSet.Gold_Price)
    End Sub

    Private Sub btnCalculator_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalculator.Click
        Form2.Show()
    End Sub

    Private Sub btnAddAccount_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddAccount.Click
        Form3.Show()
    End Sub
End Class
