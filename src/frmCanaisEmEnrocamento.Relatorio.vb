' Fills the report grid with a fixed 25-row, two-column summary of the channel calculation:
' captions in column 0 and values in column 1. Both are copied as text from the form's labels and
' text boxes, so the report shows whatever those controls display when it is built. Section
' headers and spacer rows replace both cells of their row with HMergedCell spanning columns 0 to
' 1, and only column 0 gets text.
Partial Public Class frmCanaisEmEnrocamento
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Row positions are fixed: inputs 0–5, D50 7–9, D0 and D100 11–15, results 17–24, spacers 6,
    ''' 10 and 16. Adding a row means raising the row count and shifting every later index.
    ''' </summary>
    Private Sub relatorioCanaisEnrocamento()
        configuraDataGrid(GridRelatorioDados)
        ' Clearing first lets the method run again without stacking a new set of rows under the
        ' old ones.
        GridRelatorioDados.Rows.Clear()

        'Inserir linhas no relatório
        For i As Integer = 0 To 24 Step 1
            ' This adds rows 0 through 24, which is exactly enough for the highest index written
            ' below; writing to a row past 24 would fail because it does not exist.
            GridRelatorioDados.Rows.Add()
        Next

        Dim cell As HMergedCell
        'Dados de Entrada
        For LastCol As Integer = 0 To 1 Step 1
            ' Both cells of the row are replaced and given the same span from column 0 to 1. The
            ' cast that follows is needed because Cells returns the base cell type.
            GridRelatorioDados.Rows(0).Cells(LastCol) = New HMergedCell
            cell = CType(GridRelatorioDados.Rows(0).Cells(LastCol), HMergedCell)
            cell.LeftColumn = 0
            cell.RightColumn = 1
        Next LastCol
        ' The grid indexer takes the column first and the row second, so this writes column 0 of
        ' row 0.
        GridRelatorioDados(0, 0).Value = "Dados de Entrada"
        ' Input captions come from the form's labels rather than fixed strings, so changing a
        ' label's text changes the report too.
        GridRelatorioDados(0, 1).Value = lblVazaoProjeto.Text
        GridRelatorioDados(0, 2).Value = lblBaseMenor.Text
        GridRelatorioDados(0, 3).Value = lblInclinacaoLateral.Text
        GridRelatorioDados(0, 4).Value = lblDeclividade.Text
        GridRelatorioDados(0, 5).Value = lblCu.Text

        ' This sets the default style for the whole column, so headers and spacers in column 0 are
        ' left-aligned as well.
        GridRelatorioDados.Columns(0).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft

        ' Values are the raw text box contents, not parsed numbers, so they appear exactly as
        ' typed.
        GridRelatorioDados(1, 1).Value = txtVazaoProjeto.Text
        GridRelatorioDados(1, 2).Value = txtBaseMenor.Text
        GridRelatorioDados(1, 3).Value = txtInclinacaoLateral.Text
        GridRelatorioDados(1, 4).Value = txtDeclividade.Text
        GridRelatorioDados(1, 5).Value = txtCu.Text

        GridRelatorioDados.Columns(1).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

        'Linha vazia
        For LastCol As Integer = 0 To 1 Step 1
            GridRelatorioDados.Rows(6).Cells(LastCol) = New HMergedCell
            cell = CType(GridRelatorioDados.Rows(6).Cells(LastCol), HMergedCell)
            cell.LeftColumn = 0
            cell.RightColumn = 1
        Next LastCol
        GridRelatorioDados(0, 6).Value = "   "

        'Definição do D50
        For LastCol As Integer = 0 To 1 Step 1
            GridRelatorioDados.Rows(7).Cells(LastCol) = New HMergedCell
            cell = CType(GridRelatorioDados.Rows(7).Cells(LastCol), HMergedCell)
            cell.LeftColumn = 0
            cell.RightColumn = 1
        Next LastCol
        GridRelatorioDados(0, 7).Value = "Definição do D50"

        GridRelatorioDados(0, 8).Value = "Diâmetro Médio do Enrocamento - D50 Calculado (m)"
        GridRelatorioDados(0, 9).Value = "Diâmetro Médio do Enrocamento - D50 Adotado (m)"
        ' Each calculated value comes from a result label, and the adopted value beside it comes
        ' from an editable text box.
        GridRelatorioDados(1, 8).Value = lblD50Resp.Text
        GridRelatorioDados(1, 9).Value = txtd50Adotado.Text

        'Linha vazia
        For LastCol As Integer = 0 To 1 Step 1
            GridRelatorioDados.Rows(10).Cells(LastCol) = New HMergedCell
            cell = CType(GridRelatorioDados.Rows(10).Cells(LastCol), HMergedCell)
            cell.LeftColumn = 0
            cell.RightColumn = 1
        Next LastCol
        GridRelatorioDados(0, 10).Value = "   "

        'Definição do D0 e do D100
        For LastCol As Integer = 0 To 1 Step 1
            GridRelatorioDados.Rows(11).Cells(LastCol) = New HMergedCell
            cell = CType(GridRelatorioDados.Rows(11).Cells(LastCol), HMergedCell)
            cell.LeftColumn = 0
            cell.RightColumn = 1
        Next LastCol
        GridRelatorioDados(0, 11).Value = "Definição do D0 e do D100"
        GridRelatorioDados(0, 12).Value = "Diâmetro Mínimo do Enrocamento - D0 Calculado (m)"
        GridRelatorioDados(0, 13).Value = "Diâmetro Mínimo do Enrocamento - D0 Adotado (m)"
        GridRelatorioDados(1, 12).Value = lblD0Resp.Text
        GridRelatorioDados(1, 13).Value = txtd0Adotado.Text

        GridRelatorioDados(0, 14).Value = "Diâmetro Máximo do Enrocamento - D100 Calculado (m)"
        GridRelatorioDados(0, 15).Value = "Diâmetro Máximo do Enrocamento - D100 Adotado (m)"
        GridRelatorioDados(1, 14).Value = lblD100Resp.Text
        GridRelatorioDados(1, 15).Value = txtd100Adotado.Text

        'Linha vazia
        For LastCol As Integer = 0 To 1 Step 1
            GridRelatorioDados.Rows(16).Cells(LastCol) = New HMergedCell
            cell = CType(GridRelatorioDados.Rows(16).Cells(LastCol), HMergedCell)
            cell.LeftColumn = 0
            cell.RightColumn = 1
        Next LastCol
        GridRelatorioDados(0, 16).Value = "   "

        'Resultados
        For LastCol As Integer = 0 To 1 Step 1
            GridRelatorioDados.Rows(17).Cells(LastCol) = New HMergedCell
            cell = CType(GridRelatorioDados.Rows(17).Cells(LastCol), HMergedCell)
            cell.LeftColumn = 0
            cell.RightColumn = 1
        Next LastCol
        GridRelatorioDados(0, 17).Value = "Resultados"

        GridRelatorioDados(0, 18).Value = lblBaseInferior.Text
        GridRelatorioDados(0, 19).Value = lblBaseSuperior.Text
        GridRelatorioDados(0, 20).Value = lblNumeroManning.Text
        GridRelatorioDados(0, 21).Value = lblProfNormal.Text
        GridRelatorioDados(0, 22).Value = lblVelocidadeEscoamento.Text
        ' These two captions are fixed strings, unlike the other result captions, which come from
        ' labels.
        GridRelatorioDados(0, 23).Value = "Espessura do Enrocamento (1.5*D100) - e enroc (m)"
        GridRelatorioDados(0, 24).Value = "Espessura do Enrocamento (2*D50)- e enroc (m)"

        GridRelatorioDados(1, 18).Value = lblBaseInferiorResp.Text
        GridRelatorioDados(1, 19).Value = lblBaseSuperiorResp.Text
        GridRelatorioDados(1, 20).Value = lblNumeroManningResp.Text
        GridRelatorioDados(1, 21).Value = lblProfNormalResp.Text
        GridRelatorioDados(1, 22).Value = lblVelocidadeEscoamentoResp.Text
        ' Rows 23 and 24 pair each thickness result with the caption set at the same row above.
        GridRelatorioDados(1, 23).Value = lblEenrocamentoResp.Text
        GridRelatorioDados(1, 24).Value = lblEenroc2Resp.Text

    End Sub

    Private Sub salvarComo()

    End Sub

End Class
