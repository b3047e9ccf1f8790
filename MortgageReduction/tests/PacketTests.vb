''' <summary>
''' The document packet. The wizard reaches it only after an accepted key, which the licence
''' stand-in never gives: these tests start behind the check, where Verify calls PDFassist and
''' StringMerger.
''' </summary>
Public Class PacketTests

    ''' <summary>
    ''' The text of one page, or of the whole file when page is 0 (poppler's pdftotext).
    ''' </summary>
    Shared Function PdfText(ByVal file As String, Optional ByVal page As Integer = 0) As String
        ' For one page, the range is "-f n -l n", so the first and last page are the same. The
        ' path is quoted because it has spaces, and "-" sends the text to standard output.
        Dim range As String = If(page = 0, "", "-f " & page & " -l " & page & " ")
        Dim info As New Diagnostics.ProcessStartInfo("pdftotext", range & """" & file & """ -")
        ' Redirecting output needs UseShellExecute off, and ReadToEnd returns only when pdftotext
        ' has finished writing.
        info.UseShellExecute = False
        info.RedirectStandardOutput = True
        Using p As Diagnostics.Process = Diagnostics.Process.Start(info)
            Return p.StandardOutput.ReadToEnd()
        End Using
    End Function

    Shared Function Pages(ByVal file As String) As Integer
        Dim reader As New iTextSharp.text.pdf.PdfReader(file)
        ' Assigning to the function name sets the return value, which lets the reader be closed
        ' before the function returns.
        Pages = reader.NumberOfPages
        reader.Close()
    End Function

    ''' <summary>
    ''' Fills the answers, then runs the three transfers and the merge as Verify does.
    ''' </summary>
    Shared Sub MakePacket(ByVal main As MortgageReduction2011, ByVal coBorrower As Boolean, ByVal letter As Boolean)
        ' These answers are set straight on CurrentUser, as the wizard's pages would have stored
        ' them, and the three transfers read them from there.
        CurrentUser.User.Name = "Jane Q Borrower"
        CurrentUser.User.LoanId = "LN-778899"
        CurrentUser.User.CoBorrower = coBorrower
        CurrentUser.User.CoBorrowerName = "John Q Borrower"
        CurrentUser.User.Mortgage = 1450
        CurrentUser.User.GrossIncome = 5200
        CurrentUser.User.Opening = "We have lived here for twelve years."
        CurrentUser.User.Help = "Please lower the payment."
        ' HardshipYes decides whether the hardship letter goes into the merged packet.
        main.HardshipYes.Checked = letter
        Dim transfers As New PDFassist
        transfers.RMApdfTRANSFER()
        transfers.FinancialWorkSheetTransfer()
        transfers.HardShipTransfer()
        Merge(main)
    End Sub

    Shared Sub Merge(ByVal main As MortgageReduction2011)
        ' StringMerger is a private instance method, so reflection finds it and calls it on main
        ' with no arguments.
        GetType(MortgageReduction2011).GetMethod("StringMerger", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(main, Nothing)
    End Sub

    <Fact>
    Public Sub ThePacketHoldsTheAnswersAndEveryDocumentInOrder()
        Ui.Run(Sub()
                   Dim main = StartAccepted()
                   Dim viewer = Ui.Browser()
                   ' This case has no co-borrower and includes the letter.
                   MakePacket(main, False, True)
                   Assert.True(Ui.Until(Function() File.ReadAllText(viewer).Contains("/Mortgage Reduction Files/Final_Document.pdf"), 5000), "the packet opens in the PDF viewer")

                   Dim request = PdfText(Files & "Final_RMA Interactive - Updated.pdf")
                   Assert.Contains("Jane Q Borrower", request)
                   ' No credit counselling: its "no" box, the one field of the form that reads Yes or No, says Yes.
                   Assert.Matches("(?m)^Yes$", request)
                   Assert.Contains("$1,450.00", PdfText(Files & "Final_Financial worksheet reduction 2011.pdf"))
                   Dim letter = PdfText(Files & "Final_Hardship Letter.pdf")
                   Assert.Contains("We have lived here for twelve years.", letter)
                   Assert.Contains("LN-778899", letter)
                   ' No form fields remain in the filled letter, so its answers are part of the
                   ' page text read above.
                   Assert.Empty(New iTextSharp.text.pdf.PdfReader(Files & "Final_Hardship Letter.pdf").AcroFields.Fields)

                   Dim final = Files & "Final_Document.pdf"
                   Dim rma = Pages(Files & "Final_RMA Interactive - Updated.pdf")
                   Dim worksheet = Pages(Files & "Final_Financial worksheet reduction 2011.pdf")
                   ' The packet runs: two leading pages, the request, the worksheet, one letter
                   ' page, then two trailing pages. For example, with a 3-page request and a
                   ' 2-page worksheet, the packet has 2+3+2+1+2 = 10 pages, with the letter on
                   ' page 8.
                   Assert.Equal(2 + rma + worksheet + 1 + 2, Pages(final))
                   Assert.Contains("documents tutorial.pdf", PdfText(final, 1))
                   Assert.Contains("f4506t change.pdf", PdfText(final, 2))
                   Assert.Contains("Jane Q Borrower", PdfText(final, 3))
                   ' The worksheet begins right after the request, so its first page is 3 + rma.
                   Assert.Contains("$1,450.00", PdfText(final, 3 + rma))
                   Assert.Contains("We have lived here for twelve years.", PdfText(final, 3 + rma + worksheet))
                   Assert.Contains("f4506t.pdf", PdfText(final, 4 + rma + worksheet))
                   Assert.Contains("DodFrank-1.pdf", PdfText(final, 5 + rma + worksheet))
               End Sub)
    End Sub

    <Fact>
    Public Sub ACoBorrowerGetsTheirOwnLetterAndNoLetterLeavesItOut()
        Ui.Run(Sub()
                   Dim main = StartAccepted()
                   ' This case has a co-borrower and leaves the letter out.
                   MakePacket(main, True, False)

                   Dim letter = PdfText(Files & "Final_Hardship Letter.pdf")
                   Assert.Contains("Please lower the payment.", letter)
                   Assert.Contains("LN-778899", letter)
                   ' The letter file is still filled, but the packet leaves it out and has four
                   ' pages plus the request and worksheet.
                   Dim final = PdfText(Files & "Final_Document.pdf")
                   Assert.DoesNotContain("We have lived here for twelve years.", final)
                   Assert.Equal(4 + Pages(Files & "Final_RMA Interactive - Updated.pdf") + Pages(Files & "Final_Financial worksheet reduction 2011.pdf"), Pages(Files & "Final_Document.pdf"))

                   ' A merge that fails says why.
                   File.Delete(Files & "Final_Financial worksheet reduction 2011.pdf")
                   Ui.Answer("OK")
                   ' Merging again with the worksheet file gone shows a message naming the missing
                   ' file. The call must not throw, or the test would fail here.
                   Merge(main)
                   Assert.Contains("Final_Financial worksheet reduction 2011.pdf", Ui.Last)
               End Sub)
    End Sub

    <Fact>
    Public Sub MergingAMissingFileFails()
        Dim merger As New PDFmerger
        ' The missing input fails when it is read. GetTempFileName gives an output path that
        ' already exists, and FileMode.Create truncates it.
        Assert.ThrowsAny(Of Exception)(Sub() merger.PDFmerge(New List(Of String) From {Path.GetTempPath() & "no such file.pdf"}, Path.GetTempFileName()))
    End Sub

End Class
