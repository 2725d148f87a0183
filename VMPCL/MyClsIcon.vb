''' <summary>
''' The icons that the system associates with files.
''' </summary>
Public Class MyClsIcon

    Public Enum IconSize
        Small = 16
    End Enum

    ''' <summary>
    ''' The icon associated with the file FileName, at the given size; Nothing for a path that is
    ''' no existing file.
    ''' </summary>
    ''' <param name="unused">Not read; every caller passes "".</param>
    Public Shared Function GetDefaultIcon(ByVal FileName As String, ByVal size As IconSize, ByVal unused As String) As Icon
        If Not IO.File.Exists(FileName) Then Return Nothing
        Using associated As Icon = Icon.ExtractAssociatedIcon(FileName)
            Return New Icon(associated, size, size)
        End Using
    End Function

End Class
