Imports System.Text.RegularExpressions

Public Structure LinkItem

        Public Href As String

        Public Text As String

        Public Overrides Function ToString() As String
            Return Convert.ToString(Href & Convert.ToString(ControlChars.Lf & ControlChars.Tab)) & Text
        End Function
    End Structure


Public Class LinkFinder
   
    ' * Find all img tags in file.

    Public Shared Function Find(ByVal file As String) As List(Of LinkItem)
        Dim list As List(Of LinkItem) = New List(Of LinkItem)

        ' 1.
        ' Find all matches in file.
        Dim m1 As MatchCollection = Regex.Matches(file, "(<img.*?>(?:(?!<img)[^>])*>?)", RegexOptions.Singleline)
        Dim m As Match

        ' 2.
        ' Loop over each match.
        For Each m In m1
            Dim value As String = m.Groups(1).Value
            Dim i As LinkItem = New LinkItem()

            ' 3.
            ' Get src attribute.
            Dim m2 As Match = Regex.Match(value, "src=\""(.*?)\""",
          RegexOptions.Singleline)

            ' Only a double-quoted src is read. Without one, Href stays Nothing.
            If m2.Success Then
                i.Href = m2.Groups(1).Value
            End If

            ' 4.
            ' Remove inner tags from text.
            Dim t As String =
          Regex.Replace(value, "\s*<.*?>\s*", "",
          RegexOptions.Singleline)

            i.Text = t
            list.Add(i)
        Next

        Return list
    End Function

End Class
