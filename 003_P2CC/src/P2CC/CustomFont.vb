Namespace P2CC
Module CustomFont
    Private _pfc As System.Drawing.Text.PrivateFontCollection = Nothing

    Public ReadOnly Property GetInstance(Size As Single, style As System.Drawing.FontStyle) As System.Drawing.Font
        Get
            ' The font is loaded on the first request only, and later calls reuse the same
            ' collection.
            If _pfc Is Nothing Then
                LoadFont()
            End If
            ' Each call builds a new Font that the caller owns and should dispose. It is made by the
            ' family's name: libgdiplus cannot measure a Font made from a private family.
            Return New System.Drawing.Font(_pfc.Families(0).Name, Size, style)
        End Get
    End Property


    ''' <summary>
    ''' AddMemoryFont takes a pointer, so the resource bytes are copied into unmanaged memory first.
    ''' </summary>
    Private Sub LoadFont()
        ' Catch any exceptions while reading from the resources or
        ' setting the font. If an exception was encountered, just
        ' use the system default.
        Try
            ' Instantiate the _pfc font collection.
            _pfc = New System.Drawing.Text.PrivateFontCollection()

            ' Get a handle from the Byte array.
            Dim byteBuffer As New IntPtr

            ' Allocate an unmanaged portion of memory to hold the font.
            byteBuffer = System.Runtime.InteropServices.Marshal.AllocCoTaskMem(My.Resources.Leipziger_Messe.Length)

            ' Copy the managed byte array containing the font to it.
            System.Runtime.InteropServices.Marshal.Copy(My.Resources.Leipziger_Messe, 0, byteBuffer, My.Resources.Leipziger_Messe.Length)

            ' Have the _pfc get the font at the unmanaged location.
            _pfc.AddMemoryFont(byteBuffer, My.Resources.Leipziger_Messe.Length)

            'Free up the memory allocated for byteBuffer first.
            System.Runtime.InteropServices.Marshal.FreeCoTaskMem(byteBuffer)

        Catch ex As Exception

        End Try


    End Sub

End Module
End Namespace
