' Limits txtsr_variável5 to digits, backspace and one comma, and resets the progress bar and OK
' button when it is edited.
Option Strict Off
Option Explicit On

Imports System.Windows.Forms

Partial Friend Class frmcn_sr
    Inherits System.Windows.Forms.Form

    Private Sub txtsr_variável5_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtsr_variável5.KeyPress
        ' A typed period becomes a comma, so both keys enter the one decimal separator.
        Select Case eventArgs.KeyChar
            Case "."c : eventArgs.KeyChar = ","c
        End Select
        ' A second comma is cancelled with Chr(0) and leaves the progress bar and OK button as
        ' they are.
        If eventArgs.KeyChar = ","c And InStr(txtsr_variável5.Text, ",") <> 0 Then
            eventArgs.KeyChar = Chr(0)
        Else
            If (eventArgs.KeyChar < Chr(Keys.D0) Or eventArgs.KeyChar > Chr(Keys.D9)) And eventArgs.KeyChar <> Chr(Keys.Back) And eventArgs.KeyChar <> ","c Then
                eventArgs.KeyChar = Chr(0)
            End If
            ' This also runs when the key was just cancelled, so typing a letter still zeroes the
            ' bar and disables OK.
            ProgressBar1.Value = 0
            cmdOk.Enabled = False
        End If
    End Sub
End Class
