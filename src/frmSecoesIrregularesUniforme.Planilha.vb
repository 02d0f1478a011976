' Moves cross-section points between a paste grid, an Excel workbook driven by named macros, and
' chart images, and switches which hydraulic inputs the form shows. Pasted points land in
' GridPontos; setPontos writes them into the workbook from B3, runs the "qmax" macro, reads result
' cells back into form fields and copies the points into DataGridView1. The other workbook
' routines run one or more macros, report any failure in a message box and then save;
' limpaPontosPlanilha and LimpaLados also close the workbook. The chart routines reopen the saved
' workbook file with Aspose.Cells, so they only see changes already saved through xlw.Save. The
' last two routines relabel, clear, show or hide input controls based on the chosen option and
' CheckPlanice.
#Region "Imports"

Imports Microsoft.VisualBasic.Compatibility
Imports System.Runtime.InteropServices.Marshal
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports Microsoft.Office.Interop
Imports Aspose
Imports Aspose.Cells
Imports Aspose.Cells.Charts
Imports Aspose.Cells.Drawing
Imports System.IO

#End Region

Partial Public Class frmSecoesIrregularesUniforme
    Inherits System.Windows.Forms.Form

#Region "Hidraulica"
#Region "Sub's e Function's"

#Region "Planilha"
    ''' <summary>
    ''' Fills GridPontos from spreadsheet-style clipboard text: lines become grid rows and
    ''' tab-separated fields become cells, so a block copied from Excel keeps its layout.
    ''' </summary>
    Private Sub getClipboard()
        Dim S As String
        Dim row() As String
        Dim col() As String

        S = Clipboard.GetText

        row = S.Split(vbCrLf)

        ' Old points are cleared first so a shorter paste leaves no stale rows behind.
        GridPontos.Rows.Clear()

        Try

            For R = 0 To row.Length - 1

                ' Grows the grid one row per clipboard line until it has as many rows as lines, so
                ' rows are added only when needed.
                If GridPontos.Rows.Count < row.Length Then
                    GridPontos.Rows.Add()
                End If

                col = row(R).Split(vbTab)
                For C = 0 To col.Length - 1
                    ' Strips any line-feed the row split left inside a field, so the stored value
                    ' holds only the field text.
                    If col(C).ToString.Contains(vbLf) Then
                        col(C) = col(C).ToString.Replace(vbLf, "")
                    End If
                    ' A line with more fields than the grid has columns throws here, which jumps
                    ' to the Catch; rows already written stay in the grid.
                    GridPontos.Item(C, R).Value = col(C)
                Next

            Next

        Catch
            MessageBox.Show("Dados de entrada incorretos!" & vbCrLf & "Número de colunas deve ser no máximo " & GridPontos.ColumnCount, "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

    ''' <summary>
    ''' Runs the workbook's "zerarpontos" macro, then saves and closes even when the macro failed,
    ''' because the save and close sit outside the Try.
    ''' </summary>
    Private Sub limpaPontosPlanilha()
        Try
            xl.Run("zerarpontos")
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

        xlw.Save()
        xlw.Close()
    End Sub

    ''' <summary>
    ''' Same pattern as limpaPontosPlanilha with the "zeraLados" macro: save and close happen
    ''' whether or not the macro succeeds.
    ''' </summary>
    Private Sub LimpaLados()
        Try
            xl.Run("zeraLados")
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
        xlw.Save()
        xlw.Close()

    End Sub
    ''' <summary>
    ''' Runs "zeraNA" then "NAcorrect"; each has its own Try, so the second still runs if the first
    ''' fails. Nothing is saved here.
    ''' </summary>
    Private Sub ZeraNA()
        Try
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
    ''' <summary>
    ''' Runs three macros in order, each guarded separately so one failure doesn't stop the rest,
    ''' then reads the results and saves without closing.
    ''' </summary>
    Private Sub CorrectLados()

        Try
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

        ' Cells(row, column) is one-based, so these read K4 and K5 into ladoesq and ladodir.
        ladoesq = xlw.Application.Cells(4, 11).Value
        ladodir = xlw.Application.Cells(5, 11).Value

        Label21.Text = ladoesq
        Label22.Text = ladodir

        xlw.Save()

    End Sub

    ''' <summary>
    ''' Sends the grid points to the workbook and reads back the values the "qmax" macro computes
    ''' from them.
    ''' </summary>
    Private Sub setPontos()
        Dim i As Integer
        Dim j As Integer

        lblStatus.Text = "Preparando Gráfico ..."

        ' Sized for every grid row except the last, two columns each; the loops below skip the
        ' last row the same way.
        Dim Values(GridPontos.Rows.Count - 2, 1) As Object

        For i = 0 To GridPontos.Rows.Count - 2
            For j = 0 To 1
                ' Each cell in the first two columns of the copied rows must convert to Double;
                ' CDbl throws otherwise and nothing here catches it.
                Values(i, j) = CDbl(GridPontos.Item(j, i).Value)
            Next
        Next

        ' After the loops i is Rows.Count - 1 and j is 2, so the range matches the array; for 4
        ' grid rows, Values is 3×2 and fills B3:C5.
        xlw.Application.Range("B3").Resize(i, j).Value = Values

        Try
            xl.Run("qmax")

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

        ' Results read after the macro: R82, S2, E1 and R5 go into maxprof, maxvaz, profluxo and
        ' minpt.
        maxprof = CDbl(xlw.Application.Cells(82, 18).Value)
        maxvaz = CDbl(xlw.Application.Cells(2, 19).Value)
        profluxo = CDbl(xlw.Application.Cells(1, 5).Value)
        minpt = CDbl(xlw.Application.Cells(5, 18).Value)

        Dim row As Object
        row = 0

        'Preenche a planilha
        DataGridView1.Rows.Clear()

        ' Mirrors the same i rows just sent to the workbook into DataGridView1.
        For Rw As Integer = 0 To i - 1
            row = DataGridView1.Rows.Add()
            With DataGridView1.Rows(CInt(row))
                For cl As Integer = 0 To 1
                    .Cells(cl).Value = Values(Rw, cl)
                Next
            End With
        Next

        ' Saving is what lets carregaGrafico see these points, since it reads the file from disk
        ' rather than the open workbook.
        xlw.Save()

    End Sub


    ''' <summary>
    ''' Loads the workbook file with Aspose.Cells, renders a chart to a temporary PNG and shows it
    ''' in both picture boxes.
    ''' </summary>
    Private Sub carregaGrafico()
        Dim workbook As New Workbook(caminhoExcel)
        Dim chart_Renamed As Chart

        ' Aspose chart indexes start at zero, so this takes the second chart on the first sheet.
        chart_Renamed = workbook.Worksheets(0).Charts(1)

        caminhoGrafico = path & "\Chart.png"

        chart_Renamed.ToImage(caminhoGrafico, System.Drawing.Imaging.ImageFormat.Png)

        ' The PNG is read through a stream so the file can be deleted afterwards.
        fs = New System.IO.FileStream(caminhoGrafico, FileMode.Open, FileAccess.Read)

        Try
            Using img As System.Drawing.Image = System.Drawing.Image.FromStream(fs)
                ' Each box gets its own Bitmap copy because an Image from FromStream depends on
                ' its stream; the copies stay valid after the stream closes and the file is
                ' removed.
                picGraphic.BackgroundImage = New System.Drawing.Bitmap(img)
                picGraphic.BorderStyle = BorderStyle.None

                PictureBox1.BackgroundImage = New System.Drawing.Bitmap(img)
                PictureBox1.BorderStyle = BorderStyle.None
            End Using
        Finally
            ' Runs even if loading the image fails, so the stream is released and the temporary
            ' PNG never stays on disk.
            fs.Close()
            File.Delete(caminhoGrafico)
        End Try

    End Sub

    ''' <summary>
    ''' Same render-and-load steps as carregaGrafico, but only PictureBox1 is updated.
    ''' </summary>
    Private Sub carregaGrafico2()
        Dim workbook As New Workbook(caminhoExcel)
        Dim chart_Renamed As Chart

        chart_Renamed = workbook.Worksheets(0).Charts(1)

        caminhoGrafico = path & "\Chart.png"

        chart_Renamed.ToImage(caminhoGrafico, System.Drawing.Imaging.ImageFormat.Png)

        fs = New System.IO.FileStream(caminhoGrafico, FileMode.Open, FileAccess.Read)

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

#End Region

    Private Sub formataDadosEntrada()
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

            ' Unchecking CheckPlanice raises CheckedChanged when it was checked, which hides the
            ' extra coefficient controls; the lines that follow also disable and clear them
            ' directly.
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
        ElseIf optVazao.Checked Then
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

        ElseIf optCManning.Checked Then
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

            ' Only this case hides the Manning table button, since here the coefficient is what
            ' gets computed.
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

        ElseIf optDeclividade.Checked Then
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
        ' Runs after any branch, including when no option is checked, so the extra coefficient
        ' field and the fourth input always start disabled or hidden.
        coefplan.Enabled = False
        Button10.Enabled = False
        Label31.Enabled = False
        lblVariavel04.Visible = False
        txtVariavel04.Visible = False
    End Sub

    ''' <summary>
    ''' The Checked property is read late-bound from sender. Checking shows the n(D) and n(E)
    ''' coefficient inputs and their buttons and enables the side inputs; unchecking hides them,
    ''' clears the side inputs and sets Button6, Button7, Button1 and Button2 to not visible.
    ''' </summary>
    Private Sub CheckPlanice_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckPlanice.CheckedChanged
        If sender.checked = True Then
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

        Else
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

            Button6.Visible = False
            Button7.Visible = False
            Button1.Visible = False
            Button2.Visible = False
            txtVariavel06.Text = Nothing
            txtVariavel05.Text = Nothing
        End If

    End Sub

#End Region
#End Region
End Class
