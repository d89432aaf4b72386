'起動・画面部品（ビルド・起動の課題）
Public Class StartTests

    <Fact>
    Public Sub 起動すると見出しと初期値とキーが表示される()
        subSetup()
        Dim frm As mFrmMT2511 = fncOpen()
        Assert.Equal("MT2511リアル店別売上状況", frm.Text)
        Assert.Equal("リアル店別売上状況", fncHeader(frm, 0))
        Assert.Equal("サンプル商事株式会社", fncHeader(frm, 1))
        Assert.Equal("1", fncHeader(frm, 4))
        Assert.Equal("1", fncHeader(frm, 8))
        Assert.Equal("山田　太郎", fncHeader(frm, 9))
        Assert.Equal(Format(Now, "yyyy/MM/dd"), frm.txt日付From.Text)
        Assert.Equal("0", fncFind(Of TextBox)(frm, "txt店舗From").Text)
        Assert.Equal("99999", fncFind(Of TextBox)(frm, "txt店舗To").Text)
        Assert.False(fncFind(Of TextBox)(frm, "txtTENPO_01").Visible)
        Assert.Equal("F1" & vbCrLf & "終了", fncKey(frm, 1).Text)
        Assert.True(fncKey(frm, 1).Enabled And fncKey(frm, 3).Enabled And fncKey(frm, 12).Enabled)
        Assert.False(fncKey(frm, 5).Enabled Or fncKey(frm, 6).Enabled Or fncKey(frm, 7).Enabled Or fncKey(frm, 8).Enabled)
        frm.Close()
    End Sub

End Class
