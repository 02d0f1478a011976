' Keeps a channel section's points and results in step between the form's grids, an Excel workbook
' driven by COM through xl and xlw, and chart images drawn by Aspose. getClipboard fills
' GridPontos from pasted tab-separated text. setPontos writes the first two grid columns into the
' sheet, runs a workbook macro and reads results back into form fields. The other macro wrappers
' reset or correct sheet data; some save and close the workbook, and some leave it open. The
' charts are rendered from the file at caminhoExcel rather than from the live workbook, so the
' workbook must be saved before carregaGrafico or carregaGrafico2 is called. The rest sets up the
' input labels for the chosen calculation mode and the floodplain option.
Imports System.Data.OleDb
Imports System.IO
Imports Microsoft.Office.Interop
Imports Microsoft.Office.Interop.Excel
Imports Aspose.Cells
Imports Aspose.Cells.Charts

Partial Public Class frmSecoesIrregularesGV
    Inherits System.Windows.Forms.Form

    Private Sub getClipboard()


        ' Clipboard text is cut into lines, and each line is cut into cells at tabs, so a block
        ' copied from a spreadsheet lands cell for cell in GridPontos.
        Dim line() As String = System.Windows.Forms.Clipboard.GetText.Split(vbNewLine)
        Dim fields() As String

        Dim c As Integer
        Dim f As Integer

        ' Rows are rebuilt from scratch, so each paste replaces the previous points rather than
        ' adding to them.
        GridPontos.Rows.Clear()

        Try
            For c = 0 To line.Length - 1
                ' Rows are added while the grid has fewer rows than there are text lines. Text
                ' ending in a newline yields an empty last piece: "1\t2" + newline + "3\t4" +
                ' newline gives three pieces, and so three rows.
                If GridPontos.Rows.Count < line.Length Then
                    GridPontos.Rows.Add()
                End If
                fields = line(c).Split(vbTab)
                For f = 0 To fields.Length - 1
                    ' Any line feed left inside a field is removed so that it does not reach the
                    ' cell value.
                    If fields(f).ToString.Contains(vbLf) Then
                        fields(f) = fields(f).ToString.Replace(vbLf, "")
                    End If
                    ' A line with more fields than GridPontos has columns makes this indexer
                    ' throw. The Catch below then shows the column limit, and rows filled before
                    ' the error stay in the grid.
                    GridPontos.Item(f, c).Value = fields(f)
                Next
            Next
        Catch
            MessageBox.Show("Dados de entrada incorretos!" & vbNewLine & "Número de colunas deve ser no máximo " & GridPontos.ColumnCount, "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

    Private Sub limpaPontosPlanilha()
        Try
            ' The workbook is saved and closed even when the macro fails, so xlw is no longer open
            ' after this call.
            xl.Run("zerarpontos")
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
        xlw.Save()
        xlw.Close()
    End Sub

    Private Sub LimpaLados()
        Try
            ' Same pattern as limpaPontosPlanilha: a failed macro is reported, and the workbook is
            ' still saved and closed.
            xl.Run("zeraLados")
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
        xlw.Save()
        xlw.Close()

    End Sub

    Private Sub ZeraNA()
        Try
            ' Each macro has its own Try, so NAcorrect still runs when zeraNA fails. Nothing is
            ' saved here, so the changes stay in the open workbook until a later Save.
            xl.Run("zeraNA")
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
        Try
            xl.Run("NAcorrect")
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub CorrectLados()


        Try
            ' The three correction macros run in this order, each guarded on its own, so a failure
            ' in one does not stop the next.
            xl.Run("LDLEcorr")

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

        Try

            xl.Run("LDcorr")

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try


        Try
            xl.Run("LEcorr")

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
        ' Cells(4, 11) and Cells(5, 11) are K4 and K5 of the active sheet. They are read after the
        ' macros have run, so the labels show the corrected values. Unlike LimpaLados, this
        ' routine saves but leaves the workbook open.
        ladoesq = xlw.Application.Cells(4, 11).Value
        ladodir = xlw.Application.Cells(5, 11).Value

        Label21.Text = ladoesq
        Label22.Text = ladodir


        xlw.Save()


    End Sub


    Private Sub setPontos()

        lblStatus.Text = "Preparando Gráfico ..."
        ' The upper bound Rows.Count - 2 leaves out the last grid row. With 5 grid rows the array
        ' holds rows 0 to 3 and two columns.
        Dim arr_data(GridPontos.Rows.Count - 2, 1) As Object

        Dim linha As Integer
        Dim coluna As Integer

        For linha = 0 To GridPontos.Rows.Count - 2
            For coluna = 0 To 1
                ' Each value goes through CDbl, so a blank or non-numeric cell in the first two
                ' columns raises an error that is not caught in this routine.
                arr_data(linha, coluna) = CDbl(GridPontos.Item(coluna, linha).Value)
            Next
        Next

        ' When the loops end, each counter sits one past its upper bound: linha equals Rows.Count
        ' - 1 and coluna equals 2. With 5 grid rows, Resize(4, 2) from B3 covers B3:C6, exactly
        ' the size of the array.
        xlw.Application.Range("B3").Resize(linha, coluna).Value = arr_data

        Try
            ' The macro runs after the points are written, so the cells read below reflect the new
            ' section. A failure is only reported, and the old cell values are then read back.
            xl.Run("qmax")
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

        ' Results come from fixed cells of the active sheet: R82, S2, E1 and R5.
        maxprof = xlw.Application.Cells(82, 18).Value
        maxvaz = xlw.Application.Cells(2, 19).Value
        profluxo = xlw.Application.Cells(1, 5).Value
        minpt = xlw.Application.Cells(5, 18).Value

        Dim i As Object
        i = 0
        DataGridView1.Rows.Clear()

        ' The same values written to the sheet are echoed into DataGridView1. They come from
        ' arr_data, already converted to Double, and not from the text in GridPontos.
        For l = 0 To linha - 1
            i = DataGridView1.Rows.Add
            With DataGridView1.Rows(i)
                For c = 0 To 1
                    .Cells(c).Value = arr_data(l, c)
                Next
            End With
        Next
        ' Saving here is what lets carregaGrafico see these points, because it loads the workbook
        ' from disk.
        xlw.Save()
    End Sub

    Private Sub carregaGrafico()

        ' Aspose opens its own copy from caminhoExcel, so only changes already saved through xlw
        ' appear in the chart.
        Dim Arquivo As Aspose.Cells.Workbook = New Aspose.Cells.Workbook(caminhoExcel)
        Const chartN As Integer = 1
        ' Aspose chart collections are zero-based, so index 1 is the second chart on the first
        ' worksheet.
        Dim ChartFront As Aspose.Cells.Charts.Chart = Arquivo.Worksheets.Item(0).Charts(chartN)

        caminhoGrafico = path & "\Chart.png"

        ChartFront.ToImage(caminhoGrafico, System.Drawing.Imaging.ImageFormat.Png)

        ' The PNG is a temporary file under path. It is read back and then deleted in the Finally
        ' block, even if loading the image fails.
        fs = New FileStream(caminhoGrafico, FileMode.Open, FileAccess.Read)
        Try
            Using img As System.Drawing.Image = System.Drawing.Image.FromStream(fs)
                ' Image.FromStream needs its stream to stay open as long as the image exists. Each
                ' picture box therefore gets an independent Bitmap copy, which stays valid after
                ' the stream is closed and the file is deleted.
                picGraphic.BackgroundImage = New System.Drawing.Bitmap(img)
                picGraphic.BorderStyle = BorderStyle.None

                PictureBox1.BackgroundImage = New System.Drawing.Bitmap(img)
                PictureBox1.BorderStyle = BorderStyle.None
            End Using
        Finally
            fs.Close()
            File.Delete(caminhoGrafico)
        End Try

    End Sub

    Private Sub carregaGrafico2()

        ' Same rendering as carregaGrafico, but only PictureBox1 is refreshed and picGraphic keeps
        ' its previous image.
        Dim Arquivo As Aspose.Cells.Workbook = New Aspose.Cells.Workbook(caminhoExcel)
        Const chartN As Integer = 1
        Dim ChartFront As Aspose.Cells.Charts.Chart = Arquivo.Worksheets.Item(0).Charts(chartN)

        caminhoGrafico = path & "\Chart.png"

        ChartFront.ToImage(caminhoGrafico, System.Drawing.Imaging.ImageFormat.Png)

        fs = New FileStream(caminhoGrafico, FileMode.Open, FileAccess.Read)
        Try
            Using img As System.Drawing.Image = System.Drawing.Image.FromStream(fs)
                PictureBox1.BackgroundImage = New System.Drawing.Bitmap(img)
            End Using
            PictureBox1.BorderStyle = BorderStyle.None
        Finally
            fs.Close()
            File.Delete(caminhoGrafico)
        End Try

    End Sub

    Private Sub formataDadosEntrada()

        ' Each branch sets the three input labels for the selected option and clears their text
        ' boxes. It also unchecks CheckPlanice, which runs its CheckedChanged handler if the box
        ' was checked, and hides the floodplain inputs. If no option is checked, only the lines
        ' after End If run.
        frameDados.Enabled = True

        If optProfundidade.Checked = True Then
            lblVariavel01.Text = "Vazão - Q (m³/s)"
            lblVariavel01.BorderStyle = BorderStyle.None
            lblVariavel01.BackColor = Color.WhiteSmoke
            txtVariavel01.Text = Nothing

            lblVariavel02.Text = "Declividade - I (m/m)"
            lblVariavel02.BorderStyle = BorderStyle.None
            lblVariavel02.BackColor = Color.WhiteSmoke
            txtVariavel02.Text = Nothing

            lblVariavel03.Text = "Coeficiente de Manning - n(C)"
            lblVariavel03.BorderStyle = BorderStyle.None
            lblVariavel03.BackColor = Color.WhiteSmoke
            txtVariavel03.Text = Nothing
            cmdsir_TabManning.Enabled = True
            cmdsir_TabManning.Visible = True
            CheckPlanice.Checked = False
            Button9.Visible = False
            Label25.Enabled = False
            Label26.Enabled = False
            txtVariavel06.Enabled = False
            txtVariavel05.Enabled = False
            txtVariavel06.Text = Nothing
            txtVariavel05.Text = Nothing

            coefplan.Enabled = False
            Button10.Enabled = False
            Label31.Enabled = False
            coefplan.Visible = False
            Button10.Visible = False
            Label31.Visible = False

        ElseIf optVazao.Checked = True Then

            lblVariavel01.Text = "Declividade - I (m/m)"
            lblVariavel01.BorderStyle = BorderStyle.None
            lblVariavel01.BackColor = Color.WhiteSmoke
            txtVariavel01.Text = Nothing

            lblVariavel02.Text = "El. da Prof. de Escoamento(m)"
            lblVariavel02.BorderStyle = BorderStyle.None
            lblVariavel02.BackColor = Color.WhiteSmoke
            txtVariavel02.Text = Nothing

            lblVariavel03.Text = "Coeficiente de Manning - n(C)"
            lblVariavel03.BorderStyle = BorderStyle.None
            lblVariavel03.BackColor = Color.WhiteSmoke
            txtVariavel03.Text = Nothing
            cmdsir_TabManning.Enabled = True
            cmdsir_TabManning.Visible = True
            CheckPlanice.Checked = False
            Button9.Visible = False
            Label25.Enabled = False
            Label26.Enabled = False
            txtVariavel06.Enabled = False
            txtVariavel05.Enabled = False
            txtVariavel06.Text = Nothing
            txtVariavel05.Text = Nothing

            coefplan.Enabled = False
            Button10.Enabled = False
            Label31.Enabled = False
            coefplan.Visible = False
            Button10.Visible = False
            Label31.Visible = False

        ElseIf optCManning.Checked = True Then

            lblVariavel01.Text = "Vazão - Q (m³/s)"
            lblVariavel01.BorderStyle = BorderStyle.None
            lblVariavel01.BackColor = Color.WhiteSmoke
            txtVariavel01.Text = Nothing

            lblVariavel02.Text = "El. da Prof. de Escoamento(m)"
            lblVariavel02.BorderStyle = BorderStyle.None
            lblVariavel02.BackColor = Color.WhiteSmoke
            txtVariavel02.Text = Nothing

            lblVariavel03.Text = "Declividade - I (m/m)"
            lblVariavel03.BorderStyle = BorderStyle.None
            lblVariavel03.BackColor = Color.WhiteSmoke
            txtVariavel03.Text = Nothing

            ' In this branch none of the three inputs asks for a Manning coefficient, so the
            ' Manning table button is hidden instead of enabled.
            cmdsir_TabManning.Visible = False
            CheckPlanice.Checked = False
            Button9.Visible = False
            Label25.Enabled = False
            Label26.Enabled = False
            txtVariavel06.Enabled = False
            txtVariavel05.Enabled = False
            txtVariavel06.Text = Nothing
            txtVariavel05.Text = Nothing

            coefplan.Enabled = False
            Button10.Enabled = False
            Label31.Enabled = False
            coefplan.Visible = False
            Button10.Visible = False
            Label31.Visible = False

        ElseIf optDeclividade.Checked = True Then


            lblVariavel01.Text = "Vazão - Q (m³/s)"
            lblVariavel01.BorderStyle = BorderStyle.None
            lblVariavel01.BackColor = Color.WhiteSmoke
            txtVariavel01.Text = Nothing

            lblVariavel02.Text = "El. da Prof. de Escoamento(m)"
            lblVariavel02.BorderStyle = BorderStyle.None
            lblVariavel02.BackColor = Color.WhiteSmoke
            txtVariavel02.Text = Nothing

            lblVariavel03.Text = "Coeficiente de Manning - n(C)"
            lblVariavel03.BorderStyle = BorderStyle.None
            lblVariavel03.BackColor = Color.WhiteSmoke
            txtVariavel03.Text = Nothing
            cmdsir_TabManning.Enabled = True
            cmdsir_TabManning.Visible = True
            CheckPlanice.Checked = False
            Button9.Visible = False
            Label25.Enabled = False
            Label26.Enabled = False
            txtVariavel06.Enabled = False
            txtVariavel05.Enabled = False
            txtVariavel06.Text = Nothing
            txtVariavel05.Text = Nothing

            coefplan.Enabled = False
            Button10.Enabled = False
            Label31.Enabled = False
            coefplan.Visible = False
            Button10.Visible = False
            Label31.Visible = False

        End If

        ' These lines run for every option and after any handler raised by unchecking
        ' CheckPlanice, so the n(E) controls end disabled and the n(D) input ends hidden.
        coefplan.Enabled = False
        Button10.Enabled = False
        Label31.Enabled = False
        lblVariavel04.Visible = False
        txtVariavel04.Visible = False


    End Sub

    Private Sub CheckPlanice_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckPlanice.CheckedChanged
        ' sender is typed as Object, so Checked is resolved late-bound. Only CheckPlanice is wired
        ' to this handler.
        If sender.checked = True Then

            ' Checking shows the n(D) and n(E) coefficient inputs, each with its own button, and
            ' enables the two extra text boxes and the four buttons hidden by the other branch.
            ' The n(D) and n(E) boxes are cleared only here, when the option is switched on.
            lblVariavel04.Visible = True
            lblVariavel04.Text = "Coeficiente de Manning - n(D)"
            lblVariavel04.BorderStyle = BorderStyle.None
            lblVariavel04.BackColor = Color.WhiteSmoke
            txtVariavel04.Visible = True
            txtVariavel04.Text = Nothing

            Button9.Visible = True
            Button9.Enabled = True

            Label31.Enabled = True
            Label31.Visible = True
            Label31.Text = "Coeficiente de Manning - n(E)"
            Label31.BorderStyle = BorderStyle.None
            Label31.BackColor = Color.WhiteSmoke
            coefplan.Text = Nothing
            coefplan.Visible = True
            coefplan.Enabled = True

            Button10.Visible = True
            Button10.Enabled = True

            Label25.Enabled = True
            Label26.Enabled = True
            txtVariavel06.Enabled = True
            txtVariavel05.Enabled = True
            Button6.Enabled = True
            Button7.Enabled = True
            Button1.Enabled = True
            Button2.Enabled = True
            Button6.Visible = True
            Button7.Visible = True
            Button1.Visible = True
            Button2.Visible = True

        Else

            ' Unchecking hides and disables the floodplain controls and clears only txtVariavel05
            ' and txtVariavel06. Text typed into txtVariavel04 and coefplan stays until the box is
            ' checked again.
            Button9.Visible = False
            lblVariavel04.Visible = False
            txtVariavel04.Visible = False

            Label31.Enabled = False
            Label31.Visible = False
            coefplan.Visible = False

            Button10.Visible = False
            Button10.Enabled = False
            Label25.Enabled = False
            Label26.Enabled = False
            txtVariavel06.Enabled = False
            txtVariavel05.Enabled = False

            ' These four buttons are hidden here and shown again by the checked branch.
            Button6.Visible = False
            Button7.Visible = False
            Button1.Visible = False
            Button2.Visible = False

            txtVariavel06.Text = Nothing
            txtVariavel05.Text = Nothing

        End If

    End Sub

End Class
