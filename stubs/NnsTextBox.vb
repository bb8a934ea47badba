' Replacement for the maker's NnsTextBox library: the checked text box, written from what MT1201
' and its Designer use. Typing is limited by NnsOnlyChar, the mode and NnsMaxByte (Shift_JIS);
' leaving checks the value by mode, shows NnsMsg and keeps the focus on a failure, and writes
' the value in NnsFormat on a pass.
Namespace NnsTextBox
    Public Class NnsTextBox
        Inherits TextBox

        Public Enum CHAR_MODE
            ハンカクデータ
        End Enum

        ' The original names of the last two modes hold a "・", which no identifier can hold.
        Public Enum USE_MODE
            有効範囲
            日付型
            時間型
            英数字型
            文字_英数_記号型
            文字_英数_記号_日付型
        End Enum

        Public Shared NnsErrValueSh As Boolean
        Public Shared NnsExitCheckSh As Boolean

        Public NnsCharMode As CHAR_MODE
        Public NnsDecimal As Integer
        Public NnsDefault As String
        Public NnsErrValue As Boolean
        Public NnsExitCheck As Boolean
        Public NnsFormat As String
        Public NnsMaxByte As Integer
        Public NnsMaxValue As Decimal
        Public NnsMinValue As Decimal
        Public NnsMode As USE_MODE
        Public NnsMsg As String
        Public NnsNextFocus As Boolean
        Public NnsOnlyChar As String
        Public NnsSelAll As Boolean
        Public Nnsﾏｲﾅｽ As Boolean

        Private Shared ReadOnly Shift_JIS As System.Text.Encoding = System.Text.Encoding.GetEncoding("Shift_JIS")

        Protected Overrides Sub OnKeyPress(ByVal e As KeyPressEventArgs)
            If e.KeyChar = ControlChars.Cr Then
                e.Handled = True
                If NnsNextFocus Then Parent.SelectNextControl(Me, True, True, True, True)
            ElseIf Not Char.IsControl(e.KeyChar) Then
                Dim strNew As String = Text.Remove(SelectionStart, SelectionLength).Insert(SelectionStart, e.KeyChar)
                e.Handled = Not fnc入力可(e.KeyChar) OrElse (NnsMaxByte > 0 AndAlso Shift_JIS.GetByteCount(strNew) > NnsMaxByte)
            End If
            MyBase.OnKeyPress(e)
        End Sub

        Private Function fnc入力可(ByVal c As Char) As Boolean
            If Not String.IsNullOrEmpty(NnsOnlyChar) Then Return NnsOnlyChar.Replace(",", "").IndexOf(c) >= 0
            Select Case NnsMode
                Case USE_MODE.有効範囲, USE_MODE.日付型, USE_MODE.時間型
                    Return Char.IsDigit(c) OrElse (c = "-"c AndAlso Nnsﾏｲﾅｽ)
                Case USE_MODE.英数字型
                    Return c < ChrW(128) AndAlso Char.IsLetterOrDigit(c)
                Case Else
                    Return True
            End Select
        End Function

        Protected Overrides Sub OnEnter(ByVal e As EventArgs)
            If NnsSelAll Then SelectAll()
            MyBase.OnEnter(e)
        End Sub

        ' The check runs before the Leave event, so the form's Leave handler sees its result.
        Protected Overrides Sub OnLeave(ByVal e As EventArgs)
            If NnsExitCheck Then sub値チェック()
            MyBase.OnLeave(e)
        End Sub

        Private Sub sub値チェック()
            Dim strVal As String = Text.Replace("/", "").Replace(":", "").Trim()
            Dim decVal As Decimal
            Dim blnOK As Boolean = True
            If strVal <> "" AndAlso NnsMode <= USE_MODE.時間型 Then
                blnOK = Decimal.TryParse(strVal, decVal)
                If blnOK Then
                    Select Case NnsMode
                        Case USE_MODE.有効範囲
                            blnOK = decVal >= NnsMinValue AndAlso decVal <= NnsMaxValue
                        Case USE_MODE.日付型    '0 は日付なし
                            blnOK = decVal = 0 OrElse Date.TryParseExact(strVal, "yyyyMMdd", Nothing, Globalization.DateTimeStyles.None, Nothing)
                        Case USE_MODE.時間型
                            blnOK = decVal >= 0 AndAlso decVal < 2400 AndAlso decVal Mod 100 < 60
                    End Select
                End If
            End If
            ' The shared flag follows the box in error: set by its refusal, cleared once it passes.
            If NnsErrValue OrElse Not blnOK Then NnsErrValueSh = Not blnOK
            NnsErrValue = Not blnOK
            If NnsErrValue Then
                MsgBox(NnsMsg)
                BeginInvoke(New MethodInvoker(Sub() Focus()))      ' back to this box once the move is done
            ElseIf strVal <> "" AndAlso Not String.IsNullOrEmpty(NnsFormat) AndAlso NnsMode <= USE_MODE.時間型 Then
                Text = Format(decVal, NnsFormat)
            End If
        End Sub

    End Class
End Namespace
