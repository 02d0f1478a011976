' Button handlers send clicks to the Excel export, a tab switch and a reference window. A key
' filter keeps the smaller-base box to digits with a single comma as the decimal separator.
Partial Public Class frmCurvas
    Inherits System.Windows.Forms.Form

    Private Sub salvarComo()

    End Sub

    Private Sub cmdSalvarComo_Click(ByVal sender As Object, ByVal e As System.EventArgs)

        salvarComo()
    End Sub


    Private Sub cmdExcel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExcel.Click
        exportarExcel()
    End Sub



    Private Sub cmdComprimentoSobrelevacao2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdComprimentoSobrelevacao2.Click

        ' Selects the tab control's fourth page, because SelectedIndex is zero-based.
        Me.SSTabCurvas.SelectedIndex = 3
    End Sub

    Private Sub cmdInfo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdInfo.Click
        frmReferenciasCurvas.Show()
    End Sub

    Private Sub txtBaseMenor_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtBaseMenor.KeyPress

        ' A typed period becomes a comma, so either key enters the decimal separator.
        If eventArgs.KeyChar = Microsoft.VisualBasic.ChrW(46) Then

            eventArgs.KeyChar = Microsoft.VisualBasic.ChrW(44)

        End If

        ' A second separator is discarded. For example, with "2,5" already typed, a "." is first
        ' turned into "," and then dropped.
        If eventArgs.KeyChar = Microsoft.VisualBasic.ChrW(44) And InStr(Me.txtBaseMenor.Text, ",") <> 0 Then

            eventArgs.KeyChar = Microsoft.VisualBasic.ChrW(0)

        Else

            ' Setting KeyChar to character 0 drops every key except digits 0–9, backspace and
            ' comma.
            If (eventArgs.KeyChar < Microsoft.VisualBasic.ChrW(48) Or eventArgs.KeyChar > Microsoft.VisualBasic.ChrW(57)) And eventArgs.KeyChar <> Microsoft.VisualBasic.ChrW(8) And eventArgs.KeyChar <> Microsoft.VisualBasic.ChrW(44) Then
                eventArgs.KeyChar = Microsoft.VisualBasic.ChrW(0)
            End If

            ' Every keystroke except a duplicate comma reaches here, even one just rejected.
            Me.ProgressBar1.Value = 0
            Me.cmdOk.Enabled = False
        End If

    End Sub

   
End Class
