'**************************************************************************************
' スタブ: 共通ヘッダーパネル（cntHeadPanel / cntHeadPanel86）の代替。
' 0:タイトル 1:会社名 2:バージョン 3～8:店舗・端末・担当者の見出しと番号 9:担当者名又はメッセージ
'**************************************************************************************
Namespace cntHaedPanel

    Public Class cntHeadPanel
        Inherits System.Windows.Forms.UserControl

        Public mcntHP_NAME(9) As String
        Private mlblName(9) As Label

        Public Sub New()
            For i As Integer = 0 To 9
                mlblName(i) = New Label With {.Name = "lblHP" & i, .TextAlign = ContentAlignment.MiddleLeft}
                Controls.Add(mlblName(i))
            Next
            mlblName(0).TextAlign = ContentAlignment.MiddleCenter
            mlblName(0).Font = New Font(Font.FontFamily, 16, FontStyle.Bold)
            mlblName(2).TextAlign = ContentAlignment.MiddleRight
            BackColor = Color.LightSteelBlue
            mcntHP_Init()
        End Sub

        Protected Overrides Sub OnResize(ByVal e As EventArgs)
            MyBase.OnResize(e)
            Dim intH As Integer = Height \ 3
            mlblName(1).SetBounds(8, 8, 260, intH)
            mlblName(2).SetBounds(Width - 158, 8, 150, intH)
            mlblName(0).SetBounds(8, 8 + intH, Width - 16, intH)
            Dim intX() As Integer = {0, 0, 0, 280, 350, 400, 470, 520, 580, 630}
            For i As Integer = 3 To 9
                mlblName(i).SetBounds(intX(i), 8, If(i = 9, Math.Max(Width - 790, 0), intX(i + 1) - intX(i)), intH)
            Next
        End Sub

        Public Sub mcntHP_Init()
            For i As Integer = 0 To 9
                mcntHP_NAME(i) = ""
            Next
        End Sub

        Public Sub mcntHP_Disp()
            For i As Integer = 0 To 9
                mlblName(i).Text = mcntHP_NAME(i)
            Next
        End Sub

    End Class

End Namespace

Namespace cntHaedPanel86

    '800幅画面用のヘッダーパネル
    Public Class cntHeadPanel86
        Inherits cntHaedPanel.cntHeadPanel
    End Class

End Namespace
