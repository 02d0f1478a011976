' Builds the report of an irregular-section uniform-flow calculation in two forms: exportarExcel
' writes the inputs, results, lateral limits and calculated variable into a new visible Excel
' workbook, and Relatório lays the same sections into GridRelatorioDados. Both read the form's
' labels and text boxes, and Excel also reads the numeric fields area, perimetro, raiohid,
' prof_hid, n_froude, velocidade and profluxo. configuraDataGrid styles the grid before Relatório
' adds rows. Six KeyPress handlers limit the input boxes to digits, backspace and one comma, and
' clear the progress bar and disable btnOk after input changes.
Imports Excel = Microsoft.Office.Interop.Excel
Partial Public Class frmSecoesIrregularesGV
    Inherits System.Windows.Forms.Form
#Region "Código do Sistema"
    ''' <summary>
    ''' Asks for confirmation first, and on No returns without starting Excel. Each report line puts
    ''' its label in column A merged across A to F and its value in column G, so spacer rows are
    ''' only merged blank ranges.
    ''' </summary>
    Private Sub exportarExcel()
        Dim msgResult As DialogResult
        msgResult = MessageBox.Show("Deseja exportar o relatório para uma planilha do Excel?", "Aviso!", MessageBoxButtons.YesNo, MessageBoxIcon.Information)
        If msgResult = System.Windows.Forms.DialogResult.Yes Then
            Dim xlApp As Excel.Application : Dim xlWorksheet As Excel.Worksheet : Dim xlWorkbook As Excel.Workbook
            ' Excel is made visible before any cell is written, so the user sees the sheet fill
            ' in. Sheets(1) is the first sheet of the new workbook because Excel collections start
            ' at 1.
            xlApp = New Excel.Application : xlApp.Visible = True : xlWorkbook = xlApp.Workbooks.Add : xlWorksheet = xlWorkbook.Sheets(1)
            xlWorksheet.Cells(1, 1) = "     MiviLor - Sistema para Cálculos de Componentes Hidráulicos"
            xlWorksheet.Cells(2, 1) = "         Escoamentos Livres - Seções Irregulares - Uniforme    "
            ' Row 3 is the only spacer merged across all seven columns, A to G; the other spacers
            ' stop at F.
            xlWorksheet.Range(xlWorksheet.Cells(3, 1), xlWorksheet.Cells(3, 7)).Merge()
            xlWorksheet.Cells(4, 1) = "                                                    Dados de Entrada                                                       "
            xlWorksheet.Cells(5, 1) = lblVariavel01.Text
            xlWorksheet.Range(xlWorksheet.Cells(5, 1), xlWorksheet.Cells(5, 6)).Merge()
            xlWorksheet.Cells(6, 1) = lblVariavel02.Text
            xlWorksheet.Range(xlWorksheet.Cells(6, 1), xlWorksheet.Cells(6, 6)).Merge()
            xlWorksheet.Cells(7, 1) = lblVariavel03.Text
            xlWorksheet.Range(xlWorksheet.Cells(7, 1), xlWorksheet.Cells(7, 6)).Merge()
            ' In Visual Basic a string compared with Nothing equals an empty string, so an empty
            ' box takes this branch and rows 8 and 9 get a single space instead of the optional
            ' input and coefficient.
            If txtVariavel04.Text = Nothing Then
                xlWorksheet.Cells(8, 1) = " " : xlWorksheet.Cells(8, 7) = " "
                xlWorksheet.Range(xlWorksheet.Cells(8, 1), xlWorksheet.Cells(8, 6)).Merge()
                xlWorksheet.Cells(9, 1) = " " : xlWorksheet.Cells(9, 7) = " "
                xlWorksheet.Range(xlWorksheet.Cells(9, 1), xlWorksheet.Cells(9, 6)).Merge()
            Else
                xlWorksheet.Cells(8, 1) = lblVariavel04.Text : xlWorksheet.Cells(8, 7) = txtVariavel04.Text
                xlWorksheet.Cells(9, 1) = Label31.Text : xlWorksheet.Cells(9, 7) = coefplan.Text
                xlWorksheet.Range(xlWorksheet.Cells(8, 1), xlWorksheet.Cells(8, 6)).Merge()
                xlWorksheet.Range(xlWorksheet.Cells(9, 1), xlWorksheet.Cells(9, 6)).Merge()
            End If
            ' The value cells for rows 5 to 7 are written after the optional rows, which is
            ' harmless because each write targets a distinct cell.
            xlWorksheet.Cells(5, 7) = Label4.Text : xlWorksheet.Cells(6, 7) = Label3.Text : xlWorksheet.Cells(7, 7) = Label2.Text
            xlWorksheet.Range(xlWorksheet.Cells(10, 1), xlWorksheet.Cells(10, 6)).Merge()
            xlWorksheet.Cells(11, 1) = "                                                          Resultados                                                             "
            xlWorksheet.Cells(12, 1) = "Àrea Molhada (m²)"
            xlWorksheet.Range(xlWorksheet.Cells(12, 1), xlWorksheet.Cells(12, 6)).Merge()
            ' "F3" gives fixed-point text with three decimals and the current culture's separator,
            ' so an area of 1.23456 becomes "1,235" under a comma culture. The value written is a
            ' string, not a number.
            xlWorksheet.Cells(12, 7) = Format(area, "F3")
            xlWorksheet.Cells(13, 1) = "Perimetro molhado (m)"
            xlWorksheet.Range(xlWorksheet.Cells(13, 1), xlWorksheet.Cells(13, 6)).Merge()
            xlWorksheet.Cells(13, 7) = Format(perimetro, "F3")
            xlWorksheet.Cells(14, 1) = "Raio Hidráulico (m)"
            xlWorksheet.Range(xlWorksheet.Cells(14, 1), xlWorksheet.Cells(14, 6)).Merge()
            xlWorksheet.Cells(14, 7) = Format(raiohid, "F3")
            xlWorksheet.Cells(15, 1) = "Profundidade Hidráulica (m)"
            xlWorksheet.Range(xlWorksheet.Cells(15, 1), xlWorksheet.Cells(15, 6)).Merge()
            xlWorksheet.Cells(15, 7) = Format(prof_hid, "F3")
            xlWorksheet.Cells(16, 1) = "Número de Froude"
            xlWorksheet.Range(xlWorksheet.Cells(16, 1), xlWorksheet.Cells(16, 6)).Merge()
            xlWorksheet.Cells(16, 7) = Format(n_froude, "F3")
            xlWorksheet.Cells(17, 1) = "Velocidade de Escoamento (m/s)"
            xlWorksheet.Range(xlWorksheet.Cells(17, 1), xlWorksheet.Cells(17, 6)).Merge()
            xlWorksheet.Cells(17, 7) = Format(velocidade, "F3")
            xlWorksheet.Cells(18, 1) = "Profundidade de Escoamento(m)"
            xlWorksheet.Range(xlWorksheet.Cells(18, 1), xlWorksheet.Cells(18, 6)).Merge()
            xlWorksheet.Cells(18, 7) = Format(profluxo, "F3")
            xlWorksheet.Range(xlWorksheet.Cells(19, 1), xlWorksheet.Cells(19, 6)).Merge()
            xlWorksheet.Cells(20, 1) = "                                                          Limites Laterais                                                             "
            xlWorksheet.Cells(21, 1) = "Limite Esquerdo"
            xlWorksheet.Range(xlWorksheet.Cells(21, 1), xlWorksheet.Cells(21, 6)).Merge()
            ' The lateral limits here come from Label21 and Label22, while the grid version reads
            ' the fields ladoesq and ladodir.
            xlWorksheet.Cells(21, 7) = Label21.Text
            xlWorksheet.Cells(22, 1) = "Limite Direito"
            xlWorksheet.Range(xlWorksheet.Cells(22, 1), xlWorksheet.Cells(22, 6)).Merge()
            xlWorksheet.Cells(22, 7) = Label22.Text
            xlWorksheet.Range(xlWorksheet.Cells(23, 1), xlWorksheet.Cells(23, 6)).Merge()
            xlWorksheet.Cells(24, 1) = "                                                          Varíavel calculada                                                             "
            xlWorksheet.Cells(25, 1) = Label10.Text
            xlWorksheet.Range(xlWorksheet.Cells(25, 1), xlWorksheet.Cells(25, 6)).Merge()
            xlWorksheet.Cells(25, 7) = Label6.Text
            ' Only the local references are cleared. Excel and the workbook stay open for the user
            ' to save or close.
            xlWorksheet = Nothing : xlWorkbook = Nothing : xlApp = Nothing
        Else
            Exit Sub
        End If
    End Sub
#End Region
    ''' <summary>
    ''' The selection colors match the normal colors, so selecting a row leaves no visible
    ''' highlight. Headers use a larger font than the cells.
    ''' </summary>
    Public Sub configuraDataGrid(ByVal dataGrid As DataGridView)
        With dataGrid.DefaultCellStyle
            .Font = New Font("Calibri", 11, FontStyle.Regular)
            .ForeColor = Color.Black
            .BackColor = Color.White
            .SelectionBackColor = Color.White
            .SelectionForeColor = Color.Black
        End With
        With dataGrid.ColumnHeadersDefaultCellStyle
            .Font = New Font("Calibri", 12, FontStyle.Regular)
        End With
    End Sub
    ''' <summary>
    ''' Rebuilds the grid from scratch each time: clearing first keeps repeated calls from stacking
    ''' rows. The 0 To 26 loop adds 27 rows. Item takes (column, row), so Item(0, 5) is column 0,
    ''' row 5. Column 0 holds labels and column 1 holds values. Rows 0, 8, 19 and 24 are merged
    ''' section titles, and rows 7, 9, 18, 20 and 23 are merged blanks.
    ''' </summary>
    Public Sub Relatório()
        configuraDataGrid(GridRelatorioDados) : GridRelatorioDados.Rows.Clear()
        Dim mc As HMergedCell : Dim x, y, z, xx, yy, xxx, yyy, zzz, zzzz As Integer
        For x = 0 To 26
            GridRelatorioDados.Rows.Add()
        Next
        For y = 0 To 1
            ' Both cells of the row are replaced with HMergedCell instances that share LeftColumn
            ' 0 and RightColumn 1, marking the pair as one span. Only the column 0 cell receives
            ' text.
            GridRelatorioDados.Rows(0).Cells(y) = New HMergedCell()
            mc = CType(GridRelatorioDados.Rows(0).Cells(y), HMergedCell)
            mc.LeftColumn = 0 : mc.RightColumn = 1
        Next y
        GridRelatorioDados.Item(0, 0).Value = "Dados de Entrada"
        GridRelatorioDados.Item(0, 2).Value = lblVariavel01.Text
        GridRelatorioDados.Item(0, 3).Value = lblVariavel02.Text
        GridRelatorioDados.Item(0, 4).Value = lblVariavel03.Text
        ' Later assignments in this method set column 0 to MiddleCenter, and that is the alignment
        ' the grid ends with.
        GridRelatorioDados.Columns(0).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft

        GridRelatorioDados.Item(1, 2).Value = Label4.Text
        GridRelatorioDados.Item(1, 3).Value = Label3.Text
        GridRelatorioDados.Item(1, 4).Value = Label2.Text : GridRelatorioDados.Columns(1).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

        ' The same empty check as the Excel export: with no optional input, rows 5 and 6 hold
        ' spaces so the layout keeps its row positions.
        If txtVariavel04.Text = Nothing Then
            GridRelatorioDados.Item(0, 5).Value = " "
            GridRelatorioDados.Item(1, 5).Value = " "
            GridRelatorioDados.Item(0, 6).Value = " "
            GridRelatorioDados.Item(1, 6).Value = " "
        Else
            GridRelatorioDados.Item(0, 5).Value = lblVariavel04.Text
            GridRelatorioDados.Item(1, 5).Value = txtVariavel04.Text
            GridRelatorioDados.Item(0, 6).Value = Label31.Text
            GridRelatorioDados.Item(1, 6).Value = coefplan.Text
        End If

        ' Each of the blocks below repeats the row 0 merge for one fixed row index. A section can
        ' be moved only by changing the row index in its loop together with the Item calls that
        ' fill it.
        For z = 0 To 1
            GridRelatorioDados.Rows(7).Cells(z) = New HMergedCell()
            mc = CType(GridRelatorioDados.Rows(7).Cells(z), HMergedCell)
            mc.LeftColumn = 0 : mc.RightColumn = 1
        Next z : GridRelatorioDados.Item(0, 7).Value = ""
        For xx = 0 To 1
            GridRelatorioDados.Rows(8).Cells(xx) = New HMergedCell()
            mc = CType(GridRelatorioDados.Rows(8).Cells(xx), HMergedCell)
            mc.LeftColumn = 0 : mc.RightColumn = 1
        Next xx : GridRelatorioDados.Item(0, 8).Value = "Resultados"
        For yy = 0 To 1
            GridRelatorioDados.Rows(9).Cells(yy) = New HMergedCell()
            mc = CType(GridRelatorioDados.Rows(9).Cells(yy), HMergedCell)
            mc.LeftColumn = 0 : mc.RightColumn = 1
        Next yy
        ' The results come from the label texts already on the form, not from the numeric fields
        ' that the Excel export formats with "F3". The two reports therefore show whatever
        ' formatting those labels carry.
        GridRelatorioDados.Item(0, 10).Value = Label12.Text
        GridRelatorioDados.Item(0, 11).Value = Label11.Text
        GridRelatorioDados.Item(0, 12).Value = Label30.Text
        GridRelatorioDados.Item(0, 13).Value = Label9.Text
        GridRelatorioDados.Item(0, 14).Value = Label18.Text
        GridRelatorioDados.Item(0, 15).Value = Label28.Text
        GridRelatorioDados.Item(0, 16).Value = Label35.Text

        GridRelatorioDados.Item(1, 10).Value = Label8.Text
        GridRelatorioDados.Item(1, 11).Value = Label7.Text
        GridRelatorioDados.Item(1, 12).Value = Label29.Text
        GridRelatorioDados.Item(1, 13).Value = Label19.Text
        GridRelatorioDados.Item(1, 14).Value = Label20.Text
        GridRelatorioDados.Item(1, 15).Value = Label27.Text
        ' FullRowSelect together with the matching selection colors from configuraDataGrid keeps
        ' clicks from highlighting single cells.
        GridRelatorioDados.Item(1, 16).Value = Label34.Text : GridRelatorioDados.Columns(0).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        GridRelatorioDados.Columns(1).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        GridRelatorioDados.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        For xxx = 0 To 1
            GridRelatorioDados.Rows(18).Cells(xxx) = New HMergedCell()
            mc = CType(GridRelatorioDados.Rows(18).Cells(xxx), HMergedCell)
            mc.LeftColumn = 0 : mc.RightColumn = 1
        Next xxx : GridRelatorioDados.Item(0, 18).Value = ""
        For yyy = 0 To 1
            GridRelatorioDados.Rows(19).Cells(yyy) = New HMergedCell()
            mc = CType(GridRelatorioDados.Rows(19).Cells(yyy), HMergedCell)
            mc.LeftColumn = 0 : mc.RightColumn = 1
        Next yyy : GridRelatorioDados.Item(0, 19).Value = "Limites Laterais"
        For zzz = 0 To 1
            GridRelatorioDados.Rows(20).Cells(zzz) = New HMergedCell()
            mc = CType(GridRelatorioDados.Rows(20).Cells(zzz), HMergedCell)
            mc.LeftColumn = 0 : mc.RightColumn = 1
        Next zzz
        GridRelatorioDados.Item(0, 21).Value = "Limite Esquerdo"
        GridRelatorioDados.Item(0, 22).Value = "Limite Direito"
        ' The raw values of ladoesq and ladodir go straight into the cells and are displayed
        ' through the grid's default formatting.
        GridRelatorioDados.Item(1, 21).Value = ladoesq
        GridRelatorioDados.Item(1, 22).Value = ladodir
        For zzzz = 0 To 1
            GridRelatorioDados.Rows(23).Cells(zzzz) = New HMergedCell()
            mc = CType(GridRelatorioDados.Rows(23).Cells(zzzz), HMergedCell)
            mc.LeftColumn = 0 : mc.RightColumn = 1
        Next zzzz : GridRelatorioDados.Item(0, 23).Value = ""
        ' The zzzz counter is reused for row 24. The earlier loop has finished, so reusing it has
        ' no effect on row 23.
        For zzzz = 0 To 1
            GridRelatorioDados.Rows(24).Cells(zzzz) = New HMergedCell()
            mc = CType(GridRelatorioDados.Rows(24).Cells(zzzz), HMergedCell)
            mc.LeftColumn = 0 : mc.RightColumn = 1
        Next zzzz
        GridRelatorioDados.Item(0, 24).Value = "Varíavel Calculada"
        ' Row 25 is left empty as the spacer between the title in row 24 and the calculated
        ' variable in row 26.
        GridRelatorioDados.Item(0, 26).Value = Label10.Text
        GridRelatorioDados.Item(1, 26).Value = Label6.Text
        GridRelatorioDados.Columns(0).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        GridRelatorioDados.Columns(1).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        GridRelatorioDados.SelectionMode = DataGridViewSelectionMode.FullRowSelect
    End Sub
#Region "Código Treinamento"
    ''' <summary>
    ''' A period is first turned into a comma, so both keys enter the decimal separator. The InStr
    ''' check then cancels a second comma by setting KeyChar to ChrW(0). For example, with "12,5"
    ''' typed, pressing "." becomes "," and is dropped because a comma is already at position 3. The
    ''' check scans the whole text, so a comma inside selected text still blocks a new one.
    ''' </summary>
    Private Sub txtVariavel01_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtVariavel01.KeyPress
        If eventArgs.KeyChar = "."c Then eventArgs.KeyChar = ","c
        If eventArgs.KeyChar = ","c And InStr(txtVariavel01.Text, ",") <> 0 Then
            eventArgs.KeyChar = ChrW(0)
        Else
            ' Any key other than a digit, backspace (ChrW(8)) or comma is cancelled. The reset
            ' below still runs for cancelled keys, so even a rejected letter clears the progress
            ' bar and disables btnOk. Only the duplicate-comma branch skips the reset.
            If (eventArgs.KeyChar < "0"c Or eventArgs.KeyChar > "9"c) And Not (eventArgs.KeyChar = ChrW(8)) And Not (eventArgs.KeyChar = ","c) Then eventArgs.KeyChar = ChrW(0)
            ProgressBarModulo.Value = 0 : btnOk.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' Same filtering and reset as txtVariavel01, with the duplicate-comma check against
    ''' txtVariavel02's own text.
    ''' </summary>
    Private Sub txtVariavel02_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtVariavel02.KeyPress
        If eventArgs.KeyChar = "."c Then eventArgs.KeyChar = ","c
        If eventArgs.KeyChar = ","c And InStr(txtVariavel02.Text, ",") <> 0 Then
            eventArgs.KeyChar = ChrW(0)
        Else
            If (eventArgs.KeyChar < "0"c Or eventArgs.KeyChar > "9"c) And Not (eventArgs.KeyChar = ChrW(8)) And Not (eventArgs.KeyChar = ","c) Then eventArgs.KeyChar = ChrW(0)
            ProgressBarModulo.Value = 0 : btnOk.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' Same filtering and reset, with the comma check against txtVariavel03.
    ''' </summary>
    Private Sub txtVariavel03_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtVariavel03.KeyPress
        If eventArgs.KeyChar = "."c Then eventArgs.KeyChar = ","c
        If eventArgs.KeyChar = ","c And InStr(txtVariavel03.Text, ",") <> 0 Then
            eventArgs.KeyChar = ChrW(0)
        Else
            If (eventArgs.KeyChar < "0"c Or eventArgs.KeyChar > "9"c) And Not (eventArgs.KeyChar = ChrW(8)) And Not (eventArgs.KeyChar = ","c) Then eventArgs.KeyChar = ChrW(0)
            ProgressBarModulo.Value = 0 : btnOk.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' Same filtering and reset for the optional input. The reports also test this box for
    ''' emptiness to decide whether to show the optional rows.
    ''' </summary>
    Private Sub txtVariavel04_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtVariavel04.KeyPress
        If eventArgs.KeyChar = "."c Then eventArgs.KeyChar = ","c
        If eventArgs.KeyChar = ","c And InStr(txtVariavel04.Text, ",") <> 0 Then
            eventArgs.KeyChar = ChrW(0)
        Else
            If (eventArgs.KeyChar < "0"c Or eventArgs.KeyChar > "9"c) And Not (eventArgs.KeyChar = ChrW(8)) And Not (eventArgs.KeyChar = ","c) Then eventArgs.KeyChar = ChrW(0)
            ProgressBarModulo.Value = 0 : btnOk.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' Same filtering and reset, with the comma check against txtVariavel05.
    ''' </summary>
    Private Sub txtVariavel05_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtVariavel05.KeyPress
        If eventArgs.KeyChar = "."c Then eventArgs.KeyChar = ","c
        If eventArgs.KeyChar = ","c And InStr(txtVariavel05.Text, ",") <> 0 Then
            eventArgs.KeyChar = ChrW(0)
        Else
            If (eventArgs.KeyChar < "0"c Or eventArgs.KeyChar > "9"c) And Not (eventArgs.KeyChar = ChrW(8)) And Not (eventArgs.KeyChar = ","c) Then eventArgs.KeyChar = ChrW(0)
            ProgressBarModulo.Value = 0 : btnOk.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' Same filtering and reset, with the comma check against txtVariavel06.
    ''' </summary>
    Private Sub txtVariavel06_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtVariavel06.KeyPress
        If eventArgs.KeyChar = "."c Then eventArgs.KeyChar = ","c
        If eventArgs.KeyChar = ","c And InStr(txtVariavel06.Text, ",") <> 0 Then
            eventArgs.KeyChar = ChrW(0)
        Else
            If (eventArgs.KeyChar < "0"c Or eventArgs.KeyChar > "9"c) And Not (eventArgs.KeyChar = ChrW(8)) And Not (eventArgs.KeyChar = ","c) Then eventArgs.KeyChar = ChrW(0)
            ProgressBarModulo.Value = 0 : btnOk.Enabled = False
        End If
    End Sub
#End Region
End Class
