' Lays out and validates the inputs of the steady-flow calculation on this form. The layout
' routine uses the CausesValidation property of the universal-formula option as a flag that
' chooses between a three-input and a four-input arrangement. The calculate click handler reads
' that same flag to decide how many text boxes must hold positive numbers. When the inputs pass,
' it calls Cálculo and then starts Timer1 with a reset progress bar. On failure it shows a
' warning, returns to the first tab and sets the shared controleEscPermanente field to 1 so the
' progress step is skipped.
Option Strict Off
Option Explicit On
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6
Partial Friend Class frmEscoamentoPermanente
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Should run whenever the flag changes, so that the visible boxes match what the click handler
    ''' validates. Twips are converted to pixels by screen DPI; at 96 DPI, for example, 580 twips is
    ''' 580*96/1440, about 39 pixels.
    ''' </summary>
    Sub rotina3()
        If optcs_FUniversal.CausesValidation = False Then
            lblcs_variável4.Visible = False
            txtcs_variável4.Visible = False
            lblcs_resultados5.Visible = False
            lblcs_resultados55.Visible = False
            lblcs_resultados8.Visible = False
            lblcs_resultados88.Visible = False
            cmdcs_Tab2.Visible = False

            ' The three inputs are spaced 420 twips apart from 580, and each table button sits one
            ' twip above its text box.
            lblcs_variável1.Top = VB6.TwipsToPixelsY(580)
            lblcs_variável2.Top = VB6.TwipsToPixelsY(1000)
            lblcs_variável3.Top = VB6.TwipsToPixelsY(1420)
            txtcs_variável1.Top = VB6.TwipsToPixelsY(580)
            txtcs_variável2.Top = VB6.TwipsToPixelsY(1000)
            txtcs_variável3.Top = VB6.TwipsToPixelsY(1420)
            cmdcs_Tab1.Top = VB6.TwipsToPixelsY(1419)
            ' Result rows step by 300 twips from 986 to 2486; with rows 5 and 8 hidden, rows 6 and
            ' 7 move up into the fifth and sixth slots so no gap is left.
            lblcs_resultados1.Top = VB6.TwipsToPixelsY(986)
            lblcs_resultados2.Top = VB6.TwipsToPixelsY(1286)
            lblcs_resultados3.Top = VB6.TwipsToPixelsY(1586)
            lblcs_resultados4.Top = VB6.TwipsToPixelsY(1886)
            lblcs_resultados6.Top = VB6.TwipsToPixelsY(2186)
            lblcs_resultados7.Top = VB6.TwipsToPixelsY(2486)
            lblcs_resultados11.Top = VB6.TwipsToPixelsY(986)
            lblcs_resultados22.Top = VB6.TwipsToPixelsY(1286)
            lblcs_resultados33.Top = VB6.TwipsToPixelsY(1586)
            lblcs_resultados44.Top = VB6.TwipsToPixelsY(1886)
            lblcs_resultados66.Top = VB6.TwipsToPixelsY(2186)
            lblcs_resultados77.Top = VB6.TwipsToPixelsY(2486)

        ElseIf optcs_FUniversal.CausesValidation = True Then
            ' The four-input layout starts higher, at 350, so that four inputs fit at the same
            ' 420-twip spacing; the eight result rows fill 750 to 2850 in 300-twip steps.
            lblcs_variável1.Top = VB6.TwipsToPixelsY(350)
            lblcs_variável2.Top = VB6.TwipsToPixelsY(770)
            lblcs_variável3.Top = VB6.TwipsToPixelsY(1190)
            lblcs_variável4.Top = VB6.TwipsToPixelsY(1610)
            txtcs_variável1.Top = VB6.TwipsToPixelsY(350)
            txtcs_variável2.Top = VB6.TwipsToPixelsY(770)
            txtcs_variável3.Top = VB6.TwipsToPixelsY(1190)
            txtcs_variável4.Top = VB6.TwipsToPixelsY(1610)
            cmdcs_Tab1.Top = VB6.TwipsToPixelsY(1189)
            cmdcs_Tab2.Top = VB6.TwipsToPixelsY(1609)
            lblcs_resultados1.Top = VB6.TwipsToPixelsY(750)
            lblcs_resultados2.Top = VB6.TwipsToPixelsY(1050)
            lblcs_resultados3.Top = VB6.TwipsToPixelsY(1350)
            lblcs_resultados4.Top = VB6.TwipsToPixelsY(1650)
            lblcs_resultados5.Top = VB6.TwipsToPixelsY(1950)
            lblcs_resultados6.Top = VB6.TwipsToPixelsY(2250)
            lblcs_resultados7.Top = VB6.TwipsToPixelsY(2550)
            lblcs_resultados8.Top = VB6.TwipsToPixelsY(2850)
            lblcs_resultados11.Top = VB6.TwipsToPixelsY(750)
            lblcs_resultados22.Top = VB6.TwipsToPixelsY(1050)
            lblcs_resultados33.Top = VB6.TwipsToPixelsY(1350)
            lblcs_resultados44.Top = VB6.TwipsToPixelsY(1650)
            lblcs_resultados55.Top = VB6.TwipsToPixelsY(1950)
            lblcs_resultados66.Top = VB6.TwipsToPixelsY(2250)
            lblcs_resultados77.Top = VB6.TwipsToPixelsY(2550)
            lblcs_resultados88.Top = VB6.TwipsToPixelsY(2850)
            ' Re-shows the controls that the three-input branch hides, and also makes Tab1
            ' visible.
            lblcs_variável4.Visible = True
            txtcs_variável4.Visible = True
            lblcs_resultados5.Visible = True
            lblcs_resultados55.Visible = True
            lblcs_resultados8.Visible = True
            lblcs_resultados88.Visible = True
            cmdcs_Tab1.Visible = True
            cmdcs_Tab2.Visible = True
        End If
    End Sub


    ''' <summary>
    ''' Control flow runs through labels: 2 for missing data or no option selected, 3 for
    ''' non-positive or unconvertible values, 5 to dispatch on controleEscPermanente, 4 to start the
    ''' progress bar and 1 to leave.
    ''' </summary>
    Private Sub cmdcs_calcular_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdcs_calcular.Click
        ' cmdOk stays disabled on both the success and the failure paths of this handler.
        cmdOk.Enabled = False
        'Zerando
        ProgressBar1.Value = 0
        ' Resetting to 0 keeps an earlier failure from suppressing the progress step; in this
        ' handler only the two warning blocks set it to 1.
        controleEscPermanente = 0

        ' A formula option and one of the six problem-type options must both be checked, or the
        ' incomplete-data warning follows.
        If optcs_HazenWilliams.Checked = True Or optcs_FUniversal.Checked = True Then
            If optcs_vpcu.Checked = True Or optcs_dpcu.Checked = True Or optcs_vzpcu.Checked = True Or optcs_vzv.Checked = True Or optcs_diâmetroV.Checked = True Or optcs_vazãoD.Checked = True Then

                If optcs_FUniversal.CausesValidation = False Then

                    If IsNothing(txtcs_variável1.Text) Or IsNothing(txtcs_variável2.Text) Or IsNothing(txtcs_variável3.Text) Then
                        GoTo 2
                    Else
                        Dim a1, a2, a3
                        a1 = Trim(txtcs_variável1.Text)
                        a2 = Trim(txtcs_variável2.Text)
                        a3 = Trim(txtcs_variável3.Text)

                        ' A blank or whitespace-only entry counts as missing data rather than as
                        ' an invalid number.
                        If a1 = "" Or a2 = "" Or a3 = "" Then
                            GoTo 2
                        Else
                            ' From here on, a failed CSng conversion jumps to label 22 inside the
                            ' If, which leads to the incompatible-data message. The handler stays
                            ' active, so an error raised out of Cálculo also lands there.
                            On Error GoTo 22

                            ' CSng parses with the current culture's number format, and text such
                            ' as "abc" raises an error instead of yielding zero.
                            a1 = CSng(txtcs_variável1.Text)
                            a2 = CSng(txtcs_variável2.Text)
                            a3 = CSng(txtcs_variável3.Text)

                            ' For example, 0 or -1 in any box goes to label 3, not to the
                            ' calculation.
                            If a1 <= 0 Or a2 <= 0 Or a3 <= 0 Then
22:
                                GoTo 3
                            End If

                            Cálculo()
                        End If
                    End If

                ElseIf optcs_FUniversal.CausesValidation = True Then
                    If IsNothing(txtcs_variável1.Text) Or IsNothing(txtcs_variável2.Text) Or IsNothing(txtcs_variável3.Text) Or IsNothing(txtcs_variável4.Text) Then
                        GoTo 2
                    Else
                        Dim a1, a2, a3, a4
                        a1 = Trim(txtcs_variável1.Text)
                        a2 = Trim(txtcs_variável2.Text)
                        a3 = Trim(txtcs_variável3.Text)
                        a4 = Trim(txtcs_variável4.Text)

                        If a1 = "" Or a2 = "" Or a3 = "" Or a4 = "" Then
                            GoTo 2
                        Else
                            ' The four-input branch uses the same conversion and positivity checks
                            ' with a fourth value, and label 21 plays the role of label 22.
                            On Error GoTo 21

                            a1 = CSng(txtcs_variável1.Text)
                            a2 = CSng(txtcs_variável2.Text)
                            a3 = CSng(txtcs_variável3.Text)
                            a4 = CSng(txtcs_variável4.Text)

                            If a1 <= 0 Or a2 <= 0 Or a3 <= 0 Or a4 <= 0 Then
21:
                                GoTo 3
                            End If

                            Cálculo()
                        End If
                    End If
                End If
            Else
                GoTo 2
            End If
        Else
            GoTo 2
        End If
        ' After Cálculo the counter is still 0 unless Cálculo changed it, so the dispatch at label
        ' 5 normally starts the progress bar.
        GoTo 5
2:
        MessageBox.Show("Entrada incompleta de dados!", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Information)
        ' Returns to the first tab, where the inputs are, and marks the failure so label 5 skips
        ' the progress bar.
        SSTabcs.SelectedIndex = 0
        controleEscPermanente = 1
        GoTo 5
3:
        MessageBox.Show("Dados incompatíveis para a resolução do problema!", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Information)
        SSTabcs.SelectedIndex = 0
        controleEscPermanente = 1
5:
        ' A value other than 0 or 1 matches no case and falls through into label 4 as well.
        Select Case controleEscPermanente
            Case 0
                GoTo 4
            Case 1
                GoTo 1
        End Select
4:
        'Barra de progressão
        ProgressBar1.Minimum = 0
        ProgressBar1.Maximum = 100
        ProgressBar1.Value = 0
        ProgressBar1.Style = ProgressBarStyle.Continuous

        ' The bar is at 0 with a range of 0 to 100 when Timer1 is enabled.
        Timer1.Enabled = True
        If ProgressBar1.Value = ProgressBar1.Maximum Then ProgressBar1.Value = ProgressBar1.Minimum
1:
    End Sub
End Class
