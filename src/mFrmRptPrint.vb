Imports System.Drawing.Printing
Imports PdfSharp.Drawing
Imports PdfSharp.Pdf

'**************************************************************************************
'機能      :一覧表の印刷（gintPrintType 1:表示 2:即印字 3:ＰＤＦ書出し）
'備考      :gdtbMainの内容を印刷する。ShowDialogされるまでは何もしない。
'**************************************************************************************
Public Class mFrmRptPrint
    Inherits System.Windows.Forms.PrintPreviewDialog

    ''' <summary>
    ''' Only print document of the form: its PrintPage handler draws the list for all three modes,
    ''' via the preview dialog in mode 1, the printer in mode 2 and a PreviewPrintController in mode
    ''' 3.
    ''' </summary>
    Private WithEvents mdocPrint As New PrintDocument
    ''' <summary>
    ''' Index of the next gdtbMain row to draw; it carries over between PrintPage calls so each page
    ''' continues where the previous one stopped.
    ''' </summary>
    Private mintRow As Integer                      '印刷中の行
    Private mstrDate As String                      '日付
    ''' <summary>
    ''' Set in OnLoad and used by OnFormClosed to restore focus, so OnLoad must have run before the
    ''' form closes.
    ''' </summary>
    Private mfrmMain As mFrmMT2511                  '一覧表の画面

    Protected Overrides Sub OnLoad(ByVal e As EventArgs)
        mdocPrint.DocumentName = gHeaderTitle
        ' Last() takes the most recently opened list form and throws InvalidOperationException
        ' when none is open.
        mfrmMain = Application.OpenForms.OfType(Of mFrmMT2511)().Last()
        mstrDate = mfrmMain.txt日付From.Text
        ' Only mode 1 assigns Document, so only it shows a preview; modes 2 and 3 finish printing
        ' and close before the base OnLoad runs, and other values leave the dialog without a
        ' document.
        Select Case gintPrintType
            Case 1
                Document = mdocPrint
                WindowState = FormWindowState.Maximized
            Case 2
                mdocPrint.PrinterSettings.PrinterName = gstrPrinterNm
                ' The default print controller sends the pages straight to the printer named by
                ' gstrPrinterNm.
                mdocPrint.Print()
                Close()
            Case 3
                subPDF_Write(gobjCommDB.mstrCSV_Write_File_Name)
                Close()
        End Select
        MyBase.OnLoad(e)
    End Sub

    '閉じた後、一覧表の画面へフォーカスを戻す（Monoでは、OnLoadで閉じても（即印字・ＰＤＦ）表示処理が
    'この画面へフォーカスを移すため、後から戻す。戻さないとキーが効かない）
    Protected Overrides Sub OnFormClosed(ByVal e As FormClosedEventArgs)
        MyBase.OnFormClosed(e)
        mfrmMain.BeginInvoke(New MethodInvoker(AddressOf subFocus_Back))
    End Sub

    'フォーカスを持っていた項目へ戻す。その項目が隠れている時（F12で隠す店舗の選択）は、Windowsと同じく次の項目へ
    '（MonoのSelectNextControlは画面が非アクティブだとフォーカスを移さないため、選んだ項目にFocusする）
    Private Sub subFocus_Back()
        Dim ctlFocus As Control = mfrmMain.ActiveControl
        ' Focus() returns False when the control cannot take focus, for example when it is hidden,
        ' and only then does the code move on to the next control.
        If ctlFocus IsNot Nothing AndAlso Not ctlFocus.Focus() Then
            ' The arguments mean forward order, tab stops only, nested controls included, and
            ' wrapping past the last control to the first.
            mfrmMain.SelectNextControl(ctlFocus, True, True, True, True)
            mfrmMain.ActiveControl.Focus()
        End If
    End Sub

    '**************************************************************************************
    '機能      :ページ毎の画像をＰＤＦの各ページに書き出す
    '**************************************************************************************
    Private Sub subPDF_Write(ByVal strFile As String)
        ' The preview controller renders each page to an image instead of sending it to a printer,
        ' so the PDF is built by the same PrintPage code.
        Dim ctlPreview As New PreviewPrintController
        mdocPrint.PrintController = ctlPreview
        mdocPrint.Print()
        Using pdfDoc As New PdfDocument
            For Each pgiPage As PreviewPageInfo In ctlPreview.GetPreviewPageInfo()
                Dim pdfPage As PdfPage = pdfDoc.AddPage()
                ' PhysicalSize is in hundredths of an inch and PDF units are points, so the width
                ' is multiplied by 72/100; for example, 850 gives 612 points.
                pdfPage.Width = XUnit.FromPoint(pgiPage.PhysicalSize.Width * 72 / 100)
                pdfPage.Height = XUnit.FromPoint(pgiPage.PhysicalSize.Height * 72 / 100)
                Using stmImage As New System.IO.MemoryStream
                    ' The page image is encoded as PNG into memory because XImage is loaded from a
                    ' stream, and the Position reset lets that read start at the first byte.
                    pgiPage.Image.Save(stmImage, System.Drawing.Imaging.ImageFormat.Png)
                    stmImage.Position = 0
                    Using gfx As XGraphics = XGraphics.FromPdfPage(pdfPage), ximg As XImage = XImage.FromStream(stmImage)
                        ' The image is stretched over the whole page, so each PDF page is a raster
                        ' picture of one printed page.
                        gfx.DrawImage(ximg, 0, 0, pdfPage.Width.Point, pdfPage.Height.Point)
                    End Using
                End Using
            Next
            pdfDoc.Save(strFile)
        End Using
    End Sub

    Private Sub mdocPrint_BeginPrint(ByVal sender As Object, ByVal e As PrintEventArgs) Handles mdocPrint.BeginPrint
        ' Starts each print job at the first row, including a job started again from the preview.
        mintRow = 0
    End Sub

    '**************************************************************************************
    '機能      :１ページ分の印刷（タイトル・日付・見出し・明細）
    '**************************************************************************************
    Private Sub mdocPrint_PrintPage(ByVal sender As Object, ByVal e As PrintPageEventArgs) Handles mdocPrint.PrintPage
        '即印字はポイント単位で描く（MonoのPostScript印刷では文字の位置がポイントで解釈されるため）
        Dim sngK As Single = If(gintPrintType = 2, 0.72F, 1.0F)
        ' These are offsets from the left margin: index 1 is where the left-aligned name starts,
        ' and the others are right edges for right-aligned text.
        Dim intX() As Integer = {60, 80, 340, 440, 560}        '列の位置（0:店舗 2～4:数値は右端、1/100インチ）
        ' MarginBounds is in hundredths of an inch, so in mode 2 a factor of 0.72 turns it into
        ' points; for example, a top margin of 100 becomes 72 points.
        Dim sngY As Single = e.MarginBounds.Top * sngK
        Dim sngLeft As Single = e.MarginBounds.Left * sngK
        Dim sngRight As Single = e.MarginBounds.Right * sngK
        Dim sngBottom As Single = e.MarginBounds.Bottom * sngK
        Dim fmtRight As New StringFormat With {.Alignment = StringAlignment.Far}

        ' The Display unit on a printer is 1/100 inch, which matches the unscaled MarginBounds
        ' used in the preview and PDF modes.
        e.Graphics.PageUnit = If(gintPrintType = 2, GraphicsUnit.Point, GraphicsUnit.Display)
        For i As Integer = 0 To 4
            ' For example, the column at 340 becomes CInt(244.8) = 245 points when printing
            ' directly.
            intX(i) = CInt(intX(i) * sngK)
        Next
        Using fntTitle As New Font("ＭＳ ゴシック", 16, FontStyle.Bold), fntLine As New Font("ＭＳ ゴシック", 10)
            Dim sngH As Single = fntLine.GetHeight(e.Graphics) + 4
            e.Graphics.DrawString(gHeaderTitle, fntTitle, Brushes.Black, sngLeft, sngY)
            ' The date is right-aligned so that its right edge meets the right margin.
            e.Graphics.DrawString(mstrDate, fntLine, Brushes.Black, sngRight, sngY, fmtRight)
            sngY += fntTitle.GetHeight(e.Graphics) + 10

            With gudt帳票ヘッダー項目Data(1)
                Dim strHead() As String = {.mstrHeaderNm1, .mstrHeaderNm2, .mstrHeaderNm3, .mstrHeaderNm4, .mstrHeaderNm5}
                For i As Integer = 0 To 4
                    If i = 1 Then
                        e.Graphics.DrawString(strHead(i), fntLine, Brushes.Black, sngLeft + intX(i), sngY)
                    Else
                        e.Graphics.DrawString(strHead(i), fntLine, Brushes.Black, sngLeft + intX(i), sngY, fmtRight)
                    End If
                Next
            End With
            sngY += sngH
            ' The rule under the headings runs from the left margin to the right edge of the last
            ' numeric column.
            e.Graphics.DrawLine(Pens.Black, sngLeft, sngY, sngLeft + intX(4), sngY)
            sngY += 4

            ' A row is drawn only if its full height still fits above the bottom margin, and
            ' mintRow is left at the first row that was not drawn.
            Do While mintRow < gdtbMain.Rows.Count AndAlso sngY + sngH <= sngBottom
                Dim drwRow As DataRow = gdtbMain.Rows(mintRow)
                e.Graphics.DrawString(Format(CInt(drwRow("TENPO")), "#0"), fntLine, Brushes.Black, sngLeft + intX(0), sngY, fmtRight)
                e.Graphics.DrawString(CStr(drwRow("NAME")), fntLine, Brushes.Black, sngLeft + intX(1), sngY)
                ' With "#,##0", 12345 is shown as "12,345".
                e.Graphics.DrawString(Format(drwRow("KYAKU"), "#,##0"), fntLine, Brushes.Black, sngLeft + intX(2), sngY, fmtRight)
                e.Graphics.DrawString(Format(drwRow("KOSU"), "#,##0"), fntLine, Brushes.Black, sngLeft + intX(3), sngY, fmtRight)
                e.Graphics.DrawString(Format(drwRow("KINGAKU"), "#,##0"), fntLine, Brushes.Black, sngLeft + intX(4), sngY, fmtRight)
                sngY += sngH
                mintRow += 1
            Loop
        End Using

        ' Setting HasMorePages to True makes PrintDocument raise PrintPage again, and each page
        ' repeats the title, date and headings; an empty table gives one page with headings only.
        e.HasMorePages = mintRow < gdtbMain.Rows.Count
    End Sub

End Class
