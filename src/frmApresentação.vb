''' <summary>
''' Presentation form whose OK button closes it, while two other buttons open the e-mails and
''' history forms through Visual Basic's default form instances, leaving this form open.
''' </summary>
Friend Class frmApresentação

    Private Sub cmdEmail_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEmail.Click
        frmEmails.Show()
    End Sub

    Private Sub frmApresentação_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        cmdA2_Ok.Focus()
    End Sub

    Private Sub lblA2_3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblA2_3.Click

    End Sub

    Private Sub lblA2_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblA2_2.Click

    End Sub

    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click

    End Sub

    Private Sub cmdA2_Ok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdA2_Ok.Click
        ' Closing through a Form-typed variable has the same effect as calling Close on Me
        ' directly.
        Dim frm As System.Windows.Forms.Form
        frm = Me
        frm.Close()

    End Sub

    Private Sub cmdDetalhes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDetalhes.Click
        ' Show is non-modal, so control returns here at once and both forms stay usable.
        frmHistorico.Show()
    End Sub
End Class
