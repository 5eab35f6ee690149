''' <summary>
''' Holds shared names for the Access database, its lock file, the executable and two temporary
''' copies, plus backup and restore folders.
''' </summary>
Module Module1

    Public program_name As String = "จัดการฐานข้อมูลโปรแกรม lanveRix SaleStore"

    Public db_name As String = "database.mdb"
    Public db_log_name As String = "database.ldb"

    Public app_file_name As String = "belroZo.exe"

    Public temp_file1 As String = "tempbelroZo1.mdb"
    Public temp_file2 As String = "tempbelroZo2.mdb"

    ''' <summary>
    ''' Both folders start as Nothing, since no path is given here.
    ''' </summary>
    Public dir_backup As String
    Public dir_restore As String

End Module
