Imports DevComponents.DotNetBar
Structure FileType
    Dim commands As CommandList
    Dim [extension] As String
    Dim properName As String
    Dim fullName As String
    Dim contentType As String
    Dim iconPath As String
    Dim iconIndex As Short
End Structure

''' <summary>
''' Copies of this structure share both lists, which start as Nothing.
''' </summary>
Structure CommandList
    Dim captions As ArrayList
    Dim [commands] As ArrayList
End Structure
