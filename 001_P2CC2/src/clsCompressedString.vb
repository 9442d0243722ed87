Imports System.IO
Imports System.IO.Compression

''' <summary>
''' Text kept compressed so that it fits a spreadsheet cell: the encoded text is GZip-compressed
''' and written as Base64.
''' </summary>
Public Class clsCompressedString
    Private ReadOnly TextEncoding As Text.Encoding

    Public Sub New(encoding As Text.Encoding)
        TextEncoding = encoding
    End Sub

    ''' <summary>The Base64 text of the compressed bytes.</summary>
    Public Property Compressed As String

    ''' <summary>The text that Compressed holds.</summary>
    Public ReadOnly Property UnCompressed As String
        Get
            Using input As New MemoryStream(Convert.FromBase64String(Compressed)),
                  zip As New GZipStream(input, CompressionMode.Decompress),
                  reader As New StreamReader(zip, TextEncoding)
                Return reader.ReadToEnd()
            End Using
        End Get
    End Property
End Class
