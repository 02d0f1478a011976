' Closes the help window when OK is clicked, then moves frmEscoamentoPermanente horizontally.
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6

Friend Class frmEscPermanenteAjuda

    Private Sub cmdcs_Ajuda_OK_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdcs_Ajuda_OK.Click
        Me.Close()
        ' BoundsSpecified.X changes only the left edge, to 6100 twips converted to pixels, so the
        ' zeros are ignored.
        frmEscoamentoPermanente.SetBounds(CInt(VB6.TwipsToPixelsX(6100)), 0, 0, 0, Windows.Forms.BoundsSpecified.X)
    End Sub

End Class
