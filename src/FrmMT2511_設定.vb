''' <summary>
''' Sets up the real-store sales settings screen once it is shown. It fills the header and
''' function-key panels and enables F1 (exit), F3 (cancel) and F12 (run). It then asks for a
''' password and closes the form if the entry does not match the configured super password. Keys F1
''' to F12 are passed to the function panel, which raises cntFkey_Down with the key number, and only
''' F1 acts, by closing the form.
''' </summary>
Public Class FrmMT2511_設定

    Private Const F終了 As Integer = 1
    Private Const F中止 As Integer = 3
    Private Const F実行 As Integer = 12

    ''' <summary>
    ''' Per-key enabled flags copied from the panel after setup; slots 1 to 24 are filled and slot 0
    ''' is left as is.
    ''' </summary>
    Private Fkey(24) As Boolean

    Private Sub FrmMT2511_設定_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown


        CntHP.mcntHP_Init()
        CntFP.mcntFP_Init()

        CntHP.mcntHP_NAME(0) = "＜＜ リアル店別売上状況　設定 ＞＞"
        CntHP.mcntHP_Disp()

        With CntFP
            .mcntFPintF_FUNC(0) = True

            .mcntFPintF_FUNC(F終了) = True
            .mcntFPstrL_NAME(F終了) = "F1"
            .mcntFPstrB_NAME(F終了) = "終了"
            .mcntFPcolBColor(F終了) = Color.LightCoral
            .mcntFPcolFColor(F終了) = Color.Black

            .mcntFPintF_FUNC(F中止) = True
            .mcntFPstrL_NAME(F中止) = "F3"
            .mcntFPstrB_NAME(F中止) = "中止"
            .mcntFPcolBColor(F中止) = Color.LightPink
            .mcntFPcolFColor(F中止) = Color.Red

            .mcntFPintF_FUNC(F実行) = True
            .mcntFPstrL_NAME(F実行) = "F12"
            .mcntFPstrB_NAME(F実行) = "実行"
            .mcntFPcolBColor(F実行) = Color.WhiteSmoke
            .mcntFPcolFColor(F実行) = Color.DarkGreen
        End With

        For i As Integer = 1 To 24
            Fkey(i) = CntFP.mcntFPintF_FUNC(i)
        Next
        CntFP.cntsubFP_Disp(1)
        sub処理開始()

    End Sub
    Private Sub FrmMT2511_設定_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

        If e.KeyCode >= System.Windows.Forms.Keys.F1 And e.KeyCode <= System.Windows.Forms.Keys.F12 Then
            ' Maps the key code to a 1-based number, so F1 gives 1 and F12 gives 12, matching the
            ' F終了, F中止 and F実行 constants.
            CntFP.cntFkey_Down_Chk(e.KeyCode - (System.Windows.Forms.Keys.F1 - 1))
        End If


    End Sub

    Private Sub CntFP_cntFkey_Down(ByVal e As Integer) Handles CntFP.cntFkey_Down

        Select Case e
            Case F終了
                Me.Close()
                Return
            Case F中止

            Case F実行

        End Select


    End Sub
    '【sub処理開始】
    Private Sub sub処理開始()

        'ﾊﾟｽﾜｰﾄﾞ入力画面表示
        gobjPassWord.ShowDialog()

        ' Any value other than gintIniSuperPassWord closes the form during its Shown event, before
        ' the user can press a key.
        If gobjPassWord.mintPassWord <> gintIniSuperPassWord Then
            MsgBox("パスワードが違います。処理を終了します。")
            Me.Close()
            Exit Sub
        End If

    End Sub
End Class
