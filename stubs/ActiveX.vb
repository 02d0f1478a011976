' Stand-ins for the ActiveX controls and constants of Visual Basic 6 that the program names: the
' MSHFlexGrid grid (declared, never created), the common dialog's constants and the printer
' object's constants. Windows ActiveX controls can't be had here.

Namespace AxMSHierarchicalFlexGridLib
    Public Class AxMSHFlexGrid
        Inherits DataGridView
    End Class
End Namespace

Namespace MSComDlg
    ''' <summary>The common dialog; the program sets only its flags and shows the Windows Forms dialogs.</summary>
    Public Class CommonDialog
        Public Property Flags As Integer
    End Class

    Public Enum FileOpenConstants
        cdlOFNExplorer = &H80000
        cdlOFNLongNames = &H200000
    End Enum
End Namespace

Public Enum PrinterObjectConstants
    vbPRORPortrait = 1
    vbPRORLandscape = 2
End Enum

Public Module PrinterDrawModes
    Public Const vbBlackness As Integer = 1
End Module
