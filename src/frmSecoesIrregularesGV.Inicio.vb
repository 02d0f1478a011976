' Sets up a data-entry form for points and values held in a spreadsheet workbook. On load it
' enables only the command frame, styles both grids, and opens the workbook at dirCompleto plus
' NOME_ARQUIVO_EXCEL through xl, keeping it in xlw. Points are cleared with limpaPontosPlanilha
' only when xlw is set. On closing, it ends EXCEL processes whose Id is in excelDoFormulario and
' whose main window title is blank.
Partial Public Class frmSecoesIrregularesGV
    Inherits System.Windows.Forms.Form

    Public WithEvents cmdsir_TabManning As System.Windows.Forms.Button
    Public WithEvents cmdcr_relatório As System.Windows.Forms.Button
    Public WithEvents cmdcr_terminar As System.Windows.Forms.Button
    Public WithEvents Button3 As System.Windows.Forms.Button
    Public WithEvents Button4 As System.Windows.Forms.Button
    Public WithEvents Button6 As System.Windows.Forms.Button
    Public WithEvents Button2 As System.Windows.Forms.Button
    Public WithEvents Button8 As System.Windows.Forms.Button
    Public WithEvents Button5 As System.Windows.Forms.Button
    Public WithEvents Button9 As System.Windows.Forms.Button
    Public WithEvents Button7 As System.Windows.Forms.Button
    Public WithEvents Button1 As System.Windows.Forms.Button
    Public WithEvents imgLimiteLateral As System.Windows.Forms.PictureBox
    Public WithEvents Button10 As System.Windows.Forms.Button
    Public WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Public WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Public WithEvents RadioButton2 As System.Windows.Forms.RadioButton

    Private Sub frmSecoesIrregularesGV_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' At load only the command frame accepts input; the variable and data frames and the OK
        ' button start disabled.
        frameVariavel.Enabled = False
        frameDados.Enabled = False
        frameComandos.Enabled = True
        btnOk.Enabled = False

        Dim estiloPonto As DataGridViewCellStyle
        ' DefaultCellStyle hands back the grid's own style object, so the property changes below
        ' take effect without assigning it back.
        estiloPonto = GridPontos.DefaultCellStyle

        estiloPonto.Font = New Font("Calibri", 11, FontStyle.Regular)
        estiloPonto.ForeColor = Color.Black
        estiloPonto.BackColor = Color.White
        estiloPonto.SelectionBackColor = Color.Gainsboro
        estiloPonto.SelectionForeColor = Color.Black

        Dim estiloCabecalhoPonto As DataGridViewCellStyle
        estiloCabecalhoPonto = GridPontos.ColumnHeadersDefaultCellStyle

        estiloCabecalhoPonto.Font = New Font("Calibri", 12, FontStyle.Regular)

        ' Header clicks cannot reorder the first two columns; both columns must already exist, or
        ' Columns(1) throws.
        GridPontos.Columns(0).SortMode = DataGridViewColumnSortMode.NotSortable
        GridPontos.Columns(1).SortMode = DataGridViewColumnSortMode.NotSortable
        lblStatus.Text = "Insira os pontos na tabela ..."

        Dim estilo As DataGridViewCellStyle
        ' DataGridView1 gets the same fonts, colours and non-sortable first two columns as
        ' GridPontos.
        estilo = DataGridView1.DefaultCellStyle

        estilo.Font = New Font("Calibri", 11, FontStyle.Regular)
        estilo.ForeColor = Color.Black
        estilo.BackColor = Color.White
        estilo.SelectionBackColor = Color.Gainsboro
        estilo.SelectionForeColor = Color.Black

        Dim estiloCabecalho As DataGridViewCellStyle
        estiloCabecalho = DataGridView1.ColumnHeadersDefaultCellStyle

        estiloCabecalho.Font = New Font("Calibri", 12, FontStyle.Regular)

        DataGridView1.Columns(0).SortMode = DataGridViewColumnSortMode.NotSortable
        DataGridView1.Columns(1).SortMode = DataGridViewColumnSortMode.NotSortable

        ' If the workbook fails to open, a message is shown and limpaPontosPlanilha is skipped.
        consultaPlanilha()
        If xlw IsNot Nothing Then limpaPontosPlanilha()
    End Sub

    ''' <summary>
    ''' Ends leftover spreadsheet processes.
    ''' </summary>
    Private Sub Form_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Of the processes named EXCEL, only the one this form started is ended.
        For Each PROCESSO As Process In Process.GetProcessesByName("EXCEL")
            ' A process must pass both checks: its trimmed main window title is empty, and its Id
            ' is in excelDoFormulario.
            If PROCESSO.MainWindowTitle.Trim = "" And excelDoFormulario.Contains(PROCESSO.Id) Then PROCESSO.Kill()

        Next
    End Sub
    Private Sub consultaPlanilha()
        caminhoExcel = dirCompleto & "\" & NOME_ARQUIVO_EXCEL ' Set that to the path of your document.  
        ' nomePlanilha is set before the open attempt, so it holds SecaoComposta even when opening
        ' fails.
        nomePlanilha = "SecaoComposta"
        Try
            ' On failure a message is shown and xlw is cleared.
            xlw = xl.Workbooks.Open(caminhoExcel)
        Catch ex As Exception
            ' Load relies on xlw being Nothing here to skip clearing points.
            xlw = Nothing
            MessageBox.Show(ex.Message, "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try


    End Sub
End Class
