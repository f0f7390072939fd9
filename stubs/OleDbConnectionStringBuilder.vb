' Stand-in for System.Data.OleDb.OleDbConnectionStringBuilder, compiled into the program: under
' Mono that class's constructor throws NotImplementedException. It parses the same OLE DB strings
' through System.Data.Common.DbConnectionStringBuilder, whose keys ignore case.
Namespace Global.System.Data.OleDb

    Friend Class OleDbConnectionStringBuilder
        Inherits System.Data.Common.DbConnectionStringBuilder

        Public Sub New(ByVal connectionString As String)
            Me.ConnectionString = connectionString
        End Sub

    End Class

End Namespace
