' Restricts five numeric text boxes to digits and one decimal comma, and fills GridRelatorioDados
' with a two-column report of the form's inputs and results. Each KeyPress handler turns a typed
' period into a comma and blocks a second comma or any other non-digit except Backspace. Keys that
' get past the comma check reset ProgressBar1 and disable cmdOk, so an edit voids the last run
' until other code enables the button again. relatorioCurvas uses numeroFroude (read from
' txtNumeroFroude) and controleSecao to choose a row layout. It then copies label and text box
' contents into fixed row indices, with merged full-width rows as section headings.
Imports System.Drawing.Color
Imports System.Drawing
Imports System.Windows.Forms
Imports System.Windows
Imports System.Windows.Forms.DataVisualization
Imports System.Windows.Forms.DataVisualization.Charting
Imports System.Math
Imports System.String
Imports System.IO.FileMode
Imports Microsoft.Office.Core
Imports Microsoft.VisualBasic.Printing

Partial Public Class frmCurvas
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Filters each key typed into txtVelocidade by changing eventArgs.KeyChar in place, so the
    ''' text box only ever receives digits, Backspace or a single comma.
    ''' </summary>
    Private Sub txtVelocidade_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtVelocidade.KeyPress
        ' The period is turned into a comma before the duplicate check, so a period typed after an
        ' existing comma is also blocked. Example: typing "1.5." gives "1,5".
        If eventArgs.KeyChar = "."c Then eventArgs.KeyChar = ","c
        ' InStr returns 0 when the text has no comma, so a comma is accepted only while none is
        ' present yet.
        If eventArgs.KeyChar = ","c And InStr(txtVelocidade.Text, ",") <> 0 Then
            ' Chr(0) replaces the key so nothing is inserted. This path skips the Else block, so a
            ' rejected second comma leaves ProgressBar1 and cmdOk unchanged.
            eventArgs.KeyChar = Chr(0)
        Else
            ' Example: "7" is within "0" to "9" and passes; "a" is not a digit, not Backspace and
            ' not a comma, so it is blocked. Letting Backspace through keeps deletion working.
            If (eventArgs.KeyChar < "0"c Or eventArgs.KeyChar > "9"c) And eventArgs.KeyChar <> Microsoft.VisualBasic.ChrW(Keys.Back) And eventArgs.KeyChar <> ","c Then
                eventArgs.KeyChar = Chr(0)
            End If
            ' Runs for every key that reaches the Else branch, including one just blocked by the
            ' check above. Any such keystroke clears the progress and disables cmdOk.
            ProgressBar1.Value = 0
            cmdOk.Enabled = False
        End If
    End Sub ' txtVelocidade_KeyPress

    ''' <summary>
    ''' Same filter as txtVelocidade_KeyPress. relatorioCurvas later reads numeroFroude from this
    ''' box, so it holds digits with at most one comma as the decimal separator.
    ''' </summary>
    Private Sub txtNumeroFroude_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtNumeroFroude.KeyPress
        If eventArgs.KeyChar = "."c Then eventArgs.KeyChar = ","c
        If eventArgs.KeyChar = ","c And InStr(txtNumeroFroude.Text, ",") <> 0 Then
            eventArgs.KeyChar = Chr(0)
        Else
            ' Anything other than a digit, Backspace or the first comma is replaced with Chr(0).
            If (eventArgs.KeyChar < "0"c Or eventArgs.KeyChar > "9"c) And eventArgs.KeyChar <> Microsoft.VisualBasic.ChrW(Keys.Back) And eventArgs.KeyChar <> ","c Then
                eventArgs.KeyChar = Chr(0)
            End If
            ' Resets the run state exactly as the other numeric boxes do.
            ProgressBar1.Value = 0
            cmdOk.Enabled = False
        End If
    End Sub ' txtNumeroFroude_KeyPress

    ''' <summary>
    ''' Same single-comma, digits-only filter, applied to txtLarguraCanal.
    ''' </summary>
    Private Sub txtLarguraCanal_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtLarguraCanal.KeyPress
        If eventArgs.KeyChar = "."c Then eventArgs.KeyChar = ","c
        If eventArgs.KeyChar = ","c And InStr(txtLarguraCanal.Text, ",") <> 0 Then
            eventArgs.KeyChar = Chr(0)
        Else
            ' Blocks every other character; Backspace stays allowed.
            If (eventArgs.KeyChar < "0"c Or eventArgs.KeyChar > "9"c) And eventArgs.KeyChar <> Microsoft.VisualBasic.ChrW(Keys.Back) And eventArgs.KeyChar <> ","c Then
                eventArgs.KeyChar = Chr(0)
            End If
            ProgressBar1.Value = 0
            cmdOk.Enabled = False
        End If
    End Sub ' txtLarguraCanal_KeyPress

    ''' <summary>
    ''' Same filter, applied to txtRaioEixo.
    ''' </summary>
    Private Sub txtRaioEixo_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtRaioEixo.KeyPress
        If eventArgs.KeyChar = "."c Then eventArgs.KeyChar = ","c
        If eventArgs.KeyChar = ","c And InStr(txtRaioEixo.Text, ",") <> 0 Then
            eventArgs.KeyChar = Chr(0)
        Else
            If (eventArgs.KeyChar < "0"c Or eventArgs.KeyChar > "9"c) And eventArgs.KeyChar <> Microsoft.VisualBasic.ChrW(Keys.Back) And eventArgs.KeyChar <> ","c Then
                eventArgs.KeyChar = Chr(0)
            End If
            ProgressBar1.Value = 0
            cmdOk.Enabled = False
        End If
    End Sub ' txtRaioEixo_KeyPress

    ''' <summary>
    ''' Same filter, applied to txtInclinacao. relatorioCurvas reports this box only when
    ''' controleSecao is 2.
    ''' </summary>
    Private Sub txtInclinacao_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtInclinacao.KeyPress
        If eventArgs.KeyChar = "."c Then eventArgs.KeyChar = ","c
        If eventArgs.KeyChar = ","c And InStr(txtInclinacao.Text, ",") <> 0 Then
            eventArgs.KeyChar = Chr(0)
        Else
            If (eventArgs.KeyChar < "0"c Or eventArgs.KeyChar > "9"c) And eventArgs.KeyChar <> Microsoft.VisualBasic.ChrW(Keys.Back) And eventArgs.KeyChar <> ","c Then
                eventArgs.KeyChar = Chr(0)
            End If
            ' Any accepted edit here also disables cmdOk and clears ProgressBar1.
            ProgressBar1.Value = 0
            cmdOk.Enabled = False
        End If
    End Sub ' txtInclinacao_KeyPress

#Region "Relatorios"

    ''' <summary>
    ''' Configura o dataGrid padrão
    ''' </summary>
    ''' <param name="dataGrid">O dataGrid que terá suas formatações alteradas</param>
    Public Sub configuraDataGrid(ByVal dataGrid As DataGridView)
        ' Selection colours equal the normal colours, so a clicked cell shows no highlight in the
        ' report.
        With dataGrid.DefaultCellStyle
            .Font = New Font("Calibri", 11, FontStyle.Regular)
            .ForeColor = Color.Black
            .BackColor = Color.White
            .SelectionBackColor = Color.White
            .SelectionForeColor = Color.Black
        End With
        ' Headers use size 12 against the body's size 11. Both fonts are newly created on each
        ' call.
        With dataGrid.ColumnHeadersDefaultCellStyle
            .Font = New Font("Calibri", 12, FontStyle.Regular)
        End With
    End Sub

    ''' <summary>
    ''' Rebuilds the report grid from scratch. Row 0 is a merged "Dados de Entrada" heading, and the
    ''' input rows follow. Then come merged headings and result rows, whose count depends on
    ''' controleSecao and on whether numeroFroude is below 1. Every value is copied from a control's
    ''' current Text, so the grid shows whatever the form displays at call time.
    ''' </summary>
    Private Sub relatorioCurvas()
        configuraDataGrid(GridRelatorioDados)
        ' Clearing first keeps the hard-coded row indices below valid on repeated calls; otherwise
        ' new rows would be appended after the old ones.
        GridRelatorioDados.Rows.Clear()
        ' This value is compared with 1 below to pick between the short and long result layouts.
        numeroFroude = txtNumeroFroude.Text
        GridRelatorioDados.Rows.Add()
        Dim mc As HMergedCell
        ' A heading row is made by putting an HMergedCell in both columns, each with LeftColumn 0
        ' and RightColumn 1. The text is then written only to column 0.
        For i = 0 To 1
            GridRelatorioDados.Rows(0).Cells(i) = New HMergedCell
            mc = GridRelatorioDados.Rows(0).Cells(i)
            mc.LeftColumn = 0
            mc.RightColumn = 1
        Next
        ' Item takes the column index first and the row index second, so this is column 0 of row
        ' 0.
        GridRelatorioDados.Item(0, 0).Value = "Dados de Entrada"
        ' Only values 1 and 2 add rows. Any other controleSecao leaves the grid with just the
        ' heading row.
        Select Case controleSecao
            Case 1
                ' Nine more rows give indices 0 to 9. Row 9 is written only after the Froude
                ' branch below adds more rows.
                For i = 0 To 8
                    GridRelatorioDados.Rows.Add()
                Next
                ' Rows 1 to 5 pair a caption in column 0 with the typed value in column 1. Only
                ' this first caption is literal text; the others come from the form's labels.
                GridRelatorioDados.Item(0, 1).Value = "Profundidade Normal - Ynormal (m)"
                GridRelatorioDados.Item(0, 2).Value = lblVelocidade.Text
                GridRelatorioDados.Item(0, 3).Value = lblNumeroFroude.Text
                GridRelatorioDados.Item(0, 4).Value = lblLarguraCanal.Text
                GridRelatorioDados.Item(0, 5).Value = lblRaioEixo.Text
                GridRelatorioDados.Item(1, 1).Value = txtYnormal.Text
                GridRelatorioDados.Item(1, 2).Value = txtVelocidade.Text
                GridRelatorioDados.Item(1, 3).Value = txtNumeroFroude.Text
                GridRelatorioDados.Item(1, 4).Value = txtLarguraCanal.Text
                GridRelatorioDados.Item(1, 5).Value = txtRaioEixo.Text
                ' Rows 6, 7 and 8 become merged rows: a blank spacer, the "Resultados" heading and
                ' the "Altura da Sobrelevação" subheading.
                For i = 0 To 1
                    GridRelatorioDados.Rows(6).Cells(i) = New HMergedCell
                    mc = GridRelatorioDados.Rows(6).Cells(i)
                    mc.LeftColumn = 0
                    mc.RightColumn = 1
                Next
                GridRelatorioDados.Item(0, 6).Value = ""
                For i = 0 To 1
                    GridRelatorioDados.Rows(7).Cells(i) = New HMergedCell
                    mc = GridRelatorioDados.Rows(7).Cells(i)
                    mc.LeftColumn = 0
                    mc.RightColumn = 1
                Next
                GridRelatorioDados.Item(0, 7).Value = "Resultados"
                For i = 0 To 1
                    GridRelatorioDados.Rows(8).Cells(i) = New HMergedCell
                    mc = GridRelatorioDados.Rows(8).Cells(i)
                    mc.LeftColumn = 0
                    mc.RightColumn = 1
                Next
                GridRelatorioDados.Item(0, 8).Value = "Altura da Sobrelevação"

                ' Below 1, four rows are added (indices up to 13), and only rows 9 to 12 receive
                ' the four height results.
                If (numeroFroude < 1) Then
                    For i = 0 To 3
                        GridRelatorioDados.Rows.Add()
                    Next
                    GridRelatorioDados.Item(0, 9).Value = lblYinicioText.Text
                    GridRelatorioDados.Item(0, 10).Value = lbldeltaYText.Text
                    GridRelatorioDados.Item(0, 11).Value = lblYtotalText.Text
                    GridRelatorioDados.Item(0, 12).Value = lblLarguraText.Text

                    GridRelatorioDados.Item(1, 9).Value = lblYinicioResp.Text
                    GridRelatorioDados.Item(1, 10).Value = lbldeltaYResp.Text
                    GridRelatorioDados.Item(1, 11).Value = lblYtotalResp.Text
                    GridRelatorioDados.Item(1, 12).Value = lblLarguraResp.Text
                ElseIf (numeroFroude >= 1) Then
                    ' At 1 or above, 22 rows are added (indices up to 31). The writes below reach
                    ' row 26.
                    For i = 0 To 21
                        GridRelatorioDados.Rows.Add()
                    Next
                    ' Rows 9 to 12 match the short layout, so both branches report the same height
                    ' results.
                    GridRelatorioDados.Item(0, 9).Value = lblYinicioText.Text
                    GridRelatorioDados.Item(0, 10).Value = lbldeltaYText.Text
                    GridRelatorioDados.Item(0, 11).Value = lblYtotalText.Text
                    GridRelatorioDados.Item(0, 12).Value = lblLarguraText.Text

                    GridRelatorioDados.Item(1, 9).Value = lblYinicioResp.Text
                    GridRelatorioDados.Item(1, 10).Value = lbldeltaYResp.Text
                    GridRelatorioDados.Item(1, 11).Value = lblYtotalResp.Text
                    GridRelatorioDados.Item(1, 12).Value = lblLarguraResp.Text

                    ' Rows 13 and 14 become a blank spacer and the "Pontos de Sobrelevação"
                    ' heading. These rows exist only in this branch of case 1.
                    For i = 0 To 1
                        GridRelatorioDados.Rows(13).Cells(i) = New HMergedCell
                        mc = GridRelatorioDados.Rows(13).Cells(i)
                        mc.LeftColumn = 0
                        mc.RightColumn = 1
                    Next
                    GridRelatorioDados.Item(0, 13).Value = ""
                    For i = 0 To 1
                        GridRelatorioDados.Rows(14).Cells(i) = New HMergedCell
                        mc = GridRelatorioDados.Rows(14).Cells(i)
                        mc.LeftColumn = 0
                        mc.RightColumn = 1
                    Next
                    GridRelatorioDados.Item(0, 14).Value = "Pontos de Sobrelevação"

                    ' Rows 15 to 18 hold two angle results and two distance results, again as
                    ' caption/value pairs from the label controls.
                    GridRelatorioDados.Item(0, 15).Value = lblAnguloPontoText.Text
                    GridRelatorioDados.Item(0, 16).Value = lblAnguloOnda2Text.Text
                    GridRelatorioDados.Item(0, 17).Value = lblDistanciaCDText.Text
                    GridRelatorioDados.Item(0, 18).Value = lblDistanciaFGText.Text

                    GridRelatorioDados.Item(1, 15).Value = lblAnguloPontoResp.Text
                    GridRelatorioDados.Item(1, 16).Value = lblAnguloOnda2Resp.Text
                    GridRelatorioDados.Item(1, 17).Value = lblDistanciaCDResp.Text
                    GridRelatorioDados.Item(1, 18).Value = lblDistanciaFGResp.Text


                    ' Rows 19 and 20 become a spacer and the "Comprimento da Sobrelevação"
                    ' heading.
                    For i = 0 To 1
                        GridRelatorioDados.Rows(19).Cells(i) = New HMergedCell
                        mc = GridRelatorioDados.Rows(19).Cells(i)
                        mc.LeftColumn = 0
                        mc.RightColumn = 1
                    Next
                    GridRelatorioDados.Item(0, 19).Value = ""
                    For i = 0 To 1
                        GridRelatorioDados.Rows(20).Cells(i) = New HMergedCell
                        mc = GridRelatorioDados.Rows(20).Cells(i)
                        mc.LeftColumn = 0
                        mc.RightColumn = 1
                    Next
                    GridRelatorioDados.Item(0, 20).Value = "Comprimento da Sobrelevação"

                    ' Rows 21 to 26 list the top width, the wave angle and the three multiples of
                    ' L in order. The captions come from the lbl...Text labels.
                    GridRelatorioDados.Item(0, 21).Value = lbllarguraTopoText.Text
                    GridRelatorioDados.Item(0, 22).Value = lblAnguloOndaText.Text
                    GridRelatorioDados.Item(0, 23).Value = lblLText.Text

                    GridRelatorioDados.Item(0, 24).Value = lbl2LText.Text
                    GridRelatorioDados.Item(0, 25).Value = lbl3LText.Text
                    GridRelatorioDados.Item(0, 26).Value = lbl5LText.Text


                    ' The values come from the matching lbl...Resp labels, so each caption and
                    ' value pair shares the same row index.
                    GridRelatorioDados.Item(1, 21).Value = lbllarguraTopoResp.Text
                    GridRelatorioDados.Item(1, 22).Value = lblAnguloOndaResp.Text
                    GridRelatorioDados.Item(1, 23).Value = lblLResp.Text

                    GridRelatorioDados.Item(1, 24).Value = lbl2LResp.Text
                    GridRelatorioDados.Item(1, 25).Value = lbl3LResp.Text
                    GridRelatorioDados.Item(1, 26).Value = lbl5LResp.Text

                End If

        'Seção Trapezoidal
            Case 2
                ' Eleven more rows give indices 0 to 11. Case 2 has two more input rows than case
                ' 1, so every later row index shifts by two.
                For i = 0 To 10
                    GridRelatorioDados.Rows.Add()
                Next


                GridRelatorioDados.Item(0, 1).Value = "Profundidade Normal - Ynormal (m)"
                GridRelatorioDados.Item(0, 2).Value = lblVelocidade.Text
                GridRelatorioDados.Item(0, 3).Value = lblNumeroFroude.Text
                GridRelatorioDados.Item(0, 4).Value = lblLarguraCanal.Text
                GridRelatorioDados.Item(0, 5).Value = lblRaioEixo.Text
                ' Rows 6 and 7 add the txtInclinacao and txtBaseMenor inputs, which case 1 does
                ' not report.
                GridRelatorioDados.Item(0, 6).Value = lblInclinacao.Text
                GridRelatorioDados.Item(0, 7).Value = lblBaseMenor.Text
                GridRelatorioDados.Item(1, 1).Value = txtYnormal.Text
                GridRelatorioDados.Item(1, 2).Value = txtVelocidade.Text
                GridRelatorioDados.Item(1, 3).Value = txtNumeroFroude.Text
                GridRelatorioDados.Item(1, 4).Value = txtLarguraCanal.Text
                GridRelatorioDados.Item(1, 5).Value = txtRaioEixo.Text
                GridRelatorioDados.Item(1, 6).Value = txtInclinacao.Text
                GridRelatorioDados.Item(1, 7).Value = txtBaseMenor.Text

                ' Rows 8, 9 and 10 become the spacer, the "Resultados" heading and the "Altura da
                ' Sobrelevação" subheading, two rows lower than in case 1.
                For i = 0 To 1
                    GridRelatorioDados.Rows(8).Cells(i) = New HMergedCell
                    mc = GridRelatorioDados.Rows(8).Cells(i)
                    mc.LeftColumn = 0
                    mc.RightColumn = 1
                Next
                GridRelatorioDados.Item(0, 8).Value = ""
                For i = 0 To 1
                    GridRelatorioDados.Rows(9).Cells(i) = New HMergedCell
                    mc = GridRelatorioDados.Rows(9).Cells(i)
                    mc.LeftColumn = 0
                    mc.RightColumn = 1
                Next
                GridRelatorioDados.Item(0, 9).Value = "Resultados"
                For i = 0 To 1
                    GridRelatorioDados.Rows(10).Cells(i) = New HMergedCell
                    mc = GridRelatorioDados.Rows(10).Cells(i)
                    mc.LeftColumn = 0
                    mc.RightColumn = 1
                Next
                GridRelatorioDados.Item(0, 10).Value = "Altura da Sobrelevação"

                ' Below 1, four rows are added (indices up to 15), and rows 11 to 14 receive the
                ' height results.
                If (numeroFroude < 1) Then
                    For i = 0 To 3
                        GridRelatorioDados.Rows.Add()
                    Next
                    GridRelatorioDados.Item(0, 11).Value = lblYinicioText.Text
                    GridRelatorioDados.Item(0, 12).Value = lbldeltaYText.Text
                    GridRelatorioDados.Item(0, 13).Value = lblYtotalText.Text
                    GridRelatorioDados.Item(0, 14).Value = lblLarguraText.Text

                    GridRelatorioDados.Item(1, 11).Value = lblYinicioResp.Text
                    GridRelatorioDados.Item(1, 12).Value = lbldeltaYResp.Text
                    GridRelatorioDados.Item(1, 13).Value = lblYtotalResp.Text
                    GridRelatorioDados.Item(1, 14).Value = lblLarguraResp.Text

                ElseIf (numeroFroude >= 1) Then
                    ' At 1 or above, 18 rows are added (indices up to 29), and the writes below
                    ' reach row 22. This layout has no "Pontos de Sobrelevação" block, so the
                    ' length block follows the heights directly.
                    For i = 0 To 17
                        GridRelatorioDados.Rows.Add()
                    Next
                    GridRelatorioDados.Item(0, 11).Value = lblYinicioText.Text
                    GridRelatorioDados.Item(0, 12).Value = lbldeltaYText.Text
                    GridRelatorioDados.Item(0, 13).Value = lblYtotalText.Text
                    GridRelatorioDados.Item(0, 14).Value = lblLarguraText.Text

                    GridRelatorioDados.Item(1, 11).Value = lblYinicioResp.Text
                    GridRelatorioDados.Item(1, 12).Value = lbldeltaYResp.Text
                    GridRelatorioDados.Item(1, 13).Value = lblYtotalResp.Text
                    GridRelatorioDados.Item(1, 14).Value = lblLarguraResp.Text

                    ' Rows 15 and 16 become the spacer and the "Comprimento da Sobrelevação"
                    ' heading.
                    For i = 0 To 1
                        GridRelatorioDados.Rows(15).Cells(i) = New HMergedCell
                        mc = GridRelatorioDados.Rows(15).Cells(i)
                        mc.LeftColumn = 0
                        mc.RightColumn = 1
                    Next
                    GridRelatorioDados.Item(0, 15).Value = ""
                    For i = 0 To 1
                        GridRelatorioDados.Rows(16).Cells(i) = New HMergedCell
                        mc = GridRelatorioDados.Rows(16).Cells(i)
                        mc.LeftColumn = 0
                        mc.RightColumn = 1
                    Next
                    GridRelatorioDados.Item(0, 16).Value = "Comprimento da Sobrelevação"

                    ' Rows 17 to 22 use the same six caption labels as case 1's length block,
                    ' starting four rows earlier.
                    GridRelatorioDados.Item(0, 17).Value = lbllarguraTopoText.Text
                    GridRelatorioDados.Item(0, 18).Value = lblAnguloOndaText.Text
                    GridRelatorioDados.Item(0, 19).Value = lblLText.Text

                    GridRelatorioDados.Item(0, 20).Value = lbl2LText.Text
                    GridRelatorioDados.Item(0, 21).Value = lbl3LText.Text
                    GridRelatorioDados.Item(0, 22).Value = lbl5LText.Text


                    ' The matching result values go in column 1, in the same row order as the
                    ' captions above.
                    GridRelatorioDados.Item(1, 17).Value = lbllarguraTopoResp.Text
                    GridRelatorioDados.Item(1, 18).Value = lblAnguloOndaResp.Text
                    GridRelatorioDados.Item(1, 19).Value = lblLResp.Text

                    GridRelatorioDados.Item(1, 20).Value = lbl2LResp.Text
                    GridRelatorioDados.Item(1, 21).Value = lbl3LResp.Text
                    GridRelatorioDados.Item(1, 22).Value = lbl5LResp.Text

                End If
        End Select
    End Sub

#End Region

End Class
