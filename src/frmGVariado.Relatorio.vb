' Builds the report tables for the gradually varied model and fills the computed points grid.
' Impressão writes the 1-based result arrays into GridPontosGV, and relatorioGV later copies those
' four columns into GridRelatorioPontos while listing input labels and values in
' GridRelatorioDados. relatorioGV must therefore run after Impressão to show the current points.
' The value of K picks a seven-row or eight-row input layout. The remaining handlers open the
' Manning table form or close this form.
Option Strict Off
Option Explicit On

Imports Aspose.Cells

Partial Friend Class frmGVariado
    Inherits System.Windows.Forms.Form

    'Rotina para criar o Relatório de dados do modelo gradualmente variado
    Private Sub relatorioGV()

        ' Both report grids are cleared first, so running the routine again rebuilds the report
        ' instead of appending to it.
        GridRelatorioDados.Rows.Clear()
        GridRelatorioPontos.Rows.Clear()

        configuraDataGrid(GridRelatorioDados)
        configuraDataGrid(GridRelatorioPontos)

        ' Any K other than 1, 2, 3 or 4 matches no case and leaves the input table empty, while
        ' the points table is still filled.
        Select Case K

            Case 1, 3, 4

                Dim CelulaMerged As HMergedCell

                For i = 0 To 6
                    GridRelatorioDados.Rows.Add()
                Next i

                ' Both cells of the title row become HMergedCell instances with the same
                ' LeftColumn and RightColumn, so the heading spans them as one cell.
                For z = 0 To 1
                    GridRelatorioDados.Rows(0).Cells(z) = New HMergedCell
                    CelulaMerged = GridRelatorioDados.Rows(0).Cells(z)
                    CelulaMerged.LeftColumn = 0
                    CelulaMerged.RightColumn = 1
                Next

                ' Item takes column first, then row: column 0 holds the labels and column 1 the
                ' typed values, with the interval always in the last row.
                GridRelatorioDados.Item(0, 0).Value = "Dados de Entrada"
                GridRelatorioDados.Item(0, 1).Value = lblgv_variável1.Text
                GridRelatorioDados.Item(0, 2).Value = lblgv_variável2.Text
                GridRelatorioDados.Item(0, 3).Value = lblgv_variável3.Text
                GridRelatorioDados.Item(0, 4).Value = lblgv_variável4.Text
                GridRelatorioDados.Item(0, 5).Value = lblgv_variável5.Text
                GridRelatorioDados.Item(0, 6).Value = lblgv_variável7.Text

                GridRelatorioDados.Item(1, 1).Value = txtgv_variável1.Text
                GridRelatorioDados.Item(1, 2).Value = txtgv_variável2.Text
                GridRelatorioDados.Item(1, 3).Value = txtgv_variável3.Text
                GridRelatorioDados.Item(1, 4).Value = txtgv_variável4.Text
                GridRelatorioDados.Item(1, 5).Value = txtgv_variável5.Text
                GridRelatorioDados.Item(1, 6).Value = txtgv_intervalo.Text

            ' This layout adds a sixth variable, so it needs eight rows (0 to 7) and the interval
            ' moves down to row 7.
            Case 2

                Dim CelulaMerged As HMergedCell

                For i = 0 To 7
                    GridRelatorioDados.Rows.Add()
                Next i

                For z = 0 To 1
                    GridRelatorioDados.Rows(0).Cells(z) = New HMergedCell
                    CelulaMerged = GridRelatorioDados.Rows(0).Cells(z)
                    CelulaMerged.LeftColumn = 0
                    CelulaMerged.RightColumn = 3
                Next

                GridRelatorioDados.Item(0, 0).Value = "Dados de Entrada"
                GridRelatorioDados.Item(0, 1).Value = lblgv_variável1.Text
                GridRelatorioDados.Item(0, 2).Value = lblgv_variável2.Text
                GridRelatorioDados.Item(0, 3).Value = lblgv_variável3.Text
                GridRelatorioDados.Item(0, 4).Value = lblgv_variável4.Text
                GridRelatorioDados.Item(0, 5).Value = lblgv_variável5.Text
                GridRelatorioDados.Item(0, 6).Value = lblgv_variável6.Text
                GridRelatorioDados.Item(0, 7).Value = lblgv_variável7.Text

                GridRelatorioDados.Item(1, 1).Value = txtgv_variável1.Text
                GridRelatorioDados.Item(1, 2).Value = txtgv_variável2.Text
                GridRelatorioDados.Item(1, 3).Value = txtgv_variável3.Text
                GridRelatorioDados.Item(1, 4).Value = txtgv_variável4.Text
                GridRelatorioDados.Item(1, 5).Value = txtgv_variável5.Text
                GridRelatorioDados.Item(1, 6).Value = txtgv_variável6.Text
                GridRelatorioDados.Item(1, 7).Value = txtgv_intervalo.Text


        End Select

        ' Each row is added before its cells are set, because index i must exist in
        ' GridRelatorioPontos; only the first four columns of GridPontosGV are copied.
        For i = 0 To GridPontosGV.Rows.Count - 1
            GridRelatorioPontos.Rows.Add()
            GridRelatorioPontos.Item(0, i).Value = GridPontosGV.Item(0, i).Value
            GridRelatorioPontos.Item(1, i).Value = GridPontosGV.Item(1, i).Value
            GridRelatorioPontos.Item(2, i).Value = GridPontosGV.Item(2, i).Value
            GridRelatorioPontos.Item(3, i).Value = GridPontosGV.Item(3, i).Value
        Next i

        GridRelatorioPontos.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

    End Sub

    ''' <summary>
    ''' The arrays are read from index 1 to Interações, so index 0 is ignored and each array must
    ''' hold at least Interações + 1 elements.
    ''' </summary>
    Public Sub Impressão(ByRef Variável1() As Single, ByRef variável2() As Single, ByRef Variável3() As Single, ByRef Variável4() As Single, ByRef Interações As Short)

        Dim I As Integer

        ' Rows are added only when there are more than two iterations; with one or two, the writes
        ' rely on rows already present in GridPontosGV.
        If Interações > 2 Then
            GridPontosGV.Rows.Add(Interações)
        End If

        ' Grid receives the index of the last row, counted after any rows were added above.
        Grid = GridPontosGV.Rows.Count - 1

        For I = 1 To Interações
            GridPontosGV.Item(0, I - 1).Value = CStr(System.Math.Round(Variável1(I), 3))
            GridPontosGV.Item(1, I - 1).Value = CStr(System.Math.Round(variável2(I), 5))
            GridPontosGV.Item(2, I - 1).Value = CStr(System.Math.Round(Variável3(I), 3))
            GridPontosGV.Item(3, I - 1).Value = CStr(System.Math.Round(Variável4(I), 3))
        Next I

    End Sub
    Private Sub SalvarComo()
    End Sub
    Private Sub cmdgv_TabManning_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdgv_TabManning.Click
        ' The shared value is set before Show, so it is already in place when
        ' frmSecoesRegularesTabM opens.
        Esc_Livres.Form = "Gradualmente Variado"
        frmSecoesRegularesTabM.Show()
    End Sub
    ''' <summary>
    ''' Both the finish and cancel buttons simply close the form, with no further handling.
    ''' </summary>
    Private Sub cmdgv_terminar_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdgv_terminar.Click
        Me.Close()
    End Sub
    Private Sub cmdgv_cancelar_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdgv_cancelar.Click
        Me.Close()


    End Sub
End Class
