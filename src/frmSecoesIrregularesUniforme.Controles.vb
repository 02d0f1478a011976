' Declares the form's controls as WithEvents fields, so methods of this class can attach to their
' events with Handles clauses.
Partial Public Class frmSecoesIrregularesUniforme
    Inherits System.Windows.Forms.Form

    Public WithEvents frameVariavel As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Radio buttons sharing one container are mutually exclusive in Windows Forms, so at most one
    ''' of them is checked at a time.
    ''' </summary>
    Public WithEvents optProfundidade As System.Windows.Forms.RadioButton
    Public WithEvents optVazao As System.Windows.Forms.RadioButton
    Public WithEvents optCManning As System.Windows.Forms.RadioButton
    Public WithEvents optDeclividade As System.Windows.Forms.RadioButton
    Public WithEvents frameComandos As System.Windows.Forms.GroupBox
    Public WithEvents btnOk As System.Windows.Forms.Button
    Public WithEvents frameComandosSecao As System.Windows.Forms.GroupBox
End Class
