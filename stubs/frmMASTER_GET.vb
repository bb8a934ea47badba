' Replacement for the maker's frmMASTER_GET library: the master look-up list, written from what
' MT1201 calls. Master 14 lists the staff of a company, 24 the postal codes; Enter or a
' double-click returns the row's code, Esc returns nothing.
Imports Npgsql

Namespace frmMASTER_GET
    Public Class mfrmMASTER_GET
        Inherits Form

        Public mcnnMate As NpgsqlConnection
        Public mobjCmn As clsCommDB.mclsCommDB
        Public mblnInCond1_Flag As Boolean
        Public mstrInCond1_Name As String
        Public mlngInCond1_From As Long
        Public mlngInCond1_To As Long
        Public mblnInCond2_Flag As Boolean
        Public mstrInCond2_Name As String
        Public mlngInCond2_From As Long
        Public mlngInCond2_To As Long
        Public mintInMaster As Integer
        Public mintInKaisya As Integer
        Public mblnOutFlag As Boolean
        Public mlngOutCD As Long

        Private ReadOnly lvw一覧 As New ListView With {.Dock = DockStyle.Fill, .View = View.Details, .FullRowSelect = True, .MultiSelect = False, .HideSelection = False}

        Public Sub New()
            Text = "マスター検索"
            ClientSize = New Size(420, 460)
            StartPosition = FormStartPosition.CenterScreen
            KeyPreview = True
            lvw一覧.Columns.Add("コード", 100)
            lvw一覧.Columns.Add("名称", 300)
            Controls.Add(lvw一覧)
            AddHandler lvw一覧.DoubleClick, Sub() sub選択(True)
        End Sub

        Protected Overrides Sub OnShown(ByVal e As EventArgs)
            mblnOutFlag = False
            lvw一覧.Items.Clear()
            Dim strSQL As String
            If mintInMaster = 14 Then
                strSQL = "SELECT cd, nm FROM tanto WHERE kaisya = @kaisya"
            Else
                strSQL = "SELECT cd, nm1 || nm2 FROM zipmf WHERE TRUE"
            End If
            If mblnInCond1_Flag Then strSQL &= " AND cd BETWEEN @from AND @to"
            Using cmd As New NpgsqlCommand(strSQL & " ORDER BY cd", mcnnMate)
                cmd.Parameters.AddWithValue("kaisya", mintInKaisya)
                cmd.Parameters.AddWithValue("from", mlngInCond1_From)
                cmd.Parameters.AddWithValue("to", mlngInCond1_To)
                Using dr As NpgsqlDataReader = cmd.ExecuteReader()
                    While dr.Read()
                        lvw一覧.Items.Add(New ListViewItem(New String() {dr(0).ToString(), dr.GetString(1)}))
                    End While
                End Using
            End Using
            If lvw一覧.Items.Count > 0 Then lvw一覧.Items(0).Selected = True
            lvw一覧.Focus()
            MyBase.OnShown(e)
        End Sub

        Protected Overrides Sub OnKeyDown(ByVal e As KeyEventArgs)
            If e.KeyCode = Keys.Enter Then
                sub選択(True)
            ElseIf e.KeyCode = Keys.Escape Then
                sub選択(False)
            End If
            MyBase.OnKeyDown(e)
        End Sub

        Private Sub sub選択(ByVal blnOK As Boolean)
            mblnOutFlag = blnOK AndAlso lvw一覧.SelectedItems.Count > 0
            If mblnOutFlag Then mlngOutCD = CLng(lvw一覧.SelectedItems(0).Text)
            Close()
        End Sub

    End Class
End Namespace
