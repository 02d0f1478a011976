Imports System.IO
Imports Microsoft.Office.Interop
Imports Aspose.Cells
Imports System.Drawing.Imaging

Partial Public Class frmSecoesIrregularesCritico
    Inherits System.Windows.Forms.Form

    Public WithEvents Button8 As System.Windows.Forms.Button
    Public WithEvents Button5 As System.Windows.Forms.Button

    'Configuração Inicial
    Private Sub frmSecoesIrregularesCritico_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Configuração Inicial
        frameVariavel.Enabled = False
        ' Only the command frame starts enabled. Data and variables stay locked until points are
        ' loaded.
        frameDados.Enabled = False
        frameComandos.Enabled = True
        btnOk.Enabled = False

        'definindo o estilo das células
        With Me.GridPontos.DefaultCellStyle
            'definindo a fonte
            .Font = New Font("Calibri", 11, FontStyle.Regular)
            .ForeColor = Color.Black
            .BackColor = Color.White
            .SelectionBackColor = Color.Gainsboro
            .SelectionForeColor = Color.Black
        End With

        'definindo o estilo do cabeçalho
        With GridPontos.ColumnHeadersDefaultCellStyle
            'definindo a fonte
            .Font = New Font("Calibri", 12, FontStyle.Regular) 'fonte do cabeçalho
        End With

        'definindo para que não permita a ordenação
        Me.GridPontos.Columns(0).SortMode = DataGridViewColumnSortMode.NotSortable
        Me.GridPontos.Columns(1).SortMode = DataGridViewColumnSortMode.NotSortable

        lblStatus.Text = "Insira os pontos na tabela ..."

        'definindo o estilo das células
        With Me.DataGridView1.DefaultCellStyle
            'definindo a fonte
            .Font = New Font("Calibri", 11, FontStyle.Regular)
            .ForeColor = Color.Black
            .BackColor = Color.White
            .SelectionBackColor = Color.Gainsboro
            .SelectionForeColor = Color.Black
        End With

        'definindo o estilo do cabeçalho
        With DataGridView1.ColumnHeadersDefaultCellStyle
            'definindo a fonte
            .Font = New Font("Calibri", 12, FontStyle.Regular) 'fonte do cabeçalho
        End With

        'definindo para que não permita a ordenação
        Me.DataGridView1.Columns(0).SortMode = DataGridViewColumnSortMode.NotSortable
        Me.DataGridView1.Columns(1).SortMode = DataGridViewColumnSortMode.NotSortable

        ' The workbook must be open before limpaPontosPlanilha runs its macro, and that call
        ' closes it again.
        consultaPlanilha()

        If xlw IsNot Nothing Then limpaPontosPlanilha()
    End Sub
    'enverramento do formulário
    Private Sub Form_FormClosing(ByVal sender As Object, _
       ByVal e As System.Windows.Forms.FormClosingEventArgs) _
       Handles Me.FormClosing
        ''fechando o excel
        ''pedindo a lista de processos do excel
        Dim arrProcess() As Process _
            = Process.GetProcessesByName("EXCEL")
        ''percorrendo a lista a partir da posição zero
        Dim i As Integer = 0
        ' Only the EXCEL process this form opened is killed, when its main window has no title.
        Do While (i < arrProcess.Length)
            ''atribuindo à memória para acesso mais rapido
            Dim p As Process = arrProcess(i)
            ''se a janela principal não exibe título
            If p.MainWindowTitle.Trim() = "" And excelDoFormulario.Contains(p.Id) Then
                ''fecha o aplicativo
                p.Kill()
            End If
            ''próximo índice
            i += 1
        Loop
    End Sub
    '----------------------------------------------------------------------------------
    'CONSULTAR PLANILHA
    '----------------------------------------------------------------------------------
    Private Sub consultaPlanilha()
        'caminho da planilha
        caminhoExcel = dirCompleto & "\" & NOME_ARQUIVO_EXCEL

        'nome da planilha
        nomePlanilha = "SecaoComposta"

        Try
            ' On failure a message is shown and xlw is cleared.
            xlw = xl.Workbooks.Open(caminhoExcel) 'abre o arquivo xls
        Catch ex As Exception
            xlw = Nothing
            MessageBox.Show(ex.Message, "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    '----------------------------------------------------------------------------------
    'CARREGAR PONTOS DIGITADOS NA TABELA
    '----------------------------------------------------------------------------------
    Private Sub getClipboard()
        'variáveis
        Dim contlinha As Integer
        Dim contcoluna As Integer
        Dim valor As String
        Dim dadodividido() As String
        Dim textodividido() As String

        valor = Clipboard.GetText() 'copiando o que estiver na área de transferência
        ' Splitting on carriage return only leaves each line feed of a CRLF at the start of the
        ' next piece; it is stripped per cell below. A trailing line break yields a last piece
        ' that becomes a row with an empty first cell.
        textodividido = valor.Split(Chr(13)) 'dividindo o texto
        Me.GridPontos.Rows.Clear() 'limpa a grid

        Try
            'repetição para cada uma das linha
            For contlinha = 0 To textodividido.Length - 1
                ' The grid was just cleared, so this adds exactly one row per piece of pasted
                ' text.
                If (Me.GridPontos.Rows.Count < textodividido.Length) Then
                    Me.GridPontos.Rows.Add()
                End If

                dadodividido = textodividido(contlinha).Split(Chr(9)) '(tabulação)

                'repetição para cada uma das colunas
                For contcoluna = 0 To dadodividido.Length - 1
                    If dadodividido(contcoluna).ToString.Contains(Chr(10)) Then
                        dadodividido(contcoluna) = dadodividido(contcoluna).ToString.Replace(Chr(10), "")
                    End If

                    ' A line with more tab-separated values than the grid has columns throws here,
                    ' and the catch reports the column limit. Rows filled before that point stay
                    ' in the grid.
                    Me.GridPontos.Item(contcoluna, contlinha).Value = dadodividido(contcoluna)
                Next
            Next

        Catch
            MessageBox.Show("Dados de entrada incorretos!" & vbCrLf & "Número de colunas deve ser no máximo " & CStr(Me.GridPontos.ColumnCount), "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    '----------------------------------------------------------------------------------
    'LIMPAR PLANILHA
    '----------------------------------------------------------------------------------
    Private Sub limpaPontosPlanilha()
        Try
            xl.Run("zerarpontos")
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

        ' Save and close run even if the macro failed. After this xlw is closed, so a later step
        ' that uses it needs consultaPlanilha first.
        xlw.Save() 'salvando
        xlw.Close() 'fechando o arquivo excel
    End Sub
    Private Sub LimpaLados()
        Try
            xl.Run("zeraLados")
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try


        xlw.Save() 'salvando
        xlw.Close() 'fechando o arquivo excel
    End Sub
    Private Sub ZeraNA()
        Try
            xl.Run("zeraNA")
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

        Try
            ' Each macro has its own Try, so NAcorrect still runs when zeraNA fails.
            xl.Run("NAcorrect")
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub
    Private Sub CorrectLados()
        Try
            xl.Run("LDLEcorr")
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
        ' K4 and K5 of the active sheet hold the left and right banks. They are only read after
        ' LDLEcorr has run.
        ladoesq = xlw.Application.Cells(4, 11).Value
        ladodir = xlw.Application.Cells(5, 11).Value

        Me.Label21.Text = ladoesq
        Me.Label22.Text = ladodir
        ' The workbook is saved but left open here, unlike LimpaLados, which closes it.
        xlw.Save()
    End Sub
    '----------------------------------------------------------------------------------
    'INSERIR OS PONTOS NA PLANILHA
    '----------------------------------------------------------------------------------
    Private Sub setPontos()
        'variáveis
        Dim linha As Integer
        Dim coluna As Integer
        Dim i As Integer
        Dim j As Integer

        lblStatus.Text = "Preparando Gráfico ..."
        'definindo variáveis
        Dim valor(GridPontos.Rows.Count - 2, 1) As Object
        'passando valores para o vetor
        For linha = 0 To GridPontos.Rows.Count - 2
            ' When these loops end, linha holds Rows.Count - 1 and coluna holds 2. They size the
            ' range written from B3 and the display loop below. For example, 11 grid rows (10
            ' points plus the new-row line) give valor(9,1), linha = 10 and the range B3:C12.
            For coluna = 0 To 1
                valor(linha, coluna) = Me.GridPontos.Item(coluna, linha).Value
            Next
        Next
        'selecionando a area do intervalo
        xlw.Application.Range("B3").Resize(linha, coluna).Value = valor

        Try
            xl.Run("qmax")
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
        ' These are read from the active sheet after qmax: R82 max depth, S2 max flow, E1 flow
        ' depth, R5 section minimum. They are read even when the macro failed, so they may hold
        ' earlier results.
        maxprof = xlw.Application.Cells(82, 18).Value 'PROFUNDIDADE MÁXIMA (MEDIDO N CANAL)
        maxvaz = xlw.Application.Cells(2, 19).Value
        profluxo = xlw.Application.Cells(1, 5).Value 'PROFUNDIDADE DE FLUXO DEFLUXÍVEL
        minpt = xlw.Application.Cells(5, 18).Value  'PROFUNDIDADE MÍNIMA DA SEÇÃO
        Dim valor1 As Object = 0
        'preenchendo o datagrid
        DataGridView1.Rows.Clear()
        ' linha is the count of data rows copied above, so the lower grid mirrors exactly what was
        ' written to the sheet.
        For i = 0 To linha - 1
            valor1 = Me.DataGridView1.Rows.Add()
            ' Rows.Add returns the index of the new row.
            With Me.DataGridView1.Rows(CInt(valor1))
                For j = 0 To 1
                    .Cells(j).Value = valor(i, j)
                Next
            End With
        Next

        'salvando
        xlw.Save()
    End Sub

    '----------------------------------------------------------------------------------
    'CARREGAR GRÁFICO
    '----------------------------------------------------------------------------------
    Private Sub carregaGrafico()
        'carregando o livro
        Dim book As New Aspose.Cells.Workbook(caminhoExcel)
        'definindo o gráfico
        Dim pl As Aspose.Cells.Charts.Chart = book.Worksheets(0).Charts(1)
        'definindo o caminho do gráfico
        caminhoGrafico = path & "\Chart.png"
        'gerando o gráfico
        pl.ToImage(caminhoGrafico, ImageFormat.Png)
        'obtendo a imagem do gráfico
        fs = New System.IO.FileStream(caminhoGrafico, System.IO.FileMode.Open, System.IO.FileAccess.Read)
        Try
            'seta a imagem para o form
            Using img As Image = Image.FromStream(fs)
                picGraphic.BackgroundImage = New Bitmap(img)
                picGraphic.BorderStyle = BorderStyle.None
                PictureBox1.BackgroundImage = New Bitmap(img)
                PictureBox1.BorderStyle = BorderStyle.None
            End Using
        Finally
            'fecha o aquivo de imagem
            fs.Close()
            'deletando o arquivo
            File.Delete(caminhoGrafico)
        End Try
    End Sub

End Class
