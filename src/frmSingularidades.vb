''' <summary>
''' Offers a choice between two channel options and, on OK, shows the form matching the checked one.
''' OK stays disabled until an option is checked, and the transition option is never enabled.
''' </summary>
Public Class frmSingularidades

    Private Sub frmSingularidades_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' All options start unchecked, so OK cannot be used before a choice is made.
        optConfluCanais.Enabled = True
        optCurvasCanais.Enabled = True
        optTransiCanais.Enabled = False
        optConfluCanais.Checked = False
        optCurvasCanais.Checked = False
        optTransiCanais.Checked = False
        cmdOk.Enabled = False
    End Sub

    Private Sub cmdSair_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSair.Click
        Close()
    End Sub

    Private Sub optConfluCanais_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optConfluCanais.CheckedChanged
        ' Only enables OK; nothing here disables it again.
        If sender.checked = True Then
            cmdOk.Enabled = True
        End If
    End Sub

    Private Sub optCurvasCanais_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optCurvasCanais.CheckedChanged
        If sender.checked = True Then
            cmdOk.Enabled = True
        End If
    End Sub

    Private Sub cmdOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOk.Click
        ' Curves is tested first, so it wins if both were checked.
        If optCurvasCanais.Checked Then
            ' My.Forms shows the default instance, not a new form per click.
            My.Forms.frmCurvas.Show()
        ElseIf optConfluCanais.Checked Then
            My.Forms.frmConfluencias.Show()
        End If
    End Sub
End Class
