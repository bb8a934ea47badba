''' <summary>
''' Sets up the settings maintenance screen when it is first shown. It titles the header, turns on
''' F1 (終了), F3 (中止) and F12 (実行) in the function-key panel, then asks for a password and closes the
''' screen unless the number entered equals the super password read at startup. Key presses go
''' through the panel, which raises cntFkey_Down back to this form, where F1 closes it.
''' </summary>
Public Class FrmMT1201_設定
    'ファンクション
    Dim Fkey(24) As Boolean     'F1～F24用  True:有効 False:無効
    ''' <summary>
    ''' These constants are function-key numbers. They index the panel arrays and are also the
    ''' values the panel passes back in cntFkey_Down, which is why KeyDown below turns F1 into 1.
    ''' </summary>
    Private Const F終了 As Integer = 1
    Private Const F中止 As Integer = 3
    Private Const F実行 As Integer = 12

    Private Sub FrmMT1201_設定_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        CntHP.mcntHP_Init()
        CntFP.mcntFP_Init()

        CntHP.mcntHP_NAME(0) = "＜＜ システムマスター メンテナンス　設定 ＞＞"
        CntHP.mcntHP_Disp()

        '-------------------------------------------------------------------------------
        '   フィンクションキー設定
        '-------------------------------------------------------------------------------
        'ファンクションキーＯＮ・ＯＦＦ
        'F1:終了, F3:中止, F12:実行
        CntFP.mcntFPintF_FUNC(0) = True
        CntFP.mcntFPintF_FUNC(F終了) = True
        CntFP.mcntFPstrL_NAME(F終了) = "F1"
        CntFP.mcntFPstrB_NAME(F終了) = "終了"
        CntFP.mcntFPcolBColor(F終了) = System.Drawing.Color.LightCoral
        CntFP.mcntFPcolFColor(F終了) = System.Drawing.Color.Black

        CntFP.mcntFPintF_FUNC(F中止) = True
        CntFP.mcntFPstrL_NAME(F中止) = "F3"
        CntFP.mcntFPstrB_NAME(F中止) = "中止"
        CntFP.mcntFPcolBColor(F中止) = System.Drawing.Color.LightPink
        CntFP.mcntFPcolFColor(F中止) = System.Drawing.Color.Red

        CntFP.mcntFPintF_FUNC(F実行) = True
        CntFP.mcntFPstrL_NAME(F実行) = "F12"
        CntFP.mcntFPstrB_NAME(F実行) = "実行"
        CntFP.mcntFPcolBColor(F実行) = System.Drawing.Color.WhiteSmoke
        CntFP.mcntFPcolFColor(F実行) = System.Drawing.Color.DarkGreen

        Dim tmpcnt As Integer                                               'ﾊﾟﾗﾒｰﾀ用ﾃﾝﾎﾟﾗﾘｶｳﾝﾀ
        ' The copy runs after the three keys are set, so Fkey sees their True flags; slot 0 of
        ' Fkey is never written here.
        For tmpcnt = 1 To 24
            Fkey(tmpcnt) = CntFP.mcntFPintF_FUNC(tmpcnt)                    'Fkey()にﾌｧﾝﾝｸｼｮﾝｷｰの情報を渡す
        Next

        CntFP.cntsubFP_Disp(1)

        ' The password check runs only after the header and key panel have been drawn.
        sub処理開始()
    End Sub

    Private Sub FrmMT1201_設定_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyCode >= System.Windows.Forms.Keys.F1 And e.KeyCode <= System.Windows.Forms.Keys.F12 Then
            ' Keys.F1 is 112, so subtracting 111 turns F1 through F12 into 1 through 12, the same
            ' numbering as the constants. F13 and above never reach the panel from here.
            CntFP.cntFkey_Down_Chk(e.KeyCode - 111)
        End If
    End Sub

    Private Sub FrmMT1201_設定_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyUp

    End Sub

    Private Sub CntFP_cntFkey_Down(ByVal e As Integer) Handles CntFP.cntFkey_Down
        Select Case e
            Case F終了
                ' F1 is the only key that acts here, and it closes the form.
                Me.Close()
            Case F中止

            Case F実行

            Case Else


        End Select
    End Sub


    Private Sub sub処理開始()
        gobjPassWord.ShowDialog()
        ' The entered number is compared as an integer with gintIniSuperPassWord, which main fills
        ' from the XML settings at startup. On a mismatch the form closes right after the message.
        If gobjPassWord.mintPassWord <> gintIniSuperPassWord Then
            MsgBox("パスワードが違います。処理を終了します。")
            Me.Close()
        End If

    End Sub
End Class
