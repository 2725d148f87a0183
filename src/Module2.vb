Option Explicit On
Imports VMPCL
Partial Module Module2

  ''' <summary>
  ''' Set by frmPromType to "Encrypt" or "Shredder"; only "Encrypt" opens frmEncrypt.
  ''' </summary>
  Public PromType As String

  Public AESForm As String

  Public haveComArg As Boolean

  'seleted file or directory
  Public SelectedFileOrDir As String()

  'Processing Form 
  Public frmProcess As frmProcessing

  'Password
  Public Password As String

  'Show verbose information
  Public verbose As Boolean

  'Processing Form
  Public mainFrmProcessing As frmProcessing

End Module
