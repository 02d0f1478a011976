' Handles input filtering and report output for a riprap stilling-basin form. The five KeyPress
' handlers limit their text boxes to digits, one comma and backspace. Each keystroke they let
' through to the end resets ProgressBar1 and disables cmdOk, and Timer1_Tick then fills the bar
' and turns cmdOk back on. relatorioBaciasEnrocamento copies the five input texts and the result
' label texts into a fixed 24-row, two-column layout in GridRelatorioDados. exportarExcel writes
' the same texts to a new visible Excel worksheet after a Yes/No prompt. Both report paths read
' the control texts as they stand at call time and never parse or recompute them.
Partial Public Class frmBaciasEmEnrocamento
    Inherits System.Windows.Forms.Form

    Dim hs As Double

#Region "Funções de Interação com o Usuário"

    ''' <summary>
    ''' Keystroke filter for the upstream width. A "." is rewritten to "," first, so the
    ''' duplicate-comma test below also catches a typed point. InStr scans the whole current text,
    ''' so a comma is blocked even when the existing comma is selected and would be replaced.
    ''' Setting KeyChar to Nothing turns the key into Chr(0), which the box does not insert.
    ''' Example: typing "1.5" gives "1,5", and a further "." is refused. The early Return on a
    ''' second comma skips the progress reset, but any other key, even a rejected letter, still
    ''' zeroes the bar and disables OK.
    ''' </summary>
    Private Sub txtLarguraMontante_KeyPress(ByVal eventSender As Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtLarguraMontante.KeyPress
        ' Trocar ponto por vírgula
        If eventArgs.KeyChar = "." Then eventArgs.KeyChar = ","
        ' Não permitir que tenha duas vírgulas
        If eventArgs.KeyChar = "," And InStr(txtLarguraMontante.Text, ",") <> 0 Then eventArgs.KeyChar = Nothing : Return
        ' Apenas os Caracteres Permitidos
        If (eventArgs.KeyChar < "0" Or eventArgs.KeyChar > "9") And (eventArgs.KeyChar <> vbBack) And (eventArgs.KeyChar <> ",") Then eventArgs.KeyChar = Nothing
        ' Progress Bar
        ProgressBar1.Value = 0
        ' Desabilitando o Botão OK
        cmdOk.Enabled = False
    End Sub

    ''' <summary>
    ''' Same filter as the width box, applied to the upstream depth. Its comma check reads
    ''' txtProfMontante's own text, so each box allows one comma independently.
    ''' </summary>
    Private Sub txtProfMontante_KeyPress(ByVal eventSender As Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtProfMontante.KeyPress
        ' Trocar ponto por vírgula
        If eventArgs.KeyChar = "." Then eventArgs.KeyChar = ","
        ' Não permitir que tenha duas vírgulas
        If eventArgs.KeyChar = "," And InStr(txtProfMontante.Text, ",") <> 0 Then eventArgs.KeyChar = Nothing : Return
        ' Apenas os Caracteres Permitidos
        If (eventArgs.KeyChar < "0" Or eventArgs.KeyChar > "9") And (eventArgs.KeyChar <> vbBack) And (eventArgs.KeyChar <> ",") Then eventArgs.KeyChar = Nothing
        ' Progress Bar
        ProgressBar1.Value = 0
        ' Desabilitando o Botão OK
        cmdOk.Enabled = False
    End Sub

    ''' <summary>
    ''' Same filter for the median riprap diameter box. Any keystroke here also restarts the wait
    ''' before OK can be used again.
    ''' </summary>
    Private Sub txtDiamentroMedioEnrocamento_KeyPress(ByVal eventSender As Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtDiamentroMedioEnrocamento.KeyPress
        ' Trocar ponto por vírgula
        If eventArgs.KeyChar = "." Then eventArgs.KeyChar = ","
        ' Não permitir que tenha duas vírgulas
        If eventArgs.KeyChar = "," And InStr(txtDiamentroMedioEnrocamento.Text, ",") <> 0 Then eventArgs.KeyChar = Nothing : Return
        ' Apenas os Caracteres Permitidos
        If (eventArgs.KeyChar < "0" Or eventArgs.KeyChar > "9") And (eventArgs.KeyChar <> vbBack) And (eventArgs.KeyChar <> ",") Then eventArgs.KeyChar = Nothing
        ' Progress Bar
        ProgressBar1.Value = 0
        ' Desabilitando o Botão OK
        cmdOk.Enabled = False
    End Sub

    ''' <summary>
    ''' Same filter for the tailwater level box. A "-" fails the digit range test, so negative
    ''' levels cannot be typed.
    ''' </summary>
    Private Sub txtNivelAguaJusante_KeyPress(ByVal eventSender As Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtNivelAguaJusante.KeyPress
        ' Trocar ponto por vírgula
        If eventArgs.KeyChar = "." Then eventArgs.KeyChar = ","
        ' Não permitir que tenha duas vírgulas
        If eventArgs.KeyChar = "," And InStr(txtNivelAguaJusante.Text, ",") <> 0 Then eventArgs.KeyChar = Nothing : Return
        ' Apenas os Caracteres Permitidos
        If (eventArgs.KeyChar < "0" Or eventArgs.KeyChar > "9") And (eventArgs.KeyChar <> vbBack) And (eventArgs.KeyChar <> ",") Then eventArgs.KeyChar = Nothing
        ' Progress Bar
        ProgressBar1.Value = 0
        ' Desabilitando o Botão OK
        cmdOk.Enabled = False
    End Sub

    ''' <summary>
    ''' Same filter for the upstream velocity box. This is one of the five inputs whose raw text
    ''' later appears in both the grid and the Excel sheet.
    ''' </summary>
    Private Sub txtVelocidadeMontante_KeyPress(ByVal eventSender As Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtVelocidadeMontante.KeyPress
        ' Trocar ponto por vírgula
        If eventArgs.KeyChar = "." Then eventArgs.KeyChar = ","
        ' Não permitir que tenha duas vírgulas
        If eventArgs.KeyChar = "," And InStr(txtVelocidadeMontante.Text, ",") <> 0 Then eventArgs.KeyChar = Nothing : Return
        ' Apenas os Caracteres Permitidos
        If (eventArgs.KeyChar < "0" Or eventArgs.KeyChar > "9") And (eventArgs.KeyChar <> vbBack) And (eventArgs.KeyChar <> ",") Then eventArgs.KeyChar = Nothing
        ' Progress Bar
        ProgressBar1.Value = 0
        ' Desabilitando o Botão OK
        cmdOk.Enabled = False
    End Sub

    ''' <summary>
    ''' Advances the bar by 4 per tick, and stops the timer and re-enables OK only when Value lands
    ''' exactly on Maximum. This needs the gap between the starting Value and Maximum to be a
    ''' multiple of 4. For example, from 0 with a Maximum of 100, the 25th tick reaches 100. With
    ''' any other gap the bar would step past Maximum, which ProgressBar rejects with
    ''' ArgumentOutOfRangeException.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Aumentar a Progress Bar a cada intervalo
        ProgressBar1.Value += 4
        ' Verificando o Fim da Progress Bar
        If ProgressBar1.Value = ProgressBar1.Maximum Then Timer1.Enabled = False : cmdOk.Enabled = True
    End Sub

#End Region

#Region "Relatório"

    ''' <summary>
    ''' Public, so any DataGridView can get the same look. It changes only cell styles, not rows or
    ''' columns, so it can run before or after the grid is filled.
    ''' </summary>
    Public Sub configuraDataGrid(ByVal dataGrid As DataGridView)
        ' Configuração do Data Grid para os Resultados
        With dataGrid.DefaultCellStyle
            .Font = New Font("Calibri", 11, FontStyle.Regular)
            .ForeColor = Color.Black
            .BackColor = Color.White
            ' Selection colours equal the normal colours, so a selected cell looks no different
            ' from the rest of the report.
            .SelectionBackColor = Color.White
            .SelectionForeColor = Color.Black
        End With
        With dataGrid.ColumnHeadersDefaultCellStyle
            ' Column headers use a font one point larger than the body cells.
            .Font = New Font("Calibri", 12, FontStyle.Regular)
        End With
    End Sub

    ''' <summary>
    ''' Rebuilds the report from scratch on every call: rows are cleared and 24 fresh rows added, so
    ''' a second call leaves nothing from the first. Column 0 holds captions and column 1 holds
    ''' values, and DataGridView.Item takes (column, row). Rows 0–1 are titles, 2–6 inputs, 7 blank,
    ''' 8 the results heading, 9–20 results, 21 blank and 22–23 thicknesses. The grid must already
    ''' have at least two columns, since every row writes to index 1 or replaces both cells.
    ''' </summary>
    Private Sub relatorioBaciasEnrocamento()
        ' Chamada das configurações do Data Grid
        Me.configuraDataGrid(GridRelatorioDados)
        ' Limpa a Tabela
        GridRelatorioDados.Rows.Clear()
        ' Variável para Merge Cell
        Dim hmc As HMergedCell
        ' Declarações para as linhas
        Dim p As Integer
        ' Loop variable shared by the five two-cell merge loops below.
        Dim tela1 As Integer
        Dim cabGrid2 As Integer
        ' colEntRes, cabGrid2 and Gap each step through column 0 and then 1 inside their loop.
        ' Each is set back to 0 before its loop, so reusing one for a later row starts again at
        ' column 0.
        Dim colEntRes As Integer
        Dim Gap As Integer
        ' Adição das configurações para as linhas existentes nas bacias
        For p = 0 To 23
            ' Adicionando linhas
            GridRelatorioDados.Rows.Add()
        Next p
        ' Merge Cell
        colEntRes = 0
        ' Replaces both cells of row 0 with HMergedCell objects that share LeftColumn 0 and
        ' RightColumn 1.
        For tela1 = 0 To 1
            GridRelatorioDados.Rows(0).Cells(colEntRes) = New HMergedCell()
            hmc = CType(GridRelatorioDados.Rows(0).Cells(colEntRes), HMergedCell)
            hmc.LeftColumn = 0 : hmc.RightColumn = 1
            colEntRes = colEntRes + 1
        Next tela1
        ' The caption is written to column 0 only after both cells have been swapped in. A value
        ' set before the swap would be lost when the cell object is replaced.
        GridRelatorioDados.Item(0, 0).Value = "Dados de Entrada"
        ' Merge Cell
        cabGrid2 = 0
        ' Row 1 gets the same two-cell span for the curve-type line. The text depends only on
        ' optBestFitCurve, so any state other than checked reports the envelope curve.
        For tela1 = 0 To 1
            GridRelatorioDados.Rows(1).Cells(cabGrid2) = New HMergedCell()
            hmc = CType(GridRelatorioDados.Rows(1).Cells(cabGrid2), HMergedCell)
            hmc.LeftColumn = 0 : hmc.RightColumn = 1
            cabGrid2 = cabGrid2 + 1
        Next tela1
        ' Preenchendo
        If optBestFitCurve.Checked = True Then
            ' Cabeçalho
            GridRelatorioDados.Item(0, 1).Value = "Curva de Ajuste para a Condição de Jusante da Bacia - Best Fit Curve"
        Else
            ' Cabeçalho
            GridRelatorioDados.Item(0, 1).Value = "Curva de Ajuste para a Condição de Jusante da Bacia - Envelope Curve"
        End If
        ' Cabeçalho
        GridRelatorioDados.Item(0, 2).Value = "Largura a Montante - W0(m)"
        ' Input rows 2–6 are not merged: the caption goes in column 0 and the value in column 1.
        GridRelatorioDados.Item(0, 3).Value = "Profundidade a Montante - Ye(m)"
        GridRelatorioDados.Item(0, 4).Value = "Diâmetro Médio do Enrocamento - D50(m)"
        GridRelatorioDados.Item(0, 5).Value = "Nível de Água a Jusante - TW(m)"
        GridRelatorioDados.Item(0, 6).Value = "Velocidade a Montante - V0(m/s)"
        ' Coluna das Respostas
        GridRelatorioDados.Item(1, 2).Value = txtLarguraMontante.Text
        ' Values are the raw text box strings, so "2,5" appears exactly as typed and an empty box
        ' gives an empty cell.
        GridRelatorioDados.Item(1, 3).Value = txtProfMontante.Text
        GridRelatorioDados.Item(1, 4).Value = txtDiamentroMedioEnrocamento.Text
        GridRelatorioDados.Item(1, 5).Value = txtNivelAguaJusante.Text
        GridRelatorioDados.Item(1, 6).Value = txtVelocidadeMontante.Text
        ' Preenchendo o Gap
        ' Merge Cell
        Gap = 0
        ' Row 7 is a blank separator spanning both columns, and its value is explicitly set to an
        ' empty string.
        For tela1 = 0 To 1
            GridRelatorioDados.Rows(7).Cells(Gap) = New HMergedCell()
            hmc = CType(GridRelatorioDados.Rows(7).Cells(Gap), HMergedCell)
            hmc.LeftColumn = 0 : hmc.RightColumn = 1
            Gap = Gap + 1
        Next tela1
        GridRelatorioDados.Item(0, 7).Value = ""
        ' Merge Cell
        cabGrid2 = 0
        ' Row 8 spans both columns for the results heading.
        For tela1 = 0 To 1
            GridRelatorioDados.Rows(8).Cells(cabGrid2) = New HMergedCell()
            hmc = CType(GridRelatorioDados.Rows(8).Cells(cabGrid2), HMergedCell)
            hmc.LeftColumn = 0 : hmc.RightColumn = 1
            cabGrid2 = cabGrid2 + 1
        Next tela1
        ' Cabeçalho
        GridRelatorioDados.Item(0, 8).Value = "Resultados"
        ' Result rows 9–20 pair a caption with its result label. The label texts are copied as
        ' displayed, including blank text if a label holds none at this moment.
        GridRelatorioDados.Item(0, 9).Value = "Dmin (m)"
        GridRelatorioDados.Item(0, 10).Value = "D50 (m)"
        GridRelatorioDados.Item(0, 11).Value = "Dmax (m)"
        GridRelatorioDados.Item(0, 12).Value = "C0"
        GridRelatorioDados.Item(0, 13).Value = "D50/Ye"
        GridRelatorioDados.Item(0, 14).Value = "Fr"
        GridRelatorioDados.Item(0, 15).Value = "hs (m)"
        GridRelatorioDados.Item(0, 16).Value = "hs/D50"
        GridRelatorioDados.Item(0, 17).Value = "LS adotado (m)"
        GridRelatorioDados.Item(0, 18).Value = "LB adotado (m)"
        GridRelatorioDados.Item(0, 19).Value = "LA (m)"
        GridRelatorioDados.Item(0, 20).Value = "WB (m)"
        ' Coluna das Respostas
        GridRelatorioDados.Item(1, 9).Value = lblDMinResp.Text
        GridRelatorioDados.Item(1, 10).Value = lblD50Resp.Text
        GridRelatorioDados.Item(1, 11).Value = lblDmaxResp.Text
        GridRelatorioDados.Item(1, 12).Value = lblC0Resp.Text
        GridRelatorioDados.Item(1, 13).Value = lblD50YeResp.Text
        GridRelatorioDados.Item(1, 14).Value = lblFrResp.Text
        GridRelatorioDados.Item(1, 15).Value = lblhsResp.Text
        GridRelatorioDados.Item(1, 16).Value = lblhsD50Resp.Text
        GridRelatorioDados.Item(1, 17).Value = lblLsAdotadoResp.Text
        GridRelatorioDados.Item(1, 18).Value = lblLbAdotadoResp.Text
        GridRelatorioDados.Item(1, 19).Value = lblLAResp.Text
        GridRelatorioDados.Item(1, 20).Value = lblWbResp.Text
        ' Preenchendo o Gap
        ' Merge Cell
        Gap = 0
        ' Row 21 is the second blank separator and sets off the two thickness rows that follow.
        For tela1 = 0 To 1
            GridRelatorioDados.Rows(21).Cells(Gap) = New HMergedCell()
            hmc = CType(GridRelatorioDados.Rows(21).Cells(Gap), HMergedCell)
            hmc.LeftColumn = 0 : hmc.RightColumn = 1
            Gap = Gap + 1
        Next tela1
        GridRelatorioDados.Item(0, 21).Value = ""
        ' Colocando Espessura de Forma Isolada
        ' Cabeçalho
        GridRelatorioDados.Item(0, 22).Value = "Espessura Adotada - Fundo Inclinado (m)"
        ' Rows 22–23 stay unmerged like the other data rows. Row 23 is the last of the 24 rows
        ' added, so another row here would also need the row-count loop raised.
        GridRelatorioDados.Item(0, 23).Value = "Espessura Adotada - Fundo Horizontal (m)"
        ' Coluna das Respostas
        GridRelatorioDados.Item(1, 22).Value = lblEspessuraInclinadoResp.Text
        GridRelatorioDados.Item(1, 23).Value = lblEspessuraHorizontalResp.Text
    End Sub

    ''' <summary>
    ''' Asks a Yes/No question first, and only Yes continues. On Yes a new Excel instance is started
    ''' through Office Interop. Worksheet cells are 1-based (row, column), unlike the 0-based grid.
    ''' The sheet mirrors the grid's results but shifts them down, so grid row 9 (Dmin) becomes
    ''' sheet row 12. The sheet has no curve-type row.
    ''' </summary>
    Private Sub exportarExcel()
        Dim opcao As Windows.Forms.DialogResult
        Dim ExcellApp As Microsoft.Office.Interop.Excel.Application
        Dim ExcellWorkSheet As Microsoft.Office.Interop.Excel.Worksheet
        Dim ExcellWorkBook As Microsoft.Office.Interop.Excel.Workbook
        ' Deseja exportar os resultados para o EXCEL?
        opcao = MessageBox.Show("Deseja exportar o relatório para uma planilha do Excel?", "Aviso!", MessageBoxButtons.YesNo, MessageBoxIcon.Asterisk)
        If opcao = Windows.Forms.DialogResult.Yes Then
            'Cria uma nova instancia do Excel
            ExcellApp = New Microsoft.Office.Interop.Excel.ApplicationClass
            ' Excel is made visible before any data goes in, so the user sees the sheet being
            ' written. Nothing here saves or closes the workbook.
            ExcellApp.Application.Visible = True
            ' Adicionando o WorkBook
            ExcellWorkBook = ExcellApp.Workbooks.Add
            ' Adicionando
            ExcellWorkSheet = ExcellWorkBook.Sheets(1)
            ' Colocando um texto na primeira célula (A1)
            ExcellWorkSheet.Cells(1, 1) = "     MiviLor - Sistema para Cálculos de Componentes Hidráulicos"
            ExcellWorkSheet.Cells(2, 1) = "Estruturas Hidráulicas - Bacias de Dissipação em Enrocamento"
            ' Row 3 is merged across columns A–G as an empty spacer under the two title rows.
            ExcellWorkSheet.Range(ExcellWorkSheet.Cells(3, 1), ExcellWorkSheet.Cells(3, 7)).Merge()
            ' Entrada de Dados
            ExcellWorkSheet.Cells(4, 1) = "                                                    Dados de Entrada                                                       "
            ' Input captions come from the form's label controls rather than fixed strings, so
            ' they match whatever those labels show. Each caption spans A–F and its value sits in
            ' column G.
            ExcellWorkSheet.Cells(5, 1) = lblLarguraMontante.Text
            ExcellWorkSheet.Range(ExcellWorkSheet.Cells(5, 1), ExcellWorkSheet.Cells(5, 6)).Merge()
            ExcellWorkSheet.Cells(6, 1) = lblProfMontante.Text
            ExcellWorkSheet.Range(ExcellWorkSheet.Cells(6, 1), ExcellWorkSheet.Cells(6, 6)).Merge()
            ExcellWorkSheet.Cells(7, 1) = lblDiamentroMedioEnrocamento.Text
            ExcellWorkSheet.Range(ExcellWorkSheet.Cells(7, 1), ExcellWorkSheet.Cells(7, 6)).Merge()
            ExcellWorkSheet.Cells(8, 1) = lblNivelAguaJusante.Text
            ExcellWorkSheet.Range(ExcellWorkSheet.Cells(8, 1), ExcellWorkSheet.Cells(8, 6)).Merge()
            ExcellWorkSheet.Cells(9, 1) = lblVelocidadeMontante.Text
            ExcellWorkSheet.Range(ExcellWorkSheet.Cells(9, 1), ExcellWorkSheet.Cells(9, 6)).Merge()
            ExcellWorkSheet.Cells(5, 7) = txtLarguraMontante.Text
            ExcellWorkSheet.Cells(6, 7) = txtProfMontante.Text
            ExcellWorkSheet.Cells(7, 7) = txtDiamentroMedioEnrocamento.Text
            ExcellWorkSheet.Cells(8, 7) = txtNivelAguaJusante.Text
            ExcellWorkSheet.Cells(9, 7) = txtVelocidadeMontante.Text
            ' Adicionando espaco em Branco
            ExcellWorkSheet.Range(ExcellWorkSheet.Cells(10, 1), ExcellWorkSheet.Cells(10, 7)).Merge()
            ' Row 11 is the results heading. Rows 12–23 follow the grid's result order from Dmin
            ' to WB, with each caption merged across A–F and its value in G.
            ExcellWorkSheet.Cells(11, 1) = "                                                          Resultados                                                             "
            ExcellWorkSheet.Cells(12, 1) = "Dmin (m)"
            ExcellWorkSheet.Range(ExcellWorkSheet.Cells(12, 1), ExcellWorkSheet.Cells(12, 6)).Merge()
            ExcellWorkSheet.Cells(12, 7) = lblDMinResp.Text
            ExcellWorkSheet.Cells(13, 1) = "D50 (m)"
            ExcellWorkSheet.Range(ExcellWorkSheet.Cells(13, 1), ExcellWorkSheet.Cells(13, 6)).Merge()
            ExcellWorkSheet.Cells(13, 7) = lblD50Resp.Text
            ExcellWorkSheet.Cells(14, 1) = "Dmax (m)"
            ExcellWorkSheet.Range(ExcellWorkSheet.Cells(14, 1), ExcellWorkSheet.Cells(14, 6)).Merge()
            ExcellWorkSheet.Cells(14, 7) = lblDmaxResp.Text
            ' The caption reads "Co" here while the grid shows "C0"; both take lblC0Resp.
            ExcellWorkSheet.Cells(15, 1) = "Co"
            ExcellWorkSheet.Range(ExcellWorkSheet.Cells(15, 1), ExcellWorkSheet.Cells(15, 6)).Merge()
            ExcellWorkSheet.Cells(15, 7) = lblC0Resp.Text
            ExcellWorkSheet.Cells(16, 1) = "D50 / Ye"
            ExcellWorkSheet.Range(ExcellWorkSheet.Cells(16, 1), ExcellWorkSheet.Cells(16, 6)).Merge()
            ExcellWorkSheet.Cells(16, 7) = lblD50YeResp.Text
            ExcellWorkSheet.Cells(17, 1) = "Fr"
            ExcellWorkSheet.Range(ExcellWorkSheet.Cells(17, 1), ExcellWorkSheet.Cells(17, 6)).Merge()
            ExcellWorkSheet.Cells(17, 7) = lblFrResp.Text
            ExcellWorkSheet.Cells(18, 1) = "hs (m)"
            ExcellWorkSheet.Range(ExcellWorkSheet.Cells(18, 1), ExcellWorkSheet.Cells(18, 6)).Merge()
            ExcellWorkSheet.Cells(18, 7) = lblhsResp.Text
            ExcellWorkSheet.Cells(19, 1) = "hs / D50"
            ExcellWorkSheet.Range(ExcellWorkSheet.Cells(19, 1), ExcellWorkSheet.Cells(19, 6)).Merge()
            ExcellWorkSheet.Cells(19, 7) = lblhsD50Resp.Text
            ' The Ls and LB rows take the same adopted-value labels that the grid captions as "LS
            ' adotado" and "LB adotado".
            ExcellWorkSheet.Cells(20, 1) = "Ls"
            ExcellWorkSheet.Range(ExcellWorkSheet.Cells(20, 1), ExcellWorkSheet.Cells(20, 6)).Merge()
            ExcellWorkSheet.Cells(20, 7) = lblLsAdotadoResp.Text
            ExcellWorkSheet.Cells(21, 1) = "LB"
            ExcellWorkSheet.Range(ExcellWorkSheet.Cells(21, 1), ExcellWorkSheet.Cells(21, 6)).Merge()
            ExcellWorkSheet.Cells(21, 7) = lblLbAdotadoResp.Text
            ExcellWorkSheet.Cells(22, 1) = "LA"
            ExcellWorkSheet.Range(ExcellWorkSheet.Cells(22, 1), ExcellWorkSheet.Cells(22, 6)).Merge()
            ExcellWorkSheet.Cells(22, 7) = lblLAResp.Text
            ExcellWorkSheet.Cells(23, 1) = "WB"
            ExcellWorkSheet.Range(ExcellWorkSheet.Cells(23, 1), ExcellWorkSheet.Cells(23, 6)).Merge()
            ExcellWorkSheet.Cells(23, 7) = lblWbResp.Text
            ' Espessura Fundo Inclinado
            ExcellWorkSheet.Cells(24, 1) = "Espessura do Fundo Inclinado Adotada (m)"
            ' Thickness rows 24–25 follow WB directly; unlike the grid, no blank row separates
            ' them.
            ExcellWorkSheet.Range(ExcellWorkSheet.Cells(24, 1), ExcellWorkSheet.Cells(24, 6)).Merge()
            ExcellWorkSheet.Cells(24, 7) = lblEspessuraInclinadoResp.Text
            ' Espessura Fundo Horizontal
            ExcellWorkSheet.Cells(25, 1) = "Espessura do Fundo Horizontal Adotada (m)"
            ExcellWorkSheet.Range(ExcellWorkSheet.Cells(25, 1), ExcellWorkSheet.Cells(25, 6)).Merge()
            ExcellWorkSheet.Cells(25, 7) = lblEspessuraHorizontalResp.Text
            ' Adicionando espaco em Branco
            ExcellWorkSheet.Range(ExcellWorkSheet.Cells(26, 1), ExcellWorkSheet.Cells(26, 7)).Merge()
            ' Rows 26 and 27 are merged across A–G as trailing spacers.
            ExcellWorkSheet.Range(ExcellWorkSheet.Cells(27, 1), ExcellWorkSheet.Cells(27, 7)).Merge()
            ' Liberando e fechando as variaveis utilizadas
            ExcellWorkSheet = Nothing
            ExcellWorkBook = Nothing
            ExcellApp = Nothing
        Else
            ' Reached on No, before any Excel object has been created.
            Exit Sub ' Sair da Rotina de Exportando para o EXCEL
        End If
    End Sub

    Private Sub salvarComo()
    End Sub

#End Region

#Region "Botoões do Menu"

    ''' <summary>
    ''' Shows the info form's default instance without blocking, so this form stays usable while it
    ''' is open.
    ''' </summary>
    Private Sub cmdInfo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdInfo.Click
        frmBaciasEmEnrocamentoInfo.Show()
    End Sub

    ''' <summary>
    ''' Same non-modal pattern for the help form on Ye, the upstream depth captioned in the report.
    ''' </summary>
    Private Sub cmdYeHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdYeHelp.Click
        frmBaciasEmEnrocamentoYeHelp.Show()
    End Sub

#End Region

#Region "Cáculos"

#End Region

End Class
