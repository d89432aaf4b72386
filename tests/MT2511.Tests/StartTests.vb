'起動・画面部品（ビルド・起動の課題）
Public Class StartTests

    ''' <summary>
    ''' The expected values come from the copied INI and DB files together with subSetup's default
    ''' person and store arguments.
    ''' </summary>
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
        ' Compares against the clock, so a run that crosses midnight can fail.
        Assert.Equal(Format(Now, "yyyy/MM/dd"), frm.txt日付From.Text)
        Assert.Equal("0", fncFind(Of TextBox)(frm, "txt店舗From").Text)
        Assert.Equal("99999", fncFind(Of TextBox)(frm, "txt店舗To").Text)
        Assert.False(fncFind(Of TextBox)(frm, "txtTENPO_01").Visible)
        Assert.Equal("F1" & vbCrLf & "終了", fncKey(frm, 1).Text)
        ' And and Or do not short-circuit, so every label listed is evaluated.
        Assert.True(fncKey(frm, 1).Enabled And fncKey(frm, 3).Enabled And fncKey(frm, 12).Enabled)
        Assert.False(fncKey(frm, 5).Enabled Or fncKey(frm, 6).Enabled Or fncKey(frm, 7).Enabled Or fncKey(frm, 8).Enabled)
        frm.Close()
    End Sub

    <Fact>
    Public Sub 画面定義ファイルが無いか壊れているとメッセージ90で閉じる()
        subSetup()
        ' The file is deleted after setup but before the form opens, so startup cannot read it.
        IO.File.Delete(IO.Path.Combine(mstrAplPath, "INI", "MT2511_リアル店別売上状況.xml"))
        Dim frm As mFrmMT2511 = fncOpen()
        Assert.Contains("画面定義ファイルが読み込めません", mlstMsg)
        Assert.False(frm.Visible)

        ' A second setup gives a new folder and clears mlstMsg, so the later Contains check only
        ' sees the message from this run.
        subSetup()
        Dim strXml As String = IO.Path.Combine(mstrAplPath, "INI", "MT2511_リアル店別売上状況.xml")
        Dim enc As Text.Encoding = Text.Encoding.GetEncoding("Shift_JIS")
        ' Changes a single field of the store line to "X", reading and writing in Shift_JIS so the
        ' rest of the file stays as it was.
        IO.File.WriteAllText(strXml, IO.File.ReadAllText(strXml, enc).Replace("0,店舗:,1,0,16,96", "0,店舗:,X,0,16,96"), enc)
        frm = fncOpen()
        Assert.Contains("画面定義ファイルが読み込めません", mlstMsg)
        Assert.False(frm.Visible)
    End Sub

    <Fact>
    Public Sub Shiftを押す間は担当者と設定のキーを表示する()
        subSetup()
        Dim frm As mFrmMT2511 = fncOpen()
        ' The key event goes straight to the form; the labels switch while Shift is held and
        ' return on key up, and the Shift labels have a space after the key name.
        subCall(frm, "OnKeyDown", New KeyEventArgs(Keys.ShiftKey))
        Assert.Equal("F1 " & vbCrLf & "担当者", fncKey(frm, 1).Text)
        Assert.Equal("F5 " & vbCrLf & "設定", fncKey(frm, 5).Text)
        subCall(frm, "OnKeyUp", New KeyEventArgs(Keys.ShiftKey))
        Assert.Equal("F1" & vbCrLf & "終了", fncKey(frm, 1).Text)
        frm.Close()
    End Sub

    <Fact>
    Public Sub 店舗範囲の入力を検査し名称を表示する()
        subSetup()
        Dim frm As mFrmMT2511 = fncOpen()
        Dim txtFrom As NnsTextBox.NnsTextBox = fncFind(Of NnsTextBox.NnsTextBox)(frm, "txt店舗From")
        Dim txtTo As NnsTextBox.NnsTextBox = fncFind(Of NnsTextBox.NnsTextBox)(frm, "txt店舗To")

        '数字のみ入力できる
        Dim kpe As New KeyPressEventArgs("a"c)
        ' Handled set to True means the letter was rejected.
        subCall(txtFrom, "OnKeyPress", kpe)
        Assert.True(kpe.Handled)

        'Enterで From を To へ複写し、離脱で店舗名を表示する
        txtFrom.Text = "2"
        ' Enter copies From into To before focus leaves, which then shows the store name.
        subCall(txtFrom, "OnKeyDown", New KeyEventArgs(Keys.Enter))
        subCall(txtFrom, "OnLostFocus", EventArgs.Empty)
        Assert.Equal("2", txtTo.Text)
        Assert.Equal("駅前店", fncFind(Of Label)(frm, "lbl店舗NmFrom").Text)

        '空にした項目は初期値に戻る
        txtTo.Text = ""
        subCall(txtTo, "OnLostFocus", EventArgs.Empty)
        Assert.Equal("99999", txtTo.Text)

        'From > To はメッセージ16
        txtFrom.Text = "5"
        ' The range check fires on To's lost focus because From 5 is greater than To 3.
        subCall(txtFrom, "OnLostFocus", EventArgs.Empty)
        txtTo.Text = "3"
        subCall(txtTo, "OnLostFocus", EventArgs.Empty)
        Assert.Equal("範囲指定に誤りがあります", fncPanelMsg(frm))
        Assert.Equal("北町店", fncFind(Of Label)(frm, "lbl店舗NmTo").Text)

        'コンボボックスは会社の店舗を持ち、選ぶとコードと名称が入る
        Dim cbo As ComboBox = fncFind(Of ComboBox)(frm, "cbo店舗From")
        ' Five stores are expected; index 4 is the last one, with code 12.
        Assert.Equal(5, cbo.Items.Count)
        cbo.SelectedIndex = 4
        ' Setting SelectedIndex alone does not raise SelectionChangeCommitted, so it is called
        ' here.
        subCall(cbo, "OnSelectionChangeCommitted", EventArgs.Empty)
        Assert.Equal("12", txtFrom.Text)
        Assert.Equal("港店", fncFind(Of Label)(frm, "lbl店舗NmFrom").Text)
        frm.Close()
    End Sub

    <Fact>
    Public Sub F3で初期化しF1で終了する()
        subSetup()
        Dim frm As mFrmMT2511 = fncOpen()
        frm.txt日付From.Text = "2026/12/01"
        ' F12 with a date entered shows the store result boxes; F3 then hides them, resets From to
        ' "0" and disables F5.
        subFkey(frm, 12)
        Assert.True(fncFind(Of TextBox)(frm, "txtTENPO_01").Visible)
        subFkey(frm, 3)
        Assert.False(fncFind(Of TextBox)(frm, "txtTENPO_01").Visible)
        Assert.Equal("0", fncFind(Of TextBox)(frm, "txt店舗From").Text)
        Assert.False(fncKey(frm, 5).Enabled)
        ' F1 closes the screen, so it is no longer visible.
        subFkey(frm, 1)
        Assert.False(frm.Visible)
    End Sub

End Class
