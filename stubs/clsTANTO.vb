' Replacement for the maker's clsTANTO library (staff master look-up), written from what
' MT1201 calls. PostgreSQL (Npgsql) stands in for Oracle; the table is in MT1201.sql.
Imports Npgsql

Namespace clsTANTO
    Public Class mclsTANTO

        Public mcnnMate As NpgsqlConnection
        Public mobjcommDB As clsCommDB.mclsCommDB
        Public mintKAISYA As Integer
        Public mlngCD As Long
        Public mstrTANTO_Name As String
        Public mintPassWord As Integer
        Public mintLevel As Integer

        '会社・担当者が存在する時 True
        Public Function fncTANTO_Check() As Boolean
            Using cmd As New NpgsqlCommand("SELECT nm, password, level FROM tanto WHERE kaisya = @kaisya AND cd = @cd", mcnnMate)
                cmd.Parameters.AddWithValue("kaisya", mintKAISYA)
                cmd.Parameters.AddWithValue("cd", mlngCD)
                Using dr As NpgsqlDataReader = cmd.ExecuteReader()
                    If Not dr.Read() Then Return False
                    mstrTANTO_Name = dr.GetString(0)
                    mintPassWord = dr.GetInt32(1)
                    mintLevel = dr.GetInt32(2)
                    Return True
                End Using
            End Using
        End Function

    End Class
End Namespace
