Namespace talvovio
''' <summary>
''' Downloads an exchange-rate RSS feed, turns its items into a small XML file beside the
''' executable, and loads that file into a grid (DataGridView1). The feed rows are then copied into
''' the currency grid (DataGridView2), and each rate is restated relative to the currency picked in
''' ComboBox1. Control runs Button1_Click → readurl → Reader_xml → readtomainDB → cal_rates_on_usd.
''' Bt_save_Click replaces the stored rates with the grid contents and reloads the form. The two
''' rate text boxes keep each other as reciprocals so the user can add a single currency by hand.
''' </summary>
Public Class Form_read_online


    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click

        ' The group box acts as a wait panel; it is repainted by hand because the download below
        ' blocks the UI thread until it finishes.
        GroupBox1.Visible = True
        GroupBox1.BringToFront()
        GroupBox1.Refresh()

        TextBox1.Text = "Please wait to downlaod"
        TextBox1.Refresh()
        Dim ur As String = "http://www.cbi.ir/ExRatesRss.aspx"
        TextBox1.Text = readurl(ur)
        ' readurl returns this exact text when the request throws, so it doubles as the failure
        ' signal.
        If TextBox1.Text = "No Internet connection" Then
            ' readurl has already told the user why the download failed.
        ElseIf TextBox1.Text.IndexOf("<item>") < 0 OrElse TextBox1.Text.IndexOf("</channel>") < TextBox1.Text.IndexOf("<item>") Then
            MsgBox("Unexpected reply from server")
        Else
            ' Keeps everything from the first <item> up to, but not including, </channel>, so only
            ' the item elements survive.
            TextBox1.Text = TextBox1.Text.Substring(TextBox1.Text.IndexOf("<item>"), (TextBox1.Text.IndexOf("</channel>") - TextBox1.Text.IndexOf("<item>")))
            ' Wrapping the items in one root element gives ReadXml a single document, and it
            ' infers an "item" table with one row per feed item.
            TextBox1.Text = "<currency_Table>" + TextBox1.Text + "</currency_Table>"

            Dim fs As System.IO.FileStream
            Dim app_path As String = Application.StartupPath & "\currency.xml"

            ' File.Create overwrites any earlier currency.xml, so only the latest download is
            ' kept.
            fs = System.IO.File.Create(app_path)

            Dim row01 As Byte() = New System.Text.UTF8Encoding(True).GetBytes((TextBox1.Text))
            fs.Write(row01, 0, row01.Length)
            fs.Close()

            Reader_xml()
        End If

        GroupBox1.Visible = False
        GroupBox1.SendToBack()
        GroupBox1.Refresh()

    End Sub

    Public Sub Reader_xml()


        Dim app_path As String = Application.StartupPath & "\currency.xml"
        DataSet1.Clear()
        ' Clearing first stops rows from a previous download from being merged with the new ones.
        DataSet1.ReadXml(app_path)

        TextBox1.Text = DataSet1.GetXml
        DataGridView1.DataSource = DataSet1
        ' The "item" table exists only because ReadXml inferred it from the element names written
        ' in Button1_Click.
        DataGridView1.DataMember = "item"
        DataGridView1.Refresh()
        readtomainDB()


    End Sub

    Public Sub readtomainDB()
        ' Clearing first makes the new grid rows start at index 0, so row x here lines up with
        ' feed row x.
        DataSet_currency.Clear()
        DataGridView2.Refresh()
        For x As Integer = 0 To DataGridView1.Rows.Count - 1
            ' A row is added for every feed row, even when the check below skips it; those rows
            ' keep empty values.
            CurrencyBindingSource.AddNew()
            CurrencyBindingSource.MoveLast()
            Dim ro As Integer = DataGridView2.CurrentRow.Index
            If Not IsDBNull(DataGridView1.Rows(x).Cells(4).Value) And Not IsDBNull(DataGridView1.Rows(x).Cells(1).Value) Then
                DataGridView2.Rows(x).Cells(_column_Id.Index).Value = x
                DataGridView2.Rows(x).Cells(_column_Date.Index).Value = Now
                ' Feed column 4 becomes the symbol and feed column 1 the base rate.
                DataGridView2.Rows(x).Cells(_column_Symbol.Index).Value = DataGridView1.Rows(x).Cells(4).Value

                Dim newrate As Integer = 0

                Dim extra As Decimal = 0
                ' A positive percentage from TextBox_extra raises each rate; for example, 1000
                ' with 2 entered gives 1000 + 1000*2/100 = 1020.
                Decimal.TryParse(TextBox_extra.Text, extra)
                If extra > 0 Then
                    newrate = DataGridView1.Rows(x).Cells(1).Value + (DataGridView1.Rows(x).Cells(1).Value * extra / 100)
                Else
                    newrate = DataGridView1.Rows(x).Cells(1).Value
                End If

                DataGridView2.Rows(x).Cells(_column_Rate.Index).Value = 0
                DataGridView2.Rows(x).Cells(_column_baseRate2.Index).Value = newrate
            End If

        Next

        ComboBox1.Items.Clear()
        For x As Integer = 0 To DataGridView2.Rows.Count - 1
            ComboBox1.Items.Add(DataGridView2.Rows(x).Cells(_column_Symbol.Index).Value)
        Next
        ' If "USD" is not among the symbols, no item is selected and cal_rates_on_usd leaves every
        ' rate at 0.
        ComboBox1.SelectedItem = "USD"
        cal_rates_on_usd()
    End Sub

    ''' <summary>
    ''' Despite the name, rates are computed against whatever currency ComboBox1 has selected.
    ''' </summary>
    Public Sub cal_rates_on_usd()

        Dim usd_rate As Decimal = 0
        For x As Integer = 0 To DataGridView2.Rows.Count - 1
            ' Resetting every row first ensures that only the selected currency ends up marked as
            ' base.
            DataGridView2.Rows(x).Cells(_column_Rate.Index).Value = 0
            DataGridView2.Rows(x).Cells(_column_Isbase.Index).Value = 0
        Next
        If ComboBox1.SelectedItem Is Nothing Then Exit Sub

        For x As Integer = 0 To DataGridView2.Rows.Count - 1
            If DataGridView2.Rows(x).Cells(_column_Symbol.Index).Value = ComboBox1.SelectedItem.ToString.Trim Then
                DataGridView2.Rows(x).Cells(_column_Rate.Index).Value = 1
                DataGridView2.Rows(x).Cells(_column_Isbase.Index).Value = 1
                ' The base value of the selected currency becomes the divisor for every other row.
                usd_rate = DataGridView2.Rows(x).Cells(_column_baseRate2.Index).Value
                Exit For
            End If

        Next
        ' When the selected symbol is missing or its base rate is 0, the loop is skipped, so every
        ' rate stays 0 and nothing is divided by zero.
        If usd_rate > 0 Then
            For x As Integer = 0 To DataGridView2.Rows.Count - 1
                If IsDBNull(DataGridView2.Rows(x).Cells(_column_Symbol.Index).Value) Then
                    ' An empty string replaces a null symbol so that the comparison below can run.
                    DataGridView2.Rows(x).Cells(_column_Symbol.Index).Value = ""
                End If
                If DataGridView2.Rows(x).Cells(_column_Symbol.Index).Value <> ComboBox1.SelectedItem.ToString.Trim Then
                    ' For example, if the selected currency's base rate is 500000 and this row's
                    ' is 600000, the rate is 1.2.
                    DataGridView2.Rows(x).Cells(_column_Rate.Index).Value = DataGridView2.Rows(x).Cells(_column_baseRate2.Index).Value / usd_rate
                End If

            Next
        End If
        DataGridView2.Columns(_column_Rate.Name).HeaderText = "Rate in " & ComboBox1.SelectedItem.ToString.Trim

    End Sub

    Function readurl(ByVal url As String) As String

        Dim response As String = "Loading..."

        ' The request is only created here; the network call happens in GetResponse inside the
        ' Try.
        Dim request As System.Net.HttpWebRequest = System.Net.WebRequest.Create(url)
        Dim data As String = "No Internet connection"
        Try

            Using res As System.Net.HttpWebResponse = request.GetResponse
                Using stream As System.IO.StreamReader = New System.IO.StreamReader(res.GetResponseStream)
                    data = stream.ReadToEnd
                End Using
            End Using
        Catch ex As Exception
            ' On any failure the error text is shown, and data keeps its "No Internet connection"
            ' default as the return value.
            MsgBox(ex.Message)
        End Try

        Return data

    End Function


    Private Sub Form_read_online_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' The connection is closed before its string is changed, then reopened with the active
        ' database's string.
        CurrencyTableAdapter.Connection.Close()
        CurrencyTableAdapter.Connection.ConnectionString = Class_center.ActiveDBConnection()
        CurrencyTableAdapter.Connection.Open()
        Me.CurrencyTableAdapter.Fill(Me.DataSet_currency.currency)
        ' setcombo runs after the fill and selects the stored base currency, which fires
        ' ComboBox1_SelectedIndexChanged.
        setcombo()
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        cal_rates_on_usd()
        Label_homecurrency.Text = ComboBox1.Text
        Label_homecurrency02.Text = "1 " & ComboBox1.Text & " Equal to"
    End Sub

    Private Sub Bt_save_Click(sender As System.Object, e As System.EventArgs) Handles Bt_save.Click
        ' Every stored rate is deleted before the grid rows are written back, so the grid becomes
        ' the complete new list.
        Class_center.DeleteAllCurrencyRates()

        For x As Integer = 0 To DataGridView2.Rows.Count - 1
            If Not IsDBNull(DataGridView2.Rows(x).Cells(_column_Symbol.Index).Value) And Not IsDBNull(DataGridView2.Rows(x).Cells(_column_Rate.Name).Value) Then
                ' The row index is passed as the id, and a null symbol name is stored as "---".
                Class_center.insertCurrencyRates(x, DataGridView2.Rows(x).Cells(_column_Symbol.Index).Value, DataGridView2.Rows(x).Cells(_column_Rate.Name).Value, DataGridView2.Rows(x).Cells(_column_baseRate2.Name).Value, DataGridView2.Rows(x).Cells(_column_Isbase.Name).Value, _
                                    Now(), IIf(IsDBNull(DataGridView2.Rows(x).Cells(_column_SymbolName.Name).Value), "---", DataGridView2.Rows(x).Cells(_column_SymbolName.Name).Value))
            End If

        Next
        MsgBox("Saved")
        ' The Load handler is rerun to read the saved rows back and reselect the base currency.
        Form_read_online_Load(e, e)
    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        DataSet_currency.Clear()
        DataGridView2.Refresh()
    End Sub

    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click

        For x As Integer = 0 To DataGridView2.Rows.Count - 1
            If Not IsDBNull(DataGridView2.Rows(x).Cells(_column_Symbol.Name).Value) Then

                ' Only the row whose symbol equals the combo text is marked as base; all others,
                ' including rows without a symbol, get 0.
                If DataGridView2.Rows(x).Cells(_column_Symbol.Name).Value = ComboBox1.Text Then
                    DataGridView2.Rows(x).Cells(_column_Isbase.Name).Value = 1
                Else
                    DataGridView2.Rows(x).Cells(_column_Isbase.Name).Value = 0
                End If
            Else
                DataGridView2.Rows(x).Cells(_column_Isbase.Name).Value = 0
            End If

        Next
        DataGridView2.Refresh()
    End Sub

    Public Sub setcombo()
        ComboBox1.Items.Clear()
        Dim baseC As String = Class_center.BaseCurrencySymbol()
        Dim listC As List(Of String) = Class_center.listofCurrencies()
        Dim index_fnd As Integer = 0
        ' When the base symbol is not found, index_fnd stays 0 and the first currency is selected.
        For x As Integer = 0 To listC.Count - 1

            ComboBox1.Items.Add(listC(x))
            If listC(x) = baseC Then
                index_fnd = x
            End If
        Next
        Try
            ' Setting SelectedIndex throws when the list is empty; the error is ignored and the
            ' combo stays empty.
            ComboBox1.SelectedIndex = index_fnd
        Catch ex As Exception

        End Try

    End Sub

    Private Sub Button_cal_Click(sender As System.Object, e As System.EventArgs)
        For x As Integer = 0 To DataGridView2.Rows.Count - 1
            DataGridView2.Rows(x).Cells(_column_Isbase.Name).Value = 0
        Next
        DataGridView2.Rows(ComboBox1.SelectedIndex).Cells(_column_Isbase.Name).Value = 1
        cal_rates_on_usd()
    End Sub

    Private Sub DataGridView2_CellContentClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView2.CellContentClick

    End Sub

    Private Sub Tx_new_symbol_TextChanged(sender As System.Object, e As System.EventArgs) Handles Tx_new_symbol.TextChanged
        Label_1equal.Text = "1 " & Tx_new_symbol.Text & " Equal to"
        Label_1equal2.Text = Tx_new_symbol.Text
    End Sub

    Private Sub Tx_new_rate1_TextChanged(sender As System.Object, e As System.EventArgs) Handles Tx_new_rate1.TextChanged
        Dim rate1 As Decimal
        ' The Focused check lets only the box the user is typing in update the other one, so the
        ' two handlers do not keep triggering each other.
        If Tx_new_rate1.Text.Trim.Length > 0 And Tx_new_rate1.Focused = True Then
            If Decimal.TryParse(Tx_new_rate1.Text, rate1) AndAlso rate1 > 0 Then
                ' The other box shows the reciprocal; for example, typing 4 puts 0.25 in
                ' tx_new_rate2.
                tx_new_rate2.Text = 1 / Tx_new_rate1.Text
            End If
        End If
    End Sub

    Private Sub tx_new_rate2_TextChanged(sender As System.Object, e As System.EventArgs) Handles tx_new_rate2.TextChanged
        Dim rate2 As Decimal
        If tx_new_rate2.Text.Trim.Length > 0 And tx_new_rate2.Focused = True Then
            If Decimal.TryParse(tx_new_rate2.Text, rate2) AndAlso rate2 > 0 Then
                Tx_new_rate1.Text = 1 / tx_new_rate2.Text

            End If
        End If
    End Sub

    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs) Handles Button4.Click
        ' The new currency is stored with Tx_new_rate1 as both its rate and its base rate, and it
        ' is not marked as base.
        If Class_center.insertCurrencyRates(0, Tx_new_symbol.Text, Tx_new_rate1.Text, Tx_new_rate1.Text, 0, Now.Date, Tx_new_name.Text) Then
            MessageBox.Show("Currency: " & Tx_new_symbol.Text & " added to list")
            ' The table is refilled and setcombo runs again so that the new symbol appears in the
            ' combo.
            CurrencyTableAdapter.Fill(Me.DataSet_currency.currency)
            setcombo()
            Tx_new_rate1.Text = 1
            tx_new_rate2.Text = 1
            Tx_new_symbol.Text = "---"
            Tx_new_name.Text = "----"
        End If
    End Sub

    Private Sub Label4_Click(sender As System.Object, e As System.EventArgs) Handles Label4.Click

    End Sub
End Class
End Namespace
