Imports Xunit

Public Class ConversionTests

    <Fact>
    Public Sub Converte_Estado_names_each_tracking_state_and_falls_back_to_the_exception_text()
        Assert.Equal("Exportada", Client.Converte_Estado("0"))
        Assert.Equal("Entregue", Client.Converte_Estado("4"))
        Assert.Equal("Retida em Armazém", Client.Converte_Estado("10"))
        Assert.Equal("Trânsito 72H", Client.Converte_Estado("15"))
        ' Code "11" is left unnamed, so like the unknown "99" it gets the fallback text.
        Assert.Equal("Excepção", Client.Converte_Estado("11"))
        Assert.Equal("Excepção", Client.Converte_Estado("99"))
    End Sub

    <Fact>
    Public Sub ConverteIncidencia_names_each_incident_and_falls_back_to_the_incident_text()
        Assert.Equal("Parado na plataforma", Client.ConverteIncidencia("C01"))
        Assert.Equal("Ausente", Client.ConverteIncidencia("D01"))
        ' D01 and D02 share one name, and an unlisted code such as X99 gets the fallback text.
        Assert.Equal("Ausente", Client.ConverteIncidencia("D02"))
        Assert.Equal("Retido na alfândega", Client.ConverteIncidencia("P07"))
        Assert.Equal("Incidência", Client.ConverteIncidencia("X99"))
    End Sub

    <Fact>
    Public Sub LinkFinder_reads_double_quoted_src_and_the_text_of_each_img_tag()
        ' Only a double-quoted src is read, so the single-quoted one gives Href Nothing. Each Text
        ' is the text after the img tag up to the next tag, trimmed, so " Firma " becomes "Firma".
        Dim Links = LinkFinder.Find("<p><img src=""imagen/a.jpg"" alt='x'> Firma <br></p><img src='b.jpg'>Outra</a>")
        Assert.Equal(2, Links.Count)
        Assert.Equal("imagen/a.jpg", Links(0).Href)
        Assert.Equal("Firma", Links(0).Text)
        Assert.Null(Links(1).Href)
        Assert.Equal("Outra", Links(1).Text)

        ' Every img tag is returned, whatever its src, so the logo comes back as well, in document
        ' order.
        Links = LinkFinder.Find("<img src=""logo.png""><img src=""imagen/b.jpg"">")
        Assert.Equal(2, Links.Count)
        Assert.Equal("imagen/b.jpg", Links(1).Href)
    End Sub

    <Fact>
    Public Sub ScaleToPrint_puts_each_page_on_a_6x4_sheet()
        Dim Source As String
        Using Ms As New IO.MemoryStream
            ' The source pages are square, 432 by 432 points, so the result shows a change of
            ' shape and not just a copy.
            Dim Doc As New iTextSharp.text.Document(New iTextSharp.text.Rectangle(432, 432))
            iTextSharp.text.pdf.PdfWriter.GetInstance(Doc, Ms)
            Doc.Open()
            Doc.Add(New iTextSharp.text.Paragraph("Label one"))
            Doc.NewPage()
            Doc.Add(New iTextSharp.text.Paragraph("Label two"))
            Doc.Close()
            Source = Convert.ToBase64String(Ms.ToArray)
        End Using

        Dim Bytes = Convert.FromBase64String(Client.ScaleToPrint(Source))
        ' After trailing whitespace is trimmed, the output must end with the PDF end-of-file
        ' marker, meaning the document was fully closed.
        Assert.EndsWith("%%EOF", Text.Encoding.ASCII.GetString(Bytes).TrimEnd())
        Dim Reader As New iTextSharp.text.pdf.PdfReader(Bytes)
        Assert.Equal(2, Reader.NumberOfPages)
        For Page = 1 To 2
            ' Every page comes out 432 by 288 points, which is 6 by 4 inches at 72 points per
            ' inch.
            Assert.Equal(432.0F, Reader.GetPageSize(Page).Width)
            Assert.Equal(288.0F, Reader.GetPageSize(Page).Height)
        Next
    End Sub

End Class
