Imports Microsoft.Win32

Public Class OtherFormsTests
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        DisposeForms()
    End Sub

    <Fact>
    Public Sub MainScreenOpensWithItsTabsAndSwitchesThem()
        Dim main As New frmMain
        main.Show()

        ' The first panel shown is TabControlPanel3; selecting index 3 swaps it for
        ' TabControlPanel2, which holds ListView1.
        Assert.Equal(4, main.AdvTabStrip1.Tabs.Count)
        Assert.True(main.TabControlPanel3.Visible)
        Assert.False(main.TabControlPanel2.Visible)
        main.AdvTabStrip1.SelectedTabIndex = 3
        Assert.True(main.TabControlPanel2.Visible)
        Assert.False(main.TabControlPanel3.Visible)
        Assert.True(main.ListView1.Visible)
        Assert.Equal(8, main.AdvBar1.Items.Count)
    End Sub

    <Fact>
    Public Sub ShellExtensionRegistersAndUnregisters()
        Const ClassID As String = "{C356762A-F9FE-44AF-9630-60253630CF7B}"
        ' The approved list and the class's InprocServer32 key are created first; Finally removes
        ' the class key even when an assertion fails.
        Registry.LocalMachine.CreateSubKey("Software\Microsoft\Windows\CurrentVersion\Shell Extensions\Approved").Close()
        Registry.ClassesRoot.CreateSubKey("CLSID\" & ClassID & "\InprocServer32").Close()
        Try
            ' Setting regShellExt True adds the Vista Manager folder context-menu handler pointing
            ' at ClassID, and reading it back reports the registration; setting it False removes
            ' that handler key.
            Module3.MyClsRegShellExtension.regShellExt = True
            Assert.True(Module3.MyClsRegShellExtension.regShellExt)
            Assert.Equal(ClassID, Registry.ClassesRoot.OpenSubKey("Directory\shellex\ContextMenuHandlers\Vista Manager").GetValue(""))

            Module3.MyClsRegShellExtension.regShellExt = False
            Assert.False(Module3.MyClsRegShellExtension.regShellExt)
            Assert.Null(Registry.ClassesRoot.OpenSubKey("Directory\shellex\ContextMenuHandlers\Vista Manager"))
        Finally
            Registry.ClassesRoot.DeleteSubKeyTree("CLSID\" & ClassID, False)
        End Try
    End Sub

End Class
