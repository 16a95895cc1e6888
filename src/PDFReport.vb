' Builds a PDF report with iTextSharp from a DataView, writes it to a temporary file and hands
' that file to the shell to open. Callers set the write-only properties first, because
' CreateReport and DetailReport read only the fields those properties fill. Detail chooses between
' two layouts. The first is a portrait two-column summary, built in CreateReport, with one grand
' total. The second is a landscape itemised listing, built in DetailReport, with group subtotals.
' Both layouts write a cover page first, holding the logo, the title and the Start, End, Business,
' Tax Ded and Deposits & Credits values, then place rows at absolute coordinates on the direct
' content. The shared helpers write, DrawLine and DrawHeading draw the text, rules and headings,
' and errors go to frmMain instead of being thrown to the caller.
Imports iTextSharp
Imports iTextSharp.text
Imports iTextSharp.text.pdf

Public Class PDFReport

    'Data[DataView]
    'ReportName[String]
    'StartDate[String]
    'EndDate[String]
    'IsBusiness[String]
    'IsTaxDed[String]
    'Detail[Boolean]
    'OrderByCat[Boolean]
    'Credits[String]
    'CreateReport

    Dim cvdv As DataView
    ''' <summary>
    ''' Holds the index of the last row, set to Count - 1 at the start of each report; it is -1 for
    ''' an empty view, so the summary loop then runs zero times.
    ''' </summary>
    Dim cviMaxRows As Integer
    Dim cvsTitle As String
    Dim cvsStart As String
    Dim cvsEnd As String
    Dim cvsBusiness As String
    Dim cvsTaxDed As String
    ''' <summary>
    ''' With the default of False, CreateReport builds the summary unless Detail has been set to
    ''' True.
    ''' </summary>
    Dim cvbDetail As Boolean = False
    Dim cvsCredits As String = ""
    ''' <summary>
    ''' True makes DetailReport group its subtotals on row column 2, the category column; False
    ''' groups them on column 3, the payment type column.
    ''' </summary>
    Dim cvbCat As Boolean = True

    ''' <summary>
    ''' Both fonts are standard Helvetica faces in CP1252 and are not embedded, so the viewer
    ''' supplies the glyphs. f_cb is used for titles, headings, totals and all of the detail text;
    ''' f_cn is used only for ordinary summary rows.
    ''' </summary>
    Dim f_cb As BaseFont = _
      BaseFont.CreateFont(BaseFont.HELVETICA_BOLD, BaseFont.CP1252, _
      BaseFont.NOT_EMBEDDED)
    Dim f_cn As BaseFont = _
    BaseFont.CreateFont(BaseFont.HELVETICA, BaseFont.CP1252, _
    BaseFont.NOT_EMBEDDED)

    Public WriteOnly Property OrderByCat() As Boolean
        Set(ByVal value As Boolean)
            cvbCat = value
        End Set
    End Property

    Public WriteOnly Property Credits() As String
        Set(ByVal value As String)
            cvsCredits = value
        End Set
    End Property

    Public WriteOnly Property Detail() As Boolean
        Set(ByVal value As Boolean)
            cvbDetail = value
        End Set
    End Property

    Public WriteOnly Property Data() As DataView
        Set(ByVal value As DataView)
            cvdv = value
        End Set
    End Property

    Public WriteOnly Property ReportName() As String
        Set(ByVal value As String)
            cvsTitle = value
        End Set
    End Property
    Public WriteOnly Property StartDate() As String
        Set(ByVal value As String)
            cvsStart = value
        End Set
    End Property
    Public WriteOnly Property EndDate() As String
        Set(ByVal value As String)
            cvsEnd = value
        End Set
    End Property
    Public WriteOnly Property IsBusiness() As String
        Set(ByVal value As String)
            cvsBusiness = value
        End Set
    End Property
    Public WriteOnly Property IsTaxDed() As String
        Set(ByVal value As String)
            cvsTaxDed = value
        End Set
    End Property

    Public Sub CreateReport()
        Dim dTotal As Double
        Dim i As Integer
        Dim iRow As Integer = 0
        Dim iPageNum As Integer = 0
        Dim j As Integer = 130
        Dim f_line As BaseFont
        Dim sline As String
        Dim iTopMargin As Integer = 750
        Dim strFile As String = GetTmpFileName()

        dTotal = 0
        'if the report is a detail report go call that procedure
        If cvbDetail = True Then
            ' DetailReport creates, fills and opens its own file, so none of the summary code
            ' below runs for a detail report.
            DetailReport()
        Else
            Try
                ' An empty view gives -1 here, which skips the row loop; the data page then shows
                ' only the opening rule, the closing rule and a Total of zero.
                cviMaxRows = cvdv.Count - 1

                Using fs As New IO.FileStream(strFile, IO.FileMode.Create)

                    ' Create a new document
                    Dim document As New Document(iTextSharp.text.PageSize.LETTER)

                    ' Create a writer that listens to this document
                    Dim writer As PdfWriter = PdfWriter.GetInstance(document, fs)

                    ' Open the document
                    document.AddTitle(cvsTitle)
                    document.Open()

                    ' Create a new PdfContentByte to show the text we want to present
                    Dim cb As PdfContentByte = writer.DirectContent

                    ' The logo is loaded from the application folder. If the file is missing,
                    ' GetInstance throws and the outer Catch reports the error instead of opening
                    ' the report.
                    Dim PdfImage As Image = Image.GetInstance(Application.StartupPath & "\logo.png")
                    ' Coordinates are PDF points measured from the bottom-left corner of the 612 x
                    ' 792 letter page, so the logo's lower edge at y 364 sits just above the title
                    ' line at y 350.
                    PdfImage.SetAbsolutePosition(130, 364)
                    cb.AddImage(PdfImage)

                    ' Start writing text
                    cb.BeginText()

                    'write the report title
                    sline = cvsTitle
                    ' No font change comes before EndText, so every cover line below is drawn in
                    ' this bold 14-point font.
                    cb.SetFontAndSize(f_cb, 14)
                    ' The labels end at x 300 and
                    ' the values start at x 310, giving two columns with a 10 point gap. The title
                    ' sits at y 350 (750 - 400), and the lines below step down 14 points each.
                    cb.ShowTextAligned(Element.ALIGN_CENTER, sline, 300, iTopMargin - 400, 0)
                    sline = "Start:"
                    cb.ShowTextAligned(Element.ALIGN_RIGHT, sline, 300, iTopMargin - 440, 0)
                    sline = cvsStart
                    cb.ShowTextAligned(Element.ALIGN_LEFT, sline, 310, iTopMargin - 440, 0)

                    sline = "End:"
                    cb.ShowTextAligned(Element.ALIGN_RIGHT, sline, 300, iTopMargin - 454, 0)
                    sline = cvsEnd
                    cb.ShowTextAligned(Element.ALIGN_LEFT, sline, 310, iTopMargin - 454, 0)

                    sline = "Business:"
                    cb.ShowTextAligned(Element.ALIGN_RIGHT, sline, 300, iTopMargin - 468, 0)
                    sline = cvsBusiness
                    cb.ShowTextAligned(Element.ALIGN_LEFT, sline, 310, iTopMargin - 468, 0)

                    sline = "Tax Ded:"
                    cb.ShowTextAligned(Element.ALIGN_RIGHT, sline, 300, iTopMargin - 482, 0)
                    sline = cvsTaxDed
                    cb.ShowTextAligned(Element.ALIGN_LEFT, sline, 310, iTopMargin - 482, 0)

                    sline = "Deposits & Credits:"
                    cb.ShowTextAligned(Element.ALIGN_RIGHT, sline, 300, iTopMargin - 482 - 14, 0)
                    sline = cvsCredits
                    cb.ShowTextAligned(Element.ALIGN_LEFT, sline, 310, iTopMargin - 482 - 14, 0)

                    cb.EndText()

                    ' Ends the cover page; all data rows start on the second page.
                    document.NewPage()

                    'Create new page for data
                    cb.BeginText()

                    ' Starting iRow at 50 makes the first pass through the loop draw the column
                    ' headings. Because iPageNum becomes 1 on that pass, no further page break is
                    ' added to the page that has just been opened.
                    iRow = 50
                    ' Draws the rule at y 746, just under the heading baseline of 750; only the
                    ' first data page gets this rule.
                    DrawLine(cb, j + 40, iTopMargin - 4, 430)
                    For i = 0 To cviMaxRows
                        ' Breaks the page every 45 rows. Headings sit at y 750, the first row at
                        ' 730 and the 45th row at 730 - 44*14 = 114, less 6 for each total row
                        ' that follows a rule.
                        If iRow >= 45 Then
                            iRow = 0
                            iPageNum = iPageNum + 1
                            If iPageNum <> 1 Then
                                cb.EndText()
                                document.NewPage()
                                iTopMargin = 750
                                cb.BeginText()
                            End If
                            ' The headings are the names of the underlying table's first two
                            ' columns, which are the same two cells each row supplies by index 0
                            ' and 1.
                            sline = cvdv.Table.Columns(0).ColumnName
                            write(cb, sline, j + 40, iTopMargin, f_cb, 10, False)
                            sline = cvdv.Table.Columns(1).ColumnName
                            ' Right-aligning at x 430 (130 + 300) makes the amounts end at the
                            ' same x as the rules.
                            write(cb, sline, j + 300, iTopMargin, f_cb, 10, True)
                            iTopMargin = iTopMargin - 20
                        End If

                        ' A row counts as a total only when its first cell is exactly "Total:".
                        ' Such a row is drawn bold and, unless it is first on its page, gets a
                        ' rule 8 points above its baseline and is moved 6 points lower.
                        If cvdv.Item(i)(0).ToString = "Total:" Then
                            f_line = f_cb
                            If iRow <> 0 Then
                                DrawLine(cb, j + 40, iTopMargin + 8, 430)
                                iTopMargin = iTopMargin - 6
                            End If
                        Else
                            f_line = f_cn
                        End If

                        sline = cvdv.Item(i)(0).ToString
                        write(cb, sline, j + 40, iTopMargin, f_line, 10, False)

                        ' The cell text must convert to a number; otherwise FormatCurrency throws
                        ' and the outer Catch reports the error.
                        sline = FormatCurrency(cvdv.Item(i)(1).ToString)

                        write(cb, sline, j + 300, iTopMargin, f_line, 10, True)

                        ' Rows labelled as totals are not added again.
                        If cvdv.Item(i)(0).ToString <> "Total:" Then dTotal = dTotal + sline
                        iTopMargin = iTopMargin - 14
                        iRow = iRow + 1
                    Next i

                    ' Draws the grand total below the last row. For example, after three rows on
                    ' the first page, iTopMargin is 730 - 3*14 = 688, the rule is drawn at 696 and
                    ' "Total:" at 682.
                    DrawLine(cb, j + 40, iTopMargin + 8, 430)
                    iTopMargin = iTopMargin - 6
                    sline = "Total:"
                    write(cb, sline, j + 40, iTopMargin, f_cb, 10, False)
                    sline = FormatCurrency(dTotal)

                    write(cb, sline, j + 300, iTopMargin, f_cb, 10, True)

                    cb.EndText()

                    ' Close the document
                    document.Close()

                    ' Close the writer instance
                    writer.Close()

                    ' Always close open filehandles explicity
                    fs.Close()
                End Using
                'let's display this thing
                Try
                    ' Starting a file path opens it with the application the shell associates with
                    ' PDF files. If that fails, only the message is shown and the file stays in
                    ' the temp folder.
                    System.Diagnostics.Process.Start(strFile)
                Catch
                    frmMain.ErrorMsg("Unable to open report file!  Please make sure" & vbCrLf _
                                    & "you have a version of Acrobat Reader installed.")
                End Try
            Catch ex As Exception
                ' Any other failure while building the report, such as the logo, the cell values
                ' or file access, is shown through frmMain and not thrown to the caller.
                frmMain.ErrMsg(ex)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Sets the font and size on each call, so every piece of text carries its own font and never
    ''' inherits one from the previous call.
    ''' </summary>
    Private Sub write(ByVal cb As PdfContentByte, ByVal Text As String, _
      ByVal X As Int32, ByVal Y As Int32, ByVal font As BaseFont, _
      ByVal Size As Int32, ByVal bRight As Boolean)
        cb.SetFontAndSize(font, Size)
        ' When bRight is True, X is the right edge of the text; otherwise it is the left edge.
        cb.ShowTextAligned(IIf(bRight, Element.ALIGN_RIGHT, Element.ALIGN_LEFT), Text, X, Y, 0)
    End Sub

    ''' <summary>
    ''' Draws a horizontal rule from x iLM to x iRM at height iTM, stroking it at once so each call
    ''' paints its own 1.5-point segment.
    ''' </summary>
    Private Sub DrawLine(ByVal cb As PdfContentByte, ByVal iLM As Integer, ByVal iTM As Integer, ByVal iRM As Integer)
        cb.MoveTo(iLM, iTM)
        cb.SetLineWidth(1.5)
        cb.LineTo(iRM, iTM)
        cb.Stroke()
    End Sub

    ''' <summary>
    ''' Builds the temporary file name from the current time to the second and the try's number,
    ''' trying up to ten times to find a name that does not exist yet.
    ''' </summary>
    Private Function GetTmpFileName() As String
        Dim strTmpFile, strTest As String
        Dim i As Integer

        strTmpFile = ""
        strTest = ""
        ' Tries names of the form ezT plus MMddyyyyHHmmss plus _1 to _10. If all ten exist, the
        ' loop ends on the tenth name, which FileMode.Create in the callers then overwrites.
        For i = 1 To 10
            'come up with a random file name using the local temp directory
            strTmpFile = System.IO.Path.GetTempPath & "\"
            strTmpFile = strTmpFile & "ezT" & Format(Now, "MMddyyyyHHmmss") & "_" & i & ".pdf"
            If System.IO.File.Exists(strTmpFile) = False Then
                Exit For
            End If
        Next
        Return strTmpFile
    End Function

    ''' <summary>
    ''' Builds the landscape listing. Each row shows date, category, payment type, amount, business
    ''' and tax flags, and a note, with a subtotal whenever the grouping column changes and a grand
    ''' total at the end.
    ''' </summary>
    Private Sub DetailReport()
        Dim dTotal As Double
        Dim i As Integer = 0
        Dim j As Integer
        Dim iRow As Integer = 0
        Dim iPageNum As Integer = 0
        Dim iCol As Integer = 130
        Dim sline, strCat As String
        Dim iTopMargin As Integer = 500
        Dim strFile As String = GetTmpFileName()
        Dim sbtotal As Double

        iRow = 0
        dTotal = 0
        strCat = ""
        sbtotal = 0

        Try
            cviMaxRows = cvdv.Count - 1
            ' Subtotals break whenever the value in column j changes from one row to the next, so
            ' rows must already be sorted on that column; otherwise each run of equal values gets
            ' its own subtotal.
            If cvbCat = True Then
                j = 2
            Else
                j = 3
            End If

            ' With an empty view, reading row 0 throws here, before the file is created, and the
            ' outer Catch reports the error.
            strCat = cvdv.Item(0)(j).ToString
            Using fs As New IO.FileStream(strFile, IO.FileMode.Create)

                ' Create a new document
                Dim document As New Document(iTextSharp.text.PageSize.LETTER.Rotate)

                ' Create a writer that listens to this document
                Dim writer As PdfWriter = PdfWriter.GetInstance(document, fs)

                ' Open the document
                document.AddTitle(cvsTitle)
                document.Open()

                ' Create a new PdfContentByte to show the text we want to present
                Dim cb As PdfContentByte = writer.DirectContent

                Dim PdfImage As Image = Image.GetInstance(Application.StartupPath & "\logo.png")
                ' The rotated letter page is 792 wide and 612 high. The logo's corner is at (200,
                ' 300), the title is centred on x 400 at y 300, and the label lines fall at 260,
                ' 246, 232, 218 and 204.
                PdfImage.SetAbsolutePosition(200, 300)
                cb.AddImage(PdfImage)

                ' Start writing text
                cb.BeginText()

                'write the report title
                sline = cvsTitle
                cb.SetFontAndSize(f_cb, 14)
                cb.ShowTextAligned(Element.ALIGN_CENTER, sline, 400, iTopMargin - 200, 0)
                sline = "Start:"
                cb.ShowTextAligned(Element.ALIGN_RIGHT, sline, 400, iTopMargin - 240, 0)
                sline = cvsStart
                cb.ShowTextAligned(Element.ALIGN_LEFT, sline, 410, iTopMargin - 240, 0)

                sline = "End:"
                cb.ShowTextAligned(Element.ALIGN_RIGHT, sline, 400, iTopMargin - 254, 0)
                sline = cvsEnd
                cb.ShowTextAligned(Element.ALIGN_LEFT, sline, 410, iTopMargin - 254, 0)

                sline = "Business:"
                cb.ShowTextAligned(Element.ALIGN_RIGHT, sline, 400, iTopMargin - 268, 0)
                sline = cvsBusiness
                cb.ShowTextAligned(Element.ALIGN_LEFT, sline, 410, iTopMargin - 268, 0)

                sline = "Tax Ded:"
                cb.ShowTextAligned(Element.ALIGN_RIGHT, sline, 400, iTopMargin - 268 - 14, 0)
                sline = cvsTaxDed
                cb.ShowTextAligned(Element.ALIGN_LEFT, sline, 410, iTopMargin - 268 - 14, 0)

                sline = "Deposits & Credits:"
                cb.ShowTextAligned(Element.ALIGN_RIGHT, sline, 400, iTopMargin - 268 - 28, 0)
                sline = cvsCredits
                cb.ShowTextAligned(Element.ALIGN_LEFT, sline, 410, iTopMargin - 268 - 28, 0)

                cb.EndText()

                document.NewPage()

                'Create new page for data
                cb.BeginText()

                'iTopMargin is a real hack, but let's put the header in its
                'own routine so we can call it every time we page break
                iRow = 50
                ' Data pages use a left margin of 10, a first heading at y 585 and rules from x 10
                ' to x 780.
                iCol = 10
                iPageNum = 0
                iTopMargin = 585
                DrawLine(cb, iCol, iTopMargin - 4, 780)
                For i = 0 To cviMaxRows
                    ' Breaks the page after 50 rows or once the next line would fall below y 15.
                    ' Without subtotals the rows run from 571 down to 571 - 49*11 = 32; each
                    ' subtotal takes another 16 points, so on pages with subtotals the space test
                    ' can fire first.
                    If iRow >= 50 Or iTopMargin < 15 Then
                        iRow = 0
                        iPageNum = iPageNum + 1
                        If iPageNum <> 1 Then
                            cb.SetFontAndSize(f_cb, 8)
                            ' Numbers the page being closed at y 8. iPageNum has already moved on,
                            ' hence the minus one; the first data page is page 1 and the cover
                            ' page is not counted.
                            cb.ShowTextAligned(Element.ALIGN_LEFT, "Page: " & CStr(iPageNum - 1), iCol, 8, 0)
                            cb.EndText()
                            document.NewPage()
                            iTopMargin = 585
                            ' Every page after the first redraws the top rule here; the first data
                            ' page got its rule before the loop began.
                            DrawLine(cb, iCol, iTopMargin - 4, 780)
                            cb.BeginText()
                        End If
                        cb.SetFontAndSize(f_cb, 7)
                        ' The headings sit at the current iTopMargin and the first row 14 points
                        ' lower.
                        DrawHeading(cb, iCol, iTopMargin)
                        iTopMargin = iTopMargin - 14
                    End If

                    ' Both running totals read the column named Amount and use CDbl, while the
                    ' amount printed on the row comes from column 4.
                    dTotal = dTotal + CDbl(cvdv.Item(i).Item("Amount"))

                    cb.SetFontAndSize(f_cb, 7)

                    'date
                    sline = Format(CDate(cvdv.Item(i)(1).ToString), "MM/dd/yyyy")
                    ' Column 1 must convert with CDate; it is then printed as MM/dd/yyyy.
                    cb.ShowTextAligned(Element.ALIGN_LEFT, sline, iCol, iTopMargin, 0)

                    'category
                    sline = cvdv.Item(i)(2).ToString
                    cb.ShowTextAligned(Element.ALIGN_LEFT, sline, iCol + 40, iTopMargin, 0)

                    'tender
                    sline = cvdv.Item(i)(3).ToString
                    cb.ShowTextAligned(Element.ALIGN_LEFT, sline, iCol + 172, iTopMargin, 0)

                    'amount
                    sline = FormatCurrency(cvdv.Item(i)(4).ToString)
                    ' Amounts are right-aligned to end at x 340, under the "Amount" heading that
                    ' starts at x 308.
                    cb.ShowTextAligned(Element.ALIGN_RIGHT, sline, iCol + 330, iTopMargin, 0)

                    'is business
                    sline = IIf(CBool(cvdv.Item(i)(5)), "Yes", "")
                    ' Columns 5 and 6 go through CBool and print "Yes" when true and nothing when
                    ' false.
                    cb.ShowTextAligned(Element.ALIGN_LEFT, sline, iCol + 340, iTopMargin, 0)

                    'is tax ded
                    sline = IIf(CBool(cvdv.Item(i)(6)), "Yes", "")
                    cb.ShowTextAligned(Element.ALIGN_LEFT, sline, iCol + 376, iTopMargin, 0)

                    'notes
                    sline = cvdv.Item(i)(7).ToString
                    ' Notes are cut to 124 characters and set in 6 point so they fit to the right
                    ' of x 420.
                    sline = Left(sline, 124)
                    cb.SetFontAndSize(f_cb, 6)
                    cb.ShowTextAligned(Element.ALIGN_LEFT, sline, iCol + 410, iTopMargin, 0)

                    'sub-totals
                    sbtotal = sbtotal + CDbl(cvdv.Item(i).Item("Amount"))

                    ' Rows are 11 points apart.
                    iTopMargin = iTopMargin - 11
                    iRow = iRow + 1

                    Try
                        ' Looks ahead to the next row and prints the subtotal when its grouping
                        ' value differs. On the last row Item(i + 1) throws, and the empty Catch
                        ' swallows it, so the final group's subtotal is left to the code after the
                        ' loop.
                        If cvdv.Item(i + 1)(j).ToString <> strCat Then
                            cb.SetFontAndSize(f_cb, 8)
                            iTopMargin = iTopMargin - 2
                            cb.ShowTextAligned(Element.ALIGN_LEFT, "SUB-TOTAL:", iCol + 172, iTopMargin, 0)
                            cb.ShowTextAligned(Element.ALIGN_RIGHT, FormatCurrency(sbtotal), iCol + 330, iTopMargin, 0)
                            iTopMargin = iTopMargin - 14
                            sbtotal = 0

                            ' The next group's key is taken from the row that starts it.
                            strCat = cvdv.Item(i + 1)(j).ToString
                        End If
                    Catch
                        'ignore possible out of range exceptions
                    End Try
                Next i
                ' The closing subtotal and total need 43 points above the page number; with less
                ' room left they go to a new page.
                If iTopMargin < 43 Then
                    ' iPageNum has not been advanced since the last break, so it is already the
                    ' number of the page being closed; it is advanced afterwards for the new page.
                    cb.SetFontAndSize(f_cb, 8)
                    cb.ShowTextAligned(Element.ALIGN_LEFT, "Page: " & CStr(iPageNum), iCol, 8, 0)
                    cb.EndText()
                    document.NewPage()
                    iPageNum = iPageNum + 1
                    iTopMargin = 585
                    cb.BeginText()
                End If
                ' This closing subtotal is always printed and covers the last group, or every row
                ' when the grouping value never changes.
                cb.SetFontAndSize(f_cb, 8)
                iTopMargin = iTopMargin - 2
                cb.ShowTextAligned(Element.ALIGN_LEFT, "SUB-TOTAL:", iCol + 172, iTopMargin, 0)
                cb.ShowTextAligned(Element.ALIGN_RIGHT, FormatCurrency(sbtotal), iCol + 330, iTopMargin, 0)
                iTopMargin = iTopMargin - 14

                'draw line under total
                DrawLine(cb, iCol, iTopMargin + 8, 780)
                ' With iTopMargin at 100 before the closing lines, the subtotal sits at 98, the
                ' rule at 92 and "TOTAL:" at 72.
                iTopMargin = iTopMargin - 12
                cb.SetFontAndSize(f_cb, 8)
                cb.ShowTextAligned(Element.ALIGN_LEFT, "TOTAL:", iCol + 172, iTopMargin, 0)
                cb.ShowTextAligned(Element.ALIGN_RIGHT, FormatCurrency(dTotal), iCol + 330, iTopMargin, 0)

                ' Numbers the last page at the same y 8 used for the other page numbers.
                cb.ShowTextAligned(Element.ALIGN_LEFT, "Page: " & CStr(iPageNum), iCol, 8, 0)

                cb.EndText()

                ' Close the document
                document.Close()

                ' Close the writer instance
                writer.Close()

                ' Always close open filehandles explicity
                fs.Close()
            End Using
            'let's display this thing
            Try
                ' Opens the finished file with the shell's associated application, the same way
                ' the summary report does.
                System.Diagnostics.Process.Start(strFile)
            Catch
                frmMain.ErrorMsg("Unable to open report file!  Please make sure" & vbCrLf _
                                & "you have a version of Acrobat Reader installed.")
            End Try
        Catch ex As Exception
            frmMain.ErrMsg(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Draws the detail column headings at the same x offsets as the row values, except Amount,
    ''' which starts at +298 so that it lines up over the right-aligned amounts ending at +330.
    ''' Callers draw the rule and move the next line down themselves.
    ''' </summary>
    Private Sub DrawHeading(ByVal cb As PdfContentByte, ByVal left_margin As Integer, ByVal top_margin As Integer)
        Dim sline As String

        'draw headers
        cb.SetFontAndSize(f_cb, 7)

        'dates
        sline = "Date"
        cb.ShowTextAligned(Element.ALIGN_LEFT, sline, left_margin, top_margin, 0)

        'category
        sline = "Category"
        cb.ShowTextAligned(Element.ALIGN_LEFT, sline, left_margin + 40, top_margin, 0)

        'tender
        sline = "Payment Type"
        cb.ShowTextAligned(Element.ALIGN_LEFT, sline, left_margin + 172, top_margin, 0)

        'amount
        sline = "Amount"
        cb.ShowTextAligned(Element.ALIGN_LEFT, sline, left_margin + 298, top_margin, 0)

        'is business
        sline = "Business"
        cb.ShowTextAligned(Element.ALIGN_LEFT, sline, left_margin + 340, top_margin, 0)

        'is tax ded
        sline = "Tax Ded"
        cb.ShowTextAligned(Element.ALIGN_LEFT, sline, left_margin + 376, top_margin, 0)

        'notes
        sline = "Note"
        cb.ShowTextAligned(Element.ALIGN_LEFT, sline, left_margin + 410, top_margin, 0)
    End Sub

End Class
