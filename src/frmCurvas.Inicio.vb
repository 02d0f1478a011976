' Resets the form when it loads: it selects the first tab of SSTabCurvas, disables cmdOk, empties
' the six input boxes and focuses txtVelocidade.
Partial Public Class frmCurvas
  Inherits System.Windows.Forms.Form

  Public WithEvents lblDistanciaFGText As System.Windows.Forms.Label
  Public WithEvents lblDistanciaFGResp As System.Windows.Forms.Label
  Public WithEvents lblAnguloOnda2Text As System.Windows.Forms.Label
  Public WithEvents lblAnguloOnda2Resp As System.Windows.Forms.Label
  Public WithEvents cmdPontosSobrelevacao As System.Windows.Forms.Button
  Public WithEvents cmdComprimentoSobrelevacao As System.Windows.Forms.Button
  Public WithEvents cmdComprimentoSobrelevacao2 As System.Windows.Forms.Button

  Private Sub frmCurvas_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    SSTabCurvas.SelectedIndex = 0
    cmdOk.Enabled = False

    ' Assigning Nothing to Text leaves each box empty, so every input starts blank on load.
    txtVelocidade.Text = Nothing
    txtLarguraCanal.Text = Nothing
    txtRaioEixo.Text = Nothing
    txtNumeroFroude.Text = Nothing
    txtYnormal.Text = Nothing
    txtInclinacao.Text = Nothing

    ' Focus is set last, after the boxes are cleared, so typing begins in txtVelocidade.
    txtVelocidade.Focus()

  End Sub

End Class
