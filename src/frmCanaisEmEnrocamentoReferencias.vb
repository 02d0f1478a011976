''' <summary>
''' A form whose OK button simply closes it when clicked.
''' </summary>
Public Class frmCanaisEmEnrocamentoReferencias

    Private Sub cmdOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOk.Click
        Me.Close()
    End Sub
End Class
