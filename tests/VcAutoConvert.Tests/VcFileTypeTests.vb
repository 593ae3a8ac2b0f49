Imports VcAutoConvert

''' <summary>
''' The file type table the target format combo and Convert read.
''' </summary>
Public Class VcFileTypeTests

    <Fact>
    Public Sub TablesStayParallel()
        Dim FileType As New VcFileType()
        Dim Names() As String = FileType.GetNames()
        ' The count is fixed at 18, so adding or removing a format means changing this number and
        ' the index checks below.
        Assert.Equal(18, Names.Length)
        For n As Integer = 0 To Names.Length - 1
            ' Index must invert GetNames, mapping the name at position n back to n, which keeps
            ' the name, format and extension tables aligned.
            Assert.Equal(n, FileType.Index(Names(n)))
            Assert.Equal(Names(n), FileType(n))
            ' Each name ends with the extension that Convert writes.
            Assert.EndsWith("(*." & FileType.ExtByIndex(n) & ")", Names(n))
        Next
        Assert.Equal("TIFF", FileType.FormatByName("Tagged Image File Format (*.TIF)"))
        Assert.Equal("PDFRASTER", FileType.FormatByIndex(1))
        Assert.Equal("GIF", FileType.FormatByIndex(5))
        Assert.Equal("PDF", FileType.FormatByName("Adobe PDF Vector (*.PDF)"))
        ' Index 17 is the last of the 18 entries.
        Assert.Equal("WMF", FileType.FormatByIndex(17))
    End Sub

    <Fact>
    Public Sub UnknownNamesHaveNoIndex()
        Dim FileType As New VcFileType()
        ' Index matches only full display names, so a bare format code gives -1.
        Assert.Equal(-1, FileType.Index("TIFF"))
        Assert.Equal(-1, FileType.Index(Nothing))
        ' Matching is case-sensitive, so a lowercased display name is unknown.
        Assert.Equal(-1, FileType.Index("tagged image file format (*.tif)"))
        ' Lookups by an unknown name throw rather than returning -1 or an empty value.
        Assert.Throws(Of IndexOutOfRangeException)(Function() FileType.FormatByName("TIFF"))
        Assert.Throws(Of IndexOutOfRangeException)(Function() FileType.ExtByName("TIFF"))
    End Sub

End Class
