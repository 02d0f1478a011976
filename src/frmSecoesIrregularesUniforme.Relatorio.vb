' Builds a report of an irregular-section uniform-flow result, both as a grid on the form and, if
' the user agrees, as an Excel worksheet, and filters keystrokes in six numeric input boxes. Both
' report methods only read what is already shown in labels and text boxes or held in fields such
' as area, perimetro, ladoesq and ladodir, so they give meaningful output only after those have
' been filled. Relatório calls configuraDataGrid before it writes any row. The KeyPress handlers
' reset ProgressBarModulo and disable btnOk on editing, which ties any earlier result to the
' inputs that produced it.
Partial Public Class frmSecoesIrregularesUniforme
    Inherits System.Windows.Forms.Form
#Region "metodos"


    ''' <summary>
    ''' Asks for confirmation and, on Yes, starts a visible Excel instance with a new workbook and
    ''' writes a fixed layout to its first sheet. Captions are merged over columns 1–6 with values
    ''' in column 7, headings are at rows 4, 11, 20 and 24, and rows 3, 10, 19 and 23 are merged
    ''' empty spacers. Excel is never told to quit, so the workbook stays open for the user. On No
    ''' nothing is created.
    ''' </summary>
    Private Sub exportarExcel()

        Dim opcao As Windows.Forms.DialogResult
        Dim opch As Integer

        opcao = MessageBox.Show("Deseja exportar o relatório para uma planilha do Excel?", "Aviso!", MessageBoxButtons.YesNo, MessageBoxIcon.Information)
        ' The DialogResult is compared with the Visual Basic constant vbYes; both have the value
        ' 6.
        If opcao = vbYes Then

            Dim appExcel As Microsoft.Office.Interop.Excel.Application = New Microsoft.Office.Interop.Excel.ApplicationClass
            appExcel.Application.Visible = True
            Dim pastaTrabalho As Microsoft.Office.Interop.Excel.Workbook = appExcel.Workbooks.Add
            Dim planilha As Microsoft.Office.Interop.Excel.Worksheet = pastaTrabalho.Sheets.Item(1)
            planilha.Cells(1, 1) = "     MiviLor - Sistema para Cálculos de Componentes Hidráulicos"
            planilha.Cells(2, 1) = "         Escoamentos Livres - Seções Irregulares - Uniforme    "
            planilha.Range(planilha.Cells(3, 1), planilha.Cells(3, 7)).Merge()
            planilha.Cells(4, 1) = "                                                    Dados de Entrada                                                       "
            planilha.Cells(5, 1) = lblVariavel01.Text
            planilha.Range(planilha.Cells(5, 1), planilha.Cells(5, 6)).Merge()
            planilha.Cells(6, 1) = lblVariavel02.Text
            planilha.Range(planilha.Cells(6, 1), planilha.Cells(6, 6)).Merge()
            planilha.Cells(7, 1) = lblVariavel03.Text
            planilha.Range(planilha.Cells(7, 1), planilha.Cells(7, 6)).Merge()
            ' Comparing a String with Nothing in VB is also true for an empty string. So a blank
            ' optional fourth input writes single-space placeholders to rows 8–9, and the later
            ' rows keep fixed positions either way.
            If txtVariavel04.Text = Nothing Then
                planilha.Cells(8, 1) = " "
                planilha.Cells(8, 7) = " "
                planilha.Range(planilha.Cells(8, 1), planilha.Cells(8, 6)).Merge()
                planilha.Cells(9, 1) = " "
                planilha.Cells(9, 7) = " "
                planilha.Range(planilha.Cells(9, 1), planilha.Cells(9, 6)).Merge()
            Else
                planilha.Cells(8, 1) = lblVariavel04.Text
                planilha.Cells(8, 7) = txtVariavel04.Text
                planilha.Cells(9, 1) = Label31.Text
                planilha.Cells(9, 7) = coefplan.Text
                planilha.Range(planilha.Cells(8, 1), planilha.Cells(8, 6)).Merge()
                planilha.Range(planilha.Cells(9, 1), planilha.Cells(9, 6)).Merge()
            End If

            ' Rows 5–7 pair lblVariavel01..03 with Label4, Label3 and Label2 in that reversed
            ' order, the same pairing Relatório uses for grid rows 2–4.
            planilha.Cells(5, 7) = Label4.Text
            planilha.Cells(6, 7) = Label3.Text
            planilha.Cells(7, 7) = Label2.Text
            planilha.Range(planilha.Cells(10, 1), planilha.Cells(10, 6)).Merge()

            planilha.Cells(11, 1) = "                                                          Resultados                                                             "
            planilha.Cells(12, 1) = "Àrea Molhada (m²)"
            planilha.Range(planilha.Cells(12, 1), planilha.Cells(12, 6)).Merge()
            ' Results come from numeric fields, not labels, and are formatted with "F3" to three
            ' decimals using the current culture's decimal separator. For example, area = 2.5 is
            ' written as 2,500 under a comma-decimal culture.
            planilha.Cells(12, 7) = Format(area, "F3")
            planilha.Cells(13, 1) = "Perimetro molhado (m)"
            planilha.Range(planilha.Cells(13, 1), planilha.Cells(13, 6)).Merge()
            planilha.Cells(13, 7) = Format(perimetro, "F3")
            planilha.Cells(14, 1) = "Raio Hidráulico (m)"
            planilha.Range(planilha.Cells(14, 1), planilha.Cells(14, 6)).Merge()
            planilha.Cells(14, 7) = Format(raiohid, "F3")
            planilha.Cells(15, 1) = "Profundidade Hidráulica (m)"
            planilha.Range(planilha.Cells(15, 1), planilha.Cells(15, 6)).Merge()
            planilha.Cells(15, 7) = Format(prof_hid, "F3")
            planilha.Cells(16, 1) = "Número de Froude"
            planilha.Range(planilha.Cells(16, 1), planilha.Cells(16, 6)).Merge()
            planilha.Cells(16, 7) = Format(n_froude, "F3")
            planilha.Cells(17, 1) = "Velocidade de Escoamento (m/s)"
            planilha.Range(planilha.Cells(17, 1), planilha.Cells(17, 6)).Merge()
            planilha.Cells(17, 7) = Format(velocidade, "F3")
            planilha.Cells(18, 1) = "Profundidade de Escoamento(m)"
            planilha.Range(planilha.Cells(18, 1), planilha.Cells(18, 6)).Merge()
            planilha.Cells(18, 7) = Format(profluxo, "F3")

            planilha.Range(planilha.Cells(19, 1), planilha.Cells(19, 6)).Merge()

            planilha.Cells(20, 1) = "                                                          Limites Laterais                                                             "
            planilha.Cells(21, 1) = "Limite Esquerdo"
            planilha.Range(planilha.Cells(21, 1), planilha.Cells(21, 6)).Merge()
            ' The lateral limits here come from the text of Label21 and Label22, whereas Relatório
            ' writes the ladoesq and ladodir fields into the grid.
            planilha.Cells(21, 7) = Label21.Text
            planilha.Cells(22, 1) = "Limite Direito"
            planilha.Range(planilha.Cells(22, 1), planilha.Cells(22, 6)).Merge()
            planilha.Cells(22, 7) = Label22.Text


            planilha.Range(planilha.Cells(23, 1), planilha.Cells(23, 6)).Merge()

            planilha.Cells(24, 1) = "                                                          Varíavel calculada                                                             "
            planilha.Cells(25, 1) = Label10.Text
            planilha.Range(planilha.Cells(25, 1), planilha.Cells(25, 6)).Merge()
            planilha.Cells(25, 7) = Label6.Text


            ' Clearing the variables drops only the managed references; the COM objects stay alive
            ' until they are collected, and Excel keeps running because it is visible.
            planilha = Nothing
            pastaTrabalho = Nothing
            appExcel = Nothing
        Else
            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' Selection colours are set equal to the normal colours, so a selected row looks the same as
    ''' an unselected one. Only the font sizes differ between the body (11) and the headers (12).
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
    ''' Fills GridRelatorioDados with a fixed 27-row, two-column layout: captions go in column 0 and
    ''' values in column 1. Row 0 is the input heading, rows 2–6 hold the inputs, row 8 the results
    ''' heading, rows 10–16 the results, row 19 the limits heading, rows 21–22 the limits, and row
    ''' 24 the calculated-variable heading, with its value in row 26. The grid must already have at
    ''' least two columns.
    ''' </summary>
    Public Sub Relatório()
        configuraDataGrid(GridRelatorioDados)

        ' Clearing first lets the method run repeatedly without rows piling up. The 27 rows added
        ' next are exactly what the fixed indexes 0–26 below need; fewer rows would make those
        ' indexes throw.
        GridRelatorioDados.Rows.Clear()


        Dim mergedCell As HMergedCell
        For tttt As Integer = 0 To 26
            GridRelatorioDados.Rows.Add()

        Next tttt
        ' A heading row has both of its cells replaced by HMergedCell objects carrying the same
        ' LeftColumn 0 and RightColumn 1, and only column 0 then receives text. The same block
        ' repeats for rows 7, 8, 9, 18, 19, 20, 23 and 24.
        For t As Integer = 0 To 1
            GridRelatorioDados.Rows(0).Cells(t) = New HMergedCell
            mergedCell = GridRelatorioDados.Rows(0).Cells(t)
            mergedCell.LeftColumn = 0
            mergedCell.RightColumn = 1


        Next t
        ' The DataGridView indexer takes the column first and the row second, so (0, 0) is column
        ' 0 of row 0 and (1, 2) is the value column of row 2.
        GridRelatorioDados(0, 0).Value = "Dados de Entrada"

        GridRelatorioDados(0, 2).Value = lblVariavel01.Text
        GridRelatorioDados(0, 3).Value = lblVariavel02.Text
        GridRelatorioDados(0, 4).Value = lblVariavel03.Text
        ' This MiddleLeft alignment for column 0 is replaced by MiddleCenter later in this method,
        ' so the final alignment is centred.
        GridRelatorioDados.Columns(0).DefaultCellStyle.Alignment = _
            DataGridViewContentAlignment.MiddleLeft

        GridRelatorioDados(1, 2).Value = Label4.Text
        GridRelatorioDados(1, 3).Value = Label3.Text
        GridRelatorioDados(1, 4).Value = Label2.Text
        GridRelatorioDados.Columns(1).DefaultCellStyle.Alignment = _
          DataGridViewContentAlignment.MiddleCenter

        ' This applies the same empty-or-Nothing test as the Excel export, so rows 5–6 hold spaces
        ' when the optional fourth input is blank.
        If txtVariavel04.Text = Nothing Then
            GridRelatorioDados(0, 5).Value = " "
            GridRelatorioDados(1, 5).Value = " "
            GridRelatorioDados(0, 6).Value = " "
            GridRelatorioDados(1, 6).Value = " "
        Else
            GridRelatorioDados(0, 5).Value = lblVariavel04.Text
            GridRelatorioDados(1, 5).Value = txtVariavel04.Text
            GridRelatorioDados(0, 6).Value = Label31.Text
            GridRelatorioDados(1, 6).Value = coefplan.Text
        End If

        For ba As Integer = 0 To 1
            GridRelatorioDados.Rows(7).Cells(ba) = New HMergedCell
            mergedCell = GridRelatorioDados.Rows(7).Cells(ba)
            mergedCell.LeftColumn = 0
            mergedCell.RightColumn = 1


        Next ba
        GridRelatorioDados(0, 7).Value = ""

        For eb As Integer = 0 To 1
            GridRelatorioDados.Rows(8).Cells(eb) = New HMergedCell
            mergedCell = GridRelatorioDados.Rows(8).Cells(eb)
            mergedCell.LeftColumn = 0
            mergedCell.RightColumn = 1


        Next eb
        GridRelatorioDados(0, 8).Value = "Resultados"


        For gc As Integer = 0 To 1
            GridRelatorioDados.Rows(9).Cells(gc) = New HMergedCell
            mergedCell = GridRelatorioDados.Rows(9).Cells(gc)
            mergedCell.LeftColumn = 0
            mergedCell.RightColumn = 1


        Next gc

        ' Result captions and values are both copied from label text, so the grid shows whatever
        ' formatting those labels already carry. Row 17 is never written and stays empty.
        GridRelatorioDados(0, 10).Value = Label12.Text
        GridRelatorioDados(0, 11).Value = Label11.Text
        GridRelatorioDados(0, 12).Value = Label30.Text
        GridRelatorioDados(0, 13).Value = Label9.Text
        GridRelatorioDados(0, 14).Value = Label18.Text
        GridRelatorioDados(0, 15).Value = Label28.Text
        GridRelatorioDados(0, 16).Value = Label35.Text


        GridRelatorioDados(1, 10).Value = Label8.Text
        GridRelatorioDados(1, 11).Value = Label7.Text
        GridRelatorioDados(1, 12).Value = Label29.Text
        GridRelatorioDados(1, 13).Value = Label19.Text
        GridRelatorioDados(1, 14).Value = Label20.Text
        GridRelatorioDados(1, 15).Value = Label27.Text
        GridRelatorioDados(1, 16).Value = Label34.Text


        GridRelatorioDados.Columns(0).DefaultCellStyle.Alignment = _
            DataGridViewContentAlignment.MiddleCenter

        GridRelatorioDados.Columns(1).DefaultCellStyle.Alignment = _
          DataGridViewContentAlignment.MiddleCenter
        GridRelatorioDados.SelectionMode = DataGridViewSelectionMode.FullRowSelect

        For a As Integer = 0 To 1
            GridRelatorioDados.Rows(18).Cells(a) = New HMergedCell
            mergedCell = GridRelatorioDados.Rows(18).Cells(a)
            mergedCell.LeftColumn = 0
            mergedCell.RightColumn = 1


        Next a
        GridRelatorioDados(0, 18).Value = ""

        For aaa As Integer = 0 To 1
            GridRelatorioDados.Rows(19).Cells(aaa) = New HMergedCell
            mergedCell = GridRelatorioDados.Rows(19).Cells(aaa)
            mergedCell.LeftColumn = 0
            mergedCell.RightColumn = 1


        Next aaa
        GridRelatorioDados(0, 19).Value = "Limites Laterais"

        For aa As Integer = 0 To 1
            GridRelatorioDados.Rows(20).Cells(aa) = New HMergedCell
            mergedCell = GridRelatorioDados.Rows(20).Cells(aa)
            mergedCell.LeftColumn = 0
            mergedCell.RightColumn = 1


        Next aa

        GridRelatorioDados(0, 21).Value = "Limite Esquerdo"

        GridRelatorioDados(0, 22).Value = "Limite Direito"


        ' The ladoesq and ladodir fields are stored as cell values directly, without formatting.
        GridRelatorioDados(1, 21).Value = ladoesq

        GridRelatorioDados(1, 22).Value = ladodir


        For aaba As Integer = 0 To 1
            GridRelatorioDados.Rows(23).Cells(aaba) = New HMergedCell
            mergedCell = GridRelatorioDados.Rows(23).Cells(aaba)
            mergedCell.LeftColumn = 0
            mergedCell.RightColumn = 1


        Next aaba

        GridRelatorioDados(0, 23).Value = ""


        For aah As Integer = 0 To 1
            GridRelatorioDados.Rows(24).Cells(aah) = New HMergedCell
            mergedCell = GridRelatorioDados.Rows(24).Cells(aah)
            mergedCell.LeftColumn = 0
            mergedCell.RightColumn = 1


        Next aah
        GridRelatorioDados(0, 24).Value = "Varíavel Calculada"


        ' The calculated variable goes in row 26, one below its heading's neighbour row 25, which
        ' is left empty.
        GridRelatorioDados(0, 26).Value = Label10.Text
        GridRelatorioDados(1, 26).Value = Label6.Text


        ' Repeating the alignment and selection settings at the end fixes the final state
        ' regardless of the earlier assignments.
        GridRelatorioDados.Columns(0).DefaultCellStyle.Alignment = _
               DataGridViewContentAlignment.MiddleCenter

        GridRelatorioDados.Columns(1).DefaultCellStyle.Alignment = _
          DataGridViewContentAlignment.MiddleCenter
        GridRelatorioDados.SelectionMode = DataGridViewSelectionMode.FullRowSelect

    End Sub
#End Region
#Region "textbox"
    ''' <summary>
    ''' A typed '.' becomes ',' so either key yields the decimal comma. A comma is dropped if the
    ''' box already holds one; for example, typing ',' into "12,5" is blocked, while typing '.'
    ''' after "12" gives "12,". Any other key outside '0'–'9', except backspace (Chr(8)) and the
    ''' comma, is cleared. Every key that passes the comma test, including a rejected letter, zeroes
    ''' ProgressBarModulo and disables btnOk until it is enabled again.
    ''' </summary>
    Private Sub txtVariavel01_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtVariavel01.KeyPress
        If eventArgs.KeyChar = "." Then eventArgs.KeyChar = ","
        If eventArgs.KeyChar = "," And InStr(Me.txtVariavel01.Text, ",") <> 0 Then
            eventArgs.KeyChar = ""
            Exit Sub
        Else
            If (eventArgs.KeyChar < Chr(48) Or eventArgs.KeyChar > Chr(57)) And eventArgs.KeyChar <> Chr(8) And eventArgs.KeyChar <> "," Then eventArgs.KeyChar = ""
            ProgressBarModulo.Value = 0
            btnOk.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' This handler applies the same filter as txtVariavel01; a duplicate comma exits before the
    ''' progress bar or btnOk is touched.
    ''' </summary>
    Private Sub txtVariavel02_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtVariavel02.KeyPress
        If eventArgs.KeyChar = "." Then eventArgs.KeyChar = ","
        If eventArgs.KeyChar = "," And InStr(Me.txtVariavel02.Text, ",") <> 0 Then
            eventArgs.KeyChar = ""
            Exit Sub
        Else
            If (eventArgs.KeyChar < Chr(48) Or eventArgs.KeyChar > Chr(57)) And eventArgs.KeyChar <> Chr(8) And eventArgs.KeyChar <> "," Then eventArgs.KeyChar = ""
            ProgressBarModulo.Value = 0
            btnOk.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' This handler applies the same rules for txtVariavel03: one decimal comma, digits and
    ''' backspace only, and editing resets the progress bar and btnOk.
    ''' </summary>
    Private Sub txtVariavel03_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtVariavel03.KeyPress
        If eventArgs.KeyChar = "." Then eventArgs.KeyChar = ","
        If eventArgs.KeyChar = "," And InStr(Me.txtVariavel03.Text, ",") <> 0 Then
            eventArgs.KeyChar = ""
            Exit Sub
        Else
            If (eventArgs.KeyChar < Chr(48) Or eventArgs.KeyChar > Chr(57)) And eventArgs.KeyChar <> Chr(8) And eventArgs.KeyChar <> "," Then eventArgs.KeyChar = ""
            ProgressBarModulo.Value = 0
            btnOk.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' This handler applies the same rules for txtVariavel04, whose emptiness decides whether both
    ''' report methods fill rows or write blank placeholders.
    ''' </summary>
    Private Sub txtVariavel04_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtVariavel04.KeyPress
        If eventArgs.KeyChar = "." Then eventArgs.KeyChar = ","
        If eventArgs.KeyChar = "," And InStr(Me.txtVariavel04.Text, ",") <> 0 Then
            eventArgs.KeyChar = ""
            Exit Sub
        Else
            If (eventArgs.KeyChar < Chr(48) Or eventArgs.KeyChar > Chr(57)) And eventArgs.KeyChar <> Chr(8) And eventArgs.KeyChar <> "," Then eventArgs.KeyChar = ""
            ProgressBarModulo.Value = 0
            btnOk.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' This handler applies the same rules for txtVariavel05.
    ''' </summary>
    Private Sub txtVariavel05_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtVariavel05.KeyPress
        If eventArgs.KeyChar = "." Then eventArgs.KeyChar = ","
        If eventArgs.KeyChar = "," And InStr(Me.txtVariavel05.Text, ",") <> 0 Then
            eventArgs.KeyChar = ""
            Exit Sub
        Else
            If (eventArgs.KeyChar < Chr(48) Or eventArgs.KeyChar > Chr(57)) And eventArgs.KeyChar <> Chr(8) And eventArgs.KeyChar <> "," Then eventArgs.KeyChar = ""
            ProgressBarModulo.Value = 0
            btnOk.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' This handler applies the same rules for txtVariavel06; the InStr check uses this box's own
    ''' text, so each box allows one comma independently.
    ''' </summary>
    Private Sub txtVariavel06_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtVariavel06.KeyPress
        If eventArgs.KeyChar = "." Then eventArgs.KeyChar = ","
        If eventArgs.KeyChar = "," And InStr(Me.txtVariavel06.Text, ",") <> 0 Then
            eventArgs.KeyChar = ""
            Exit Sub
        Else
            If (eventArgs.KeyChar < Chr(48) Or eventArgs.KeyChar > Chr(57)) And eventArgs.KeyChar <> Chr(8) And eventArgs.KeyChar <> "," Then eventArgs.KeyChar = ""
            ProgressBarModulo.Value = 0
            btnOk.Enabled = False
        End If
    End Sub
#End Region

End Class
