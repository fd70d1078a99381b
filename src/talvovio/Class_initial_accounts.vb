' Builds T-SQL text for setting up an accounting database. TabelSql maps a number from 1 to 39 to
' one CREATE TABLE statement. addInitialAccounts returns one batch of INSERTs that seeds a
' three-level chart of accounts, and addInitialCurrency returns a batch that seeds three currency
' rows. None of the functions opens a connection or keeps state; each joins string literals and
' returns the result, so running the text is left to the caller. The inserts depend on order: the
' accounts rows need the table from TabelSql(2), and the currency rows need the table from
' TabelSql(10).
Imports System.Data.SqlClient


Namespace talvovio
''' <summary>
''' Has only Shared functions and no fields, so there is no instance to create and no state carried
''' between calls. Every call with the same argument returns the same text.
''' </summary>
Public Class Class_initial_accounts

    ''' <summary>
    ''' Builds the seed batch as one concatenated literal; it takes no input and does no work
    ''' besides returning it. Account names sit directly inside single-quoted SQL literals. None of
    ''' the current names contains an apostrophe, so a new name that has one must write it doubled,
    ''' as in 'Owner''s Draw', or the whole batch fails to parse. Names are not unique. Accounts
    ''' Receivable (11 and 11000), Inventory (12 and 12000), Other Current Assets (14 and 14700) and
    ''' Accounts Payable (20 and 20000) each appear twice. Other Current Liabilities is both 23 and
    ''' 24700. Only the id tells such rows apart.
    ''' </summary>
    Public Shared Function addInitialAccounts() As String
        ' Ids follow a three-level tree. Roots 1 to 7 have parent 0 and acclevel 0. Two-digit
        ' groups have acclevel 1 and are mostly numbered from their root, for example Sales 40
        ' under Income 4. Five-digit accounts have acclevel 2 and sit under the group named by
        ' their first two digits. For example, Petty Cash 10000 has parent 10 (Cash), Cash has
        ' parent 1 (Assets), and parent 0 ends the chain. In most rows acctype repeats the root
        ' id. Expenses groups run from 60 to 78, so the Other Expenses groups take 90 to 94.
        ' Statements are separated only by spaces, which SQL Server accepts within one batch.
        ' The accounts table has no key of any kind, so the database checks neither that an id is
        ' unique nor that a parent exists. That is why 17100 to 17600 can be inserted before their
        ' parent 17. Only id, accname and parent are NOT NULL, and every column not listed starts
        ' as NULL. The column is declared accType but written as acctype, which resolves only
        ' under a case-insensitive collation.
        Dim sql As String = " insert into accounts (accname, id ,parent, acclevel, acctype) values('Assets', 1, 0,0,1)  " +
                            "insert into accounts (accname, id ,parent, acclevel, acctype) values('Liabilities', 2, 0,0,2)  " +
                            "insert into accounts (accname, id ,parent, acclevel, acctype) values('Equity (Capital)', 3, 0,0,3)  " +
                            "insert into accounts (accname, id ,parent, acclevel, acctype) values('Income', 4, 0,0,4)  " +
                            "insert into accounts (accname, id ,parent, acclevel, acctype) values('Cost of Sales', 5, 0,0,5)  " +
                            "insert into accounts (accname, id ,parent, acclevel, acctype) values('Expenses', 6, 0,0,6)  " +
                            "insert into accounts (accname, id ,parent, acclevel, acctype) values('Other Expenses', 7, 0,0,7)  " +
                            "insert into accounts (accname, id ,parent, acclevel, acctype) values('Cash', 10, 1,1,1)  " +
                            "insert into accounts (accname, id ,parent, acclevel, acctype) values('Petty Cash', 10000, 10,2,1)  " +
                            "insert into accounts (accname, id ,parent, acclevel, acctype) values('Regular Checking Account', 10200, 10,2,1)  " +
                            "insert into accounts (accname, id ,parent, acclevel, acctype) values('Payroll Checking Account', 10300, 10,2,1)  " +
                            "insert into accounts (accname, id ,parent, acclevel, acctype) values('Saving Account', 10400, 10,2,1)  " +
                            "insert into accounts (accname, id ,parent, acclevel, acctype) values('Accounts Receivable', 11, 1,1,1)  " +
                            "insert into accounts (accname, id ,parent, acclevel, acctype) values('Accounts Receivable', 11000, 11,2,1)  " +
                            "insert into accounts (accname, id ,parent, acclevel, acctype) values('Contracts Receivable', 11100, 11,2,1)  " +
                            "insert into accounts (accname, id ,parent, acclevel, acctype) values('Other Receivable', 11400, 11,2,1)  " +
                            "insert into accounts (accname, id ,parent, acclevel, acctype) values('Allowance for Doubtful Accounts', 11500, 11,2,1)  " +
                            "insert into accounts (accname, id ,parent, acclevel, acctype) values('Inventory', 12, 1,1,1)  " +
                            "insert into accounts (accname, id ,parent, acclevel, acctype) values('Inventory', 12000, 12,2,1)  " +
                            "insert into accounts (accname, id ,parent, acclevel, acctype) values('Other Current Assets', 14, 1,1,1)  " +
                            "insert into accounts (accname, id ,parent, acclevel, acctype) values('Prepaid Expenses', 14000, 14,2,1)  " +
                            "insert into accounts (accname, id ,parent, acclevel, acctype) values('Employee Advances', 14100, 14,2,1)  " +
                            "insert into accounts (accname, id ,parent, acclevel, acctype) values('Notes Receivable-Current', 14200, 14,2,1)  " +
                            "insert into accounts (accname, id ,parent, acclevel, acctype) values('Other Current Assets', 14700, 14,2,1)  " +
                            "insert into accounts (accname, id ,parent, acclevel, acctype) values('Accum. Depreciation-Equipment', 17100, 17,2,1)  " +
                            "insert into accounts (accname, id ,parent, acclevel, acctype) values('Accum. Depreciation-Vehicles', 17200, 17,2,1)  " +
                            "insert into accounts (accname, id ,parent, acclevel, acctype) values('Accum. Depreciation-Other', 17300, 17,2,1)  " +
                            "insert into accounts (accname, id ,parent, acclevel, acctype) values('Accum. Depreciation-Leasehold', 17400, 17,2,1)  " +
                            "insert into accounts (accname, id ,parent, acclevel, acctype) values('Accum. Depreciation-Buildings', 17500, 17,2,1)  " +
                            "insert into accounts (accname, id ,parent, acclevel, acctype) values('Accum. Depreciation-Bldg Imp', 17600, 17,2,1)  " +
                            "insert into accounts (accname, id ,parent, acclevel, acctype) values('Other Assets', 19, 1,1,1)  " +
                            "insert into accounts (accname, id ,parent, acclevel, acctype) values('Deposits', 19000, 19,2,1)  " +
                            "insert into accounts (accname, id ,parent, acclevel, acctype) values('Organization Costs', 19100, 19,2,1)  " +
                            "insert into accounts (accname, id ,parent, acclevel, acctype) values('Accum Amortiz - Organiz Costs', 19150, 19,2,1)  " +
                            "insert into accounts (accname, id ,parent, acclevel, acctype) values('Notes Receivable- Noncurrent', 19200, 19,2,1)  " +
                            "insert into accounts (accname, id ,parent, acclevel, acctype) values('Other Noncurrent Assets', 19900, 19,2,1)  " +
                            "insert into accounts (accname, id ,parent, acclevel, acctype) values('Accounts Payable', 20, 2,1,2)  " +
                            "insert into accounts (accname, id ,parent, acclevel, acctype) values('Accounts Payable', 20000, 20,2,2)  " +
                            "insert into accounts (accname, id ,parent, acclevel, acctype) values('Other Current Liabilities', 23, 2,1,2)  " +
                            "insert into accounts (accname, id ,parent, acclevel, acctype) values('Accrued Expenses', 23000, 23,2,2)  " +
                            "insert into accounts (accname, id ,parent, acclevel, acctype) values('Sales Tax Payable', 23100, 23,2,2)  " +
                            "insert into accounts (accname, id ,parent, acclevel, acctype) values('Wages Payable', 23200, 23,2,2)  " +
                            "insert into accounts (accname, id ,parent, acclevel, acctype) values('401 K Deductions Payable', 23300, 23,2,2)  " +
                            "insert into accounts (accname, id ,parent, acclevel, acctype) values('Cash on Hand', 10100, 10,2,1)  " +
                            "insert into accounts (accname, id ,parent, acclevel, acctype) values('Health Insurance Payable', 23350, 23,2,2)  " +
                            "insert into accounts (accname, id ,parent, acclevel, acctype) values('FUTA Tax Payable', 23500, 23,2,2)  " +
                            "insert into accounts (accname, id ,parent, acclevel, acctype) values('State Payroll Taxes Payable', 23600, 23,2,2)  " +
                            "insert into accounts (accname, id ,parent, acclevel, acctype) values('SUTA Tax Payable', 23700, 23,2,2)  " +
                            "insert into accounts (accname, id ,parent, acclevel, acctype) values('Local Payroll Taxes Payable', 23800, 23,2,2)  " +
                            "insert into accounts (accname, id ,parent, acclevel, acctype) values('Income Taxes Payable', 23900, 23,2,2)  " +
                            "insert into accounts (accname, id ,parent, acclevel, acctype) values('Extra Current Liabilities', 24, 2,1,2)  " +
                            "insert into accounts (accname, id ,parent, acclevel, acctype) values('Other Taxes Payable', 24000, 24,2,2)  " +
                            "insert into accounts (accname, id ,parent, acclevel, acctype) values('Current Portion Long-Term Debt', 24100, 24,2,2)  " +
                            "insert into accounts (accname, id ,parent, acclevel, acctype) values('Contracts Payable- Current', 24300, 24,2,2)  " +
                            "insert into accounts (accname, id ,parent, acclevel, acctype) values('Other Current Liabilities', 24700, 24,2,2)  " +
                            "insert into accounts (accname, id ,parent, acclevel, acctype) values('Suspense - Clearing Account', 24800, 24,2,2)  " +
                            "insert into accounts (accname, id ,parent, acclevel, acctype) values('Long Term Liabilities', 27, 2,1,2)  " +
                            "insert into accounts (accname, id ,parent, acclevel, acctype) values('Notes Payable-Noncurrent', 27000, 27,2,2)  " +
                            "insert into accounts (accname, id ,parent, acclevel, acctype) values('Contracts Payable- Noncurrent', 27100, 27,2,2)  " +
                            "insert into accounts (accname, id ,parent, acclevel, acctype) values('Other Long-Term Liabilities', 27400, 27,2,2)  " +
                            "insert into accounts (accname, id ,parent, acclevel, acctype) values('Equity - does not close', 30, 3,1,3)  " +
                            "insert into accounts (accname, id ,parent, acclevel, acctype) values('Beginning Balance Equity', 30000, 30,2,3)  " +
                            "insert into accounts (accname, id ,parent, acclevel, acctype) values('Common Stock', 30100, 30,2,3)  " +
                            "insert into accounts (accname, id ,parent, acclevel, acctype) values('Paid-in Capital', 30200, 30,2,3)  " +
                            "insert into accounts (accname, id ,parent, acclevel, acctype) values('Equity - Retained Earnings', 31, 3,1,3)  " +
                            "insert into accounts (accname, id ,parent, acclevel, acctype) values('Retained Earnings', 31000, 31,2,3)  " +
                            "insert into accounts (accname, id ,parent, acclevel, acctype) values('Equity - gets closed', 32, 3,1,3)  " +
                            "insert into accounts (accname, id ,parent, acclevel, acctype) values('Dividends paid', 32000, 32,2,3)  " +
                            "insert into accounts (accname, id ,parent, acclevel, acctype) values('Sales', 40, 4,1,4)  " +
                            "insert into accounts (accname, id ,parent, acclevel, acctype) values('Amortization Expense', 61, 6,1,6)  " +
                            "insert into accounts (accname, id ,parent, acclevel, acctype) values('Interest  Income', 41, 4,1,4)  " +
                            "insert into accounts (accname, id ,parent, acclevel, acctype) values('Auto Expenses', 62, 6,1,6)  " +
                            "insert into accounts (accname, id ,parent, acclevel, acctype) values('Other Income', 42, 4,1,4)  " +
                            "insert into accounts (accname, id ,parent, acclevel, acctype) values('Bad Debt Expense', 63, 6,1,6)  " +
                            "insert into accounts (accname, id ,parent, acclevel, acctype) values('Finance Charge Income', 43, 4,1,4)  " +
                            "insert into accounts (accname, id ,parent, acclevel, acctype) values('Sales Returns and Allowances', 44, 4,1,4)  " +
                            "insert into accounts (accname, id ,parent, acclevel, acctype) values('Sales Discounts', 45, 4,1,4)  " +
                            "insert into accounts (accname, id ,parent, acclevel, acctype) values('Product Cost', 50, 5,1,5)  " +
                            "insert into accounts (accname, id ,parent, acclevel, acctype) values('Direct Labor', 51, 5,1,5)  " +
                            "insert into accounts (accname, id ,parent, acclevel, acctype) values('Materials Cost', 52, 5,1,5)  " +
                            "insert into accounts (accname, id ,parent, acclevel, acctype) values('Subcontractors', 53, 5,1,5)  " +
                            "insert into accounts (accname, id ,parent, acclevel, acctype) values('Advertising Expense', 60, 6,1,6)  " +
                            "insert into accounts (accname, id ,parent, acclevel, acctype) values('Bank Charges', 64, 6,1,6)  " +
                            "insert into accounts (accname, id ,parent, acclevel, acctype) values('Charitable Contributions Exp', 65, 6,1,6)  " +
                            "insert into accounts (accname, id ,parent, acclevel, acctype) values('Commissions and Fees Exp', 66, 6,1,6)  " +
                            "insert into accounts (accname, id ,parent, acclevel, acctype) values('Depreciation Expense', 67, 6,1,6)  " +
                            "insert into accounts (accname, id ,parent, acclevel, acctype) values('Federal Payroll Taxes Payable', 23400, 23,2,2)  " +
                            "insert into accounts (accname, id ,parent, acclevel, acctype) values('Dues and Subscriptions', 68, 6,1,6)  " +
                            "insert into accounts (accname, id ,parent, acclevel, acctype) values('Employee Benefit Programs Exp', 69, 6,1,6)  " +
                            "insert into accounts (accname, id ,parent, acclevel, acctype) values('Freight Expense', 70, 6,1,6)  " +
                            "insert into accounts (accname, id ,parent, acclevel, acctype) values('Gifts Expense', 71, 6,1,6)  " +
                            "insert into accounts (accname, id ,parent, acclevel, acctype) values('Income Tax Expense', 72, 6,1,6)  " +
                            "insert into accounts (accname, id ,parent, acclevel, acctype) values('Insurance Expense', 73, 6,1,6)  " +
                            "insert into accounts (accname, id ,parent, acclevel, acctype) values('Interest Expense', 74, 6,1,6)  " +
                            "insert into accounts (accname, id ,parent, acclevel, acctype) values('Laundry and Cleaning Exp', 75, 6,1,6)  " +
                            "insert into accounts (accname, id ,parent, acclevel, acctype) values('Legal and Professional Expense', 76, 6,1,6)  " +
                            "insert into accounts (accname, id ,parent, acclevel, acctype) values('Licenses Expense', 77, 6,1,6)  " +
                            "insert into accounts (accname, id ,parent, acclevel, acctype) values('Loss on NSF Checks', 78, 6,1,6)  " +
                            "insert into accounts (accname, id ,parent, acclevel, acctype) values('Maintenance Expense', 90, 7,1,7)  " +
                            "insert into accounts (accname, id ,parent, acclevel, acctype) values('Meals and Entertainment Exp', 91, 7,1,7)  " +
                            "insert into accounts (accname, id ,parent, acclevel, acctype) values('Office Expense', 92, 7,1,7)  " +
                            "insert into accounts (accname, id ,parent, acclevel, acctype) values('Cleaning Expense', 72000, 72,2,6)  " +
                            "insert into accounts (accname, id ,parent, acclevel, acctype) values('Mid-day Meals of Stuffs', 71000, 71,2,6)  " +
                            "insert into accounts (accname, id ,parent, acclevel, acctype) values('Elevator monthly expense', 70000, 70,2,6)  " +
                            "insert into accounts (accname, id ,parent, acclevel, acctype) values('Other Taxes', 93, 7,1,7)  " +
                            "insert into accounts (accname, id ,parent, acclevel, acctype) values('Payroll Tax EXP', 94, 7,1,7)  " +
                            "insert into accounts (accname, id ,parent, acclevel, acctype) values('Fixed Assets', 15, 1,1,1)  " +
                            "insert into accounts (accname, id ,parent, acclevel, acctype) values('Furniture and Fixtures', 15000, 15,2,1)  " +
                            "insert into accounts (accname, id ,parent, acclevel, acctype) values('Equipment', 15100, 15,2,1)  " +
                            "insert into accounts (accname, id ,parent, acclevel, acctype) values('Vehicles', 15200, 15,2,1)  " +
                            "insert into accounts (accname, id ,parent, acclevel, acctype) values('Other Depreciable Property', 15300, 15,2,1)  " +
                            "insert into accounts (accname, id ,parent, acclevel, acctype) values('Leasehold Improvements', 15400, 15,2,1)  " +
                            "insert into accounts (accname, id ,parent, acclevel, acctype) values('Buildings', 15500, 15,2,1)  " +
                            "insert into accounts (accname, id ,parent, acclevel, acctype) values('Building Improvements', 15600, 15,2,1)  " +
                            "insert into accounts (accname, id ,parent, acclevel, acctype) values('Land', 15900, 15,2,1)  " +
                            "insert into accounts (accname, id ,parent, acclevel, acctype) values('Accumulated Depreciation', 17, 1,1,1)  " +
                            "insert into accounts (accname, id ,parent, acclevel, acctype) values('Accum. Depreciation-Furniture', 17000, 17,2,1) "

        ' Returns the batch without running it. The row order in the text is not id order. Cash on
        ' Hand 10100 follows 23300, Federal Payroll Taxes Payable 23400 sits among the Expenses
        ' groups, and Fixed Assets 15 and Accumulated Depreciation 17 come near the end. The table
        ' has no index, so a SELECT without ORDER BY has no guaranteed order, and code that lists
        ' the tree should sort by parent or id. Three level-2 accounts sit under Expenses groups.
        ' For example, 72000 has parent 72, and 72 has parent 6. Running the batch a second time
        ' inserts a second copy of every row.
        Return sql
    End Function
    ''' <summary>
    ''' Returns a three-statement batch, without running it, that seeds the table created by
    ''' TabelSql(10); that table must already exist. Columns not listed here, such as SymbolName,
    ''' fdate, date, cdesc and price, start as NULL because the table declares no defaults. The list
    ''' writes baseName for the column declared BaseName. Like acctype in addInitialAccounts, it
    ''' resolves only under a case-insensitive collation.
    ''' </summary>
    Public Shared Function addInitialCurrency() As String
                   ' rate and baserate are unquoted numeric literals, and the table stores them as
                   ' numeric(18,10). So 0.86 is kept exactly, as 0.8600000000, and up to ten
                   ' decimals could be given without rounding. isbase is a bit column, and USD is
                   ' the only row given 1, with its rate and baserate both 1. The spaces padding
                   ' the values lists are ignored by SQL and only line up the columns. id and
                   ' symbol are the table's only NOT NULL columns, so any row added here must
                   ' supply both.
                   Dim sql As String = "insert into currency (id, symbol, baseName, rate, isbase, baserate) values(1,'USD', 'United State Dollar', 1    , 1, 1) " +
                                            "insert into currency (id, symbol, baseName, rate, isbase, baserate) values(2,'EUR', 'Euro'               , 0.86 , 0, 0.85) " +
                                            "insert into currency (id, symbol, baseName, rate, isbase, baserate) values(3,'AED', 'Emirati Derham'     , 3.68 , 0, 3.67) "

                   ' The batch has no existence check, and the currency table has no key. A second
                   ' run therefore adds three more rows that repeat ids 1, 2 and 3 instead of
                   ' failing.
                   Return sql

    End Function

    ''' <summary>
    ''' Maps a table number to the CREATE TABLE text for one table. Each number from 1 to 39 gives a
    ''' different table. Every other value, including 0, negatives and anything from 40 up, gives an
    ''' empty string, which is the only sign that a number has no table. None of the scripts
    ''' declares a primary key, identity, default, check or foreign key. So ids must be supplied by
    ''' the inserting code, duplicate ids are accepted, and any column left out of an insert is
    ''' NULL.
    ''' </summary>
    Public Shared Function TabelSql(ByVal tableno As Integer) As String
        ' Starting from the empty string keeps sql from ever being Nothing. A caller can test the
        ' result's length directly, even though every branch below also assigns it.
        Dim sql As String = ""
        ' The scripts carry no IF NOT EXISTS guard and no schema prefix. Each table is created in
        ' the default schema of the connecting user. Running a script for a table that already
        ' exists raises an error in SQL Server instead of changing the table. Square brackets
        ' around every name let columns be named date, image, floor, Year or row even where those
        ' match type, function or keyword names.
        Select Case tableno

            ' Every column of this table is nullable, id included.
            Case 1
                ' The permission flags are bit columns with no default. A flag that was never
                ' written reads as NULL rather than 0, and a test such as NewVouchers = 1 is
                ' neither true nor false for NULL, so a check that means "not granted" has to
                ' handle NULL as well as 0.
                sql = "CREATE TABLE [access]( " +
                   " [id] [int] NULL, " +
                   " [title] [nvarchar](50) NULL, " +
                   " [description] [nvarchar](50) NULL, " +
                   " [CREATEdByOperatorID] [int] NULL, " +
                   " [CREATEdDate] [date] NULL, " +
                   " [NewVouchers] [bit] NULL, " +
                   " [Viewvouchers] [bit] NULL, " +
                   " [DeleteVouchers] [bit] NULL, " +
                   " [EditAccounts] [bit] NULL, " +
                   " [DeleteAccounts] [bit] NULL, " +
                   " [ViewAccounts] [bit] NULL, " +
                   " [PrintReport] [bit] NULL, " +
                   " [ExportReport] [bit] NULL, " +
                   " [ViewReport] [bit] NULL, " +
                   " [ChangePassword] [bit] NULL, " +
                   " [ChagneUsers] [bit] NULL, " +
                   " [DeleteUser] [bit] NULL, " +
                   " [EditCurrency] [bit] NULL, " +
                   " [ViewCurrency] [bit] NULL, " +
                   " [AllEdit] [bit] NULL, " +
                   " [AllNew] [bit] NULL, " +
                   " [AllDelete] [bit] NULL, " +
                   " [OnlyEntry] [bit] NULL, " +
                   " [OnlyView] [bit] NULL, " +
                   " [BackupData] [bit] NULL, " +
                   " [RestoreData] [bit] NULL, " +
                   " [ChangeCoProfile] [bit] NULL, " +
                   " [SeeImageAlbum] [bit] NULL, " +
                   " [EditImageAlbum] [bit] NULL, " +
                   " [SetupCashRegister] [bit] NULL)"
            ' This is the table that addInitialAccounts fills. Each column it does not name stays
            ' NULL after seeding, including HasChild, HasParent, Selectable and inActive, so
            ' seeded rows carry no flags until other code sets them.
            Case 2
                ' Balance_db, Balance_cr, Volume_db and Volume_Cr are numeric(18,2), which allows
                ' 16 integer digits and 2 decimals. An insert of 1234.567 is stored as 1234.57
                ' after rounding. accname allows 150 characters; for example, 'Allowance for
                ' Doubtful Accounts' uses 31. Fcolor and Bcolor are nchar(10), so a shorter value
                ' comes back padded with trailing spaces.
                sql = "CREATE TABLE [accounts]( " +
                    " [id] [int] Not NULL, " +
                    " [accname] [nvarchar](150) Not NULL, " +
                    " [parent] [int] Not NULL, " +
                    " [acclevel] [int] NULL, " +
                    " [accType] [int] NULL, " +
                    " [hits] [int] NULL, " +
                    " [TypeDetails] [int] NULL, " +
                    " [description] [nvarchar](600) NULL, " +
                    " [desc_report1] [nvarchar](600) NULL, " +
                    " [desc_report2] [nvarchar](600) NULL, " +
                    " [desc_report3] [nvarchar](600) NULL, " +
                    " [desc_report4] [nvarchar](600) NULL, " +
                    " [Balance_db] [numeric](18, 2) NULL, " +
                    " [Balance_cr] [numeric](18, 2) NULL, " +
                    " [Volume_db] [numeric](18, 2) NULL, " +
                    " [Volume_Cr] [numeric](18, 2) NULL, " +
                    " [isbold] [bit] NULL, " +
                    " [font] [bit] NULL, " +
                    " [Fcolor] [nchar](10) NULL, " +
                    " [Bcolor] [nchar](10) NULL, " +
                    " [underlind] [bit] NULL, " +
                    " [Fsize] [int] NULL, " +
                    " [strikeLine] [bit] NULL, " +
                    " [mark1] [bit] NULL, " +
                    " [mark2] [bit] NULL, " +
                    " [mark3] [bit] NULL, " +
                    " [mark4] [bit] NULL, " +
                    " [mark5] [bit] NULL, " +
                    " [Stared1] [bit] NULL, " +
                    " [Stared2] [bit] NULL, " +
                    " [Stared3] [bit] NULL, " +
                    " [Stared4] [bit] NULL, " +
                    " [Stared5] [bit] NULL, " +
                    " [HasJournal] [bit] NULL, " +
                    " [HasChild] [bit] NULL, " +
                    " [HasParent] [bit] NULL, " +
                    " [MostColumn] [int] NULL, " +
                    " [SortNoInReport1] [int] NULL, " +
                    " [SortNoInReport2] [int] NULL, " +
                    " [SortNoInReport3] [int] NULL, " +
                    " [SortNoInReport4] [int] NULL, " +
                    " [SortNoInReport5] [int] NULL, " +
                    " [IDinUserBook] [nvarchar](50) NULL, " +
                    " [LastVoucherFDate] [nvarchar](50) NULL, " +
                    " [Selectable] [bit] NULL, " +
                    " [isInventory] [bit] NULL, " +
                    " [isBank] [bit] NULL, " +
                    " [isSalesIncome] [bit] NULL, " +
                    " [isSalesDebit] [bit] NULL, " +
                    " [isPurchaseCharge] [bit] NULL, " +
                    " [isPurchaseCredit] [bit] NULL, " +
                    " [isCashPayDb] [bit] NULL, " +
                    " [isCashPayCR] [bit] NULL, " +
                    " [isSalesReturn] [bit] NULL, " +
                    " [inActive] [bit] NULL, " +
                    " [SelectableinTree] [bit] NULL, " +
                    " [hrefLink] [nvarchar](550) NULL)"
            ' No column here is NOT NULL, so a row may be saved with every value missing.
            Case 3
                ' qty keeps three decimals, so 1.2345 is stored as 1.235 after rounding. formulID
                ' is text of up to 50 characters, while id and MaterialID are int. Comparing
                ' formulID with an integer id therefore makes SQL Server convert one side.
                sql = "CREATE TABLE [assemblies]( " +
                    " [id] [int] NULL, " +
                    " [sortno] [int] NULL, " +
                    " [MaterialID] [int] NULL, " +
                    " [qty] [numeric](18, 3) NULL, " +
                    " [title] [nvarchar](50) NULL, " +
                    " [description] [nvarchar](50) NULL, " +
                    " [formulID] [nvarchar](50) NULL)"
            ' All columns are nullable, id included.
            Case 4
                ' description and googlemaplink are nvarchar(max), so they accept text of any
                ' length up to about 2 GB, while address is limited to 50 characters. Under SQL
                ' Server's default settings, an insert longer than a column's declared length
                ' fails with a truncation error instead of being cut short. langtitude and
                ' latitude are stored as text, so any numeric use of them needs a conversion.
                sql = "CREATE TABLE [branch]( " +
                    " [id] [int] NULL, " +
                    " [branchName] [nvarchar](50) NULL, " +
                    " [description] [nvarchar](max) NULL, " +
                    " [Cooperation] [bit] NULL, " +
                    " [city] [nvarchar](50) NULL, " +
                    " [address] [nvarchar](50) NULL, " +
                    " [country] [nvarchar](50) NULL, " +
                    " [manager] [nvarchar](50) NULL, " +
                    " [langtitude] [nvarchar](50) NULL, " +
                    " [latitude] [nvarchar](50) NULL, " +
                    " [googlemaplink] [nvarchar](max) NULL, " +
                    " [tel] [nvarchar](50) NULL, " +
                    " [tel2] [nvarchar](50) NULL, " +
                    " [fax] [nvarchar](50) NULL, " +
                    " [email] [nvarchar](250) NULL, " +
                    " [imageid] [int] NULL )"
            ' Only ID is NOT NULL in this table.
            Case 5
                ' The amount columns are decimal(18,2). SQL Server treats decimal and numeric as
                ' the same type, so values move between these columns and the numeric(18,2)
                ' columns in other tables without loss. TransDate and EntryDate are date columns
                ' and keep no time of day.
                sql = "CREATE TABLE [cardtrans]( " +
                    " [ID] [int] Not NULL, " +
                    " [addAmount] [decimal](18, 2) NULL, " +
                    " [LessAmount] [decimal](18, 2) NULL, " +
                    " [Description] [nvarchar](250) NULL, " +
                    " [balance] [decimal](18, 2) NULL, " +
                    " [TransDate] [date] NULL, " +
                    " [EntryDate] [date] NULL, " +
                    " [station] [int] NULL, " +
                    " [branch] [int] NULL, " +
                    " [operator] [int] NULL, " +
                    " [type] [int] NULL, " +
                    " [typedescription] [nvarchar](150) NULL)"
            ' Only id is NOT NULL in this table.
            Case 6
                ' port and ip are text columns, so a port such as 9100 is stored as the string
                ' '9100' and must be converted before any numeric use.
                sql = "CREATE TABLE [CashRegisters]( " +
                    " [id] [int] Not NULL, " +
                    " [Title] [nvarchar](50) NULL, " +
                    " [description] [nvarchar](max) NULL, " +
                    " [port] [nvarchar](50) NULL, " +
                    " [ip] [nvarchar](50) NULL, " +
                    " [userid] [nvarchar](50) NULL, " +
                    " [password] [nvarchar](50) NULL, " +
                    " [server] [nvarchar](50) NULL)"
            ' Only id is NOT NULL in this table.
            Case 7
                ' Each date here is stored twice: once as a date column and once as an nchar(10)
                ' text column whose name ends in F, for example CheckDate and CheckDateF, or
                ' PayDate and PayDateF. Nothing keeps the two in step, so code that updates one
                ' must update the other. nchar is fixed length, so an 8-character value reads back
                ' with two trailing spaces. SQL Server comparisons ignore them, but VB string
                ' equality does not, so values need trimming first. image holds binary data.
                sql = "CREATE TABLE [checks]( " +
                    " [id] [int] Not NULL, " +
                    " [invoiceID] [int] NULL, " +
                    " [JournalID] [int] NULL, " +
                    " [checkNo] [nvarchar](50) NULL, " +
                    " [CheckDate] [date] NULL, " +
                    " [CheckDateF] [nchar](10) NULL, " +
                    " [Amount] [numeric](18, 2) NULL, " +
                    " [PayerID] [int] NULL, " +
                    " [PayeeID] [int] NULL, " +
                    " [PayDate] [date] NULL, " +
                    " [PayDateF] [nchar](10) NULL, " +
                    " [Payable] [bit] NULL, " +
                    " [Receivable] [bit] NULL, " +
                    " [GuarrantyCheck] [bit] NULL, " +
                    " [GuarrantyNotes] [nvarchar](max) NULL, " +
                    " [ContractID] [int] NULL, " +
                    " [TaskID] [int] NULL, " +
                    " [GuarrantyExpireDate] [date] NULL, " +
                    " [GuarrantyExpireDateF] [nchar](10) NULL, " +
                    " [Void] [bit] NULL, " +
                    " [VoidBY] [nvarchar](50) NULL, " +
                    " [Collected] [bit] NULL, " +
                    " [CollectDate] [date] NULL, " +
                    " [CollectDateF] [nchar](10) NULL, " +
                    " [Bank] [nvarchar](50) NULL, " +
                    " [Branch] [nvarchar](50) NULL, " +
                    " [city] [nvarchar](50) NULL, " +
                    " [country] [nvarchar](50) NULL, " +
                    " [BankAccountNo] [nvarchar](50) NULL, " +
                    " [OfficialBank] [bit] NULL, " +
                    " [LocalBank] [bit] NULL, " +
                    " [RefrencedByClientID] [int] NULL, " +
                    " [RefrencedByFriendName] [nvarchar](50) NULL, " +
                    " [SerialNo] [nvarchar](50) NULL, " +
                    " [SeriNo] [nchar](10) NULL, " +
                    " [Bearer] [nvarchar](50) NULL, " +
                    " [isHamel] [bit] NULL, " +
                    " [image] [image] NULL, " +
                    " [imageAlbum] [int] NULL, " +
                    " [exist] [bit] NULL, " +
                    " [passed] [bit] NULL, " +
                    " [NSF] [bit] NULL, " +
                    " [ReturnedToPayer] [bit] NULL, " +
                    " [ReturnedToPayerDate] [date] NULL, " +
                    " [ReturnedToPayerDateF] [nchar](10) NULL, " +
                    " [ReturnedToPayerVoucherID] [int] NULL)"
            ' Only id is NOT NULL in this table.
            Case 8
                ' AccountID, ParentID and LastVoucherID are plain int columns with no foreign key.
                ' Nothing stops them from holding a number that matches no row anywhere. manager
                ' allows 100 characters, while the other text columns of fixed length stop at 50.
                sql = "CREATE TABLE [clients]( " +
                    " [id] [int] Not NULL, " +
                    " [AccountID] [int] NULL, " +
                    " [name] [nvarchar](50) NULL, " +
                    " [description] [nvarchar](max) NULL, " +
                    " [business] [nvarchar](50) NULL, " +
                    " [HasBought] [bit] NULL, " +
                    " [HasSell] [bit] NULL, " +
                    " [LastVoucherID] [int] NULL, " +
                    " [phone] [nvarchar](50) NULL, " +
                    " [tel] [nvarchar](50) NULL, " +
                    " [tel2] [nvarchar](50) NULL, " +
                    " [mobile] [nvarchar](50) NULL, " +
                    " [mobile2] [nvarchar](50) NULL, " +
                    " [fax] [nvarchar](50) NULL, " +
                    " [fax2] [nvarchar](50) NULL, " +
                    " [address] [nvarchar](50) NULL, " +
                    " [city] [nvarchar](50) NULL, " +
                    " [manager] [nvarchar](100) NULL, " +
                    " [ceo] [nvarchar](50) NULL, " +
                    " [country] [nvarchar](50) NULL, " +
                    " [billingAddress] [nvarchar](50) NULL, " +
                    " [BillingEmail] [nvarchar](50) NULL, " +
                    " [DeliveryAddress] [nvarchar](50) NULL, " +
                    " [DeliveryEmail] [nvarchar](50) NULL, " +
                    " [image] [image] NULL, " +
                    " [ParentID] [int] NULL, " +
                    " [imageAlbum] [int] NULL)"

            ' Only id is NOT NULL in this table.
            Case 9
                ' cardno is nvarchar(16), so leading zeros are kept as typed, and a value longer
                ' than 16 characters is rejected under default settings. cno_barcode is
                ' nvarchar(max). IDCardScan, NationalIDScan and FacePhoto use the image type,
                ' which holds up to about 2 GB of binary data per value. balance and credit are
                ' decimal(18,2).
                sql = "CREATE TABLE [creditcards]( " +
                    " [id] [int] Not NULL, " +
                    " [issue] [date] NULL, " +
                    " [expire] [date] NULL, " +
                    " [purchasePass] [nvarchar](50) NULL, " +
                    " [pass2nd] [nvarchar](50) NULL, " +
                    " [active] [bit] NULL, " +
                    " [nonactiveWhy] [nvarchar](250) NULL, " +
                    " [owner] [nvarchar](250) NULL, " +
                    " [ownerID] [int] NULL, " +
                    " [balance] [decimal](18, 2) NULL, " +
                    " [contractID] [int] NULL, " +
                    " [IDCardScan] [image] NULL, " +
                    " [NationalIDScan] [image] NULL, " +
                    " [FacePhoto] [image] NULL, " +
                    " [credit] [decimal](18, 2) NULL, " +
                    " [cardno] [nvarchar](16) NULL, " +
                    " [toPrint] [bit] NULL, " +
                    " [IssueFa] [nvarchar](50) NULL, " +
                    " [ExpireFa] [nvarchar](50) NULL, " +
                    " [IssueAr] [nvarchar](50) NULL, " +
                    " [ExpireAr] [nvarchar](50) NULL, " +
                    " [cno_barcode] [nvarchar](max) NULL)"
            ' This is the table that addInitialCurrency fills. id and symbol are its NOT NULL
            ' columns.
            Case 10
                ' rate and baserate are numeric(18,10), with eight integer digits and ten
                ' decimals, so the largest value they hold is 99999999.9999999999. price is
                ' numeric(18,5). The table has both a date column and an fdate text column, and
                ' neither is linked to the other.
                sql = "CREATE TABLE [currency]( " +
                    " [id] [int] Not NULL, " +
                    " [symbol] [nvarchar](50) Not NULL, " +
                    " [SymbolName] [nvarchar](100) NULL, " +
                    " [fdate] [nvarchar](50) NULL, " +
                    " [date] [date] NULL, " +
                    " [cdesc] [nvarchar](250) NULL, " +
                    " [price] [decimal](18, 5) NULL, " +
                    " [BaseName] [nvarchar](100) NULL, " +
                    " [isbase] [bit] NULL, " +
                    " [rate] [numeric](18, 10) NULL, " +
                    " [baserate] [numeric](18, 10) NULL)"
            ' Only id is NOT NULL in this table.
            Case 11
                ' filecontent is varbinary(max) and photo is image. Both hold binary data and are
                ' read through SqlClient as Byte arrays.
                sql = "CREATE TABLE [files]( " +
                    " [id] [int] Not NULL, " +
                    " [title] [nvarchar](50) NULL, " +
                    " [filecontent] [varbinary](max) NULL, " +
                    " [description] [nvarchar](max) NULL, " +
                    " [photo] [image] NULL)"
            ' No column here is NOT NULL. The table shares the FoodOrderID column with
            ' FoodOrders_Hdrs, and sortno orders the lines within one FoodOrderID.
            Case 12
                ' qty is int, unlike the numeric(18,3) quantities in assemblies and
                ' invoice_details. Fractions cannot be stored: an INSERT of the literal 1.5 stores
                ' 1. FoodName is a text copy kept alongside foodID, so it does not follow later
                ' edits to the foods table.
                sql = "CREATE TABLE [foodOrder_dtls]( " +
                    " [FoodOrderID] [int] NULL, " +
                    " [sortno] [int] NULL, " +
                    " [foodID] [int] NULL, " +
                    " [FoodName] [nvarchar](50) NULL, " +
                    " [description] [nvarchar](250) NULL, " +
                    " [qty] [int] NULL)"
            ' Every column is nullable, FoodOrderID included.
            Case 13
                ' The parts of an order's amount, FoodAmount, ServiceAmount, TaxAmount,
                ' ExtraAmount and DeliveryAmount, are separate numeric(18,2) columns, and there is
                ' no total column. Any total must be summed. With a plain + a single NULL part
                ' makes the sum NULL, so 20.00 + NULL gives NULL unless each part is wrapped in
                ' ISNULL or COALESCE.
                sql = "CREATE TABLE [FoodOrders_Hdrs]( " +
                    " [FoodOrderID] [int] NULL, " +
                    " [tableNo] [int] NULL, " +
                    " [ClientID] [int] NULL, " +
                    " [ClientName] [nvarchar](50) NULL, " +
                    " [OutCall] [bit] NULL, " +
                    " [Address] [nvarchar](250) NULL, " +
                    " [Paid] [bit] NULL, " +
                    " [FoodAmount] [numeric](18, 2) NULL, " +
                    " [ServiceAmount] [numeric](18, 2) NULL, " +
                    " [TaxAmount] [numeric](18, 2) NULL, " +
                    " [ExtraAmount] [numeric](18, 2) NULL, " +
                    " [DeliveryAmount] [numeric](18, 2) NULL, " +
                    " [barcode] [nvarchar](50) NULL, " +
                    " [ClientPhone] [nvarchar](50) NULL, " +
                    " [ClientMobile] [nvarchar](50) NULL, " +
                    " [ClientSubscribeNo] [nvarchar](50) NULL, " +
                    " [ClientVIP] [bit] NULL, " +
                    " [CreditCardNo] [nvarchar](50) NULL, " +
                    " [CreditCardName] [nvarchar](50) NULL, " +
                    " [CreditCardBank] [nvarchar](50) NULL, " +
                    " [PosRefNo] [nvarchar](50) NULL)"
            ' Every column is nullable, id included.
            Case 14
                ' price is numeric(18,0), which keeps no decimals. An insert of 12.75 is rounded
                ' and stored as 13.
                sql = "CREATE TABLE [foods]( " +
                    " [id] [int] NULL, " +
                    " [title] [nvarchar](50) NULL, " +
                    " [description] [nvarchar](250) NULL, " +
                    " [price] [numeric](18, 0) NULL, " +
                    " [image] [image] NULL)"
            ' Every column is nullable, id included.
            Case 15
                ' weight is numeric(18,6), with 12 integer digits and 6 decimals, so 3.1234567 is
                ' stored as 3.123457. sell, buy, change and refining are separate bits, and
                ' nothing in the table limits how many of them are set on one row. The money
                ' columns keep two decimals.
                sql = "CREATE TABLE [Gold_invoices]( " +
                    " [id] [int] NULL, " +
                    " [voucherID] [int] NULL, " +
                    " [customerID] [int] NULL, " +
                    " [CustomerName] [nvarchar](50) NULL, " +
                    " [CashCustomer] [bit] NULL, " +
                    " [sell] [bit] NULL, " +
                    " [buy] [bit] NULL, " +
                    " [change] [bit] NULL, " +
                    " [refining] [bit] NULL, " +
                    " [weight] [numeric](18, 6) NULL, " +
                    " [MetalType] [int] NULL, " +
                    " [GoldPricePerGr750] [numeric](18, 2) NULL, " +
                    " [wage] [numeric](18, 2) NULL, " +
                    " [tax] [numeric](18, 2) NULL, " +
                    " [extra] [numeric](18, 2) NULL, " +
                    " [freight] [numeric](18, 2) NULL, " +
                    " [TestID] [int] NULL, " +
                    " [CashierID] [int] NULL, " +
                    " [OperatorEnterID] [int] NULL, " +
                    " [invoicescan] [image] NULL, " +
                    " [Branded] [bit] NULL, " +
                    " [Brander] [nvarchar](50) NULL)"

            ' Every column is nullable, id included.
            Case 16
                ' The four test prices and UnkowenPrice are numeric(18,2). logo and
                ' CertificateImage store binary data in the row itself, and imageID is a separate
                ' int column. Text1Pakat to Text3Pakat allow 450 characters each.
                sql = "CREATE TABLE [Gold_Labratory_Profile]( " +
                    " [id] [int] NULL, " +
                    " [active] [bit] NULL, " +
                    " [labratoryName] [nvarchar](50) NULL, " +
                    " [manager] [nvarchar](50) NULL, " +
                    " [footer] [nvarchar](250) NULL, " +
                    " [logo] [image] NULL, " +
                    " [GoldTestPrice] [numeric](18, 2) NULL, " +
                    " [SilverTestPrice] [numeric](18, 2) NULL, " +
                    " [PlatiniumTestPrice] [numeric](18, 2) NULL, " +
                    " [JewelryTestPrice] [numeric](18, 2) NULL, " +
                    " [UnkowenPrice] [numeric](18, 2) NULL, " +
                    " [Text1Pakat] [nvarchar](450) NULL, " +
                    " [Text2Pakat] [nvarchar](450) NULL, " +
                    " [Text3Pakat] [nvarchar](450) NULL, " +
                    " [Phone1] [nvarchar](50) NULL, " +
                    " [Phone2] [nvarchar](50) NULL, " +
                    " [Email] [nvarchar](50) NULL, " +
                    " [EcoNo] [nvarchar](50) NULL, " +
                    " [TaxNo] [nvarchar](50) NULL, " +
                    " [Address] [nvarchar](50) NULL, " +
                    " [City] [nvarchar](50) NULL, " +
                    " [Country] [nvarchar](50) NULL, " +
                    " [GoldUnionNo] [nvarchar](50) NULL, " +
                    " [CertificateImage] [image] NULL, " +
                    " [imageID] [int] NULL)"
            ' Every column is nullable, id and testno included.
            Case 17
                ' SampleWeight is numeric(5,3), so its largest value is 99.999, and an insert of
                ' 100 fails with an arithmetic overflow; MainWeight, as numeric(18,3), goes much
                ' higher. TestSample1 to TestSample6 are numeric(8,6), with two integer digits and
                ' six decimals, up to 99.999999. RayAvarage and RayResult are numeric(5,2), up to
                ' 999.99. TimeIN and TimeOut are time(7), accurate to 100 nanoseconds.
                ' CurrencyRate is numeric(18,2), so 0.855 becomes 0.86.
                sql = "CREATE TABLE [Gold_tests]( " +
                    " [id] [int] NULL, " +
                    " [testno] [int] NULL, " +
                    " [clientID] [int] NULL, " +
                    " [ClientName] [nvarchar](50) NULL, " +
                    " [CashCustomer] [bit] NULL, " +
                    " [MainWeight] [numeric](18, 3) NULL, " +
                    " [SampleWeight] [numeric](5, 3) NULL, " +
                    " [date] [date] NULL, " +
                    " [FDate] [nchar](10) NULL, " +
                    " [TimeIN] [time](7) NULL, " +
                    " [TimeOut] [time](7) NULL, " +
                    " [SampleType] [int] NULL, " +
                    " [MetalType] [int] NULL, " +
                    " [MetalName] [nvarchar](50) NULL, " +
                    " [TestSample1] [numeric](8, 6) NULL, " +
                    " [TestSample2] [numeric](8, 6) NULL, " +
                    " [TestSample3] [numeric](8, 6) NULL, " +
                    " [TestSample4] [numeric](8, 6) NULL, " +
                    " [TestSample5] [numeric](8, 6) NULL, " +
                    " [TestSample6] [numeric](8, 6) NULL, " +
                    " [TestMethod] [int] NULL, " +
                    " [Delivered] [bit] NULL, " +
                    " [DeliverPackat] [date] NULL, " +
                    " [DeliverPackatF] [nchar](10) NULL, " +
                    " [paid] [bit] NULL, " +
                    " [Amount] [numeric](18, 2) NULL, " +
                    " [VoucherID] [int] NULL, " +
                    " [UserVoucherID] [nvarchar](50) NULL, " +
                    " [ClientVoucherID] [nvarchar](50) NULL, " +
                    " [SerialNo] [nvarchar](50) NULL, " +
                    " [Year] [int] NULL, " +
                    " [description] [nvarchar](450) NULL, " +
                    " [RayAvarage] [numeric](5, 2) NULL, " +
                    " [RayResult] [numeric](5, 2) NULL, " +
                    " [image] [image] NULL, " +
                    " [imageID] [int] NULL, " +
                    " [TestOperatorID] [int] NULL, " +
                    " [EnterOperaorID] [int] NULL, " +
                    " [complained] [bit] NULL, " +
                    " [ComplainTXT] [nvarchar](550) NULL, " +
                    " [ComplainScan] [image] NULL, " +
                    " [currencyID] [int] NULL, " +
                    " [CurrencyRate] [numeric](18, 2) NULL, " +
                    " [GoldPricePerGram750] [numeric](18, 2) NULL)"
            ' id, sortno and image are NOT NULL, so a row cannot be saved without picture data.
            Case 18
                ' originalImage, width and height may be left NULL. Several other tables hold an
                ' int named imageAlbum, imageID or imageid, and none is tied to this table by a
                ' foreign key. Whatever such a number points at is left to the code that reads it.
                sql = "CREATE TABLE [images]( " +
                    " [id] [int] Not NULL, " +
                    " [sortno] [int] Not NULL, " +
                    " [image] [image] Not NULL, " +
                    " [description] [nvarchar](350) NULL, " +
                    " [albumid] [int] NULL, " +
                    " [originalImage] [image] NULL, " +
                    " [width] [int] NULL, " +
                    " [height] [int] NULL)"
            ' Only id is NOT NULL in this table. It is the seventh column, not the first.
            Case 19
                ' cardno is int here, which holds at most 2,147,483,647, ten digits. In
                ' creditcards, cardno is text of up to 16 characters. Moving a value between the
                ' two needs a conversion, and any number above that limit does not fit this
                ' column. balance, LastAmount and CreditAmount are decimal(18,2).
                sql = "CREATE TABLE [InternalCreditCards]( " +
                    " [cardno] [int] NULL, " +
                    " [isdate] [date] NULL, " +
                    " [purpass] [nvarchar](50) NULL, " +
                    " [active] [bit] NULL, " +
                    " [nonactive_reason] [nvarchar](250) NULL, " +
                    " [expire] [date] NULL, " +
                    " [id] [int] Not NULL, " +
                    " [ownerID] [int] NULL, " +
                    " [OwnerName] [nvarchar](50) NULL, " +
                    " [pass2nd] [nvarchar](50) NULL, " +
                    " [balance] [decimal](18, 2) NULL, " +
                    " [transQty] [int] NULL, " +
                    " [LastTransDate] [date] NULL, " +
                    " [LastAmount] [decimal](18, 2) NULL, " +
                    " [LastInvalidLoginDate] [date] NULL, " +
                    " [LastInvalidLoginQty] [int] NULL, " +
                    " [CreditAmount] [decimal](18, 2) NULL, " +
                    " [IDScan] [image] NULL, " +
                    " [IDCard] [image] NULL, " +
                    " [PhotoScan] [image] NULL, " +
                    " [contractID] [int] NULL)"
            ' Only id is NOT NULL in this table.
            Case 20
                ' Total is a stored column, not a computed one, so it does not change when qty,
                ' price, discount or TaxAmount change later; whatever writes a row sets it. qty
                ' and row_balance keep three decimals, and price keeps two. CurrencyRate is
                ' numeric(18,2), while currency.rate keeps ten decimals, so a rate of 0.855 copied
                ' here is stored as 0.86.
                sql = "CREATE TABLE [invoice_details]( " +
                    " [id] [int] Not NULL, " +
                    " [vtype] [int] NULL, " +
                    " [invoiceID] [int] NULL, " +
                    " [sortno] [int] NULL, " +
                    " [itemID] [int] NULL, " +
                    " [qty] [numeric](18, 3) NULL, " +
                    " [price] [numeric](18, 2) NULL, " +
                    " [StoreID] [int] NULL, " +
                    " [discount] [numeric](18, 2) NULL, " +
                    " [TaxAmount] [numeric](18, 2) NULL, " +
                    " [description] [nvarchar](max) NULL, " +
                    " [unitID] [int] NULL, " +
                    " [cartons] [int] NULL, " +
                    " [inCartons] [decimal](18, 3) NULL, " +
                    " [TotalinCartons] [decimal](18, 3) NULL, " +
                    " [Total] [numeric](18, 2) NULL, " +
                    " [row_balance] [numeric](18, 3) NULL, " +
                    " [image1] [image] NULL, " +
                    " [image2] [image] NULL, " +
                    " [imageid] [int] NULL, " +
                    " [width] [decimal](18, 3) NULL, " +
                    " [height] [decimal](18, 3) NULL, " +
                    " [lenght] [decimal](18, 3) NULL, " +
                    " [size] [decimal](18, 3) NULL, " +
                    " [wage] [numeric](18, 2) NULL, " +
                    " [WagePercent] [numeric](18, 2) NULL, " +
                    " [color] [nvarchar](50) NULL, " +
                    " [shape] [nvarchar](50) NULL, " +
                    " [SaleCondition] [nvarchar](50) NULL, " +
                    " [itemDescrption] [nvarchar](250) NULL, " +
                    " [serialid] [int] NULL, " +
                    " [serialno] [nvarchar](50) NULL, " +
                    " [currencyID] [int] NULL, " +
                    " [CurrencyRate] [numeric](18, 2) NULL)"
            ' Every column is nullable, id included.
            Case 21
                ' DiscountPercent is numeric(4,2), with two integer digits, so 99.99 is its
                ' maximum and an insert of 100 overflows. WagePercent, at numeric(5,2), reaches
                ' 999.99. WageAmount, at numeric(10,2), stops at 99999999.99. VisitorPercent and
                ' SalesPersonPercent are int, so a share such as 2.5 cannot be stored as given.
                ' Payable is a date column paired with the text column PayableFDate.
                sql = "CREATE TABLE [Invoice_header]( " +
                    " [id] [int] NULL, " +
                    " [date] [date] NULL, " +
                    " [fdate] [nchar](10) NULL, " +
                    " [invno] [nvarchar](50) NULL, " +
                    " [refno] [nvarchar](50) NULL, " +
                    " [description] [nvarchar](500) NULL, " +
                    " [clientID] [int] NULL, " +
                    " [type] [int] NULL, " +
                    " [deliveryAddress] [nvarchar](500) NULL, " +
                    " [BillingAddress] [nvarchar](500) NULL, " +
                    " [DebitInvAccountID] [int] NULL, " +
                    " [CreditInvAccountID] [int] NULL, " +
                    " [CurrencyID] [int] NULL, " +
                    " [image] [image] NULL, " +
                    " [invoiceFile] [varbinary](max) NULL, " +
                    " [Payable] [date] NULL, " +
                    " [PayableFDate] [nchar](10) NULL, " +
                    " [PayTermID] [int] NULL, " +
                    " [TaskID] [int] NULL, " +
                    " [ContractID] [int] NULL, " +
                    " [operatorID] [int] NULL, " +
                    " [BranchID] [int] NULL, " +
                    " [StationID] [int] NULL, " +
                    " [SalesPersonID] [int] NULL, " +
                    " [VisitorID] [int] NULL, " +
                    " [VisitorPercent] [int] NULL, " +
                    " [SalesPersonPercent] [int] NULL, " +
                    " [FrieghtCharge] [numeric](18, 2) NULL, " +
                    " [TaxID] [int] NULL, " +
                    " [TaxAmount] [numeric](18, 2) NULL, " +
                    " [DiscountPercent] [numeric](4, 2) NULL, " +
                    " [DiscountAmount] [numeric](18, 2) NULL, " +
                    " [WagePercent] [numeric](5, 2) NULL, " +
                    " [WageAmount] [numeric](10, 2) NULL, " +
                    " [PrintTextHeader] [nvarchar](max) NULL, " +
                    " [PrintTextFooter] [nvarchar](max) NULL, " +
                    " [CashAmountGot] [numeric](18, 2) NULL, " +
                    " [CheckAmountGot] [numeric](18, 2) NULL, " +
                    " [ATMAmountGot] [numeric](18, 2) NULL, " +
                    " [ImageAlbum] [int] NULL, " +
                    " [CashRegisterID] [int] NULL)"
            ' Every column is nullable, id included.
            Case 22
                ' id is bigint, the only bigint column in these scripts, and it is the last column
                ' rather than the first. The purchase and sales price columns are numeric(18,0)
                ' and round away decimals, so 9.50 is stored as 10. Available, QtyOnHand and
                ' OnPurchaseOrder keep three decimals. ProfitLoss, QtyOfSales and QtyOfPurchase
                ' use precision 25, giving them more integer digits than the other numeric columns
                ' here.
                sql = "CREATE TABLE [items]( " +
                    " [userid] [nvarchar](50) NULL, " +
                    " [barcode1] [nvarchar](50) NULL, " +
                    " [barcode2] [nvarchar](50) NULL, " +
                    " [name] [nvarchar](50) NULL, " +
                    " [TRAno] [nvarchar](50) NULL, " +
                    " [material] [nvarchar](50) NULL, " +
                    " [model] [nvarchar](50) NULL, " +
                    " [brand] [nvarchar](50) NULL, " +
                    " [country] [nvarchar](50) NULL, " +
                    " [partno] [nvarchar](50) NULL, " +
                    " [seri] [nvarchar](50) NULL, " +
                    " [Serialized] [bit] NULL, " +
                    " [serialID] [int] NULL, " +
                    " [assemblyID] [int] NULL, " +
                    " [isMaterial] [bit] NULL, " +
                    " [NonStock] [bit] NULL, " +
                    " [color] [nvarchar](50) NULL, " +
                    " [imageID] [int] NULL, " +
                    " [image] [image] NULL, " +
                    " [PerferedVendorID] [int] NULL, " +
                    " [PreferedBuyer] [int] NULL, " +
                    " [TopListNo] [int] NULL, " +
                    " [LastInvNo] [int] NULL, " +
                    " [LastPurchaseNo] [int] NULL, " +
                    " [Available] [numeric](18, 3) NULL, " +
                    " [QtyOnHand] [numeric](18, 3) NULL, " +
                    " [OnPurchaseOrder] [numeric](18, 3) NULL, " +
                    " [height] [numeric](18, 2) NULL, " +
                    " [width] [numeric](18, 2) NULL, " +
                    " [length] [numeric](18, 2) NULL, " +
                    " [UnitID] [int] NULL, " +
                    " [MinimuPurchasePrice] [numeric](18, 0) NULL, " +
                    " [MaxPurchasePrice] [numeric](18, 0) NULL, " +
                    " [MinimuSalesPrice] [numeric](18, 0) NULL, " +
                    " [MaxSalesPrice] [numeric](18, 0) NULL, " +
                    " [LastPurchasePrice] [numeric](18, 0) NULL, " +
                    " [LastSalesPrice] [numeric](18, 0) NULL, " +
                    " [row] [nvarchar](50) NULL, " +
                    " [columnn] [nvarchar](50) NULL, " +
                    " [floor] [nvarchar](50) NULL, " +
                    " [basketno] [nvarchar](50) NULL, " +
                    " [ProfitLoss] [numeric](25, 2) NULL, " +
                    " [QtyOfSales] [numeric](25, 3) NULL, " +
                    " [QtyOfPurchase] [numeric](25, 3) NULL, " +
                    " [storeId] [int] NULL, " +
                    " [imei] [nvarchar](50) NULL, " +
                    " [id] [bigint] NULL)"
            ' Every column is nullable, id included.
            Case 23
                ' body is nvarchar(max), but subject, title and email are limited to 50 characters
                ' each, so longer values are rejected under default settings. date and DateF store
                ' the same day in two forms, and nothing keeps them in step.
                sql = "CREATE TABLE [letters]( " +
                    " [id] [int] NULL, " +
                    " [title] [nvarchar](50) NULL, " +
                    " [subject] [nvarchar](50) NULL, " +
                    " [body] [nvarchar](max) NULL, " +
                    " [Receiver] [nvarchar](50) NULL, " +
                    " [ReceiverID] [int] NULL, " +
                    " [date] [date] NULL, " +
                    " [DateF] [nchar](10) NULL, " +
                    " [SentByEmail] [bit] NULL, " +
                    " [email] [nvarchar](50) NULL, " +
                    " [SentByFax] [bit] NULL, " +
                    " [FaxNo] [nvarchar](50) NULL, " +
                    " [CalledByPhone] [bit] NULL, " +
                    " [PhoneNo] [nvarchar](50) NULL, " +
                    " [DoneBy] [nvarchar](50) NULL, " +
                    " [DoneByOperator] [int] NULL, " +
                    " [image] [image] NULL, " +
                    " [imageAlbum] [int] NULL, " +
                    " [FilesID] [int] NULL)"
            ' Only id is NOT NULL in this table.
            Case 24
                ' LastLogin and LastInvalidLogin are date columns, and their times of day live
                ' separately in LastLoginTime and LastInvalidLoginTime, which are time(7). So a
                ' full login moment needs two columns read together, while users.lastlogin keeps
                ' both in one datetime column. AccessID is an int with no foreign key.
                sql = "CREATE TABLE [operator]( " +
                    " [id] [int] Not NULL, " +
                    " [operatorName] [nvarchar](50) NULL, " +
                    " [password] [nvarchar](50) NULL, " +
                    " [image] [image] NULL, " +
                    " [imageAlbum] [int] NULL, " +
                    " [email] [nvarchar](50) NULL, " +
                    " [blocked] [bit] NULL, " +
                    " [WhyBlocked] [nvarchar](50) NULL, " +
                    " [BlockedDate] [date] NULL, " +
                    " [AccessID] [int] NULL, " +
                    " [LastLogin] [date] NULL, " +
                    " [FirstLogin] [date] NULL, " +
                    " [LastInvalidLogin] [date] NULL, " +
                    " [FirstInvaqlidLogin] [date] NULL, " +
                    " [LastValidIPLogin] [nvarchar](50) NULL, " +
                    " [LastInvalid_IP_Login] [nvarchar](50) NULL, " +
                    " [LastLoginTime] [time](7) NULL, " +
                    " [LastInvalidLoginTime] [time](7) NULL)"
            ' Every column is nullable, id included.
            Case 25
                ' Purchase, Sales and offSales keep two decimals. offpercent is numeric(5,2), so
                ' its range ends at 999.99. SalesQty and PurchaseQty keep three decimals. Updated
                ' is a date column paired with the fixed-length text column FUpdated.
                sql = "CREATE TABLE [prices]( " +
                    " [id] [int] NULL, " +
                    " [itemID] [int] NULL, " +
                    " [ClientID] [int] NULL, " +
                    " [Purchase] [numeric](18, 2) NULL, " +
                    " [Sales] [numeric](18, 2) NULL, " +
                    " [Updated] [date] NULL, " +
                    " [FUpdated] [nchar](10) NULL, " +
                    " [SalesQty] [numeric](18, 3) NULL, " +
                    " [PurchaseQty] [numeric](18, 3) NULL, " +
                    " [offSales] [numeric](18, 2) NULL, " +
                    " [offpercent] [numeric](5, 2) NULL)"
            ' The key column here is named profileID rather than id, and it is the only NOT NULL
            ' column.
            Case 26
                ' Each Print_, Email_ and Fax_ column is an image column, holding binary data in
                ' the profile row itself. Nothing in the table limits how many rows have isActive
                ' set to 1. website allows 350 characters and email allows 250.
                sql = "CREATE TABLE [profiles]( " +
                    " [profileID] [int] Not NULL, " +
                    " [isActive] [bit] NULL, " +
                    " [Business] [nvarchar](50) NULL, " +
                    " [logo] [image] NULL, " +
                    " [imageAlbum] [int] NULL, " +
                    " [city] [nvarchar](50) NULL, " +
                    " [country] [nvarchar](50) NULL, " +
                    " [subtext] [nvarchar](50) NULL, " +
                    " [ecoNo] [nvarchar](50) NULL, " +
                    " [TaxNo] [nvarchar](50) NULL, " +
                    " [tel] [nvarchar](50) NULL, " +
                    " [tel2] [nvarchar](50) NULL, " +
                    " [fax] [nvarchar](50) NULL, " +
                    " [fax2] [nvarchar](50) NULL, " +
                    " [OfficeAddress] [nvarchar](50) NULL, " +
                    " [ShowroomAddress] [nvarchar](50) NULL, " +
                    " [ShowroomAddress2] [nvarchar](50) NULL, " +
                    " [manager] [nvarchar](50) NULL, " +
                    " [ceo] [nvarchar](50) NULL, " +
                    " [Print_invoice_header] [image] NULL, " +
                    " [Print_invoice_footer] [image] NULL, " +
                    " [Print_voucher_header] [image] NULL, " +
                    " [Print_Cash_RC] [image] NULL, " +
                    " [Print_Cash_Paid] [image] NULL, " +
                    " [Print_letter_a4] [image] NULL, " +
                    " [Print_letter_a5] [image] NULL, " +
                    " [Print_bill_7cm_header] [image] NULL, " +
                    " [Email_header] [image] NULL, " +
                    " [email] [nvarchar](250) NULL, " +
                    " [website] [nvarchar](350) NULL, " +
                    " [pobox] [nvarchar](100) NULL, " +
                    " [Fax_header] [image] NULL)"
            ' Every column is nullable, id included.
            Case 27
                ' percentage is numeric(5,2), so 12.345 is stored as 12.35 and 1000 overflows.
                ' maxSaleAmount, MinSaleAmount, LastSaleAmount and LastSalaryAmountGot keep two
                ' decimals. Each of the five photo columns holds binary data in the row.
                sql = "CREATE TABLE [salespersons]( " +
                    " [id] [int] NULL, " +
                    " [name] [nvarchar](50) NULL, " +
                    " [family] [nvarchar](50) NULL, " +
                    " [IDcard] [nvarchar](50) NULL, " +
                    " [nationality] [nvarchar](50) NULL, " +
                    " [mobile] [nvarchar](50) NULL, " +
                    " [email] [nvarchar](50) NULL, " +
                    " [position] [nvarchar](50) NULL, " +
                    " [percentage] [numeric](5, 2) NULL, " +
                    " [positioninSale] [int] NULL, " +
                    " [maxSaleAmount] [numeric](18, 2) NULL, " +
                    " [MinSaleAmount] [numeric](18, 2) NULL, " +
                    " [MaxSaleDate] [date] NULL, " +
                    " [MinSaleDate] [date] NULL, " +
                    " [LastSaleAmount] [numeric](18, 2) NULL, " +
                    " [LastSalesDate] [date] NULL, " +
                    " [FacePhoto] [image] NULL, " +
                    " [IdCardPhoto] [image] NULL, " +
                    " [VisaPhoto] [image] NULL, " +
                    " [passportPhoto] [image] NULL, " +
                    " [LabourCardPhoto] [image] NULL, " +
                    " [LastSalaryAmountGot] [numeric](18, 2) NULL, " +
                    " [LastSalaryAmountDate] [date] NULL, " +
                    " [LabourNo] [nvarchar](50) NULL, " +
                    " [department] [nvarchar](50) NULL, " +
                    " [accountID] [int] NULL)"
            ' Only id is NOT NULL in this table.
            Case 28
                ' A warranty is described by StartWarranty together with three separate ints:
                ' WarrantyDays, WarrantyMonth and WarrantyYears. No end date is stored, so finding
                ' one means adding each nullable part to StartWarranty, treating NULL parts as
                ' zero. WCompanySite allows 350 characters.
                sql = "CREATE TABLE [serials]( " +
                    " [id] [int] Not NULL, " +
                    " [sortno] [int] NULL, " +
                    " [serialno] [nvarchar](50) NULL, " +
                    " [autoserialno] [nvarchar](100) NULL, " +
                    " [imei] [nvarchar](50) NULL, " +
                    " [exist] [bit] NULL, " +
                    " [invno] [nvarchar](50) NULL, " +
                    " [journalID] [int] NULL, " +
                    " [WarrantyDays] [int] NULL, " +
                    " [WarrantyMonth] [int] NULL, " +
                    " [WarrantyYears] [int] NULL, " +
                    " [StartWarranty] [date] NULL, " +
                    " [WarrantyCompany] [nvarchar](50) NULL, " +
                    " [WCompanyTel] [nvarchar](50) NULL, " +
                    " [WCompanyFax] [nvarchar](50) NULL, " +
                    " [WCompanyCity] [nvarchar](50) NULL, " +
                    " [WCompanyCountry] [nvarchar](50) NULL, " +
                    " [WCompanyAddress] [nvarchar](50) NULL, " +
                    " [WCompanySite] [nvarchar](350) NULL, " +
                    " [barcode] [nvarchar](50) NULL, " +
                    " [bornno] [nvarchar](50) NULL)"
            ' Creates a one-column table with no id and no NOT NULL rule. An UPDATE on it changes
            ' nothing until a row has been inserted, and nothing limits it to one row.
            Case 29
                ' Because cashcus_account is the only column, its line has no trailing comma; any
                ' column added after it needs a comma before it. In every script, each column but
                ' the last ends with a comma and the last one is closed by the parenthesis.
                sql = "CREATE TABLE [setting01]( " +
                    " [cashcus_account] [int] NULL  " +
                    ")"
            ' Every column is nullable, id included.
            Case 30
                ' ip is nvarchar(50) text, wide enough for an IPv4 or IPv6 address string.
                ' messageID is an int with no foreign key.
                sql = "CREATE TABLE [stations]( " +
                    " [id] [int] NULL, " +
                    " [stationName] [nvarchar](50) NULL, " +
                    " [description] [nvarchar](max) NULL, " +
                    " [roomNo] [nvarchar](50) NULL, " +
                    " [Floor] [nvarchar](50) NULL, " +
                    " [department] [nvarchar](50) NULL, " +
                    " [building] [nvarchar](50) NULL, " +
                    " [city] [nvarchar](50) NULL, " +
                    " [country] [nvarchar](50) NULL, " +
                    " [tel] [nvarchar](50) NULL, " +
                    " [fax] [nvarchar](50) NULL, " +
                    " [email] [nvarchar](50) NULL, " +
                    " [messageID] [int] NULL, " +
                    " [ip] [nvarchar](50) NULL)"
            ' Only id is NOT NULL in this table.
            Case 31
                ' googleMapLink and description allow 550 characters, while address allows only
                ' 50. langtitude and Latitude are stored as text and need conversion for any
                ' numeric use.
                sql = "CREATE TABLE [stores]( " +
                    " [id] [int] Not NULL, " +
                    " [storeName] [nvarchar](50) NULL, " +
                    " [location] [nvarchar](50) NULL, " +
                    " [city] [nvarchar](50) NULL, " +
                    " [country] [nvarchar](50) NULL, " +
                    " [langtitude] [nvarchar](50) NULL, " +
                    " [Latitude] [nvarchar](50) NULL, " +
                    " [googleMapLink] [nvarchar](550) NULL, " +
                    " [Manager] [nvarchar](50) NULL, " +
                    " [tel] [nvarchar](50) NULL, " +
                    " [fax] [nvarchar](50) NULL, " +
                    " [address] [nvarchar](50) NULL, " +
                    " [description] [nvarchar](550) NULL, " +
                    " [imageid] [int] NULL)"
            ' Only id is NOT NULL in this table.
            Case 32
                ' DueDate and FromDate each have an nchar(10) text twin, DuedateF and FromDateF,
                ' and the table does not keep the pairs in step. ClientID, InvoiceID, JournalID,
                ' BranchID and StationID are plain ints with no foreign key.
                sql = "CREATE TABLE [tasks]( " +
                    " [id] [int] Not NULL, " +
                    " [title] [nvarchar](50) NULL, " +
                    " [description] [nvarchar](max) NULL, " +
                    " [isDone] [bit] NULL, " +
                    " [DueDate] [date] NULL, " +
                    " [DuedateF] [nchar](10) NULL, " +
                    " [FromDate] [date] NULL, " +
                    " [FromDateF] [nchar](10) NULL, " +
                    " [ClientID] [int] NULL, " +
                    " [InvoiceID] [int] NULL, " +
                    " [JournalID] [int] NULL, " +
                    " [BranchID] [int] NULL, " +
                    " [StationID] [int] NULL)"
            ' Only id is NOT NULL in this table.
            Case 33
                ' The four percent columns are numeric(5,2), which allows values up to 999.99.
                ' isDefault is a bit with no constraint, so several rows may have it set to 1 at
                ' once. Code that picks the default tax has to choose among them.
                sql = "CREATE TABLE [taxes]( " +
                    " [id] [int] Not NULL, " +
                    " [Title] [nvarchar](50) NULL, " +
                    " [description] [nvarchar](max) NULL, " +
                    " [percentOnSale] [numeric](5, 2) NULL, " +
                    " [PercentOnPurchase] [numeric](5, 2) NULL, " +
                    " [PercentonRent] [numeric](5, 2) NULL, " +
                    " [PercentonDelivery] [numeric](5, 2) NULL, " +
                    " [isDefault] [bit] NULL, " +
                    " [EconomyDepartment] [nvarchar](50) NULL, " +
                    " [EconomyRule] [nvarchar](50) NULL)"
            ' Every column is nullable, id included.
            Case 34
                ' maxDaytoPay is an int count and Interest is numeric(5,2), up to 999.99.
                sql = "CREATE TABLE [terms]( " +
                    " [id] [int] NULL, " +
                    " [title] [nvarchar](50) NULL, " +
                    " [description] [nvarchar](max) NULL, " +
                    " [maxDaytoPay] [int] NULL, " +
                    " [Interest] [numeric](5, 2) NULL)"
            ' Id, spelled with a capital I, and unit are the NOT NULL columns. Under a
            ' case-insensitive collation Id and id are the same name.
            Case 35
                ' rate keeps three decimals, so 0.0005 is rounded to 0.001. isbase is a bit, and
                ' nothing limits how many rows set it.
                sql = "CREATE TABLE [units]( " +
                    " [Id] [int] Not NULL, " +
                    " [isbase] [bit] NULL, " +
                    " [unit] [nvarchar](50) Not NULL, " +
                    " [rate] [numeric](18, 3) NULL, " +
                    " [description] [nvarchar](550) NULL)"

            ' Only id is NOT NULL in this table.
            Case 36
                ' lastlogin is datetime, so it holds both day and time in one column. email allows
                ' 450 characters, much more than the 50 allowed in operator.email. photo holds
                ' binary data.
                sql = "CREATE TABLE [users]( " +
                    " [id] [int] Not NULL, " +
                    " [password] [nvarchar](50) NULL, " +
                    " [name] [nvarchar](50) NULL, " +
                    " [email] [nvarchar](450) NULL, " +
                    " [lastlogin] [datetime] NULL, " +
                    " [lastIPLogin] [nvarchar](50) NULL, " +
                    " [photo] [image] NULL, " +
                    " [accessID] [int] NULL, " +
                    " [branchID] [int] NULL, " +
                    " [random] [int] NULL, " +
                    " [confirmed] [bit] NULL, " +
                    " [admin] [bit] NULL)"
            ' Every column is nullable, id included.
            Case 37
                ' accountID and imageAlbum are ints with no foreign key.
                sql = "CREATE TABLE [visitors]( " +
                    " [id] [int] NULL, " +
                    " [name] [nvarchar](50) NULL, " +
                    " [accountID] [int] NULL, " +
                    " [image] [image] NULL, " +
                    " [imageAlbum] [int] NULL)"
            ' Every column is nullable, ID included. The statement ends with a space after the
            ' closing parenthesis, and SQL Server ignores it.
            Case 38
                ' debit, credit, balance and the OrgCurency_ columns keep two decimals.
                ' CurrencyRate is numeric(18,10), the same as currency.rate, so a rate copied from
                ' there keeps all ten decimals. accountName and op_accountName are text copies
                ' kept alongside the ids and do not follow later renames in accounts. font here is
                ' nchar(10), while accounts.font is a bit.
                sql = "CREATE TABLE [voucher_dtls]( " +
                    " [ID] [int] NULL, " +
                    " [sortno] [int] NULL, " +
                    " [accountID] [int] NULL, " +
                    " [accountName] [nvarchar](150) NULL, " +
                    " [op_accountID] [int] NULL, " +
                    " [op_accountName] [nvarchar](150) NULL, " +
                    " [vdate] [date] NULL, " +
                    " [description] [nvarchar](300) NULL, " +
                    " [scanedDoc] [image] NULL, " +
                    " [ScandocsID] [image] NULL, " +
                    " [contractID] [int] NULL, " +
                    " [itemID] [int] NULL, " +
                    " [ServiceID] [int] NULL, " +
                    " [debit] [numeric](18, 2) NULL, " +
                    " [credit] [numeric](18, 2) NULL, " +
                    " [balance] [numeric](18, 2) NULL, " +
                    " [OrgCurency_debit] [numeric](18, 2) NULL, " +
                    " [OrgCurency_credit] [numeric](18, 2) NULL, " +
                    " [OrgCurency_balance] [numeric](18, 2) NULL, " +
                    " [StoreID] [int] NULL, " +
                    " [ClientID] [int] NULL, " +
                    " [CurrencyID] [int] NULL, " +
                    " [CurrencyRate] [numeric](18, 10) NULL, " +
                    " [CurrencyName] [nvarchar](50) NULL, " +
                    " [ReverseAccountID] [int] NULL, " +
                    " [ReverseAccountName] [nvarchar](150) NULL, " +
                    " [ChargeAccountID] [int] NULL, " +
                    " [ChargeAccountName] [nvarchar](150) NULL, " +
                    " [font] [nchar](10) NULL, " +
                    " [Bold] [bit] NULL, " +
                    " [Fcolor] [nchar](10) NULL, " +
                    " [Bcolor] [nchar](10) NULL, " +
                    " [underlined] [bit] NULL, " +
                    " [storedline] [bit] NULL, " +
                    " [TextisLeft] [bit] NULL, " +
                    " [TextisRight] [bit] NULL, " +
                    " [TextinCenter] [bit] NULL, " +
                    " [vouchertype] [int] NULL, " +
                    " [voucherid] [int] NULL) "
            ' Only id is NOT NULL in this table; voucherid is a separate, nullable column.
            Case 39
                ' The voucher date and entry date are each stored as a date column and as an
                ' nchar(10) twin: date and fdate, EntryDate and entryFdate, DateofApproved and
                ' fdateofApproved. CurrencyRate is numeric(18,10), matching currency.rate.
                ' PrintHeader and PrintFooter allow 850 characters.
                sql = "CREATE TABLE [voucher_hdr]( " +
                    " [id] [int] Not NULL, " +
                    " [voucherid] [int] NULL, " +
                    " [RefID] [nvarchar](50) NULL, " +
                    " [isTemp] [bit] NULL, " +
                    " [fdate] [nchar](10) NULL, " +
                    " [date] [date] NULL, " +
                    " [entryFdate] [nchar](10) NULL, " +
                    " [EntryDate] [date] NULL, " +
                    " [operatorID] [int] NULL, " +
                    " [ScanedDocsID] [int] NULL, " +
                    " [QuickScanedDoc] [image] NULL, " +
                    " [comments] [nvarchar](550) NULL, " +
                    " [contractID] [int] NULL, " +
                    " [VoucherType] [int] NULL, " +
                    " [VGroup] [int] NULL, " +
                    " [AbsID] [int] NULL, " +
                    " [Approved] [bit] NULL, " +
                    " [confirmed] [bit] NULL, " +
                    " [StoreID] [int] NULL, " +
                    " [AccountantID] [int] NULL, " +
                    " [AccountancyBYID] [int] NULL, " +
                    " [ArrangedBYID] [int] NULL, " +
                    " [PrintFooter] [nvarchar](850) NULL, " +
                    " [PrintHeader] [nvarchar](850) NULL, " +
                    " [currencyID] [int] NULL, " +
                    " [CurrencyRate] [numeric](18, 10) NULL, " +
                    " [ReverseAccountID] [int] NULL, " +
                    " [fdateofApproved] [nchar](10) NULL, " +
                    " [DateofApproved] [date] NULL, " +
                    " [Notsaved] [bit] NULL) "

            ' Numbers 40 to 45 are listed but yield the same empty string as Case Else, so
            ' TabelSql(42) and TabelSql(99) return identical results.
            Case 40
                sql = ""
            Case 41
                sql = ""
            Case 42
                sql = ""
            Case 43
                sql = ""
            Case 44
                sql = ""
            Case 45
                sql = ""
            ' Catches 0, negative numbers and anything above 45, and returns the empty string.
            Case Else
                sql = ""

        End Select

        ' A non-empty result is exactly one CREATE TABLE statement with no GO and no terminating
        ' semicolon, so it can be run alone as one command. An empty result contains no statement
        ' at all.
        Return sql
    End Function
End Class
End Namespace
