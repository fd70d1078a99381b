' Shared fields give process-wide state: three flags starting False and one integer starting at 1.
Namespace garviTec
Public Class myvars
    Public Shared existdatafile As Boolean
    Public Shared rtol As Boolean = False
    Public Shared extracttree As Boolean = False
    Public Shared lnguageid As Integer = 1
End Class
End Namespace
