' Declares the controls and state of a main window whose tab control holds four pages, each
' pairing a panel of button items with a two-column ListView, above a status bar with a progress
' item. The constructor builds the layout, and Dispose releases the component container and then
' the base form. The fields hold a two-element string array, one ListView item, success and error
' colours and a cancellation flag for the rest of the class to use.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Every control is declared WithEvents, so Handles clauses elsewhere in the class can attach
    ''' to its events.
    ''' </summary>
    Friend WithEvents Bar1 As DevComponents.DotNetBar.Bar
    Friend WithEvents liStatus As DevComponents.DotNetBar.LabelItem
    Friend WithEvents PBIStatus As DevComponents.DotNetBar.ProgressBarItem
    Friend WithEvents BIRefresh As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents BIGotoFolder As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents BIRemove As DevComponents.DotNetBar.ButtonItem
    ''' <summary>
    ''' Only one OpenFileDialog and one FolderBrowserDialog are declared, although each page has its
    ''' own add-file and add-folder buttons.
    ''' </summary>
    Friend WithEvents ofdAddFile As System.Windows.Forms.OpenFileDialog
    Friend WithEvents fbdAddFolder As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents PanelEx1 As DevComponents.DotNetBar.PanelEx
    ''' <summary>
    ''' The tab control owns four TabControlPanel and TabItem pairs, and every panel follows the
    ''' same pattern: an ItemPanel of add, remove and action buttons plus a ListView.
    ''' </summary>
    Friend WithEvents TCFileSecurity As DevComponents.DotNetBar.TabControl
    Friend WithEvents TabControlPanel1 As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents IPEncrypt As DevComponents.DotNetBar.ItemPanel
    Friend WithEvents BIAddFileToEncrypt As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents BIAddFolderToEncrypt As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents BIRemoveSelectedToEncrypt As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents BIRemoveAllToEncrypt As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents BIEncrypt As DevComponents.DotNetBar.ButtonItem
    ''' <summary>
    ''' The first column of each page's ListView holds the path and the second holds the result.
    ''' </summary>
    Friend WithEvents LivEncryptFile As System.Windows.Forms.ListView
    Friend WithEvents CHFileToEncrypt As System.Windows.Forms.ColumnHeader
    Friend WithEvents CHResultToEncrypt As System.Windows.Forms.ColumnHeader
    Friend WithEvents TIEncryptFile As DevComponents.DotNetBar.TabItem
    Friend WithEvents TabControlPanel2 As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents IPDecryptFile As DevComponents.DotNetBar.ItemPanel
    Friend WithEvents BIAddEncryptedFile As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents BIAddEncryptedFolder As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents BIRemoveSelectedEncryptedFile As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents BIRemoveAllEncryptedFile As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents BIDecrypt As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents livDecryptFile As System.Windows.Forms.ListView
    Friend WithEvents CHDecryptFile As System.Windows.Forms.ColumnHeader
    Friend WithEvents CHDecryptResult As System.Windows.Forms.ColumnHeader
    Friend WithEvents TIDecryptFile As DevComponents.DotNetBar.TabItem
    Friend WithEvents TabControlPanel3 As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents IPShredFile As DevComponents.DotNetBar.ItemPanel
    Friend WithEvents BIAddFileToShred As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents BIAddFolderToShred As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents BIRemoveSelectedShred As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents BIRemoveAllShred As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents BIShredFile As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents livShredFile As System.Windows.Forms.ListView
    Friend WithEvents CHFile As System.Windows.Forms.ColumnHeader
    Friend WithEvents CHResult As System.Windows.Forms.ColumnHeader
    Friend WithEvents TIShredFile As DevComponents.DotNetBar.TabItem
    Friend WithEvents TabControlPanel4 As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents ItemPanel1 As DevComponents.DotNetBar.ItemPanel
    ''' <summary>
    ''' The fourth page also has a picture box, two check-box items, two action buttons, a
    ''' select-all check box in a Panel and an ImageList, none of which the other pages have.
    ''' </summary>
    Friend WithEvents picPremissionHelp As System.Windows.Forms.PictureBox
    Friend WithEvents btiPremissionAddFile As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents biPremissionAddFolder As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents biPremissionRemoveSelected As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents biPremissionRemoveAll As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents cbiExecutable As DevComponents.DotNetBar.CheckBoxItem
    Friend WithEvents cbiUnDeletable As DevComponents.DotNetBar.CheckBoxItem
    Friend WithEvents biPremissionSetReadOnly As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents biPremissionCancelReadOnly As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents cbSelectAll As System.Windows.Forms.CheckBox
    Friend WithEvents livFileFolderPermission As System.Windows.Forms.ListView
    Friend WithEvents chFileFolder As System.Windows.Forms.ColumnHeader
    Friend WithEvents chStatus As System.Windows.Forms.ColumnHeader
    Friend WithEvents tiPremissionFileFolder As DevComponents.DotNetBar.TabItem
    Friend WithEvents ilFolderPremission As System.Windows.Forms.ImageList
    Friend WithEvents BalloonTip1 As DevComponents.DotNetBar.BalloonTip
    Friend WithEvents StyleManager1 As DevComponents.DotNetBar.StyleManager

#Region " Field Declarations..."

    ''' <summary>
    ''' In Visual Basic the bound is the upper index, so gsArr has two slots, 0 and 1; lvwTemp is
    ''' one reusable ListViewItem reference that starts as Nothing.
    ''' </summary>
    Private gsArr(1) As String, lvwTemp As ListViewItem
    ''' <summary>
    ''' Fixed colours, one for success and one for error; they are fields rather than constants, so
    ''' they can be reassigned at run time.
    ''' </summary>
    Private colorSuccess As Color = Color.DarkGreen
    ''' <summary>
    ''' OperationCancelled starts False until the class sets it.
    ''' </summary>
    Private colorError As Color = Color.Red, OperationCancelled As Boolean

#End Region

#Region " Constructor..."

    ''' <summary>
    ''' The constructor must call InitializeComponent before any control field is used, because
    ''' until then every WithEvents field is Nothing.
    ''' </summary>
    Public Sub New()

        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

#End Region

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Try/Finally makes sure the base form's Dispose still runs even if disposing the
        ' component container throws.
        Try
            ' The container is released only on an explicit Dispose call (disposing True), never
            ' on the finalizer path, and the Nothing check covers a form that registered no
            ' components.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
