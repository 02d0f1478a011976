' Lets the user pick a channel lining or channel type from a table and copy one of its three
' tabulated values into an input box on the active calculation form. Choosing the artificial or
' natural option fills the combo box with that category's rows and clears the three value labels.
' Picking a row writes the row's values into lblsr_TM_11, lblsr_TM_22 and lblsr_TM_33 and enables
' the three column options. Checking a column option stores 1, 2 or 3 in Y and enables the insert
' button, whose handler uses Esc_Livres.Form and options on the calculation forms to pick the
' target text box. The steps must run in that order: category, row, column, insert.
Option Strict Off
Option Explicit On
''' <summary>
''' Reads and writes controls on frmcn_sr, frmGVariado and frmMaxEf directly, and keeps its own
''' state only in Y and in the label texts.
''' </summary>
Friend Class frmSecoesRegularesTabM
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Column chosen by the user: 1, 2 or 3 selects lblsr_TM_11, lblsr_TM_22 or lblsr_TM_33 when
    ''' inserting, and 0 means no column is chosen yet.
    ''' </summary>
    Dim Y As Short
    ''' <summary>
    ''' Fills the combo box with the eleven artificial linings; their order must match indices 0 to
    ''' 10 in the artificial branch of cbosr_TM_1_SelectedIndexChanged.
    ''' </summary>
    Private Sub optsr_TM_artificial_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optsr_TM_artificial.CheckedChanged
        ' eventSender is typed Object, so .Checked is resolved by late binding, which Option
        ' Strict Off permits; the handler also runs when the option is unchecked, and then does
        ' nothing.
        Dim Cancelar As Boolean = eventSender.Checked
        If Cancelar Then
            ' Column options and the insert button stay disabled until a row is picked, so no
            ' value from the previous category can be inserted.
            optsr_TM_1.Enabled = False
            optsr_TM_2.Enabled = False
            optsr_TM_3.Enabled = False
            frasr_TM_2.Text = " Revestimento "
            cbosr_TM_1.Enabled = True
            cmdsr_TM_Inserir.Enabled = False
            ' Clearing before adding keeps a category switch from appending rows onto the other
            ' category's list.
            cbosr_TM_1.Items.Clear()
            lblsr_TM_11.Text = ""
            lblsr_TM_22.Text = ""
            lblsr_TM_33.Text = ""
            optsr_TM_1.Checked = False
            optsr_TM_2.Checked = False
            optsr_TM_3.Checked = False
            With cbosr_TM_1
                .Items.Add(("Concreto pré-moldado"))
                .Items.Add(("Concreto com acabamento"))
                .Items.Add(("Concreto sem acabamento"))
                .Items.Add(("Concreto projetado"))
                .Items.Add(("Gabiões"))
                .Items.Add(("Espécies vegetais"))
                .Items.Add(("Aço"))
                .Items.Add(("Ferro Fundido"))
                .Items.Add(("Aço corrugado"))
                .Items.Add(("Solo sem revestimento"))
                .Items.Add(("Rocha sem revestimento"))
            End With
        End If
    End Sub
    ''' <summary>
    ''' Same reset as the artificial handler, but it loads the nine natural channel types, which
    ''' match indices 0 to 8 in the Case False branch.
    ''' </summary>
    Private Sub optsr_TM_natural_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optsr_TM_natural.CheckedChanged
        Dim Cancelar As Boolean = eventSender.Checked
        If Cancelar Then
            optsr_TM_1.Enabled = False
            optsr_TM_2.Enabled = False
            optsr_TM_3.Enabled = False
            frasr_TM_2.Text = "Tipo - Características"
            cbosr_TM_1.Enabled = True
            cmdsr_TM_Inserir.Enabled = False
            cbosr_TM_1.Items.Clear()
            lblsr_TM_11.Text = ""
            lblsr_TM_22.Text = ""
            lblsr_TM_33.Text = ""
            optsr_TM_1.Checked = False
            optsr_TM_2.Checked = False
            optsr_TM_3.Checked = False
            With cbosr_TM_1
                .Items.Add(("Canais estreitos em planície - Limpos"))
                .Items.Add(("Canais estreitos em planície - Com obstáculos"))
                .Items.Add(("Canais estreitos em trechos íngrimes - Limpos"))
                .Items.Add(("Canais estreitos em trechos íngrimes - Com obstáculos"))
                .Items.Add(("Canais de grande porte - Seções regulares"))
                .Items.Add(("Canais de grande porte - Seções irregulares"))
                .Items.Add(("Planícies de inundação - Pastagens"))
                .Items.Add(("Planícies de inundação - Culturas"))
                .Items.Add(("Planícies de inundação - Vegetação densa"))
            End With
        End If
    End Sub
    ''' <summary>
    ''' Writes the three values of the selected row into the labels, with the table chosen by the
    ''' category option and the row by SelectedIndex.
    ''' </summary>
    Private Sub cbosr_TM_1_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cbosr_TM_1.SelectedIndexChanged
        Dim Habilitar As Boolean = True
        optsr_TM_1.Enabled = True
        optsr_TM_2.Enabled = True
        optsr_TM_3.Enabled = True
        optsr_TM_1.Checked = False
        optsr_TM_2.Checked = False
        optsr_TM_3.Checked = False
        ' Resetting Y and unchecking all options discards a column picked for the previous row;
        ' the insert button comes back only when a column option is checked again.
        Y = 0
        cmdsr_TM_Inserir.Enabled = False
        ' Select Case on a Boolean: Case False takes the natural table, and Case Habilitar, which
        ' is True, takes the artificial one.
        Select Case optsr_TM_artificial.Checked
            Case False
                ' An index with no matching case, such as -1 when nothing is selected, leaves the
                ' labels unchanged.
                Select Case cbosr_TM_1.SelectedIndex
                    Case 0
                        ' Numeric literals are converted to text because Option Strict is off,
                        ' using the current culture's decimal separator, and the insert handler
                        ' copies that text unchanged.
                        lblsr_TM_11.Text = 0.025
                        lblsr_TM_22.Text = 0.033
                        lblsr_TM_33.Text = 0.045
                    Case 1
                        lblsr_TM_11.Text = 0.05
                        lblsr_TM_22.Text = 0.07
                        lblsr_TM_33.Text = 0.08
                    Case 2
                        lblsr_TM_11.Text = 0.03
                        lblsr_TM_22.Text = 0.04
                        lblsr_TM_33.Text = 0.05
                    Case 3
                        lblsr_TM_11.Text = 0.04
                        lblsr_TM_22.Text = 0.05
                        lblsr_TM_33.Text = 0.07
                    Case 4
                        lblsr_TM_11.Text = 0.025
                        ' This row has no middle value, so the label shows " - ".
                        lblsr_TM_22.Text = " - "
                        lblsr_TM_33.Text = 0.06
                        ' Disabling the middle option means Y can never become 2 for this row, so
                        ' " - " is never inserted.
                        optsr_TM_2.Enabled = False
                    Case 5
                        lblsr_TM_11.Text = 0.035
                        lblsr_TM_22.Text = " - "
                        lblsr_TM_33.Text = 0.1
                        optsr_TM_2.Enabled = False
                    Case 6
                        lblsr_TM_11.Text = 0.025
                        lblsr_TM_22.Text = 0.03
                        lblsr_TM_33.Text = 0.035
                    Case 7
                        lblsr_TM_11.Text = 0.02
                        lblsr_TM_22.Text = 0.04
                        lblsr_TM_33.Text = 0.05
                    Case 8
                        lblsr_TM_11.Text = 0.045
                        lblsr_TM_22.Text = 0.07
                        lblsr_TM_33.Text = 0.16
                End Select
            ' Matches when optsr_TM_artificial is checked; in every row of this table the values
            ' rise from the first label to the third.
            Case Habilitar
                Select Case cbosr_TM_1.SelectedIndex
                    Case 0
                        lblsr_TM_11.Text = 0.011
                        lblsr_TM_22.Text = 0.013
                        lblsr_TM_33.Text = 0.015
                    Case 1
                        lblsr_TM_11.Text = 0.013
                        lblsr_TM_22.Text = 0.015
                        lblsr_TM_33.Text = 0.018
                    Case 2
                        lblsr_TM_11.Text = 0.014
                        lblsr_TM_22.Text = 0.017
                        lblsr_TM_33.Text = 0.02
                    Case 3
                        lblsr_TM_11.Text = 0.018
                        lblsr_TM_22.Text = 0.02
                        lblsr_TM_33.Text = 0.022
                    Case 4
                        lblsr_TM_11.Text = 0.022
                        lblsr_TM_22.Text = 0.03
                        lblsr_TM_33.Text = 0.035
                    Case 5
                        lblsr_TM_11.Text = 0.025
                        lblsr_TM_22.Text = 0.035
                        lblsr_TM_33.Text = 0.07
                    Case 6
                        lblsr_TM_11.Text = 0.01
                        lblsr_TM_22.Text = 0.012
                        lblsr_TM_33.Text = 0.014
                    Case 7
                        lblsr_TM_11.Text = 0.011
                        lblsr_TM_22.Text = 0.014
                        lblsr_TM_33.Text = 0.016
                    Case 8
                        lblsr_TM_11.Text = 0.019
                        lblsr_TM_22.Text = 0.022
                        lblsr_TM_33.Text = 0.028
                    Case 9
                        lblsr_TM_11.Text = 0.016
                        lblsr_TM_22.Text = 0.023
                        lblsr_TM_33.Text = 0.028
                    Case 10
                        lblsr_TM_11.Text = 0.025
                        lblsr_TM_22.Text = 0.035
                        lblsr_TM_33.Text = 0.04
                End Select
        End Select
    End Sub
    ''' <summary>
    ''' Records column 1 only when this option becomes checked, then allows insertion.
    ''' </summary>
    Private Sub optsr_TM_1_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optsr_TM_1.CheckedChanged
        Dim Cancelar As Boolean = eventSender.Checked
        If Cancelar Then
            Y = 1
            cmdsr_TM_Inserir.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' Same as the first column option, for column 2.
    ''' </summary>
    Private Sub optsr_TM_2_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optsr_TM_2.CheckedChanged
        Dim Cancelar As Boolean = eventSender.Checked
        If Cancelar Then
            Y = 2
            cmdsr_TM_Inserir.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' Same as the first column option, for column 3.
    ''' </summary>
    Private Sub optsr_TM_3_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optsr_TM_3.CheckedChanged
        Dim Cancelar As Boolean = eventSender.Checked
        If Cancelar Then
            Y = 3
            cmdsr_TM_Inserir.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' Closes without copying any value.
    ''' </summary>
    Private Sub cmdsr_TM_cancelar_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdsr_TM_cancelar.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Copies the label chosen by Y into one text box, picked from the active calculation form, the
    ''' section shape code Y1 and, for uniform flow, the option code Y2.
    ''' </summary>
    Private Sub cmdsr_TM_Inserir_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdsr_TM_Inserir.Click
        Dim Y1, Y2 As Short
        Dim Habilitar As Boolean = True
        ' Shape code Y1 is 1 for rectangular, 2 for trapezoidal, 3 for triangular and 4 for
        ' circular. All three calculation forms are tested, and the first shape found checked on
        ' any of them wins, in this order, except that a circular section on the uniform-flow form
        ' is taken from that form below. If none is checked, Y1 stays 0 and nothing is copied
        ' below.
        If frmcn_sr.optsr_retangular.Checked Or frmGVariado.optgv_retangular.Checked Or frmMaxEf.optme_retangular.Checked Then
            Y1 = 1
        ElseIf frmcn_sr.optsr_trapezoidal.Checked Or frmGVariado.optgv_trapezoidal.Checked Or frmMaxEf.optme_trapezoidal.Checked Then
            Y1 = 2
        ElseIf frmcn_sr.optsr_triangular.Checked Or frmGVariado.optgv_triangular.Checked Or frmMaxEf.optme_triangular.Checked Then
            Y1 = 3
        ElseIf frmcn_sr.optsr_circular.Checked Or frmGVariado.optgv_circular.Checked Or frmMaxEf.optme_circular.Checked Then
            Y1 = 4
        End If
        ' Y2 is set only for the uniform-flow form: 1 to 4 follow the order optsr_Profundidade,
        ' optsr_Vazao, optsr_CManning, optsr_declividade, and it stays 0 if none of them is
        ' checked.
        Select Case Esc_Livres.Form
            Case "Uniforme - Seções regulares"
                If frmcn_sr.optsr_circular.Checked Then Y1 = 4
                If frmcn_sr.optsr_Profundidade.Checked Then
                    Y2 = 1
                ElseIf frmcn_sr.optsr_Vazao.Checked Then
                    Y2 = 2
                ElseIf frmcn_sr.optsr_CManning.Checked Then
                    Y2 = 3
                ElseIf frmcn_sr.optsr_declividade.Checked Then
                    Y2 = 4
                End If
        End Select
        Select Case Esc_Livres.Form
            Case "Uniforme - Seções regulares"
                ' For example, with Y = 2, a trapezoidal section (Y1 = 2) and optsr_declividade
                ' checked (Y2 = 4), lblsr_TM_22 is copied into txtsr_variável3.
                Select Case Y
                    Case 1
                        Select Case Y1
                            Case 1, 2, 3
                                ' Y2 = 3 or 0 matches no case here, so nothing is copied for those
                                ' options.
                                Select Case Y2
                                    Case 1, 2
                                        frmcn_sr.txtsr_variável2.Text = lblsr_TM_11.Text
                                    Case 4
                                        frmcn_sr.txtsr_variável3.Text = lblsr_TM_11.Text
                                End Select
                            ' For a circular section, the target text box moves one place along:
                            ' variável3 instead of variável2, and variável4 instead of variável3.
                            Case 4
                                Select Case Y2
                                    Case 1, 2
                                        frmcn_sr.txtsr_variável3.Text = lblsr_TM_11.Text
                                    Case 4
                                        frmcn_sr.txtsr_variável4.Text = lblsr_TM_11.Text
                                End Select
                        End Select
                    Case 2
                        Select Case Y1
                            Case 1, 2, 3
                                Select Case Y2
                                    Case 1, 2
                                        frmcn_sr.txtsr_variável2.Text = lblsr_TM_22.Text
                                    Case 4
                                        frmcn_sr.txtsr_variável3.Text = lblsr_TM_22.Text
                                End Select
                            Case 4
                                Select Case Y2
                                    Case 1, 2
                                        frmcn_sr.txtsr_variável3.Text = lblsr_TM_22.Text
                                    Case 4
                                        frmcn_sr.txtsr_variável4.Text = lblsr_TM_22.Text
                                End Select
                        End Select
                    Case 3
                        Select Case Y1
                            Case 1, 2, 3
                                Select Case Y2
                                    Case 1, 2
                                        frmcn_sr.txtsr_variável2.Text = lblsr_TM_33.Text
                                    Case 4
                                        frmcn_sr.txtsr_variável3.Text = lblsr_TM_33.Text
                                End Select
                            Case 4
                                Select Case Y2
                                    Case 1, 2
                                        frmcn_sr.txtsr_variável3.Text = lblsr_TM_33.Text
                                    Case 4
                                        frmcn_sr.txtsr_variável4.Text = lblsr_TM_33.Text
                                End Select
                        End Select
                End Select
            ' On the maximum-efficiency form, every shape from 1 to 4 receives the value in
            ' txtme_variável2, and Y1 = 0 copies nothing.
            Case "Máxima Eficiência"
                Select Case Y
                    Case 1
                        Select Case Y1
                            Case 1, 2, 3, 4
                                frmMaxEf.txtme_variável2.Text = lblsr_TM_11.Text
                        End Select
                    Case 2
                        Select Case Y1
                            Case 1, 2, 3, 4
                                frmMaxEf.txtme_variável2.Text = lblsr_TM_22.Text
                        End Select
                    Case 3
                        Select Case Y1
                            Case 1, 2, 3, 4
                                frmMaxEf.txtme_variável2.Text = lblsr_TM_33.Text
                        End Select
                End Select
            ' The gradually varied form behaves the same way, using txtgv_variável2.
            Case "Gradualmente Variado"
                Select Case Y
                    Case 1
                        Select Case Y1
                            Case 1, 2, 3, 4
                                frmGVariado.txtgv_variável2.Text = lblsr_TM_11.Text
                        End Select
                    Case 2
                        Select Case Y1
                            Case 1, 2, 3, 4
                                frmGVariado.txtgv_variável2.Text = lblsr_TM_22.Text
                        End Select
                    Case 3
                        Select Case Y1
                            Case 1, 2, 3, 4
                                frmGVariado.txtgv_variável2.Text = lblsr_TM_33.Text
                        End Select
                End Select
        End Select
        ' The table form closes after the copy step, even when no case matched and nothing was
        ' copied.
        Me.Close()
        Select Case Esc_Livres.Form
            Case "Uniforme - Seções regulares"
            Case "Gradualmente Variado"
                Exit Sub
            Case "Máxima Eficiência"
        End Select
    End Sub
    Private Sub frmSecoesRegularesTabM_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
