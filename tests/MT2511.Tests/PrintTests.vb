Imports System.IO

'F5 表示・F6 即印字・F7 ＰＤＦ（印刷の課題）
Public Class PrintTests

    ''' <summary>
    ''' Shared start for each print test: fresh data, a new main form, date 2026/12/01 and one F12
    ''' run, so there is a list to print.
    ''' </summary>
    Private Function fncRun() As mFrmMT2511
        subSetup()
        Dim frm As mFrmMT2511 = fncOpen()
        frm.txt日付From.Text = "2026/12/01"
        fncFind(Of ComboBox)(frm, "cbo店舗From").Focus()        '日付でEnterを押すと進む項目（F12で隠れる）
        subFkey(frm, 12)
        Return frm
    End Function

    <Fact>
    Public Sub F5でプレビューを表示し閉じると画面に戻る()
        Dim frm As mFrmMT2511 = fncRun()
        Dim intPages As Integer = -1
        subAnswer(Sub(f As Form)
                      Dim ppc As PrintPreviewControl = f.Controls.OfType(Of PrintPreviewControl)().First()
                      ' The document is printed again into a PreviewPrintController, so its pages
                      ' can be counted without a visible preview.
                      Dim ctl As New Printing.PreviewPrintController
                      ppc.Document.PrintController = ctl
                      ppc.Document.Print()
                      intPages = ctl.GetPreviewPageInfo().Length
                      ' Closing the preview must return control to the main form, which must stay
                      ' visible.
                      f.Close()
                  End Sub)
        subFkey(frm, 5)
        ' Five stores plus the total fit on one page.
        Assert.Equal(1, intPages)
        Assert.True(frm.Visible)
        frm.Close()
    End Sub

    <Fact>
    Public Sub F6でPDFプリンターに印刷する()
        Dim strOut As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), "PDF")
        ' CreateDirectory does nothing if the folder already exists, so repeated runs reuse it.
        Directory.CreateDirectory(strOut)
        Dim dtmStart As Date = Date.Now                          'cups-pdf は同じ名前のファイルを上書きすることがある
        Dim frm As mFrmMT2511 = fncRun()
        subFkey(frm, 6)
        Assert.Equal("印刷が終了しました", fncPanelMsg(frm))
        Assert.True(frm.ContainsFocus)                          '印刷後もキーが効くよう、フォーカスは画面に戻る
        ' The PDF may appear only after the call returns, so the folder is polled every 500 ms for
        ' up to 30 seconds.
        Dim sw As Stopwatch = Stopwatch.StartNew()
        Do While fncNewPdfs(strOut, dtmStart) = 0 AndAlso sw.ElapsedMilliseconds < 30000
            subPump(500)
        Loop
        ' Exactly one new file must appear. Files written before dtmStart are not counted.
        Assert.Equal(1, fncNewPdfs(strOut, dtmStart))
        frm.Close()
    End Sub

    Private Function fncNewPdfs(strOut As String, dtmStart As Date) As Integer
        ' Files are matched by last-write time rather than by name, counting each *.pdf written at
        ' or after dtmStart.
        Return Directory.GetFiles(strOut, "*.pdf").Count(Function(f) File.GetLastWriteTime(f) >= dtmStart)
    End Function

    <Fact>
    Public Sub F7でPDFファイルを書き出し取消では書かない()
        Dim frm As mFrmMT2511 = fncRun()
        ' The full target path is typed into the file-name box later, so the save goes there
        ' whatever folder the dialog proposes.
        Dim strFile As String = Path.Combine(mstrAplPath, "PDF", "out.pdf")
        Dim strName As String = Nothing
        subAnswer(Sub(f As Form)
                      ' The file-name box is the combo whose text ends in ".PDF", which is the
                      ' suggested default name.
                      Dim cboName As ComboBox = f.Controls.OfType(Of ComboBox)().First(Function(c) c.Text.EndsWith(".PDF"))
                      ' The proposed folder and file name are joined with "/" and then compared
                      ' with the expected default.
                      strName = f.Controls.OfType(Of Control)().First(Function(c) c.GetType().Name = "DirComboBox").Text & "/" & cboName.Text
                      cboName.Text = strFile
                      f.Controls.OfType(Of Button)().First(Function(b) b.Text = "Save").PerformClick()
                  End Sub)
        subFkey(frm, 7)
        Assert.Equal("PDF/リアル店別売上状況_MT2511.PDF", strName)
        Assert.Equal("ＰＤＦ書出しが終了しました", fncPanelMsg(frm))
        ' The first four bytes of any PDF file are "%PDF".
        Assert.Equal("%PDF", File.ReadAllText(strFile).Substring(0, 4))

        subAnswer(Sub(f As Form) f.Controls.OfType(Of Button)().First(Function(b) b.Text = "Cancel").PerformClick())
        ' The file is deleted before the cancelled run, so its absence afterwards shows that the
        ' cancel wrote nothing.
        File.Delete(strFile)
        subFkey(frm, 7)
        Assert.Equal("ＰＤＦ書出しを中止しました", fncPanelMsg(frm))
        Assert.False(File.Exists(strFile))
        frm.Close()
    End Sub

End Class
