' Rebuilds the culvert input panel of frmBueiros for the current opcao_tipo, opcao_material and
' opcao_condição. It relabels, repositions, shows or hides the numbered label/textbox pairs and
' enables or disables the entrance/exit coefficient controls. Types 1–3 get a single "Diâmetro
' (m)" dimension row, while types 4–6 get width and height rows. Before relabelling, it reads
' which layout is currently on screen from lbbueiro5's caption. It then carries the
' embankment-height and downstream-depth entries across to the textboxes that hold them in the new
' layout, so switching options does not lose those values.
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6.Support

Partial Friend Class frmBueiros
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every branch follows the same order: capture the values to keep, set captions, set
    ''' coefficient-control state, move rows, set visibility, then write the captured values back.
    ''' The write-back must come last because the rows it targets only take their meaning once the
    ''' captions are set. If opcao_material or opcao_condição match no Case, the panel is left
    ''' unchanged apart from the initial focus call.
    ''' </summary>
    Sub Apresentacao33()
        ' Carries the embankment-height ("Altura do aterro") entry from its old textbox to its new
        ' one.
        Dim auxCS As String
        ' Carries the downstream-depth ("Profundidade jusante") entry. It is only read and written
        ' in the condition-1 branches, since condition 2 has no visible row for it.
        Dim auxHue As String

        ' Focus ends on txtbueiro5 in every matched branch, because each one calls
        ' txtbueiro5.Focus() afterwards.
        txtbueiro1.Focus()
        ' Types 1, 2 and 3 share the single-diameter layout. Types 4, 5 and 6 share the
        ' width-plus-height layout, which has one extra dimension row.
        Select Case opcao_tipo
            Case 1, 2, 3
                ' For types 1–3, material 1 and material 2 ("tabela") give the same rows. Only
                ' material 2 also drives the entrance/exit coefficient controls in condition 1.
                Select Case opcao_material
                    Case 1
                        ' Condition 1 adds a seventh row for downstream depth. Condition 2 drops
                        ' it and lays out six rows.
                        Select Case opcao_condição
                            Case 1

                                ' The caption of lbbueiro5 tells which layout is currently shown.
                                ' In the diameter layout, embankment height is in txtbueiro6 and
                                ' downstream depth in txtbueiro7. In the width/height layout, both
                                ' sit one row lower, in txtbueiro7 and txtbueiro8.
                                If lbbueiro5.Text = "Diâmetro (m)" Then
                                    auxCS = txtbueiro6.Text
                                    auxHue = txtbueiro7.Text
                                    txtbueiro5.Focus()
                                Else
                                    ' The previous layout was width/height, so the values are read
                                    ' one row lower than in the diameter layout.
                                    auxCS = txtbueiro7.Text
                                    auxHue = txtbueiro8.Text
                                    txtbueiro5.Focus()
                                    ' The box held a width, which is not a valid diameter, so it
                                    ' is blanked. Coming from the diameter layout, the existing
                                    ' diameter is kept.
                                    txtbueiro5.Text = ""
                                End If
                                ' Material 1, condition 1 never touches FraBueiro4 or the
                                ' coefficient controls. Whatever state an earlier call left them
                                ' in stays as it was.
                                lbbueiro1.Text = "Vazão afluente (m³/s)"
                                lbbueiro2.Text = "Coeficiente de Manning"
                                lbbueiro3.Text = "Declividade (m/m)"
                                lbbueiro4.Text = "Comprimento do bueiro (m)"
                                lbbueiro5.Text = "Diâmetro (m)"
                                lbbueiro6.Text = "Altura do aterro (Relação ao emboque) (m)"
                                lbbueiro7.Text = "Profundidade jusante (m)"
                                ' Rows are spaced 360 twips apart, and each label sits 30 twips
                                ' below its textbox so the text lines up. TwipsToPixelsY converts
                                ' using the screen's vertical DPI; at 96 DPI that is 15 twips per
                                ' pixel, so 630 twips becomes 42 px.
                                lbbueiro1.Top = CInt(VB6.TwipsToPixelsY(630))
                                lbbueiro2.Top = CInt(VB6.TwipsToPixelsY(990))
                                lbbueiro3.Top = CInt(VB6.TwipsToPixelsY(1350))
                                lbbueiro4.Top = CInt(VB6.TwipsToPixelsY(1710))
                                lbbueiro5.Top = CInt(VB6.TwipsToPixelsY(2070))
                                lbbueiro6.Top = CInt(VB6.TwipsToPixelsY(2430))
                                lbbueiro7.Top = CInt(VB6.TwipsToPixelsY(2790))
                                ' With seven rows the textboxes run from 600 to 2760 twips. Their
                                ' midpoint, (600+2760)/2 = 1680, is the same as for the six-row
                                ' (780–2580) and eight-row (420–2940) layouts, so the block stays
                                ' centred as rows are added or removed.
                                txtbueiro1.Top = CInt(VB6.TwipsToPixelsY(600))
                                txtbueiro2.Top = CInt(VB6.TwipsToPixelsY(960))
                                txtbueiro3.Top = CInt(VB6.TwipsToPixelsY(1320))
                                txtbueiro4.Top = CInt(VB6.TwipsToPixelsY(1680))
                                txtbueiro5.Top = CInt(VB6.TwipsToPixelsY(2040))
                                txtbueiro6.Top = CInt(VB6.TwipsToPixelsY(2400))
                                txtbueiro7.Top = CInt(VB6.TwipsToPixelsY(2760))
                                ' The Manning button moves with the Manning-coefficient row,
                                ' placed just above txtbueiro2 (940 vs 960 twips).
                                cmdManning_bueiro.Top = CInt(VB6.TwipsToPixelsY(940))
                                ' The eighth row is hidden because only the width/height layouts
                                ' need it.
                                lbbueiro7.Visible = True
                                txtbueiro7.Visible = True
                                lbbueiro8.Visible = False
                                txtbueiro8.Visible = False
                                ' The write-back runs after the captions are set, so the
                                ' embankment-height and downstream-depth values land in the rows
                                ' now labelled for them.
                                txtbueiro6.Text = auxCS
                                txtbueiro7.Text = auxHue
                                ' Set to "D" in all diameter layouts and to "H" in all
                                ' width/height layouts.
                                lblD1_H1_bueiro.Text = "D"
                            ' Condition 2 uses six rows, ending with embankment height. Downstream
                            ' depth has no row in this layout.
                            Case 2
                                ' Only the embankment-height value is carried over here. The
                                ' downstream-depth entry is not captured, so it is not restored.
                                If lbbueiro5.Text = "Diâmetro (m)" Then
                                    auxCS = txtbueiro6.Text
                                    txtbueiro5.Focus()
                                Else
                                    auxCS = txtbueiro7.Text
                                    txtbueiro5.Focus()
                                    txtbueiro5.Text = ""
                                End If
                                lbbueiro1.Text = "Vazão afluente (m³/s)"
                                lbbueiro2.Text = "Coeficiente de Manning"
                                lbbueiro3.Text = "Declividade (m/m)"
                                lbbueiro4.Text = "Comprimento do bueiro (m)"
                                lbbueiro5.Text = "Diâmetro (m)"
                                lbbueiro6.Text = "Altura do aterro (Relação ao emboque) (m)"
                                ' Condition 2 disables the whole coefficient group and blanks both
                                ' coefficient boxes, whatever the material.
                                FraBueiro4.Enabled = False
                                lbltipo1.Enabled = False
                                ' The combo is emptied rather than just disabled, so no option
                                ' chosen under an earlier condition stays selected.
                                cbocs_TabCoefCe.Items.Clear()
                                cbocs_TabCoefCe.Enabled = False
                                txtCoef_entrada.Enabled = False
                                txtCoef_saida.Enabled = False
                                LabeCe.Enabled = False
                                txtCoef_entrada.Text = ""
                                lblCs.Enabled = False
                                txtCoef_saida.Text = ""
                                cmdbueiro_Coef_entrada.Enabled = False
                                cmdbueiro_Coef_saida.Enabled = False
                                ' Six-row layout: every row is shifted down 180 twips (half a row)
                                ' compared with the seven-row positions, which keeps the block
                                ' centred.
                                lbbueiro1.Top = CInt(VB6.TwipsToPixelsY(810))
                                lbbueiro2.Top = CInt(VB6.TwipsToPixelsY(1170))
                                lbbueiro3.Top = CInt(VB6.TwipsToPixelsY(1530))
                                lbbueiro4.Top = CInt(VB6.TwipsToPixelsY(1890))
                                lbbueiro5.Top = CInt(VB6.TwipsToPixelsY(2250))
                                lbbueiro6.Top = CInt(VB6.TwipsToPixelsY(2610))
                                ' Textboxes again sit 30 twips above their labels and 360 twips
                                ' apart, from 780 to 2580.
                                txtbueiro1.Top = CInt(VB6.TwipsToPixelsY(780))
                                txtbueiro2.Top = CInt(VB6.TwipsToPixelsY(1140))
                                txtbueiro3.Top = CInt(VB6.TwipsToPixelsY(1500))
                                txtbueiro4.Top = CInt(VB6.TwipsToPixelsY(1860))
                                txtbueiro5.Top = CInt(VB6.TwipsToPixelsY(2220))
                                txtbueiro6.Top = CInt(VB6.TwipsToPixelsY(2580))
                                ' In this layout the Manning button lines up exactly with
                                ' txtbueiro2 at 1140 twips, not 20 twips above it as in the
                                ' seven-row layouts.
                                cmdManning_bueiro.Top = CInt(VB6.TwipsToPixelsY(1140))
                                ' Both the seventh and eighth rows are hidden. Their textboxes
                                ' keep whatever text they had, but nothing here writes to them.
                                lbbueiro7.Visible = False
                                txtbueiro7.Visible = False
                                lbbueiro8.Visible = False
                                txtbueiro8.Visible = False
                                ' Embankment height is now the sixth row, so it is restored into
                                ' txtbueiro6.
                                txtbueiro6.Text = auxCS
                                lblD1_H1_bueiro.Text = "D"
                        End Select

                    ' The "tabela" material enables the coefficient group and fills the
                    ' entrance-type list in condition 1. Condition 2 matches material 1.
                    Case 2 'tabela
                        Select Case opcao_condição
                            Case 1
                                ' Same layout detection and value capture as material 1. Coming
                                ' from width/height, the box is blanked because a width is not a
                                ' diameter.
                                If lbbueiro5.Text = "Diâmetro (m)" Then
                                    auxCS = txtbueiro6.Text
                                    auxHue = txtbueiro7.Text
                                    txtbueiro5.Focus()
                                Else
                                    auxCS = txtbueiro7.Text
                                    auxHue = txtbueiro8.Text
                                    txtbueiro5.Focus()
                                    txtbueiro5.Text = ""
                                End If
                                lbbueiro1.Text = "Vazão afluente (m³/s)"
                                lbbueiro2.Text = "Coeficiente de Manning"
                                lbbueiro3.Text = "Declividade (m/m)"
                                lbbueiro4.Text = "Comprimento do bueiro (m)"
                                lbbueiro5.Text = "Diâmetro (m)"
                                lbbueiro6.Text = "Altura do aterro (Relação ao emboque) (m)"
                                lbbueiro7.Text = "Profundidade jusante (m)"
                                ' Unlike material 1, condition 1, this branch sets the coefficient
                                ' controls explicitly. As a result, the panel ends up in the same
                                ' state no matter which option was shown before.
                                FraBueiro4.Enabled = True
                                lbltipo1.Enabled = True
                                ' Clearing before the Adds below keeps the list at exactly five
                                ' entries when this method runs more than once.
                                cbocs_TabCoefCe.Items.Clear()
                                cbocs_TabCoefCe.Enabled = True
                                txtCoef_entrada.Enabled = True
                                txtCoef_saida.Enabled = True
                                LabeCe.Enabled = True
                                txtCoef_entrada.Text = ""
                                lblCs.Enabled = True
                                txtCoef_saida.Text = ""
                                ' The entrance-coefficient button stays disabled while the exit
                                ' one is enabled, so here the only entrance input is the combo and
                                ' its textbox.
                                cmdbueiro_Coef_entrada.Enabled = False
                                cmdbueiro_Coef_saida.Enabled = True
                                ' The five entrance configurations offered for the tabulated
                                ' material. They are added in a fixed order, so any code that
                                ' reads the selected index depends on this order.
                                With cbocs_TabCoefCe
                                    .Items.Add("Saliente, sem muro e alas")
                                    .Items.Add("Saliente, com muro e alas")
                                    .Items.Add("Tubo biselado")
                                    .Items.Add("Seção terminal conformada com aterro")
                                    .Items.Add("Muro de testa,sem alas")
                                End With

                                ' Same seven-row positions as material 1, condition 1, centred on
                                ' 1680 twips.
                                lbbueiro1.Top = CInt(VB6.TwipsToPixelsY(630))
                                lbbueiro2.Top = CInt(VB6.TwipsToPixelsY(990))
                                lbbueiro3.Top = CInt(VB6.TwipsToPixelsY(1350))
                                lbbueiro4.Top = CInt(VB6.TwipsToPixelsY(1710))
                                lbbueiro5.Top = CInt(VB6.TwipsToPixelsY(2070))
                                lbbueiro6.Top = CInt(VB6.TwipsToPixelsY(2430))
                                lbbueiro7.Top = CInt(VB6.TwipsToPixelsY(2790))
                                txtbueiro1.Top = CInt(VB6.TwipsToPixelsY(600))
                                txtbueiro2.Top = CInt(VB6.TwipsToPixelsY(960))
                                txtbueiro3.Top = CInt(VB6.TwipsToPixelsY(1320))
                                txtbueiro4.Top = CInt(VB6.TwipsToPixelsY(1680))
                                txtbueiro5.Top = CInt(VB6.TwipsToPixelsY(2040))
                                txtbueiro6.Top = CInt(VB6.TwipsToPixelsY(2400))
                                txtbueiro7.Top = CInt(VB6.TwipsToPixelsY(2760))
                                cmdManning_bueiro.Top = CInt(VB6.TwipsToPixelsY(940))
                                lbbueiro7.Visible = True
                                txtbueiro7.Visible = True
                                lbbueiro8.Visible = False
                                txtbueiro8.Visible = False
                                ' Restored after the captions change, so the embankment height
                                ' goes into the sixth row and the downstream depth into the
                                ' seventh.
                                txtbueiro6.Text = auxCS
                                txtbueiro7.Text = auxHue
                                lblD1_H1_bueiro.Text = "D"
                            ' Identical to material 1, condition 2: six rows, coefficient group
                            ' disabled and both coefficient boxes blanked.
                            Case 2
                                If lbbueiro5.Text = "Diâmetro (m)" Then
                                    auxCS = txtbueiro6.Text
                                    txtbueiro5.Focus()
                                Else
                                    auxCS = txtbueiro7.Text
                                    txtbueiro5.Focus()
                                    txtbueiro5.Text = ""
                                End If
                                lbbueiro1.Text = "Vazão afluente (m³/s)"
                                lbbueiro2.Text = "Coeficiente de Manning"
                                lbbueiro3.Text = "Declividade (m/m)"
                                lbbueiro4.Text = "Comprimento do bueiro (m)"
                                lbbueiro5.Text = "Diâmetro (m)"
                                lbbueiro6.Text = "Altura do aterro (Relação ao emboque) (m)"
                                ' The combo list filled in condition 1 is cleared here, so
                                ' switching back to condition 1 repopulates it from scratch.
                                FraBueiro4.Enabled = False
                                lbltipo1.Enabled = False
                                cbocs_TabCoefCe.Items.Clear()
                                cbocs_TabCoefCe.Enabled = False
                                txtCoef_entrada.Enabled = False
                                txtCoef_saida.Enabled = False
                                LabeCe.Enabled = False
                                txtCoef_entrada.Text = ""
                                lblCs.Enabled = False
                                txtCoef_saida.Text = ""
                                cmdbueiro_Coef_entrada.Enabled = False
                                cmdbueiro_Coef_saida.Enabled = False
                                ' Six-row positions, half a row lower than the seven-row layout.
                                lbbueiro1.Top = CInt(VB6.TwipsToPixelsY(810))
                                lbbueiro2.Top = CInt(VB6.TwipsToPixelsY(1170))
                                lbbueiro3.Top = CInt(VB6.TwipsToPixelsY(1530))
                                lbbueiro4.Top = CInt(VB6.TwipsToPixelsY(1890))
                                lbbueiro5.Top = CInt(VB6.TwipsToPixelsY(2250))
                                lbbueiro6.Top = CInt(VB6.TwipsToPixelsY(2610))
                                txtbueiro1.Top = CInt(VB6.TwipsToPixelsY(780))
                                txtbueiro2.Top = CInt(VB6.TwipsToPixelsY(1140))
                                txtbueiro3.Top = CInt(VB6.TwipsToPixelsY(1500))
                                txtbueiro4.Top = CInt(VB6.TwipsToPixelsY(1860))
                                txtbueiro5.Top = CInt(VB6.TwipsToPixelsY(2220))
                                txtbueiro6.Top = CInt(VB6.TwipsToPixelsY(2580))
                                cmdManning_bueiro.Top = CInt(VB6.TwipsToPixelsY(1140))
                                lbbueiro7.Visible = False
                                txtbueiro7.Visible = False
                                lbbueiro8.Visible = False
                                txtbueiro8.Visible = False
                                ' Only embankment height survives the switch, and it goes into the
                                ' sixth row.
                                txtbueiro6.Text = auxCS
                                lblD1_H1_bueiro.Text = "D"
                        End Select
                End Select

            ' Types 4–6 are not split by material, so every material gets the same width/height
            ' layout for a given condition.
            Case 4, 5, 6
                Select Case opcao_condição
                    Case 1
                        ' Coming from the diameter layout, both txtbueiro5 and txtbueiro6 are
                        ' blanked. txtbueiro6 held the embankment height and is about to become
                        ' the culvert height. The values were already copied into the two captured
                        ' strings above.
                        If lbbueiro5.Text = "Diâmetro (m)" Then
                            auxCS = txtbueiro6.Text
                            auxHue = txtbueiro7.Text
                            ' Blanking happens before the captions change, so the old diameter
                            ' cannot be taken as a width.
                            txtbueiro5.Text = ""
                            txtbueiro6.Text = ""
                            txtbueiro5.Focus()
                        Else
                            ' Coming from another width/height layout, width and height stay in
                            ' txtbueiro5 and txtbueiro6. Only the two lower rows are captured, and
                            ' they go back to the same boxes.
                            auxCS = txtbueiro7.Text
                            auxHue = txtbueiro8.Text
                            txtbueiro5.Focus()
                        End If
                        lbbueiro1.Text = "Vazão afluente (m³/s)"
                        lbbueiro2.Text = "Coeficiente de Manning"
                        lbbueiro3.Text = "Declividade (m/m)"
                        lbbueiro4.Text = "Comprimento do bueiro (m)"
                        ' Width and height take rows 5 and 6, which pushes embankment height to
                        ' row 7 and downstream depth to row 8.
                        lbbueiro5.Text = "Largura do bueiro (m)"
                        lbbueiro6.Text = "Altura do bueiro (m)"
                        lbbueiro7.Text = "Altura do aterro (Relação ao emboque) (m)"
                        lbbueiro8.Text = "Profundidade jusante (m)"
                        ' The entrance and exit coefficient boxes and both buttons are enabled,
                        ' but the entrance-type combo and its label stay disabled and empty. The
                        ' coefficient texts are not cleared here, so earlier entries stay.
                        FraBueiro4.Enabled = True
                        lbltipo1.Enabled = False
                        cbocs_TabCoefCe.Items.Clear()
                        cbocs_TabCoefCe.Enabled = False
                        txtCoef_entrada.Enabled = True
                        txtCoef_saida.Enabled = True
                        LabeCe.Enabled = True
                        lblCs.Enabled = True
                        cmdbueiro_Coef_entrada.Enabled = True
                        cmdbueiro_Coef_saida.Enabled = True
                        ' Eight-row layout: every row moves up 180 twips from the seven-row
                        ' positions, spanning 420–2940 twips for the textboxes.
                        lbbueiro1.Top = CInt(VB6.TwipsToPixelsY(450))
                        lbbueiro2.Top = CInt(VB6.TwipsToPixelsY(810))
                        lbbueiro3.Top = CInt(VB6.TwipsToPixelsY(1170))
                        lbbueiro4.Top = CInt(VB6.TwipsToPixelsY(1530))
                        lbbueiro5.Top = CInt(VB6.TwipsToPixelsY(1890))
                        lbbueiro6.Top = CInt(VB6.TwipsToPixelsY(2250))
                        lbbueiro7.Top = CInt(VB6.TwipsToPixelsY(2610))
                        lbbueiro8.Top = CInt(VB6.TwipsToPixelsY(2970))
                        ' Label/textbox offset is again 30 twips. Each textbox is 360 twips below
                        ' the previous one.
                        txtbueiro1.Top = CInt(VB6.TwipsToPixelsY(420))
                        txtbueiro2.Top = CInt(VB6.TwipsToPixelsY(780))
                        txtbueiro3.Top = CInt(VB6.TwipsToPixelsY(1140))
                        txtbueiro4.Top = CInt(VB6.TwipsToPixelsY(1500))
                        txtbueiro5.Top = CInt(VB6.TwipsToPixelsY(1860))
                        txtbueiro6.Top = CInt(VB6.TwipsToPixelsY(2220))
                        txtbueiro7.Top = CInt(VB6.TwipsToPixelsY(2580))
                        txtbueiro8.Top = CInt(VB6.TwipsToPixelsY(2940))
                        ' The Manning button sits 10 twips above txtbueiro2 (770 vs 780) in this
                        ' layout.
                        cmdManning_bueiro.Top = CInt(VB6.TwipsToPixelsY(770))
                        lbbueiro7.Visible = True
                        txtbueiro7.Visible = True
                        ' This is the only branch that shows the eighth row.
                        lbbueiro8.Visible = True
                        txtbueiro8.Visible = True
                        ' Embankment height goes into row 7 and downstream depth into row 8,
                        ' matching the captions set above.
                        txtbueiro7.Text = auxCS
                        txtbueiro8.Text = auxHue
                        ' "H" marks the width/height layouts. Every diameter branch sets "D".
                        lblD1_H1_bueiro.Text = "H"
                    ' Condition 2 for the rectangular types has seven rows: the two dimensions
                    ' plus embankment height, with no downstream-depth row.
                    Case 2
                        ' Coming from the diameter layout, the diameter and the old sixth-row
                        ' value are blanked before the captions change, as in condition 1.
                        If lbbueiro5.Text = "Diâmetro (m)" Then
                            auxCS = txtbueiro6.Text
                            txtbueiro5.Text = ""
                            txtbueiro6.Text = ""
                            txtbueiro5.Focus()
                        Else
                            auxCS = txtbueiro7.Text
                            txtbueiro5.Focus()
                        End If
                        ' lbbueiro8's caption is still set here, but the row is hidden further
                        ' down.
                        lbbueiro1.Text = "Vazão afluente (m³/s)"
                        lbbueiro2.Text = "Coeficiente de Manning"
                        lbbueiro3.Text = "Declividade (m/m)"
                        lbbueiro4.Text = "Comprimento do bueiro (m)"
                        lbbueiro5.Text = "Largura do bueiro (m)"
                        lbbueiro6.Text = "Altura do bueiro (m)"
                        lbbueiro7.Text = "Altura do aterro (Relação ao emboque) (m)"
                        lbbueiro8.Text = "Profundidade jusante (m)"
                        ' As in the other condition-2 branches, the coefficient group, combo and
                        ' buttons are disabled and both coefficient texts are blanked.
                        FraBueiro4.Enabled = False
                        lbltipo1.Enabled = False
                        cbocs_TabCoefCe.Items.Clear()
                        cbocs_TabCoefCe.Enabled = False
                        txtCoef_entrada.Enabled = False
                        txtCoef_saida.Enabled = True
                        LabeCe.Enabled = False
                        txtCoef_entrada.Text = ""
                        lblCs.Enabled = False
                        txtCoef_saida.Text = ""
                        cmdbueiro_Coef_entrada.Enabled = False
                        cmdbueiro_Coef_saida.Enabled = False
                        ' Seven rows are used, so the positions match the diameter condition-1
                        ' layout, centred on 1680 twips.
                        lbbueiro1.Top = CInt(VB6.TwipsToPixelsY(630))
                        lbbueiro2.Top = CInt(VB6.TwipsToPixelsY(990))
                        lbbueiro3.Top = CInt(VB6.TwipsToPixelsY(1350))
                        lbbueiro4.Top = CInt(VB6.TwipsToPixelsY(1710))
                        lbbueiro5.Top = CInt(VB6.TwipsToPixelsY(2070))
                        lbbueiro6.Top = CInt(VB6.TwipsToPixelsY(2430))
                        lbbueiro7.Top = CInt(VB6.TwipsToPixelsY(2790))
                        txtbueiro1.Top = CInt(VB6.TwipsToPixelsY(600))
                        txtbueiro2.Top = CInt(VB6.TwipsToPixelsY(960))
                        txtbueiro3.Top = CInt(VB6.TwipsToPixelsY(1320))
                        txtbueiro4.Top = CInt(VB6.TwipsToPixelsY(1680))
                        txtbueiro5.Top = CInt(VB6.TwipsToPixelsY(2040))
                        txtbueiro6.Top = CInt(VB6.TwipsToPixelsY(2400))
                        txtbueiro7.Top = CInt(VB6.TwipsToPixelsY(2760))
                        cmdManning_bueiro.Top = CInt(VB6.TwipsToPixelsY(940))
                        ' Row 7 holds embankment height here. Row 8 stays hidden.
                        lbbueiro7.Visible = True
                        txtbueiro7.Visible = True
                        lbbueiro8.Visible = False
                        txtbueiro8.Visible = False
                        ' Only the embankment-height value carries over, and it goes into row 7.
                        txtbueiro7.Text = auxCS
                        ' Marks the width/height layout, the same as condition 1 of types 4–6.
                        lblD1_H1_bueiro.Text = "H"
                End Select
        End Select

    End Sub

End Class
