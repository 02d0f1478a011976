' Collects the data for a channel built from distinct reaches, one reach at a time, into a table
' of up to 20 rows. Loading clears every entry box and disables the action buttons. Confirming
' checks xlw, runs rotinaErro02 and stops if it left controleCanaisDistintos at 1. Otherwise it
' writes the entries into the table through ImpressaoDadosEntradaTabela and moves cmboxTrecho on
' to the next reach. Calcular is enabled only when the reach being confirmed matches the count
' typed in txtNumeroTrechos, and clearing the table empties all 20 label rows and disables Limpar
' and Calcular again.
Partial Public Class frmCanaisTrechosDistintos
    Inherits System.Windows.Forms.Form

    Private Sub frmCanaisTrechosDistintos_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        SSTabCanaisDistintos.SelectedIndex = 0
        cmdOk.Enabled = False
        cmdLimparTabela.Enabled = False
        cmdConfirmar.Enabled = False
        cmdCalcular.Enabled = False
        txtNumeroTrechos.Text = Nothing
        txtProfInicialCanal.Text = Nothing
        txtLarguraFinalCanal.Text = Nothing
        txtVazaoEntrada.Text = Nothing
        txtLarguraInicialEntrada.Text = Nothing
        txtAlturaTrechoEntrada.Text = Nothing
        txtEnergiaResidualEntrada.Text = Nothing
        txtProfFinalEntrada.Text = Nothing
        cmboxTrecho.Text = Nothing
        ' The frame gets focus first and then the reach-count box, so typing starts in
        ' txtNumeroTrechos.
        frameNumeroTrechos.Focus()
        txtNumeroTrechos.Focus()
    End Sub

    Private Sub cmdConfirmar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdConfirmar.Click
        ' The flag is reset before validation so that a rejection from an earlier click does not
        ' block this one; a value of 1 after rotinaErro02 stops the confirmation.
        controleCanaisDistintos = 0
        If xlw Is Nothing Then
            MessageBox.Show("Clique em 'Montar Tabela' para confirmar novas entradas de dados!", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Information)
            cmdConfirmar.Enabled = False
            Exit Sub
        End If
        rotinaErro02()
        If controleCanaisDistintos = 1 Then
            Exit Sub
        End If
        cmdLimparTabela.Enabled = True
        ImpressaoDadosEntradaTabela()
        ' The entry boxes are cleared for the next reach only while more reaches remain; after the
        ' last one, for example reach 5 of 5, the values stay and Calcular is enabled instead.
        If cmboxTrecho.Text <> txtNumeroTrechos.Text Then
            txtVazaoEntrada.Text = Nothing
            txtLarguraInicialEntrada.Text = Nothing
            txtAlturaTrechoEntrada.Text = Nothing
            txtEnergiaResidualEntrada.Text = Nothing
            txtProfFinalEntrada.Text = Nothing
            txtVazaoEntrada.Focus()
        End If
        If cmboxTrecho.Text = txtNumeroTrechos.Text Then
            cmdCalcular.Enabled = True
        End If

        ' numeroTrechos here holds the reach just confirmed, not the total. Each case selects the
        ' following reach, so confirming reach 3 moves the combo to 4, while reach 20 leaves it
        ' unchanged.
        numeroTrechos = CInt(cmboxTrecho.Text)
        Select Case numeroTrechos
            Case Is = 1
                cmboxTrecho.SelectedItem = 2
            Case Is = 2
                cmboxTrecho.SelectedItem = 3
            Case Is = 3
                cmboxTrecho.SelectedItem = 4
            Case Is = 4
                cmboxTrecho.SelectedItem = 5
            Case Is = 5
                cmboxTrecho.SelectedItem = 6
            Case Is = 6
                cmboxTrecho.SelectedItem = 7
            Case Is = 7
                cmboxTrecho.SelectedItem = 8
            Case Is = 8
                cmboxTrecho.SelectedItem = 9
            Case Is = 9
                cmboxTrecho.SelectedItem = 10
            Case Is = 10
                cmboxTrecho.SelectedItem = 11
            Case Is = 11
                cmboxTrecho.SelectedItem = 12
            Case Is = 12
                cmboxTrecho.SelectedItem = 13
            Case Is = 13
                cmboxTrecho.SelectedItem = 14
            Case Is = 14
                cmboxTrecho.SelectedItem = 15
            Case Is = 15
                cmboxTrecho.SelectedItem = 16
            Case Is = 16
                cmboxTrecho.SelectedItem = 17
            Case Is = 17
                cmboxTrecho.SelectedItem = 18
            Case Is = 18
                cmboxTrecho.SelectedItem = 19
            Case Is = 19
                cmboxTrecho.SelectedItem = 20
            Case Is = 20
        End Select

    End Sub

    ''' <summary>
    ''' Clears the reaches entered so far, from the table labels and the entry boxes, so that a new
    ''' table can be built without carrying them over.
    ''' </summary>
    Private Sub cmdLimparTabela_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdLimparTabela.Click
        For trecho As Integer = 1 To 20
            ' Labels are looked up by name with a two-digit suffix, so reach 7 maps to
            ' lblVazaoTrecho07, and the same suffix is used for each column.
            frameTabela.Controls("lblVazaoTrecho" & Format(trecho, "00")).Text = Nothing
            frameTabela.Controls("lblLarguraInicialTrecho" & Format(trecho, "00")).Text = Nothing
            frameTabela.Controls("lblAlturaTrecho" & Format(trecho, "00")).Text = Nothing
            frameTabela.Controls("lblEnergiaResidualTrecho" & Format(trecho, "00")).Text = Nothing
            frameTabela.Controls("lblProfFinalTrecho" & Format(trecho, "00")).Text = Nothing
        Next
        txtVazaoEntrada.Text = Nothing
        txtLarguraInicialEntrada.Text = Nothing
        txtAlturaTrechoEntrada.Text = Nothing
        txtEnergiaResidualEntrada.Text = Nothing
        txtProfFinalEntrada.Text = Nothing
        ' With nothing entered, Montar no longer asks about keeping the data, and there is nothing
        ' to calculate.
        cmdLimparTabela.Enabled = False
        cmdCalcular.Enabled = False
        txtVazaoEntrada.Focus()
    End Sub
End Class
