' Overwrites a file in place with 100-byte blocks of zero bytes, moving a progress bar as it goes,
' then deletes the file and returns True, or False on any error.
Imports System.IO

Module Module5

    Public Class MyClsShredFiles

        Private len As Byte = 100
        Private rdlen As Long = 0
        Private bin(99) As Byte

        Public Function shredFiles(ByVal FileName As String, ByVal ProgressBarName As ProgressBar) As Boolean

            Dim fs As FileStream = Nothing
            Try
                rdlen = 0

                ' Resetting the attributes lets a read-only file be opened for writing.
                File.SetAttributes(FileName, FileAttributes.Normal)
                System.Windows.Forms.Application.DoEvents()


                fs = New FileStream(FileName, FileMode.Open, FileAccess.ReadWrite)
                Dim flen As Long = fs.Length

                ' Whole blocks are written from position 0, so a 250-byte file receives 300 bytes,
                ' and an empty file skips the loop, so no division by zero occurs.
                Do While rdlen < flen
                    fs.Write(bin, 0, len)
                    rdlen = rdlen + len
                    ' Clamping caps progress at 100: for a 250-byte file, 300 is cut to 250,
                    ' giving 250/250*100.
                    If rdlen > flen Then rdlen = flen
                    ProgressBarName.Value = CInt(rdlen / flen * 100)
                    System.Windows.Forms.Application.DoEvents()

                Loop

                fs.Close()
                System.Windows.Forms.Application.DoEvents()

                File.Delete(FileName)


                Return True
            Catch ex As Exception
                ' Any failure closes the file and returns False, and the file may be left in place.
                If fs IsNot Nothing Then fs.Close()
                Return False
            End Try

        End Function

    End Class

End Module
