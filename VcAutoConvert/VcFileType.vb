Option Explicit On
Option Strict On

Public Class VcFileType

    ' Contains information on the kind of file types that can be written.

    Private Structure m_Types
        Public Name As String
        Public Formatstring As String
        Public Extension As String
    End Structure

    ''' <summary>
    ''' This must equal the length of each of the three arrays in New. A shorter array makes the
    ''' fill loop throw.
    ''' </summary>
    Private Const NumTypes As Integer = 18
    Private m_FileType(NumTypes - 1) As m_Types

    ' Constructor.  Loads table with default file types.
    Sub New()
        ' Creates a structured list of the file formats known to autoconvert
        ' 
        ' Formatstring - Property required by the conversion component to define file type
        ' Name - Long name describing file type
        ' Extension - File extension (suffix) default.
        Dim n As Integer

        ' Load Format strings
        Static formatStrings() As String = {"TIFF", "PDFRASTER", "JPEG", "BMP", _
                                            "PNG", "GIF", "CALS", "CGM", "HP-RTL", _
                                            "PCX", "PDF", "DXF", "DWF", "GBR", "PS", "SVG", "EMF", "WMF"}

        ' File extensions
        Static extentions() As String = {"TIF", "PDF", "JPG", "BMP", "PNG", "GIF", _
                                         "CAL", "CGM", "PLT", "PCX", "PDF", "DXF", "DWF", "GBR", "PS", "SVG", _
                                         "EMF", "WMF"}

        ' Load File type strings
        Static types() As String = {"Tagged Image File Format (*.TIF)", "Adobe PDF Raster (*.PDF)", _
                                    "JPEG (*.JPG)", "Windows Bitmap (*.BMP)", _
                                    "Portable Network Graphics (*.PNG)", "Graphics Interchange Format (*.GIF)", _
                                    "CALS Raster (*.CAL)", "Computer Graphics Metafile (*.CGM)", _
                                    "HP-RTL Raster (*.PLT)", "PC Paintbrush (*.PCX)", _
                                    "Adobe PDF Vector (*.PDF)", "AutoCAD DXF (*.DXF)", "Drawing Web Format (*.DWF)", _
                                    "Gerber Plotter Format (*.GBR)", "PostScript (*.PS)", "Scalable Vector Graphics (*.SVG)", _
                                    "Windows Enhanced Metafile (*.EMF)", "Windows Metafile (*.WMF)"}

        ' Fill Structure
        For n = 0 To NumTypes - 1
            ' The three arrays are parallel. Position n in each must describe the same format, so
            ' add or reorder entries in all three together.
            m_FileType(n).Formatstring = formatStrings(n)
            m_FileType(n).Name = types(n)
            m_FileType(n).Extension = extentions(n)
        Next
    End Sub

    ''' <summary>
    ''' Default property, so table(0) returns the first name. Valid indexes are 0 to NumTypes - 1.
    ''' </summary>
    Default Public ReadOnly Property Name(ByVal index As Integer) As String
        Get
            Return m_FileType(index).Name
        End Get
    End Property

    Public ReadOnly Property FormatByIndex(ByVal index As Integer) As String
        Get
            Return m_FileType(index).Formatstring
        End Get
    End Property

    Public ReadOnly Property FormatByName(ByVal name As String) As String
        Get
            ' An unknown name makes Index return -1, so this read throws IndexOutOfRangeException,
            ' as does ExtByName.
            Return m_FileType(Me.Index(name)).Formatstring
        End Get
    End Property

    Public ReadOnly Property Index(ByVal name As String) As Integer
        Get
            ' Returns the index associated with the named type
            Try
                ' This is an exact, case-sensitive match on the descriptive name. That name is
                ' unique per entry even where extensions repeat, as with the two PDF entries. No
                ' match, including Nothing, gives -1.
                Return Array.IndexOf(Me.GetNames, name)
            Catch e As Exception
                Return -1
            End Try
        End Get
    End Property

    ' Return an array of strings containing the long file names.
    Public ReadOnly Property GetNames() As String()
        Get
            Dim n As Integer
            Dim result(NumTypes - 1) As String
            For n = 0 To NumTypes - 1
                ' A fresh array is built on each call, so callers can change it without touching
                ' the table.
                result(n) = m_FileType(n).Name
            Next
            Return result
        End Get
    End Property

    Public ReadOnly Property ExtByIndex(ByVal index As Integer) As String
        Get
            Return m_FileType(index).Extension
        End Get
    End Property

    Public ReadOnly Property ExtByName(ByVal name As String) As Object
        Get
            Return m_FileType(Me.Index(name)).Extension
        End Get
    End Property

End Class
