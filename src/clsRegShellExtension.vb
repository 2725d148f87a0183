' Registers, unregisters or checks a COM class as a context-menu handler through registry entries.
' Reading the property checks three entries in order: the default value of the handler key for all
' files, the value in the Approved list, and the ThreadingModel value under the class's
' InprocServer32 key. Writing True sets those entries and also adds handler keys for directories
' and folders, which the check never reads. Writing False removes the same set.
Imports Microsoft.Win32
Partial Module Module3

    Public Class clsRegShellExtension


        ' Our ClassID for out shell extension ...
        Private Shared ClassID As String = "{C356762A-F9FE-44AF-9630-60253630CF7B}"

        ' ***************************************************************************
        ' *
        ' *                Purpose : Register/Unregister or check if our OLE-Server
        ' *                          is registered as shell extension
        ' *
        ' ***************************************************************************


        Public Shared Property regShellExt() As Boolean

            Get

                Try
                    ' When the handler key is absent, OpenSubKey returns Nothing and the chained
                    ' call throws, which the Catch turns into False.
                    If Registry.ClassesRoot.OpenSubKey("*\shellex\ContextMenuHandlers\Vista Manager").GetValue("", "") = ClassID Then

                        ' When the first check passes but this one or the next fails, no Return
                        ' runs, so the property yields the Boolean default, False.
                        If Registry.LocalMachine.OpenSubKey( _
                        "SOFTWARE\Microsoft\Windows\CurrentVersion\Shell Extensions\Approved").GetValue(ClassID) <> "" Then

                            If Registry.ClassesRoot.OpenSubKey("CLSID\" & ClassID & "\InprocServer32"). _
                            GetValue("ThreadingModel", "") = "Apartment" Then
                                Return True
                            End If
                        End If
                    Else
                        Return False
                    End If
                Catch
                    Return False

                End Try

            End Get
            Set(ByVal value As Boolean)
                ' On False, removing the Approved value is outside any Try, so a missing key or
                ' denied write access raises to the caller. Each later removal has its own Try, so
                ' one missing key does not stop the rest.
                If value Then

                    ' One Try covers every step, so a failure such as denied write access stops
                    ' the remaining writes silently and leaves the earlier entries in place.
                    Try
                        ' ... register as shell extension ...

                        ' ..NT, W2K
                        Registry.LocalMachine.OpenSubKey( _
                        "Software\Microsoft\Windows\CurrentVersion\Shell Extensions\Approved", True). _
                        SetValue(ClassID, "Vista Manager")

                        Application.DoEvents()

                        'Register as shell extension

                        Registry.ClassesRoot.CreateSubKey("*\shellex\ContextMenuHandlers\Vista Manager").SetValue("", ClassID)

                        Application.DoEvents()

                        Registry.ClassesRoot.CreateSubKey("Directory\shellex\ContextMenuHandlers\Vista Manager").SetValue("", ClassID)

                        Application.DoEvents()

                        Registry.ClassesRoot.CreateSubKey("Folder\shellex\ContextMenuHandlers\Vista Manager").SetValue("", ClassID)

                        Application.DoEvents()
                        ' OpenSubKey does not create keys, so this succeeds only if InprocServer32
                        ' already exists under the class's key.
                        Registry.ClassesRoot.OpenSubKey("CLSID\" & ClassID & "\InprocServer32", True). _
                        SetValue("ThreadingModel", "Apartment")
                    Catch
                    End Try
                Else
                    ' ... unregister shell extension ...
                    Registry.LocalMachine.OpenSubKey( _
                    "Software\Microsoft\Windows\CurrentVersion\Shell Extensions\Approved", True).DeleteValue(ClassID, False)
                    Application.DoEvents()
                    Try
                        ' DeleteSubKey throws when the key is missing or has subkeys, which is why
                        ' each removal is wrapped separately.
                        Registry.ClassesRoot.DeleteSubKey("*\shellex\ContextMenuHandlers\Vista Manager")
                    Catch
                    End Try
                    Application.DoEvents()
                    Try
                        Registry.ClassesRoot.DeleteSubKey("Directory\shellex\ContextMenuHandlers\Vista Manager")
                    Catch
                    End Try
                    Application.DoEvents()
                    Try
                        Registry.ClassesRoot.DeleteSubKey("Folder\shellex\ContextMenuHandlers\Vista Manager")
                    Catch
                    End Try
                    Application.DoEvents()
                    Try
                        Registry.ClassesRoot.OpenSubKey("CLSID\" & ClassID & "\InprocServer32", True). _
                        DeleteValue("ThreadingModel", False)
                    Catch
                    End Try
                End If


            End Set
        End Property

    End Class

End Module
