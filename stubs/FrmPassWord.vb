'**************************************************************************************
' スタブ: 共通パスワード入力画面（FrmPassWord）の代替。
' 表示の度に空の入力欄で数値を受け取り、mintPassWordに保持する。
'**************************************************************************************
Namespace FrmPassWord

    Public Class FrmPassWord
        Inherits FrmModal

        Public mintPassWord As Integer

        Private WithEvents txtPassWord As New NnsTextBox.NnsTextBox With {.Name = "txtPassWord", .PasswordChar = "*"c, .NnsMaxByte = 9}
        Private WithEvents btnOK As New Button With {.Name = "btnOK", .Text = "OK"}

        Public Sub New()
            Text = "パスワード"
            FormBorderStyle = FormBorderStyle.FixedDialog
            StartPosition = FormStartPosition.CenterScreen
            ClientSize = New Size(260, 80)
            Controls.Add(New Label With {.Text = "パスワード:", .Location = New Point(10, 14), .AutoSize = True})
            txtPassWord.SetBounds(90, 10, 150, 24)
            btnOK.SetBounds(165, 44, 75, 26)
            Controls.Add(txtPassWord)
            Controls.Add(btnOK)
            AcceptButton = btnOK
        End Sub

        '表示の度に入力欄を空にする
        Protected Overrides Sub OnVisibleChanged(ByVal e As EventArgs)
            MyBase.OnVisibleChanged(e)
            If Visible Then
                txtPassWord.Text = ""
                txtPassWord.Focus()
            End If
        End Sub

        Private Sub btnOK_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnOK.Click
            mintPassWord = CInt(Val(txtPassWord.Text))
            DialogResult = DialogResult.OK
        End Sub

    End Class

End Namespace
