''' <summary>
''' Fills a loading bar from 0 to 100 by 5 each tick, which takes 20 ticks. When it is full, the
''' form closes itself, opens the main and presentation forms, and hides the other two splash forms.
''' </summary>
Public NotInheritable Class frmSplashScreen1

    Private Sub SplashScreen1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Label1.Text = "Carregando..."
        ProgressBar1.Minimum = 0
        ProgressBar1.Maximum = 100
        ProgressBar1.Value = 0
        Timer1.Enabled = True
        If ProgressBar1.Value = ProgressBar1.Maximum Then
            ProgressBar1.Value = ProgressBar1.Minimum
        End If
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Me.ProgressBar1.Value += 5
        If ProgressBar1.Value = ProgressBar1.Maximum Then
            Timer1.Enabled = False
            Me.Label1.Text = "Concluído!"
            ' Closing comes first; the forms after it are default instances, so they are opened or
            ' hidden independently of this one.
            Me.Close()
            frmPrincipal.Show()
            frmApresentação.Show()
            frmSplashScreen3.Visible = False
            frmSplashScreen2.Visible = False
        End If
    End Sub

End Class
