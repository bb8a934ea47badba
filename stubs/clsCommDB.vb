' Replacement for the maker's clsCommDB library (common settings and database connection),
' written from what MT1201 calls. PostgreSQL (Npgsql) stands in for Oracle.
Imports System.IO
Imports System.Xml.Serialization
Imports Npgsql

Namespace clsCommDB
    Public Class mclsCommDB

        '共通設定ファイル（プログラムと同じフォルダ）
        Public Const mstr設定_File As String = "共通設定.xml"

        Structure XmlData
            Dim Xml会社 As String
            Dim Xml店舗 As String
            Dim Xml名称 As String
            Dim Xml端末 As String
            Dim Xml端末名称 As String
            Dim Xml担当者 As String
            Dim Xml複数起動 As String
            Dim Xmlオラクル As String
            Dim XmlCSV_READ_PATH As String
            Dim XmlCSV_READ_PATHLast As String
            Dim XmlCSV_READ_Last As String
            Dim XmlCSV_WRITE_PATH As String
            Dim XmlCSV_WRITE_PATHLast As String
            Dim XmlCSV_WRITE_Last As String
            Dim XmlEXCEL_PATH As String
            Dim XmlPDF_PATH As String
            Dim XmlLOG_PATH As String
            Dim XmlLOG As String
            Dim Xml端末Level As String
            Dim Xml担当Level As String
            Dim XmlメンテMode As String
            Dim Xml実行チェック As String
            Dim XmlSuperPassWord As String
            Dim XmlPrintNo As String
            Dim Xml検索 As String
        End Structure

        Public mstrPATH As String
        Public Xml初期設定 As XmlData
        Public mcnnMate As NpgsqlConnection
        Public mintSYSDATE As Integer
        Public mintSYSDATE_Time As Integer
        Public gintSYS_TYPE As Integer
        Public mstrSYSTEM_DIR As String
        Public mstrMsg_1 As String

        Private ReadOnly serializer As New XmlSerializer(GetType(XmlData))

        Private Function fnc設定_File() As String
            Return Path.Combine(mstrPATH, mstr設定_File)
        End Function

        '共通設定の読込
        Public Function pfc共通開始(ByVal obj As Object) As Boolean
            Try
                Using sr As New StreamReader(fnc設定_File())
                    Xml初期設定 = CType(serializer.Deserialize(sr), XmlData)
                End Using
                Return True
            Catch ex As Exception
                Return False
            End Try
        End Function

        '共通設定の書込
        Public Sub psb共通終了()
            Using sw As New StreamWriter(fnc設定_File())
                serializer.Serialize(sw, Xml初期設定)
            End Using
        End Sub

        Public Function pfcDBOpen() As Boolean
            Try
                mcnnMate = New NpgsqlConnection(Xml初期設定.Xmlオラクル)
                mcnnMate.Open()
                Return True
            Catch ex As Exception
                Return False
            End Try
        End Function

        'データベースサーバーの日付・時刻
        Public Sub pfcGetSysdate()
            Using cmd As New NpgsqlCommand("SELECT to_char(now(), 'YYYYMMDD'), to_char(now(), 'HH24MISS')", mcnnMate)
                Using dr As NpgsqlDataReader = cmd.ExecuteReader()
                    dr.Read()
                    mintSYSDATE = CInt(dr.GetString(0))
                    mintSYSDATE_Time = CInt(dr.GetString(1))
                End Using
            End Using
        End Sub

        'メッセージ取得（intFrom～intTo の先頭を mstrMsg_1 へ）
        Public Function FncGET_MSG(ByVal intFrom As Integer, ByVal intTo As Integer) As Boolean
            Using cmd As New NpgsqlCommand("SELECT msg FROM msgmf WHERE msgno BETWEEN @from AND @to ORDER BY msgno", mcnnMate)
                cmd.Parameters.AddWithValue("from", intFrom)
                cmd.Parameters.AddWithValue("to", intTo)
                Dim ret As Object = cmd.ExecuteScalar()
                If ret Is Nothing Then Return False
                mstrMsg_1 = CStr(ret)
                Return True
            End Using
        End Function

    End Class
End Namespace
