' Scans HTML text for img tags using regular expressions. For each tag it returns the src value
' and the text left once all tags are stripped. LinkItem holds that pair and prints it as two
' lines.
Imports System.Text.RegularExpressions

Public Structure LinkItem

        Public Href As String

        Public Text As String

        Public Overrides Function ToString() As String
            ' The Href goes on the first line and the tab-indented Text on the second.
            Return Href & ControlChars.Lf & ControlChars.Tab & Text
        End Function
    End Structure


Public Class LinkFinder
   
    ' Finds all img tags in file.

    Public Shared Function Find(ByVal file As String) As List(Of LinkItem)
        Dim list As List(Of LinkItem) = New List(Of LinkItem)

        ' Find all matches in file.
        Dim matches As MatchCollection = Regex.Matches(file, "(<img.*?>(?:(?!<img)[^>])*>?)", RegexOptions.Singleline)

        ' Loop over each match.
        For Each m As Match In matches
            ' Group 1 spans the img tag plus any following text up to the next '>', stopping
            ' before another img tag. For example, '<img src="a.png">Cat</a>' is captured whole.
            Dim value As String = m.Groups(1).Value
            Dim item As LinkItem = New LinkItem()

            ' Get src attribute.
            Dim srcMatch As Match = Regex.Match(value, "src=\""(.*?)\""",
          RegexOptions.Singleline)

            ' With no double-quoted src, Href stays Nothing.
            If srcMatch.Success Then
                item.Href = srcMatch.Groups(1).Value
            End If

            ' Remove inner tags from text.
            item.Text =
          Regex.Replace(value, "\s*<.*?>\s*", "",
          RegexOptions.Singleline)
            ' For the example above, Text becomes "Cat" once both tags and the whitespace around
            ' them are removed.
            list.Add(item)
        Next

        Return list
    End Function

End Class
