' Seeds a chart of accounts by building one fixed insert into the accounts table for each account
' and running them in a single pass through addrecords. The rows form a tree. Each row's internal
' number is its id, a child names its parent by putting that number in upid, and level counts
' depth from a category head at level 0. Every parent row is inserted before any row that names it
' in upid, and each child's level is its parent's level plus one. Nothing is read back: each
' statement goes to sql_cmd_datafile in turn.
Namespace garviTec
Public Class initialrecords
    ''' <summary>
    ''' Shared, so it runs without an instance. With no As clause the declared return type is
    ''' Object, so callers receive True boxed. Nothing here inspects a result from sql_cmd_datafile,
    ''' so True comes back whenever none of the calls throws, and a throw part-way stops the
    ''' remaining inserts.
    ''' </summary>
    Public Shared Function addrecords()
        ' One string buffer is reused for every statement. Each assignment replaces the previous
        ' text entirely, so no statement carries over into the next.
        Dim sql As String
        Dim i As Integer = 0
        ' The column list must stay in step with the value tuple. In every insert here posting is
        ' 1, inactive is 0 and hits is 0. Values are inlined as SQL string literals in single
        ' quotes, so a name containing an apostrophe would need it doubled to stay inside its
        ' literal. Assets heads its block at level 0 with upid 0 and internal 1.
        sql = "insert into accounts(posting, type, inactive, upid, level," +
                "code, internal, Name ,details,FaNAME,hits) values " +
                "(1,        'A',        0,    0,     0,  '1000',       1," +
                "'Assets' , 'Assets Category','دارائی',0);"
        ' Each statement is sent as soon as it is built, so the inserts reach sql_cmd_datafile
        ' strictly in source order.
        sql_cmd_datafile(sql)
        ' Cash takes internal 2 and points at Assets through upid 1. Its level, 1, is one below
        ' the head's 0.
        sql = "insert into accounts(posting, type, inactive, upid, level, code, " +
                "internal, Name,details,FaNAME, hits) values " +
                "(1      ,'A'  , 0       ,1    , 1    ,'1010',2       ," +
                "'Cash' , 'Cash Group','وجه نقد',0);"
        sql_cmd_datafile(sql)
        ' Code '1010' repeats the code of its parent, Cash, so code is not unique across rows. The
        ' tree link goes through internal (here upid 2, naming Cash), not through code.
        sql = "insert into accounts(posting, type, inactive, upid, level, code , " +
                "internal, Name, details,FaNAME, hits) values " +
                "(1      ,'A'  , 0       ,2    , 2    ,'1010',60       ," +
                "'Cash on Hand' , 'Instant Cash','وجه نقد صندوق',0);"
        sql_cmd_datafile(sql)
        ' Petty Cash is a second child of Cash, with the same upid 2 and level 2 and the next
        ' internal number, 61.
        sql = "insert into accounts(posting, type, inactive, upid, level, code, " +
                "internal, Name,details,FaNAME, hits) values " +
                "(1, 'A', 0,2, 2,'1020',61,'Petty Cash' , 'Cash','وجه نقد تنخواه گردان',0);"
        sql_cmd_datafile(sql)
        ' Checking Account sits directly under Assets (upid 1, level 1) but takes internal 62.
        ' Internal values are unique here, but they are neither contiguous nor grouped by level.
        sql = "insert into accounts(posting, type, inactive, upid, level, code, " +
                "internal, Name,details,FaNAME, hits) values " +
                "(1, 'A', 0,1, 1,'1020',62,'Checking Account' , 'Accounts in Bank','حسابهای بانکی',0);"
        sql_cmd_datafile(sql)
        ' Both bank accounts name 62 in upid, so they rely on Checking Account being inserted
        ' above them. Their details field is an empty string.
        sql = "insert into accounts(posting, type, inactive, upid, level, code, " +
                "internal, Name,details,FaNAME, hits) values " +
                "(1, 'A', 0,62, 2,'1020',80,'Bank account # 1' , '','حساب بانک شماره یک',0);"
        sql_cmd_datafile(sql)
        sql = "insert into accounts(posting, type, inactive, upid, level, code, " +
                "internal, Name,details,FaNAME, hits) values " +
                "(1, 'A', 0,62, 2,'1030',81,'Bank Account # 2' , '','حساب بانک شماره دو',0);"
        sql_cmd_datafile(sql)
        ' Accounts Receivable takes internal 4, which Customer #1 below names as its parent.
        sql = "insert into accounts(posting, type, inactive, upid, level, code, " +
                "internal, Name,details,FaNAME, hits) values " +
                "(1, 'A', 0,1, 1,'1100',4,'Accounts Receivable' , 'Accounts Receivable','حسابهای دریافتنی',0);"
        sql_cmd_datafile(sql)
        ' Customer #1 is the only child of Accounts Receivable, and its details text repeats the
        ' parent's.
        sql = "insert into accounts(posting, type, inactive, upid, level, code, " +
                "internal, Name,details,FaNAME, hits) values " +
                "(1, 'A', 0,4, 2,'1100',63,'Customer #1' , 'Accounts Receivable','مشتری شماره یک',0);"
        sql_cmd_datafile(sql)
        ' No later row uses upid 5, so this allowance row has no children.
        sql = "insert into accounts(posting, type, inactive, upid, level, code, " +
                "internal, Name,details,FaNAME, hits) values " +
                "(1, 'A', 0,1, 1,'1150',5,'Allowance for Doubtful Account' , 'Accounts Receivable','حسابهای مشکوک الوصول',0);"
        sql_cmd_datafile(sql)
        ' Inventory (internal 6) heads the three level-2 rows inserted next, each with upid 6.
        sql = "insert into accounts(posting, type, inactive, upid, level, code, " +
                "internal, Name,details,FaNAME, hits) values " +
                "(1, 'A', 0,1, 1,'1200',6,'Inventory' , 'Inventory','موجودی کالا',0);"
        sql_cmd_datafile(sql)
        sql = "insert into accounts(posting, type, inactive, upid, level, code, " +
                "internal, Name,details,FaNAME, hits) values " +
                "(1, 'A', 0,6, 2,'1200',64,'Raw Materials Inventory' , 'Inventory','مواد اولیه',0);"
        sql_cmd_datafile(sql)
        sql = "insert into accounts(posting, type, inactive, upid, level, code, " +
                "internal, Name,details,FaNAME, hits) values " +
                "(1, 'A', 0,6, 2,'1250',65,'Work in Progress Inventory' , 'Inventory','کالای در جریان ساخت',0);"
        sql_cmd_datafile(sql)
        sql = "insert into accounts(posting, type, inactive, upid, level, code, " +
                "internal, Name,details,FaNAME, hits) values " +
                "(1, 'A', 0,6, 2,'1300',66,'Finished Goods Inventory' , 'Inventory','کالای ساخته شده',0);"
        sql_cmd_datafile(sql)
        ' Prepaid Expenses takes internal 9. Prepaid Rent and Prepaid Insurance follow it with
        ' upid 9 at level 2.
        sql = "insert into accounts(posting, type, inactive, upid, level, code, " +
                "internal, Name,details,FaNAME, hits) values " +
                "(1, 'A', 0,1, 1,'1400',9,'Prepaid Expenses' , 'Other Current Assets','پیش پرداخت هزینه ها',0);"
        sql_cmd_datafile(sql)
        sql = "insert into accounts(posting, type, inactive, upid, level, code, " +
                "internal, Name,details,FaNAME, hits) values " +
                "(1, 'A', 0,9, 2,'1400',67,'Prepaid Rent' , 'Other Current Assets','پیش پرداخت اجاره',0);"
        sql_cmd_datafile(sql)
        sql = "insert into accounts(posting, type, inactive, upid, level, code, " +
                "internal, Name,details,FaNAME, hits) values " +
                "(1, 'A', 0,9, 2,'1410',68,'Prepaid Insurance' , 'Other Current Assets','پیش پرداخت بیمه',0);"
        sql_cmd_datafile(sql)
        ' Property and Equipment (internal 10) is the parent of the next three rows, including the
        ' accumulated-depreciation row, whose FaNAME is an empty string.
        sql = "insert into accounts(posting, type, inactive, upid, level, code, " +
                "internal, Name,details,FaNAME, hits) values " +
                "(1, 'A', 0,1, 1,'1500',10,'Property and Equipment' , 'Fixed Assets','مستغلات و املاک',0);"
        sql_cmd_datafile(sql)
        sql = "insert into accounts(posting, type, inactive, upid, level, code, " +
                "internal, Name,details,FaNAME, hits) values " +
                "(1, 'A', 0,10, 2,'1500',69,'Plant Property and Equipment' , 'Fixed Assets','ساختمان',0);"
        sql_cmd_datafile(sql)
        sql = "insert into accounts(posting, type, inactive, upid, level, code, " +
                "internal, Name,details,FaNAME, hits) values " +
                "(1, 'A', 0,10, 2,'1900',70,'Accum. Depreciation - Prop&Eqt' , 'Accumulated Depreciation','',0);"
        sql_cmd_datafile(sql)
        sql = "insert into accounts(posting, type, inactive, upid, level, code, " +
                "internal, Name,details,FaNAME, hits) values " +
                "(1, 'A', 0,10, 2,'1910',71,'Office Building' , 'Accumulated Depreciation','ساختمان اداری',0);"
        sql_cmd_datafile(sql)
        ' Liability starts a new block with type 'L' at level 0. Unlike Assets, whose upid is 0,
        ' this head stores its own internal value 12 in upid. The Equity, Incomes, Cost of Sales
        ' and Expenses heads below follow the same self-reference pattern, so within this data a
        ' head is marked by level 0, not by a fixed upid value.
        sql = "insert into accounts(posting, type, inactive, upid, level, code, " +
                "internal, Name,details,FaNAME, hits) values " +
                "(1, 'L', 0,12,0,'2000',12,'Liability' , 'Liability','بدهیها',0);"
        sql_cmd_datafile(sql)
        ' Accounts Payable (internal 13) sits at level 1 under Liability. Supplier # 1 and Vendor
        ' # 1 hang under it with upid 13.
        sql = "insert into accounts(posting, type, inactive, upid, level, code, " +
                "internal, Name,details,FaNAME, hits) values " +
                "(1, 'L', 0,12, 1,'2100',13,'Accounts Payable' , 'Accounts Payable','حسابهای پرداختنی',0);"
        sql_cmd_datafile(sql)
        sql = "insert into accounts(posting, type, inactive, upid, level, code, " +
                "internal, Name,details,FaNAME, hits) values " +
                "(1, 'L', 0,13, 2,'2110',78,'Supplier # 1' , 'Accounts Payable',' تولیدکننده شماره یک',0);"
        sql_cmd_datafile(sql)
        sql = "insert into accounts(posting, type, inactive, upid, level, code, " +
                "internal, Name,details,FaNAME, hits) values " +
                "(1, 'L', 0,13, 2,'2120',79,'Vendor # 1' , 'Accounts Payable','فروشنده شماره یک',0);"
        sql_cmd_datafile(sql)
        ' Taxes Payable (internal 14) is the parent of the five level-2 tax rows that follow.
        ' Their codes do not ascend (2350 comes after 2380), so insertion order is not code order.
        sql = "insert into accounts(posting, type, inactive, upid, level, code, " +
                "internal, Name,details,FaNAME, hits) values " +
                "(1, 'L', 0,12, 1,'2310',14,'Taxes Payable' , 'Other Current Liabilities','مالیات پرداختنی',0);"
        sql_cmd_datafile(sql)
        ' Sales Tax Payable repeats its parent's code, '2310'.
        sql = "insert into accounts(posting, type, inactive, upid, level, code, " +
                "internal, Name,details,FaNAME, hits) values " +
                "(1, 'L', 0,14, 2,'2310',73,'Sales Tax Payable' , 'Other Current Liabilities','مالیات فروش',0);"
        sql_cmd_datafile(sql)

        sql = "insert into accounts(posting, type, inactive, upid, level, code, " +
                "internal, Name,details,FaNAME, hits) values " +
                "(1, 'L', 0,14, 2,'2330',74,'Federal Payroll Taxes Payable' , 'Other Current Liabilities','مالیات بر دستمزد',0);"
        sql_cmd_datafile(sql)
        sql = "insert into accounts(posting, type, inactive, upid, level, code, " +
                "internal, Name,details,FaNAME, hits) values " +
                "(1, 'L', 0,14, 2,'2370',75,'Local Taxes Payable' , 'Other Current Liabilities','مالیات محلی',0);"
        sql_cmd_datafile(sql)
        sql = "insert into accounts(posting, type, inactive, upid, level, code, " +
                "internal, Name,details,FaNAME, hits) values " +
                "(1, 'L', 0,14, 2,'2380',76,'Income Taxes Payable' , 'Other Current Liabilities','مالیات بردرآمد',0);"
        sql_cmd_datafile(sql)
        sql = "insert into accounts(posting, type, inactive, upid, level, code, " +
                "internal, Name,details,FaNAME, hits) values " +
                "(1, 'L', 0,14, 2,'2350',77,'State Payroll Taxes Payable' , 'Other Current Liabilities','مالیات دستمزد کار مرکزی',0);"
        sql_cmd_datafile(sql)
        ' From here to the end of the liability block, rows sit at level 1 directly under
        ' Liability (upid 12). FUTA Payable and SUTA Payable below carry an empty FaNAME.
        sql = "insert into accounts(posting, type, inactive, upid, level, code, " +
                "internal, Name,details,FaNAME, hits) values " +
                "(1, 'L', 0,12, 1,'2320',15,'Deductions Payable' , 'Other Current Liabilities','پرداختنی های کسر شونده',0);"
        sql_cmd_datafile(sql)
        sql = "insert into accounts(posting, type, inactive, upid, level, code, " +
                "internal, Name,details,FaNAME, hits) values " +
                "(1, 'L', 0,12, 1,'2340',17,'FUTA Payable' , 'Other Current Liabilities','',0);"
        sql_cmd_datafile(sql)
        sql = "insert into accounts(posting, type, inactive, upid, level, code, " +
                "internal, Name,details,FaNAME, hits) values " +
                "(1, 'L', 0,12, 1,'2360',19,'SUTA Payable' , 'Other Current Liabilities','',0);"
        sql_cmd_datafile(sql)
        sql = "insert into accounts(posting, type, inactive, upid, level, code, " +
                "internal, Name,details,FaNAME, hits) values " +
                "(1, 'L', 0,12, 1,'2400',22,'Customer Deposits' , 'Other Current Liabilities','واریزی های مشتریان',0);"
        sql_cmd_datafile(sql)
        sql = "insert into accounts(posting, type, inactive, upid, level, code, " +
                "internal, Name,details,FaNAME, hits) values " +
                "(1, 'L', 0,12, 1,'2500',23,'Current Portion Long-Term Debt' , 'Other Current Liabilities','بدهیهای بلند مدت جاری',0);"
        sql_cmd_datafile(sql)
        ' Long Term Debt-Noncurrent is the last 'L' row. The liability block ends at internal 24,
        ' and Equity takes 25.
        sql = "insert into accounts(posting, type, inactive, upid, level, code, " +
                "internal, Name,details,FaNAME, hits) values " +
                "(1, 'L', 0,12, 1,'2700',24,'Long Term Debt-Noncurrent' , 'Long Term Liabilities','بدهیهای بلندمدت غیر جاری',0);"
        sql_cmd_datafile(sql)


        ' Equity head: type 'E', level 0, with upid equal to its own internal value, 25. The three
        ' rows after it sit at level 1 with upid 25.
        sql = "insert into accounts(posting, type, inactive, upid, level, code, " +
                "internal, Name,details,FaNAME, hits) values " +
                "(1, 'E', 0,25, 0,'3000',25,'Equity' , 'Equity Header','سرمایه',0);"
        sql_cmd_datafile(sql)
        ' Retained Earnings, Members Contribution and Members Draw are all level-1 children of
        ' Equity. Only their code, internal number and text fields differ.
        sql = "insert into accounts(posting, type, inactive, upid, level, code, " +
                "internal, Name,details,FaNAME, hits) values " +
                "(1, 'E', 0,25, 1,'3900',26,'Retained Earnings' , 'Equity-Retained Earnings','سرمایه جاری',0);"
        sql_cmd_datafile(sql)
        sql = "insert into accounts(posting, type, inactive, upid, level, code, " +
                "internal, Name,details,FaNAME, hits) values " +
                "(1, 'E', 0,25, 1,'3920',27,'Members Contribution' , 'Equity-gets closed','سهم اعضا',0);"
        sql_cmd_datafile(sql)
        sql = "insert into accounts(posting, type, inactive, upid, level, code, " +
                "internal, Name,details,FaNAME, hits) values " +
                "(1, 'E', 0,25, 1,'3930',28,'Members Draw' , 'Equity-gets closed','برداشت شرکا',0);"
        sql_cmd_datafile(sql)
        ' Incomes head: type 'I', with internal and upid both 29. All of its children are at level
        ' 1, with no deeper rows.
        sql = "insert into accounts(posting, type, inactive, upid, level, code, " +
                "internal, Name,details,FaNAME, hits) values " +
                "(1, 'I', 0,29, 0,'4000',29,'Incomes' , 'Income','درآمد',0);"
        sql_cmd_datafile(sql)
        sql = "insert into accounts(posting, type, inactive, upid, level, code, " +
                "internal, Name,details,FaNAME, hits) values " +
                "(1, 'I', 0,29, 1,'4050',30,'Sales Income' , 'Income','درآمد فروش',0);"
        sql_cmd_datafile(sql)
        sql = "insert into accounts(posting, type, inactive, upid, level, code, " +
                "internal, Name,details,FaNAME, hits) values " +
                "(1, 'I', 0,29, 1,'4100',31,'Interest Income' , 'Income','درآمد بهره',0);"
        sql_cmd_datafile(sql)
        sql = "insert into accounts(posting, type, inactive, upid, level, code, " +
                "internal, Name,details,FaNAME, hits) values " +
                "(1, 'I', 0,29, 1,'4200',32,'Other Income' , 'Income','درآمد متفرقه',0);"
        sql_cmd_datafile(sql)
        ' Purchase Discounts and the following Service Income both use code '4900'. They stay
        ' distinct through their internal numbers, 33 and 82.
        sql = "insert into accounts(posting, type, inactive, upid, level, code, " +
                "internal, Name,details,FaNAME, hits) values " +
                "(1, 'I', 0,29, 1,'4900',33,'Purchase Discounts' , 'Income','تخفیفات دریافتی خرید',0);"
        sql_cmd_datafile(sql)
        sql = "insert into accounts(posting, type, inactive, upid, level, code, " +
                "internal, Name,details,FaNAME, hits) values " +
                "(1, 'I', 0,29, 1,'4900',82,'Service Income' , 'Income','درآمد خدمات ارایه شده',0);"
        sql_cmd_datafile(sql)

        ' Cost of Sales head: type 'C', with internal and upid both 34. Its six children are flat
        ' at level 1, with internal 35 to 40.
        sql = "insert into accounts(posting, type, inactive, upid, level, code, " +
                "internal, Name,details,FaNAME, hits) values " +
                "(1, 'C', 0,34, 0,'5000',34,'Cost of Sales' , 'Cost of Sales','بهای فروش',0);"
        sql_cmd_datafile(sql)
        sql = "insert into accounts(posting, type, inactive, upid, level, code, " +
                "internal, Name,details,FaNAME, hits) values " +
                "(1, 'C', 0,34, 1,'5010',35,'Raw Materials Costs' , 'Cost of Sales','بهای مواد اولیه',0);"
        sql_cmd_datafile(sql)
        sql = "insert into accounts(posting, type, inactive, upid, level, code, " +
                "internal, Name,details,FaNAME, hits) values " +
                "(1, 'C', 0,34, 1,'5100',36,'Direct Labor', 'Cost of Sales','دستمزد مستقیم',0);"
        sql_cmd_datafile(sql)
        sql = "insert into accounts(posting, type, inactive, upid, level, code, " +
                "internal, Name,details,FaNAME, hits) values " +
                "(1, 'C', 0,34, 1,'5200',37,'Indirect Labor' , 'Cost of Sales','دستمزد غیر مستقیم',0);"
        sql_cmd_datafile(sql)
        sql = "insert into accounts(posting, type, inactive, upid, level, code, " +
                "internal, Name,details,FaNAME, hits) values " +
                "(1, 'C', 0,34, 1,'5300',38,'Cost of Sales-Freight' , 'Cost of Sales','هزینه حمل مواد',0);"
        sql_cmd_datafile(sql)
        sql = "insert into accounts(posting, type, inactive, upid, level, code, " +
                "internal, Name,details,FaNAME, hits) values " +
                "(1, 'C', 0,34, 1,'5400',39,'Cost of Sales-Salary & Wage' , 'Cost of Sales','هزینه سربار',0);"
        sql_cmd_datafile(sql)
        sql = "insert into accounts(posting, type, inactive, upid, level, code, " +
                "internal, Name,details,FaNAME, hits) values " +
                "(1, 'C', 0,34, 1,'5900',40,'Inventory Adjustments' , 'Cost of Sales','هزینه ساخت',0);"
        sql_cmd_datafile(sql)

        ' Expenses head: type 'X', with internal and upid both 41. This block has two nested
        ' groups, Tax Expense (44) and Office Expenses (48).
        sql = "insert into accounts(posting, type, inactive, upid, level, code, " +
                "internal, Name,details,FaNAME, hits) values " +
                "(1, 'X', 0,41, 0,'6000',41,'Expenses' , 'Expenses','هزینه ها',0);"
        sql_cmd_datafile(sql)
        sql = "insert into accounts(posting, type, inactive, upid, level, code, " +
                "internal, Name,details,FaNAME, hits) values " +
                "(1, 'X', 0,41, 1,'6010',42,'Wages Expense' , 'Expenses','هزینه دستمزد',0);"
        sql_cmd_datafile(sql)
        sql = "insert into accounts(posting, type, inactive, upid, level, code, " +
                "internal, Name,details,FaNAME, hits) values " +
                "(1, 'X', 0,41, 1,'6050',43,'Employee Benefit Programs Exp' , 'Expenses','هزینه پاداش',0);"
        sql_cmd_datafile(sql)
        ' Bad Debt Expense (internal 45) is inserted before Tax Expense (internal 44), so internal
        ' values need not ascend in insertion order. The order that does hold is parent before
        ' child.
        sql = "insert into accounts(posting, type, inactive, upid, level, code, " +
                "internal, Name,details,FaNAME, hits) values " +
                "(1, 'X', 0,41, 1,'6150',45,'Bad Debt Expense' , 'Expenses','هزینه عقب افتادگی حسابها',0);"
        sql_cmd_datafile(sql)
        sql = "insert into accounts(posting, type, inactive, upid, level, code, " +
                "internal, Name,details,FaNAME, hits) values " +
                "(1, 'X', 0,41, 1,'6100',44,'Tax Expense' , 'Expenses','هزینه مالیات ها',0);"
        sql_cmd_datafile(sql)
        ' Payroll Tax Expense shares code '6100' with its parent, Tax Expense. Like the next two
        ' rows, it names 44 in upid at level 2.
        sql = "insert into accounts(posting, type, inactive, upid, level, code, " +
                "internal, Name,details,FaNAME, hits) values " +
                "(1, 'X', 0,44, 2,'6100',83,'Payroll Tax Expense' , 'Expenses','هزینه مالیات حقوق کارکنان',0);"
        sql_cmd_datafile(sql)
        sql = "insert into accounts(posting, type, inactive, upid, level, code, " +
                "internal, Name,details,FaNAME, hits) values " +
                "(1, 'X', 0,44, 2,'6200',46,'Income Tax Expense' , 'Expenses','هزینه مالیات بر درآمد',0);"
        sql_cmd_datafile(sql)
        sql = "insert into accounts(posting, type, inactive, upid, level, code, " +
                "internal, Name,details,FaNAME, hits) values " +
                "(1, 'X', 0,44, 2,'6250',47,'Other Taxes Expense' , 'Expenses','هزینه مالیات های متفرقه',0);"
        sql_cmd_datafile(sql)
        ' Office Expenses (internal 48) comes before its five level-2 children. Rent or Lease
        ' Expense, the first of them, repeats its code '6300'.
        sql = "insert into accounts(posting, type, inactive, upid, level, code, " +
                "internal, Name,details,FaNAME, hits) values " +
                "(1, 'X', 0,41, 1,'6300',48,'Office Expenses' , 'Expenses','هزینه های اداری',0);"
        sql_cmd_datafile(sql)
        sql = "insert into accounts(posting, type, inactive, upid, level, code, " +
                "internal, Name,details,FaNAME, hits) values " +
                "(1, 'X', 0,48, 2,'6300',84,'Rent or Lease Expense' , 'Expenses','هزینه اجاره',0);"
        sql_cmd_datafile(sql)
        sql = "insert into accounts(posting, type, inactive, upid, level, code, " +
                "internal, Name,details,FaNAME, hits) values " +
                "(1, 'X', 0,48, 2,'6350',49,'Maintenance & Repairs Expense' , 'Expenses','هزینه تعمیرات',0);"
        sql_cmd_datafile(sql)
        sql = "insert into accounts(posting, type, inactive, upid, level, code, " +
                "internal, Name,details,FaNAME, hits) values " +
                "(1, 'X', 0,48, 2,'6400',50,'Utilities Expense' , 'Expenses','هزینه تجهیزات',0);"
        sql_cmd_datafile(sql)
        sql = "insert into accounts(posting, type, inactive, upid, level, code, " +
                "internal, Name,details,FaNAME, hits) values " +
                "(1, 'X', 0,48, 2,'6450',51,'Telephone Expense' , 'Expenses','هزینه تلفن',0);"
        sql_cmd_datafile(sql)
        sql = "insert into accounts(posting, type, inactive, upid, level, code, " +
                "internal, Name,details,FaNAME, hits) values " +
                "(1, 'X', 0,48, 2,'6500',52,'Office Supplies Expense' , 'Expenses','هزینه لوازم اداری',0);"
        sql_cmd_datafile(sql)
        sql = "insert into accounts(posting, type, inactive, upid, level, code, " +
                "internal, Name,details,FaNAME, hits) values " +
                "(1, 'X', 0,48, 2,'6550',53,'Other Office Expense' , 'Expenses','دیگر هزینه های اداری',0);"
        sql_cmd_datafile(sql)
        ' The remaining rows return to level 1 directly under Expenses (upid 41).
        sql = "insert into accounts(posting, type, inactive, upid, level, code, " +
                "internal, Name,details,FaNAME, hits) values " +
                "(1, 'X', 0,41, 1,'6600',54,'Freight Expense' , 'Expenses','هزینه حمل و نقل',0);"
        sql_cmd_datafile(sql)
        sql = "insert into accounts(posting, type, inactive, upid, level, code, " +
                "internal, Name,details,FaNAME, hits) values " +
                "(1, 'X', 0,41, 1,'6650',55,'Service Charge Expense' , 'Expenses','هزینه خدمات دریافتی',0);"
        sql_cmd_datafile(sql)
        sql = "insert into accounts(posting, type, inactive, upid, level, code, " +
                "internal, Name,details,FaNAME, hits) values " +
                "(1, 'X', 0,41, 1,'6700',56,'Sales Disc-Expense Items' , 'Expenses','هزینه تخفیفات فروش',0);"
        sql_cmd_datafile(sql)
        sql = "insert into accounts(posting, type, inactive, upid, level, code, " +
                "internal, Name,details,FaNAME, hits) values " +
                "(1, 'X', 0,41, 1,'6750',57,'Insurance Expense' , 'Expenses','هزینه بیمه',0);"
        sql_cmd_datafile(sql)
        ' Depreciation Expense carries an empty FaNAME, as do three other rows in this method.
        sql = "insert into accounts(posting, type, inactive, upid, level, code, " +
                "internal, Name,details,FaNAME, hits) values " +
                "(1, 'X', 0,41, 1,'6800',58,'Depreciation Expense' , 'Expenses','',0);"
        sql_cmd_datafile(sql)
        sql = "insert into accounts(posting, type, inactive, upid, level, code, " +
                "internal, Name,details,FaNAME, hits) values " +
                "(1, 'X', 0,41, 1,'6850',59,'Gain/Loss - Sale of Assets Exp' , 'Expenses','سود و زیان فروش',0);"
        sql_cmd_datafile(sql)


        ' Reached only when every insert call above has returned without throwing.
        Return True
    End Function
End Class
End Namespace
