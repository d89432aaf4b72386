'担当者ログイン・マスター検索・設定画面（データベースの課題）
Public Class LoginTests

    Private Function fncMain() As mFrmMT2511
        ' Takes the last mFrmMT2511 in Application.OpenForms. Last throws
        ' InvalidOperationException if no such form is open.
        Return Application.OpenForms.OfType(Of mFrmMT2511)().Last()
    End Function

    <Fact>
    Public Sub 担当者0では検索画面で選んだ担当者でログインする()
        ' Staff code 0 is used, which per the test name sends login through the search screen.
        subSetup("0")
        subAnswer(fncPick(1))
        Dim frm As mFrmMT2511 = fncOpen()
        ' Header slot 8 holds the staff number and slot 9 the staff name.
        Assert.Equal("1", fncHeader(frm, 8))
        Assert.Equal("山田　太郎", fncHeader(frm, 9))
        frm.Close()
    End Sub

    <Fact>
    Public Sub パスワードのある担当者は正しい番号でログインし違えば再度検索する()
        subSetup("0")
        ' Answers are given in the order the dialogs are expected: pick 2, wrong password, pick 2
        ' again, then the right password.
        subAnswer(fncPick(2))
        subAnswer(fncPassWord("1111"))
        subAnswer(fncPick(2))
        subAnswer(fncPassWord("1234"))
        Dim frm As mFrmMT2511 = fncOpen()
        ' Only the wrong-password message may appear. The second, successful try shows nothing.
        Assert.Equal({"パスワードが違います"}, mlstMsg.ToArray())
        Assert.Equal("2", fncHeader(frm, 8))
        Assert.Equal("佐藤　花子", fncHeader(frm, 9))
        frm.Close()
    End Sub

    <Fact>
    Public Sub 登録の無い担当者はメッセージ87を表示して検索する()
        ' Staff code 99 has no master row.
        subSetup("99")
        Dim strHeader As String = Nothing
        subAnswer(Sub(f As Form)
                      ' The header is read while the search dialog is still open, because that is
                      ' when slot 9 must carry the not-registered message. It is read from the
                      ' main form, not from the dialog f.
                      strHeader = fncFind(Of cntHaedPanel.cntHeadPanel)(fncMain(), "CntHP").mcntHP_NAME(9)
                      fncPick(1)(f)
                  End Sub)
        Dim frm As mFrmMT2511 = fncOpen()
        Assert.Equal("担当者が登録されていません", strHeader)
        Assert.Equal("1", fncHeader(frm, 8))
        frm.Close()
    End Sub

    <Fact>
    Public Sub F13で担当者を替えると画面を初期化する()
        subSetup()
        Dim frm As mFrmMT2511 = fncOpen()
        ' A non-default store is entered first, so the reset after the staff change can be seen.
        fncFind(Of TextBox)(frm, "txt店舗From").Text = "3"
        subAnswer(fncPick(2))
        subAnswer(fncPassWord("1234"))
        subFkey(frm, 13)
        Assert.Equal("佐藤　花子", fncHeader(frm, 9))
        ' After F13 the From store is back to "0".
        Assert.Equal("0", fncFind(Of TextBox)(frm, "txt店舗From").Text)
        frm.Close()
    End Sub

    <Fact>
    Public Sub 店舗でHomeキーを押すと店舗マスターから選べる()
        subSetup()
        Dim frm As mFrmMT2511 = fncOpen()
        Dim txtFrom As TextBox = fncFind(Of TextBox)(frm, "txt店舗From")
        Dim txtTo As TextBox = fncFind(Of TextBox)(frm, "txt店舗To")
        Dim strList As New List(Of String)
        subAnswer(Sub(f As Form)
                      For Each itm As ListViewItem In fncFind(Of ListView)(f, "lvwList").Items
                          strList.Add(itm.Text)
                      Next
                      fncPick(5)(f)
                  End Sub)
        ' Focus is put on the To field so that the value picked from the list goes there.
        txtTo.Focus()
        ' The Home key is sent through the form's KeyDown handler, and subPump then gives the
        ' dialog time to open and close.
        subCall(frm, "OnKeyDown", New KeyEventArgs(Keys.Home))
        subPump(300)
        ' The list shows every store code in code order.
        Assert.Equal({"1", "2", "3", "5", "12"}, strList.ToArray())
        Assert.Equal("5", txtTo.Text)
        Assert.Equal("南町店", fncFind(Of Label)(frm, "lbl店舗NmTo").Text)

        '選んだ後でフォーカスを移しても、もう一方の項目は変わらない
        txtFrom.Focus()
        frm.txt日付From.Focus()
        subPump(300)
        Assert.Equal("0", txtFrom.Text)
        Assert.Equal("", fncFind(Of Label)(frm, "lbl店舗NmFrom").Text)
        Assert.Equal("5", txtTo.Text)
        frm.Close()
    End Sub

    <Fact>
    Public Sub F17の設定画面はスーパーパスワードで開く()
        subSetup()
        Dim frm As mFrmMT2511 = fncOpen()
        ' "1" is a wrong password, so F17 must end with the message and open no settings form.
        subAnswer(fncPassWord("1"))
        subFkey(frm, 17)
        Assert.Equal({"パスワードが違います。処理を終了します。"}, mlstMsg.ToArray())
        Assert.Empty(Application.OpenForms.OfType(Of FrmMT2511_設定)())

        Dim strTitle As String = Nothing
        ' The super password "2511" opens the settings form.
        subAnswer(fncPassWord("2511"))
        subAnswer(Sub(f As Form)
                      strTitle = fncHeader(f, 0)
                      ' The header title is captured and then F1 is pressed on the settings form,
                      ' after which no settings form may remain open.
                      subFkey(f, 1)
                  End Sub)
        subFkey(frm, 17)
        Assert.Equal("＜＜ リアル店別売上状況　設定 ＞＞", strTitle)
        Assert.Empty(Application.OpenForms.OfType(Of FrmMT2511_設定)())
        frm.Close()
    End Sub

End Class
