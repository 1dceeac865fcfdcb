Imports System.Drawing.Imaging
Imports System.IO
Imports System.Runtime.CompilerServices

Namespace ConvenientLib.Common

    Public Module Extensions
        ''' <summary>The image encoded in format (PNG when Nothing).</summary>
        <Extension>
        Public Function ToBytes(img As Image, format As ImageFormat) As Byte()
            ' Encodes into a memory buffer and returns its whole contents, so no file is written.
            Using ms As New MemoryStream
                img.Save(ms, If(format, ImageFormat.Png))
                Return ms.ToArray()
            End Using
        End Function

        ''' <summary>The bitmap encoded in the bytes.</summary>
        <Extension>
        Public Function ToBitmap(bytes As Byte()) As Bitmap
            Using ms As New MemoryStream(bytes)
                ' The outer Bitmap copies the decoded image so it no longer depends on the stream,
                ' which GDI+ needs kept open for a stream-loaded bitmap and which is closed at End
                ' Using.
                Return New Bitmap(New Bitmap(ms))
            End Using
        End Function
    End Module

End Namespace
