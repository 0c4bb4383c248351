' Placeholder: filled by the SqlServerCe stand-in work.
Namespace System.Data.SqlServerCe
End Namespace
