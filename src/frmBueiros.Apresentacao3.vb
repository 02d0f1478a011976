' Writes the eight field captions and then rearranges the form's input area to match opcao_tipo,
' opcao_material and opcao_condição, which are held outside this method. Each matched case does
' the same set of steps. It enables or disables the coefficient controls and empties both
' coefficient text boxes. It may refill the choice list in cbocs_TabCoefCe. It then stacks six,
' seven or eight label and text-box rows at fixed twip positions converted to pixels. The three
' option values must be set before the call, because a combination with no matching case changes
' only the captions and leaves enabling, positions and visibility as the previous call left them.
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6

Partial Friend Class frmBueiros
	Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "
#End Region

	''' <summary>
	''' The ByRef strings are only read and never assigned, so the caller's variables come back
	''' unchanged. The captions are applied before any branching, so lbbueiro7 and lbbueiro8 get
	''' their text even when the chosen layout hides them.
	''' </summary>
	Sub Apresentacao3(ByRef bueiro1 As String, ByRef Bueiro2 As String, ByRef Bueiro3 As String, ByRef Bueiro4 As String, ByRef Bueiro5 As String, ByRef Bueiro6 As String, ByRef Bueiro7 As String, ByRef Bueiro8 As String)
		lbbueiro1.Text = bueiro1
		lbbueiro2.Text = Bueiro2
		lbbueiro3.Text = Bueiro3
		lbbueiro4.Text = Bueiro4
		lbbueiro5.Text = Bueiro5
		lbbueiro6.Text = Bueiro6
        lbbueiro7.Text = Bueiro7
        lbbueiro8.Text = Bueiro8
        ' Values 1 to 3 branch further on opcao_material, while 4 to 6 go straight to
        ' opcao_condição, so the material has no effect there. Any other value skips all the
        ' layout work.
        Select Case opcao_tipo
            Case Is = 1, 2, 3
                ' Only materials 1 and 2 are handled. Both give identical layouts and differ only
                ' in the entries placed in cbocs_TabCoefCe.
                Select Case opcao_material
                    Case Is = 1
                        ' Condition 1 gives seven rows with the coefficient list active. Condition
                        ' 2 gives six rows with every coefficient control switched off.
                        Select Case opcao_condição
                            Case Is = 1
                                'alas
                                FraBueiro4.Enabled = True
                                lbltipo1.Enabled = True
                                ' Clearing before the Add calls keeps repeated calls from piling
                                ' up duplicate entries in the list.
                                Me.cbocs_TabCoefCe.Items.Clear()
                                Me.cbocs_TabCoefCe.Enabled = True
                                Me.txtCoef_entrada.Enabled = True
                                Me.txtCoef_saida.Enabled = True
                                Me.LabeCe.Enabled = True
                                Me.txtCoef_entrada.Text = ""
                                Me.lblCs.Enabled = True
                                Me.txtCoef_saida.Text = ""
                                ' Here the entry coefficient comes from the list, so its button
                                ' stays disabled while the exit coefficient button is enabled.
                                Me.cmdbueiro_Coef_entrada.Enabled = False
                                Me.cmdbueiro_Coef_saida.Enabled = True
                                With Me.cbocs_TabCoefCe
                                    .Items.Add("'Bolsa' saliente, com ou sem muro e alas")
                                    .Items.Add("'Ponta' saliente, com ou sem muro e alas")
                                    .Items.Add("Muro de testa, final do tudo arrendondado")
                                    .Items.Add("Tubo biselado")
                                    .Items.Add("Seção terminal conformada com aterro")
                                End With
                                ' Rows are 360 twips apart, and each text box sits 30 twips above
                                ' its label so the caption lines up with the box text.
                                ' TwipsToPixelsY converts using the screen's vertical resolution.
                                ' At 96 DPI, 15 twips make one pixel, so 630 twips is 42 px and
                                ' each step is 24 px.
                                lbbueiro1.Top = VB6.TwipsToPixelsY(630)
                                lbbueiro2.Top = VB6.TwipsToPixelsY(990)
                                lbbueiro3.Top = VB6.TwipsToPixelsY(1350)
                                lbbueiro4.Top = VB6.TwipsToPixelsY(1710)
                                lbbueiro5.Top = VB6.TwipsToPixelsY(2070)
                                lbbueiro6.Top = VB6.TwipsToPixelsY(2430)
                                lbbueiro7.Top = VB6.TwipsToPixelsY(2790)
                                txtbueiro1.Top = VB6.TwipsToPixelsY(600)
                                txtbueiro2.Top = VB6.TwipsToPixelsY(960)
                                txtbueiro3.Top = VB6.TwipsToPixelsY(1320)
                                txtbueiro4.Top = VB6.TwipsToPixelsY(1680)
                                txtbueiro5.Top = VB6.TwipsToPixelsY(2040)
                                txtbueiro6.Top = VB6.TwipsToPixelsY(2400)
                                txtbueiro7.Top = VB6.TwipsToPixelsY(2760)
                                ' At 940 the button sits 20 twips above txtbueiro2 (960), keeping
                                ' it level with the second row.
                                cmdManning_bueiro.Top = VB6.TwipsToPixelsY(940)
                                ' Row 8 is hidden and keeps whatever position it had. Only the
                                ' eight-row layout sets its position.
                                lbbueiro7.Visible = True
                                txtbueiro7.Visible = True
                                lbbueiro8.Visible = False
                                txtbueiro8.Visible = False
                                ' Rows in the opcao_tipo 1 to 3 layouts are captioned D, against H
                                ' in the 4 to 6 layouts.
                                lblD1_H1_bueiro.Text = "D"
                            Case Is = 2
                                ' Everything tied to the coefficients is disabled and both boxes
                                ' are emptied, so values typed under condition 1 do not carry over
                                ' into condition 2.
                                FraBueiro4.Enabled = False
                                lbltipo1.Enabled = False
                                Me.cbocs_TabCoefCe.Items.Clear()
                                Me.cbocs_TabCoefCe.Enabled = False
                                Me.txtCoef_entrada.Enabled = False
                                Me.txtCoef_saida.Enabled = False
                                Me.LabeCe.Enabled = False
                                Me.txtCoef_entrada.Text = ""
                                Me.lblCs.Enabled = False
                                Me.txtCoef_saida.Text = ""
                                Me.cmdbueiro_Coef_entrada.Enabled = False
                                Me.cmdbueiro_Coef_saida.Enabled = False
                                ' The six rows start 180 twips lower than the seven-row layout so
                                ' the block stays centred. First label 810 plus last label 2610
                                ' gives 3420, and half of that is 1710. This is the same midpoint
                                ' as 630 with 2790 in the seven-row layout and 450 with 2970 in
                                ' the eight-row layout.
                                lbbueiro1.Top = VB6.TwipsToPixelsY(810)
                                lbbueiro2.Top = VB6.TwipsToPixelsY(1170)
                                lbbueiro3.Top = VB6.TwipsToPixelsY(1530)
                                lbbueiro4.Top = VB6.TwipsToPixelsY(1890)
                                lbbueiro5.Top = VB6.TwipsToPixelsY(2250)
                                lbbueiro6.Top = VB6.TwipsToPixelsY(2610)
                                txtbueiro1.Top = VB6.TwipsToPixelsY(780)
                                txtbueiro2.Top = VB6.TwipsToPixelsY(1140)
                                txtbueiro3.Top = VB6.TwipsToPixelsY(1500)
                                txtbueiro4.Top = VB6.TwipsToPixelsY(1860)
                                txtbueiro5.Top = VB6.TwipsToPixelsY(2220)
                                txtbueiro6.Top = VB6.TwipsToPixelsY(2580)
                                ' In this layout the button lines up exactly with txtbueiro2 at
                                ' 1140.
                                cmdManning_bueiro.Top = VB6.TwipsToPixelsY(1140)
                                ' Row 7 is hidden and its position is left unchanged, just as row
                                ' 8 is in the seven-row layouts.
                                lbbueiro7.Visible = False
                                txtbueiro7.Visible = False
                                lbbueiro8.Visible = False
                                txtbueiro8.Visible = False
                                lblD1_H1_bueiro.Text = "D"
                        End Select
                    ' Material 2 repeats the material 1 layouts control for control. Only the five
                    ' list entries differ in wording and order, so the same index in
                    ' cbocs_TabCoefCe holds different text depending on the material.
                    Case Is = 2
                        Select Case opcao_condição
                            ' Case 1 here matches the same value as Case Is = 1 in the material 1
                            ' branch.
                            Case 1
                                'alas
                                FraBueiro4.Enabled = True
                                lbltipo1.Enabled = True
                                Me.cbocs_TabCoefCe.Items.Clear()
                                Me.cbocs_TabCoefCe.Enabled = True
                                Me.txtCoef_entrada.Enabled = True
                                Me.txtCoef_saida.Enabled = True
                                Me.LabeCe.Enabled = True
                                Me.txtCoef_entrada.Text = ""
                                Me.lblCs.Enabled = True
                                Me.txtCoef_saida.Text = ""
                                Me.cmdbueiro_Coef_entrada.Enabled = False
                                Me.cmdbueiro_Coef_saida.Enabled = True
                                ' Five entries again, so the list length is the same for both
                                ' materials even though the texts are not.
                                With Me.cbocs_TabCoefCe
                                    .Items.Add("Saliente, sem muro e alas")
                                    .Items.Add("Saliente, com muro e alas")
                                    .Items.Add("Tubo biselado")
                                    .Items.Add("Seção terminal conformada com aterro")
                                    .Items.Add("Muro de testa,sem alas")
                                End With
                                lbbueiro1.Top = VB6.TwipsToPixelsY(630)
                                lbbueiro2.Top = VB6.TwipsToPixelsY(990)
                                lbbueiro3.Top = VB6.TwipsToPixelsY(1350)
                                lbbueiro4.Top = VB6.TwipsToPixelsY(1710)
                                lbbueiro5.Top = VB6.TwipsToPixelsY(2070)
                                lbbueiro6.Top = VB6.TwipsToPixelsY(2430)
                                lbbueiro7.Top = VB6.TwipsToPixelsY(2790)
                                txtbueiro1.Top = VB6.TwipsToPixelsY(600)
                                txtbueiro2.Top = VB6.TwipsToPixelsY(960)
                                txtbueiro3.Top = VB6.TwipsToPixelsY(1320)
                                txtbueiro4.Top = VB6.TwipsToPixelsY(1680)
                                txtbueiro5.Top = VB6.TwipsToPixelsY(2040)
                                txtbueiro6.Top = VB6.TwipsToPixelsY(2400)
                                txtbueiro7.Top = VB6.TwipsToPixelsY(2760)
                                cmdManning_bueiro.Top = VB6.TwipsToPixelsY(940)
                                lbbueiro7.Visible = True
                                txtbueiro7.Visible = True
                                lbbueiro8.Visible = False
                                txtbueiro8.Visible = False
                                lblD1_H1_bueiro.Text = "D"
                            ' Identical to condition 2 of material 1: six rows and no coefficient
                            ' controls. The list is cleared but not refilled.
                            Case Is = 2
                                FraBueiro4.Enabled = False
                                lbltipo1.Enabled = False
                                Me.cbocs_TabCoefCe.Items.Clear()
                                Me.cbocs_TabCoefCe.Enabled = False
                                Me.txtCoef_entrada.Enabled = False
                                Me.txtCoef_saida.Enabled = False
                                Me.LabeCe.Enabled = False
                                Me.txtCoef_entrada.Text = ""
                                Me.lblCs.Enabled = False
                                Me.txtCoef_saida.Text = ""
                                Me.cmdbueiro_Coef_entrada.Enabled = False
                                Me.cmdbueiro_Coef_saida.Enabled = False
                                lbbueiro1.Top = VB6.TwipsToPixelsY(810)
                                lbbueiro2.Top = VB6.TwipsToPixelsY(1170)
                                lbbueiro3.Top = VB6.TwipsToPixelsY(1530)
                                lbbueiro4.Top = VB6.TwipsToPixelsY(1890)
                                lbbueiro5.Top = VB6.TwipsToPixelsY(2250)
                                lbbueiro6.Top = VB6.TwipsToPixelsY(2610)
                                txtbueiro1.Top = VB6.TwipsToPixelsY(780)
                                txtbueiro2.Top = VB6.TwipsToPixelsY(1140)
                                txtbueiro3.Top = VB6.TwipsToPixelsY(1500)
                                txtbueiro4.Top = VB6.TwipsToPixelsY(1860)
                                txtbueiro5.Top = VB6.TwipsToPixelsY(2220)
                                txtbueiro6.Top = VB6.TwipsToPixelsY(2580)
                                cmdManning_bueiro.Top = VB6.TwipsToPixelsY(1140)
                                lbbueiro7.Visible = False
                                txtbueiro7.Visible = False
                                lbbueiro8.Visible = False
                                txtbueiro8.Visible = False
                                lblD1_H1_bueiro.Text = "D"
                        End Select
                End Select
            ' These types ignore opcao_material and never fill cbocs_TabCoefCe, which is cleared
            ' and disabled under both conditions.
            Case Is = 4, 5, 6
                Select Case opcao_condição
                    Case Is = 1
                        ' Condition 1 enables the frame but not lbltipo1 or the list. Instead both
                        ' coefficient buttons are enabled, and this is the only case that turns
                        ' cmdbueiro_Coef_entrada on.
                        FraBueiro4.Enabled = True
                        lbltipo1.Enabled = False
                        Me.cbocs_TabCoefCe.Items.Clear()
                        Me.cbocs_TabCoefCe.Enabled = False
                        Me.txtCoef_entrada.Enabled = True
                        Me.txtCoef_saida.Enabled = True
                        Me.LabeCe.Enabled = True
                        Me.txtCoef_entrada.Text = ""
                        Me.lblCs.Enabled = True
                        Me.txtCoef_saida.Text = ""
                        Me.cmdbueiro_Coef_entrada.Enabled = True
                        Me.cmdbueiro_Coef_saida.Enabled = True
                        ' Eight rows run from 450 to 2970 twips with the same 360-twip step. This
                        ' is the only layout that also positions row 8.
                        lbbueiro1.Top = VB6.TwipsToPixelsY(450)
                        lbbueiro2.Top = VB6.TwipsToPixelsY(810)
                        lbbueiro3.Top = VB6.TwipsToPixelsY(1170)
                        lbbueiro4.Top = VB6.TwipsToPixelsY(1530)
                        lbbueiro5.Top = VB6.TwipsToPixelsY(1890)
                        lbbueiro6.Top = VB6.TwipsToPixelsY(2250)
                        lbbueiro7.Top = VB6.TwipsToPixelsY(2610)
                        ' Row 8's label and box are placed here and made visible below. Other
                        ' layouts leave them where this branch put them.
                        lbbueiro8.Top = VB6.TwipsToPixelsY(2970)
                        txtbueiro1.Top = VB6.TwipsToPixelsY(420)
                        txtbueiro2.Top = VB6.TwipsToPixelsY(780)
                        txtbueiro3.Top = VB6.TwipsToPixelsY(1140)
                        txtbueiro4.Top = VB6.TwipsToPixelsY(1500)
                        txtbueiro5.Top = VB6.TwipsToPixelsY(1860)
                        txtbueiro6.Top = VB6.TwipsToPixelsY(2220)
                        txtbueiro7.Top = VB6.TwipsToPixelsY(2580)
                        txtbueiro8.Top = VB6.TwipsToPixelsY(2940)
                        ' At 770 the button sits 10 twips above txtbueiro2 (780), the same small
                        ' offset used to keep it level with row 2 in the other layouts.
                        cmdManning_bueiro.Top = VB6.TwipsToPixelsY(770)
                        lbbueiro7.Visible = True
                        txtbueiro7.Visible = True
                        lbbueiro8.Visible = True
                        txtbueiro8.Visible = True
                        ' Types 4 to 6 caption the rows H instead of D.
                        lblD1_H1_bueiro.Text = "H"
                    ' Condition 2 for these types keeps seven rows at the same positions as the
                    ' seven-row layout of types 1 to 3, rather than dropping to six.
                    Case Is = 2
                        FraBueiro4.Enabled = False
                        lbltipo1.Enabled = False
                        Me.cbocs_TabCoefCe.Items.Clear()
                        Me.cbocs_TabCoefCe.Enabled = False
                        Me.txtCoef_entrada.Enabled = False
                        ' Unlike the other condition 2 branches, txtCoef_saida is left enabled
                        ' here while its label lblCs and both buttons are disabled. Its text is
                        ' still cleared below.
                        Me.txtCoef_saida.Enabled = True
                        Me.LabeCe.Enabled = False
                        Me.txtCoef_entrada.Text = ""
                        Me.lblCs.Enabled = False
                        Me.txtCoef_saida.Text = ""
                        Me.cmdbueiro_Coef_entrada.Enabled = False
                        Me.cmdbueiro_Coef_saida.Enabled = False
                        lbbueiro1.Top = VB6.TwipsToPixelsY(630)
                        lbbueiro2.Top = VB6.TwipsToPixelsY(990)
                        lbbueiro3.Top = VB6.TwipsToPixelsY(1350)
                        lbbueiro4.Top = VB6.TwipsToPixelsY(1710)
                        lbbueiro5.Top = VB6.TwipsToPixelsY(2070)
                        lbbueiro6.Top = VB6.TwipsToPixelsY(2430)
                        lbbueiro7.Top = VB6.TwipsToPixelsY(2790)
                        txtbueiro1.Top = VB6.TwipsToPixelsY(600)
                        txtbueiro2.Top = VB6.TwipsToPixelsY(960)
                        txtbueiro3.Top = VB6.TwipsToPixelsY(1320)
                        txtbueiro4.Top = VB6.TwipsToPixelsY(1680)
                        txtbueiro5.Top = VB6.TwipsToPixelsY(2040)
                        txtbueiro6.Top = VB6.TwipsToPixelsY(2400)
                        txtbueiro7.Top = VB6.TwipsToPixelsY(2760)
                        ' As in the other seven-row layouts, the button goes to 940, level with
                        ' txtbueiro2 at 960.
                        cmdManning_bueiro.Top = VB6.TwipsToPixelsY(940)
                        lbbueiro7.Visible = True
                        txtbueiro7.Visible = True
                        lbbueiro8.Visible = False
                        ' Hiding row 8 here removes the eighth field that condition 1 of these
                        ' types shows, when the user switches conditions.
                        txtbueiro8.Visible = False
                        lblD1_H1_bueiro.Text = "H"
                End Select


        End Select
    End Sub
End Class
