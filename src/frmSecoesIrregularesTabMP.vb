' Lets the user pick a tabulated roughness value for an irregular section and copy it into
' frmSecoesIrregularesUniforme.txtVariavel04. The steps run in order. Choosing the artificial or
' natural option fills the combo with descriptions. Choosing a description writes three candidate
' values into lblsr_TM_11, lblsr_TM_22 and lblsr_TM_33 and re-enables the three column options.
' Checking a column option enables Inserir, which copies the matching label text into the other
' form and closes. Option Strict Off is what lets Double literals go straight into Text properties
' and lets eventSender.Checked be read late-bound.
Option Strict Off
Option Explicit On
Friend Class frmSecoesIrregularesTabMP
	Inherits System.Windows.Forms.Form
	
    ''' <summary>
    ''' Set to 1, 2 or 3 by the column option handlers to record which of the three columns was
    ''' chosen.
    ''' </summary>
    Dim Y As Short
    
    ''' <summary>
    ''' Switching the list type resets the whole chain: columns are disabled and unchecked, labels
    ''' are blanked and Inserir is disabled, so a value from the other list can't be inserted.
    ''' </summary>
    Private Sub optsr_TM_artificial_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optsr_TM_artificial.CheckedChanged
        If eventSender.Checked Then
            optsr_TM_1.Enabled = False
            optsr_TM_2.Enabled = False
            optsr_TM_3.Enabled = False
            frasr_TM_2.Text = " Revestimento "
            cbosr_TM_1.Enabled = True
            cmdsr_TM_Inserir.Enabled = False
            ' The combo is rebuilt each time. Item order here must match the SelectedIndex cases
            ' of the True branch in cbosr_TM_1_SelectedIndexChanged.
            cbosr_TM_1.Items.Clear()
            lblsr_TM_11.Text = ""
            lblsr_TM_22.Text = ""
            lblsr_TM_33.Text = ""
            optsr_TM_1.Checked = False
            optsr_TM_2.Checked = False
            optsr_TM_3.Checked = False
            With cbosr_TM_1
                .Items.Add("Concreto pré-moldado")
                .Items.Add("Concreto com acabamento")
                .Items.Add("Concreto sem acabamento")
                .Items.Add("Concreto projetado")
                .Items.Add("Gabiões")
                .Items.Add("Espécies vegetais")
                .Items.Add("Rocha sem revestimento")
            End With
        End If
    End Sub

    ''' <summary>
    ''' Mirrors the artificial handler but loads the natural channel descriptions and retitles the
    ''' frame.
    ''' </summary>
    Private Sub optsr_TM_natural_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optsr_TM_natural.CheckedChanged
        If eventSender.Checked Then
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
            ' These nine items map to cases 0 to 8 of the False branch in
            ' cbosr_TM_1_SelectedIndexChanged, so reordering them changes which values appear.
            With cbosr_TM_1
                .Items.Add("Canais estreitos em planície - Limpos")
                .Items.Add("Canais estreitos em planície - Com obstáculos")
                .Items.Add("Canais estreitos em trechos íngrimes - Limpos")
                .Items.Add("Canais estreitos em trechos íngrimes - Com obstáculos")
                .Items.Add("Canais de grande porte - Seções regulares")
                .Items.Add("Canais de grande porte - Seções irregulares")
                .Items.Add("Planícies de inundação - Pastagens")
                .Items.Add("Planícies de inundação - Culturas")
                .Items.Add("Planícies de inundação - Vegetação densa")
            End With
        End If
    End Sub

    ''' <summary>
    ''' Each new selection clears the column choice and disables Inserir, so the user must pick a
    ''' column again after changing the description.
    ''' </summary>
    Private Sub cbosr_TM_1_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cbosr_TM_1.SelectedIndexChanged
        Dim value As Boolean = True
        optsr_TM_1.Enabled = True
        optsr_TM_2.Enabled = True
        optsr_TM_3.Enabled = True
        optsr_TM_1.Checked = False
        optsr_TM_2.Checked = False
        optsr_TM_3.Checked = False
        cmdsr_TM_Inserir.Enabled = False
        ' value is always True, so this Select chooses the natural table (False) or the artificial
        ' table (True).
        Select Case optsr_TM_artificial.Checked
            Case False
                Select Case cbosr_TM_1.SelectedIndex
                    Case 0
                        ' Assigning a Double to Text converts it with the current culture, so the
                        ' label may show a comma decimal separator, and that text is what Inserir
                        ' copies.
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
                        ' These two descriptions have no middle value. The label shows " - " and
                        ' column 2 is disabled, so that dash can't be inserted.
                        lblsr_TM_11.Text = 0.025
                        lblsr_TM_22.Text = " - "
                        lblsr_TM_33.Text = 0.06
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
            ' Example: artificial with index 2 ("Concreto sem acabamento") shows 0.014, 0.017 and
            ' 0.02; checking column 3 then inserts the text of 0.02.
            Case value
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
                    Case 10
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
                    ' Index 6 is the seventh artificial item, "Rocha sem revestimento".
                    Case 6
                        lblsr_TM_11.Text = 0.025
                        lblsr_TM_22.Text = 0.035
                        lblsr_TM_33.Text = 0.04
                End Select
        End Select
    End Sub
    ''' <summary>
    ''' Only the transition to checked acts. The uncheck event of the previously checked option is
    ''' ignored.
    ''' </summary>
    Private Sub optsr_TM_1_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optsr_TM_1.CheckedChanged
        If eventSender.Checked Then
            Y = 1
            cmdsr_TM_Inserir.Enabled = True
        End If
    End Sub

    Private Sub optsr_TM_2_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optsr_TM_2.CheckedChanged
        If eventSender.Checked Then
            Y = 2
            cmdsr_TM_Inserir.Enabled = True
        End If
    End Sub

    Private Sub optsr_TM_3_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optsr_TM_3.CheckedChanged
        If eventSender.Checked Then
            Y = 3
            cmdsr_TM_Inserir.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' Closes without writing anything to the other form.
    ''' </summary>
    Private Sub cmdsr_TM_cancelar_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdsr_TM_cancelar.Click
        Me.Close()
    End Sub

    Private Sub frmSecoesIrregularesTabM_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' Select Case True takes the first checked column and copies that label's text as shown,
    ''' including its culture formatting. Inserir is enabled only after a column is checked, so one
    ''' branch normally matches.
    ''' </summary>
    Private Sub cmdsr_TM_Inserir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdsr_TM_Inserir.Click
        Select Case True
            Case optsr_TM_1.Checked
                ' Writes through the default instance of frmSecoesIrregularesUniforme, so the
                ' value lands on the instance the project treats as that form.
                frmSecoesIrregularesUniforme.txtVariavel04.Text = lblsr_TM_11.Text
            Case optsr_TM_2.Checked
                frmSecoesIrregularesUniforme.txtVariavel04.Text = lblsr_TM_22.Text
            Case optsr_TM_3.Checked
                frmSecoesIrregularesUniforme.txtVariavel04.Text = lblsr_TM_33.Text
        End Select
        Me.Close()
    End Sub

End Class
