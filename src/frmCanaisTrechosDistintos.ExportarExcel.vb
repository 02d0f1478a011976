Option Strict Off
Option Explicit On
Imports System.globalization
Imports Aspose.Cells
Partial Public Class frmCanaisTrechosDistintos
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' Button3 only closes the form; Close raises the form's closing events first, so a FormClosing
	''' handler elsewhere in the class could still cancel it.
	''' </summary>
	Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
		Close()
	End Sub

	''' <summary>
	''' Copies the five values shown for the picked stretch into the input fields, overwriting
	''' whatever the fields held before.
	''' </summary>
	Private Sub cmboxTrecho_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmboxTrecho.SelectedValueChanged

        ' Declared as Integer so the cases below compare whole numbers rather than the combo text.
        Dim trecho As Integer

        ' Option Strict Off lets the combo text convert straight to Integer. Empty or non-numeric
        ' text makes the conversion throw before any field changes. Fractional text is rounded to
        ' even, so "2.5" picks stretch 2.
        trecho = cmboxTrecho.Text
        ' Only stretches 1 to 20 have labels. Any other number matches no case and leaves all five
        ' input fields with their previous values.
        Select Case trecho
            ' Every case copies the same five values in the same order: flow, initial width,
            ' height, residual energy, final depth. A new stretch needs its own case and its own
            ' five labels.
            Case 1
                ' Label text is copied as is, without parsing, so the number format shown on the
                ' label reaches the input field unchanged.
                txtVazaoEntrada.Text = lblVazaoTrecho01.Text
                txtLarguraInicialEntrada.Text = lblLarguraInicialTrecho01.Text
                txtAlturaTrechoEntrada.Text = lblAlturaTrecho01.Text
                txtEnergiaResidualEntrada.Text = lblEnergiaResidualTrecho01.Text
                txtProfFinalEntrada.Text = lblProfFinalTrecho01.Text
            ' Cases 2 to 20 repeat Case 1, with a label suffix that matches the case number, so
            ' Case 2 reads the Trecho02 labels. ImpressaoDadosEntradaTabela writes these same
            ' labels from parsed numbers, so picking a stretch after that method has run for it
            ' reloads the values it stored.
            Case 2
                txtVazaoEntrada.Text = lblVazaoTrecho02.Text
                txtLarguraInicialEntrada.Text = lblLarguraInicialTrecho02.Text
                txtAlturaTrechoEntrada.Text = lblAlturaTrecho02.Text
                txtEnergiaResidualEntrada.Text = lblEnergiaResidualTrecho02.Text
                txtProfFinalEntrada.Text = lblProfFinalTrecho02.Text
            Case 3
                txtVazaoEntrada.Text = lblVazaoTrecho03.Text
                txtLarguraInicialEntrada.Text = lblLarguraInicialTrecho03.Text
                txtAlturaTrechoEntrada.Text = lblAlturaTrecho03.Text
                txtEnergiaResidualEntrada.Text = lblEnergiaResidualTrecho03.Text
                txtProfFinalEntrada.Text = lblProfFinalTrecho03.Text
            Case 4
                txtVazaoEntrada.Text = lblVazaoTrecho04.Text
                txtLarguraInicialEntrada.Text = lblLarguraInicialTrecho04.Text
                txtAlturaTrechoEntrada.Text = lblAlturaTrecho04.Text
                txtEnergiaResidualEntrada.Text = lblEnergiaResidualTrecho04.Text
                txtProfFinalEntrada.Text = lblProfFinalTrecho04.Text
            Case 5
                txtVazaoEntrada.Text = lblVazaoTrecho05.Text
                txtLarguraInicialEntrada.Text = lblLarguraInicialTrecho05.Text
                txtAlturaTrechoEntrada.Text = lblAlturaTrecho05.Text
                txtEnergiaResidualEntrada.Text = lblEnergiaResidualTrecho05.Text
                txtProfFinalEntrada.Text = lblProfFinalTrecho05.Text
            Case 6
                txtVazaoEntrada.Text = lblVazaoTrecho06.Text
                txtLarguraInicialEntrada.Text = lblLarguraInicialTrecho06.Text
                txtAlturaTrechoEntrada.Text = lblAlturaTrecho06.Text
                txtEnergiaResidualEntrada.Text = lblEnergiaResidualTrecho06.Text
                txtProfFinalEntrada.Text = lblProfFinalTrecho06.Text
            Case 7
                txtVazaoEntrada.Text = lblVazaoTrecho07.Text
                txtLarguraInicialEntrada.Text = lblLarguraInicialTrecho07.Text
                txtAlturaTrechoEntrada.Text = lblAlturaTrecho07.Text
                txtEnergiaResidualEntrada.Text = lblEnergiaResidualTrecho07.Text
                txtProfFinalEntrada.Text = lblProfFinalTrecho07.Text
            Case 8
                txtVazaoEntrada.Text = lblVazaoTrecho08.Text
                txtLarguraInicialEntrada.Text = lblLarguraInicialTrecho08.Text
                txtAlturaTrechoEntrada.Text = lblAlturaTrecho08.Text
                txtEnergiaResidualEntrada.Text = lblEnergiaResidualTrecho08.Text
                txtProfFinalEntrada.Text = lblProfFinalTrecho08.Text
            Case 9
                txtVazaoEntrada.Text = lblVazaoTrecho09.Text
                txtLarguraInicialEntrada.Text = lblLarguraInicialTrecho09.Text
                txtAlturaTrechoEntrada.Text = lblAlturaTrecho09.Text
                txtEnergiaResidualEntrada.Text = lblEnergiaResidualTrecho09.Text
                txtProfFinalEntrada.Text = lblProfFinalTrecho09.Text
            Case 10
                txtVazaoEntrada.Text = lblVazaoTrecho10.Text
                txtLarguraInicialEntrada.Text = lblLarguraInicialTrecho10.Text
                txtAlturaTrechoEntrada.Text = lblAlturaTrecho10.Text
                txtEnergiaResidualEntrada.Text = lblEnergiaResidualTrecho10.Text
                txtProfFinalEntrada.Text = lblProfFinalTrecho10.Text
            Case 11
                txtVazaoEntrada.Text = lblVazaoTrecho11.Text
                txtLarguraInicialEntrada.Text = lblLarguraInicialTrecho11.Text
                txtAlturaTrechoEntrada.Text = lblAlturaTrecho11.Text
                txtEnergiaResidualEntrada.Text = lblEnergiaResidualTrecho11.Text
                txtProfFinalEntrada.Text = lblProfFinalTrecho11.Text
            Case 12
                txtVazaoEntrada.Text = lblVazaoTrecho12.Text
                txtLarguraInicialEntrada.Text = lblLarguraInicialTrecho12.Text
                txtAlturaTrechoEntrada.Text = lblAlturaTrecho12.Text
                txtEnergiaResidualEntrada.Text = lblEnergiaResidualTrecho12.Text
                txtProfFinalEntrada.Text = lblProfFinalTrecho12.Text
            Case 13
                txtVazaoEntrada.Text = lblVazaoTrecho13.Text
                txtLarguraInicialEntrada.Text = lblLarguraInicialTrecho13.Text
                txtAlturaTrechoEntrada.Text = lblAlturaTrecho13.Text
                txtEnergiaResidualEntrada.Text = lblEnergiaResidualTrecho13.Text
                txtProfFinalEntrada.Text = lblProfFinalTrecho13.Text
            Case 14
                txtVazaoEntrada.Text = lblVazaoTrecho14.Text
                txtLarguraInicialEntrada.Text = lblLarguraInicialTrecho14.Text
                txtAlturaTrechoEntrada.Text = lblAlturaTrecho14.Text
                txtEnergiaResidualEntrada.Text = lblEnergiaResidualTrecho14.Text
                txtProfFinalEntrada.Text = lblProfFinalTrecho14.Text
            Case 15
                txtVazaoEntrada.Text = lblVazaoTrecho15.Text
                txtLarguraInicialEntrada.Text = lblLarguraInicialTrecho15.Text
                txtAlturaTrechoEntrada.Text = lblAlturaTrecho15.Text
                txtEnergiaResidualEntrada.Text = lblEnergiaResidualTrecho15.Text
                txtProfFinalEntrada.Text = lblProfFinalTrecho15.Text
            Case 16
                txtVazaoEntrada.Text = lblVazaoTrecho16.Text
                txtLarguraInicialEntrada.Text = lblLarguraInicialTrecho16.Text
                txtAlturaTrechoEntrada.Text = lblAlturaTrecho16.Text
                txtEnergiaResidualEntrada.Text = lblEnergiaResidualTrecho16.Text
                txtProfFinalEntrada.Text = lblProfFinalTrecho16.Text
            Case 17
                txtVazaoEntrada.Text = lblVazaoTrecho17.Text
                txtLarguraInicialEntrada.Text = lblLarguraInicialTrecho17.Text
                txtAlturaTrechoEntrada.Text = lblAlturaTrecho17.Text
                txtEnergiaResidualEntrada.Text = lblEnergiaResidualTrecho17.Text
                txtProfFinalEntrada.Text = lblProfFinalTrecho17.Text
            Case 18
                txtVazaoEntrada.Text = lblVazaoTrecho18.Text
                txtLarguraInicialEntrada.Text = lblLarguraInicialTrecho18.Text
                txtAlturaTrechoEntrada.Text = lblAlturaTrecho18.Text
                txtEnergiaResidualEntrada.Text = lblEnergiaResidualTrecho18.Text
                txtProfFinalEntrada.Text = lblProfFinalTrecho18.Text
            Case 19
                txtVazaoEntrada.Text = lblVazaoTrecho19.Text
                txtLarguraInicialEntrada.Text = lblLarguraInicialTrecho19.Text
                txtAlturaTrechoEntrada.Text = lblAlturaTrecho19.Text
                txtEnergiaResidualEntrada.Text = lblEnergiaResidualTrecho19.Text
                txtProfFinalEntrada.Text = lblProfFinalTrecho19.Text
            ' Case 20 is the highest stretch handled here. It reads the Trecho20 labels, which
            ' ImpressaoDadosEntradaTabela fills when the combo reads 20.
            Case 20
                txtVazaoEntrada.Text = lblVazaoTrecho20.Text
                txtLarguraInicialEntrada.Text = lblLarguraInicialTrecho20.Text
                txtAlturaTrechoEntrada.Text = lblAlturaTrecho20.Text
                txtEnergiaResidualEntrada.Text = lblEnergiaResidualTrecho20.Text
                txtProfFinalEntrada.Text = lblProfFinalTrecho20.Text
        End Select
    End Sub

	''' <summary>
	''' The button only delegates, so exportarExcel can also be called without a sender or event
	''' arguments.
	''' </summary>
	Private Sub cmdexportarExcel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdexportarExcel.Click
		exportarExcel()
	End Sub

    ''' <summary>
    ''' Builds a new Excel workbook through COM interop from the three report grids, but only after
    ''' the user confirms. Rows 1 and 2 hold fixed titles and row 3 is a merged blank strip. No gap
    ''' row is left between grids, so three rows in GridRelatorioDados fill rows 4 to 6 and the
    ''' first row of GridRelatorioTrechos lands on row 7.
    ''' </summary>
    Private Sub exportarExcel()

        ' Nothing is started in Excel until the user answers, so declining costs no COM work.
        Dim decisao As DialogResult = MessageBox.Show("Deseja exportar o relatório para uma planilha do Excel?", "Aviso!", MessageBoxButtons.YesNo, MessageBoxIcon.Information)

        If decisao = DialogResult.Yes Then

            ' The new Excel instance is made visible, and its references are dropped at the end,
            ' leaving the workbook open for the user to save.
            Dim objExcel08 As New Microsoft.Office.Interop.Excel.Application
            ' Making Excel visible before any write lets the user watch the cells fill. Without
            ' it, the instance would run with no window for the user to save from.
            objExcel08.Application.Visible = True
            ' Workbooks.Add creates a new workbook from Excel's default template. Sheets(1) is the
            ' first sheet because Excel collections start at 1, and the late-bound result is
            ' converted to Worksheet under Option Strict Off.
            Dim objTrabalhoExcel As Microsoft.Office.Interop.Excel.Workbook = objExcel08.Workbooks.Add
            Dim objPlanilha As Microsoft.Office.Interop.Excel.Worksheet = objTrabalhoExcel.Sheets(1)

            ' Assigning a string to Cells(row, column) sets the cell's default Value through late
            ' binding, and the leading spaces stay in the cell text. Both titles sit in column A
            ' only and are not merged.
            objPlanilha.Cells(1, 1) = "     MiviLor - Sistema para Cálculos de Componentes Hidráulicos"
            objPlanilha.Cells(2, 1) = "    Escoamento em Degraus - Canais com Trechos Distintos"
            ' The merge spans A to G, the same width as the two-column layout below (caption A to
            ' F, value G). Row 3 receives no value.
            objPlanilha.Range(objPlanilha.Cells(3, 1), objPlanilha.Cells(3, 7)).Merge()

            ' The three report grids follow one another from row 4. In the two-column grids the
            ' caption is merged across columns A to F and the value goes in column G; the five
            ' columns of the reach grid go in columns A to E.
            Dim linha As Integer = 4
            ' The array literal fixes the output order, so a grid added here would have its rows
            ' placed right after the last Result row.
            For Each grade As DataGridView In {GridRelatorioDados, GridRelatorioTrechos, GridRelatorioResult}
                ' Rows.Count includes the grid's new-row placeholder when AllowUserToAddRows is
                ' on, so that row is exported as well.
                For i As Integer = 0 To grade.Rows.Count - 1
                    ' The layout is chosen per grid by its column count. Exactly 2 columns gives
                    ' the caption/value layout; any other count, such as 1 or 5, writes each grid
                    ' column to its own sheet column.
                    If grade.Columns.Count = 2 Then
                        ' grade(column, row) is the DataGridView indexer with the column first, so
                        ' grade(0, i) is the caption of row i and grade(1, i) its value.
                        objPlanilha.Cells(linha, 1) = grade(0, i).Value
                        ' The caption is written before the merge, and Excel keeps the top-left
                        ' cell's value when merging, so column A's caption shows across A to F.
                        objPlanilha.Range(objPlanilha.Cells(linha, 1), objPlanilha.Cells(linha, 6)).Merge()
                        objPlanilha.Cells(linha, 7) = grade(1, i).Value
                    Else
                        For j As Integer = 0 To grade.Columns.Count - 1
                            ' Column j goes to sheet column j + 1 because grid columns start at 0
                            ' and sheet columns start at 1, so a five-column grid fills A to E.
                            objPlanilha.Cells(linha, j + 1) = grade(j, i).Value
                        Next
                    End If
                    ' linha advances once per grid row and is never reset between grids, which is
                    ' what chains the three grids end to end.
                    linha = linha + 1
                Next
            Next

            ' Only the .NET references are cleared. No Close or Quit is called here, so Excel
            ' stays open with the workbook unsaved.
            objPlanilha = Nothing
            objTrabalhoExcel = Nothing
            objExcel08 = Nothing
        Else
            ' Answering No returns before any Excel object is created.
            Exit Sub
        End If

    End Sub

	Private Sub SalvarComo()

    End Sub

	Private Sub cmdSalvarComo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        SalvarComo()
	End Sub


    Private Sub Label3_Click(sender As System.Object, e As System.EventArgs) Handles Label3.Click

    End Sub
End Class
