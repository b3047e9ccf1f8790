''' <summary>
''' Merges PDF files, in the order given, into one PDF.
''' </summary>
Public Class PDFmerger

    ''' <summary>
    ''' Writes every page of each file in files, in order, to output. Throws when an input is
    ''' missing or not a PDF. The output is closed either way, as closing the document leaves it open.
    ''' </summary>
    Public Sub PDFmerge(ByVal files As List(Of String), ByVal output As String)
        Dim doc As New iTextSharp.text.Document()
        Dim stream As New System.IO.FileStream(output, System.IO.FileMode.Create)
        Dim copy As New iTextSharp.text.pdf.PdfCopy(doc, stream)
        doc.Open()
        Try
            For Each file As String In files
                Dim reader As New iTextSharp.text.pdf.PdfReader(file)
                ' Only pages are copied. Left in, the file's form would be named in the merged
                ' file's catalog without being written to it.
                reader.Catalog.Remove(iTextSharp.text.pdf.PdfName.Acroform)
                For page As Integer = 1 To reader.NumberOfPages
                    copy.AddPage(copy.GetImportedPage(reader, page))
                Next
                copy.FreeReader(reader)
                reader.Close()
            Next
        Finally
            Try
                doc.Close()
            Finally
                stream.Close()
            End Try
        End Try
    End Sub

End Class
