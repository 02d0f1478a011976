''' <summary>
''' Lets the user pick a roughness value from fixed tables and copy it into
''' frmConfluencias.txtCoefRugosidade. Checking optsr_TM_natural or optsr_TM_artificial resets the
''' form, sets the frame caption and fills cboManning with that group's descriptions. Picking a
''' description fills lblsr_TM_11, lblsr_TM_22 and lblsr_TM_33 from the table chosen by the same
''' radio button, then enables the matching options. Checking one of the three options enables
''' cmdInserir, which copies that label's text to the other form and closes this one. The combo
''' lists and the label tables must stay index-aligned, since values are looked up only by
''' SelectedIndex.
''' </summary>
Public Class frmConfluenciasManning

    ''' <summary>
    ''' Starts with an empty, enabled combo and with the insert button and options disabled; the
    ''' combo gets items only when a natural or artificial radio button reports being checked, so
    ''' until then there is nothing to pick.
    ''' </summary>
    Private Sub frmConfluenciasManning_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        cboManning.Items.Clear()

        cboManning.Enabled = True
        cmdInserir.Enabled = False

        lblsr_TM_11.Text = ""
        lblsr_TM_22.Text = ""
        lblsr_TM_33.Text = ""
        optsr_TM_1.Checked = False
        optsr_TM_2.Checked = False
        optsr_TM_3.Checked = False

        optsr_TM_1.Enabled = False
        optsr_TM_2.Enabled = False
        optsr_TM_3.Enabled = False
    End Sub

    Private Sub cboManning_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboManning.SelectedIndexChanged
        ' i is only ever True, so the Case i branch below is taken exactly when the artificial
        ' option is checked, and Case False uses the natural table.
        Dim i As New Boolean
        i = True
        Select Case optsr_TM_artificial.Checked
            Case False
                With Me

                    ' SelectedIndex is zero-based, one less than the trailing numbers in the
                    ' Items.Add comments: index 0 here is the item marked '1 in the natural list.
                    ' Nine rows, 0 to 8, match the nine natural items; an index with no case, such
                    ' as -1 when nothing is selected, leaves the labels unchanged.
                    Select Case .cboManning.SelectedIndex
                        Case 0
                            ' Assigning a Double to Text converts it with the current culture, so
                            ' under a comma-decimal culture this label shows 0,025, and that exact
                            ' text is what cmdInserir later copies.
                            .lblsr_TM_11.Text = 0.025
                            .lblsr_TM_22.Text = 0.033
                            .lblsr_TM_33.Text = 0.045
                        Case 1
                            .lblsr_TM_11.Text = 0.05
                            .lblsr_TM_22.Text = 0.07
                            .lblsr_TM_33.Text = 0.08
                        Case 2
                            .lblsr_TM_11.Text = 0.03
                            .lblsr_TM_22.Text = 0.04
                            .lblsr_TM_33.Text = 0.05
                        Case 3
                            .lblsr_TM_11.Text = 0.04
                            .lblsr_TM_22.Text = 0.05
                            .lblsr_TM_33.Text = 0.07
                        Case 4
                            .lblsr_TM_11.Text = 0.025
                            ' Rows 4 and 5 have no middle value; the " - " text is the marker
                            ' tested after the Select to keep the middle option disabled.
                            .lblsr_TM_22.Text = " - "
                            .lblsr_TM_33.Text = 0.06
                            .optsr_TM_2.Enabled = False
                        Case 5
                            .lblsr_TM_11.Text = 0.035
                            .lblsr_TM_22.Text = " - "
                            .lblsr_TM_33.Text = 0.1
                            .optsr_TM_2.Enabled = False
                        Case 6
                            .lblsr_TM_11.Text = 0.025
                            .lblsr_TM_22.Text = 0.03
                            .lblsr_TM_33.Text = 0.035
                        Case 7
                            .lblsr_TM_11.Text = 0.02
                            .lblsr_TM_22.Text = 0.04
                            .lblsr_TM_33.Text = 0.05
                        Case 8
                            .lblsr_TM_11.Text = 0.045
                            .lblsr_TM_22.Text = 0.07
                            .lblsr_TM_33.Text = 0.16
                    End Select

                End With

            Case i
                With Me
                    ' Eleven rows, 0 to 10, match the eleven artificial items; in every row of
                    ' both tables the values rise from the first label to the third.
                    Select Case .cboManning.SelectedIndex
                        Case 0
                            .lblsr_TM_11.Text = 0.011
                            .lblsr_TM_22.Text = 0.013
                            .lblsr_TM_33.Text = 0.015
                        Case 1
                            .lblsr_TM_11.Text = 0.013
                            .lblsr_TM_22.Text = 0.015
                            .lblsr_TM_33.Text = 0.018
                        Case 2
                            .lblsr_TM_11.Text = 0.014
                            .lblsr_TM_22.Text = 0.017
                            .lblsr_TM_33.Text = 0.02
                        Case 3
                            .lblsr_TM_11.Text = 0.018
                            .lblsr_TM_22.Text = 0.02
                            .lblsr_TM_33.Text = 0.022
                        Case 4
                            .lblsr_TM_11.Text = 0.022
                            .lblsr_TM_22.Text = 0.03
                            .lblsr_TM_33.Text = 0.035
                        Case 5
                            .lblsr_TM_11.Text = 0.025
                            .lblsr_TM_22.Text = 0.035
                            .lblsr_TM_33.Text = 0.07
                        Case 6
                            .lblsr_TM_11.Text = 0.01
                            .lblsr_TM_22.Text = 0.012
                            .lblsr_TM_33.Text = 0.014
                        Case 7
                            .lblsr_TM_11.Text = 0.011
                            .lblsr_TM_22.Text = 0.014
                            .lblsr_TM_33.Text = 0.016
                        Case 8
                            .lblsr_TM_11.Text = 0.019
                            .lblsr_TM_22.Text = 0.022
                            .lblsr_TM_33.Text = 0.028
                        Case 9
                            .lblsr_TM_11.Text = 0.016
                            .lblsr_TM_22.Text = 0.023
                            .lblsr_TM_33.Text = 0.028
                        Case 10
                            .lblsr_TM_11.Text = 0.025
                            .lblsr_TM_22.Text = 0.035
                            .lblsr_TM_33.Text = 0.04
                    End Select
                End With
        End Select
        ' Runs for either table, so options 1 and 3 become selectable after any index change,
        ' whether or not a case matched.
        optsr_TM_1.Enabled = True
        ' Recomputed from the label text rather than relying on the earlier disable, so moving
        ' from natural row 4 back to row 0 re-enables the middle option.
        optsr_TM_2.Enabled = (lblsr_TM_22.Text <> " - ")
        ' Unchecking option 2 raises its CheckedChanged handler, which enables cmdInserir;
        ' disabling the button afterwards, in this order, keeps the " - " placeholder from being
        ' inserted.
        If Not optsr_TM_2.Enabled AndAlso optsr_TM_2.Checked Then
            optsr_TM_2.Checked = False
            cmdInserir.Enabled = False
        End If
        optsr_TM_3.Enabled = True
    End Sub

    ''' <summary>
    ''' Copies the text of the label behind whichever option is checked, testing 1, 2 and 3 in turn,
    ''' into the default instance of frmConfluencias; if none is checked nothing is written, but the
    ''' form still closes.
    ''' </summary>
    Private Sub cmdInserir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdInserir.Click
        If optsr_TM_1.Checked = True Then
            frmConfluencias.txtCoefRugosidade.Text = lblsr_TM_11.Text
        ElseIf optsr_TM_2.Checked = True Then
            frmConfluencias.txtCoefRugosidade.Text = lblsr_TM_22.Text
        ElseIf optsr_TM_3.Checked = True Then
            frmConfluencias.txtCoefRugosidade.Text = lblsr_TM_33.Text
        End If
        Me.Close()
    End Sub

    Private Sub optsr_TM_1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optsr_TM_1.CheckedChanged
        ' Each of the three option handlers fires on any change of Checked, unchecking included,
        ' and only ever enables the insert button.
        cmdInserir.Enabled = True
    End Sub

    Private Sub optsr_TM_2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optsr_TM_2.CheckedChanged
        cmdInserir.Enabled = True
    End Sub
    Private Sub optsr_TM_3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optsr_TM_3.CheckedChanged
        cmdInserir.Enabled = True
    End Sub

    Private Sub optsr_TM_artificial_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optsr_TM_artificial.CheckedChanged
        ' sender.checked is resolved late-bound; only the radio that becomes checked performs the
        ' reset, so the other radio's unchecking event does nothing.
        If sender.checked = True Then
            optsr_TM_1.Enabled = False
            optsr_TM_2.Enabled = False
            optsr_TM_3.Enabled = False
            fraManning_bueiro_1.Text = " Revestimento "
            cboManning.Enabled = True
            cmdInserir.Enabled = False
            ' Items are rebuilt from scratch on every switch so the combo holds the list whose
            ' indices match the Case i table in cboManning_SelectedIndexChanged.
            cboManning.Items.Clear()
            lblsr_TM_11.Text = ""
            lblsr_TM_22.Text = ""
            lblsr_TM_33.Text = ""
            optsr_TM_1.Checked = False
            optsr_TM_2.Checked = False
            optsr_TM_3.Checked = False
            With cboManning
                .Items.Add("Concreto pré-moldado") '1
                .Items.Add("Concreto com acabamento") '2
                .Items.Add("Concreto sem acabamento") '3
                .Items.Add("Concreto projetado") '4
                .Items.Add("Gabiões") '5
                .Items.Add("Espécies vegetais") '6
                .Items.Add("Aço") '7
                .Items.Add("Ferro Fundido") '8
                .Items.Add("Aço corrugado") '9
                .Items.Add("Solo sem revestimento") '10
                .Items.Add("Rocha sem revestimento") '11
            End With
        End If
    End Sub

    Private Sub optsr_TM_natural_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optsr_TM_natural.CheckedChanged
        ' Same reset as the artificial handler, with the nine natural descriptions whose order
        ' must match the Case False table.
        If sender.checked = True Then
            optsr_TM_1.Enabled = False
            optsr_TM_2.Enabled = False
            optsr_TM_3.Enabled = False
            fraManning_bueiro_1.Text = "Tipo - Características"
            cboManning.Enabled = True
            cmdInserir.Enabled = False
            cboManning.Items.Clear()
            lblsr_TM_11.Text = ""
            lblsr_TM_22.Text = ""
            lblsr_TM_33.Text = ""
            optsr_TM_1.Checked = False
            optsr_TM_2.Checked = False
            optsr_TM_3.Checked = False
            With cboManning
                .Items.Add("Canais estreitos em planície - Limpos") '1
                .Items.Add("Canais estreitos em planície - Com obstáculos") '2
                .Items.Add("Canais estreitos em trechos íngrimes - Limpos") '3
                .Items.Add("Canais estreitos em trechos íngrimes - Com obstáculos") '4
                .Items.Add("Canais de grande porte - Seções regulares") '5
                .Items.Add("Canais de grande porte - Seções irregulares") '6
                .Items.Add("Planícies de inundação - Pastagens") '7
                .Items.Add("Planícies de inundação - Culturas") '8
                .Items.Add("Planícies de inundação - Vegetação densa") '9
            End With
        End If
    End Sub
End Class
