'F12 実行と自動更新（集計の課題）
Public Class AggregationTests

    '一覧のi行目（店舗・名称・客数・点数・金額）
    Private Function fncRow(ByVal frm As Form, ByVal intI As Integer) As String
        ' Gives a two-digit suffix: row 1 becomes "01", so the controls are looked up as
        ' txtTENPO_01, lblNAME_01 and so on.
        Dim strNo As String = Format(intI, "00")
        ' Joins the five cells with "|" in the same order fncExpected uses, so one Assert.Equal
        ' compares a whole row. The name cell is a Label and the other four are TextBoxes.
        Return String.Join("|", fncFind(Of TextBox)(frm, "txtTENPO_" & strNo).Text, fncFind(Of Label)(frm, "lblNAME_" & strNo).Text,
                           fncFind(Of TextBox)(frm, "TxtKYAKU_" & strNo).Text, fncFind(Of TextBox)(frm, "txtKOSU_" & strNo).Text,
                           fncFind(Of TextBox)(frm, "TxtKINGAKU_" & strNo).Text)
    End Function

    'データファイルの売上行から店舗の合計を求める
    Private Function fncExpected(ByVal intDate As Integer, ByVal intTenpo As Integer, ByVal strName As String) As String
        ' Reads the data file directly, not through the form, so the expected totals come from the
        ' same URIAGE rows the form is meant to sum.
        Dim dts As New DataSet
        dts.ReadXml(fncDB_File(), XmlReadMode.ReadSchema)
        ' Index 0 is summed from KSUU, 1 from KOSU and 2 from URKEI, which line up with the 客数, 点数
        ' and 金額 cells of fncRow.
        Dim decSum(2) As Decimal
        For Each drw As DataRow In dts.Tables("URIAGE").Rows
            ' Store code 99999 means every store: all rows of the date are counted, which matches
            ' the grand-total line the form shows under that code.
            If CInt(drw("HIZUKE")) = intDate AndAlso (intTenpo = 99999 OrElse CInt(drw("TENPO")) = intTenpo) Then
                decSum(0) += CDec(drw("KSUU"))
                decSum(1) += CDec(drw("KOSU"))
                decSum(2) += CDec(drw("URKEI"))
            End If
        Next
        ' "#,##0" adds thousands separators and drops decimals, so 25400 becomes "25,400" and a
        ' store with no sales gets "0".
        Return String.Join("|", intTenpo, strName, Format(decSum(0), "#,##0"), Format(decSum(1), "#,##0"), Format(decSum(2), "#,##0"))
    End Function

    ''' <summary>
    ''' Appends one sale dated 20261201 for intTenpo and overwrites PRICE8, then saves the file, so
    ''' the form's next read sees both. Each call adds 5 customers, 6 items and 700 to that store's
    ''' totals, as the later row assertions expect.
    ''' </summary>
    Private Sub subAddSale(ByVal intTenpo As Integer, ByVal intKBN As Integer, ByVal intPRICE8 As Integer)
        Dim dts As New DataSet
        dts.ReadXml(fncDB_File(), XmlReadMode.ReadSchema)
        dts.Tables("URIAGE").Rows.Add(20261201, 160000, intTenpo, 10, intKBN, 5, 6, 700)
        ' Only the first SYSTM row is changed, so the form's company has to be the one in that
        ' row.
        dts.Tables("SYSTM").Rows(0)("PRICE8") = intPRICE8
        dts.WriteXml(fncDB_File(), XmlWriteMode.WriteSchema)
    End Sub

    <Fact>
    Public Sub F12で店舗毎の売上と合計を表示する()
        subSetup()
        Dim frm As mFrmMT2511 = fncOpen()
        frm.txt日付From.Text = "2026/12/01"
        ' F12 runs the aggregation for the date just typed.
        subFkey(frm, 12)
        Assert.Equal(fncExpected(20261201, 1, "本店"), fncRow(frm, 1))
        ' Pins literal totals for store 1, so the test still fails if the form and fncExpected
        ' drift the same way.
        Assert.Equal("1|本店|23|49|25,400", fncRow(frm, 1))
        Assert.Equal(fncExpected(20261201, 2, "駅前店"), fncRow(frm, 2))
        ' Store 3 has no sales on that date but must still be listed, with zeros.
        Assert.Equal("3|北町店|0|0|0", fncRow(frm, 3))
        ' Stores 1, 2, 3, 5 and 12 fill rows 1 to 5 in code order. The total is row 6, and row 7
        ' must stay hidden.
        Assert.Equal(fncExpected(20261201, 5, "南町店"), fncRow(frm, 4))
        Assert.Equal(fncExpected(20261201, 12, "港店"), fncRow(frm, 5))
        Assert.Equal(fncExpected(20261201, 99999, "全店舗合計"), fncRow(frm, 6))
        Assert.False(fncFind(Of TextBox)(frm, "txtTENPO_07").Visible)
        Assert.NotEqual("", frm.txt時間From.Text)
        ' Uses And rather than AndAlso, so all three key states are read. These keys are F5
        ' display, F6 print and F7 PDF.
        Assert.True(fncKey(frm, 5).Enabled And fncKey(frm, 6).Enabled And fncKey(frm, 7).Enabled)
        Assert.Equal("自動集計中です。（最大６０秒毎）", fncPanelMsg(frm))

        '範囲を狭めるとその店舗だけ
        subFkey(frm, 3)
        frm.txt日付From.Text = "2026/12/01"
        fncFind(Of TextBox)(frm, "txt店舗From").Text = "2"
        ' The range 2 to 5 covers stores 2, 3 and 5, which go to rows 1 to 3, with the total on
        ' row 4.
        fncFind(Of TextBox)(frm, "txt店舗To").Text = "5"
        subFkey(frm, 12)
        Assert.Equal(fncExpected(20261201, 2, "駅前店"), fncRow(frm, 1))
        Assert.Equal("5|南町店|7|11|6,300", fncRow(frm, 3))
        ' Worked check: store 5 is 7|11|6,300 and store 3 is 0, so store 2 must be 24|50|30,700,
        ' giving a total of 31|61|37,000 for these three stores only.
        Assert.Equal("99999|全店舗合計|31|61|37,000", fncRow(frm, 4))
        ' Row 5 and every row after it stay hidden once the range is narrowed.
        Assert.False(fncFind(Of TextBox)(frm, "txtTENPO_05").Visible)
        frm.Close()
    End Sub

    <Fact>
    Public Sub 店舗範囲に誤りがあるとF12はメッセージ17で何もしない()
        subSetup()
        Dim frm As mFrmMT2511 = fncOpen()
        Dim txtTo As TextBox = fncFind(Of TextBox)(frm, "txt店舗To")
        fncFind(Of TextBox)(frm, "txt店舗From").Text = "5"
        ' From 5 and To 3 form a reversed range.
        txtTo.Text = "3"
        ' Leaving the To field is simulated so that its exit check runs before F12.
        subCall(txtTo, "OnLostFocus", EventArgs.Empty)
        subFkey(frm, 12)
        Assert.Equal("エラーがあるため処理を中止しました", fncPanelMsg(frm))
        ' No result row may appear after the aborted run.
        Assert.False(fncFind(Of TextBox)(frm, "txtTENPO_01").Visible)
        frm.Close()
    End Sub

    <Fact>
    Public Sub 自動更新で追加された売上を表示する()
        subSetup()
        Dim frm As mFrmMT2511 = fncOpen()
        frm.txt日付From.Text = "2026/12/01"
        subFkey(frm, 12)

        'Timer2（60秒毎）は再集計する
        subAddSale(3, 1, 0)
        ' Timer2 does not look at the signal, so the new sale shows at once as 5|6|700.
        subCall(frm, "Timer2_Tick", Nothing, EventArgs.Empty)
        Assert.Equal("3|北町店|5|6|700", fncRow(frm, 3))

        'Timer1（5秒毎）は信号が0なら何もせず、1なら0に戻して再集計する
        subAddSale(3, 2, 0)
        ' A second sale exists but the signal is still 0, so the row must stay unchanged.
        subCall(frm, "Timer1_Tick", Nothing, EventArgs.Empty)
        Assert.Equal("3|北町店|5|6|700", fncRow(frm, 3))
        subAddSale(3, 2, 1)
        subCall(frm, "Timer1_Tick", Nothing, EventArgs.Empty)
        ' With the signal at 1, Timer1 re-aggregates. Store 3 now holds three sales of 5|6|700
        ' each, so it shows 15|18|2,100.
        Assert.Equal("3|北町店|15|18|2,100", fncRow(frm, 3))
        Dim dts As New DataSet
        dts.ReadXml(fncDB_File(), XmlReadMode.ReadSchema)
        ' The signal's reset is checked in the data file itself, not in the form.
        Assert.Equal(0D, CDec(dts.Tables("SYSTM").Rows(0)("PRICE8")))
        frm.Close()
    End Sub

    <Fact>
    Public Sub 売上が読めないとメッセージ3で一覧を表示しない()
        subSetup()
        Dim dts As New DataSet
        dts.ReadXml(fncDB_File(), XmlReadMode.ReadSchema)
        ' Dropping the URIAGE table makes reading sales fail while the rest of the file stays
        ' readable.
        dts.Tables.Remove("URIAGE")
        dts.WriteXml(fncDB_File(), XmlWriteMode.WriteSchema)
        Dim frm As mFrmMT2511 = fncOpen()
        subFkey(frm, 12)
        ' Exactly one message must be shown, the failure of reading the aggregate data.
        Assert.Equal({"集計データの取得に失敗しました"}, mlstMsg.ToArray())
        Assert.False(fncFind(Of TextBox)(frm, "txtTENPO_01").Visible)
        ' F5 must stay disabled when there is no result to display.
        Assert.False(fncKey(frm, 5).Enabled)
        frm.Close()
    End Sub

End Class
