' Loads the currency table from the active database into a grid, fills two symbol combo boxes from
' the grid rows, and shows the base currency with its USD and euro rates in labels. calculate
' converts the amount in TextBox1 for every row through Rate_to_Base. It runs after the form is
' shown and on Button1. Choosing a symbol in ComboBox1 makes it the base; Button_add inserts a new
' rate, then reloads the table and both lists.
Namespace talvovio
Public Class Form_list_currency

    Private Sub Form_list_currency_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' ADO.NET connections generally reject a ConnectionString change while open, so the
        ' connection is closed first.
        CurrencyTableAdapter.Connection.Close()
        CurrencyTableAdapter.Connection.ConnectionString = ActiveDBConnection()
        CurrencyTableAdapter.Connection.Open()

        CurrencyTableAdapter.Fill(Me.DataSet_currency.currency)
        ComboBox1.Items.Clear()

        For i As Integer = 0 To DataGridView1.Rows.Count - 1
            ComboBox1.Items.Add(DataGridView1.Rows(i).Cells(_Column_Symbol.Name).Value)
            ComboBox_list_on_newRate.Items.Add(DataGridView1.Rows(i).Cells(_Column_Symbol.Name).Value)
            ' Setting SelectedIndex raises ComboBox1_SelectedIndexChanged, which calls
            ' SetBaseCurrency for this base-flagged row and refreshes the labels.
            If DataGridView1.Rows(i).Cells(_Column_Isbase.Name).Value = 1 Then
                ComboBox1.SelectedIndex = i
            End If
        Next

        Label1.Text = "Money currency of your country: " + BaseCurrencySymbol()
        Label4.Text = USD_Rate()
        Label5.Text = euro_rate()
        Label3.Text = BaseCurrencySymbol()
    End Sub
    Sub calculate()
        ProgressBar1.BringToFront()
        ProgressBar1.Visible = True
        ProgressBar1.Value = 0
        ProgressBar1.Refresh()

        Dim total_row As Integer
        Dim fromCurrency As String = TextBox1.Text.ToString + " " + BaseCurrencySymbol() + " = "

        ' total_row is the last row index; with no rows it is -1 and the loop is skipped.
        total_row = DataGridView1.Rows.Count - 1
        For i As Integer = 0 To total_row
            ' A single row gives total_row 0; the guard avoids dividing by zero there.
            If (total_row > 0) Then
                ' With 5 rows, total_row is 4, so i = 2 gives Int(0.5 * 100) = 50.
                ProgressBar1.Value = Int(i / total_row * 100)
                ProgressBar1.Refresh()
            End If

            DataGridView1.Rows(i).Cells(_Column_Price.Name).Value = Rate_to_Base(DataGridView1.Rows(i).Cells(_Column_Symbol.Name).Value, TextBox1.Text)
            ' For amount 100 and base EUR, this writes "100 EUR = ".
            DataGridView1.Rows(i).Cells(_Column_BaseName.Name).Value = fromCurrency
        Next

        ProgressBar1.Visible = False

    End Sub
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        calculate()
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox1.SelectedIndexChanged
        SetBaseCurrency(ComboBox1.SelectedItem)

        Label1.Text = "Money currency of your country: " + BaseCurrencySymbol()
        Label4.Text = USD_Rate()
        Label5.Text = euro_rate()
        Label3.Text = BaseCurrencySymbol()
    End Sub

    Private Sub Form_list_currency_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        ' Shown fires after Load has filled the grid, so the first conversion has rows to work on.
        calculate()
    End Sub

    Private Sub Button_add_Click(sender As Object, e As EventArgs) Handles Button_add.Click
        insertCurrencyRates(0, New_symbol.Text, New_rate.Text, 0, 0, Now.Date(), "---")
        CurrencyTableAdapter.Fill(Me.DataSet_currency.currency)
        ' Both lists are cleared before the rebuild so symbols are not repeated.
        ComboBox1.Items.Clear()
        ComboBox_list_on_newRate.Items.Clear()

        For i As Integer = 0 To DataGridView1.Rows.Count - 1
            ComboBox1.Items.Add(DataGridView1.Rows(i).Cells(_Column_Symbol.Name).Value)
            ComboBox_list_on_newRate.Items.Add(DataGridView1.Rows(i).Cells(_Column_Symbol.Name).Value)

            If DataGridView1.Rows(i).Cells(_Column_Isbase.Name).Value = 1 Then
                ComboBox1.SelectedIndex = i
            End If
        Next

        Label1.Text = "Money currency of your country: " + BaseCurrencySymbol()
        Label4.Text = USD_Rate()
        Label5.Text = euro_rate()
        Label3.Text = BaseCurrencySymbol()
    End Sub
End Class
End Namespace
