Option Explicit On
''' <summary>
''' Its regShellExt flag is checked and set by frmFileOrFolder on x86.
''' </summary>
Partial Module Module3

  'Register Shell extension
  Public MyClsRegShellExtension As clsRegShellExtension

End Module
