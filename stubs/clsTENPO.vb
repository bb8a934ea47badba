' Replacement for the maker's clsTENPO library (store master); MT1201 only links it to the
' connection and the common object.
Namespace clsTENPO
    Public Class mclsTENPO
        Public mcnnMate As Npgsql.NpgsqlConnection
        Public mobjcommDB As clsCommDB.mclsCommDB
    End Class
End Namespace
