''' <summary>
''' Tells a 32-bit operating system from a 64-bit one.
''' </summary>
Public Class Detect_x86orx64

    ''' <summary>
    ''' "x86" on a 32-bit operating system, "x64" otherwise.
    ''' </summary>
    Public Shared Function Detect_x86x64() As String
        If Environment.Is64BitOperatingSystem Then Return "x64"
        Return "x86"
    End Function

End Class
