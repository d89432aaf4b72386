'**************************************************************************************
' スタブ: モーダル画面（FrmMs_Get・FrmPassWord・Frm集計合計）の共通部分。
' Windowsと同じく、閉じる時（ShowDialogから戻る前）に、開いた時にフォーカスを持っていた
' 項目へフォーカスを戻す。
'**************************************************************************************
Public Class FrmModal
    Inherits System.Windows.Forms.Form

    Private mctlFocus As Control                '開いた時にフォーカスを持っていた項目

    Protected Overrides Sub OnVisibleChanged(ByVal e As EventArgs)
        If Visible Then
            mctlFocus = Nothing
            For Each frm As Form In Application.OpenForms
                If frm IsNot Me AndAlso frm.ContainsFocus Then mctlFocus = frm.ActiveControl
            Next
        End If
        MyBase.OnVisibleChanged(e)
    End Sub

    Protected Overrides Sub OnFormClosed(ByVal e As FormClosedEventArgs)
        MyBase.OnFormClosed(e)
        If mctlFocus IsNot Nothing Then mctlFocus.Focus()
    End Sub

End Class
