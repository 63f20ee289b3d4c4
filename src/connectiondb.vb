''' <summary>
''' The connection string of data.mdb in the program's folder, the file that main's backup and
''' restore copy.
''' </summary>
Module connectiondb
    Public con_str As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\data.mdb"
End Module
