' Stand-in for the ERP's Microsoft SQL Server: its Turkish case-insensitive collation (the one the stand-in announces to
' the client, LCID 0x041F). It takes the place of SQLite's NOCASE, with which erp.sql declares every text column, in
' every SQLite connection of this process: text compares and sorts in Turkish order, case-insensitively by Turkish
' rules (i/İ, ı/I), and trailing spaces don't count, as in SQL Server. Outside this process NOCASE is SQLite's own.
<SqliteFunction(Name:="NOCASE", FuncType:=FunctionType.Collation)>
Public Class TurkishNoCase
    Inherits SqliteFunction

    Private Shared ReadOnly Turkish As New Globalization.CultureInfo("tr-TR")

    Public Overrides Function Compare(param1 As String, param2 As String) As Integer
        Return Turkish.CompareInfo.Compare(param1.TrimEnd(" "c).ToUpper(Turkish), param2.TrimEnd(" "c).ToUpper(Turkish), Globalization.CompareOptions.None)
    End Function
End Class
