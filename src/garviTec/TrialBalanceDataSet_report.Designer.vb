Namespace garviTec
'''<summary>
'''Declared by trial_balance as TrialBalanceDataSet_report and never filled there: a DataSet with no tables.
'''</summary>
Public Class TrialBalanceDataSet_report
    Inherits Global.System.Data.DataSet
End Class
End Namespace
