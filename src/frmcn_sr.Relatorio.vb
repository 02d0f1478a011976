' Computes design quantities for a channel section and builds a two-column report grid from the
' form's input boxes and result labels. The calculate click reads dimensions back out of result
' labels that Impressão fills, adds the freeboard typed in txtsr_bordalivre, asks Esc_Livres for
' surface width, wetted perimeter and area of the shape picked by K, writes them through
' Impressão_QP and then calls Relatório. Relatório lays out inputs, results and, only when the
' depth label holds text, a quantities block at row positions that depend on K. QP_Rotina clears
' those quantities when an input box has changed, and the key handlers filter numeric input.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Friend Class frmcn_sr
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs for both cmdsr_calcular2 and Button1. Qp is reset to 0 first and set to 1 only after a
    ''' case has written its quantities, so it stays 0 on every path that does not reach that write,
    ''' including a K outside 1 to 3.
    ''' </summary>
    Private Sub cmdsr_calcular2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdsr_calcular2.Click, Button1.Click
        Dim Res As Object
        Dim largura_superfície As Single, área_molhada As Single, perímetro_molhado As Single
        Dim largura_berma As Single, profundidade_base As Single, profundidade_fluxo As Single
        Dim borda_livre As Single, talude As Single, y As Single
        Dim MB1 As Object, Titulo1 As Object
        Qp = 0

        ' Null text and blank or spaces-only text both go to Dsr100 before the error handler is
        ' armed, so they get the incomplete-data notice rather than the incompatible-data one.
        If IsNothing(txtsr_bordalivre.Text) Then
            GoTo Dsr100
        ElseIf Trim(txtsr_bordalivre.Text) = "" Then
            GoTo Dsr100
        End If

        ' From here any runtime error jumps to Dsr105, including label text that will not convert
        ' to Single and errors raised inside the Esc_Livres helpers, Impressão_QP or Relatório.
        On Error GoTo Dsr105
        ' Going by the shape strings passed to Esc_Livres, K 1 is rectangular, 2 trapezoidal and 3
        ' triangular; any other K matches no case and falls through to Dsr170 with nothing shown.
        Select Case K
            Case 1
                ' Under Option Strict Off the label text converts implicitly to Single; an empty
                ' label, as when Impressão has not filled it, fails to convert and control lands
                ' at Dsr105.
                profundidade_base = lblsr_resultados44.Text
                largura_berma = lblsr_resultados66.Text
                borda_livre = Esc_Livres.Configuração_PV(txtsr_bordalivre.Text)
                ' A negative value from Configuração_PV is sent to the same incompatible-data exit
                ' as a runtime error.
                If borda_livre < 0 Then GoTo Dsr105
                ' y is the value read from lblsr_resultados66 plus the freeboard, for example 0.80
                ' + 0.20 gives 1.00, and it is the second argument of each rectangular geometry
                ' call.
                y = largura_berma + borda_livre
                ' Only the rectangular case takes surface width straight from the first geometry
                ' argument, with no Largura_Superficial call, and only here is that width written
                ' unrounded.
                largura_superfície = profundidade_base
                ' Wrapping y in parentheses passes a copy, so even a ByRef parameter in Esc_Livres
                ' cannot change y before it is reused; the third argument, 0, fills the slot that
                ' holds the slope in the trapezoidal calls.
                perímetro_molhado = Esc_Livres.Perímetro_Molhado(profundidade_base, (y), 0, "Retangular")
                área_molhada = Esc_Livres.Área(profundidade_base, (y), 0, "Retangular")
                ' Depth is rounded to 4 places and perimeter and area to 3, so 2.71828 shows as
                ' 2.718; Impressão_QP must run before Relatório because Relatório adds the
                ' quantities block only when lblsr_profF_resultados holds text.
                Call Impressão_QP(Math.Round((y), 4), largura_superfície, Math.Round(perímetro_molhado, 3), Math.Round(área_molhada, 3))
                Qp = 1
                Relatório()
            Case 2
                ' Label meanings depend on K: lblsr_resultados44 is read as the slope here but as
                ' the first geometry argument in case 1, and lblsr_resultados66 feeds y in case 1
                ' but the first argument here.
                profundidade_fluxo = lblsr_resultados55.Text
                profundidade_base = lblsr_resultados66.Text
                talude = lblsr_resultados44.Text
                largura_berma = lblsr_resultados88.Text
                borda_livre = Esc_Livres.Configuração_PV(txtsr_bordalivre.Text)
                If borda_livre < 0 Then GoTo Dsr105
                ' The value added to the freeboard comes from lblsr_resultados88 here, where case
                ' 1 uses lblsr_resultados66.
                y = largura_berma + borda_livre
                ' y goes in without the parentheses used in cases 1 and 3, so it is passed as the
                ' helper's parameter declares it; the slope takes the third slot.
                largura_superfície = Esc_Livres.Largura_Superficial(profundidade_base, y, talude, "Trapezoidal")
                perímetro_molhado = Esc_Livres.Perímetro_Molhado(profundidade_base, y, talude, "Trapezoidal")
                área_molhada = Esc_Livres.Área(profundidade_base, y, talude, "Trapezoidal")
                ' Surface width is rounded to 4 places here as well, so 3.14159 shows as 3.1416.
                Call Impressão_QP(Math.Round(y, 4), Math.Round(largura_superfície, 4), Math.Round(perímetro_molhado, 3), Math.Round(área_molhada, 3))
                Qp = 1
                Relatório()
            Case 3
                profundidade_fluxo = lblsr_resultados55.Text
                talude = lblsr_resultados44.Text
                ' Triangular reads the value added to the freeboard from lblsr_resultados77, a
                ' third label for the same role after 66 in case 1 and 88 in case 2.
                largura_berma = lblsr_resultados77.Text
                borda_livre = Esc_Livres.Configuração_PV(txtsr_bordalivre.Text)
                If borda_livre < 0 Then GoTo Dsr105
                y = largura_berma + borda_livre
                ' Triangular sections take no bottom width: y comes first, the slope second, and
                ' the third argument is 0.
                largura_superfície = Esc_Livres.Largura_Superficial((y), talude, 0, "Triangular")
                perímetro_molhado = Esc_Livres.Perímetro_Molhado((y), talude, 0, "Triangular")
                área_molhada = Esc_Livres.Área((y), talude, 0, "Triangular")
                Call Impressão_QP(Math.Round((y), 4), Math.Round(largura_superfície, 4), Math.Round(perímetro_molhado, 3), Math.Round(área_molhada, 3))
                Qp = 1
                Relatório()
        End Select
        ' Skips both message blocks after a finished case, or when K matched no case.
        GoTo Dsr170
Dsr100:
        ' Clearing the four quantity labels removes figures from an earlier run, and also keeps
        ' Relatório from adding the quantities block on its next call.
        lblsr_profF_resultados.Text = ""
        lblsr_ASup_resultados.Text = ""
        lblsr_ARev_resultados.Text = ""
        lblsr_Vcorte_resultados.Text = ""
        Res = "Entrada incompleta de dados!"
        ' vbOKOnly and vbDefaultButton1 are both 0, so the sum comes down to vbInformation: one OK
        ' button with the information icon.
        MB1 = vbOKOnly + vbInformation + vbDefaultButton1
        Titulo1 = "Aviso!"

        MsgBox(Res, CInt(MB1), Titulo1)
        ' Without this jump the incomplete-data path would fall through into Dsr105 and show a
        ' second notice.
        GoTo Dsr170
' Reached by a negative freeboard or by any runtime error raised after On Error; it clears the
' same labels and shows the incompatible-data notice.
Dsr105:
        lblsr_profF_resultados.Text = ""
        lblsr_ASup_resultados.Text = ""
        lblsr_ARev_resultados.Text = ""
        lblsr_Vcorte_resultados.Text = ""
        Res = "Dados incompatíveis para a resolução do problema!"
        MB1 = vbOKOnly + vbInformation + vbDefaultButton1
        Titulo1 = "Aviso!"

        MsgBox(Res, CInt(MB1), Titulo1)
Dsr170:

    End Sub
    ''' <summary>
    ''' Public entry that fills the ten result value labels in order; the calculate handler later
    ''' reads some of them back as numbers, and Relatório copies eight, nine or ten of them into
    ''' column 1 depending on K. The Object arguments accept any type, and assigning them to Text
    ''' relies on the implicit string conversion that Option Strict Off allows.
    ''' </summary>
    Public Sub Impressão(ByRef A1 As Object, ByRef A2 As Object, ByRef A3 As Object, ByRef A4 As Object, ByRef A5 As Object, ByRef A6 As Object, ByRef A7 As Object, ByRef A8 As Object, ByRef A9 As Object, ByRef A10 As Object)
        lblsr_resultados11.Text = A1
        lblsr_resultados22.Text = A2
        lblsr_resultados33.Text = A3
        lblsr_resultados44.Text = A4
        lblsr_resultados55.Text = A5
        lblsr_resultados66.Text = A6
        lblsr_resultados77.Text = A7
        lblsr_resultados88.Text = A8
        lblsr_resultados99.Text = A9
        lblsr_resultadosx11.Text = A10
    End Sub
    ''' <summary>
    ''' The four labels receive, in order, y, surface width, wetted perimeter and area as the
    ''' calculate handler passes them, and Relatório copies them into the quantities block.
    ''' </summary>
    Private Sub Impressão_QP(ByRef A1 As Single, ByRef A2 As Single, ByRef A3 As Single, ByRef A4 As Single)
        lblsr_profF_resultados.Text = A1
        lblsr_ASup_resultados.Text = A2
        lblsr_ARev_resultados.Text = A3
        lblsr_Vcorte_resultados.Text = A4
    End Sub
    ''' <summary>
    ''' Detects an edit to any input box since the last call: the previous snapshot moves from
    ''' Auxil1 to Auxil2, the current box texts go into Auxil1, and the first mismatch clears the
    ''' freeboard box and the four quantity labels. The snapshot is updated before comparing, so
    ''' leaving at the first mismatch still leaves Auxil1 current for the next call.
    ''' </summary>
    Sub QP_Rotina()
        Dim F As Short
        Select Case K
            ' K 1, 3 and 4 compare four boxes and K 2 compares five, the same counts of input rows
            ' that Relatório writes.
            Case 1, 3, 4
                For F = 1 To 4
                    Auxil2(F) = Auxil1(F)
                Next
                Auxil1(1) = txtsr_variável1.Text
                Auxil1(2) = txtsr_variável2.Text
                Auxil1(3) = txtsr_variável3.Text
                Auxil1(4) = txtsr_variável4.Text
                For F = 1 To 4
                    ' A blank freeboard box makes the calculate handler stop at Dsr100, so new
                    ' quantities need a fresh freeboard entry after any input change.
                    If Auxil2(F) <> Auxil1(F) Then
                        txtsr_bordalivre.Text = ""
                        lblsr_profF_resultados.Text = ""
                        lblsr_ASup_resultados.Text = ""
                        lblsr_ARev_resultados.Text = ""
                        lblsr_Vcorte_resultados.Text = ""
                        Exit Sub
                    End If
                Next
            Case 2
                ' Same snapshot and compare over five slots; txtsr_variável5 is only checked when
                ' K is 2.
                For F = 1 To 5
                    Auxil2(F) = Auxil1(F)
                Next
                Auxil1(1) = txtsr_variável1.Text
                Auxil1(2) = txtsr_variável2.Text
                Auxil1(3) = txtsr_variável3.Text
                Auxil1(4) = txtsr_variável4.Text
                Auxil1(5) = txtsr_variável5.Text
                For F = 1 To 5
                    If Auxil2(F) <> Auxil1(F) Then
                        txtsr_bordalivre.Text = ""
                        lblsr_profF_resultados.Text = ""
                        lblsr_ASup_resultados.Text = ""
                        lblsr_ARev_resultados.Text = ""
                        lblsr_Vcorte_resultados.Text = ""
                        Exit Sub
                    End If
                Next
        End Select
    End Sub
    ''' <summary>
    ''' Sets fonts and colours on the grid passed in; the selection colours equal the normal ones,
    ''' so a selected cell looks like the rest of the report. Each call builds new Font objects.
    ''' </summary>
    Sub configuraDataGrid(ByVal dataGrid As DataGridView)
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
    ''' Rebuilds the report from scratch on every call: Rows.Clear drops any earlier layout, one row
    ''' is added for the input heading, and the remaining rows for the current K are added before
    ''' any cell is written, since Item throws on a row index that does not exist yet. Column 0
    ''' takes captions and column 1 values, with Item taking the column index first.
    ''' </summary>
    Sub Relatório()


        configuraDataGrid(GridRelatorioDados)
        GridRelatorioDados.Rows.Clear()
        GridRelatorioDados.Rows.Add()


        Dim cell As HMergedCell

        Dim i As Integer
        ' Row 0 becomes a heading: both its cells are replaced by HMergedCell objects given the
        ' same LeftColumn 0 and RightColumn 1, and the text is then written once to column 0.
        ' Every spacer and heading row below repeats this pattern.
        For h As Integer = 0 To 1
            GridRelatorioDados.Rows(0).Cells(h) = New HMergedCell
            cell = GridRelatorioDados.Rows(0).Cells(h)
            cell.LeftColumn = 0
            cell.RightColumn = 1

        Next

        GridRelatorioDados.Item(0, 0).Value = "Dados de Entrada"
        Select Case K
            Case 1, 3, 4
                ' Adds 23 rows for K 1, 3 and 4, giving 24 rows with indices 0 to 23; the highest
                ' row written for these values is 22, for K 3 and 4.
                For i = 0 To 22
                    GridRelatorioDados.Rows.Add()
                Next
                GridRelatorioDados.Item(0, 1).Value = lblsr_variável1.Text
                GridRelatorioDados.Item(0, 2).Value = lblsr_variável2.Text
                GridRelatorioDados.Item(0, 3).Value = lblsr_variável3.Text
                GridRelatorioDados.Item(0, 4).Value = lblsr_variável4.Text

                GridRelatorioDados.Item(1, 1).Value = txtsr_variável1.Text
                GridRelatorioDados.Item(1, 2).Value = txtsr_variável2.Text
                GridRelatorioDados.Item(1, 3).Value = txtsr_variável3.Text
                GridRelatorioDados.Item(1, 4).Value = txtsr_variável4.Text

                ' Row 5 is a merged empty spacer and row 6 the Resultados heading, so results
                ' start at row 7 for these K values.
                For h As Integer = 0 To 1
                    GridRelatorioDados.Rows(5).Cells(h) = New HMergedCell
                    cell = GridRelatorioDados.Rows(5).Cells(h)
                    cell.LeftColumn = 0
                    cell.RightColumn = 1

                Next
                GridRelatorioDados.Item(0, 5).Value = ""

                For h As Integer = 0 To 1
                    GridRelatorioDados.Rows(6).Cells(h) = New HMergedCell
                    cell = GridRelatorioDados.Rows(6).Cells(h)
                    cell.LeftColumn = 0
                    cell.RightColumn = 1

                Next

                GridRelatorioDados.Item(0, 6).Value = "Resultados"
            Case 2
                ' Adding 25 rows gives indices 0 to 25; the highest row used below for K 2 is 24.
                For i = 0 To 24
                    GridRelatorioDados.Rows.Add()
                Next
                GridRelatorioDados.Item(0, 1).Value = lblsr_variável1.Text
                GridRelatorioDados.Item(0, 2).Value = lblsr_variável2.Text
                GridRelatorioDados.Item(0, 3).Value = lblsr_variável3.Text
                GridRelatorioDados.Item(0, 4).Value = lblsr_variável4.Text
                GridRelatorioDados.Item(0, 5).Value = lblsr_variável5.Text

                GridRelatorioDados.Item(1, 1).Value = txtsr_variável1.Text
                GridRelatorioDados.Item(1, 2).Value = txtsr_variável2.Text
                GridRelatorioDados.Item(1, 3).Value = txtsr_variável3.Text
                GridRelatorioDados.Item(1, 4).Value = txtsr_variável4.Text
                GridRelatorioDados.Item(1, 5).Value = txtsr_variável5.Text


                ' With five inputs the spacer and heading move down one row, to 6 and 7, so
                ' results start at row 8.
                For h As Integer = 0 To 1
                    GridRelatorioDados.Rows(6).Cells(h) = New HMergedCell
                    cell = GridRelatorioDados.Rows(6).Cells(h)
                    cell.LeftColumn = 0
                    cell.RightColumn = 1

                Next
                GridRelatorioDados.Item(0, 6).Value = ""

                For h As Integer = 0 To 1
                    GridRelatorioDados.Rows(7).Cells(h) = New HMergedCell
                    cell = GridRelatorioDados.Rows(7).Cells(h)
                    cell.LeftColumn = 0
                    cell.RightColumn = 1

                Next
                GridRelatorioDados.Item(0, 7).Value = "Resultados"
        End Select

        ' K 1 lists eight results ending at row 14, K 3 and 4 list nine ending at row 15, and K 2
        ' lists ten ending at row 17.
        Select Case K
            Case 1
                GridRelatorioDados.Item(0, 7).Value = lblsr_resultados1.Text
                GridRelatorioDados.Item(0, 8).Value = lblsr_resultados2.Text
                GridRelatorioDados.Item(0, 9).Value = lblsr_resultados3.Text
                GridRelatorioDados.Item(0, 10).Value = lblsr_resultados4.Text
                GridRelatorioDados.Item(0, 11).Value = lblsr_resultados5.Text
                GridRelatorioDados.Item(0, 12).Value = lblsr_resultados6.Text
                GridRelatorioDados.Item(0, 13).Value = lblsr_resultados7.Text
                GridRelatorioDados.Item(0, 14).Value = lblsr_resultados8.Text


                ' Column 1 takes the values Impressão wrote, pairing lblsr_resultados1 with
                ' lblsr_resultados11, lblsr_resultados2 with lblsr_resultados22, and so on.
                GridRelatorioDados.Item(1, 7).Value = lblsr_resultados11.Text
                GridRelatorioDados.Item(1, 8).Value = lblsr_resultados22.Text
                GridRelatorioDados.Item(1, 9).Value = lblsr_resultados33.Text
                GridRelatorioDados.Item(1, 10).Value = lblsr_resultados44.Text
                GridRelatorioDados.Item(1, 11).Value = lblsr_resultados55.Text
                GridRelatorioDados.Item(1, 12).Value = lblsr_resultados66.Text
                GridRelatorioDados.Item(1, 13).Value = lblsr_resultados77.Text
                GridRelatorioDados.Item(1, 14).Value = lblsr_resultados88.Text

            Case 3, 4
                GridRelatorioDados.Item(0, 7).Value = lblsr_resultados1.Text
                GridRelatorioDados.Item(0, 8).Value = lblsr_resultados2.Text
                GridRelatorioDados.Item(0, 9).Value = lblsr_resultados3.Text
                GridRelatorioDados.Item(0, 10).Value = lblsr_resultados4.Text
                GridRelatorioDados.Item(0, 11).Value = lblsr_resultados5.Text
                GridRelatorioDados.Item(0, 12).Value = lblsr_resultados6.Text
                GridRelatorioDados.Item(0, 13).Value = lblsr_resultados7.Text
                GridRelatorioDados.Item(0, 14).Value = lblsr_resultados8.Text
                GridRelatorioDados.Item(0, 15).Value = lblsr_resultados9.Text

                GridRelatorioDados.Item(1, 7).Value = lblsr_resultados11.Text
                GridRelatorioDados.Item(1, 8).Value = lblsr_resultados22.Text
                GridRelatorioDados.Item(1, 9).Value = lblsr_resultados33.Text
                GridRelatorioDados.Item(1, 10).Value = lblsr_resultados44.Text
                GridRelatorioDados.Item(1, 11).Value = lblsr_resultados55.Text
                GridRelatorioDados.Item(1, 12).Value = lblsr_resultados66.Text
                GridRelatorioDados.Item(1, 13).Value = lblsr_resultados77.Text
                GridRelatorioDados.Item(1, 14).Value = lblsr_resultados88.Text
                GridRelatorioDados.Item(1, 15).Value = lblsr_resultados99.Text

            ' Only K 2 adds the tenth pair, lblsr_resultadosx1 and lblsr_resultadosx11.
            Case 2

                GridRelatorioDados.Item(0, 8).Value = lblsr_resultados1.Text
                GridRelatorioDados.Item(0, 9).Value = lblsr_resultados2.Text
                GridRelatorioDados.Item(0, 10).Value = lblsr_resultados3.Text
                GridRelatorioDados.Item(0, 11).Value = lblsr_resultados4.Text
                GridRelatorioDados.Item(0, 12).Value = lblsr_resultados5.Text
                GridRelatorioDados.Item(0, 13).Value = lblsr_resultados6.Text
                GridRelatorioDados.Item(0, 14).Value = lblsr_resultados7.Text
                GridRelatorioDados.Item(0, 15).Value = lblsr_resultados8.Text
                GridRelatorioDados.Item(0, 16).Value = lblsr_resultados9.Text
                GridRelatorioDados.Item(0, 17).Value = lblsr_resultadosx1.Text

                GridRelatorioDados.Item(1, 8).Value = lblsr_resultados11.Text
                GridRelatorioDados.Item(1, 9).Value = lblsr_resultados22.Text
                GridRelatorioDados.Item(1, 10).Value = lblsr_resultados33.Text
                GridRelatorioDados.Item(1, 11).Value = lblsr_resultados44.Text
                GridRelatorioDados.Item(1, 12).Value = lblsr_resultados55.Text
                GridRelatorioDados.Item(1, 13).Value = lblsr_resultados66.Text
                GridRelatorioDados.Item(1, 14).Value = lblsr_resultados77.Text
                GridRelatorioDados.Item(1, 15).Value = lblsr_resultados88.Text
                GridRelatorioDados.Item(1, 16).Value = lblsr_resultados99.Text
                GridRelatorioDados.Item(1, 17).Value = lblsr_resultadosx11.Text

        End Select
        ' The quantities block is appended only when lblsr_profF_resultados holds text; Dsr100,
        ' Dsr105 and QP_Rotina all clear it, so a report built after a failed run or an input
        ' change ends at the results.
        If lblsr_profF_resultados.Text = "" Or IsNothing(lblsr_profF_resultados.Text) Then
        Else
            Select Case K
                ' Each K leaves one merged blank row after its last result, then a Quantitativos
                ' de Projeto heading and five data rows: for K 1 the last result is row 14, so the
                ' blank row is 15, the heading 16 and the data rows 17 to 21.
                Case 1
                    For i = 0 To 1
                        GridRelatorioDados.Rows(15).Cells(i) = New HMergedCell
                        cell = GridRelatorioDados.Rows(15).Cells(i)
                        cell.LeftColumn = 0
                        cell.RightColumn = 1


                    Next
                    GridRelatorioDados.item(0, 15).Value = ""

                    For i = 0 To 1
                        GridRelatorioDados.Rows(16).Cells(i) = New HMergedCell
                        cell = GridRelatorioDados.Rows(16).Cells(i)
                        cell.LeftColumn = 0
                        cell.RightColumn = 1

                    Next
                    GridRelatorioDados.Item(0, 16).Value = "Quantitativos de Projeto"

                    GridRelatorioDados.Item(0, 17).Value = lblsr_BLivre.Text
                    GridRelatorioDados.Item(0, 18).Value = lblsr_ProfFluxo.Text
                    GridRelatorioDados.Item(0, 19).Value = lblsr_ASuperficial.Text
                    GridRelatorioDados.Item(0, 20).Value = lblsr_ARevestimento.Text
                    GridRelatorioDados.Item(0, 21).Value = lblsr_VCorte.Text


                    ' The freeboard shows here exactly as typed in the text box, not as the value
                    ' returned by Configuração_PV.
                    GridRelatorioDados.Item(1, 17).Value = txtsr_bordalivre.Text
                    GridRelatorioDados.Item(1, 18).Value = lblsr_profF_resultados.Text
                    GridRelatorioDados.Item(1, 19).Value = lblsr_ASup_resultados.Text
                    GridRelatorioDados.Item(1, 20).Value = lblsr_ARev_resultados.Text
                    GridRelatorioDados.Item(1, 21).Value = lblsr_Vcorte_resultados.Text

                ' K 2 ends its results at row 17, so the blank row is 18, the heading 19 and the
                ' data rows 20 to 24.
                Case 2
                    For i = 0 To 1
                        GridRelatorioDados.Rows(18).Cells(i) = New HMergedCell
                        cell = GridRelatorioDados.Rows(18).Cells(i)
                        cell.LeftColumn = 0
                        cell.RightColumn = 1


                    Next
                    GridRelatorioDados.item(0, 18).Value = ""

                    For i = 0 To 1
                        GridRelatorioDados.Rows(19).Cells(i) = New HMergedCell
                        cell = GridRelatorioDados.Rows(19).Cells(i)
                        cell.LeftColumn = 0
                        cell.RightColumn = 1

                    Next
                    GridRelatorioDados.Item(0, 19).Value = "Quantitativos de Projeto"

                    GridRelatorioDados.Item(0, 20).Value = lblsr_BLivre.Text
                    GridRelatorioDados.Item(0, 21).Value = lblsr_ProfFluxo.Text
                    GridRelatorioDados.Item(0, 22).Value = lblsr_ASuperficial.Text
                    GridRelatorioDados.Item(0, 23).Value = lblsr_ARevestimento.Text
                    GridRelatorioDados.Item(0, 24).Value = lblsr_VCorte.Text


                    GridRelatorioDados.Item(1, 20).Value = txtsr_bordalivre.Text
                    GridRelatorioDados.Item(1, 21).Value = lblsr_profF_resultados.Text
                    GridRelatorioDados.Item(1, 22).Value = lblsr_ASup_resultados.Text
                    GridRelatorioDados.Item(1, 23).Value = lblsr_ARev_resultados.Text
                    GridRelatorioDados.Item(1, 24).Value = lblsr_Vcorte_resultados.Text

                ' K 3 and 4 end their results at row 15, giving blank row 16, heading 17 and data
                ' rows 18 to 22.
                Case 3, 4
                    For i = 0 To 1
                        GridRelatorioDados.Rows(16).Cells(i) = New HMergedCell
                        cell = GridRelatorioDados.Rows(16).Cells(i)
                        cell.LeftColumn = 0
                        cell.RightColumn = 1


                    Next
                    GridRelatorioDados.item(0, 16).Value = ""

                    For i = 0 To 1
                        GridRelatorioDados.Rows(17).Cells(i) = New HMergedCell
                        cell = GridRelatorioDados.Rows(17).Cells(i)
                        cell.LeftColumn = 0
                        cell.RightColumn = 1

                    Next
                    GridRelatorioDados.Item(0, 17).Value = "Quantitativos de Projeto"

                    GridRelatorioDados.Item(0, 18).Value = lblsr_BLivre.Text
                    GridRelatorioDados.Item(0, 19).Value = lblsr_ProfFluxo.Text
                    GridRelatorioDados.Item(0, 20).Value = lblsr_ASuperficial.Text
                    GridRelatorioDados.Item(0, 21).Value = lblsr_ARevestimento.Text
                    GridRelatorioDados.Item(0, 22).Value = lblsr_VCorte.Text


                    GridRelatorioDados.Item(1, 18).Value = txtsr_bordalivre.Text
                    GridRelatorioDados.Item(1, 19).Value = lblsr_profF_resultados.Text
                    GridRelatorioDados.Item(1, 20).Value = lblsr_ASup_resultados.Text
                    GridRelatorioDados.Item(1, 21).Value = lblsr_ARev_resultados.Text
                    GridRelatorioDados.Item(1, 22).Value = lblsr_Vcorte_resultados.Text


            End Select
        End If


    End Sub
    Private Sub SalvarComo()
    End Sub
    ''' <summary>
    ''' Filters keys for the first input box: a typed point becomes a comma, a second comma is
    ''' dropped by setting KeyChar to vbNullChar, and any key other than 0 to 9, backspace or comma
    ''' is dropped. With text 2,5, for example, a typed point turns into a comma, finds the one
    ''' already there and is discarded.
    ''' </summary>
    Private Sub txtsr_variável1_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtsr_variável1.KeyPress

        If eventArgs.KeyChar = "." Then eventArgs.KeyChar = ","
        If eventArgs.KeyChar = "," And InStr(txtsr_variável1.Text, ",") <> 0 Then
            eventArgs.KeyChar = vbNullChar
        Else
            If (eventArgs.KeyChar < Chr(48) Or eventArgs.KeyChar > Chr(57)) And eventArgs.KeyChar <> Chr(8) And eventArgs.KeyChar <> "," Then eventArgs.KeyChar = vbNullChar
            ' This reset runs for every key that reaches the Else branch, including digits and
            ' keys just dropped by the line above, but not for a rejected second comma; the
            ' progress bar goes back to 0 and cmdOk is disabled.
            ProgressBar1.Value = 0
            cmdOk.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' Applies the same point-to-comma swap, single-comma rule and digit filter to the second box,
    ''' checking only that box's own text for an existing comma.
    ''' </summary>
    Private Sub txtsr_variável2_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtsr_variável2.KeyPress

        If eventArgs.KeyChar = "." Then eventArgs.KeyChar = ","
        If eventArgs.KeyChar = "," And InStr(txtsr_variável2.Text, ",") <> 0 Then
            eventArgs.KeyChar = vbNullChar
        Else
            If (eventArgs.KeyChar < Chr(48) Or eventArgs.KeyChar > Chr(57)) And eventArgs.KeyChar <> Chr(8) And eventArgs.KeyChar <> "," Then eventArgs.KeyChar = vbNullChar
            ProgressBar1.Value = 0
            cmdOk.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' Same filter for the third box; any accepted or dropped key that reaches the Else branch also
    ''' resets ProgressBar1 and disables cmdOk.
    ''' </summary>
    Private Sub txtsr_variável3_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtsr_variável3.KeyPress

        If eventArgs.KeyChar = "." Then eventArgs.KeyChar = ","
        If eventArgs.KeyChar = "," And InStr(txtsr_variável3.Text, ",") <> 0 Then
            eventArgs.KeyChar = vbNullChar
        Else
            If (eventArgs.KeyChar < Chr(48) Or eventArgs.KeyChar > Chr(57)) And eventArgs.KeyChar <> Chr(8) And eventArgs.KeyChar <> "," Then eventArgs.KeyChar = vbNullChar
            ProgressBar1.Value = 0
            cmdOk.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' Same filter for the fourth box, so with empty text a typed point enters as a comma, since no
    ''' comma is present yet.
    ''' </summary>
    Private Sub txtsr_variável4_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtsr_variável4.KeyPress

        If eventArgs.KeyChar = "." Then eventArgs.KeyChar = ","
        If eventArgs.KeyChar = "," And InStr(txtsr_variável4.Text, ",") <> 0 Then
            eventArgs.KeyChar = vbNullChar
        Else
            If (eventArgs.KeyChar < Chr(48) Or eventArgs.KeyChar > Chr(57)) And eventArgs.KeyChar <> Chr(8) And eventArgs.KeyChar <> "," Then eventArgs.KeyChar = vbNullChar
            ProgressBar1.Value = 0
            cmdOk.Enabled = False
        End If
    End Sub
End Class
