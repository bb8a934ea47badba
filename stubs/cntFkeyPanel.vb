' Replacement for the maker's cntFkeyPanel library: the function-key panel, written from what
' MT1201 calls. Twelve buttons show keys 1-12 (row 1) or 13-24 (row 2, while Shift is held);
' a key raises cntFkey_Down only while its flag in mcntFPintF_FUNC says it is usable.
Namespace cntFkeyPanel
    Public Class cntFkeyPanel
        Inherits UserControl

        Public mcntFPintF_FUNC(24) As Boolean
        Public mcntFPstrL_NAME(24) As String
        Public mcntFPstrB_NAME(24) As String
        Public mcntFPcolBColor(24) As Color
        Public mcntFPcolFColor(24) As Color
        Public mcntFPstrMsg As String

        Public Event cntFkey_Down(ByVal e As Integer)
        Public Event cntFkey_Mouse(ByVal e As Boolean, ByVal intI As Integer)

        Private ReadOnly btnKey(12) As KeyButton
        Private ReadOnly lblMsg As New Label With {.Dock = DockStyle.Bottom, .Height = 24, .TextAlign = ContentAlignment.MiddleLeft}
        Private mintOffset As Integer                   '0:F1～F12, 12:F13～F24

        'Enter で押せるボタン
        Private Class KeyButton
            Inherits Button
            Protected Overrides Function IsInputKey(ByVal keyData As Keys) As Boolean
                Return keyData = Keys.Enter OrElse MyBase.IsInputKey(keyData)
            End Function
            Protected Overrides Sub OnKeyDown(ByVal e As KeyEventArgs)
                If e.KeyCode = Keys.Enter Then PerformClick()
                MyBase.OnKeyDown(e)
            End Sub
        End Class

        Public Sub New()
            SuspendLayout()
            Controls.Add(lblMsg)
            For i As Integer = 1 To 12
                Dim intKey As Integer = i
                btnKey(i) = New KeyButton With {.TabStop = False, .Font = New Font(Font.FontFamily, 10)}
                AddHandler btnKey(i).Click, Sub() cntFkey_Down_Chk(intKey)
                AddHandler btnKey(i).MouseEnter, Sub() RaiseEvent cntFkey_Mouse(True, intKey + mintOffset)
                AddHandler btnKey(i).MouseLeave, Sub() RaiseEvent cntFkey_Mouse(False, intKey + mintOffset)
                Controls.Add(btnKey(i))
            Next
            ResumeLayout()
        End Sub

        Protected Overrides Sub OnLayout(ByVal e As LayoutEventArgs)
            Dim intW As Integer = (ClientSize.Width - 8) \ 12
            For i As Integer = 1 To 12
                btnKey(i).SetBounds(4 + (i - 1) * intW, 4, intW - 2, ClientSize.Height - lblMsg.Height - 8)
            Next
            MyBase.OnLayout(e)
        End Sub

        Public Sub mcntFP_Init()
            For i As Integer = 0 To 24
                mcntFPintF_FUNC(i) = False
                mcntFPstrL_NAME(i) = ""
                mcntFPstrB_NAME(i) = ""
                mcntFPcolBColor(i) = SystemColors.Control
                mcntFPcolFColor(i) = SystemColors.ControlText
            Next
            mcntFPstrMsg = ""
        End Sub

        '1:F1～F12 を表示, 2:F13～F24 を表示, 5:メッセージを表示
        Public Sub cntsubFP_Disp(ByVal intMode As Integer)
            If intMode = 5 Then
                lblMsg.Text = mcntFPstrMsg
                Exit Sub
            End If
            mintOffset = If(intMode = 2, 12, 0)
            For i As Integer = 1 To 12
                Dim k As Integer = i + mintOffset
                btnKey(i).Text = mcntFPstrL_NAME(k) & vbCrLf & mcntFPstrB_NAME(k)
                btnKey(i).BackColor = mcntFPcolBColor(k)
                btnKey(i).ForeColor = mcntFPcolFColor(k)
                btnKey(i).Enabled = mcntFPintF_FUNC(k)
            Next
        End Sub

        'キー番号 n（２段目表示中は n+12）が使用可能なら cntFkey_Down を発生
        Public Sub cntFkey_Down_Chk(ByVal intKey As Integer)
            If intKey <= 12 Then intKey += mintOffset
            If mcntFPintF_FUNC(intKey) Then RaiseEvent cntFkey_Down(intKey)
        End Sub

        Public Sub cntsubFP_Focus(ByVal intKey As Integer)
            btnKey((intKey - 1) Mod 12 + 1).Focus()
        End Sub

    End Class
End Namespace

Namespace cntFkeyPanel86
    ' The same panel for 800-pixel forms.
    Public Class cntFkeyPanel86
        Inherits cntFkeyPanel.cntFkeyPanel
    End Class
End Namespace
