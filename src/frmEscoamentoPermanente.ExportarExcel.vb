' Exports the results shown on the steady-flow form to a new Excel workbook, writing one
' label/value pair per row on the first sheet, after the user confirms. The row layout depends on
' optcs_FUniversal: unchecked gives three input rows and six result rows, and checked gives four
' input rows and eight result rows, which pushes every later row down. The head-loss (Hf) block at
' the end uses the same offset. The timer handler fills a progress bar and enables cmdOk, which
' then moves the tab control to its second page.
Option Strict Off
Option Explicit On

Imports Microsoft.Office.Interop

Partial Friend Class frmEscoamentoPermanente
    Inherits System.Windows.Forms.Form

#Region "Exportar resultados de cálculos para Excel"
    ''' <summary>
    ''' Builds the report in a visible Excel instance and leaves it open for the user. It only
    ''' writes text and merges cells; it neither saves nor closes the workbook.
    ''' </summary>
    Private Sub exportarExcel()

        ' Answering No skips every Excel call, so no Excel instance is started.
        Dim resposta As DialogResult = MessageBox.Show("Deseja exportar o relatório para uma planilha do Excel?", "Aviso!", MessageBoxButtons.YesNo, MessageBoxIcon.Information)
        If resposta = Windows.Forms.DialogResult.Yes Then

            ' Option Strict Off allows the late-bound Cells assignments and the implicit cast of
            ' Sheets(1) to Worksheet below.
            Dim oExcel As New Excel.Application
            oExcel.Visible = True 'mostra a planilha para o usuário

            'add nova pasta de trabalho(workbook)
            Dim oBook As Excel.Workbook = oExcel.Workbooks.Add 'nova pasta de trabalho

            'Seleciona a primeira planilha da pasta de trabalho
            Dim oSheet As Excel.Worksheet = oBook.Sheets(1)

            'Adiciona o título do cálculo
            oSheet.Cells(1, 1) = "     MiviLor - Sistema para Cálculos de Componentes Hidráulicos"
            oSheet.Cells(2, 1) = "                                              Escoamentos Permanentes                                              "

            'Mescla as células da linha 3
            oSheet.Range(oSheet.Cells(3, 1), oSheet.Cells(3, 7)).Merge()

            'Insere o título 'Dados de Entrada' e 'Resultados'

            oSheet.Cells(4, 1) = "                                                       Dados de Entrada                                                    "

            ' Used as True in the comparisons with optcs_FUniversal.Checked further down.
            Dim i As Boolean = True 'Qualquer valor diferente de zero é verdadeiro

            ' Unchecked layout: inputs in rows 5 to 7, a blank merged row 8, and the "Resultados"
            ' heading in row 9.
            If optcs_FUniversal.Checked = False Then

                'Das variáveis de entrada
                oSheet.Cells(5, 1) = lblcs_variável1.Text
                ' Each pair puts the caption across merged columns 1 to 6 and the value alone in
                ' column 7, matching the merged seven-column title rows.
                oSheet.Range(oSheet.Cells(5, 1), oSheet.Cells(5, 6)).Merge() 'Mescla as células anteriores
                oSheet.Cells(5, 7) = txtcs_variável1.Text

                oSheet.Cells(6, 1) = lblcs_variável2.Text
                oSheet.Range(oSheet.Cells(6, 1), oSheet.Cells(6, 6)).Merge() 'Mescla as células anteriores
                oSheet.Cells(6, 7) = txtcs_variável2.Text

                oSheet.Cells(7, 1) = lblcs_variável3.Text
                oSheet.Range(oSheet.Cells(7, 1), oSheet.Cells(7, 6)).Merge() 'Mescla as células anteriores
                oSheet.Cells(7, 7) = txtcs_variável3.Text

                ' Blank separator row spanning the full seven-column width.
                oSheet.Range(oSheet.Cells(8, 1), oSheet.Cells(8, 7)).Merge() 'Mescla as células anteriores

                'Da celula "RESULTADOS"
                oSheet.Cells(9, 1) = "                                                             Resultados                                                       "
            Else

                ' Inside the Else branch Checked is True, so this comparison with i passes
                ' whenever it is reached.
                If optcs_FUniversal.Checked = i Then

                    'Das variáveis de entrada
                    oSheet.Cells(5, 1) = lblcs_variável1.Text
                    oSheet.Range(oSheet.Cells(5, 1), oSheet.Cells(5, 6)).Merge() 'Mescla as células anteriores
                    oSheet.Cells(5, 7) = txtcs_variável1.Text

                    oSheet.Cells(6, 1) = lblcs_variável2.Text
                    oSheet.Range(oSheet.Cells(6, 1), oSheet.Cells(6, 6)).Merge() 'Mescla as células anteriores
                    oSheet.Cells(6, 7) = txtcs_variável2.Text

                    oSheet.Cells(7, 1) = lblcs_variável3.Text
                    oSheet.Range(oSheet.Cells(7, 1), oSheet.Cells(7, 6)).Merge() 'Mescla as células anteriores
                    oSheet.Cells(7, 7) = txtcs_variável3.Text

                    ' The fourth input exists only in this layout, so the separator moves to row 9
                    ' and the heading to row 10.
                    oSheet.Cells(8, 1) = lblcs_variável4.Text
                    oSheet.Range(oSheet.Cells(8, 1), oSheet.Cells(8, 6)).Merge() 'Mescla as células anteriores
                    oSheet.Cells(8, 7) = txtcs_variável4.Text

                    oSheet.Range(oSheet.Cells(9, 1), oSheet.Cells(9, 7)).Merge() 'Mescla as células anteriores

                    'Da celula "RESULTADOS"
                    oSheet.Cells(10, 1) = "                                                             Resultados                                                       "
                End If
            End If

            ' Results start one row after the heading: row 10 when unchecked, row 11 when checked.
            If optcs_FUniversal.Checked = False Then
                'Grava os resultados na planilha
                oSheet.Cells(10, 1) = lblcs_resultados1.Text
                ' In this first row the caption spans only columns 1 to 5 and the value is merged
                ' across columns 6 and 7, unlike every other row.
                oSheet.Range(oSheet.Cells(10, 1), oSheet.Cells(10, 5)).Merge() 'Mescla células
                oSheet.Cells(10, 6) = lblcs_resultados11.Text
                oSheet.Range(oSheet.Cells(10, 6), oSheet.Cells(10, 7)).Merge() 'Mescla células

                oSheet.Cells(11, 1) = lblcs_resultados2.Text
                oSheet.Range(oSheet.Cells(11, 1), oSheet.Cells(11, 6)).Merge() 'Mescla células
                oSheet.Cells(11, 7) = lblcs_resultados22.Text

                oSheet.Cells(12, 1) = lblcs_resultados3.Text
                oSheet.Range(oSheet.Cells(12, 1), oSheet.Cells(12, 6)).Merge() 'Mescla células
                oSheet.Cells(12, 7) = lblcs_resultados33.Text

                oSheet.Cells(13, 1) = lblcs_resultados4.Text
                oSheet.Range(oSheet.Cells(13, 1), oSheet.Cells(13, 6)).Merge() 'Mescla células
                oSheet.Cells(13, 7) = lblcs_resultados44.Text

                ' resultados5 and resultados8 are not written in this layout, so rows 10 to 15
                ' hold pairs 1, 2, 3, 4, 6 and 7.
                oSheet.Cells(14, 1) = lblcs_resultados6.Text
                oSheet.Range(oSheet.Cells(14, 1), oSheet.Cells(14, 6)).Merge() 'Mescla células
                oSheet.Cells(14, 7) = lblcs_resultados66.Text

                oSheet.Cells(15, 1) = lblcs_resultados7.Text
                oSheet.Range(oSheet.Cells(15, 1), oSheet.Cells(15, 6)).Merge() 'Mescla células
                oSheet.Cells(15, 7) = lblcs_resultados77.Text
            Else
                If optcs_FUniversal.Checked = i Then
                    'Grava os resultados na planilha
                    oSheet.Cells(11, 1) = lblcs_resultados1.Text
                    oSheet.Range(oSheet.Cells(11, 1), oSheet.Cells(11, 6)).Merge() 'Mescla células
                    oSheet.Cells(11, 7) = lblcs_resultados11.Text

                    oSheet.Cells(12, 1) = lblcs_resultados2.Text
                    oSheet.Range(oSheet.Cells(12, 1), oSheet.Cells(12, 6)).Merge() 'Mescla células
                    oSheet.Cells(12, 7) = lblcs_resultados22.Text

                    oSheet.Cells(13, 1) = lblcs_resultados3.Text
                    oSheet.Range(oSheet.Cells(13, 1), oSheet.Cells(13, 6)).Merge() 'Mescla células
                    oSheet.Cells(13, 7) = lblcs_resultados33.Text

                    oSheet.Cells(14, 1) = lblcs_resultados4.Text
                    oSheet.Range(oSheet.Cells(14, 1), oSheet.Cells(14, 6)).Merge() 'Mescla células
                    oSheet.Cells(14, 7) = lblcs_resultados44.Text

                    ' In this layout pairs 5 and 8 are included, giving eight result rows (11 to
                    ' 18).
                    oSheet.Cells(15, 1) = lblcs_resultados5.Text
                    oSheet.Range(oSheet.Cells(15, 1), oSheet.Cells(15, 6)).Merge() 'Mescla células
                    oSheet.Cells(15, 7) = lblcs_resultados55.Text

                    oSheet.Cells(16, 1) = lblcs_resultados6.Text
                    oSheet.Range(oSheet.Cells(16, 1), oSheet.Cells(16, 6)).Merge() 'Mescla células
                    oSheet.Cells(16, 7) = lblcs_resultados66.Text

                    oSheet.Cells(17, 1) = lblcs_resultados7.Text
                    oSheet.Range(oSheet.Cells(17, 1), oSheet.Cells(17, 6)).Merge() 'Mescla células
                    oSheet.Cells(17, 7) = lblcs_resultados77.Text

                    oSheet.Cells(18, 1) = lblcs_resultados8.Text
                    oSheet.Range(oSheet.Cells(18, 1), oSheet.Cells(18, 6)).Merge() 'Mescla células
                    oSheet.Cells(18, 7) = lblcs_resultados88.Text
                End If
            End If

            ' The Hf block is written only when lblcs_Hf3 has text. If it is empty the sheet ends
            ' at the last result row.
            If lblcs_Hf3.Text <> "" AndAlso IsNothing(lblcs_Hf3.Text) = False Then
                If optcs_FUniversal.Checked = False Then
                    ' Starts right after the last unchecked result row (15). For example, six
                    ' results from row 10 end at 15, so Hf goes in 16 and the loss value in 17.
                    oSheet.Cells(16, 1) = lblcs_Hf1.Text
                    oSheet.Range(oSheet.Cells(16, 1), oSheet.Cells(16, 6)).Merge() 'Mescla células
                    oSheet.Cells(16, 7) = txtcs_Hf.Text

                    oSheet.Cells(17, 1) = "Perda de Carga"
                    oSheet.Range(oSheet.Cells(17, 1), oSheet.Cells(17, 6)).Merge() 'Mescla células
                    oSheet.Cells(17, 7) = lblcs_Hf3.Text

                    ' Two blank full-width rows close the report below the head-loss lines.
                    oSheet.Range(oSheet.Cells(18, 1), oSheet.Cells(18, 7)).Merge() 'Mescla células
                    oSheet.Range(oSheet.Cells(19, 1), oSheet.Cells(19, 7)).Merge() 'Mescla células
                Else
                    If optcs_FUniversal.Checked = i Then
                        ' Eight results starting at row 11 end at row 18, so the Hf pair moves to
                        ' row 19 and the loss value to row 20. This is three rows lower than in
                        ' the unchecked layout.
                        oSheet.Cells(19, 1) = lblcs_Hf1.Text
                        oSheet.Range(oSheet.Cells(19, 1), oSheet.Cells(19, 6)).Merge() 'Mescla células
                        oSheet.Cells(19, 7) = txtcs_Hf.Text

                        oSheet.Cells(20, 1) = "Perda de Carga"
                        oSheet.Range(oSheet.Cells(20, 1), oSheet.Cells(20, 6)).Merge() 'Mescla células
                        oSheet.Cells(20, 7) = lblcs_Hf3.Text

                        oSheet.Range(oSheet.Cells(21, 1), oSheet.Cells(21, 7)).Merge() 'Mescla células
                        oSheet.Range(oSheet.Cells(22, 1), oSheet.Cells(22, 7)).Merge() 'Mescla células
                    End If
                End If
            End If

            'Libera objetos da memória
            oSheet = Nothing
            oBook = Nothing
            ' Only the local references are cleared. Excel stays running and visible with the
            ' unsaved workbook for the user to handle.
            oExcel = Nothing

        Else
            Exit Sub

        End If

    End Sub
#End Region

    ''' <summary>
    ''' Index 1 is the second tab page. This handler is only reachable once Timer1_Tick has enabled
    ''' cmdOk.
    ''' </summary>
    Private Sub cmdOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOk.Click
        SSTabcs.SelectedIndex = 1
    End Sub

    ''' <summary>
    ''' Advances the progress bar on every tick until it reaches Maximum, then stops the timer and
    ''' unlocks cmdOk.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Maximum minus the starting Value must be a multiple of 5 for the equality test below to
        ' match. For example, 0 to 100 takes 20 ticks. Otherwise the assignment would go past
        ' Maximum, which ProgressBar rejects with ArgumentOutOfRangeException.
        ProgressBar1.Value += 5
        If ProgressBar1.Value = ProgressBar1.Maximum Then
            Timer1.Enabled = False
            cmdOk.Enabled = True
        End If
    End Sub

End Class
