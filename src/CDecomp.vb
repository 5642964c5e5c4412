''' <summary>
''' Decompresses a GZip byte array, sizing the output from the input's trailing four bytes; any
''' exception yields Nothing.
''' </summary>
Public Class CDecomp

    Public Function DecompressByte(ByVal byteCompressed() As Byte) As Byte()

        Try

            Dim toDecompressMem As New IO.MemoryStream(byteCompressed)
            Dim ZipMem As New IO.Compression.GZipStream(toDecompressMem, _
                        System.IO.Compression.CompressionMode.Decompress)
            Dim sizedata(3) As Byte
            ' The output length comes from the last four bytes, so input shorter
            ' than four bytes fails.
            toDecompressMem.Position = toDecompressMem.Length - 4
            toDecompressMem.Read(sizedata, 0, 4)
            ' For example, trailing bytes 0A 00 00 00 give 10 on a little-endian machine, so the
            ' buffer holds indices 0 to 9.
            Dim originalsize As Integer = BitConverter.ToInt32(sizedata, 0)
            ' The GZip stream reads from this same memory stream, so it must be rewound before
            ' decompressing.
            toDecompressMem.Position = 0
            Dim byteDecompressed(originalsize - 1) As Byte
            Dim totalRead As Integer = 0
            Do While totalRead < originalsize
                ' Read can return fewer bytes than requested, so this repeats until the buffer
                ' fills or the input ends.
                Dim bytesRead As Integer = ZipMem.Read(byteDecompressed, totalRead, originalsize - totalRead)
                If bytesRead = 0 Then Exit Do
                totalRead += bytesRead
            Loop
            ZipMem.Dispose()
            toDecompressMem.Dispose()
            Return byteDecompressed

        Catch ex As Exception

            Return Nothing

        End Try


    End Function

End Class
