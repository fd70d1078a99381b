' Shared helpers for a WinForms program on SQL Server. A base database, named by Basedibi, holds a
' books table, and its row marked active names the working database that ActiveDBConnection points
' lookups and saves at. Most methods build a connection string, open a new SqlConnection, run one
' SQL command, read at most the first row and close again. Building the string through
' ActiveDBConnection queries the base database first, so every such call costs two server
' connections. The fields mmsrv, Basedibi and tahesh feed all connection strings and must be set
' before any database call. The setup methods depend on each other's results: createBook registers
' the new database as the active book, which is what makes addTables, AddOneTable and
' Update_tables work inside it.
Namespace talvovio
''' <summary>
''' Every member is Shared, so the class holds no per-instance state; its only shared state is the
''' three connection fields below, and every other value is re-read from the database on each call.
''' </summary>
Public Class Class_center
    ''' <summary>
    ''' Catalog name of the base database, the one that holds the books table. baseDBCoonection puts
    ''' it after Initial Catalog, and createBaseDB also uses it as the stem of the .mdf and _log.ldf
    ''' file names it creates under the user's application data folder.
    ''' </summary>
    Public Shared Basedibi As String
    ''' <summary>
    ''' Server name placed after Data Source by baseServerDBConnection, baseDBCoonection,
    ''' ActiveDBConnection and CheckDB_Exists. No method here assigns it, so it must already hold
    ''' the server before the first database call, or every Open fails.
    ''' </summary>
    Public Shared mmsrv As String
    ''' <summary>
    ''' Appended directly after the catalog name in every connection string, with no separator added
    ''' in between, so any further keywords it carries must begin with their own semicolon.
    ''' </summary>
    Public Shared tahesh As String

    ''' <summary>
    ''' Looks up the clients row whose accountID equals the argument and returns its mobile column.
    ''' An unknown account and a NULL column both give an empty string, so a caller cannot tell them
    ''' apart from the result alone.
    ''' </summary>
    Public Shared Function ClientAccountID2Mobile(ByVal _clientID As Integer) As String
        Dim activeprfle As String
        Dim str As String
        Dim cmd As New SqlClient.SqlCommand
        Dim conn As New SqlClient.SqlConnection
        ' ActiveDBConnection runs its own query against the base database to find the active book
        ' before this connection exists. A missing or unreachable base database therefore fails on
        ' this line, not at the Open below.
        conn.ConnectionString = ActiveDBConnection()

        ' Close on a connection that was never opened does nothing, so the State test that follows
        ' always starts from Closed and the loop body runs once.
        conn.Close()
        ' A failed Open is not retried; its error reaches the caller, as in every method of this
        ' class but TESTCONNECTION, which waits for the server at start.
        While (conn.State = ConnectionState.Closed)
            Try
                conn.Open()
            Catch ex As Exception
                Throw
            End Try
        End While

        cmd.Connection = conn
        cmd.CommandType = CommandType.Text

        activeprfle = Application.StartupPath

        ' The Integer id is written straight into the SQL text; its ToString gives only digits and
        ' an optional leading minus, for example 42 gives where(accountID = 42).
        cmd.CommandText = "select * from clients where(accountID  = " & _clientID.ToString() & ");"
        Dim myreader As SqlClient.SqlDataReader
        myreader = cmd.ExecuteReader
        str = ""
        ' HasRows followed by a single Read takes only the first row. The query has no ORDER BY,
        ' so if several rows share an accountID, which one comes first is up to the server.
        If (myreader.HasRows()) Then
            myreader.Read()
            ' IIf evaluates both of its branches before choosing, so Item is read even when it is
            ' DBNull. The chosen Object is then converted to String late-bound on assignment.
            str = IIf(IsDBNull(myreader.Item("mobile")), "", myreader.Item("mobile"))
        Else

        End If
        conn.Close()
        Return str

    End Function
    ''' <summary>
    ''' Same lookup as ClientAccountID2Mobile, returning the DeliveryAddress column of the client
    ''' row, or an empty string for an unknown account or a NULL value.
    ''' </summary>
    Public Shared Function ClientAccountID2DeliveryAddress(ByVal _clientID As Integer) As String
        Dim activeprfle As String
        Dim str As String
        Dim cmd As New SqlClient.SqlCommand
        Dim conn As New SqlClient.SqlConnection
        conn.ConnectionString = ActiveDBConnection()

        conn.Close()
        While (conn.State = ConnectionState.Closed)
            Try
                conn.Open()
            Catch ex As Exception
                Throw

            End Try
        End While

        cmd.Connection = conn
        cmd.CommandType = CommandType.Text

        activeprfle = Application.StartupPath

        cmd.CommandText = "select * from clients where(accountID  = " & _clientID.ToString() & ");"
        Dim myreader As SqlClient.SqlDataReader
        myreader = cmd.ExecuteReader
        str = ""
        If (myreader.HasRows()) Then
            myreader.Read()
            str = IIf(IsDBNull(myreader.Item("DeliveryAddress")), "", myreader.Item("DeliveryAddress"))
        Else

        End If
        conn.Close()
        Return str

    End Function
    ''' <summary>
    ''' Same lookup returning the tel column of the client row, or an empty string for an unknown
    ''' account or a NULL value.
    ''' </summary>
    Public Shared Function ClientAccountID2tel(ByVal _clientID As Integer) As String
        Dim activeprfle As String
        Dim str As String
        Dim cmd As New SqlClient.SqlCommand
        Dim conn As New SqlClient.SqlConnection
        conn.ConnectionString = ActiveDBConnection()

        conn.Close()
        While (conn.State = ConnectionState.Closed)
            Try
                conn.Open()
            Catch ex As Exception
                Throw

            End Try
        End While

        cmd.Connection = conn
        cmd.CommandType = CommandType.Text

        activeprfle = Application.StartupPath

        cmd.CommandText = "select * from clients where(accountID  = " & _clientID.ToString() & ");"
        Dim myreader As SqlClient.SqlDataReader
        myreader = cmd.ExecuteReader
        str = ""
        If (myreader.HasRows()) Then
            myreader.Read()
            str = IIf(IsDBNull(myreader.Item("tel")), "", myreader.Item("tel"))
        Else

        End If
        conn.Close()
        Return str

    End Function
    ''' <summary>
    ''' Same lookup returning the address column of the client row. DeliveryAddress is a separate
    ''' column read by ClientAccountID2DeliveryAddress.
    ''' </summary>
    Public Shared Function ClientAccountID2address(ByVal _clientID As Integer) As String
        Dim activeprfle As String
        Dim str As String
        Dim cmd As New SqlClient.SqlCommand
        Dim conn As New SqlClient.SqlConnection
        conn.ConnectionString = ActiveDBConnection()

        conn.Close()
        While (conn.State = ConnectionState.Closed)
            Try
                conn.Open()
            Catch ex As Exception
                Throw

            End Try
        End While

        cmd.Connection = conn
        cmd.CommandType = CommandType.Text

        activeprfle = Application.StartupPath

        cmd.CommandText = "select * from clients where(accountID  = " & _clientID.ToString() & ");"
        Dim myreader As SqlClient.SqlDataReader
        myreader = cmd.ExecuteReader
        str = ""
        If (myreader.HasRows()) Then
            myreader.Read()
            str = IIf(IsDBNull(myreader.Item("address")), "", myreader.Item("address"))
        Else

        End If
        conn.Close()
        Return str

    End Function
    ''' <summary>
    ''' Same lookup returning the city column of the client row, or an empty string for an unknown
    ''' account or a NULL value.
    ''' </summary>
    Public Shared Function ClientAccountID2city(ByVal _clientID As Integer) As String
        Dim activeprfle As String
        Dim str As String
        Dim cmd As New SqlClient.SqlCommand
        Dim conn As New SqlClient.SqlConnection
        conn.ConnectionString = ActiveDBConnection()

        conn.Close()
        While (conn.State = ConnectionState.Closed)
            Try
                conn.Open()
            Catch ex As Exception
                Throw

            End Try
        End While

        cmd.Connection = conn
        cmd.CommandType = CommandType.Text

        activeprfle = Application.StartupPath

        cmd.CommandText = "select * from clients where(accountID  = " & _clientID.ToString() & ");"
        Dim myreader As SqlClient.SqlDataReader
        myreader = cmd.ExecuteReader
        str = ""
        If (myreader.HasRows()) Then
            myreader.Read()
            str = IIf(IsDBNull(myreader.Item("city")), "", myreader.Item("city"))
        Else

        End If
        conn.Close()
        Return str

    End Function
    ''' <summary>
    ''' Maps a currency id to its symbol, the inverse of CurrencySymbol2id. An unknown id or a NULL
    ''' symbol gives an empty string. With the three rows that listofCurrencies seeds, id 2 returns
    ''' EUR.
    ''' </summary>
    Public Shared Function id2CurrencySymbol(ByVal _id As Integer) As String
        Dim activeprfle As String
        Dim str As String
        Dim cmd As New SqlClient.SqlCommand
        Dim conn As New SqlClient.SqlConnection
        conn.ConnectionString = ActiveDBConnection()

        conn.Close()
        While (conn.State = ConnectionState.Closed)
            Try
                conn.Open()
            Catch ex As Exception
                Throw

            End Try
        End While

        cmd.Connection = conn
        cmd.CommandType = CommandType.Text

        activeprfle = Application.StartupPath

        Dim myreader As SqlClient.SqlDataReader
        str = ""
        Dim dcode As Integer = 0
        cmd.CommandText = "select * from currency where(id = " & _id.ToString() & " );"
        myreader = cmd.ExecuteReader
        If (myreader.HasRows()) Then
            myreader.Read()
            str = IIf(IsDBNull(myreader.Item("symbol")), "", myreader.Item("symbol"))

        Else

        End If
        conn.Close()


        Return str

    End Function
    ''' <summary>
    ''' Maps a symbol to its currency id, matching the symbol through a parameter. An unknown symbol
    ''' or a NULL id returns 0. The seeded ids start at 1, so 0 is free to stand for "not found".
    ''' </summary>
    Public Shared Function CurrencySymbol2id(ByVal _symbol As String) As Integer
        Dim activeprfle As String
        Dim str As String
        Dim cmd As New SqlClient.SqlCommand
        Dim conn As New SqlClient.SqlConnection
        conn.ConnectionString = ActiveDBConnection()

        conn.Close()
        While (conn.State = ConnectionState.Closed)
            Try
                conn.Open()
            Catch ex As Exception
                Throw

            End Try
        End While

        cmd.Connection = conn
        cmd.CommandType = CommandType.Text

        activeprfle = Application.StartupPath

        Dim myreader As SqlClient.SqlDataReader
        str = ""
        Dim dcode As Integer = 0
        cmd.CommandText = "select * from currency where(symbol = @symbol );"
        ' If(_symbol, "") sends an empty string when the caller passes Nothing, because
        ' AddWithValue cannot infer a parameter type from Nothing.
        cmd.Parameters.AddWithValue("@symbol", If(_symbol, ""))
        myreader = cmd.ExecuteReader
        If (myreader.HasRows()) Then
            myreader.Read()
            dcode = IIf(IsDBNull(myreader.Item("id")), 0, myreader.Item("id"))

        Else

        End If
        conn.Close()


        Return dcode

    End Function
    ''' <summary>
    ''' Returns every symbol in the currency table, with NULL symbols as empty strings, in the order
    ''' the server returns them. An empty table is seeded on the spot with three default currencies.
    ''' The list returned then comes from the constants below, not from a second read.
    ''' </summary>
    Public Shared Function listofCurrencies() As IList(Of String)
        Dim cmd As New SqlClient.SqlCommand
        Dim conn As New SqlClient.SqlConnection
        conn.ConnectionString = ActiveDBConnection()

        conn.Close()
        While (conn.State = ConnectionState.Closed)
            Try
                conn.Open()
            Catch ex As Exception
                Throw

            End Try
        End While

        cmd.Connection = conn
        cmd.CommandType = CommandType.Text

        cmd.CommandText = "Select symbol from currency"
        Dim toteItems As New List(Of String)()
        Using reader As SqlClient.SqlDataReader = cmd.ExecuteReader()
            While reader.Read()
                ' The Using block closes the reader as soon as the loop ends. That leaves the
                ' connection free, although the seeding below opens connections of its own anyway.
                toteItems.Add(IIf(IsDBNull(reader.Item("symbol")), "", reader.Item("symbol")))
            End While
        End Using
        ' The seed gives USD rate 1 and isBase 1, EUR 1.17 and AED 0.2717, so every rate is
        ' measured against USD. For example, Rate_to_1Base("EUR") then yields 1.17 and
        ' Rate_to_1Base("AED") yields 0.27.
        If toteItems.Count = 0 Then
            insertCurrencyRates(1, "USD", 1, 1, 1, Now.Date, "---")
            insertCurrencyRates(2, "EUR", 1.17D, 1.17D, 0, Now.Date, "---")
            insertCurrencyRates(3, "AED", 0.2717D, 0.2717D, 0, Now.Date, "---")
            toteItems.Add("USD")
            toteItems.Add("EUR")
            toteItems.Add("AED")
        End If
        conn.Close()
        Return toteItems
    End Function
    ''' <summary>
    ''' Marks one currency as base. The return is the row count of the second UPDATE converted to
    ''' Boolean. A known symbol updates one row and gives True. An unknown symbol updates 0 rows and
    ''' gives False, and because the first UPDATE already ran, no currency is base afterwards.
    ''' </summary>
    Public Shared Function SetBaseCurrency(ByVal _symbol As String) As Boolean
        Dim cmd As New SqlClient.SqlCommand
        Dim conn As New SqlClient.SqlConnection
        conn.ConnectionString = ActiveDBConnection()

        conn.Close()
        While (conn.State = ConnectionState.Closed)
            Try
                conn.Open()
            Catch ex As Exception
                Throw

            End Try
        End While

        cmd.Connection = conn
        cmd.CommandType = CommandType.Text

        ' Clearing every row first keeps at most the rows matching the symbol marked as base.
        ' BaseCurrencySymbol reads only the first marked row, so this step is what stops an older
        ' base from being picked.
        cmd.CommandText = "UPDATE [currency] SET [isbase] = 0;"
        SetBaseCurrency = cmd.ExecuteNonQuery
        cmd.CommandText = "UPDATE [currency] SET [isbase] = 1  WHERE (symbol = @symbol)"
        cmd.Parameters.AddWithValue("@symbol", If(_symbol, ""))
        SetBaseCurrency = cmd.ExecuteNonQuery
        conn.Close()
        ' The three status labels on MDIParent1 are refilled after the connection closes, so they
        ' read the new base. With no base left, BaseCurrencySymbol gives an empty string and the
        ' rates read 0, so the dollar label shows "1 = 0 USD" unless a currency row has an empty
        ' symbol.
        MDIParent1.StatusLabel_currency.Text = "Home Currency: " & BaseCurrencySymbol()
        MDIParent1.StatusLabel_OneSelectCurrency_dollar.Text = USD_Rate()
        MDIParent1.StatusLabel_1euroPrice.Text = euro_rate()
        Return SetBaseCurrency
    End Function
    ''' <summary>
    ''' Converts BaseQty units of the From currency into the To currency by the ratio of their
    ''' stored rates. For example, EUR at 1.17 and AED at 0.2717 with BaseQty 10 give 1.17 / 0.2717
    ''' = 4.3062, times 10 = 43.06. A From rate of 0 gives 0 without any special case.
    ''' </summary>
    Public Shared Function currencyRateToRate(ByVal _From_symbol As String, ByVal BaseQty As Decimal, ByVal _To_symbol As String) As Decimal
        currencyRateToRate = 0
        Dim _fromrate As Decimal = Currency_Rate(_From_symbol)
        Dim _Torate As Decimal = Currency_Rate(_To_symbol)
        If Not _Torate = 0 Then
            ' A To rate of 0, which is also what an unknown To symbol reads as, returns 0 instead
            ' of dividing. A negative To rate still divides, unlike the _base > 0 guard in
            ' Rate_to_Base.
            currencyRateToRate = ((_fromrate / _Torate) * BaseQty)
        Else
            currencyRateToRate = 0

        End If
        ' Math.Round on a Decimal with two places uses the round-half-to-even default, so 2.345
        ' becomes 2.34 and 2.355 becomes 2.36.
        currencyRateToRate = Math.Round(currencyRateToRate, 2)
        Return currencyRateToRate

    End Function
    ''' <summary>
    ''' Converts BaseQty units of the symbol into the base currency: rate(symbol) / rate(base) times
    ''' BaseQty, rounded to two places. With USD as base at rate 1, Rate_to_Base("EUR", 100) is 1.17
    ''' / 1 * 100 = 117. A zero or negative base rate, or no base at all, returns 0.
    ''' </summary>
    Public Shared Function Rate_to_Base(ByVal _symbol As String, ByVal BaseQty As Decimal) As Decimal
        Dim _rate As Decimal
        Dim _base As Decimal
        Rate_to_Base = 0
        _rate = Currency_Rate(_symbol)
        _base = Currency_Rate(BaseCurrencySymbol())
        If _base > 0 Then
            Rate_to_Base = (_rate / _base) * Convert.ToDouble(BaseQty)
        Else
            Rate_to_Base = 0
        End If
        Rate_to_Base = Math.Round(Rate_to_Base, 2)
        Return Rate_to_Base

    End Function
    ''' <summary>
    ''' Value of one unit of the symbol in base units, rounded to two places. With USD as base, AED
    ''' at 0.2717 gives 0.27 and EUR gives 1.17. A missing symbol, or a missing or non-positive base
    ''' rate, gives 0.
    ''' </summary>
    Public Shared Function Rate_to_1Base(ByVal _symbol As String) As Decimal
        Dim _rate As Decimal
        Dim _base As Decimal
        Rate_to_1Base = 0
        _rate = Currency_Rate(_symbol)
        _base = Currency_Rate(BaseCurrencySymbol())
        If _base > 0 Then
            Rate_to_1Base = (_rate / _base)
        Else
            Rate_to_1Base = 0
        End If
        Rate_to_1Base = Math.Round(Rate_to_1Base, 2)
        Return Rate_to_1Base

    End Function
    ''' <summary>
    ''' Computes the same rounded ratio as Rate_to_1Base and returns it as text instead of a number.
    ''' BaseCurrencySymbol is called twice, once for the rate and once for the text, so each call
    ''' reaches the server eight times.
    ''' </summary>
    Public Shared Function Rate_to_1Base_text(ByVal _symbol As String) As String
        Dim _rate As Decimal
        Dim _base As Decimal
        Dim RRRes As Decimal
        RRRes = 0
        _rate = Currency_Rate(_symbol)
        _base = Currency_Rate(BaseCurrencySymbol())
        If _base > 0 Then
            RRRes = (_rate / _base)
        Else
            RRRes = 0
        End If
        RRRes = Math.Round(RRRes, 2)
        ' The ratio is followed directly by the symbol with no space between them. With USD as
        ' base and symbol AED, the result is "1 USD= 0.27AED".
        Return "1 " + BaseCurrencySymbol() + "= " + RRRes.ToString + _symbol
    End Function
    ''' <summary>
    ''' Text for the one-euro status label, computed as rate(EUR) / rate(base) rounded to two
    ''' places. With USD as base, the ratio 1.17 reads "1.17 USD= 1 Euro".
    ''' </summary>
    Public Shared Function euro_rate() As String
        Dim _rate As Decimal
        Dim _base As Decimal
        Dim erate As Decimal
        erate = 0
        _rate = Currency_Rate("EUR")
        _base = Currency_Rate(BaseCurrencySymbol())
        If _base > 0 Then
            erate = (_rate / _base)
        Else
            erate = 0
        End If
        erate = Math.Round(erate, 2)
        ' Only a ratio that is still positive after rounding takes the first wording. A missing
        ' EUR row, a missing base, or a very small ratio such as 1.17 / 1000 = 0.00117, which
        ' rounds to zero, fall to the second wording with a zero ratio.
        If erate > 0 Then
            Return erate.ToString + " " + BaseCurrencySymbol() + "= 1 Euro"
        Else
            Return "1 " + BaseCurrencySymbol() + "= " + erate.ToString + " Euro"
        End If

    End Function
    ''' <summary>
    ''' Text for the dollar status label, built the same way as euro_rate with USD. With AED as base
    ''' at 0.2717, the ratio is 1 / 0.2717 = 3.6805, which rounds to 3.68 and reads "3.68 AED= 1
    ''' USD".
    ''' </summary>
    Public Shared Function USD_Rate() As String
        Dim _rate As Decimal
        Dim _base As Decimal
        Dim erate As Decimal
        erate = 0
        _rate = Currency_Rate("USD")
        _base = Currency_Rate(BaseCurrencySymbol())
        If _base > 0 Then
            erate = (_rate / _base)
        Else
            erate = 0
        End If
        erate = Math.Round(erate, 2)
        ' As in euro_rate, a ratio of zero after rounding, including a missing USD or base row,
        ' selects the "1 BASE= 0 USD" wording.
        If erate > 0 Then
            Return erate.ToString + " " + BaseCurrencySymbol() + "= 1 USD"
        Else
            Return "1 " + BaseCurrencySymbol() + "= " + erate.ToString + " USD"
        End If

    End Function
    ''' <summary>
    ''' Describes the exchange between two currencies, always putting the currency with the larger
    ''' stored rate on the "1 X =" side, so the printed ratio is at least 1. For example, EUR 1.17
    ''' and USD 1 give "1 EUR=1.17 USD", and USD and AED give "1 USD=3.68 AED".
    ''' </summary>
    Public Shared Function Currency_to_currency(ByVal fromCur As String, ByVal Tocur As String) As String

        Dim erate As Decimal
        Dim fromrate As Decimal
        Dim torate As Decimal
        erate = 0
        fromrate = Currency_Rate(fromCur)
        torate = Currency_Rate(Tocur)
        ' Equal rates take the Else branch, so the ratio 1 is printed with Tocur first. When both
        ' rates are 0, Decimal division by zero throws, the Catch sets 0, and the text reads "1
        ' Tocur=0 fromCur".
        If fromrate > torate Then
            Try
                ' In this branch torate is below fromrate, so it can be 0 only when fromrate is
                ' positive. That division by zero throws and the Catch turns it into a ratio of 0.
                erate = fromrate / torate
            Catch ex As Exception
                erate = 0
            End Try

            erate = Math.Round(erate, 2)
            Return "1 " + fromCur + "=" + erate.ToString + " " + Tocur

        Else
            Try
                erate = torate / fromrate
            Catch ex As Exception
                erate = 0
            End Try
            erate = Math.Round(erate, 2)
            Return "1 " + Tocur + "=" + erate.ToString + " " + fromCur

        End If

    End Function
    ''' <summary>
    ''' Returns the rate column for a symbol, matched through a parameter, or 0 for an unknown
    ''' symbol or a NULL rate. Every conversion method above divides by or multiplies with this
    ''' value, and they treat 0 as "no rate".
    ''' </summary>
    Public Shared Function Currency_Rate(ByVal CurSymbol As String) As Decimal
        Dim activeprfle As String
        Dim str As Decimal
        Dim cmd As New SqlClient.SqlCommand
        Dim conn As New SqlClient.SqlConnection
        conn.ConnectionString = ActiveDBConnection()

        conn.Close()
        While (conn.State = ConnectionState.Closed)
            Try
                conn.Open()
            Catch ex As Exception
                Throw

            End Try
        End While

        cmd.Connection = conn
        cmd.CommandType = CommandType.Text

        activeprfle = Application.StartupPath

        Dim myreader As SqlClient.SqlDataReader
        str = 0
        cmd.CommandText = "select * from currency where(symbol = @symbol );"
        cmd.Parameters.AddWithValue("@symbol", If(CurSymbol, ""))
        myreader = cmd.ExecuteReader

        If (myreader.HasRows()) Then
            myreader.Read()
            ' A NULL rate becomes Integer 0 from IIf, which the assignment widens to Decimal 0.
            str = IIf(IsDBNull(myreader.Item("rate")), 0, myreader.Item("rate"))

        Else

        End If
        conn.Close()

        Return str

    End Function
    ''' <summary>
    ''' Returns the symbol of the first row whose isbase is 1, or an empty string when no row is
    ''' marked. SetBaseCurrency is the method here that clears the other rows before marking one,
    ''' and UpdateCurrencyRates can mark a row without clearing the rest.
    ''' </summary>
    Public Shared Function BaseCurrencySymbol() As String
        Dim activeprfle As String
        Dim str As String
        Dim cmd As New SqlClient.SqlCommand
        Dim conn As New SqlClient.SqlConnection
        conn.ConnectionString = ActiveDBConnection()

        conn.Close()
        While (conn.State = ConnectionState.Closed)
            Try
                conn.Open()
            Catch ex As Exception
                Throw

            End Try
        End While

        cmd.Connection = conn
        cmd.CommandType = CommandType.Text

        activeprfle = Application.StartupPath

        Dim myreader As SqlClient.SqlDataReader
        str = ""
        ' The connection behind this query comes from ActiveDBConnection, so the base currency
        ' belongs to the active book, and switching books can change it.
        cmd.CommandText = "select * from currency where(isbase = 1 );"
        myreader = cmd.ExecuteReader

        If (myreader.HasRows()) Then
            myreader.Read()
            str = myreader.Item("symbol")

        Else

        End If
        conn.Close()

        Return str

    End Function
    ''' <summary>
    ''' Removes every currency row, the base included. listofCurrencies reseeds its three defaults
    ''' the next time it finds the table empty. The return is True when at least one row was deleted
    ''' and False when the table was already empty.
    ''' </summary>
    Public Shared Function DeleteAllCurrencyRates() As Boolean
        Dim cmd As New SqlClient.SqlCommand
        Dim conn As New SqlClient.SqlConnection
        conn.ConnectionString = ActiveDBConnection()

        conn.Close()
        While (conn.State = ConnectionState.Closed)
            Try
                conn.Open()
            Catch ex As Exception
                Throw

            End Try
        End While

        cmd.Connection = conn
        cmd.CommandType = CommandType.Text

        cmd.CommandText = "delete  from currency"
        DeleteAllCurrencyRates = cmd.ExecuteNonQuery
        conn.Close()
        Return DeleteAllCurrencyRates

    End Function
    ''' <summary>
    ''' Inserts one currency row with the id and isBase written into the text as integers and the
    ''' other values passed as parameters. The return is True when the row was inserted. baserate is
    ''' stored beside rate, but Currency_Rate and the conversions here read only rate.
    ''' </summary>
    Public Shared Function insertCurrencyRates(ByVal _id As Integer, ByVal _symbol As String, ByVal _rate As Decimal, ByVal _baserate As Decimal, ByVal _isBase As Integer, ByVal _date As Date, Optional ByVal _symbolName As String = "---") As Boolean
        Dim cmd As New SqlClient.SqlCommand
        Dim conn As New SqlClient.SqlConnection
        conn.ConnectionString = ActiveDBConnection()

        conn.Close()
        While (conn.State = ConnectionState.Closed)
            Try
                conn.Open()
            Catch ex As Exception
                Throw

            End Try
        End While

        cmd.Connection = conn
        cmd.CommandType = CommandType.Text
        ' isbase is stored as given, so inserting with _isBase 1 leaves any other base row marked
        ' too. listofCurrencies passes 1 only for its USD seed.
        cmd.CommandText = "insert into currency (id, symbol, rate, baserate, isbase, symbolname ) values (" & _id.ToString() & ", @symbol, @rate, @baserate, " & _isBase.ToString & ",@symbolname )"
        cmd.Parameters.AddWithValue("@symbol", If(_symbol, ""))
        cmd.Parameters.AddWithValue("@rate", _rate)
        cmd.Parameters.AddWithValue("@baserate", _baserate)
        cmd.Parameters.AddWithValue("@symbolname", If(_symbolName, ""))

        insertCurrencyRates = cmd.ExecuteNonQuery
        conn.Close()

    End Function
    ''' <summary>
    ''' Rewrites the symbol, rate and isbase of the row with the given id, leaving baserate as it
    ''' was inserted. The return is True when such a row exists. Setting isBase to 1 here does not
    ''' clear other rows the way SetBaseCurrency does.
    ''' </summary>
    Public Shared Function UpdateCurrencyRates(ByVal _id As Integer, ByVal _symbol As String, ByVal _rate As Decimal, ByVal _isBase As Integer, ByVal _date As Date) As Boolean
        Dim cmd As New SqlClient.SqlCommand
        Dim conn As New SqlClient.SqlConnection
        conn.ConnectionString = ActiveDBConnection()

        conn.Close()
        While (conn.State = ConnectionState.Closed)
            Try
                conn.Open()
            Catch ex As Exception
                Throw

            End Try
        End While

        cmd.Connection = conn
        cmd.CommandType = CommandType.Text

        ' Only the integers _isBase and _id are written into the text; the symbol and rate go in
        ' as parameters.
        cmd.CommandText = "Update(currency) SET symbol = @symbol, rate = @rate, isbase =" & _isBase & " WHERE        (id = " & _id.ToString() & ")"
        cmd.Parameters.AddWithValue("@symbol", If(_symbol, ""))
        cmd.Parameters.AddWithValue("@rate", _rate)
        UpdateCurrencyRates = cmd.ExecuteNonQuery
        conn.Close()

    End Function
    ''' <summary>
    ''' Reads fax from the first profiles row with isActive = 1. It returns "Blank profile" when no
    ''' profile is active and "No profile" when the column is NULL. ActiveProfile_to_fax reads the
    ''' same column with a column-specific fallback instead.
    ''' </summary>
    Public Shared Function ActiveProfile_to_fax2() As String
        Dim activeprfle As String
        Dim str As String
        Dim cmd As New SqlClient.SqlCommand
        Dim conn As New SqlClient.SqlConnection
        conn.ConnectionString = ActiveDBConnection()

        conn.Close()
        While (conn.State = ConnectionState.Closed)
            Try
                conn.Open()
            Catch ex As Exception
                Throw

            End Try
        End While

        cmd.Connection = conn
        cmd.CommandType = CommandType.Text

        activeprfle = Application.StartupPath

        cmd.CommandText = "select * from profiles where(isActive  = 1);"
        Dim myreader As SqlClient.SqlDataReader
        myreader = cmd.ExecuteReader
        str = "Blank profile"
        If (myreader.HasRows()) Then
            myreader.Read()
            str = IIf(IsDBNull(myreader.Item("fax")), "No profile", myreader.Item("fax"))
        Else

        End If
        conn.Close()

        Return str

    End Function

    ''' <summary>
    ''' Reads the OfficeAddress column of the active profile, with the same "Blank profile" and "No
    ''' profile" fallbacks as ActiveProfile_to_fax2; ActiveProfile_to_OfficeAddress differs only in
    ''' its NULL text.
    ''' </summary>
    Public Shared Function ActiveProfile_to_OfficeAddress1() As String
        Dim activeprfle As String
        Dim str As String
        Dim cmd As New SqlClient.SqlCommand
        Dim conn As New SqlClient.SqlConnection
        conn.ConnectionString = ActiveDBConnection()

        conn.Close()
        While (conn.State = ConnectionState.Closed)
            Try
                conn.Open()
            Catch ex As Exception
                Throw

            End Try
        End While

        cmd.Connection = conn
        cmd.CommandType = CommandType.Text

        activeprfle = Application.StartupPath

        cmd.CommandText = "select * from profiles where(isActive  = 1);"
        Dim myreader As SqlClient.SqlDataReader
        myreader = cmd.ExecuteReader
        str = "Blank profile"
        If (myreader.HasRows()) Then
            myreader.Read()
            str = IIf(IsDBNull(myreader.Item("OfficeAddress")), "No profile", myreader.Item("OfficeAddress"))
        Else

        End If
        conn.Close()

        Return str

    End Function
    ''' <summary>
    ''' Reads the separate tel2 column of the active profile, unlike ActiveProfile_to_tel, which
    ''' reads tel. Save_Profile_To_active and Save_Profile_active_IT never write tel2, so it holds
    ''' whatever was stored in it by other means.
    ''' </summary>
    Public Shared Function ActiveProfile_to_tel2() As String
        Dim activeprfle As String
        Dim str As String
        Dim cmd As New SqlClient.SqlCommand
        Dim conn As New SqlClient.SqlConnection
        conn.ConnectionString = ActiveDBConnection()

        conn.Close()
        While (conn.State = ConnectionState.Closed)
            Try
                conn.Open()
            Catch ex As Exception
                Throw

            End Try
        End While

        cmd.Connection = conn
        cmd.CommandType = CommandType.Text

        activeprfle = Application.StartupPath

        cmd.CommandText = "select * from profiles where(isActive  = 1);"
        Dim myreader As SqlClient.SqlDataReader
        myreader = cmd.ExecuteReader
        str = "Blank profile"
        If (myreader.HasRows()) Then
            myreader.Read()
            str = IIf(IsDBNull(myreader.Item("tel2")), "No profile", myreader.Item("tel2"))
        Else

        End If
        conn.Close()

        Return str

    End Function
    ''' <summary>
    ''' Reads the city column of the active profile, with "Blank profile" for no active row and "No
    ''' profile" for a NULL value.
    ''' </summary>
    Public Shared Function ActiveProfile_to_city2() As String
        Dim activeprfle As String
        Dim str As String
        Dim cmd As New SqlClient.SqlCommand
        Dim conn As New SqlClient.SqlConnection
        conn.ConnectionString = ActiveDBConnection()

        conn.Close()
        While (conn.State = ConnectionState.Closed)
            Try
                conn.Open()
            Catch ex As Exception
                Throw

            End Try
        End While

        cmd.Connection = conn
        cmd.CommandType = CommandType.Text

        activeprfle = Application.StartupPath

        cmd.CommandText = "select * from profiles where(isActive  = 1);"
        Dim myreader As SqlClient.SqlDataReader
        myreader = cmd.ExecuteReader
        str = "Blank profile"
        If (myreader.HasRows()) Then
            myreader.Read()
            str = IIf(IsDBNull(myreader.Item("city")), "No profile", myreader.Item("city"))
        Else

        End If
        conn.Close()

        Return str

    End Function
    ''' <summary>
    ''' Reads the country column of the active profile, with "Blank profile" for no active row and
    ''' "No profile" for a NULL value.
    ''' </summary>
    Public Shared Function ActiveProfile_to_country2() As String
        Dim activeprfle As String
        Dim str As String
        Dim cmd As New SqlClient.SqlCommand
        Dim conn As New SqlClient.SqlConnection
        conn.ConnectionString = ActiveDBConnection()

        conn.Close()
        While (conn.State = ConnectionState.Closed)
            Try
                conn.Open()
            Catch ex As Exception
                Throw

            End Try
        End While

        cmd.Connection = conn
        cmd.CommandType = CommandType.Text

        activeprfle = Application.StartupPath

        cmd.CommandText = "select * from profiles where(isActive  = 1);"
        Dim myreader As SqlClient.SqlDataReader
        myreader = cmd.ExecuteReader
        str = "Blank profile"
        If (myreader.HasRows()) Then
            myreader.Read()
            str = IIf(IsDBNull(myreader.Item("country")), "No profile", myreader.Item("country"))
        Else

        End If
        conn.Close()

        Return str

    End Function
    ''' <summary>
    ''' Turns the image into bytes with ImageConverter and writes them to logo on every row with
    ''' isActive = 1. ActiveProfile_to_logo_image turns the same bytes back with ConvertFrom. The
    ''' return is True when at least one active row was updated and False when no profile is active.
    ''' </summary>
    Public Shared Function Save_Profile_image_To_active(ByVal _logoImage As Image) As Boolean
        Dim cmd As New SqlClient.SqlCommand
        Dim conn As SqlClient.SqlConnection
        Save_Profile_image_To_active = False
        conn = New SqlClient.SqlConnection
        conn.ConnectionString = ActiveDBConnection()
        conn.Close()
        While (conn.State = ConnectionState.Closed)
            Try
                conn.Open()
            Catch ex As Exception
                Throw

            End Try
        End While

        cmd.Connection = conn
        cmd.CommandType = CommandType.Text
        Dim ImcConverter As ImageConverter = New ImageConverter()
        Dim imageInByteArray As Byte() = ImcConverter.ConvertTo(_logoImage, GetType(Byte()))
        ' The long SqlParameter constructor takes, in order, the name, type, size, direction,
        ' precision, scale, source column, source version, null mapping, value and three XML
        ' schema names. The source column and version matter only to a DataAdapter, so the value
        ' in tenth place is what gets sent.
        cmd.Parameters.Add(New SqlClient.SqlParameter("@_logoimage", SqlDbType.Image, 0, ParameterDirection.Input, 0, 0, "logo", DataRowVersion.Current, False, imageInByteArray, "", "", ""))

        cmd.CommandText = "update profiles  set logo= @_logoimage where isActive = 1"

        Save_Profile_image_To_active = cmd.ExecuteNonQuery
        conn.Close()
    End Function

    ''' <summary>
    ''' Overwrites nine text columns of every active profile row in one UPDATE. The return is True
    ''' when at least one row changed. Nothing arguments become empty strings, not NULL, so the "No
    ''' ..." fallbacks of the readers never appear for fields saved here. tel2 and logo are left
    ''' untouched.
    ''' </summary>
    Public Shared Function Save_Profile_To_active(ByVal _Name As String, ByVal _city As String, ByVal _country As String, ByVal _tel As String, ByVal _fax As String, ByVal _address As String, ByVal _email As String, ByVal _website As String, ByVal _pobox As String) As Boolean
        Dim cmd As New SqlClient.SqlCommand
        Dim conn As SqlClient.SqlConnection
        Save_Profile_To_active = False
        conn = New SqlClient.SqlConnection
        conn.ConnectionString = ActiveDBConnection()
        conn.Close()
        While (conn.State = ConnectionState.Closed)
            Try
                conn.Open()
            Catch ex As Exception
                Throw

            End Try
        End While

        cmd.Connection = conn
        cmd.CommandType = CommandType.Text

        ' Business is the column that ActiveProfile_to_name reads back, and OfficeAddress takes
        ' the _address argument.
        cmd.CommandText = "update profiles  set Business=@Business, city=@city, country=@country,  tel=@tel,   fax=@fax,   OfficeAddress=@OfficeAddress, email=@email, website=@website,pobox=@pobox  where isActive = 1"
        cmd.Parameters.AddWithValue("@Business", If(_Name, ""))
        cmd.Parameters.AddWithValue("@city", If(_city, ""))
        cmd.Parameters.AddWithValue("@country", If(_country, ""))
        cmd.Parameters.AddWithValue("@tel", If(_tel, ""))
        cmd.Parameters.AddWithValue("@fax", If(_fax, ""))
        cmd.Parameters.AddWithValue("@OfficeAddress", If(_address, ""))
        cmd.Parameters.AddWithValue("@email", If(_email, ""))
        cmd.Parameters.AddWithValue("@website", If(_website, ""))
        cmd.Parameters.AddWithValue("@pobox", If(_pobox, ""))

        Save_Profile_To_active = cmd.ExecuteNonQuery
        conn.Close()

    End Function
    ''' <summary>
    ''' Inserts a new profile row under the given profileID with isActive 1 or 0 and six text
    ''' fields, Nothing becoming an empty string. email, website, pobox, tel2 and logo are not part
    ''' of the INSERT. Rows that were already active keep their flag.
    ''' </summary>
    Public Shared Function Save_Profile_active_IT(ByVal _id As Integer, ByVal _isActive As Boolean, ByVal _Name As String, ByVal _city As String, ByVal _country As String, ByVal _tel As String, ByVal _fax As String, ByVal _address As String) As Boolean
        Dim cmd As New SqlClient.SqlCommand
        Dim conn As SqlClient.SqlConnection
        Save_Profile_active_IT = False
        conn = New SqlClient.SqlConnection
        conn.ConnectionString = ActiveDBConnection()
        conn.Close()
        While (conn.State = ConnectionState.Closed)
            Try
                conn.Open()
            Catch ex As Exception
                Throw

            End Try
        End While

        cmd.Connection = conn
        cmd.CommandType = CommandType.Text
        cmd.Parameters.AddWithValue("@Business", If(_Name, ""))
        cmd.Parameters.AddWithValue("@city", If(_city, ""))
        cmd.Parameters.AddWithValue("@country", If(_country, ""))
        cmd.Parameters.AddWithValue("@tel", If(_tel, ""))
        cmd.Parameters.AddWithValue("@fax", If(_fax, ""))
        cmd.Parameters.AddWithValue("@OfficeAddress", If(_address, ""))
        ' The two branches build the same statement and differ only in the isActive literal, 1 or
        ' 0.
        If _isActive Then
            cmd.CommandText = "insert into profiles (profileID, isActive, Business, city, country,  tel, fax, OfficeAddress) values (" & _id.ToString & ", 1 , @Business, @city, @country, " & _
            "@tel, @fax, @OfficeAddress)  "

        Else
            cmd.CommandText = "insert into profiles (profileID, isActive, Business, city, country,  tel, fax, OfficeAddress) values (" & _id.ToString & ", 0 , @Business, @city, @country, " & _
            "@tel, @fax, @OfficeAddress)  "
        End If

        Save_Profile_active_IT = cmd.ExecuteNonQuery
        conn.Close()


    End Function
    ''' <summary>
    ''' Returns True when at least one profiles row has isActive = 1. The single Read adds nothing
    ''' to the HasRows test that decides the result.
    ''' </summary>
    Public Shared Function ActiveProfile_to_exist() As Boolean
        Dim activeprfle As String
        Dim str As Boolean
        Dim cmd As New SqlClient.SqlCommand
        Dim conn As New SqlClient.SqlConnection
        conn.ConnectionString = ActiveDBConnection()

        conn.Close()
        While (conn.State = ConnectionState.Closed)
            Try
                conn.Open()
            Catch ex As Exception
                Throw

            End Try
        End While

        cmd.Connection = conn
        cmd.CommandType = CommandType.Text

        activeprfle = Application.StartupPath

        cmd.CommandText = "select * from profiles where(isActive  = 1);"
        Dim myreader As SqlClient.SqlDataReader
        myreader = cmd.ExecuteReader
        str = False
        If (myreader.HasRows()) Then
            myreader.Read()

            str = True
        Else

        End If
        conn.Close()

        Return str

    End Function
    ''' <summary>
    ''' Returns the Business column of the active profile, with "Blank profile" for no active row
    ''' and "No profile" for a NULL value. Unlike its siblings, this method catches a failure of the
    ''' query itself.
    ''' </summary>
    Public Shared Function ActiveProfile_to_name() As String
        Dim activeprfle As String
        Dim str As String
        Dim cmd As New SqlClient.SqlCommand
        Dim conn As New SqlClient.SqlConnection
        conn.ConnectionString = ActiveDBConnection()

        conn.Close()
        While (conn.State = ConnectionState.Closed)
            Try
                conn.Open()
            Catch ex As Exception
                Throw

            End Try
        End While

        cmd.Connection = conn
        cmd.CommandType = CommandType.Text

        activeprfle = Application.StartupPath

        cmd.CommandText = "select * from profiles where(isActive  = 1);"
        Dim myreader As SqlClient.SqlDataReader
        str = "Blank profile"
        ' Only ExecuteReader and the row read are guarded; an Open failure still propagates from
        ' the loop above.
        Try
            myreader = cmd.ExecuteReader
            If (myreader.HasRows()) Then
                myreader.Read()
                str = IIf(IsDBNull(myreader.Item("Business")), "No profile", myreader.Item("Business"))
            Else

            End If
        Catch ex As Exception
            ' On a query failure, Form_selectBook is shown modally and a restart message follows.
            ' Application.Exit returns to this method, so it still closes the connection and
            ' returns "Blank profile" to its caller.
            Form_selectBook.ShowDialog()
            MsgBox("Please run garviTec accounting again")
            Application.Exit()

        End Try

        conn.Close()

        Return str

    End Function
    ''' <summary>
    ''' Reads the city column of the active profile. A NULL value gives "No city", while no active
    ''' row gives "Blank profile".
    ''' </summary>
    Public Shared Function ActiveProfile_to_city() As String
        Dim activeprfle As String
        Dim str As String
        Dim cmd As New SqlClient.SqlCommand
        Dim conn As New SqlClient.SqlConnection
        conn.ConnectionString = ActiveDBConnection()

        conn.Close()
        While (conn.State = ConnectionState.Closed)
            Try
                conn.Open()
            Catch ex As Exception
                Throw

            End Try
        End While

        cmd.Connection = conn
        cmd.CommandType = CommandType.Text

        activeprfle = Application.StartupPath

        cmd.CommandText = "select * from profiles where(isActive  = 1);"
        Dim myreader As SqlClient.SqlDataReader
        myreader = cmd.ExecuteReader
        str = "Blank profile"
        If (myreader.HasRows()) Then
            myreader.Read()
            str = IIf(IsDBNull(myreader.Item("city")), "No city", myreader.Item("city"))
        Else

        End If
        conn.Close()

        Return str

    End Function
    ''' <summary>
    ''' Reads the country column of the active profile. A NULL value gives "No country", while no
    ''' active row gives "Blank profile".
    ''' </summary>
    Public Shared Function ActiveProfile_to_country() As String
        Dim activeprfle As String
        Dim str As String
        Dim cmd As New SqlClient.SqlCommand
        Dim conn As New SqlClient.SqlConnection
        conn.ConnectionString = ActiveDBConnection()

        conn.Close()
        While (conn.State = ConnectionState.Closed)
            Try
                conn.Open()
            Catch ex As Exception
                Throw

            End Try
        End While

        cmd.Connection = conn
        cmd.CommandType = CommandType.Text

        activeprfle = Application.StartupPath

        cmd.CommandText = "select * from profiles where(isActive  = 1);"
        Dim myreader As SqlClient.SqlDataReader
        myreader = cmd.ExecuteReader
        str = "Blank profile"
        If (myreader.HasRows()) Then
            myreader.Read()
            str = IIf(IsDBNull(myreader.Item("country")), "No country", myreader.Item("country"))
        Else

        End If
        conn.Close()

        Return str

    End Function
    ''' <summary>
    ''' Reads the tel column of the active profile, which Save_Profile_To_active and
    ''' Save_Profile_active_IT write. tel2 is read by ActiveProfile_to_tel2 instead.
    ''' </summary>
    Public Shared Function ActiveProfile_to_tel() As String
        Dim activeprfle As String
        Dim str As String
        Dim cmd As New SqlClient.SqlCommand
        Dim conn As New SqlClient.SqlConnection
        conn.ConnectionString = ActiveDBConnection()

        conn.Close()
        While (conn.State = ConnectionState.Closed)
            Try
                conn.Open()
            Catch ex As Exception
                Throw

            End Try
        End While

        cmd.Connection = conn
        cmd.CommandType = CommandType.Text

        activeprfle = Application.StartupPath

        cmd.CommandText = "select * from profiles where(isActive  = 1);"
        Dim myreader As SqlClient.SqlDataReader
        myreader = cmd.ExecuteReader
        str = "Blank profile"
        If (myreader.HasRows()) Then
            myreader.Read()
            str = IIf(IsDBNull(myreader.Item("tel")), "No tel", myreader.Item("tel"))
        Else

        End If
        conn.Close()

        Return str

    End Function
    ''' <summary>
    ''' Reads the fax column of the active profile; its fallbacks are the literal strings below, not
    ''' the "No profile" of ActiveProfile_to_fax2.
    ''' </summary>
    Public Shared Function ActiveProfile_to_fax() As String
        Dim activeprfle As String
        Dim str As String
        Dim cmd As New SqlClient.SqlCommand
        Dim conn As New SqlClient.SqlConnection
        conn.ConnectionString = ActiveDBConnection()

        conn.Close()
        While (conn.State = ConnectionState.Closed)
            Try
                conn.Open()
            Catch ex As Exception
                Throw

            End Try
        End While

        cmd.Connection = conn
        cmd.CommandType = CommandType.Text

        activeprfle = Application.StartupPath

        cmd.CommandText = "select * from profiles where(isActive  = 1);"
        Dim myreader As SqlClient.SqlDataReader
        myreader = cmd.ExecuteReader
        str = "Blank profile"
        If (myreader.HasRows()) Then
            myreader.Read()
            str = IIf(IsDBNull(myreader.Item("fax")), "No faxe", myreader.Item("fax"))
        Else

        End If
        conn.Close()

        Return str

    End Function
    ''' <summary>
    ''' Reads OfficeAddress, which Save_Profile_To_active fills from its _address argument. A NULL
    ''' value gives "No OfficeAddress" and no active row gives "Blank profile".
    ''' </summary>
    Public Shared Function ActiveProfile_to_OfficeAddress() As String
        Dim activeprfle As String
        Dim str As String
        Dim cmd As New SqlClient.SqlCommand
        Dim conn As New SqlClient.SqlConnection
        conn.ConnectionString = ActiveDBConnection()

        conn.Close()
        While (conn.State = ConnectionState.Closed)
            Try
                conn.Open()
            Catch ex As Exception
                Throw

            End Try
        End While

        cmd.Connection = conn
        cmd.CommandType = CommandType.Text

        activeprfle = Application.StartupPath

        cmd.CommandText = "select * from profiles where(isActive  = 1);"
        Dim myreader As SqlClient.SqlDataReader
        myreader = cmd.ExecuteReader
        str = "Blank profile"
        If (myreader.HasRows()) Then
            myreader.Read()
            str = IIf(IsDBNull(myreader.Item("OfficeAddress")), "No OfficeAddress", myreader.Item("OfficeAddress"))
        Else

        End If
        conn.Close()

        Return str

    End Function
    ''' <summary>
    ''' Reads the email column of the active profile. Save_Profile_To_active writes it, but the
    ''' insert in Save_Profile_active_IT does not, so a profile created there reads whatever the
    ''' column holds until it is saved again.
    ''' </summary>
    Public Shared Function ActiveProfile_to_email() As String
        Dim activeprfle As String
        Dim str As String
        Dim cmd As New SqlClient.SqlCommand
        Dim conn As New SqlClient.SqlConnection
        conn.ConnectionString = ActiveDBConnection()

        conn.Close()
        While (conn.State = ConnectionState.Closed)
            Try
                conn.Open()
            Catch ex As Exception
                Throw

            End Try
        End While

        cmd.Connection = conn
        cmd.CommandType = CommandType.Text

        activeprfle = Application.StartupPath

        cmd.CommandText = "select * from profiles where(isActive  = 1);"
        Dim myreader As SqlClient.SqlDataReader
        myreader = cmd.ExecuteReader
        str = "Blank profile"
        If (myreader.HasRows()) Then
            myreader.Read()
            str = IIf(IsDBNull(myreader.Item("email")), "No email", myreader.Item("email"))
        Else

        End If
        conn.Close()

        Return str

    End Function
    ''' <summary>
    ''' Reads the pobox column of the active profile, with "No pobox" for NULL and "Blank profile"
    ''' for no active row.
    ''' </summary>
    Public Shared Function ActiveProfile_to_pobox() As String
        Dim activeprfle As String
        Dim str As String
        Dim cmd As New SqlClient.SqlCommand
        Dim conn As New SqlClient.SqlConnection
        conn.ConnectionString = ActiveDBConnection()

        conn.Close()
        While (conn.State = ConnectionState.Closed)
            Try
                conn.Open()
            Catch ex As Exception
                Throw

            End Try
        End While

        cmd.Connection = conn
        cmd.CommandType = CommandType.Text

        activeprfle = Application.StartupPath

        cmd.CommandText = "select * from profiles where(isActive  = 1);"
        Dim myreader As SqlClient.SqlDataReader
        myreader = cmd.ExecuteReader
        str = "Blank profile"
        If (myreader.HasRows()) Then
            myreader.Read()
            str = IIf(IsDBNull(myreader.Item("pobox")), "No pobox", myreader.Item("pobox"))
        Else

        End If
        conn.Close()

        Return str

    End Function
    ''' <summary>
    ''' Rebuilds the active profile's logo as an Image from the bytes that
    ''' Save_Profile_image_To_active stored. It returns Nothing when no profile is active, the logo
    ''' is NULL, or the stored array is empty.
    ''' </summary>
    Public Shared Function ActiveProfile_to_logo_image() As Image
        Dim activeprfle As String

        Dim cmd As New SqlClient.SqlCommand
        Dim conn As New SqlClient.SqlConnection
        conn.ConnectionString = ActiveDBConnection()

        conn.Close()
        While (conn.State = ConnectionState.Closed)
            Try
                conn.Open()
            Catch ex As Exception
                Throw

            End Try
        End While

        cmd.Connection = conn
        cmd.CommandType = CommandType.Text

        activeprfle = Application.StartupPath

        cmd.CommandText = "select * from profiles where(isActive  = 1);"
        Dim myreader As SqlClient.SqlDataReader
        myreader = cmd.ExecuteReader
        Dim buffer As Byte()
        buffer = Nothing
        If (myreader.HasRows()) Then
            myreader.Read()
            ' A NULL logo yields Nothing from IIf. Otherwise the Object is cast to Byte()
            ' late-bound on assignment.
            buffer = IIf(IsDBNull(myreader.Item("logo")), Nothing, myreader.Item("logo"))


        Else

        End If
        conn.Close()
        Dim img As Image = Nothing
        Dim ic As ImageConverter
        ic = New ImageConverter
        ' The length check keeps a zero-length array away from ConvertFrom, so such a logo also
        ' comes back as Nothing rather than a decoding error.
        If (Not (IsDBNull(buffer)) And Not (IsNothing(buffer))) Then
            If (buffer.Length > 0) Then
                img = ic.ConvertFrom(buffer)

            End If
        End If

        Return img

    End Function
    ''' <summary>
    ''' Reads the website column of the active profile, with "No website" for NULL and "Blank
    ''' profile" for no active row.
    ''' </summary>
    Public Shared Function ActiveProfile_to_website() As String
        Dim activeprfle As String
        Dim str As String
        Dim cmd As New SqlClient.SqlCommand
        Dim conn As New SqlClient.SqlConnection
        conn.ConnectionString = ActiveDBConnection()

        conn.Close()
        While (conn.State = ConnectionState.Closed)
            Try
                conn.Open()
            Catch ex As Exception
                Throw

            End Try
        End While

        cmd.Connection = conn
        cmd.CommandType = CommandType.Text

        activeprfle = Application.StartupPath

        cmd.CommandText = "select * from profiles where(isActive  = 1);"
        Dim myreader As SqlClient.SqlDataReader
        myreader = cmd.ExecuteReader
        str = "Blank profile"
        If (myreader.HasRows()) Then
            myreader.Read()
            str = IIf(IsDBNull(myreader.Item("website")), "No website", myreader.Item("website"))
        Else

        End If
        conn.Close()

        Return str
    End Function
    ''' <summary>
    ''' Maps codes 1 to 4 to fixed labels and returns one fallback label for every other code,
    ''' including 0 and negative numbers. Nothing is read from the database.
    ''' </summary>
    Public Shared Function ID2MetalName(ByVal _id As Integer) As String
        Select Case _id
            Case 1
                Return "طلا"
            Case 2
                Return "نقره"
            Case 3
                Return "پلاتین"
            Case 4
                Return "سنگ جواهر"

            Case Else
                Return "نا معلوم"
        End Select

    End Function
    ''' <summary>
    ''' Runs a command through cmd.exe, hidden, and blocks until the shell exits. It returns True
    ''' only when the exit code is 0; with /C that code is the one the command left behind.
    ''' </summary>
    Public Shared Function RunCommandCom(ByVal command As String, _
        ByVal arguments As String, ByVal permanent As Boolean) As Boolean
        Dim p As Process = New Process()
        Dim pi As ProcessStartInfo = New ProcessStartInfo()
        ' For example, RunCommandCom("dir", "/b", False) gives the argument string " /C dir /b".
        ' With permanent True, /K is used instead.
        pi.Arguments = " " + If(permanent = True, "/K", "/C") + " " + _
        command + " " + arguments
        pi.FileName = "cmd.exe"
        pi.CreateNoWindow = False
        pi.ErrorDialog = False
        pi.WindowStyle = ProcessWindowStyle.Hidden
        p.StartInfo = pi
        p.Start()
        ' With /K the shell stays open after the command finishes, so WaitForExit returns only
        ' once that shell is ended. The wait runs on the calling thread.
        p.WaitForExit()
        If p.ExitCode = 0 Then
            Return True
        Else
            Return False
        End If

    End Function

    ''' <summary>
    ''' Waits for the server at start-up by trying to open a connection to master. Each pass first
    ''' shows its try number in Form_Start.Label1. On failure it shows a notice and pauses one
    ''' second. It returns True once an Open succeeds before the limit, and False after the limit
    ''' with a message box.
    ''' </summary>
    Public Shared Function TESTCONNECTION() As Boolean
        Dim sqlconn As New SqlClient.SqlConnection
        Dim test As Boolean
        test = False
        sqlconn.ConnectionString = baseServerDBConnection()
        sqlconn.Close()
        Dim tr As Integer
        tr = 0
        ' One second's pause before the first attempt, through wait, which spins on the calling
        ' thread.
        wait(1)
        While (sqlconn.State = ConnectionState.Closed)
            tr = tr + 1

            Form_Start.Label1.Text = "Please wait,... Test Server #: " + tr.ToString()
            Form_Start.Label1.Refresh()

            Try
                sqlconn.Open()
                test = True
            Catch ex As Exception
                Form_Start.Label1.Text = "Not Succesful !"
                Form_Start.Label1.Refresh()
                wait(1)

            End Try
            ' (tr > 3) And (tr < 5) holds only on the fourth pass, so the SQLLocalDB create
            ' command runs exactly once, right after the fourth Open attempt. Passes five and
            ' later retry the connection.
            If (tr > 3) And (tr < 5) Then
                Form_Start.Label1.Text = "Adjusting Data Server,.. Please wait..."
                Form_Start.Label1.Refresh()
                RunCommandCom("@SQLLocalDB create talvoviodata -s", "", False)
            End If
            ' The eleventh pass is the last: tr reaches 11, so at most eleven Open attempts are
            ' made before False is returned.
            If (tr > 10) Then
                MsgBox("There is a problem to conect to data server")
                test = False
                Exit While

            End If

        End While

        Return test

    End Function

    ''' <summary>
    ''' Connection string for the master catalog. It serves the steps that run before any database
    ''' of this program may exist: TESTCONNECTION, createBaseDB, createBook, attachDB and
    ''' CheckLocalDBInstalled.
    ''' </summary>
    Public Shared Function baseServerDBConnection() As String
        baseServerDBConnection = ""
        baseServerDBConnection = "Data Source=" & mmsrv & ";Initial Catalog=master" & tahesh

    End Function
    ''' <summary>
    ''' Connection string for the base database that holds the books table. ActiveDataBase,
    ''' createBook, ActiveBook, AddBooktoBase, AddTablesToBase and the books queries below all use
    ''' it.
    ''' </summary>
    Public Shared Function baseDBCoonection() As String
        baseDBCoonection = ""
        baseDBCoonection = "Data Source=" & mmsrv & ";Initial Catalog=" & Basedibi & tahesh
    End Function
    ''' <summary>
    ''' Rebuilt on every call from the books table, with nothing cached, so a book switched by
    ''' ActiveBook, createBook or AddBooktoBase takes effect on the next data call. With mmsrv S and
    ''' an active dbname B, the string reads Data Source=S;Initial Catalog=B followed by tahesh.
    ''' </summary>
    Public Shared Function ActiveDBConnection() As String
        Dim _dbname As String
        _dbname = ActiveDataBase()
        ActiveDBConnection = ""
        ActiveDBConnection = "Data Source=" & mmsrv & ";Initial Catalog=" & _dbname & tahesh
    End Function
    ''' <summary>
    ''' Returns the dbname of the first books row with active = 1. books.dbname is NOT NULL in the
    ''' schema from AddTablesToBase, so the Item value here is a string.
    ''' </summary>
    Public Shared Function ActiveDataBase() As String
        Dim activeprfle As String
        Dim str As String
        Dim cmd As New SqlClient.SqlCommand
        Dim conn As New SqlClient.SqlConnection
        conn.ConnectionString = baseDBCoonection()

        conn.Close()
        While (conn.State = ConnectionState.Closed)
            Try
                conn.Open()
            Catch ex As Exception
                Throw

            End Try
        End While

        cmd.Connection = conn
        cmd.CommandType = CommandType.Text

        activeprfle = Application.StartupPath

        cmd.CommandText = "select * from books where active = 1;"
        Dim myreader As SqlClient.SqlDataReader
        myreader = cmd.ExecuteReader
        ' "none" is returned when no book is active, and ActiveDBConnection then puts it in as the
        ' catalog name, so the next Open targets a database called none.
        str = "none"
        activeprfle = ""
        If (myreader.HasRows()) Then
            myreader.Read()
            str = myreader.Item("dbname")


        Else
            str = "none"
        End If
        conn.Close()
        Return str

    End Function
    ''' <summary>
    ''' Creates the base database on the server's master connection, with its data and log files
    ''' under Application.UserAppDataPath and Persian_100_CI_AS collation. It returns True only when
    ''' CREATE DATABASE succeeds.
    ''' </summary>
    Public Shared Function createBaseDB() As Boolean
        Dim adress As String
        adress = Application.UserAppDataPath
        ' Leftover files with the base database's names are deleted first, because CREATE DATABASE
        ' will not write over existing files. Any data in those files is lost.
        If IO.File.Exists(adress + "\" + Basedibi + ".mdf") Then
            IO.File.Delete(adress + "\" + Basedibi + ".mdf")
        End If
        If IO.File.Exists(adress + "\" + Basedibi + "_log.ldf") Then
            IO.File.Delete(adress + "\" + Basedibi + "_log.ldf")

        End If
        Dim cmd As New SqlClient.SqlCommand
        Dim conn As New SqlClient.SqlConnection
        conn.ConnectionString = baseServerDBConnection()

        conn.Close()
        While (conn.State = ConnectionState.Closed)
            Try
                conn.Open()
            Catch ex As Exception
                Throw

            End Try
        End While

        cmd.Connection = conn
        cmd.CommandType = CommandType.Text

        ' Single quotes in the path are doubled for the N'...' literals below, so a folder named
        ' it's is written as it''s.
        Dim pathLiteral As String = adress.Replace("'", "''")
        cmd.CommandText = "CREATE DATABASE [" & Basedibi & "]" + _
            "ON  PRIMARY " +
        "( NAME = N'" + Basedibi + "', FILENAME = N'" + pathLiteral + "\" + Basedibi + ".mdf' )" + _
        "LOG ON " +
        "( NAME = N'" + Basedibi + "_log', FILENAME = N'" + pathLiteral + "\" + Basedibi + "_log.ldf')" + _
        "COLLATE Persian_100_CI_AS"

        ' False stays the result unless ExecuteNonQuery completes, so every Catch branch returns
        ' False.
        createBaseDB = False
        Try
            cmd.ExecuteNonQuery()
            conn.Close()
            createBaseDB = True
        Catch ex As Exception
            ' An "already exists" error only shows a message. Any other error shows its text and
            ' calls Application.Exit, which returns here, so the Close and the Return below still
            ' run.
            If ex.Message.Contains("Database '" + Basedibi + "' already exists") Then
                MsgBox("Database exist")
            ElseIf (ex.Message.Contains("cannot create file")) Then
                MsgBox(ex.Message)
                conn.Close()
                Application.Exit()
            Else
                MsgBox(ex.Message)
                conn.Close()
                Application.Exit()

            End If
            conn.Close()
        End Try

        Return createBaseDB

    End Function

    ''' <summary>
    ''' Returns the raw image bytes of the item as SaveNewItems and UpdateItemsbyID stored them, or
    ''' Nothing for an unknown id or a NULL image. Those two methods store NULL when they are given
    ''' no picture.
    ''' </summary>
    Public Shared Function ItemID_to_image(ByVal id As Integer) As Byte()
        Dim str As Byte()
        Dim activeprfle As String
        Dim cmd As New SqlClient.SqlCommand
        Dim conn As New SqlClient.SqlConnection
        conn.ConnectionString = ActiveDBConnection()

        conn.Close()
        While (conn.State = ConnectionState.Closed)
            Try
                conn.Open()
            Catch ex As Exception
                Throw

            End Try
        End While

        cmd.Connection = conn
        cmd.CommandType = CommandType.Text

        activeprfle = Application.StartupPath

        cmd.CommandText = "select * from items where(id = " & id.ToString() & ");"
        Dim myreader As SqlClient.SqlDataReader
        myreader = cmd.ExecuteReader
        str = Nothing
        If (myreader.HasRows()) Then
            myreader.Read()
            str = IIf(IsDBNull(myreader.Item("image")), Nothing, myreader.Item("image"))
        Else

        End If
        conn.Close()

        Return str
    End Function
    ''' <summary>
    ''' Returns the item's color column, or an empty string for an unknown id or a NULL value;
    ''' SaveNewItems and UpdateItemsbyID write it from their color argument.
    ''' </summary>
    Public Shared Function ItemID_to_color(ByVal id As Integer) As String
        Dim str As String
        Dim activeprfle As String
        Dim cmd As New SqlClient.SqlCommand
        Dim conn As New SqlClient.SqlConnection
        conn.ConnectionString = ActiveDBConnection()

        conn.Close()
        While (conn.State = ConnectionState.Closed)
            Try
                conn.Open()
            Catch ex As Exception
                Throw

            End Try
        End While

        cmd.Connection = conn
        cmd.CommandType = CommandType.Text

        activeprfle = Application.StartupPath

        cmd.CommandText = "select * from items where(id = " & id.ToString() & ");"
        Dim myreader As SqlClient.SqlDataReader
        myreader = cmd.ExecuteReader
        str = ""
        If (myreader.HasRows()) Then
            myreader.Read()
            str = IIf(IsDBNull(myreader.Item("color")), "", myreader.Item("color"))
        Else

        End If
        conn.Close()

        Return str
    End Function
    ''' <summary>
    ''' Returns the barcode2 column of the item, or an empty string. Neither SaveNewItems nor
    ''' UpdateItemsbyID writes barcode2; they write barcode1.
    ''' </summary>
    Public Shared Function ItemID_to_barcode2(ByVal id As Integer) As String
        Dim str As String
        Dim activeprfle As String
        Dim cmd As New SqlClient.SqlCommand
        Dim conn As New SqlClient.SqlConnection
        conn.ConnectionString = ActiveDBConnection()

        conn.Close()
        While (conn.State = ConnectionState.Closed)
            Try
                conn.Open()
            Catch ex As Exception
                Throw

            End Try
        End While

        cmd.Connection = conn
        cmd.CommandType = CommandType.Text

        activeprfle = Application.StartupPath

        cmd.CommandText = "select * from items where(id = " & id.ToString() & ");"
        Dim myreader As SqlClient.SqlDataReader
        myreader = cmd.ExecuteReader
        str = ""
        If (myreader.HasRows()) Then
            myreader.Read()
            str = IIf(IsDBNull(myreader.Item("barcode2")), "", myreader.Item("barcode2"))
        Else

        End If
        conn.Close()

        Return str
    End Function
    ''' <summary>
    ''' Returns the item's name column, or an empty string for an unknown id or a NULL name.
    ''' </summary>
    Public Shared Function ItemID_to_name(ByVal id As Integer) As String
        Dim str As String
        Dim activeprfle As String
        Dim cmd As New SqlClient.SqlCommand
        Dim conn As New SqlClient.SqlConnection
        conn.ConnectionString = ActiveDBConnection()

        conn.Close()
        While (conn.State = ConnectionState.Closed)
            Try
                conn.Open()
            Catch ex As Exception
                Throw

            End Try
        End While

        cmd.Connection = conn
        cmd.CommandType = CommandType.Text

        activeprfle = Application.StartupPath

        cmd.CommandText = "select * from items where(id = " & id.ToString() & ");"
        Dim myreader As SqlClient.SqlDataReader
        myreader = cmd.ExecuteReader
        str = ""
        If (myreader.HasRows()) Then
            myreader.Read()
            str = IIf(IsDBNull(myreader.Item("name")), "", myreader.Item("name"))
        Else

        End If
        conn.Close()

        Return str
    End Function
    ''' <summary>
    ''' Returns the item's brand column, or an empty string for an unknown id or a NULL value.
    ''' </summary>
    Public Shared Function ItemID_to_brand(ByVal id As Integer) As String
        Dim str As String
        Dim activeprfle As String
        Dim cmd As New SqlClient.SqlCommand
        Dim conn As New SqlClient.SqlConnection
        conn.ConnectionString = ActiveDBConnection()

        conn.Close()
        While (conn.State = ConnectionState.Closed)
            Try
                conn.Open()
            Catch ex As Exception
                Throw

            End Try
        End While

        cmd.Connection = conn
        cmd.CommandType = CommandType.Text

        activeprfle = Application.StartupPath

        cmd.CommandText = "select * from items where(id = " & id.ToString() & ");"
        Dim myreader As SqlClient.SqlDataReader
        myreader = cmd.ExecuteReader
        str = ""
        If (myreader.HasRows()) Then
            myreader.Read()
            str = IIf(IsDBNull(myreader.Item("brand")), "", myreader.Item("brand"))
        Else

        End If
        conn.Close()

        Return str
    End Function
    ''' <summary>
    ''' Returns the item's model column, or an empty string for an unknown id or a NULL value.
    ''' </summary>
    Public Shared Function ItemID_to_model(ByVal id As Integer) As String
        Dim str As String
        Dim activeprfle As String
        Dim cmd As New SqlClient.SqlCommand
        Dim conn As New SqlClient.SqlConnection
        conn.ConnectionString = ActiveDBConnection()

        conn.Close()
        While (conn.State = ConnectionState.Closed)
            Try
                conn.Open()
            Catch ex As Exception
                Throw

            End Try
        End While

        cmd.Connection = conn
        cmd.CommandType = CommandType.Text

        activeprfle = Application.StartupPath

        cmd.CommandText = "select * from items where(id = " & id.ToString() & ");"
        Dim myreader As SqlClient.SqlDataReader
        myreader = cmd.ExecuteReader
        str = ""
        If (myreader.HasRows()) Then
            myreader.Read()
            str = IIf(IsDBNull(myreader.Item("model")), "", myreader.Item("model"))
        Else

        End If
        conn.Close()

        Return str
    End Function
    ''' <summary>
    ''' Returns the item's country column, or an empty string for an unknown id or a NULL value.
    ''' </summary>
    Public Shared Function ItemID_to_country(ByVal id As Integer) As String
        Dim str As String
        Dim activeprfle As String
        Dim cmd As New SqlClient.SqlCommand
        Dim conn As New SqlClient.SqlConnection
        conn.ConnectionString = ActiveDBConnection()

        conn.Close()
        While (conn.State = ConnectionState.Closed)
            Try
                conn.Open()
            Catch ex As Exception
                Throw

            End Try
        End While

        cmd.Connection = conn
        cmd.CommandType = CommandType.Text

        activeprfle = Application.StartupPath

        cmd.CommandText = "select * from items where(id = " & id.ToString() & ");"
        Dim myreader As SqlClient.SqlDataReader
        myreader = cmd.ExecuteReader
        str = ""
        If (myreader.HasRows()) Then
            myreader.Read()
            str = IIf(IsDBNull(myreader.Item("country")), "", myreader.Item("country"))
        Else

        End If
        conn.Close()

        Return str
    End Function
    ''' <summary>
    ''' Returns the item's barcode1 column, the barcode that SaveNewItems and UpdateItemsbyID write,
    ''' or an empty string.
    ''' </summary>
    Public Shared Function ItemID_to_barcode1(ByVal id As Integer) As String
        Dim str As String
        Dim activeprfle As String
        Dim cmd As New SqlClient.SqlCommand
        Dim conn As New SqlClient.SqlConnection
        conn.ConnectionString = ActiveDBConnection()

        conn.Close()
        While (conn.State = ConnectionState.Closed)
            Try
                conn.Open()
            Catch ex As Exception
                Throw

            End Try
        End While

        cmd.Connection = conn
        cmd.CommandType = CommandType.Text

        activeprfle = Application.StartupPath

        cmd.CommandText = "select * from items where(id = " & id.ToString() & ");"
        Dim myreader As SqlClient.SqlDataReader
        myreader = cmd.ExecuteReader
        str = ""
        If (myreader.HasRows()) Then
            myreader.Read()
            str = IIf(IsDBNull(myreader.Item("barcode1")), "", myreader.Item("barcode1"))
        Else

        End If
        conn.Close()

        Return str
    End Function
    ''' <summary>
    ''' Returns the item's TRAno column, which the save methods fill from their tra argument, or an
    ''' empty string.
    ''' </summary>
    Public Shared Function ItemID_to_TRAno(ByVal id As Integer) As String
        Dim str As String
        Dim activeprfle As String
        Dim cmd As New SqlClient.SqlCommand
        Dim conn As New SqlClient.SqlConnection
        conn.ConnectionString = ActiveDBConnection()

        conn.Close()
        While (conn.State = ConnectionState.Closed)
            Try
                conn.Open()
            Catch ex As Exception
                Throw

            End Try
        End While

        cmd.Connection = conn
        cmd.CommandType = CommandType.Text

        activeprfle = Application.StartupPath

        cmd.CommandText = "select * from items where(id = " & id.ToString() & ");"
        Dim myreader As SqlClient.SqlDataReader
        myreader = cmd.ExecuteReader
        str = ""
        If (myreader.HasRows()) Then
            myreader.Read()
            str = IIf(IsDBNull(myreader.Item("TRAno")), "", myreader.Item("TRAno"))
        Else

        End If
        conn.Close()

        Return str
    End Function
    ''' <summary>
    ''' Returns the item's imei column, or an empty string. No save method here writes that column.
    ''' </summary>
    Public Shared Function ItemID_to_IMEI(ByVal id As Integer) As String
        Dim str As String
        Dim activeprfle As String
        Dim cmd As New SqlClient.SqlCommand
        Dim conn As New SqlClient.SqlConnection
        conn.ConnectionString = ActiveDBConnection()

        conn.Close()
        While (conn.State = ConnectionState.Closed)
            Try
                conn.Open()
            Catch ex As Exception
                Throw

            End Try
        End While

        cmd.Connection = conn
        cmd.CommandType = CommandType.Text

        activeprfle = Application.StartupPath

        cmd.CommandText = "select * from items where(id = " & id.ToString() & ");"
        Dim myreader As SqlClient.SqlDataReader
        myreader = cmd.ExecuteReader
        str = ""
        If (myreader.HasRows()) Then
            myreader.Read()
            str = IIf(IsDBNull(myreader.Item("imei")), "", myreader.Item("imei"))
        Else

        End If
        conn.Close()

        Return str
    End Function
    ''' <summary>
    ''' Returns the invno of the first serials row with this serial number and exist = 0, or an
    ''' empty string when there is none. The number is trimmed both here and in
    ''' Save_SerialNoforItemID, so " A1 " and "A1" match.
    ''' </summary>
    Public Shared Function SerialNoExistInInvoices(ByVal serialno As String) As String
        Dim str As String
        Dim activeprfle As String
        Dim cmd As New SqlClient.SqlCommand
        Dim conn As New SqlClient.SqlConnection
        str = ""
        conn.ConnectionString = ActiveDBConnection()

        conn.Close()
        While (conn.State = ConnectionState.Closed)
            Try
                conn.Open()
            Catch ex As Exception
                Throw

            End Try
        End While

        cmd.Connection = conn
        cmd.CommandType = CommandType.Text

        activeprfle = Application.StartupPath

        ' Only rows saved with Exist False carry exist = 0. Rows saved with Exist True never match
        ' here, whatever their invno.
        cmd.CommandText = "select * from serials where (serialno = @serialno and exist = 0);"
        cmd.Parameters.AddWithValue("@serialno", serialno.Trim())
        Dim myreader As SqlClient.SqlDataReader
        myreader = cmd.ExecuteReader
        If (myreader.HasRows()) Then
            myreader.Read()
            str = myreader.Item("invno")
            conn.Close()
            Return str
        Else
            conn.Close()
        End If

        Return str
    End Function
    ''' <summary>
    ''' Inserts one serial for an item, with exist written as 1 or 0 from the Boolean and the
    ''' trimmed number passed as a parameter. The return is True when the row was inserted.
    ''' </summary>
    Public Shared Function Save_SerialNoforItemID(ByVal serialno As String, ByVal ItemID As Integer, ByVal Exist As Boolean) As Boolean
        Dim str As String
        Dim activeprfle As String
        Dim cmd As New SqlClient.SqlCommand
        Dim conn As SqlClient.SqlConnection
        Save_SerialNoforItemID = False
        conn = New SqlClient.SqlConnection
        conn.ConnectionString = ActiveDBConnection()
        conn.Close()

        While (conn.State = ConnectionState.Closed)
            Try
                conn.Open()
            Catch ex As Exception
                Throw

            End Try
        End While

        cmd.Connection = conn
        cmd.CommandType = CommandType.Text
        activeprfle = Application.StartupPath
        str = "0"
        If Exist Then
            str = "1"
        End If

        ' The serials id column receives the item id, so one item owns as many rows as it has
        ' serials, and id is not unique per row.
        cmd.CommandText = "insert into serials (id, serialno, exist) values (" & ItemID.ToString() & ",@serialno," & str & ")"
        cmd.Parameters.AddWithValue("@serialno", serialno.Trim())
        Save_SerialNoforItemID = cmd.ExecuteNonQuery
        conn.Close()

    End Function
    ''' <summary>
    ''' Deletes every serial of the item, because serials.id holds the item id. The return is True
    ''' when at least one row went and False when the item had none.
    ''' </summary>
    Public Shared Function Delete_AllSerialNoofItemID(ByVal ItemID As Integer) As Boolean
        Dim str As String
        Dim cmd As New SqlClient.SqlCommand
        Dim conn As SqlClient.SqlConnection
        Delete_AllSerialNoofItemID = False
        conn = New SqlClient.SqlConnection
        conn.ConnectionString = ActiveDBConnection()
        conn.Close()

        While (conn.State = ConnectionState.Closed)
            Try
                conn.Open()
            Catch ex As Exception
                Throw

            End Try
        End While

        cmd.Connection = conn
        cmd.CommandType = CommandType.Text
        str = Application.StartupPath

        cmd.CommandText = "DELETE from serials where (id = " & ItemID.ToString() & ");"
        Delete_AllSerialNoofItemID = cmd.ExecuteNonQuery
        conn.Close()

    End Function
    ''' <summary>
    ''' Returns True when this exact pair of item id and trimmed serial number is already stored.
    ''' The same serial under a different item does not count.
    ''' </summary>
    Public Shared Function SerialNoExistinRecords(ByVal serialno As String, ByVal ItemID As Integer) As Boolean
        Dim str As String
        Dim cmd As New SqlClient.SqlCommand
        Dim conn As New SqlClient.SqlConnection
        conn.ConnectionString = ActiveDBConnection()

        conn.Close()
        While (conn.State = ConnectionState.Closed)
            Try
                conn.Open()
            Catch ex As Exception
                Throw

            End Try
        End While

        cmd.Connection = conn
        cmd.CommandType = CommandType.Text
        str = Application.StartupPath

        cmd.CommandText = "select * from serials where (id = " & ItemID.ToString() & " and serialno = @serialno);"
        cmd.Parameters.AddWithValue("@serialno", serialno.Trim())
        Dim myreader As SqlClient.SqlDataReader
        myreader = cmd.ExecuteReader
        If (myreader.HasRows()) Then
            conn.Close()
            Return True
        Else
            conn.Close()
            Return False

        End If
    End Function


    'start of Gold functions
    Public Shared Function Gold_L_City() As String
        Dim activeprfle As String
        Dim str As String
        Dim cmd As New SqlClient.SqlCommand
        Dim conn As New SqlClient.SqlConnection
        conn.ConnectionString = ActiveDBConnection()

        conn.Close()
        While (conn.State = ConnectionState.Closed)
            Try
                conn.Open()
            Catch ex As Exception
                Throw

            End Try
        End While

        cmd.Connection = conn
        cmd.CommandType = CommandType.Text

        activeprfle = Application.StartupPath

        ' Gold_L_City and the five readers after it each read one column of the first
        ' Gold_Labratory_Profile row with active = 1, and return an empty string when no row is
        ' active. AddBlankGoldProfile fills every text column with '', so a blank profile reads
        ' back as empty strings.
        cmd.CommandText = "select * from Gold_Labratory_Profile where active = 1;"
        Dim myreader As SqlClient.SqlDataReader
        myreader = cmd.ExecuteReader
        str = ""
        If (myreader.HasRows()) Then
            myreader.Read()
            str = myreader.Item("City")


        End If
        conn.Close()

        Return str
    End Function
    ''' <summary>
    ''' Returns the Address column of the active Gold_Labratory_Profile row, or an empty string when
    ''' none is active.
    ''' </summary>
    Public Shared Function Gold_L_Address() As String
        Dim activeprfle As String
        Dim str As String
        Dim cmd As New SqlClient.SqlCommand
        Dim conn As New SqlClient.SqlConnection
        conn.ConnectionString = ActiveDBConnection()

        conn.Close()
        While (conn.State = ConnectionState.Closed)
            Try
                conn.Open()
            Catch ex As Exception
                Throw

            End Try
        End While

        cmd.Connection = conn
        cmd.CommandType = CommandType.Text

        activeprfle = Application.StartupPath

        cmd.CommandText = "select * from Gold_Labratory_Profile where active = 1;"
        Dim myreader As SqlClient.SqlDataReader
        myreader = cmd.ExecuteReader
        str = ""
        If (myreader.HasRows()) Then
            myreader.Read()
            str = myreader.Item("Address")


        End If
        conn.Close()

        Return str
    End Function

    ''' <summary>
    ''' Returns the Phone1 column of the active Gold_Labratory_Profile row, or an empty string when
    ''' none is active.
    ''' </summary>
    Public Shared Function Gold_L_Phone1() As String
        Dim activeprfle As String
        Dim str As String
        Dim cmd As New SqlClient.SqlCommand
        Dim conn As New SqlClient.SqlConnection
        conn.ConnectionString = ActiveDBConnection()

        conn.Close()
        While (conn.State = ConnectionState.Closed)
            Try
                conn.Open()
            Catch ex As Exception
                Throw

            End Try
        End While

        cmd.Connection = conn
        cmd.CommandType = CommandType.Text

        activeprfle = Application.StartupPath

        cmd.CommandText = "select * from Gold_Labratory_Profile where active = 1;"
        Dim myreader As SqlClient.SqlDataReader
        myreader = cmd.ExecuteReader
        str = ""
        If (myreader.HasRows()) Then
            myreader.Read()
            str = myreader.Item("Phone1")
        Else

        End If
        conn.Close()

        Return str
    End Function
    ''' <summary>
    ''' Returns the Text1Pakat column of the active Gold_Labratory_Profile row, the one
    ''' UpdateGoldProfile fills from its Text1 argument.
    ''' </summary>
    Public Shared Function Gold_Text1() As String
        Dim activeprfle As String
        Dim str As String
        Dim cmd As New SqlClient.SqlCommand
        Dim conn As New SqlClient.SqlConnection
        conn.ConnectionString = ActiveDBConnection()

        conn.Close()
        While (conn.State = ConnectionState.Closed)
            Try
                conn.Open()
            Catch ex As Exception
                Throw

            End Try
        End While

        cmd.Connection = conn
        cmd.CommandType = CommandType.Text

        activeprfle = Application.StartupPath

        cmd.CommandText = "select * from Gold_Labratory_Profile where active = 1;"
        Dim myreader As SqlClient.SqlDataReader
        myreader = cmd.ExecuteReader
        str = ""
        If (myreader.HasRows()) Then
            myreader.Read()
            str = myreader.Item("Text1Pakat")

        Else

        End If
        conn.Close()

        Return str
    End Function
    ''' <summary>
    ''' Returns the labratoryName column of the active Gold_Labratory_Profile row, written by
    ''' UpdateGoldProfile from Lname.
    ''' </summary>
    Public Shared Function Gold_LabName() As String
        Dim activeprfle As String
        Dim str As String
        Dim cmd As New SqlClient.SqlCommand
        Dim conn As New SqlClient.SqlConnection
        conn.ConnectionString = ActiveDBConnection()

        conn.Close()
        While (conn.State = ConnectionState.Closed)
            Try
                conn.Open()
            Catch ex As Exception
                Throw

            End Try
        End While

        cmd.Connection = conn
        cmd.CommandType = CommandType.Text

        activeprfle = Application.StartupPath

        cmd.CommandText = "select * from Gold_Labratory_Profile where active = 1;"
        Dim myreader As SqlClient.SqlDataReader
        myreader = cmd.ExecuteReader
        str = ""
        If (myreader.HasRows()) Then
            myreader.Read()
            str = myreader.Item("labratoryName")


        End If
        conn.Close()

        Return str
    End Function
    ''' <summary>
    ''' Returns the manager column of the active Gold_Labratory_Profile row, or an empty string when
    ''' none is active.
    ''' </summary>
    Public Shared Function Gold_Manager() As String
        Dim activeprfle As String
        Dim str As String
        Dim cmd As New SqlClient.SqlCommand
        Dim conn As New SqlClient.SqlConnection
        conn.ConnectionString = ActiveDBConnection()

        conn.Close()
        While (conn.State = ConnectionState.Closed)
            Try
                conn.Open()
            Catch ex As Exception
                Throw

            End Try
        End While

        cmd.Connection = conn
        cmd.CommandType = CommandType.Text

        activeprfle = Application.StartupPath

        cmd.CommandText = "select * from Gold_Labratory_Profile where active = 1;"
        Dim myreader As SqlClient.SqlDataReader
        myreader = cmd.ExecuteReader
        str = ""
        If (myreader.HasRows()) Then
            myreader.Read()
            str = myreader.Item("manager")


        End If
        conn.Close()

        Return str
    End Function
    ''' <summary>
    ''' Returns the footer column of the active Gold_Labratory_Profile row, or an empty string when
    ''' none is active.
    ''' </summary>
    Public Shared Function Gold_Footer() As String
        Dim activeprfle As String
        Dim str As String
        Dim cmd As New SqlClient.SqlCommand
        Dim conn As New SqlClient.SqlConnection
        conn.ConnectionString = ActiveDBConnection()

        conn.Close()
        While (conn.State = ConnectionState.Closed)
            Try
                conn.Open()
            Catch ex As Exception
                Throw

            End Try
        End While

        cmd.Connection = conn
        cmd.CommandType = CommandType.Text

        activeprfle = Application.StartupPath

        cmd.CommandText = "select * from Gold_Labratory_Profile where active = 1;"
        Dim myreader As SqlClient.SqlDataReader
        myreader = cmd.ExecuteReader
        str = ""
        If (myreader.HasRows()) Then
            myreader.Read()
            str = myreader.Item("footer")


        End If
        conn.Close()

        Return str
    End Function
    ''' <summary>
    ''' Returns True when Gold_Labratory_Profile has any row, active or not. The readers above need
    ''' a row with active = 1, which this check does not look at.
    ''' </summary>
    Public Shared Function ProfileExistinGold() As Boolean
        Dim str As String
        Dim cmd As New SqlClient.SqlCommand
        Dim conn As New SqlClient.SqlConnection
        conn.ConnectionString = ActiveDBConnection()

        conn.Close()
        While (conn.State = ConnectionState.Closed)
            Try
                conn.Open()
            Catch ex As Exception
                Throw

            End Try
        End While

        cmd.Connection = conn
        cmd.CommandType = CommandType.Text
        str = Application.StartupPath

        cmd.CommandText = "select * from Gold_Labratory_Profile;"
        Dim myreader As SqlClient.SqlDataReader
        myreader = cmd.ExecuteReader
        If (myreader.HasRows()) Then
            conn.Close()
            Return True
        Else
            conn.Close()
            Return False

        End If
    End Function
    ''' <summary>
    ''' Inserts a profile with id 1, every text column '' and active 1. The return is True when the
    ''' row went in. That gives UpdateGoldProfile and the Gold_* readers the active row they look
    ''' for.
    ''' </summary>
    Public Shared Function AddBlankGoldProfile() As Boolean
        Dim cmd As New SqlClient.SqlCommand
        Dim conn As SqlClient.SqlConnection
        AddBlankGoldProfile = False
        conn = New SqlClient.SqlConnection
        conn.ConnectionString = ActiveDBConnection()
        conn.Close()
        While (conn.State = ConnectionState.Closed)
            Try
                conn.Open()
            Catch ex As Exception
                Throw

            End Try
        End While

        cmd.Connection = conn
        cmd.CommandType = CommandType.Text

        ' The id is fixed at 1, so this insert creates at most one blank profile row.
        cmd.CommandText = "insert into Gold_Labratory_Profile (id, manager, footer,  labratoryName, Text1Pakat, Phone1, Address, City, active) values (1,'','','','','','','',1);"
        AddBlankGoldProfile = cmd.ExecuteNonQuery
        conn.Close()

    End Function
    ''' <summary>
    ''' Overwrites the seven fields of every active Gold_Labratory_Profile row, with Nothing
    ''' becoming an empty string. The return is False when no row has active = 1, which
    ''' AddBlankGoldProfile can fix.
    ''' </summary>
    Public Shared Function UpdateGoldProfile(ByVal Lname As String, ByVal Lphone As String, ByVal Laddress As String, ByVal Text1 As String, ByVal Lcity As String, ByVal lmanager As String, ByVal lfooter As String) As Boolean
        Dim cmd As New SqlClient.SqlCommand
        Dim conn As New SqlClient.SqlConnection
        conn.ConnectionString = ActiveDBConnection()

        conn.Close()
        While (conn.State = ConnectionState.Closed)
            Try
                conn.Open()
            Catch ex As Exception
                Throw

            End Try
        End While

        cmd.Connection = conn
        cmd.CommandType = CommandType.Text
        cmd.CommandText = "UPDATE Gold_Labratory_Profile   SET [labratoryName] = @labratoryName, [Text1Pakat] = @Text1Pakat, [Phone1] = " & _
       "@Phone1, [Address] = @Address, [City] = @City, [manager]= @manager, [footer]=@footer WHERE [active] = 1;"
        ' The argument order differs from the columns: Lphone, the second argument, fills Phone1,
        ' and Text1, the fourth, fills Text1Pakat.
        cmd.Parameters.AddWithValue("@labratoryName", If(Lname, ""))
        cmd.Parameters.AddWithValue("@Text1Pakat", If(Text1, ""))
        cmd.Parameters.AddWithValue("@Phone1", If(Lphone, ""))
        cmd.Parameters.AddWithValue("@Address", If(Laddress, ""))
        cmd.Parameters.AddWithValue("@City", If(Lcity, ""))
        cmd.Parameters.AddWithValue("@manager", If(lmanager, ""))
        cmd.Parameters.AddWithValue("@footer", If(lfooter, ""))
        UpdateGoldProfile = cmd.ExecuteNonQuery



        conn.Close()
    End Function
    ''' <summary>
    ''' Repaints the active form, then builds a new form holding payam in a docked, right-to-left,
    ''' centred label. The form sizes itself to the label through AutoSize with GrowAndShrink, sits
    ''' centred on screen and has no control box or taskbar entry. It is shown modelessly, so the
    ''' method returns True at once.
    ''' </summary>
    Public Shared Function showpayam(ByVal secondTime As Integer, ByVal payam As String, ByVal showTpye As Integer) As Boolean
        Form.ActiveForm.Refresh()
        Dim Timer1 As New Timer()
        Timer1.Interval = secondTime * 1000

        Dim TempForm As New System.Windows.Forms.Form()

        TempForm.Name = "form_Payam"
        TempForm.AutoSize = True
        TempForm.AutoSizeMode = AutoSizeMode.GrowAndShrink
        TempForm.BringToFront()
        TempForm.FormBorderStyle = FormBorderStyle.FixedDialog
        TempForm.MaximizeBox = False
        TempForm.MinimizeBox = False
        TempForm.RightToLeftLayout = True
        TempForm.StartPosition = FormStartPosition.CenterScreen
        TempForm.ControlBox = False
        TempForm.ShowInTaskbar = False
        TempForm.ShowIcon = False
        Dim lab As New System.Windows.Forms.Label()

        lab.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        lab.AutoSize = True
        lab.Dock = DockStyle.Fill
        lab.TextAlign = ContentAlignment.MiddleCenter
        lab.Text = payam
        TempForm.Controls.Add(lab)

        TempForm.Show()
        showpayam = True

    End Function

    '##############System Transacts################
    Public Shared Function AddTestGold(ByVal _id As Integer, ByVal _Testno As Integer, ByVal _voucherID As Integer, _
            ByVal _ClientId As Integer, ByVal _MainWeight As Decimal, ByVal _SampleWeight As Decimal, _
            ByVal _eDate As Date, ByVal _FDate As Integer, ByVal _MetalType As Integer, ByVal _TimeIN As String) As Boolean
        Dim cmd As New SqlClient.SqlCommand
        Dim conn As New SqlClient.SqlConnection
        conn.ConnectionString = ActiveDBConnection()

        conn.Close()
        While (conn.State = ConnectionState.Closed)
            Try
                conn.Open()
            Catch ex As Exception
                Throw

            End Try
        End While

        cmd.Connection = conn
        cmd.CommandType = CommandType.Text


        ' Inserts one row into Gold_tests. Every value goes in as a typed parameter through the
        ' long constructor, whose value sits in tenth place. The return is True when the row was
        ' inserted. The id and testno usually come from LastIDforTestInvoice and
        ' LastTestNoforTestInvoice.
        Dim insertSQL As [String] = "INSERT INTO Gold_tests " & _
            "(id, testno, clientID, MainWeight, SampleWeight ,date , FDate ,TimeIN , MetalType ,VoucherID ) " & _
            "VALUES(@id, @testno, @clientID, @MainWeight, @SampleWeight, @date, @FDate, @TimeIN, @MetalType, @VoucherID)"

        cmd.CommandText = insertSQL
        cmd.Parameters.Add(New SqlClient.SqlParameter("@id", SqlDbType.Int, 0, ParameterDirection.Input, 0, 0, "id", DataRowVersion.Current, False, _id, "", "", ""))

        cmd.Parameters.Add(New SqlClient.SqlParameter("@testno", SqlDbType.Int, 0, ParameterDirection.Input, 0, 0, "testno", DataRowVersion.Current, False, _Testno, "", "", ""))

        cmd.Parameters.Add(New SqlClient.SqlParameter("@clientID", SqlDbType.Int, 0, ParameterDirection.Input, 0, 0, "clientID", DataRowVersion.Current, False, _ClientId, "", "", ""))
        cmd.Parameters.Add(New SqlClient.SqlParameter("@MainWeight", SqlDbType.Decimal, 0, ParameterDirection.Input, 0, 0, "MainWeight", DataRowVersion.Current, False, _MainWeight, "", "", ""))
        cmd.Parameters.Add(New SqlClient.SqlParameter("@SampleWeight", SqlDbType.Decimal, 0, ParameterDirection.Input, 0, 0, "SampleWeight", DataRowVersion.Current, False, _SampleWeight, "", "", ""))
        ' SqlDbType.Date sends only the calendar day of _eDate, with the time of day dropped.
        cmd.Parameters.Add(New SqlClient.SqlParameter("@date", SqlDbType.Date, 0, ParameterDirection.Input, 0, 0, "date", DataRowVersion.Current, False, _eDate, "", "", ""))
        cmd.Parameters.Add(New SqlClient.SqlParameter("@FDate", SqlDbType.NChar, 0, ParameterDirection.Input, 0, 0, "FDate", DataRowVersion.Current, False, _FDate, "", "", ""))
        cmd.Parameters.Add(New SqlClient.SqlParameter("@TimeIN", SqlDbType.Time, 0, ParameterDirection.Input, 0, 0, "TimeIN", DataRowVersion.Current, False, _TimeIN, "", "", ""))

        cmd.Parameters.Add(New SqlClient.SqlParameter("@MetalType", SqlDbType.Int, 0, ParameterDirection.Input, 0, 0, "MetalType", DataRowVersion.Current, False, _MetalType, "", "", ""))
        cmd.Parameters.Add(New SqlClient.SqlParameter("@VoucherID", SqlDbType.Int, 0, ParameterDirection.Input, 0, 0, "VoucherID", DataRowVersion.Current, False, _voucherID, "", "", ""))


        AddTestGold = cmd.ExecuteNonQuery
        conn.Close()

    End Function
    ''' <summary>
    ''' Returns the next test number: the highest testno in Gold_tests plus 1, or 1 for an empty
    ''' table. With testno 1 to 7 stored, it returns 8.
    ''' </summary>
    Public Shared Function LastTestNoforTestInvoice() As Integer
        Dim activeprfle As String
        Dim str As Integer
        Dim cmd As New SqlClient.SqlCommand
        Dim conn As New SqlClient.SqlConnection
        conn.ConnectionString = ActiveDBConnection()

        conn.Close()
        While (conn.State = ConnectionState.Closed)
            Try
                conn.Open()
            Catch ex As Exception
                Throw

            End Try
        End While

        cmd.Connection = conn
        cmd.CommandType = CommandType.Text
        activeprfle = Application.StartupPath

        ' Descending order puts the highest value first, so the single Read below takes the
        ' maximum without reading the rest.
        cmd.CommandText = "select testno from Gold_tests order by testno desc;"
        Dim myreader As SqlClient.SqlDataReader
        myreader = cmd.ExecuteReader
        str = 0
        If (myreader.HasRows()) Then
            myreader.Read()
            str = (myreader.Item("testno") + 1)
        Else
            str = 1
        End If
        conn.Close()

        Return str
    End Function
    ''' <summary>
    ''' Returns the next Gold_tests id in the same way: the highest id plus 1, or 1 when the table
    ''' is empty.
    ''' </summary>
    Public Shared Function LastIDforTestInvoice() As Integer
        Dim activeprfle As String
        Dim str As Integer
        Dim cmd As New SqlClient.SqlCommand
        Dim conn As New SqlClient.SqlConnection
        conn.ConnectionString = ActiveDBConnection()

        conn.Close()
        While (conn.State = ConnectionState.Closed)
            Try
                conn.Open()
            Catch ex As Exception
                Throw

            End Try
        End While

        cmd.Connection = conn
        cmd.CommandType = CommandType.Text

        activeprfle = Application.StartupPath

        cmd.CommandText = "select id from Gold_tests order by id desc;"
        Dim myreader As SqlClient.SqlDataReader
        myreader = cmd.ExecuteReader
        str = 0
        If (myreader.HasRows()) Then
            myreader.Read()
            str = (myreader.Item("id") + 1)
        Else
            str = 1
        End If
        conn.Close()

        Return str
    End Function
    ''' <summary>
    ''' Adds an empty line to an invoice: item 0, quantity, price and total 0, store 1 and an empty
    ''' description, at the given sort position. The return is True when the row was inserted.
    ''' </summary>
    Public Shared Function AddAInvoiceRow(ByVal VoucherID As Integer, ByVal Sortno As Integer) As Boolean
        ' The next id is fetched on its own connection before this method opens one, so the row
        ' gets the highest invoice_details id plus 1.
        Dim _id As Integer = LastIDforInvoiceDetails()
        Dim cmd As New SqlClient.SqlCommand
        Dim conn As New SqlClient.SqlConnection
        conn.ConnectionString = ActiveDBConnection()

        conn.Close()

        While (conn.State = ConnectionState.Closed)
            Try
                conn.Open()
            Catch ex As Exception
                Throw

            End Try
        End While

        cmd.Connection = conn
        cmd.CommandType = CommandType.Text
        ' All three numbers are Integers written into the SQL text; the trailing '' gives
        ' itemDescrption an empty string, not NULL.
        cmd.CommandText = "insert into invoice_details(id, invoiceID, sortno, itemID, qty, price, StoreID, Total, itemDescrption) " & _
        "values(" & _id.ToString() & ", " & VoucherID.ToString() & ", " & Sortno.ToString() & ", 0, 0, 0, 1, 0, '' )"
        AddAInvoiceRow = False
        AddAInvoiceRow = cmd.ExecuteNonQuery
        conn.Close()
        Return AddAInvoiceRow
    End Function
    ''' <summary>
    ''' Returns the highest invoice_details id plus 1, or 1 when the table is empty. AddAInvoiceRow
    ''' uses it for every new line.
    ''' </summary>
    Public Shared Function LastIDforInvoiceDetails() As Integer
        Dim activeprfle As String
        Dim str As Integer
        Dim cmd As New SqlClient.SqlCommand
        Dim conn As New SqlClient.SqlConnection
        conn.ConnectionString = ActiveDBConnection()

        conn.Close()
        While (conn.State = ConnectionState.Closed)
            Try
                conn.Open()
            Catch ex As Exception
                Throw

            End Try
        End While

        cmd.Connection = conn
        cmd.CommandType = CommandType.Text

        activeprfle = Application.StartupPath

        cmd.CommandText = "select id from invoice_details order by id desc;"
        Dim myreader As SqlClient.SqlDataReader
        myreader = cmd.ExecuteReader
        str = 0
        If (myreader.HasRows()) Then
            myreader.Read()
            str = (myreader.Item("id") + 1)
        Else
            str = 1
        End If
        conn.Close()

        Return str
    End Function
    ''' <summary>
    ''' Returns the highest Invoice_header id plus 1, or 1 when there are no invoices.
    ''' </summary>
    Public Shared Function LastIDforSalesInvoice() As Integer
        Dim activeprfle As String
        Dim str As Integer
        Dim cmd As New SqlClient.SqlCommand
        Dim conn As New SqlClient.SqlConnection
        conn.ConnectionString = ActiveDBConnection()

        conn.Close()
        While (conn.State = ConnectionState.Closed)
            Try
                conn.Open()
            Catch ex As Exception
                Throw

            End Try
        End While

        cmd.Connection = conn
        cmd.CommandType = CommandType.Text

        activeprfle = Application.StartupPath

        cmd.CommandText = "select id from Invoice_header order by id desc;"
        Dim myreader As SqlClient.SqlDataReader
        myreader = cmd.ExecuteReader
        str = 0
        If (myreader.HasRows()) Then
            myreader.Read()
            str = (myreader.Item("id") + 1)
        Else
            str = 1
        End If
        conn.Close()

        Return str
    End Function
    ''' <summary>
    ''' Returns the highest voucherid in voucher_hdr plus 1, or 1 when there are no vouchers.
    ''' </summary>
    Public Shared Function LastIDforJournalEntry() As Integer
        Dim activeprfle As String
        Dim str As Integer
        Dim cmd As New SqlClient.SqlCommand
        Dim conn As New SqlClient.SqlConnection
        conn.ConnectionString = ActiveDBConnection()

        conn.Close()
        While (conn.State = ConnectionState.Closed)
            Try
                conn.Open()
            Catch ex As Exception
                Throw

            End Try
        End While

        cmd.Connection = conn
        cmd.CommandType = CommandType.Text

        activeprfle = Application.StartupPath

        cmd.CommandText = "select voucherid from voucher_hdr order by voucherid desc;"
        Dim myreader As SqlClient.SqlDataReader
        myreader = cmd.ExecuteReader
        str = 0
        If (myreader.HasRows()) Then
            myreader.Read()
            str = (myreader.Item("voucherid") + 1)
        Else
            str = 1
        End If
        conn.Close()

        Return str
    End Function
    '###############Items Functions#####################
    Public Shared Function UpdateItemsbyID(ByVal p_id As Integer, ByVal imagedID As Integer, ByVal userid As String, ByVal p_name As String, ByVal p_model As String, ByVal brand As String, ByVal barcode1 As String, ByVal partno As String, ByVal Pimage As Image, ByVal country As String, ByVal tra As String, ByVal color As String) As Boolean
        Dim cmd As New SqlClient.SqlCommand
        Dim conn As New SqlClient.SqlConnection
        conn.ConnectionString = ActiveDBConnection()
        conn.Close()
        While (conn.State = ConnectionState.Closed)
            Try
                conn.Open()
            Catch ex As Exception
                Throw

            End Try
        End While

        cmd.Connection = conn
        cmd.CommandType = CommandType.Text
        Dim ImcConverter As ImageConverter = New ImageConverter()
        ' No picture (a service, or a removed photo) is stored as NULL: Mono's ImageConverter turns
        ' Nothing into the text "(none)", which is no Byte().
        Dim imageInByteArray As Object = If(Pimage Is Nothing, DBNull.Value, ImcConverter.ConvertTo(Pimage, GetType(Byte())))

        cmd.Parameters.Add(New SqlClient.SqlParameter("@id", SqlDbType.Int, 0, ParameterDirection.Input, 0, 0, "id", DataRowVersion.Current, False, p_id, "", "", ""))
        cmd.Parameters.Add(New SqlClient.SqlParameter("@imageid", SqlDbType.Int, 0, ParameterDirection.Input, 0, 0, "imageid", DataRowVersion.Current, False, imagedID, "", "", ""))
        cmd.Parameters.Add(New SqlClient.SqlParameter("@name", SqlDbType.NVarChar, 0, ParameterDirection.Input, 0, 0, "name", DataRowVersion.Current, False, p_name, "", "", ""))
        cmd.Parameters.Add(New SqlClient.SqlParameter("@model", SqlDbType.NVarChar, 0, ParameterDirection.Input, 0, 0, "model", DataRowVersion.Current, False, p_model, "", "", ""))
        cmd.Parameters.Add(New SqlClient.SqlParameter("@image", SqlDbType.Image, 0, ParameterDirection.Input, 0, 0, "image", DataRowVersion.Current, False, imageInByteArray, "", "", ""))
        cmd.Parameters.Add(New SqlClient.SqlParameter("@barcode1", SqlDbType.NVarChar, 0, ParameterDirection.Input, 0, 0, "barcode1", DataRowVersion.Current, False, barcode1, "", "", ""))
        cmd.Parameters.Add(New SqlClient.SqlParameter("@partno", SqlDbType.NVarChar, 0, ParameterDirection.Input, 0, 0, "partno", DataRowVersion.Current, False, partno, "", "", ""))
        cmd.Parameters.Add(New SqlClient.SqlParameter("@country", SqlDbType.NVarChar, 0, ParameterDirection.Input, 0, 0, "country", DataRowVersion.Current, False, country, "", "", ""))
        cmd.Parameters.Add(New SqlClient.SqlParameter("@brand", SqlDbType.NVarChar, 0, ParameterDirection.Input, 0, 0, "brand", DataRowVersion.Current, False, brand, "", "", ""))
        cmd.Parameters.Add(New SqlClient.SqlParameter("@tra", SqlDbType.NVarChar, 0, ParameterDirection.Input, 0, 0, "TRAno", DataRowVersion.Current, False, tra, "", "", ""))
        cmd.Parameters.Add(New SqlClient.SqlParameter("@color", SqlDbType.NVarChar, 0, ParameterDirection.Input, 0, 0, "color", DataRowVersion.Current, False, color, "", "", ""))




        ' Updates one item by id. The return is True when the item exists. The image is replaced
        ' every time, so passing Nothing for Pimage clears a stored picture to NULL. userid is not
        ' written.
        cmd.CommandText = "UPDATE items  SET name=@name" & _
        " , model=@model" & _
        " , image=@image," & _
        " imageid= @imageid," & _
        " barcode1= @barcode1," & _
        " partno = @partno," & _
        " country= @country," & _
        " brand=@brand," & _
        " TRAno=@tra," & _
        " color= @color" & _
        "  where (id= @id);"
        UpdateItemsbyID = cmd.ExecuteNonQuery
        conn.Close()

    End Function
    ''' <summary>
    ''' Inserts a new item under the caller's id, usually from LastIDforItems, with the same NULL
    ''' rule for a missing picture as UpdateItemsbyID. The return is True when the row was inserted.
    ''' </summary>
    Public Shared Function SaveNewItems(ByVal p_id As Integer, ByVal userid As String, ByVal p_name As String, ByVal p_model As String, ByVal brand As String, ByVal barcode1 As String, ByVal partno As String, ByVal Pimage As Image, ByVal country As String, ByVal tra As String, ByVal color As String) As Boolean
        Dim cmd As New SqlClient.SqlCommand
        Dim conn As New SqlClient.SqlConnection
        conn.ConnectionString = ActiveDBConnection()
        conn.Close()
        While (conn.State = ConnectionState.Closed)
            Try
                conn.Open()
            Catch ex As Exception
                Throw

            End Try
        End While

        cmd.Connection = conn
        cmd.CommandType = CommandType.Text
        Dim ImcConverter As ImageConverter = New ImageConverter()
        ' No picture (a service, or a removed photo) is stored as NULL: Mono's ImageConverter turns
        ' Nothing into the text "(none)", which is no Byte().
        Dim imageInByteArray As Object = If(Pimage Is Nothing, DBNull.Value, ImcConverter.ConvertTo(Pimage, GetType(Byte())))

        cmd.Parameters.Add(New SqlClient.SqlParameter("@id", SqlDbType.Int, 0, ParameterDirection.Input, 0, 0, "id", DataRowVersion.Current, False, p_id, "", "", ""))
        cmd.Parameters.Add(New SqlClient.SqlParameter("@name", SqlDbType.NVarChar, 0, ParameterDirection.Input, 0, 0, "name", DataRowVersion.Current, False, p_name, "", "", ""))
        cmd.Parameters.Add(New SqlClient.SqlParameter("@model", SqlDbType.NVarChar, 0, ParameterDirection.Input, 0, 0, "model", DataRowVersion.Current, False, p_model, "", "", ""))
        cmd.Parameters.Add(New SqlClient.SqlParameter("@barcode1", SqlDbType.NVarChar, 0, ParameterDirection.Input, 0, 0, "barcode1", DataRowVersion.Current, False, barcode1, "", "", ""))
        cmd.Parameters.Add(New SqlClient.SqlParameter("@partno", SqlDbType.NVarChar, 0, ParameterDirection.Input, 0, 0, "partno", DataRowVersion.Current, False, partno, "", "", ""))
        cmd.Parameters.Add(New SqlClient.SqlParameter("@country", SqlDbType.NVarChar, 0, ParameterDirection.Input, 0, 0, "country", DataRowVersion.Current, False, country, "", "", ""))
        cmd.Parameters.Add(New SqlClient.SqlParameter("@brand", SqlDbType.NVarChar, 0, ParameterDirection.Input, 0, 0, "brand", DataRowVersion.Current, False, brand, "", "", ""))
        cmd.Parameters.Add(New SqlClient.SqlParameter("@tra", SqlDbType.NVarChar, 0, ParameterDirection.Input, 0, 0, "TRAno", DataRowVersion.Current, False, tra, "", "", ""))
        cmd.Parameters.Add(New SqlClient.SqlParameter("@color", SqlDbType.NVarChar, 0, ParameterDirection.Input, 0, 0, "color", DataRowVersion.Current, False, color, "", "", ""))
        cmd.Parameters.Add(New SqlClient.SqlParameter("@image", SqlDbType.Image, 0, ParameterDirection.Input, 0, 0, "image", DataRowVersion.Current, False, imageInByteArray, "", "", ""))

        ' imageid is not in this INSERT, so a new row gets whatever the table supplies for it
        ' until UpdateItemsbyID sets it.
        cmd.CommandText = "INSERT INTO items (id, name, model, image, barcode1, partno, country, brand, TRAno, color) VALUES (@id, @name, @model, @image, @barcode1, @partno, @country, @brand,  @tra, @color);"
        SaveNewItems = cmd.ExecuteNonQuery
        conn.Close()

    End Function
    ''' <summary>
    ''' Deletes every images row with this albumid. An album is simply the set of rows sharing the
    ''' number. The return is False when the album had no rows.
    ''' </summary>
    Public Shared Function DeleteAnAlbum(ByVal Album__AlbumID As Integer) As Boolean
        Dim cmd As New SqlClient.SqlCommand
        Dim conn As New SqlClient.SqlConnection
        conn.ConnectionString = ActiveDBConnection()
        conn.Close()
        While (conn.State = ConnectionState.Closed)
            Try
                conn.Open()
            Catch ex As Exception
                Throw

            End Try
        End While

        cmd.Connection = conn
        cmd.CommandType = CommandType.Text

        cmd.CommandText = "DELETE FROM [images] WHERE albumid = " & Album__AlbumID.ToString() & ";"
        DeleteAnAlbum = cmd.ExecuteNonQuery
        conn.Close()

    End Function
    ''' <summary>
    ''' Stores one picture of an album. The full image goes to originalImage, and a second copy made
    ''' by Class_images.ResizeImageByPixel with 100 goes to image. The caller supplies the row id,
    ''' the album number and the sort position. The return is True when the row was inserted.
    ''' </summary>
    Public Shared Function SaveNewAlbum(ByVal Album_id As Integer, ByVal Album_Desc As String, ByVal Album__AlbumID As Integer, ByVal Album_image As Image, ByVal Album_SortNo As Integer) As Boolean
        Dim cmd As New SqlClient.SqlCommand
        Dim conn As New SqlClient.SqlConnection
        conn.ConnectionString = ActiveDBConnection()
        conn.Close()
        While (conn.State = ConnectionState.Closed)
            Try
                conn.Open()
            Catch ex As Exception
                Throw

            End Try
        End While

        cmd.Connection = conn
        cmd.CommandType = CommandType.Text
        Dim ImcConverter As ImageConverter = New ImageConverter()
        Dim imageInByteArray As Byte() = ImcConverter.ConvertTo(Album_image, GetType(Byte()))
        ' The original bytes are taken before this call, so originalImage keeps the picture
        ' exactly as passed in.
        Dim _resizedImage As Image = Class_images.ResizeImageByPixel(Album_image, 100)

        Dim smallIMAGE As Byte() = ImcConverter.ConvertTo(_resizedImage, GetType(Byte()))

        cmd.Parameters.Add(New SqlClient.SqlParameter("@id", SqlDbType.Int, 0, ParameterDirection.Input, 0, 0, "id", DataRowVersion.Current, False, Album_id, "", "", ""))
        cmd.Parameters.Add(New SqlClient.SqlParameter("@image", SqlDbType.Image, 0, ParameterDirection.Input, 0, 0, "image", DataRowVersion.Current, False, smallIMAGE, "", "", ""))
        cmd.Parameters.Add(New SqlClient.SqlParameter("@originalImage", SqlDbType.Image, 0, ParameterDirection.Input, 0, 0, "originalImage", DataRowVersion.Current, False, imageInByteArray, "", "", ""))
        cmd.Parameters.Add(New SqlClient.SqlParameter("@description", SqlDbType.NVarChar, 0, ParameterDirection.Input, 0, 0, "description", DataRowVersion.Current, False, Album_Desc, "", "", ""))
        cmd.Parameters.Add(New SqlClient.SqlParameter("@albumID", SqlDbType.Int, 0, ParameterDirection.Input, 0, 0, "albumID", DataRowVersion.Current, False, Album__AlbumID, "", "", ""))
        cmd.Parameters.Add(New SqlClient.SqlParameter("@sortno", SqlDbType.Int, 0, ParameterDirection.Input, 0, 0, " sortno", DataRowVersion.Current, False, Album_SortNo, "", "", ""))

        cmd.CommandText = "INSERT INTO images (id, image, description, albumid, sortno, originalImage) VALUES (@id, @image, @description, @albumID, @sortno, @originalImage);"
        SaveNewAlbum = cmd.ExecuteNonQuery
        conn.Close()

    End Function
    ''' <summary>
    ''' Returns the highest items id plus 1, or 1 for an empty table, as the id that SaveNewItems
    ''' expects.
    ''' </summary>
    Public Shared Function LastIDforItems() As Integer
        Dim activeprfle As String
        Dim str As Integer
        Dim cmd As New SqlClient.SqlCommand
        Dim conn As New SqlClient.SqlConnection
        conn.ConnectionString = ActiveDBConnection()

        conn.Close()
        While (conn.State = ConnectionState.Closed)
            Try
                conn.Open()
            Catch ex As Exception
                Throw

            End Try
        End While

        cmd.Connection = conn
        cmd.CommandType = CommandType.Text

        activeprfle = Application.StartupPath

        cmd.CommandText = "select id from items order by id desc;"
        Dim myreader As SqlClient.SqlDataReader
        myreader = cmd.ExecuteReader
        str = 0
        If (myreader.HasRows()) Then
            myreader.Read()
            str = (myreader.Item("id") + 1)
        Else
            str = 1
        End If
        conn.Close()

        Return str
    End Function
    ''' <summary>
    ''' Returns the next images row id: the highest id plus 1, or 1 when there are no images.
    ''' </summary>
    Public Shared Function LastIDImagesAlbum() As Integer
        Dim activeprfle As String
        Dim str As Integer
        Dim cmd As New SqlClient.SqlCommand
        Dim conn As New SqlClient.SqlConnection
        conn.ConnectionString = ActiveDBConnection()

        conn.Close()
        While (conn.State = ConnectionState.Closed)
            Try
                conn.Open()
            Catch ex As Exception
                Throw

            End Try
        End While

        cmd.Connection = conn
        cmd.CommandType = CommandType.Text

        activeprfle = Application.StartupPath

        cmd.CommandText = "select * from images order by id desc;"
        Dim myreader As SqlClient.SqlDataReader
        myreader = cmd.ExecuteReader
        str = 0
        If (myreader.HasRows()) Then
            myreader.Read()
            str = (myreader.Item("id") + 1)
        Else
            str = 1
        End If
        conn.Close()

        Return str
    End Function
    ''' <summary>
    ''' Returns the next album number: the highest albumid plus 1, or 1 when there are no images.
    ''' With albumid values 1, 1 and 2 stored, it returns 3.
    ''' </summary>
    Public Shared Function LastIDforImagesAlbum() As Integer
        Dim activeprfle As String
        Dim str As Integer
        Dim cmd As New SqlClient.SqlCommand
        Dim conn As New SqlClient.SqlConnection
        conn.ConnectionString = ActiveDBConnection()

        conn.Close()
        While (conn.State = ConnectionState.Closed)
            Try
                conn.Open()
            Catch ex As Exception
                Throw

            End Try
        End While

        cmd.Connection = conn
        cmd.CommandType = CommandType.Text

        activeprfle = Application.StartupPath

        ' An album without images has no row, so a number freed by DeleteAnAlbum can come back
        ' here if it was the highest one.
        cmd.CommandText = "select * from images order by albumid desc;"
        Dim myreader As SqlClient.SqlDataReader
        myreader = cmd.ExecuteReader
        str = 0
        If (myreader.HasRows()) Then
            myreader.Read()
            str = (myreader.Item("albumid") + 1)
        Else
            str = 1
        End If
        conn.Close()

        Return str
    End Function
    ''' <summary>
    ''' Deletes the account row with this id. The return is True when a row was removed. Voucher
    ''' lines that mention the account are not touched; AccountHasVoucher tells whether any exist.
    ''' </summary>
    Public Shared Function DeleteAccountByID(ByVal id As Integer) As Boolean
        Dim cmd As New SqlClient.SqlCommand
        Dim conn As New SqlClient.SqlConnection
        conn.ConnectionString = ActiveDBConnection()
        conn.Close()
        While (conn.State = ConnectionState.Closed)
            Try
                conn.Open()
            Catch ex As Exception
                Throw

            End Try
        End While


        cmd.Connection = conn
        cmd.CommandType = CommandType.Text
        ' T-SQL allows DELETE without FROM, so "delete accounts where" removes rows from the
        ' accounts table.
        cmd.CommandText = "delete accounts where id = " & id.ToString()
        DeleteAccountByID = False
        DeleteAccountByID = cmd.ExecuteNonQuery
        conn.Close()
        Return DeleteAccountByID

    End Function
    ''' <summary>
    ''' Returns True when any voucher_dtls row carries this accountID. It only tests HasRows and
    ''' reads no values.
    ''' </summary>
    Public Shared Function AccountHasVoucher(ByVal id As Integer) As Boolean
        Dim activeprfle As String
        Dim str As Boolean
        Dim cmd As New SqlClient.SqlCommand
        Dim conn As New SqlClient.SqlConnection
        conn.ConnectionString = ActiveDBConnection()

        conn.Close()
        While (conn.State = ConnectionState.Closed)
            Try
                conn.Open()
            Catch ex As Exception
                Throw

            End Try
        End While

        cmd.Connection = conn
        cmd.CommandType = CommandType.Text

        activeprfle = Application.StartupPath

        cmd.CommandText = "select * from voucher_dtls where(accountID = " & id.ToString() & ");"
        Dim myreader As SqlClient.SqlDataReader
        myreader = cmd.ExecuteReader
        str = False
        If (myreader.HasRows()) Then
            str = True
        Else

        End If
        conn.Close()

        Return str
    End Function
    Public Shared Sub FarsiKeyboard()
    End Sub
    ''' <summary>
    ''' Renames the account with this id through a parameter, with Nothing stored as an empty
    ''' string. The return is True when the account exists.
    ''' </summary>
    Public Shared Function SaveAccountName(ByVal id As Integer, ByVal accname As String) As Boolean

        Dim cmd As New SqlClient.SqlCommand
        Dim conn As New SqlClient.SqlConnection
        conn.ConnectionString = ActiveDBConnection()
        conn.Close()
        While (conn.State = ConnectionState.Closed)
            Try
                conn.Open()
            Catch ex As Exception
                Throw

            End Try
        End While

        cmd.Connection = conn
        cmd.CommandType = CommandType.Text
        cmd.CommandText = "update accounts set accname = @accname  where(id = " & id.ToString() & ");"
        cmd.Parameters.AddWithValue("@accname", If(accname, ""))
        SaveAccountName = False
        SaveAccountName = cmd.ExecuteNonQuery
        conn.Close()
        Return SaveAccountName

    End Function
    ''' <summary>
    ''' Runs the same UPDATE as SaveAccountName and returns the same result; the two are
    ''' interchangeable.
    ''' </summary>
    Public Shared Function UpdateAccounts(ByVal id As Integer, ByVal accname As String) As Boolean
        Dim cmd As New SqlClient.SqlCommand
        Dim conn As New SqlClient.SqlConnection
        conn.ConnectionString = ActiveDBConnection()
        conn.Close()
        While (conn.State = ConnectionState.Closed)
            Try
                conn.Open()
            Catch ex As Exception
                Throw

            End Try
        End While

        cmd.Connection = conn
        cmd.CommandType = CommandType.Text
        cmd.CommandText = "update accounts set accname = @accname  where (id = " & id.ToString() & " )"
        cmd.Parameters.AddWithValue("@accname", If(accname, ""))
        UpdateAccounts = False
        UpdateAccounts = cmd.ExecuteNonQuery
        conn.Close()
        Return UpdateAccounts

    End Function
    ''' <summary>
    ''' Inserts an account with its name as a parameter and the parent, level, type and TypeDetails
    ''' as integers in the text. The return is True when the row was inserted. The id usually comes
    ''' from LastIDforAccounts or LastIDforAccounts_modern. Description is not stored.
    ''' </summary>
    Public Shared Function AddAccounts(ByVal id As Integer, ByVal accname As String, ByVal parentID As Integer, _
                                       ByVal AccLevel As Integer, ByVal Acctype As Integer, ByVal Description As String, ByVal _TypeDetails As Integer) As Boolean
        Dim cmd As New SqlClient.SqlCommand
        Dim conn As New SqlClient.SqlConnection
        conn.ConnectionString = ActiveDBConnection()
        conn.Close()
        While (conn.State = ConnectionState.Closed)
            Try
                conn.Open()
            Catch ex As Exception
                Throw

            End Try
        End While

        cmd.Connection = conn
        cmd.CommandType = CommandType.Text
        ' parentID, AccLevel, Acctype and _TypeDetails are Integers, so the text holds only digits
        ' and minus signs, for example values( 1010,@accname,1,2,0,0).
        cmd.CommandText = "insert into accounts(id,accname,parent,acclevel,accType, TypeDetails) values( " & _
            id.ToString() & ",@accname," & parentID.ToString() & "," & AccLevel.ToString() & "," & Acctype.ToString() & "," & _TypeDetails.ToString() & ")"
        cmd.Parameters.AddWithValue("@accname", If(accname, ""))
        AddAccounts = False
        AddAccounts = cmd.ExecuteNonQuery
        conn.Close()
        Return AddAccounts

    End Function
    ''' <summary>
    ''' Returns the id of an account with this trimmed name, or -1 when none has it. If several
    ''' accounts share the name, the first one the server returns wins.
    ''' </summary>
    Public Shared Function NameToIDAccounts(ByVal AccountName As String) As Integer
        Dim activeprfle As String
        Dim str As Integer
        Dim cmd As New SqlClient.SqlCommand
        Dim conn As New SqlClient.SqlConnection
        conn.ConnectionString = ActiveDBConnection()

        conn.Close()
        While (conn.State = ConnectionState.Closed)
            Try
                conn.Open()
            Catch ex As Exception
                Throw

            End Try
        End While

        cmd.Connection = conn
        cmd.CommandType = CommandType.Text

        activeprfle = Application.StartupPath

        cmd.CommandText = "select id from accounts where(accname = @accname);"
        cmd.Parameters.AddWithValue("@accname", AccountName.Trim())
        Dim myreader As SqlClient.SqlDataReader
        myreader = cmd.ExecuteReader
        str = 0
        If (myreader.HasRows()) Then
            myreader.Read()
            ' The Object from the reader is converted to Integer late-bound on assignment.
            str = myreader.Item("id")
        Else
            str = -1
        End If
        conn.Close()

        Return str
    End Function
    ''' <summary>
    ''' Returns the TaxAmount of the invoice header, or 0 for an unknown invoice or a NULL amount.
    ''' </summary>
    Public Shared Function invID2TaxAmount(ByVal id As Integer) As Decimal
        Dim activeprfle As String
        Dim str As Decimal
        Dim cmd As New SqlClient.SqlCommand
        Dim conn As New SqlClient.SqlConnection
        conn.ConnectionString = ActiveDBConnection()

        conn.Close()
        While (conn.State = ConnectionState.Closed)
            Try
                conn.Open()
            Catch ex As Exception
                Throw

            End Try
        End While

        cmd.Connection = conn
        cmd.CommandType = CommandType.Text

        activeprfle = Application.StartupPath

        cmd.CommandText = "select * from Invoice_header where(id = " & id.ToString() & ");"
        Dim myreader As SqlClient.SqlDataReader
        myreader = cmd.ExecuteReader
        str = 0
        If (myreader.HasRows()) Then
            myreader.Read()
            str = IIf(IsDBNull(myreader.Item("TaxAmount")), 0, myreader.Item("TaxAmount"))
        Else

        End If
        conn.Close()

        Return str
    End Function
    ''' <summary>
    ''' Returns the DiscountAmount of the invoice header, or 0 for an unknown invoice or a NULL
    ''' amount.
    ''' </summary>
    Public Shared Function invID2DiscountAmount(ByVal id As Integer) As Decimal
        Dim activeprfle As String
        Dim str As Decimal
        Dim cmd As New SqlClient.SqlCommand
        Dim conn As New SqlClient.SqlConnection
        conn.ConnectionString = ActiveDBConnection()

        conn.Close()
        While (conn.State = ConnectionState.Closed)
            Try
                conn.Open()
            Catch ex As Exception
                Throw

            End Try
        End While

        cmd.Connection = conn
        cmd.CommandType = CommandType.Text

        activeprfle = Application.StartupPath

        cmd.CommandText = "select * from Invoice_header where(id = " & id.ToString() & ");"
        Dim myreader As SqlClient.SqlDataReader
        myreader = cmd.ExecuteReader
        str = 0
        If (myreader.HasRows()) Then
            myreader.Read()
            str = IIf(IsDBNull(myreader.Item("DiscountAmount")), 0, myreader.Item("DiscountAmount"))
        Else

        End If
        conn.Close()

        Return str
    End Function
    ''' <summary>
    ''' Returns True when an Invoice_header row with this id exists, and False otherwise.
    ''' </summary>
    Public Shared Function invID2Exits(ByVal id As Integer) As Boolean
        Dim activeprfle As String
        Dim str As Boolean
        Dim cmd As New SqlClient.SqlCommand
        Dim conn As New SqlClient.SqlConnection
        conn.ConnectionString = ActiveDBConnection()

        conn.Close()
        While (conn.State = ConnectionState.Closed)
            Try
                conn.Open()
            Catch ex As Exception
                Throw

            End Try
        End While

        cmd.Connection = conn
        cmd.CommandType = CommandType.Text

        activeprfle = Application.StartupPath

        cmd.CommandText = "select * from Invoice_header where(id = " & id.ToString() & ");"
        Dim myreader As SqlClient.SqlDataReader
        myreader = cmd.ExecuteReader
        str = False
        If (myreader.HasRows()) Then
            myreader.Read()
            str = True
        Else
            str = False
        End If
        conn.Close()

        Return str
    End Function
    ''' <summary>
    ''' Returns the description column of the invoice header, or an empty string for an unknown
    ''' invoice or a NULL value.
    ''' </summary>
    Public Shared Function invID2comments(ByVal id As Integer) As String
        Dim activeprfle As String
        Dim str As String
        Dim cmd As New SqlClient.SqlCommand
        Dim conn As New SqlClient.SqlConnection
        conn.ConnectionString = ActiveDBConnection()

        conn.Close()
        While (conn.State = ConnectionState.Closed)
            Try
                conn.Open()
            Catch ex As Exception
                Throw

            End Try
        End While

        cmd.Connection = conn
        cmd.CommandType = CommandType.Text

        activeprfle = Application.StartupPath

        cmd.CommandText = "select * from Invoice_header where(id = " & id.ToString() & ");"
        Dim myreader As SqlClient.SqlDataReader
        myreader = cmd.ExecuteReader
        str = ""
        If (myreader.HasRows()) Then
            myreader.Read()
            str = IIf(IsDBNull(myreader.Item("description")), "", myreader.Item("description"))
        Else

        End If
        conn.Close()

        Return str
    End Function
    ''' <summary>
    ''' Returns the clientID of the invoice header, or 0 when the invoice is unknown or the client
    ''' is NULL. The number can feed the ClientAccountID2* lookups at the top of the class.
    ''' </summary>
    Public Shared Function invID2buyID(ByVal id As Integer) As Integer
        Dim activeprfle As String
        Dim str As Integer
        Dim cmd As New SqlClient.SqlCommand
        Dim conn As New SqlClient.SqlConnection
        conn.ConnectionString = ActiveDBConnection()

        conn.Close()
        While (conn.State = ConnectionState.Closed)
            Try
                conn.Open()
            Catch ex As Exception
                Throw

            End Try
        End While

        cmd.Connection = conn
        cmd.CommandType = CommandType.Text

        activeprfle = Application.StartupPath

        cmd.CommandText = "select * from Invoice_header where(id = " & id.ToString() & ");"
        Dim myreader As SqlClient.SqlDataReader
        myreader = cmd.ExecuteReader
        str = 0
        If (myreader.HasRows()) Then
            myreader.Read()
            str = IIf(IsDBNull(myreader.Item("clientID")), 0, myreader.Item("clientID"))
        Else

        End If
        conn.Close()

        Return str
    End Function
    ''' <summary>
    ''' Returns the refno of the invoice header. A NULL refno gives an empty string.
    ''' </summary>
    Public Shared Function invID2refno(ByVal id As Integer) As String
        Dim activeprfle As String
        Dim str As String
        Dim cmd As New SqlClient.SqlCommand
        Dim conn As New SqlClient.SqlConnection
        conn.ConnectionString = ActiveDBConnection()

        conn.Close()
        While (conn.State = ConnectionState.Closed)
            Try
                conn.Open()
            Catch ex As Exception
                Throw

            End Try
        End While

        cmd.Connection = conn
        cmd.CommandType = CommandType.Text

        activeprfle = Application.StartupPath

        cmd.CommandText = "select * from Invoice_header where(id = " & id.ToString() & ");"
        Dim myreader As SqlClient.SqlDataReader
        myreader = cmd.ExecuteReader
        ' An unknown invoice leaves str as Nothing, so here, unlike a NULL refno, the caller
        ' receives Nothing rather than an empty string.
        str = Nothing
        If (myreader.HasRows()) Then
            myreader.Read()
            str = IIf(IsDBNull(myreader.Item("refno")), "", myreader.Item("refno"))
        Else

        End If
        conn.Close()

        Return str
    End Function
    ''' <summary>
    ''' Returns the invno of the invoice header: an empty string for a NULL value, and Nothing when
    ''' the invoice does not exist.
    ''' </summary>
    Public Shared Function invID2invno(ByVal id As Integer) As String
        Dim activeprfle As String
        Dim str As String
        Dim cmd As New SqlClient.SqlCommand
        Dim conn As New SqlClient.SqlConnection
        conn.ConnectionString = ActiveDBConnection()

        conn.Close()
        While (conn.State = ConnectionState.Closed)
            Try
                conn.Open()
            Catch ex As Exception
                Throw

            End Try
        End While

        cmd.Connection = conn
        cmd.CommandType = CommandType.Text

        activeprfle = Application.StartupPath

        cmd.CommandText = "select * from Invoice_header where(id = " & id.ToString() & ");"
        Dim myreader As SqlClient.SqlDataReader
        myreader = cmd.ExecuteReader
        str = Nothing
        If (myreader.HasRows()) Then
            myreader.Read()
            str = IIf(IsDBNull(myreader.Item("invno")), "", myreader.Item("invno"))
        Else

        End If
        conn.Close()

        Return str
    End Function
    ''' <summary>
    ''' Returns the date of the invoice header, with two different fallbacks for a missing invoice
    ''' and a NULL date.
    ''' </summary>
    Public Shared Function invID2date(ByVal id As Integer) As Date
        Dim activeprfle As String
        Dim str As Date
        Dim cmd As New SqlClient.SqlCommand
        Dim conn As New SqlClient.SqlConnection
        conn.ConnectionString = ActiveDBConnection()

        conn.Close()
        While (conn.State = ConnectionState.Closed)
            Try
                conn.Open()
            Catch ex As Exception
                Throw

            End Try
        End While

        cmd.Connection = conn
        cmd.CommandType = CommandType.Text

        activeprfle = Application.StartupPath

        cmd.CommandText = "select * from Invoice_header where(id = " & id.ToString() & ");"
        Dim myreader As SqlClient.SqlDataReader
        myreader = cmd.ExecuteReader
        ' Nothing for a Date is its default value, so an unknown invoice returns Date.MinValue.
        str = Nothing
        If (myreader.HasRows()) Then
            myreader.Read()
            ' A NULL date falls back to Now, the current date and time, so it is not
            ' distinguishable from a real date.
            str = IIf(IsDBNull(myreader.Item("date")), Now, myreader.Item("date"))
        Else

        End If
        conn.Close()

        Return str
    End Function
    ''' <summary>
    ''' Returns the name of the account with this id, or an empty string when no account has it.
    ''' </summary>
    Public Shared Function IDtoaccName(ByVal id As Integer) As String
        Dim activeprfle As String
        Dim str As String
        Dim cmd As New SqlClient.SqlCommand
        Dim conn As New SqlClient.SqlConnection
        conn.ConnectionString = ActiveDBConnection()

        conn.Close()
        While (conn.State = ConnectionState.Closed)
            Try
                conn.Open()
            Catch ex As Exception
                Throw

            End Try
        End While

        cmd.Connection = conn
        cmd.CommandType = CommandType.Text

        activeprfle = Application.StartupPath

        cmd.CommandText = "select accname from accounts where(id = " & id.ToString() & ");"
        Dim myreader As SqlClient.SqlDataReader
        myreader = cmd.ExecuteReader
        str = ""
        If (myreader.HasRows()) Then
            myreader.Read()
            str = myreader.Item("accname")
        Else

        End If
        conn.Close()

        Return str
    End Function
    ''' <summary>
    ''' Returns the acclevel of the account, or -1 when no account has this id.
    ''' </summary>
    Public Shared Function IDtoacclevel(ByVal id As Integer) As Integer
        Dim activeprfle As String
        Dim str As Integer
        Dim cmd As New SqlClient.SqlCommand
        Dim conn As New SqlClient.SqlConnection
        conn.ConnectionString = ActiveDBConnection()

        conn.Close()
        While (conn.State = ConnectionState.Closed)
            Try
                conn.Open()
            Catch ex As Exception
                Throw

            End Try
        End While

        cmd.Connection = conn
        cmd.CommandType = CommandType.Text

        activeprfle = Application.StartupPath

        cmd.CommandText = "select acclevel from accounts where(id = " & id.ToString() & ");"
        Dim myreader As SqlClient.SqlDataReader
        myreader = cmd.ExecuteReader
        str = 0
        If (myreader.HasRows()) Then
            myreader.Read()
            str = myreader.Item("acclevel")
        Else
            str = -1
        End If
        conn.Close()

        Return str
    End Function
    ''' <summary>
    ''' Returns the parent account id, or -1 when no account has this id.
    ''' </summary>
    Public Shared Function IDtoparent(ByVal id As Integer) As Integer
        Dim activeprfle As String
        Dim str As Integer
        Dim cmd As New SqlClient.SqlCommand
        Dim conn As New SqlClient.SqlConnection
        conn.ConnectionString = ActiveDBConnection()

        conn.Close()
        While (conn.State = ConnectionState.Closed)
            Try
                conn.Open()
            Catch ex As Exception
                Throw

            End Try
        End While

        cmd.Connection = conn
        cmd.CommandType = CommandType.Text

        activeprfle = Application.StartupPath

        cmd.CommandText = "select parent from accounts where(id = " & id.ToString() & ");"
        Dim myreader As SqlClient.SqlDataReader
        myreader = cmd.ExecuteReader
        str = 0
        If (myreader.HasRows()) Then
            myreader.Read()
            str = myreader.Item("parent")
        Else
            str = -1
        End If
        conn.Close()

        Return str
    End Function
    ''' <summary>
    ''' Returns the acctype of the account, or -1 when no account has this id.
    ''' </summary>
    Public Shared Function IDtoAcctype(ByVal id As Integer) As Integer
        Dim activeprfle As String
        Dim str As Integer
        Dim cmd As New SqlClient.SqlCommand
        Dim conn As New SqlClient.SqlConnection
        conn.ConnectionString = ActiveDBConnection()

        conn.Close()
        While (conn.State = ConnectionState.Closed)
            Try
                conn.Open()
            Catch ex As Exception
                Throw

            End Try
        End While

        cmd.Connection = conn
        cmd.CommandType = CommandType.Text

        activeprfle = Application.StartupPath

        cmd.CommandText = "select acctype from accounts where(id = " & id.ToString() & ");"
        Dim myreader As SqlClient.SqlDataReader
        myreader = cmd.ExecuteReader
        str = 0
        If (myreader.HasRows()) Then
            myreader.Read()
            str = myreader.Item("acctype")
        Else
            str = -1
        End If
        conn.Close()

        Return str
    End Function
    ''' <summary>
    ''' Returns the highest account id plus 1, or 1 when the table is empty, with no regard to the
    ''' parent.
    ''' </summary>
    Public Shared Function LastIDforAccounts() As Integer
        Dim activeprfle As String
        Dim str As Integer
        Dim cmd As New SqlClient.SqlCommand
        Dim conn As New SqlClient.SqlConnection
        conn.ConnectionString = ActiveDBConnection()

        conn.Close()
        While (conn.State = ConnectionState.Closed)
            Try
                conn.Open()
            Catch ex As Exception
                Throw

            End Try
        End While

        cmd.Connection = conn
        cmd.CommandType = CommandType.Text

        activeprfle = Application.StartupPath

        cmd.CommandText = "select id from accounts order by id desc;"
        Dim myreader As SqlClient.SqlDataReader
        myreader = cmd.ExecuteReader
        str = 0
        If (myreader.HasRows()) Then
            myreader.Read()
            str = (myreader.Item("id") + 1)
        Else
            str = 1
        End If
        conn.Close()

        Return str
    End Function
    ''' <summary>
    ''' Proposes the next id for a new child of ParentID, built from the parent's digits. When the
    ''' parent already has children, the highest child id is stepped by an amount that depends on
    ''' how many digits it has. When it has none, digits are appended to the parent's own id.
    ''' </summary>
    Public Shared Function LastIDforAccounts_modern(ByVal ParentID) As Integer
        Dim activeprfle As String
        Dim str As Integer
        Dim cmd As New SqlClient.SqlCommand
        Dim conn As New SqlClient.SqlConnection
        conn.ConnectionString = ActiveDBConnection()

        conn.Close()
        While (conn.State = ConnectionState.Closed)
            Try
                conn.Open()
            Catch ex As Exception
                Throw

            End Try
        End While

        cmd.Connection = conn
        cmd.CommandType = CommandType.Text

        activeprfle = Application.StartupPath

        cmd.CommandText = "select id from accounts where parent=@parent order by id desc;"
        cmd.Parameters.AddWithValue("@parent", ParentID.ToString())
        Dim myreader As SqlClient.SqlDataReader
        myreader = cmd.ExecuteReader
        str = 0
        If (myreader.HasRows()) Then
            myreader.Read()
            ' Stepping by digit count: a five-digit last child 12000 gives 12100, a three-digit
            ' 120 gives 130, a two-digit 13 gives 14, and any other length adds 1, so 1100 gives
            ' 1101.
            If (myreader.Item("id").ToString.Length = 5) Then
                str = (myreader.Item("id") + 100)
            ElseIf myreader.Item("id").ToString.Length = 2 Then
                str = (myreader.Item("id") + 1)
            ElseIf myreader.Item("id").ToString.Length = 3 Then
                str = (myreader.Item("id") + 10)
            Else
                str = (myreader.Item("id") + 1)
            End If

        Else
            ' First child: a one-digit parent 1 gives 10, a two-digit parent 12 gives 12000, a
            ' parent of three to seven digits gets one 0 appended so 120 gives 1200, and a parent
            ' of eight or more digits returns its own id unchanged.
            If ParentID.ToString.Length = 2 Then
                str = Val(ParentID.ToString() + "000")
            End If
            If ParentID.ToString.Length = 1 Then
                str = Val(ParentID.ToString() + "0")
            End If
            If ParentID.ToString.Length > 2 And ParentID.ToString.Length < 8 Then
                str = Val(ParentID.ToString() + "0")
            End If
            If ParentID.ToString.Length > 7 Then
                str = Val(ParentID.ToString())
            End If
        End If
        conn.Close()

        Return str

    End Function


    'Create DataBaase
    Public Shared Function AddTablesToBase() As Boolean
        Dim cmd As New SqlClient.SqlCommand
        Dim conn As New SqlClient.SqlConnection
        conn.ConnectionString = baseDBCoonection()
        cmd.Connection = conn
        conn.Close()
        While (conn.State = ConnectionState.Closed)
            Try
                conn.Open()
            Catch ex As Exception
                Throw

            End Try
        End While

        ' Creates the books table in the base database. active marks the book whose dbname
        ' ActiveDataBase hands to ActiveDBConnection. Any error, such as the table already
        ' existing, is shown in a message box and returns False.
        cmd.CommandText = "CREATE TABLE books (" & _
          "id int NOT NULL," & _
          "title nvarchar(150) NOT NULL," & _
          "description nvarchar(550) NULL," & _
          "active bit NOT NULL," & _
          "created date NULL," & _
          "dbname nvarchar(250) NOT NULL" & _
        ")"
        AddTablesToBase = False
        Try
            AddTablesToBase = cmd.ExecuteNonQuery
            AddTablesToBase = True
        Catch ex As Exception
            MsgBox(ex.Message)

        End Try
        conn.Close()
    End Function
    ''' <summary>
    ''' Creates a new book database on the server, then registers it in books as the only active
    ''' book, so the next ActiveDBConnection points at it. It returns False at once if CREATE
    ''' DATABASE fails. Otherwise it returns the result of the INSERT. Of the remaining arguments,
    ''' only Business is stored, as the title.
    ''' </summary>
    Public Shared Function createBook(ByVal id As Integer, ByVal DBbookName As String, ByVal Business As String, ByVal phone As String, ByVal fax As String, ByVal ecocode As String, ByVal taxcode As String, ByVal address As String, ByVal city As String) As Boolean
        Dim adress As String
        Dim cmd As New SqlClient.SqlCommand
        Dim conn As New SqlClient.SqlConnection
        conn.ConnectionString = baseServerDBConnection()

        conn.Close()
        While (conn.State = ConnectionState.Closed)
            Try
                conn.Open()
            Catch ex As Exception
                Throw

            End Try
        End While

        cmd.Connection = conn
        cmd.CommandType = CommandType.Text
        adress = Application.UserAppDataPath + "\"
        ' Existing files with the new database's names are renamed to .mdf2 and .ldf2 rather than
        ' deleted, so CREATE DATABASE can make fresh files while the old data is kept. File.Move
        ' throws when the .mdf2 or .ldf2 name is already taken.
        If IO.File.Exists(adress + DBbookName + ".mdf") Then
            IO.File.Move(adress + DBbookName + ".mdf", adress + DBbookName + ".mdf2")
        End If
        If IO.File.Exists(adress + DBbookName + "_log.ldf") Then
            IO.File.Move(adress + DBbookName + "_log.ldf", adress + DBbookName + "_log.ldf2")
        End If

        ' The name is used twice: as a bracketed identifier, with ] doubled, and inside N'...'
        ' file literals, with ' doubled. For example, a'b gives [a'b] and N'a''b'.
        Dim dbIdentifier As String = "[" & If(DBbookName, "").Replace("]", "]]") & "]"
        Dim dbLiteral As String = If(DBbookName, "").Replace("'", "''")
        Dim pathLiteral As String = adress.Replace("'", "''")
        cmd.CommandText = "create database " & dbIdentifier & " ON  PRIMARY ( NAME = N'" & dbLiteral & "', FILENAME = N'" + pathLiteral + dbLiteral + ".mdf'  )" & _
            "LOG ON ( NAME = N'" & dbLiteral & "_log', FILENAME = N'" + pathLiteral + dbLiteral + "_log.ldf' )" & _
            "COLLATE Persian_100_CI_AS"
        ' A failed CREATE returns False at once, and the book is not registered.
        Try
            createBook = cmd.ExecuteNonQuery
        Catch ex As Exception
            createBook = False
            conn.Close()
            Return createBook
        End Try
        conn.Close()
        ' The same closed connection object is pointed at the base database, which is allowed only
        ' while it is closed. cmd keeps that object as its connection.
        conn.ConnectionString = baseDBCoonection()

        conn.Close()
        While (conn.State = ConnectionState.Closed)
            Try
                conn.Open()
            Catch ex As Exception
                Throw

            End Try
        End While
        ' Deactivating every book before the INSERT leaves the new row as the only one with active
        ' = 1.
        cmd.CommandText = "update [books] set active = 0;"
        createBook = cmd.ExecuteNonQuery

        ' The id is written into the text as an Integer. The description is the fixed literal
        ' 'desc', and title and dbname are parameters.
        cmd.CommandText = "INSERT INTO [books]([id],[title],[description],[active],[dbname])VALUES(" & id.ToString() & ",@title,'desc',1,@dbname)"
        cmd.Parameters.AddWithValue("@title", If(Business, ""))
        cmd.Parameters.AddWithValue("@dbname", If(DBbookName, ""))
        createBook = cmd.ExecuteNonQuery
        conn.Close()
    End Function

    ''' <summary>
    ''' Makes the book with this id the active one by clearing every active flag and then setting it
    ''' on that row. The return is the row count of the second UPDATE, so an unknown id returns
    ''' False and leaves no book active, and ActiveDataBase then returns "none".
    ''' </summary>
    Public Shared Function ActiveBook(ByVal id As Integer) As Boolean
        ActiveBook = False
        Dim cmd As New SqlClient.SqlCommand
        Dim conn As New SqlClient.SqlConnection
        conn.ConnectionString = baseDBCoonection()
        cmd.Connection = conn
        conn.Close()
        While (conn.State = ConnectionState.Closed)
            Try
                conn.Open()
            Catch ex As Exception
                Throw

            End Try
        End While
        cmd.CommandText = "update [books] set active = 0;"
        ActiveBook = cmd.ExecuteNonQuery
        ' The id is written into the SQL text as an Integer.
        cmd.CommandText = "update [books] set active = 1 where id=" & id.ToString() & ";"
        ActiveBook = cmd.ExecuteNonQuery

        conn.Close()

    End Function

    ''' <summary>
    ''' Returns True when the base database's books table has any row, active or not.
    ''' </summary>
    Public Shared Function AnyBooksExist() As Boolean
        Dim activeprfle As String
        Dim str As Boolean
        Dim cmd As New SqlClient.SqlCommand
        Dim conn As New SqlClient.SqlConnection
        conn.ConnectionString = baseDBCoonection()

        conn.Close()
        While (conn.State = ConnectionState.Closed)
            Try
                conn.Open()
            Catch ex As Exception
                Throw

            End Try
        End While

        cmd.Connection = conn
        cmd.CommandType = CommandType.Text

        activeprfle = Application.StartupPath

        cmd.CommandText = "select id from books order by id desc;"
        Dim myreader As SqlClient.SqlDataReader
        myreader = cmd.ExecuteReader
        str = False
        If (myreader.HasRows()) Then
            myreader.Read()
            str = True
        Else

        End If
        conn.Close()

        Return str
    End Function

    ''' <summary>
    ''' Returns the highest books id plus 1, or 1 when there are no books. AddBooktoBase takes its
    ''' new id from here.
    ''' </summary>
    Public Shared Function LastIDforBooks() As Integer
        Dim activeprfle As String
        Dim str As Integer
        Dim ndb As String
        Dim cmd As New SqlClient.SqlCommand
        Dim conn As New SqlClient.SqlConnection
        conn.ConnectionString = baseDBCoonection()

        conn.Close()
        While (conn.State = ConnectionState.Closed)
            Try
                conn.Open()
            Catch ex As Exception
                Throw

            End Try
        End While

        cmd.Connection = conn
        cmd.CommandType = CommandType.Text

        activeprfle = Application.StartupPath

        cmd.CommandText = "select * from books order by id desc;"
        Dim myreader As SqlClient.SqlDataReader
        myreader = cmd.ExecuteReader
        str = 1
        ndb = ""
        If (myreader.HasRows()) Then
            myreader.Read()
            str = (myreader.Item("id") + 1)

        Else

        End If
        ndb = "asmbk_" + str.ToString
        conn.Close()

        Return str
    End Function

    ''' <summary>
    ''' Returns a free database name for a new book: iti_bk_ followed by the next books id, counted
    ''' upward past any name whose database already opens. For example, with 3 as the highest id and
    ''' iti_bk_4 already on the server, it returns iti_bk_5.
    ''' </summary>
    Public Shared Function LastNameforBooks() As String
        Dim activeprfle As String
        Dim str As Integer
        Dim ndb As String
        Dim cmd As New SqlClient.SqlCommand
        Dim conn As New SqlClient.SqlConnection
        conn.ConnectionString = baseDBCoonection()

        conn.Close()
        While (conn.State = ConnectionState.Closed)
            Try
                conn.Open()
            Catch ex As Exception
                Throw

            End Try
        End While

        cmd.Connection = conn
        cmd.CommandType = CommandType.Text

        activeprfle = Application.StartupPath

        cmd.CommandText = "select id from books order by id desc;"
        Dim myreader As SqlClient.SqlDataReader
        myreader = cmd.ExecuteReader
        str = 0
        ndb = ""
        If (myreader.HasRows()) Then
            myreader.Read()
            str = (myreader.Item("id") + 1)
        Else
            str = 1
        End If
        ' CheckDB_Exists counts any failed Open as "does not exist", so a server that cannot be
        ' reached ends this loop at the first name.
        ndb = "iti_bk_" + str.ToString
        While CheckDB_Exists(ndb)
            str = 1 + str
            ndb = "iti_bk_" + str.ToString
        End While
        conn.Close()

        Return ndb
    End Function
    ''' <summary>
    ''' Returns the title of the active book, or an empty string when no book is active.
    ''' ActiveDataBase returns the dbname of the same row.
    ''' </summary>
    Public Shared Function ActiveDataBaseName() As String
        Dim activeprfle As String
        Dim str As String
        Dim cmd As New SqlClient.SqlCommand
        Dim conn As New SqlClient.SqlConnection
        conn.ConnectionString = baseDBCoonection()

        conn.Close()
        While (conn.State = ConnectionState.Closed)
            Try
                conn.Open()
            Catch ex As Exception
                Throw

            End Try
        End While

        cmd.Connection = conn
        cmd.CommandType = CommandType.Text

        activeprfle = Application.StartupPath

        cmd.CommandText = "select * from books where active = 1;"
        Dim myreader As SqlClient.SqlDataReader
        myreader = cmd.ExecuteReader
        str = ""
        Dim activeDB As String
        activeDB = ""
        If (myreader.HasRows()) Then
            myreader.Read()
            str = myreader.Item("title")

        End If
        conn.Close()

        Return str

    End Function

    ''' <summary>
    ''' Builds the schema of the active book: up to 45 table scripts from
    ''' Class_initial_accounts.TabelSql, then the initial accounts and currencies scripts, moving
    ''' Form_CreateBook's progress bar as it goes. Any failing statement throws out of the method.
    ''' The return reflects only the last statement.
    ''' </summary>
    Public Shared Function addTables() As Boolean
        Dim cmd As New SqlClient.SqlCommand
        Dim conn As New SqlClient.SqlConnection

        conn.ConnectionString = ActiveDBConnection()

        conn.Close()
        While (conn.State = ConnectionState.Closed)
            Try
                conn.Open()
            Catch ex As Exception
                Throw

            End Try
        End While
        ' The connection targets the active book, so this must run after createBook or ActiveBook
        ' has made the new book active.
        Form_CreateBook.ProgressBar1.Value = 15
        Form_CreateBook.ProgressBar1.Refresh()
        cmd.Connection = conn
        cmd.CommandType = CommandType.Text
        addTables = False
        Dim tableCount As Integer
        ' The first blank script ends the loop, so TabelSql can hold fewer than 45 scripts.
        For tableCount = 1 To 45
            If Class_initial_accounts.TabelSql(tableCount).Trim().Length = 0 Then
                Exit For
            End If

            cmd.CommandText = Class_initial_accounts.TabelSql(tableCount)
            addTables = cmd.ExecuteNonQuery
            ' The bar moves 2 per table from 15, so after table 10 it stands at 35.
            Form_CreateBook.ProgressBar1.Value = 15 + tableCount * 2
            Form_CreateBook.ProgressBar1.Refresh()
        Next
        ' The initial accounts script runs after every table script, since it fills tables those
        ' scripts create.
        cmd.CommandText = Class_initial_accounts.addInitialAccounts()
        addTables = cmd.ExecuteNonQuery
        Form_CreateBook.ProgressBar1.Value = 95
        Form_CreateBook.ProgressBar1.Refresh()
        cmd.CommandText = Class_initial_accounts.addInitialCurrency()
        addTables = cmd.ExecuteNonQuery
        Form_CreateBook.ProgressBar1.Value = 98
        Form_CreateBook.ProgressBar1.Refresh()
        conn.Close()
        Return addTables
    End Function
    ''' <summary>
    ''' Runs the single TabelSql script with this number in the active book. The return is True on
    ''' success and False when the statement fails, for example because the table already exists.
    ''' </summary>
    Public Shared Function AddOneTable(ByVal tableno As Integer) As Boolean
        Dim cmd As New SqlClient.SqlCommand
        Dim conn As New SqlClient.SqlConnection
        conn.ConnectionString = ActiveDBConnection()
        conn.Close()
        While (conn.State = ConnectionState.Closed)
            Try
                conn.Open()
            Catch ex As Exception
                Throw

            End Try
        End While

        cmd.Connection = conn
        cmd.CommandType = CommandType.Text
        AddOneTable = False
        cmd.CommandText = Class_initial_accounts.TabelSql(tableno)
        Try
            AddOneTable = cmd.ExecuteNonQuery
        Catch ex As Exception
            AddOneTable = False
        End Try
        conn.Close()
        Return AddOneTable
    End Function
    ''' <summary>
    ''' Brings the active book up to the tables and columns of TabelSql, for a book made by an
    ''' older version: a missing table is created with its script, and a column missing from an
    ''' existing table is added as nullable (ALTER TABLE can add NOT NULL only to an empty
    ''' table). What the book already has is left as it is, so an up-to-date book is not changed.
    ''' Returns True when something was added.
    ''' </summary>
    Public Shared Function Update_tables() As Boolean
        Dim cmd As New SqlClient.SqlCommand
        Dim conn As New SqlClient.SqlConnection
        conn.ConnectionString = ActiveDBConnection()
        conn.Close()
        While (conn.State = ConnectionState.Closed)
            Try
                conn.Open()
            Catch ex As Exception
                Throw

            End Try
        End While

        cmd.Connection = conn
        cmd.CommandType = CommandType.Text
        Update_tables = False
        Dim tableCount As Integer
        For tableCount = 1 To 45
            Dim script As String = Class_initial_accounts.TabelSql(tableCount)
            If script.Trim().Length = 0 Then
                Exit For
            End If
            ' The table name is the first word in square brackets after CREATE TABLE, so a script
            ' beginning CREATE TABLE [items] gives items.
            Dim tablename As String = System.Text.RegularExpressions.Regex.Match(script, "CREATE TABLE \[(\w+)\]", System.Text.RegularExpressions.RegexOptions.IgnoreCase).Groups(1).Value
            Dim columns As New List(Of String)
            ' where 1 = 0 returns no rows, but the reader still carries the column names of the
            ' result, and they are collected in lower case so that Price and price compare equal.
            cmd.CommandText = "select * from [" & tablename & "] where 1 = 0;"
            Try
                Dim myreader As SqlClient.SqlDataReader = cmd.ExecuteReader
                For i As Integer = 0 To myreader.FieldCount - 1
                    columns.Add(myreader.GetName(i).ToLower())
                Next
                ' The reader is closed before the next command, because a SqlConnection without
                ' MARS cannot run another command while a reader is open on it.
                myreader.Close()
            Catch ex As Exception
                ' The table is not in the book: its script creates it whole.
                cmd.CommandText = script
                cmd.ExecuteNonQuery()
                Update_tables = True
                Continue For
            End Try
            ' Each column piece reads [name] [type](size) NULL or Not NULL.
            For Each col As System.Text.RegularExpressions.Match In System.Text.RegularExpressions.Regex.Matches(script.Substring(script.IndexOf("(")), "\[(\w+)\]\s*(\[\w+\](\([^)]*\))?)\s*(Not )?NULL", System.Text.RegularExpressions.RegexOptions.IgnoreCase)
                If Not columns.Contains(col.Groups(1).Value.ToLower()) Then
                    ' For example, the piece [price] [decimal](18, 2) NOT NULL gives ALTER TABLE
                    ' [items] ADD [price] [decimal](18, 2) NULL. A column with anything else
                    ' between its type and NULL, such as IDENTITY, does not match the pattern.
                    cmd.CommandText = "ALTER TABLE [" & tablename & "] ADD [" & col.Groups(1).Value & "] " & col.Groups(2).Value & " NULL"
                    cmd.ExecuteNonQuery()
                    Update_tables = True
                End If
            Next
        Next
        conn.Close()
    End Function
    ''' <summary>
    ''' Returns True when a connection to the base database opens, trying a second time at once if
    ''' the first attempt fails. It returns False only when both attempts fail.
    ''' </summary>
    Public Shared Function CheckDBBooksExists() As Boolean
        Dim cmd As New SqlClient.SqlCommand
        Dim conn As New SqlClient.SqlConnection
        conn.ConnectionString = baseDBCoonection()
        conn.Close()
        Try
            conn.Open()
            conn.Close()
            CheckDBBooksExists = True
        Catch ex As Exception
            conn.Close()
            Try
                conn.Open()
                conn.Close()
                CheckDBBooksExists = True
            Catch ex2 As Exception
                conn.Close()
                CheckDBBooksExists = False
            End Try
        End Try
    End Function
    ''' <summary>
    ''' Returns True when a connection to the named catalog opens within two immediate attempts. Any
    ''' failure, not just a missing database, counts as False. LastNameforBooks relies on this to
    ''' skip names already in use.
    ''' </summary>
    Public Shared Function CheckDB_Exists(ByVal dbname As String) As Boolean
        Dim cmd As New SqlClient.SqlCommand
        Dim conn As New SqlClient.SqlConnection
        conn.ConnectionString = "Data Source=" & mmsrv & ";Initial Catalog=" & dbname & tahesh
        conn.Close()
        Try
            conn.Open()
            conn.Close()
            CheckDB_Exists = True
        Catch ex As Exception
            conn.Close()
            Try
                conn.Open()
                conn.Close()
                CheckDB_Exists = True
            Catch ex2 As Exception
                conn.Close()
                CheckDB_Exists = False
            End Try
        End Try
    End Function
    ''' <summary>
    ''' Returns True when master on the server can be opened. A failure is shown in a message box
    ''' with the exception text and returns False, without retrying.
    ''' </summary>
    Public Shared Function CheckLocalDBInstalled() As Boolean
        Dim cmd As New SqlClient.SqlCommand
        Dim conn As New SqlClient.SqlConnection
        conn.ConnectionString = baseServerDBConnection()
        Try
            conn.Open()
            conn.Close()
            CheckLocalDBInstalled = True
        Catch ex As Exception
            MsgBox("Public Shared Function CheckLocalDBInstalled():" & ex.Message)
            CheckLocalDBInstalled = False
        End Try

    End Function
    ''' <summary>
    ''' Busy-waits on the calling thread for about the given number of whole seconds after
    ''' repainting the active form. The empty Catch covers the case where no form of the application
    ''' is active and ActiveForm is Nothing.
    ''' </summary>
    Public Shared Function wait(ByVal second As Integer) As Boolean
        Try
            Form.ActiveForm.Refresh()
        Catch ex As Exception

        End Try

        Dim d As Date = Now
        ' Ticks / 10000000 gives seconds as a Double, and the assignment to Long rounds to the
        ' nearest second. Starting at 100.3 s, the loop runs until 101.0 s, a 0.7 s wait for
        ' second = 1. Starting at 100.6 s, t becomes 101 and the wait lasts 1.4 s.
        Dim t As Long = d.Ticks / 10000000
        Do While Now.Ticks / 10000000 < t + second
        Loop

        Return True
    End Function
    ''' <summary>
    ''' Registers an existing database as a new active book: every active flag is cleared, then a
    ''' row with the next id, the title, the description and the database name is inserted with
    ''' active 1. Errors are shown in message boxes. The return is True only when the INSERT
    ''' succeeds.
    ''' </summary>
    Public Shared Function AddBooktoBase(ByVal DataBaseNamse As String, ByVal Btitle As String, ByVal Bdesc As String) As Boolean
        Dim id As Integer
        ' The id is fetched on its own connection to the base database before this method opens
        ' one.
        id = LastIDforBooks()
        AddBooktoBase = False
        Dim cmd As New SqlClient.SqlCommand
        Dim conn As New SqlClient.SqlConnection
        conn.ConnectionString = baseDBCoonection()
        conn.Close()
        While (conn.State = ConnectionState.Closed)
            Try
                conn.Open()
            Catch ex As Exception
                Throw

            End Try
        End While
        cmd.Connection = conn
        cmd.CommandText = "update [books] set active = 0;"
        ' If the deactivating UPDATE fails, the outer Catch shows the error and the INSERT is
        ' skipped, so the books table is unchanged and the method returns False.
        Try
            cmd.ExecuteNonQuery()

            cmd.CommandText = "INSERT INTO [books]([id],[title],[description],[active],[dbname])VALUES(" & id.ToString() & ",@title,@description,1,@dbname)"
            cmd.Parameters.AddWithValue("@title", If(Btitle, ""))
            cmd.Parameters.AddWithValue("@description", If(Bdesc, ""))
            cmd.Parameters.AddWithValue("@dbname", If(DataBaseNamse, ""))
            Try
                AddBooktoBase = cmd.ExecuteNonQuery
            Catch ex As Exception
                MsgBox(ex.Message)

            End Try
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try


        conn.Close()
    End Function
    ''' <summary>
    ''' Attaches the given .mdf and .ldf files as a database named DBtitle, then registers it as the
    ''' active book through AddBooktoBase. The return is True only when both steps succeed. When the
    ''' attach works but the registration fails, the method falls off its end and returns False.
    ''' </summary>
    Public Shared Function attachDB(ByVal Booktitle As String, ByVal DBtitle As String, ByVal filenameMDF As String, ByVal FileNameLDF As String) As Boolean

        Dim cmd As New SqlClient.SqlCommand
        Dim conn As New SqlClient.SqlConnection

        conn.ConnectionString = baseServerDBConnection()

        conn.Close()
        While (conn.State = ConnectionState.Closed)
            Try
                conn.Open()
            Catch ex As Exception
                Throw

            End Try
        End While

        cmd.Connection = conn

        ' DBtitle goes in as a bracketed identifier with ] doubled, and both file names go in as
        ' N'...' literals with ' doubled.
        Dim createSQL As [String] = "CREATE DATABASE [" & If(DBtitle, "").Replace("]", "]]") & "] " & _
    "ON ( FILENAME = N'" & If(filenameMDF, "").Replace("'", "''") & "' )," & _
    "( FILENAME = N'" & If(FileNameLDF, "").Replace("'", "''") & "' )" & _
        " FOR ATTACH"
        cmd.CommandText = createSQL
        cmd.CommandType = CommandType.Text
        Try
            cmd.ExecuteNonQuery()
            conn.Close()
            MsgBox("فایل اطلاعات بازیابی شد")
            ' The connection to master is closed before AddBooktoBase, which opens its own
            ' connection to the base database.
            If AddBooktoBase(DBtitle, Booktitle, "فعال سازی توسط بازیابی") Then
                MsgBox("فایل اطلاعات به لیست دفاتر اضافه شد")
                Return True
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
            conn.Close()
            Return False
        End Try

    End Function
    Public Shared Function backup(ByVal BCDatabaseName As String, ByVal BCfilename As String, ByVal BCdescription As String, ByVal bcname As String) As Boolean
        Dim str As String = "BACKUP DATABASE [" & BCDatabaseName & "]" & _
                    " TO  DISK = N'" + BCfilename + "'" & _
                    " WITH  DESCRIPTION = N'" + BCdescription + "', NOFORMAT, NOINIT, " & _
                    " NAME = N'" & bcname & "', SKIP, NOREWIND, NOUNLOAD, " & _
                    " STATS = 10"
        backup = True
    End Function

End Class
End Namespace
