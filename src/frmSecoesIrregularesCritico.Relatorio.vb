' Builds the output side of the critical-flow irregular-section form: a 27-row report grid and an
' optional Excel sheet, both filled from the computed fields and the result labels. It also
' filters input keys, guards tab changes and closes the form. Button7_Click_1 runs two workbook
' macros and reads the left and right limits back from the sheet, plus the flow when that option
' is selected. It then refreshes the chart, the report grid and the results tab in that order.
' Other tabs stay locked until the input box has text and btnOk is enabled, and nearly every
' keypress in the input disables btnOk again.
Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports System.Windows.Forms.DataVisualization.Charting
Imports Microsoft.Office.Interop
Imports Microsoft.VisualBasic.FileIO.FileSystem
Imports excel = Microsoft.Office.Interop.Excel
Imports Microsoft.VisualBasic
Imports System.ComponentModel.Design
Imports Microsoft.VisualBasic.Compatibility

Partial Public Class frmSecoesIrregularesCritico
    Inherits System.Windows.Forms.Form

    'Codigo para exportar Excel
    Private Sub exportarExcel()
        ' The export asks first; answering No leaves without starting Excel.
        Dim Resposta As DialogResult
        Resposta = MessageBox.Show("Deseja exportar o relatório para uma planilha do Excel?", "Aviso!", MessageBoxButtons.YesNo, MessageBoxIcon.Information)

        If Resposta = DialogResult.Yes Then
            ' Starts a new Excel instance and makes it visible, so the workbook stays open for the
            ' user after the method ends; nothing here saves or closes it.
            Dim xl As New excel.Application
            xl.Visible = True
            Dim xlw As excel.Workbook = xl.Workbooks.Add
            Dim xls As excel.Worksheet = xlw.Sheets(1)

            ' Layout used below: Cells(row, column) is one-based. Each caption sits in columns 1–6
            ' merged (A:F) and its value in column 7 (G). Rows 3, 6, 15 and 19 are merged blank
            ' rows between sections.
            xls.Cells(1, 1) = "     MiviLor - Sistema para Cálculos de Componentes Hidráulicos"
            xls.Cells(2, 1) = "         Escoamentos Livres - Seções Irregulares - Crítico    "

            xls.Range(xls.Cells(3, 1), xls.Cells(3, 7)).Merge()

            xls.Cells(4, 1) = "                                                    Dados de Entrada                                                       "

            xls.Cells(5, 1) = lblVariavel01.Text
            xls.Range(xls.Cells(5, 1), xls.Cells(5, 6)).Merge()
            xls.Cells(5, 7) = Label4.Text

            xls.Range(xls.Cells(6, 1), xls.Cells(6, 6)).Merge()

            xls.Cells(7, 1) = "                                                          Resultados                                                             "
            xls.Cells(8, 1) = "Àrea molhada (m²)"
            xls.Range(xls.Cells(8, 1), xls.Cells(8, 6)).Merge()
            ' The "F3" format writes text with three decimals, so an area of 2.5 becomes "2.500",
            ' with the decimal separator taken from the current culture.
            xls.Cells(8, 7) = Format(area, "F3")

            xls.Cells(9, 1) = "Perimetro molhado (m)"
            xls.Range(xls.Cells(9, 1), xls.Cells(9, 6)).Merge()
            xls.Cells(9, 7) = Format(perimetro, "F3")

            xls.Cells(10, 1) = "Raio hidráulico (Rh)"
            xls.Range(xls.Cells(10, 1), xls.Cells(10, 6)).Merge()
            xls.Cells(10, 7) = Format(raiohid, "F3")

            xls.Cells(11, 1) = "Profundidade hidráulica (yh)"
            xls.Range(xls.Cells(11, 1), xls.Cells(11, 6)).Merge()
            xls.Cells(11, 7) = Format(prof_hid, "F3")

            xls.Cells(12, 1) = "Número de Froude"
            xls.Range(xls.Cells(12, 1), xls.Cells(12, 6)).Merge()
            xls.Cells(12, 7) = Format(n_froude, "F3")

            xls.Cells(13, 1) = "Velocidade de Escoamento (m/s)"
            xls.Range(xls.Cells(13, 1), xls.Cells(13, 6)).Merge()
            xls.Cells(13, 7) = Format(velocidade, "F3")

            ' This row and the calculated-variable row copy whatever the form's labels currently
            ' show instead of formatting a field, so the sheet matches the screen.
            xls.Cells(14, 1) = Label13.Text
            xls.Range(xls.Cells(14, 1), xls.Cells(14, 6)).Merge()
            xls.Cells(14, 7) = Label3.Text

            xls.Range(xls.Cells(15, 1), xls.Cells(15, 6)).Merge()

            xls.Cells(16, 1) = "                                                          Limites Laterais                                                             "

            xls.Cells(17, 1) = "Limite Esquerdo"
            xls.Range(xls.Cells(17, 1), xls.Cells(17, 6)).Merge()
            ' The limits come from Label21 and Label22, which Button7_Click_1 fills from the
            ' spreadsheet; before that run they hold their earlier text.
            xls.Cells(17, 7) = Label21.Text

            xls.Cells(18, 1) = "Limite Direito"
            xls.Range(xls.Cells(18, 1), xls.Cells(18, 6)).Merge()
            xls.Cells(18, 7) = Label22.Text
            xls.Range(xls.Cells(19, 1), xls.Cells(19, 6)).Merge()

            xls.Cells(20, 1) = "                                                          Varíavel calculada                                                             "

            xls.Cells(21, 1) = Label10.Text
            xls.Range(xls.Cells(21, 1), xls.Cells(21, 6)).Merge()
            xls.Cells(21, 7) = Label6.Text

            ' Clearing the three variables only drops these references; Excel keeps running with
            ' the workbook visible.
            xls = Nothing
            xlw = Nothing
            xl = Nothing
        Else
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Applies one look to any grid passed in. The selection colors equal the normal ones, so
    ''' selected rows do not appear highlighted.
    ''' </summary>
    Sub configuraDataGrid(ByVal dataGrid As DataGridView)
        Dim estiloPadraoCelula As DataGridViewCellStyle = dataGrid.DefaultCellStyle
        estiloPadraoCelula.Font = New Font("Calibri", 11, FontStyle.Regular)
        estiloPadraoCelula.ForeColor = Color.Black
        estiloPadraoCelula.BackColor = Color.White
        estiloPadraoCelula.SelectionBackColor = Color.White
        estiloPadraoCelula.SelectionForeColor = Color.Black
        ' Setting the local to Nothing does not undo the changes, because the style object still
        ' belongs to the grid.
        estiloPadraoCelula = Nothing
        Dim estiloPadraoCabecalhoColuna As DataGridViewCellStyle
        estiloPadraoCabecalhoColuna = dataGrid.ColumnHeadersDefaultCellStyle
        estiloPadraoCabecalhoColuna.Font = New Font("Calibri", 12, FontStyle.Regular)
        estiloPadraoCabecalhoColuna = Nothing
    End Sub

    'RELATÓRIO
    Sub Relatório()
        ' Rebuilds the report grid on every call. Item(column, row) ordering is used throughout,
        ' so Item(0, 2) is the first column of the third row.
        configuraDataGrid(GridRelatorioDados)

        Dim obj As HMergedCell
        Dim row As Integer
        Dim i As Integer

        ' Clearing before adding 27 rows (0 to 26) keeps repeated recalculations from stacking
        ' copies of the report.
        GridRelatorioDados.Rows.Clear()

        For row = 0 To 26
            GridRelatorioDados.Rows.Add()
        Next

        For i = 0 To 1
            ' Both cells of the row are replaced with HMergedCell objects that share LeftColumn 0
            ' and RightColumn 1, so the row spans both columns; the grid needs at least two
            ' columns.
            GridRelatorioDados.Rows(0).Cells(i) = New HMergedCell
            obj = GridRelatorioDados.Rows(0).Cells(i)
            obj.LeftColumn = 0
            obj.RightColumn = 1
        Next
        GridRelatorioDados.Item(0, 0).Value = "Dados de Entrada"
        GridRelatorioDados.Item(0, 2).Value = lblVariavel01.Text
        GridRelatorioDados.Columns(0).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
        GridRelatorioDados.Item(1, 2).Value = Label4.Text
        GridRelatorioDados.Columns(1).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

        For i = 0 To 1
            GridRelatorioDados.Rows(3).Cells(i) = New HMergedCell
            obj = GridRelatorioDados.Rows(3).Cells(i)
            obj.LeftColumn = 0
            obj.RightColumn = 1
        Next
        GridRelatorioDados.Item(0, 3).Value = ""

        For i = 0 To 1
            GridRelatorioDados.Rows(5).Cells(i) = New HMergedCell
            obj = GridRelatorioDados.Rows(5).Cells(i)
            obj.LeftColumn = 0
            obj.RightColumn = 1
        Next
        GridRelatorioDados.Item(0, 5).Value = "Resultados"

        For i = 0 To 1
            GridRelatorioDados.Rows(6).Cells(i) = New HMergedCell
            obj = GridRelatorioDados.Rows(6).Cells(i)
            obj.LeftColumn = 0
            obj.RightColumn = 1
        Next
        ' Rows 7–13 pair each result caption in column 0 with its value label in column 1; the
        ' values are copied as displayed text, not recomputed.
        GridRelatorioDados.Item(0, 7).Value = Label12.Text
        GridRelatorioDados.Item(0, 8).Value = Label11.Text
        GridRelatorioDados.Item(0, 9).Value = Label30.Text
        GridRelatorioDados.Item(0, 10).Value = Label9.Text
        GridRelatorioDados.Item(0, 11).Value = Label18.Text
        GridRelatorioDados.Item(0, 12).Value = Label28.Text
        GridRelatorioDados.Item(0, 13).Value = Label13.Text
        GridRelatorioDados.Item(1, 7).Value = Label8.Text
        GridRelatorioDados.Item(1, 8).Value = Label7.Text
        GridRelatorioDados.Item(1, 9).Value = Label29.Text
        GridRelatorioDados.Item(1, 10).Value = Label19.Text
        GridRelatorioDados.Item(1, 11).Value = Label20.Text
        GridRelatorioDados.Item(1, 12).Value = Label27.Text
        GridRelatorioDados.Item(1, 13).Value = Label3.Text
        ' This overrides the MiddleLeft set on column 0 earlier, since both assign the same column
        ' default style and the last assignment wins for the whole column.
        GridRelatorioDados.Columns(0).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        GridRelatorioDados.Columns(1).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

        GridRelatorioDados.SelectionMode = DataGridViewSelectionMode.FullRowSelect

        For i = 0 To 1
            GridRelatorioDados.Rows(14).Cells(i) = New HMergedCell
            obj = GridRelatorioDados.Rows(14).Cells(i)
            obj.LeftColumn = 0
            obj.RightColumn = 1
        Next
        GridRelatorioDados.Item(0, 15).Value = ""

        For i = 0 To 1
            GridRelatorioDados.Rows(16).Cells(i) = New HMergedCell
            obj = GridRelatorioDados.Rows(16).Cells(i)
            obj.LeftColumn = 0
            obj.RightColumn = 1
        Next
        GridRelatorioDados.Item(0, 16).Value = "Limites Laterais"


        For i = 0 To 1
            GridRelatorioDados.Rows(17).Cells(i) = New HMergedCell
            obj = GridRelatorioDados.Rows(17).Cells(i)
            obj.LeftColumn = 0
            obj.RightColumn = 1
        Next
        GridRelatorioDados.Item(0, 18).Value = "Limite Esquerdo"
        GridRelatorioDados.Item(0, 19).Value = "Limite Direito"

        ' The limits are read directly from the ladoesq and ladodir fields, so this method must
        ' run after Button7_Click_1 assigns them, which is the order used there.
        GridRelatorioDados.Item(1, 18).Value = ladoesq
        GridRelatorioDados.Item(1, 19).Value = ladodir

        For i = 0 To 1
            GridRelatorioDados.Rows(20).Cells(i) = New HMergedCell
            obj = GridRelatorioDados.Rows(20).Cells(i)
            obj.LeftColumn = 0
            obj.RightColumn = 1
        Next
        GridRelatorioDados.Item(0, 21).Value = ""

        For i = 0 To 1
            GridRelatorioDados.Rows(22).Cells(i) = New HMergedCell
            obj = GridRelatorioDados.Rows(22).Cells(i)
            obj.LeftColumn = 0
            obj.RightColumn = 1
        Next
        GridRelatorioDados.Item(0, 22).Value = "Varíavel Calculada"

        GridRelatorioDados.Item(0, 24).Value = Label10.Text
        GridRelatorioDados.Item(1, 24).Value = Label6.Text
        GridRelatorioDados.Columns(0).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        GridRelatorioDados.Columns(1).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        GridRelatorioDados.SelectionMode = DataGridViewSelectionMode.FullRowSelect
    End Sub

    Private Sub txtVariavel01_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtVariavel01.KeyPress 'entrada de dados
        ' A typed period becomes a comma, so typing "1.5" enters "1,5".
        If eventArgs.KeyChar = Chr(46) Then eventArgs.KeyChar = Chr(44)
        ' A second comma is swallowed by replacing the key with Chr(0); InStr returns 0 only while
        ' the text has no comma yet.
        If eventArgs.KeyChar = Chr(44) And InStr(txtVariavel01.Text, ",") <> 0 Then
            eventArgs.KeyChar = Chr(0)
        Else
            ' Only digits 0–9 (codes 48–57), backspace (8) and the comma pass; any other key is
            ' cancelled the same way.
            If (eventArgs.KeyChar < Chr(48) Or eventArgs.KeyChar > Chr(57)) And eventArgs.KeyChar <> Chr(8) And eventArgs.KeyChar <> Chr(44) Then eventArgs.KeyChar = Chr(0)
            'qdo muda de entrada, ele automaticamente zera a barra de progresso e desabilita o ".btnOK".
            ProgressBarModulo.Value = 0
            ' Every keystroke that reaches this branch, even one just cancelled, resets the
            ' progress bar and disables btnOk. The tab handler relies on this to keep the user on
            ' the first tab until they recalculate.
            btnOk.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Keeps the user on the first tab (index 0) while the input box is empty or btnOk is disabled,
    ''' and shows a warning message.
    ''' </summary>
    Private Sub TabControl_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabControl.SelectedIndexChanged
        'Armazena a guia que estava selecionada na primeira vez em que o evento selectedindexchanged ocorreu.
        Static guia As Short = CShort(TabControl.SelectedIndex)

        If txtVariavel01.Text = "" Then
            If TabControl.SelectedIndex <> 0 Then
                ' Assigning SelectedIndex raises this event again; the nested call finds index 0
                ' and exits, so the bounce back does not loop.
                TabControl.SelectedIndex = 0
                MessageBox.Show("Entrada incompleta de dados!", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Else : Exit Sub
            End If
        Else
            ' With text present and btnOk enabled, no branch runs and the requested tab stays
            ' selected.
            If btnOk.Enabled = False Then
                If TabControl.SelectedIndex <> 0 Then
                    TabControl.SelectedIndex = 0
                    MessageBox.Show("Clique em Calcular para efetivar os cálculos.", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Else : Exit Sub
                End If
                Exit Sub
            Else
            End If
        End If
    End Sub


    Private Sub GridPontos_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles GridPontos.CellContentClick

    End Sub

    Private Sub lblVariavel01_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblVariavel01.Click

    End Sub

    Private Sub lblEntradaDados_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblEntradaDados.Click

    End Sub

    Private Sub Label17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label17.Click

    End Sub

    Private Sub GridRelatorioDados_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles GridRelatorioDados.CellContentClick

    End Sub

    Private Sub Label16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label16.Click

    End Sub

    Private Sub picGraphic_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picGraphic.Click

    End Sub

    Private Sub txtVariavel01_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtVariavel01.TextChanged

    End Sub

    Private Sub Label7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label7.Click

    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click

    End Sub

    Private Sub Label14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Label8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label8.Click

    End Sub

    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click

    End Sub

    Private Sub Label9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label9.Click

    End Sub

    Private Sub lblVariavel04_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Show opens the form modelessly, so this form remains usable while the table is open.
    ''' </summary>
    Private Sub cmdsir_TabManning_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        frmSecoesIrregularesTabM.Show()
    End Sub

    Private Sub Label5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label5.Click

    End Sub

    Private Sub txtVariavel02_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub GroupBox2_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox2.Enter

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Jumping to tab 2 still goes through TabControl_SelectedIndexChanged, which can send the
        ' user back to tab 0.
        TabControl.SelectedIndex = 2
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' Only the Excel process this form opened is killed, when its main window title is empty.
        ' Excel windows the user has visible and titled are left running.
        Me.Dispose()

        Dim p As Process

        ' GetProcessesByName matches the process name without the .exe extension. Each match is
        ' then checked against the process Ids held in excelDoFormulario.
        For Each p In Process.GetProcessesByName("EXCEL")
            If p.MainWindowTitle.Trim = "" And excelDoFormulario.Contains(p.Id) Then
                p.Kill()
            End If
        Next

        Me.Close()
    End Sub

    Private Sub Label4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4.Click

    End Sub

    Private Sub Label5_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button7_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' The two macros run in this order. A failure in either one is shown to the user, the
        ' workbook is closed without saving and the later steps are skipped.
        consultaPlanilha()

        ' consultaPlanilha runs first. Here xl and xlw are form-level members, separate from the
        ' same-named locals in exportarExcel, and Run calls each macro by name in that Excel
        ' instance.
        Try
            xl.Run("subumesq")
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' Close(False) discards changes, so a failed macro leaves no partial results in the
            ' saved file.
            xlw.Close(False)
            Exit Sub
        End Try

        Try
            xl.Run("LEcorr")
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Information)
            xlw.Close(False)
            Exit Sub
        End Try

        ' Results are read through Application.Cells, which addresses the active sheet: K4 holds
        ' the left limit and K5 the right limit.
        ladoesq = xlw.Application.Cells(4, 11).Value
        ladodir = xlw.Application.Cells(5, 11).Value

        If optVazao.Checked = True Then
            ' Cell M3 (row 3, column 13) is read into vazao only when the flow option is selected;
            ' otherwise vazao keeps its previous value.
            vazao = xlw.Application.Cells(3, 13).Value
        End If

        'Exibindo os limites calculados
        Label21.Text = ladoesq
        Label22.Text = ladodir

        ' Saving before closing keeps the macro results in the workbook file.
        xlw.Save()
        xlw.Close()

        'Carrega o gráfico sempre que se recalcula a irregular.
        carregaGrafico2()
        'Atualiza relatorio a cada alteração de entrada
        Relatório()
        ' The refresh runs chart, then report, then results tab. Relatório must follow the
        ' assignments above because it reads ladoesq and ladodir directly.
        ResultadosTab()
    End Sub

End Class
