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

''' <summary>
''' Registers a file type under the user's own classes, Registry.CurrentUser "Software\Classes"
''' (Windows merges them into HKEY_CLASSES_ROOT for that user; they need no administrator rights):
''' its extension, names, icon, and the commands that open a file of that type.
''' </summary>
Public Class FileAssociation
    Private typeData As FileType

    Public Property Extension As String
        Get
            Return typeData.extension
        End Get
        Set(ByVal value As String)
            typeData.extension = value
        End Set
    End Property

    Public Property ContentType As String
        Get
            Return typeData.contentType
        End Get
        Set(ByVal value As String)
            typeData.contentType = value
        End Set
    End Property

    Public Property FullName As String
        Get
            Return typeData.fullName
        End Get
        Set(ByVal value As String)
            typeData.fullName = value
        End Set
    End Property

    Public Property ProperName As String
        Get
            Return typeData.properName
        End Get
        Set(ByVal value As String)
            typeData.properName = value
        End Set
    End Property

    Public Property IconPath As String
        Get
            Return typeData.iconPath
        End Get
        Set(ByVal value As String)
            typeData.iconPath = value
        End Set
    End Property

    Public Property IconIndex As Short
        Get
            Return typeData.iconIndex
        End Get
        Set(ByVal value As Short)
            typeData.iconIndex = value
        End Set
    End Property

    ''' <summary>
    ''' Adds a verb: caption is its name, command the program that a file of this type is passed to.
    ''' </summary>
    Public Sub AddCommand(ByVal caption As String, ByVal command As String)
        If typeData.commands.captions Is Nothing Then
            typeData.commands.captions = New ArrayList
            typeData.commands.commands = New ArrayList
        End If
        typeData.commands.captions.Add(caption)
        typeData.commands.commands.Add(command)
    End Sub

    ''' <summary>
    ''' Writes ".extension" (default = ProperName, Content Type), and ProperName (default =
    ''' FullName, DefaultIcon, and shell\caption\command = the command followed by "%1").
    ''' </summary>
    Public Sub Create()
        Dim root As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.CurrentUser.CreateSubKey("Software\Classes")
        Using extensionKey As Microsoft.Win32.RegistryKey = root.CreateSubKey("." & typeData.extension)
            extensionKey.SetValue("", typeData.properName)
            extensionKey.SetValue("Content Type", typeData.contentType)
        End Using
        Using typeKey As Microsoft.Win32.RegistryKey = root.CreateSubKey(typeData.properName)
            typeKey.SetValue("", typeData.fullName)
            typeKey.CreateSubKey("DefaultIcon").SetValue("", typeData.iconPath & "," & typeData.iconIndex)
            For i As Integer = 0 To typeData.commands.captions.Count - 1
                typeKey.CreateSubKey("shell\" & typeData.commands.captions(i) & "\command").SetValue("", typeData.commands.commands(i) & " ""%1""")
            Next
        End Using
    End Sub
End Class
