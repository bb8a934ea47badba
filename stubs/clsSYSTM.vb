' Replacement for the maker's clsSYSTM library (system master table access), written from
' what MT1201 calls. PostgreSQL (Npgsql) stands in for Oracle; the table is in MT1201.sql.
Imports System.Reflection
Imports Npgsql

Namespace clsSYSTM
    Public Class mclsSYSTM

        'システムマスター（列名はメンバー名の型接頭辞 mint/mstr/mdec を除いたもの）
        Structure Data
            Dim mintKAISYA As Integer
            Dim mstrNM As String
            Dim mstrZIPCD As String
            Dim mstrADDR1 As String
            Dim mstrADDR2 As String
            Dim mstrTEL As String
            Dim mstrFAX As String
            Dim mstrGENGONM As String
            Dim mintHOSEI As Integer
            Dim mintSIME As Integer
            Dim mintHAJIME As Integer
            Dim mintHABAN As Integer
            Dim mintSNBAN As Integer
            Dim mintTGBAN As Integer
            Dim mintIDBAN As Integer
            Dim mintUKBAN As Integer
            Dim mintSEIKY As Integer
            Dim mintTNBAN As Integer
            Dim mintMCBAN As Integer
            Dim mdecPRICE1 As Decimal
            Dim mdecPRICE2 As Decimal
            Dim mdecPRICE3 As Decimal
            Dim mdecPRICE4 As Decimal
            Dim mdecPRICE5 As Decimal
            Dim mdecPRICE6 As Decimal
            Dim mdecPRICE7 As Decimal
            Dim mdecPRICE8 As Decimal
            Dim mintS_TIME As Integer
            Dim mstrJANALDIR As String
            Dim mintSIRLOCK As Integer
            Dim mintURILOCK As Integer
            Dim mintHASU As Integer
            Dim mintHADENGYO As Integer
            Dim mintTOKGENDO As Integer
            Dim mintSIDENGYO As Integer
            Dim mintIDDENGYO As Integer
            Dim mintURDENGYO As Integer
            Dim mintTADENGYO As Integer
            Dim mintMULTI_TAX As Integer
            Dim mintTNMTNO As Integer
            Dim mstrPGMID As String
        End Structure

        Public mcnnMate As NpgsqlConnection
        Public mobjcommDB As clsCommDB.mclsCommDB
        Public mudtSYSTM() As Data = New Data(0) {}
        Public mlngTANTO As Long
        Public mbln有効(50) As Boolean

        Private Shared ReadOnly mfld列 As FieldInfo() = GetType(Data).GetFields()
        Private Shared ReadOnly mstr列() As String = Array.ConvertAll(mfld列, Function(f) f.Name.Substring(4).ToLower())

        Public Sub subシステム_Clear_All()
            mudtSYSTM = New Data(0) {}
        End Sub

        Public Function fncシステム_get() As Boolean
            Using cmd As New NpgsqlCommand("SELECT " & String.Join(", ", mstr列) & " FROM systm WHERE kaisya = @kaisya", mcnnMate)
                cmd.Parameters.AddWithValue("kaisya", mudtSYSTM(0).mintKAISYA)
                Using dr As NpgsqlDataReader = cmd.ExecuteReader()
                    If Not dr.Read() Then Return False
                    Dim rec As ValueType = mudtSYSTM(0)     ' ValueType: VB copies a boxed structure held in an Object
                    For i As Integer = 0 To mfld列.Length - 1
                        mfld列(i).SetValue(rec, Convert.ChangeType(dr(i), mfld列(i).FieldType))
                    Next
                    mudtSYSTM(0) = CType(rec, Data)
                    Return True
                End Using
            End Using
        End Function

        Public Function fncシステム_新規() As Boolean
            Return fnc書込("INSERT INTO systm (" & String.Join(", ", mstr列) & ", tanto) VALUES (@" & String.Join(", @", mstr列) & ", @tanto)")
        End Function

        Public Function fncシステム_変更() As Boolean
            Return fnc書込("UPDATE systm SET " & String.Join(", ", Array.ConvertAll(mstr列, Function(c) c & " = @" & c)) & ", tanto = @tanto WHERE kaisya = @kaisya")
        End Function

        Public Function fncシステム_削除() As Boolean
            Return fnc書込("DELETE FROM systm WHERE kaisya = @kaisya")
        End Function

        '１行書き込めた時 True
        Private Function fnc書込(ByVal strSQL As String) As Boolean
            Using cmd As New NpgsqlCommand(strSQL, mcnnMate)
                For i As Integer = 0 To mfld列.Length - 1
                    cmd.Parameters.AddWithValue(mstr列(i), If(mfld列(i).GetValue(mudtSYSTM(0)), ""))
                Next
                cmd.Parameters.AddWithValue("tanto", mlngTANTO)
                Return cmd.ExecuteNonQuery() = 1
            End Using
        End Function

    End Class
End Namespace
