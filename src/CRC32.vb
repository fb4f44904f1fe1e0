Namespace Global.PesComplete
    ''' <summary>
    ''' The standard CRC-32 (reflected polynomial EDB88320, as zlib computes it).
    ''' </summary>
    Public Class CRC32
        Private ReadOnly table(255) As UInteger

        Public Sub New()
            For n As UInteger = 0 To 255
                Dim c As UInteger = n
                For k As Integer = 1 To 8
                    If (c And 1UI) <> 0 Then c = &HEDB88320UI Xor (c >> 1) Else c = c >> 1
                Next
                table(n) = c
            Next
        End Sub

        ''' <summary>
        ''' Reads the stream to its end; the 32 bits of the checksum come back as an Integer.
        ''' </summary>
        Public Function GetCrc32(ByVal stream As IO.Stream) As Integer
            Dim crc As UInteger = &HFFFFFFFFUI
            Dim buffer(8191) As Byte
            Dim count As Integer = stream.Read(buffer, 0, buffer.Length)
            Do While count > 0
                For i As Integer = 0 To count - 1
                    crc = table((crc Xor buffer(i)) And &HFFUI) Xor (crc >> 8)
                Next
                count = stream.Read(buffer, 0, buffer.Length)
            Loop
            Return BitConverter.ToInt32(BitConverter.GetBytes(Not crc), 0)
        End Function
    End Class
End Namespace
