Imports System.IO
Imports System.Xml

Namespace Material

    ''' <summary>
    ''' One verse as read from a material file: name is the verse element's name attribute, text its
    ''' trimmed inner text, and key is filled in by the cMaterial constructor from the book, chapter
    ''' and verse names.
    ''' </summary>
    Public Class cVerse
        Public name As String
        Public text As String
        ''' <summary>
        ''' "&lt;book&gt; &lt;chapter&gt;:&lt;verse&gt;", for example "Matthew 5:3".
        ''' </summary>
        Public key As String
    End Class

    ''' <summary>
    ''' The verses of one chapter element, in document order.
    ''' </summary>
    Public Class cChapter
        Public name As String
        Public verses As New List(Of cVerse)
    End Class

    ''' <summary>
    ''' The chapters of one book element, in document order.
    ''' </summary>
    Public Class cBook
        Public name As String
        Public chapters As New List(Of cChapter)
    End Class

    ''' <summary>
    ''' The verses of one material file: &lt;material&gt;&lt;book name&gt;&lt;chapter name&gt;&lt;verse name&gt;text.
    ''' </summary>
    Public Class cMaterial
        ''' <summary>
        ''' Books in the order their elements appear, so readers that walk this list see the file's
        ''' order.
        ''' </summary>
        Public books As New List(Of cBook)

        ''' <summary>
        ''' Only direct children are read (book under the root, chapter under book, verse under
        ''' chapter), so an element nested any other way is ignored; a missing name attribute reads
        ''' as "" and duplicate keys are not checked.
        ''' </summary>
        Public Sub New(program As cProgram, path As String)
            Dim doc As New XmlDocument
            doc.Load(path)
            For Each bookElement As XmlElement In doc.DocumentElement.SelectNodes("book")
                Dim book As New cBook With {.name = bookElement.GetAttribute("name")}
                books.Add(book)
                For Each chapterElement As XmlElement In bookElement.SelectNodes("chapter")
                    Dim chapter As New cChapter With {.name = chapterElement.GetAttribute("name")}
                    book.chapters.Add(chapter)
                    For Each verseElement As XmlElement In chapterElement.SelectNodes("verse")
                        ' Trim drops the line breaks and indentation that surround the text in an
                        ' indented file.
                        Dim verse As New cVerse With {.name = verseElement.GetAttribute("name"), .text = verseElement.InnerText.Trim()}
                        ' Book "Matthew", chapter "5", verse "3" gives "Matthew 5:3", the form
                        ' stored in the selected verses and statistics settings.
                        verse.key = book.name & " " & chapter.name & ":" & verse.name
                        chapter.verses.Add(verse)
                    Next
                Next
            Next
        End Sub

        ''' <summary>
        ''' The files in folder that match pattern ("materialSr.*.xml"), keyed by the number that the
        ''' * stands for, in ascending order, so the last key is the newest revision.
        ''' </summary>
        Public Shared Function revisions(pattern As String, folder As String) As SortedList(Of Integer, String)
            ' Keys sort as integers, so revision 10 comes after 2; Add throws if two names give
            ' the same number, as "materialSr.2.xml" and "materialSr.02.xml" would.
            Dim result As New SortedList(Of Integer, String)
            ' The pattern must contain "*"; for "materialSr.*.xml" this gives prefix "materialSr."
            ' (11 characters) and suffix ".xml" (4).
            Dim prefix As String = pattern.Substring(0, pattern.IndexOf("*"))
            Dim suffix As String = pattern.Substring(pattern.IndexOf("*") + 1)
            For Each file As String In Directory.GetFiles(folder, pattern)
                Dim fileName As String = Path.GetFileName(file)
                ' "materialSr.10.xml" is 17 characters, so Substring(11, 17 - 11 - 4) is "10"; a
                ' matched name whose middle is not a number makes CInt throw.
                result.Add(CInt(fileName.Substring(prefix.Length, fileName.Length - prefix.Length - suffix.Length)), file)
            Next
            ' Empty when no file matches.
            Return result
        End Function
    End Class
End Namespace
