' Filters typed input for the form's numeric text boxes and checks the values before a
' calculation. Each KeyPress handler keeps only digits, one comma as decimal separator and
' backspace, and turns a typed point into a comma. Every keystroke except a duplicate comma clears
' ProgressBar1, disables cmdOk and enables cmdConfirmar, so earlier results count as stale.
' rotinaErro01 checks the whole-channel fields and rotinaErro02 the reach fields. On an empty or
' zero field, either one shows a warning, selects the first tab and sets the shared flag
' controleCanaisDistintos to 1; neither routine ever sets it back.
Option Strict Off
Option Explicit On
Partial Public Class frmCanaisTrechosDistintos
    Inherits System.Windows.Forms.Form

    Private Sub txtNumeroTrechos_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtNumeroTrechos.KeyPress
        ' Mapping the point to a comma lets either key enter the decimal separator, so the two
        ' checks below only have to deal with the comma.
        If eventArgs.KeyChar = "."c Then eventArgs.KeyChar = ","c
        ' A second comma is cancelled, and the handler returns before the resets below, so the
        ' buttons and progress bar keep their state; InStr returns 0 while the box has no comma
        ' yet.
        If eventArgs.KeyChar = ","c And InStr(txtNumeroTrechos.Text, ",") <> 0 Then eventArgs.KeyChar = Chr(0) : Exit Sub
        ' Chr(0) cancels the key and Chr(8) is backspace, kept so the user can erase; a cancelled
        ' Chr(0) also fails the digit test, which just sets Chr(0) again.
        If (eventArgs.KeyChar < "0"c Or eventArgs.KeyChar > "9"c) And (eventArgs.KeyChar <> Chr(8)) And (eventArgs.KeyChar <> ","c) Then eventArgs.KeyChar = Chr(0)
        ' Runs for cancelled keys too (a letter is dropped but still gets here), so only a
        ' duplicate comma leaves the progress bar and buttons untouched.
        ProgressBar1.Value = 0
        cmdOk.Enabled = False
        cmdConfirmar.Enabled = True
    End Sub

    ''' <summary>
    ''' Same filter and reset as txtNumeroTrechos_KeyPress, for the initial channel depth.
    ''' </summary>
    Private Sub txtProfInicialCanal_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtProfInicialCanal.KeyPress
        If eventArgs.KeyChar = "."c Then eventArgs.KeyChar = ","c
        If eventArgs.KeyChar = ","c And InStr(txtProfInicialCanal.Text, ",") <> 0 Then eventArgs.KeyChar = Chr(0) : Exit Sub
        If (eventArgs.KeyChar < "0"c Or eventArgs.KeyChar > "9"c) And (eventArgs.KeyChar <> Chr(8)) And (eventArgs.KeyChar <> ","c) Then eventArgs.KeyChar = Chr(0)
        ProgressBar1.Value = 0
        cmdOk.Enabled = False
        cmdConfirmar.Enabled = True
    End Sub
    ''' <summary>
    ''' Same filter and reset, for the final channel width.
    ''' </summary>
    Private Sub txtLarguraFinalCanal_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtLarguraFinalCanal.KeyPress
        If eventArgs.KeyChar = "."c Then eventArgs.KeyChar = ","c
        If eventArgs.KeyChar = ","c And InStr(txtLarguraFinalCanal.Text, ",") <> 0 Then eventArgs.KeyChar = Chr(0) : Exit Sub
        If (eventArgs.KeyChar < "0"c Or eventArgs.KeyChar > "9"c) And (eventArgs.KeyChar <> Chr(8)) And (eventArgs.KeyChar <> ","c) Then eventArgs.KeyChar = Chr(0)
        ProgressBar1.Value = 0
        cmdOk.Enabled = False
        cmdConfirmar.Enabled = True
    End Sub

    ''' <summary>
    ''' Same filter and reset, for the inflow box that rotinaErro02 reads.
    ''' </summary>
    Private Sub txtVazaoEntrada_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtVazaoEntrada.KeyPress
        If eventArgs.KeyChar = "."c Then eventArgs.KeyChar = ","c
        If eventArgs.KeyChar = ","c And InStr(txtVazaoEntrada.Text, ",") <> 0 Then eventArgs.KeyChar = Chr(0) : Exit Sub
        If (eventArgs.KeyChar < "0"c Or eventArgs.KeyChar > "9"c) And (eventArgs.KeyChar <> Chr(8)) And (eventArgs.KeyChar <> ","c) Then eventArgs.KeyChar = Chr(0)
        ProgressBar1.Value = 0
        cmdOk.Enabled = False
        cmdConfirmar.Enabled = True
    End Sub
    ''' <summary>
    ''' Same filter and reset, for the initial width of the reach.
    ''' </summary>
    Private Sub txtLarguraInicialEntrada_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtLarguraInicialEntrada.KeyPress
        If eventArgs.KeyChar = "."c Then eventArgs.KeyChar = ","c
        If eventArgs.KeyChar = ","c And InStr(txtLarguraInicialEntrada.Text, ",") <> 0 Then eventArgs.KeyChar = Chr(0) : Exit Sub
        If (eventArgs.KeyChar < "0"c Or eventArgs.KeyChar > "9"c) And (eventArgs.KeyChar <> Chr(8)) And (eventArgs.KeyChar <> ","c) Then eventArgs.KeyChar = Chr(0)
        ProgressBar1.Value = 0
        cmdOk.Enabled = False
        cmdConfirmar.Enabled = True
    End Sub
    ''' <summary>
    ''' Same filter and reset, for the reach height.
    ''' </summary>
    Private Sub txtAlturaTrechoEntrada_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtAlturaTrechoEntrada.KeyPress
        If eventArgs.KeyChar = "."c Then eventArgs.KeyChar = ","c
        If eventArgs.KeyChar = ","c And InStr(txtAlturaTrechoEntrada.Text, ",") <> 0 Then eventArgs.KeyChar = Chr(0) : Exit Sub
        If (eventArgs.KeyChar < "0"c Or eventArgs.KeyChar > "9"c) And (eventArgs.KeyChar <> Chr(8)) And (eventArgs.KeyChar <> ","c) Then eventArgs.KeyChar = Chr(0)
        ProgressBar1.Value = 0
        cmdOk.Enabled = False
        cmdConfirmar.Enabled = True
    End Sub
    ''' <summary>
    ''' Same filter and reset, for the residual energy.
    ''' </summary>
    Private Sub txtEnergiaResidualEntrada_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtEnergiaResidualEntrada.KeyPress
        If eventArgs.KeyChar = "."c Then eventArgs.KeyChar = ","c
        If eventArgs.KeyChar = ","c And InStr(txtEnergiaResidualEntrada.Text, ",") <> 0 Then eventArgs.KeyChar = Chr(0) : Exit Sub
        If (eventArgs.KeyChar < "0"c Or eventArgs.KeyChar > "9"c) And (eventArgs.KeyChar <> Chr(8)) And (eventArgs.KeyChar <> ","c) Then eventArgs.KeyChar = Chr(0)
        ProgressBar1.Value = 0
        cmdOk.Enabled = False
        cmdConfirmar.Enabled = True
    End Sub
    ''' <summary>
    ''' Same filter and reset, for the final depth.
    ''' </summary>
    Private Sub txtProfFinalEntrada_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtProfFinalEntrada.KeyPress
        If eventArgs.KeyChar = "."c Then eventArgs.KeyChar = ","c
        If eventArgs.KeyChar = ","c And InStr(txtProfFinalEntrada.Text, ",") <> 0 Then eventArgs.KeyChar = Chr(0) : Exit Sub
        If (eventArgs.KeyChar < "0"c Or eventArgs.KeyChar > "9"c) And (eventArgs.KeyChar <> Chr(8)) And (eventArgs.KeyChar <> ","c) Then eventArgs.KeyChar = Chr(0)
        ProgressBar1.Value = 0
        cmdOk.Enabled = False
        cmdConfirmar.Enabled = True
    End Sub

    Private Sub cmboxTrecho_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles cmboxTrecho.KeyPress
        ' The reach is picked from the list: every typed key is dropped, since the combo text goes
        ' to CInt and Select Case.
        eventArgs.KeyChar = Chr(0)
    End Sub

    ''' <summary>
    ''' Checks the number of reaches, the final width and the initial depth. It returns silently
    ''' when all three are filled and non-zero; otherwise it shows one of two warnings, moves to tab
    ''' 0 and sets controleCanaisDistintos to 1.
    ''' </summary>
    Private Sub rotinaErro01()
        'erro 01
        Dim numeroDeTrechos, larguraNoFinalDoCanal, profundidadeInicialNoCanal As Double
        ' An empty box, or a lone comma that the KeyPress filter lets through, is taken as 0 here
        ' instead of being handed to CDbl.
        If txtNumeroTrechos.Text = "" Or txtNumeroTrechos.Text = "," Then numeroDeTrechos = 0 Else numeroDeTrechos = CDbl(txtNumeroTrechos.Text)
        If txtLarguraFinalCanal.Text = "" Or txtLarguraFinalCanal.Text = "," Then larguraNoFinalDoCanal = 0 Else larguraNoFinalDoCanal = CDbl(txtLarguraFinalCanal.Text)
        If txtProfInicialCanal.Text = "" Or txtProfInicialCanal.Text = "," Then profundidadeInicialNoCanal = 0 Else profundidadeInicialNoCanal = CDbl(txtProfInicialCanal.Text)

        ' Emptiness is tested first: the empty Then branch falls through to the incomplete-data
        ' warning at the end, while filled boxes go on to the zero test. A lone comma is not
        ' empty, so it is reported as incompatible, not incomplete.
        If txtNumeroTrechos.Text = vbNullString Or txtLarguraFinalCanal.Text = vbNullString Or txtProfInicialCanal.Text = vbNullString Then
        Else

            ' Example: 3, 2,5 and 0 make the initial depth 0, so the incompatible-data warning
            ' appears; 3, 2,5 and 1,2 pass with no message and no flag change.
            If (numeroDeTrechos = 0) Or (larguraNoFinalDoCanal = 0) Or (profundidadeInicialNoCanal = 0) Then
                MessageBox.Show("Dados incompatíveis para a resolução do problema!", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Information)
                SSTabCanaisDistintos.SelectedIndex = 0
                controleCanaisDistintos = 1
            End If
            ' Leaving here keeps the incomplete-data warning below from also being shown.
            Exit Sub
        End If
        MessageBox.Show("Entrada incompleta de dados!", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Information)
        SSTabCanaisDistintos.SelectedIndex = 0
        controleCanaisDistintos = 1

    End Sub

    ''' <summary>
    ''' Same rules as rotinaErro01, applied to the inflow, initial width, height, residual energy
    ''' and final depth; a reach not yet picked in cmboxTrecho also counts as incomplete.
    ''' </summary>
    Private Sub rotinaErro02()
        'errr 02

        Dim vazaoDeProjeto, larguraNoInicioDoCanal, alturaDoCanal, energiaResidualNoInicioDoCanal, profundidadeFinalNoCanal As Double
        If txtVazaoEntrada.Text = "" Or txtVazaoEntrada.Text = "," Then vazaoDeProjeto = 0 Else vazaoDeProjeto = CDbl(txtVazaoEntrada.Text)
        If txtLarguraInicialEntrada.Text = "" Or txtLarguraInicialEntrada.Text = "," Then larguraNoInicioDoCanal = 0 Else larguraNoInicioDoCanal = CDbl(txtLarguraInicialEntrada.Text)
        If txtAlturaTrechoEntrada.Text = "" Or txtAlturaTrechoEntrada.Text = "," Then alturaDoCanal = 0 Else alturaDoCanal = CDbl(txtAlturaTrechoEntrada.Text)
        If txtEnergiaResidualEntrada.Text = "" Or txtEnergiaResidualEntrada.Text = "," Then energiaResidualNoInicioDoCanal = 0 Else energiaResidualNoInicioDoCanal = CDbl(txtEnergiaResidualEntrada.Text)
        If txtProfFinalEntrada.Text = "" Or txtProfFinalEntrada.Text = "," Then profundidadeFinalNoCanal = 0 Else profundidadeFinalNoCanal = CDbl(txtProfFinalEntrada.Text)


        ' cmboxTrecho is only tested for being empty and is never converted, so any reach picked
        ' from its list passes this test.
        If txtVazaoEntrada.Text = vbNullString Or txtLarguraInicialEntrada.Text = vbNullString Or txtAlturaTrechoEntrada.Text = vbNullString Or txtEnergiaResidualEntrada.Text = vbNullString Or txtProfFinalEntrada.Text = vbNullString Or cmboxTrecho.Text = vbNullString Then
        Else

            ' Example: inflow 0,8, width 1, height 0,5, residual energy "," and depth 0,4 with a
            ' reach picked: nothing is empty, the energy maps to 0, and the incompatible-data
            ' warning is shown.
            If (vazaoDeProjeto = 0) Or (larguraNoInicioDoCanal = 0) Or (alturaDoCanal = 0) Or (energiaResidualNoInicioDoCanal = 0) Or (profundidadeFinalNoCanal = 0) Then
                MessageBox.Show("Dados incompatíveis para a resolução do problema!", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Information)
                SSTabCanaisDistintos.SelectedIndex = 0
                controleCanaisDistintos = 1
            End If
            Exit Sub
        End If
        ' Reached only when a box or the reach combo is empty. The tab change and flag value are
        ' the same as in the incompatible case, so controleCanaisDistintos alone does not tell the
        ' two warnings apart.
        MessageBox.Show("Entrada incompleta de dados!", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Information)
        SSTabCanaisDistintos.SelectedIndex = 0
        controleCanaisDistintos = 1
    End Sub

End Class
