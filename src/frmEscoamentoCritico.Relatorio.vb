' Shows calculated results in the form's labels, checks numeric typing in the input boxes, and
' builds a two-column report grid, choosing the layout by K (1, 2, 3 or 4). Results flow into the
' value labels through Impressão_de_resultados. Relatório later reads those labels, their caption
' labels and the input text boxes into GridRelatorioDados, so it reflects whatever the labels hold
' when it runs. The KeyPress handlers turn a typed dot into a comma, allow one comma, and reset
' the progress bar, timer and OK button after most keys. The Excel button forwards to
' exportarExcel.
Option Strict Off
Option Explicit On

Imports System.Drawing.Font
Imports Microsoft.Office
Imports Microsoft.Office.Interop
Imports Microsoft.Office.Interop.Excel
Imports Aspose.Cells
Imports Aspose.Cells.Drawing
Imports System.Windows.Forms.DataVisualization.Charting


Partial Friend Class frmEscoamentoCritico

    Inherits System.Windows.Forms.Form



    ''' <summary>
    ''' Writes the Single arguments into the value labels that Relatório later copies. Option Strict
    ''' Off lets each Single convert implicitly to text. K=1 fills seven labels and ignores A8 and
    ''' A9. K=2 fills all nine. K=3 or 4 fills eight and ignores A9. Any other K leaves every label
    ''' unchanged.
    ''' </summary>
    Sub Impressão_de_resultados(ByRef A1 As Single, ByRef A2 As Single, ByRef A3 As Single, ByRef A4 As Single, ByRef A5 As Single, ByRef A6 As Single, ByRef A7 As Single, ByRef A8 As Single, ByRef A9 As Single)

        Select Case K
            Case 1
                lblcr_resultados11.Text = A1
                lblcr_resultados22.Text = A2
                lblcr_resultados33.Text = A3
                lblcr_resultados44.Text = A4
                lblcr_resultados55.Text = A5
                lblcr_resultados66.Text = A6
                lblcr_resultados77.Text = A7
            Case 2
                lblcr_resultados11.Text = A1
                lblcr_resultados22.Text = A2
                lblcr_resultados33.Text = A3
                lblcr_resultados44.Text = A4
                lblcr_resultados55.Text = A5
                lblcr_resultados66.Text = A6
                lblcr_resultados77.Text = A7
                lblcr_resultados88.Text = A8
                lblcr_resultados99.Text = A9
            Case 3, 4
                lblcr_resultados11.Text = A1
                lblcr_resultados22.Text = A2
                lblcr_resultados33.Text = A3
                lblcr_resultados44.Text = A4
                lblcr_resultados55.Text = A5
                lblcr_resultados66.Text = A6
                lblcr_resultados77.Text = A7
                lblcr_resultados88.Text = A8
        End Select
    End Sub


    ''' <summary>
    ''' Sets Calibri 11 black-on-white for cells and Calibri 12 for column headers.
    ''' </summary>
    Public Sub configuraDataGrid(dataGrid As DataGridView)

        With dataGrid.DefaultCellStyle
            .Font = New System.Drawing.Font("Calibri", 11.0F, FontStyle.Regular)
            .ForeColor = System.Drawing.Color.Black
            .BackColor = System.Drawing.Color.White
            ' The selection colours equal the normal colours, so selected cells look the same as
            ' unselected ones.
            .SelectionBackColor = System.Drawing.Color.White
            .SelectionForeColor = System.Drawing.Color.Black
        End With

        'Altera as propriedades na parecentes no cabeçalho do grid
        With dataGrid.ColumnHeadersDefaultCellStyle
            .Font = New System.Drawing.Font("Calibri", 12.0F, FontStyle.Regular)
        End With

    End Sub

    ''' <summary>
    ''' Rebuilds the grid on every call: it clears all rows, then adds a merged title row 0. The
    ''' first Select Case adds rows and places the inputs, a blank spacer and a "Resultados"
    ''' heading. The second Select Case fills the result rows. The row offsets in both Select blocks
    ''' must agree.
    ''' </summary>
    Public Sub Relatório()

        configuraDataGrid(GridRelatorioDados)
        Dim mergedCell As HMergedCell
        GridRelatorioDados.Rows.Clear()
        GridRelatorioDados.Rows.Add()

        ' Both cells of the row are replaced, and each is given the same 0 to 1 column span.
        For c = 0 To 1
            GridRelatorioDados.Rows(0).Cells(c) = New HMergedCell
            mergedCell = GridRelatorioDados.Rows(0).Cells(c)
            mergedCell.LeftColumn = 0
            mergedCell.RightColumn = 1
        Next
        GridRelatorioDados(0, 0).Value = "Dados de Entrada"

        Select Case K
            Case 1, 3, 4

                ' With row 0 already present, adding 14 rows gives indices 0 to 14. K=1 uses rows
                ' up to 11, and K=3/4 up to 12.
                For L = 0 To 13
                    GridRelatorioDados.Rows.Add()
                Next


                ' The indexer is (column, row): column 0 holds the caption label text, and column
                ' 1 holds the typed value.
                GridRelatorioDados(0, 1).Value = lblcr_variável1.Text
                GridRelatorioDados(0, 2).Value = lblcr_variável2.Text

                GridRelatorioDados(1, 1).Value = txtcr_variável1.Text
                GridRelatorioDados(1, 2).Value = txtcr_variável2.Text

                ' Row 3 becomes a blank merged spacer, and row 4 the merged "Resultados" heading.
                ' Results therefore start at row 5.
                For c As Integer = 0 To 1
                    GridRelatorioDados.Rows(3).Cells(c) = New HMergedCell
                    mergedCell = GridRelatorioDados.Rows(3).Cells(c)
                    mergedCell.LeftColumn = 0
                    mergedCell.RightColumn = 1
                Next
                GridRelatorioDados(0, 3).Value = ""

                For c As Integer = 0 To 1
                    GridRelatorioDados.Rows(4).Cells(c) = New HMergedCell
                    mergedCell = GridRelatorioDados.Rows(4).Cells(c)
                    mergedCell.LeftColumn = 0
                    mergedCell.RightColumn = 1
                Next
                GridRelatorioDados(0, 4).Value = "Resultados"

            Case 2
                ' K=2 has a third input, so 16 rows are added (indices 0 to 16), and results run
                ' through row 14.
                For L = 0 To 15
                    GridRelatorioDados.Rows.Add()
                Next

                GridRelatorioDados(0, 1).Value = lblcr_variável1.Text
                GridRelatorioDados(0, 2).Value = lblcr_variável2.Text
                GridRelatorioDados(0, 3).Value = lblcr_variável3.Text

                GridRelatorioDados(1, 1).Value = txtcr_variável1.Text
                GridRelatorioDados(1, 2).Value = txtcr_variável2.Text
                GridRelatorioDados(1, 3).Value = txtcr_variável3.Text

                ' The third input pushes the spacer to row 4 and the heading to row 5, so results
                ' start at row 6.
                For c As Integer = 0 To 1
                    GridRelatorioDados.Rows(4).Cells(c) = New HMergedCell
                    mergedCell = GridRelatorioDados.Rows(4).Cells(c)
                    mergedCell.LeftColumn = 0
                    mergedCell.RightColumn = 1
                Next
                GridRelatorioDados(0, 4).Value = ""

                For c As Integer = 0 To 1
                    GridRelatorioDados.Rows(5).Cells(c) = New HMergedCell
                    mergedCell = GridRelatorioDados.Rows(5).Cells(c)
                    mergedCell.LeftColumn = 0
                    mergedCell.RightColumn = 1
                Next
                GridRelatorioDados(0, 5).Value = "Resultados"

        End Select

        ' Column 0 gets each result caption, and column 1 the matching value label filled by
        ' Impressão_de_resultados. K=1 uses rows 5–11, K=2 uses rows 6–14, and K=3/4 uses rows
        ' 5–12. These must match the heading rows set above.
        Select Case K
            Case 1
                GridRelatorioDados(0, 5).Value = lblcr_resultados1.Text
                GridRelatorioDados(0, 6).Value = lblcr_resultados2.Text
                GridRelatorioDados(0, 7).Value = lblcr_resultados3.Text
                GridRelatorioDados(0, 8).Value = lblcr_resultados4.Text
                GridRelatorioDados(0, 9).Value = lblcr_resultados5.Text
                GridRelatorioDados(0, 10).Value = lblcr_resultados6.Text
                GridRelatorioDados(0, 11).Value = lblcr_resultados7.Text

                GridRelatorioDados(1, 5).Value = lblcr_resultados11.Text
                GridRelatorioDados(1, 6).Value = lblcr_resultados22.Text
                GridRelatorioDados(1, 7).Value = lblcr_resultados33.Text
                GridRelatorioDados(1, 8).Value = lblcr_resultados44.Text
                GridRelatorioDados(1, 9).Value = lblcr_resultados55.Text
                GridRelatorioDados(1, 10).Value = lblcr_resultados66.Text
                GridRelatorioDados(1, 11).Value = lblcr_resultados77.Text

            Case 2
                GridRelatorioDados(0, 6).Value = lblcr_resultados1.Text
                GridRelatorioDados(0, 7).Value = lblcr_resultados2.Text
                GridRelatorioDados(0, 8).Value = lblcr_resultados3.Text
                GridRelatorioDados(0, 9).Value = lblcr_resultados4.Text
                GridRelatorioDados(0, 10).Value = lblcr_resultados5.Text
                GridRelatorioDados(0, 11).Value = lblcr_resultados6.Text
                GridRelatorioDados(0, 12).Value = lblcr_resultados7.Text
                GridRelatorioDados(0, 13).Value = lblcr_resultados8.Text
                GridRelatorioDados(0, 14).Value = lblcr_resultados9.Text

                GridRelatorioDados(1, 6).Value = lblcr_resultados11.Text
                GridRelatorioDados(1, 7).Value = lblcr_resultados22.Text
                GridRelatorioDados(1, 8).Value = lblcr_resultados33.Text
                GridRelatorioDados(1, 9).Value = lblcr_resultados44.Text
                GridRelatorioDados(1, 10).Value = lblcr_resultados55.Text
                GridRelatorioDados(1, 11).Value = lblcr_resultados66.Text
                GridRelatorioDados(1, 12).Value = lblcr_resultados77.Text
                GridRelatorioDados(1, 13).Value = lblcr_resultados88.Text
                GridRelatorioDados(1, 14).Value = lblcr_resultados99.Text

            Case 3, 4
                GridRelatorioDados(0, 5).Value = lblcr_resultados1.Text
                GridRelatorioDados(0, 6).Value = lblcr_resultados2.Text
                GridRelatorioDados(0, 7).Value = lblcr_resultados3.Text
                GridRelatorioDados(0, 8).Value = lblcr_resultados4.Text
                GridRelatorioDados(0, 9).Value = lblcr_resultados5.Text
                GridRelatorioDados(0, 10).Value = lblcr_resultados6.Text
                GridRelatorioDados(0, 11).Value = lblcr_resultados7.Text
                GridRelatorioDados(0, 12).Value = lblcr_resultados8.Text

                GridRelatorioDados(1, 5).Value = lblcr_resultados11.Text
                GridRelatorioDados(1, 6).Value = lblcr_resultados22.Text
                GridRelatorioDados(1, 7).Value = lblcr_resultados33.Text
                GridRelatorioDados(1, 8).Value = lblcr_resultados44.Text
                GridRelatorioDados(1, 9).Value = lblcr_resultados55.Text
                GridRelatorioDados(1, 10).Value = lblcr_resultados66.Text
                GridRelatorioDados(1, 11).Value = lblcr_resultados77.Text
                GridRelatorioDados(1, 12).Value = lblcr_resultados88.Text

        End Select
    End Sub

    Private Sub SalvarComo()


    End Sub

    Private Sub _SSTabcr_TabPage0_Click(sender As Object, e As System.EventArgs) Handles _SSTabcr_TabPage0.Click

    End Sub

    Private Sub txtcr_variável1_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtcr_variável1.KeyPress

        ' A dot is turned into a comma, so both keys enter the same decimal separator.
        If eventArgs.KeyChar = "."c Then eventArgs.KeyChar = ","c
        ' InStr returns the comma's position, or 0. With Option Strict Off, the Boolean And
        ' Integer is nonzero only when a comma is typed and one already exists. For example, with
        ' text "3,5" a typed "." becomes ",", InStr gives 2, and the key is suppressed.
        If eventArgs.KeyChar = ","c And InStr(txtcr_variável1.Text, ",") Then
            eventArgs.KeyChar = ChrW(0)
        Else
            ' Any key other than a digit, backspace (ChrW(8)) or comma becomes ChrW(0), which
            ' cancels it.
            If (eventArgs.KeyChar < "0"c Or eventArgs.KeyChar > "9"c) And eventArgs.KeyChar <> ChrW(8) And eventArgs.KeyChar <> ","c Then eventArgs.KeyChar = ChrW(0)
            ' The reset runs for every key except a repeated comma, including keys just cancelled
            ' on the line above. It clears the progress bar, stops Timer1 and disables cmdOk.
            ProgressBar1.Value = 0
            Timer1.Enabled = False
            cmdOk.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Applies the same comma, digit and reset rules to the second input box.
    ''' </summary>
    Private Sub txtcr_variável2_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtcr_variável2.KeyPress

        If eventArgs.KeyChar = "."c Then eventArgs.KeyChar = ","c
        If eventArgs.KeyChar = ","c And InStr(txtcr_variável2.Text, ",") Then
            eventArgs.KeyChar = ChrW(0)
        Else
            If (eventArgs.KeyChar < "0"c Or eventArgs.KeyChar > "9"c) And eventArgs.KeyChar <> ChrW(8) And eventArgs.KeyChar <> ","c Then eventArgs.KeyChar = ChrW(0)
            ProgressBar1.Value = 0
            Timer1.Enabled = False
            cmdOk.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Applies the same rules to the third input box, which Relatório reads only when K=2.
    ''' </summary>
    Private Sub txtcr_variável3_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtcr_variável3.KeyPress

        If eventArgs.KeyChar = "."c Then eventArgs.KeyChar = ","c
        If eventArgs.KeyChar = ","c And InStr(txtcr_variável3.Text, ",") Then
            eventArgs.KeyChar = ChrW(0)
        Else
            If (eventArgs.KeyChar < "0"c Or eventArgs.KeyChar > "9"c) And eventArgs.KeyChar <> ChrW(8) And eventArgs.KeyChar <> ","c Then eventArgs.KeyChar = ChrW(0)
            ProgressBar1.Value = 0
            Timer1.Enabled = False
            cmdOk.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Forwards the click to exportarExcel.
    ''' </summary>
    Private Sub cmdExcel_Click(sender As System.Object, e As System.EventArgs) Handles cmdExcel.Click
        exportarExcel()
    End Sub
End Class
