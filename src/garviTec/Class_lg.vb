Namespace garviTec
''' <summary>
''' Caption translator. startup calls lng unqualified and Accounts calls Class_lg.lng, so this is a
''' module. Language 1 (English) returns the text as given; language 2 (Farsi) returns the Farsi
''' caption the program itself gives the same control elsewhere (GJEntry/cash_in/cash_out/
''' expenseForm rtoleft, startup.farsi, Accounts_list/customers_list titles, account_statement's
''' Farsi date column), else the text as given.
''' </summary>
Public Module Class_lg
    Private ReadOnly farsicaptions As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase) From {
        {"G.Journal Entry", "ثبت سند حسابداری"},
        {"General Expenses", "ثبت هزینه ها"},
        {"Select Account", "انتخاب حساب"},
        {"S/N", "ردیف"},
        {"ACC #", "کد حساب"},
        {"Account Name", "نام حساب"},
        {"Details", "توضیحات"},
        {"Credit", "بستانکار"},
        {"Debit", "بدهکار"},
        {"Payer", "نام حساب"},
        {"Payee", "نام حساب"},
        {"Expense No", "کد حساب"},
        {"Expense Name", "نام حساب"},
        {"Description", "توضیحات"},
        {"DATE", "تاریخ"},
        {"CODE", "کد حساب"},
        {"Delete", "حذف"},
        {"Edit", "ویرایش"},
        {"S/No", "کد مرجع"},
        {"LEVEL", "سطح حساب"},
        {"posting", "حساب تفضیلی"},
        {"TYPE", "نوع حساب"},
        {"upid", "حساب کل"}}

    Public Function lng(ByVal text As String, ByVal languageid As Integer) As String
        If languageid = 2 AndAlso text IsNot Nothing AndAlso farsicaptions.ContainsKey(text) Then Return farsicaptions(text)
        Return text
    End Function
End Module
End Namespace
