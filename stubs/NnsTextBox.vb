'**************************************************************************************
' スタブ: 共通入力テキストボックス（NnsTextBox）の代替。
' 数値のみ入力・最大バイト数・Enterで次項目・全選択・離脱時の範囲チェックを行う。
'**************************************************************************************
Namespace NnsTextBox

    Public Class NnsTextBox
        Inherits System.Windows.Forms.TextBox

        Public Enum CHAR_MODE
            NONE
        End Enum

        Public Enum USE_MODE
            NUMERIC
        End Enum

        Private Shared ReadOnly mencSJIS As System.Text.Encoding = System.Text.Encoding.GetEncoding("Shift_JIS")

        Public Property NnsCharMode As CHAR_MODE
        Public Property NnsDecimal As Integer
        Public Property NnsDefault As String = ""
        Public Property NnsErrValue As Boolean
        Public Property NnsExitCheck As Boolean
        Public Property NnsFormat As String = ""
        Public Property NnsMaxByte As Integer
        Public Property NnsMaxValue As Decimal
        Public Property NnsMinValue As Decimal
        Public Property NnsMode As USE_MODE
        Public Property NnsMsg As String = ""
        Public Property NnsNextFocus As Boolean
        Public Property NnsOnlyChar As String = ""
        Public Property NnsSelAll As Boolean
        Public Property Nnsﾏｲﾅｽ As Boolean

        '入力文字の制限（数値のみ・最大バイト数）
        Protected Overrides Sub OnKeyPress(ByVal e As KeyPressEventArgs)
            MyBase.OnKeyPress(e)
            If e.Handled OrElse Char.IsControl(e.KeyChar) Then Exit Sub
            If NnsMode = USE_MODE.NUMERIC Then
                If Not (Char.IsDigit(e.KeyChar) OrElse (e.KeyChar = "-"c AndAlso Nnsﾏｲﾅｽ)) Then
                    e.Handled = True
                    Exit Sub
                End If
            End If
            If NnsMaxByte > 0 Then
                Dim strRest As String = Text.Remove(SelectionStart, SelectionLength)
                If mencSJIS.GetByteCount(strRest & e.KeyChar) > NnsMaxByte Then
                    e.Handled = True
                End If
            End If
        End Sub

        'Enterで次の項目へ（フォームのKeyDown処理の後）
        Protected Overrides Sub OnKeyDown(ByVal e As KeyEventArgs)
            MyBase.OnKeyDown(e)
            If e.KeyCode = Keys.Enter AndAlso NnsNextFocus AndAlso Not e.Handled Then
                e.SuppressKeyPress = True
                Dim frm As Form = FindForm()
                If frm IsNot Nothing Then frm.SelectNextControl(Me, True, True, True, True)
            End If
        End Sub

        Protected Overrides Sub OnEnter(ByVal e As EventArgs)
            MyBase.OnEnter(e)
            If NnsSelAll Then SelectAll()
        End Sub

        '離脱時チェック（フォームのLostFocus処理より前に行う）
        Protected Overrides Sub OnLostFocus(ByVal e As EventArgs)
            If NnsExitCheck AndAlso Not Me.ReadOnly Then
                Dim strNum As String = ""
                For Each c As Char In Text
                    If Char.IsDigit(c) OrElse c = "-"c Then strNum &= c
                Next
                If strNum = "" OrElse strNum = "-" Then
                    NnsErrValue = False
                Else
                    Dim decVal As Decimal = CDec(strNum)
                    If decVal < NnsMinValue OrElse decVal > NnsMaxValue Then
                        NnsErrValue = True
                        MsgBox(NnsMsg)
                        Focus()
                    Else
                        NnsErrValue = False
                        If NnsFormat <> "" Then Text = Format(decVal, NnsFormat)
                    End If
                End If
            End If
            MyBase.OnLostFocus(e)
        End Sub

    End Class

End Namespace
