''' <summary>
''' Holds shared form references reachable from anywhere in the application; each stays Nothing
''' until assigned.
''' </summary>
Module ModGlobal
  Public Class cApplicationForms
    Public Shared frmFileAttribute As frmFileAttributes
    Public Shared frmElement As frmElements
    Public Shared frmConvertBytes As frmByteConverter
  End Class
End Module
