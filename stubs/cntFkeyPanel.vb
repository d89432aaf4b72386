'**************************************************************************************
' スタブ: 共通ファンクションキーパネル（cntFkeyPanel / cntFkeyPanel86）の代替。
' 12個のキー（Shift時は13～24）、メッセージ行、プログレスバーを持つ。
'**************************************************************************************
Namespace cntFkeyPanel

    Public Class cntFkeyPanel
        Inherits System.Windows.Forms.UserControl

        Public Event cntFkey_Down(ByVal e As Integer)
        Public Event cntFkey_Mouse(ByVal e As Boolean, ByVal intI As Integer)

        Public mcntFPintF_FUNC(24) As Boolean       'キー有効
        Public mcntFPstrL_NAME(24) As String        'キー名
        Public mcntFPstrB_NAME(24) As String        'キー機能名
        Public mcntFPcolBColor(24) As Color
        Public mcntFPcolFColor(24) As Color
        Public mcntFPstrMsg As String = ""
        Public mcntFPintPbar(1) As Integer          '0:最大値 1:現在値

        Private mintOffset As Integer               '0:F1～F12 12:F13～F24
        Private mlblKey(12) As Label
        Private WithEvents mlblMsg As New Label
        Private mpbrBar As New ProgressBar

        Public Sub New()
            mlblMsg.Name = "lblMsg"
            mlblMsg.BorderStyle = BorderStyle.Fixed3D
            mlblMsg.TextAlign = ContentAlignment.MiddleLeft
            Controls.Add(mlblMsg)
            mpbrBar.Name = "pbrBar"
            Controls.Add(mpbrBar)
            For i As Integer = 1 To 12
                mlblKey(i) = New Label With {.Name = "lblKey" & i, .Tag = i, .BorderStyle = BorderStyle.Fixed3D,
                                             .TextAlign = ContentAlignment.MiddleCenter, .Enabled = False}
                AddHandler mlblKey(i).Click, AddressOf subKey_Click
                Controls.Add(mlblKey(i))
            Next
            mcntFP_Init()
        End Sub

        Protected Overrides Sub OnResize(ByVal e As EventArgs)
            MyBase.OnResize(e)
            Dim intW As Integer = (Width - 4) \ 12
            mlblMsg.SetBounds(2, 2, Width - 164, 26)
            mpbrBar.SetBounds(Width - 158, 4, 154, 22)
            For i As Integer = 1 To 12
                mlblKey(i).SetBounds(2 + (i - 1) * intW, 32, intW - 2, Height - 36)
            Next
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
            mcntFPintPbar(0) = 0
            mcntFPintPbar(1) = 0
        End Sub

        '1:F1～F12表示 2:F13～F24表示 5:メッセージ表示 6:プログレスバー表示
        Public Sub cntsubFP_Disp(ByVal intMode As Integer)
            Select Case intMode
                Case 1, 2
                    mintOffset = If(intMode = 1, 0, 12)
                    For i As Integer = 1 To 12
                        Dim n As Integer = i + mintOffset
                        mlblKey(i).Text = mcntFPstrL_NAME(n) & vbCrLf & mcntFPstrB_NAME(n)
                        mlblKey(i).Enabled = mcntFPintF_FUNC(n)
                        mlblKey(i).BackColor = If(mcntFPintF_FUNC(n), mcntFPcolBColor(n), SystemColors.Control)
                        mlblKey(i).ForeColor = mcntFPcolFColor(n)
                    Next
                Case 5
                    mlblMsg.Text = mcntFPstrMsg
                Case 6
                    mpbrBar.Maximum = Math.Max(mcntFPintPbar(0), 0)
                    mpbrBar.Value = Math.Min(Math.Max(mcntFPintPbar(1), 0), mpbrBar.Maximum)
            End Select
        End Sub

        '表示中のキー番号（Shift時は+12）が有効ならイベントを発生させる
        Public Sub cntFkey_Down_Chk(ByVal intKey As Integer)
            Dim n As Integer = intKey + mintOffset
            If n >= 1 AndAlso n <= 24 AndAlso mcntFPintF_FUNC(n) Then
                RaiseEvent cntFkey_Down(n)
            End If
        End Sub

        Private Sub subKey_Click(ByVal sender As Object, ByVal e As EventArgs)
            Dim n As Integer = CInt(CType(sender, Label).Tag) + mintOffset
            RaiseEvent cntFkey_Mouse(True, n)
            RaiseEvent cntFkey_Down(n)
            RaiseEvent cntFkey_Mouse(False, n)
        End Sub

    End Class

End Namespace

Namespace cntFkeyPanel86

    '800幅画面用のファンクションキーパネル
    Public Class cntFkeyPanel86
        Inherits cntFkeyPanel.cntFkeyPanel
    End Class

End Namespace
