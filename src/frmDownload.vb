''' <summary>
''' Small window where two labels open external websites through Process.Start and an exit button
''' closes the form.
''' </summary>
Public Class frmDownload

    Private Sub lblpimenta_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblpimenta.Click
        System.Diagnostics.Process.Start("http://www.consultoria-geotecnia.example/")
    End Sub

    Private Sub lblehr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblehr.Click
        System.Diagnostics.Process.Start("http://www.escola-hidraulica.example/")
    End Sub

    Private Sub cmdSair_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSair.Click

        Me.Close()
    End Sub
End Class
