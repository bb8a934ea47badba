' Replacement for the maker's clsZIPMF library (postal code master look-up), written from what
' MT1201 calls. PostgreSQL (Npgsql) stands in for Oracle; the table is in MT1201.sql.
Imports Npgsql

Namespace clsZIPMF
    Public Class mclsZIPMF

        Structure Data
            Dim mintCD As Integer
            Dim mstrNM1 As String
            Dim mstrNM2 As String
        End Structure

        Public mcnnMate As NpgsqlConnection
        Public mobjcommDB As clsCommDB.mclsCommDB
        Public mudtZIPMF() As Data = New Data(0) {}

        '郵便番号が存在する時 True
        Public Function fnc郵便番号_get() As Boolean
            Using cmd As New NpgsqlCommand("SELECT nm1, nm2 FROM zipmf WHERE cd = @cd", mcnnMate)
                cmd.Parameters.AddWithValue("cd", mudtZIPMF(0).mintCD)
                Using dr As NpgsqlDataReader = cmd.ExecuteReader()
                    If Not dr.Read() Then Return False
                    mudtZIPMF(0).mstrNM1 = dr.GetString(0)
                    mudtZIPMF(0).mstrNM2 = dr.GetString(1)
                    Return True
                End Using
            End Using
        End Function

    End Class
End Namespace
