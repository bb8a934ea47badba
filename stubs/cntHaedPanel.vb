' Replacement for the maker's cntHaedPanel library: the header panel, written from what MT1201
' calls. mcntHP_NAME: 0 screen title, 1 system name, 2 version, 3-4 store, 5-6 terminal,
' 7-8 operator number, 9 operator name.
Namespace cntHaedPanel
    Public Class cntHeadPanel
        Inherits UserControl

        Public mcntHP_NAME(9) As String

        Private ReadOnly lblTitle As New Label With {.Dock = DockStyle.Top, .Height = 36, .TextAlign = ContentAlignment.MiddleCenter}
        Private ReadOnly lblSystem As New Label With {.Location = New Point(8, 40), .AutoSize = True}
        Private ReadOnly lblInfo As New Label With {.Dock = DockStyle.Right, .Width = 420, .TextAlign = ContentAlignment.MiddleRight}

        Public Sub New()
            lblTitle.Font = New Font(Font.FontFamily, 16, FontStyle.Bold)
            Controls.AddRange(New Control() {lblSystem, lblInfo, lblTitle})
        End Sub

        Public Sub mcntHP_Init()
            For i As Integer = 0 To 9
                mcntHP_NAME(i) = ""
            Next
        End Sub

        Public Sub mcntHP_Disp()
            lblTitle.Text = mcntHP_NAME(0)
            lblSystem.Text = mcntHP_NAME(1) & " " & mcntHP_NAME(2)
            lblInfo.Text = mcntHP_NAME(3) & mcntHP_NAME(4) & "  " & mcntHP_NAME(5) & mcntHP_NAME(6) & vbCrLf &
                mcntHP_NAME(7) & mcntHP_NAME(8) & " " & mcntHP_NAME(9)
        End Sub

    End Class
End Namespace

Namespace cntHaedPanel86
    ' The same header for 800-pixel forms.
    Public Class cntHeadPanel86
        Inherits cntHaedPanel.cntHeadPanel
    End Class
End Namespace
