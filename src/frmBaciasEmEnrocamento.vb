Option Strict Off
Option Explicit On

Imports System.Math
Imports Microsoft.Office.Interop

Partial Public Class frmBaciasEmEnrocamento
    Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "
    Public WithEvents cmdTerminar As System.Windows.Forms.Button
    Public WithEvents cmdRelatorio As System.Windows.Forms.Button
    Public WithEvents cmdTerminar2 As System.Windows.Forms.Button
    Public WithEvents cmdExportarExcel As System.Windows.Forms.Button
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents cmdInfo As System.Windows.Forms.Button
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Public WithEvents cmdYeHelp As System.Windows.Forms.Button
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents lblDMinResp As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents lblD50Resp As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents lblEntradaDados As System.Windows.Forms.Label
    Friend WithEvents GridRelatorioDados As System.Windows.Forms.DataGridView
    Friend WithEvents Coluna1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Coluna2 As System.Windows.Forms.DataGridViewTextBoxColumn
#End Region

    'Aplicação, arquivo e planilha do Excel usados no dimensionamento
    Dim xl As Excel.Application = New Excel.ApplicationClass
    Dim xlw As Excel.Workbook = Nothing
    Dim xsheet As Excel.Worksheet = Nothing

    'Indica erro nos dados de entrada
    Private existeErro As Boolean
    'Curva escolhida: 1.1 (Best Fit Curve) ou 1 (Envelope Curve)
    Private controlefroude As Double
    'Dados de entrada
    Private larguraMontante, profMontante, diametroMedio, nivelAgua, velocidadeMontante As Double
    'Resultados
    Private dMax, dMin, c0, d50_ye, fr, hs_d50, ls, lb, la, wb, espessuraInclinado, espessuraHorizontal As Double

#Region "Rotina Load do formulário"
    Private Sub frmBaciasEmEnrocamento_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'Define o frame de dados como não habilitado
        frameEntradaDados.Enabled = False

        'Não existe erro
        existeErro = False

        'Define o tab como o primeiro
        SSTabBaciasEnrocamento.SelectedIndex = 0

        'Não habilita o botão Ok
        cmdOk.Enabled = False

        'Inicialmente o botão tipo de curvas é habilitado
        cmdTiposCurva.Enabled = True

        'Botão Yeh habilitado
        cmdYeHelp.Enabled = True

        'Ao iniciar limpa os dados na tela
        txtLarguraMontante.Text = Nothing
        txtProfMontante.Text = Nothing
        txtDiamentroMedioEnrocamento.Text = Nothing
        txtNivelAguaJusante.Text = Nothing
        txtVelocidadeMontante.Text = Nothing

        'Apos todos os dados serem apagados, foca na primeira textbox 
        'para que o usuário ja digite o primeiro dado
        txtLarguraMontante.Focus()

    End Sub

#End Region

#Region "Rotina SelectIndexChanged dos TABS"
    'QUANDO O USUÁRIO MUDAR O TAB E NÃO TIVER EFETIVADO OS COLCULOS ,
    'EXIBE UMA JANELA AVISANDO QUE PRIMEIRAMENTE DEVE SER INSERIDOS OS DADOS, DEPOIS RODAR O PROGRAMA
    Private Sub SSTabBaciasEnrocamento_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SSTabBaciasEnrocamento.SelectedIndexChanged

        ' A Static local is initialized only on the first call and keeps its value between calls.
        Static SSTabBaciasEnrocamentooldindex As Short = SSTabBaciasEnrocamento.SelectedIndex

        'SE NÃO TIVER OS DADOS COLOCADOS PELO USUÁRIO , ELE NÃO PODE ABRIR OUTRO TAB
        If txtLarguraMontante.Text = "" Or txtProfMontante.Text = "" Or txtDiamentroMedioEnrocamento.Text = "" Or txtNivelAguaJusante.Text = "" Or txtVelocidadeMontante.Text = "" Then
            If SSTabBaciasEnrocamento.SelectedIndex <> 0 Then
                ' Setting the index here raises SelectedIndexChanged again. On that second call
                ' the index is already 0, so the warning shows only once.
                SSTabBaciasEnrocamento.SelectedIndex = 0
                MessageBox.Show("Entrada incompleta de dados!", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Else

            End If
        Else
            ' While cmdOk is disabled, every tab but the first stays locked. cmdCalcular_Click
            ' disables it again at the start of each run.
            If cmdOk.Enabled = False Then

                'USUÁRIO NÃO PODE ABRIR OUTRO TAB ATÉ QUE O USUÁRIO CLIQUE EM "CALCULAR"
                If SSTabBaciasEnrocamento.SelectedIndex <> 0 Then
                    SSTabBaciasEnrocamento.SelectedIndex = 0
                    MessageBox.Show("Clique em Calcular para efetivar os cálculos.", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Else

                End If
            End If
        End If
    End Sub
#End Region

#Region "Rotina de Erro da Entrada de Dados"
    Private Sub rotinaErro()
        'INICIO DA VERIFICAÇÃO DA ENTRADA DE DADOS
        If txtLarguraMontante.Text = Nothing Or txtProfMontante.Text = Nothing Or txtDiamentroMedioEnrocamento.Text = Nothing Or txtNivelAguaJusante.Text = Nothing Or txtVelocidadeMontante.Text = Nothing Then

            'SE O USUÁRIO NÃO DIGITAR TODOS OS VALORES NECESSÁRIOS, EXIBE UMA JANELA COM UMA MENSAGEM
            MessageBox.Show("Entrada incompleta de dados!", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Information)
            'E FOCA NO ERRO
            SSTabBaciasEnrocamento.SelectedIndex = 0
            txtLarguraMontante.Focus()
            existeErro = True
        Else
            'VARIÁVEIS COM VALORES DIGITADOS PELO USUÁRIO
            Dim larguraMontante As Double
            Dim profMontante As Double
            Dim diametroMedio As Double
            Dim nivelAgua As Double
            Dim velocidadeMontante As Double
            ' Option Strict is Off, so the text is converted implicitly. Text that is not a number
            ' is rejected first with the warning below.
            If Not IsNumeric(txtLarguraMontante.Text) Or Not IsNumeric(txtProfMontante.Text) Or Not IsNumeric(txtDiamentroMedioEnrocamento.Text) Or _
                    Not IsNumeric(txtNivelAguaJusante.Text) Or Not IsNumeric(txtVelocidadeMontante.Text) Then
                MessageBox.Show("Dados incompatíveis para a resolução do problema!", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Information)
                SSTabBaciasEnrocamento.SelectedIndex = 0
                txtLarguraMontante.Focus()
                existeErro = True
                Exit Sub
            End If
            larguraMontante = txtLarguraMontante.Text
            profMontante = txtProfMontante.Text
            diametroMedio = txtDiamentroMedioEnrocamento.Text
            nivelAgua = txtNivelAguaJusante.Text
            velocidadeMontante = txtVelocidadeMontante.Text

            'SE UM DOS VALORES FOR INCOMPATÍVEL ENVIA UM AVISO PARA O USUÁRIO DIGITAR VALOR COMPATÍVEL
            If larguraMontante <= 0 Or profMontante <= 0 Or diametroMedio <= 0 Or nivelAgua < 0 Or _
                                                               velocidadeMontante <= 0 Then
                MessageBox.Show("Dados incompatíveis para a resolução do problema!", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Information)
                SSTabBaciasEnrocamento.SelectedIndex = 0
                txtLarguraMontante.Focus()
                existeErro = True
            Else

            End If
        End If
    End Sub

#End Region

#Region "Rotina de Att do Grafico de acordo com Best Fit/SubCritical"
    ' ESCOLHA DA CURVAL (CONTROLA SE É A ENVELOPE CURVE OU O BEST FIT)
    Private Sub optBestFitCurve_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optBestFitCurve.CheckedChanged
        ' Best fit writes 1.1 to the workbook's curve control cell; the envelope curve writes 1.
        controlefroude = 1.1
        'FRAME FICA HABILITADO PARA ENTRADA DE DADOS
        'DEIXA DE SER NECESSÁRIO ENCONTRAR OS VALORES DE ComentSub e fr
        frameEntradaDados.Enabled = True

        'MOVIMENTA O CURSOR NA TEXTBOX

        txtLarguraMontante.Focus()
    End Sub

    ''' <summary>
    ''' Either option enables the input frame. Until one is checked, no data can be typed.
    ''' </summary>
    Private Sub optEnvelopeCurve_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optEnvelopeCurve.CheckedChanged

        'MUDA O ÍNDICE DE CONTROLE PARA 1
        controlefroude = 1

        'FRAME FICA HABILITADO PARA ENTRADA DE DADOS
        'DEIXA DE SER NECESSÁRIO ENCONTRAR OS VALORES DE ComentSub e fr
        frameEntradaDados.Enabled = True

        'MOVIMENTA O CURSOR NA TEXTBOX

        txtLarguraMontante.Focus()
    End Sub
#End Region

#Region "Rotina Tipos de Curva"
    ' ABRIR FORMULÁRIO COM CURVAS ENVELOPE CURVE CURVE BEST FIT
    Private Sub cmdTiposCurva_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdTiposCurva.Click
        ' Show opens the help form without blocking this one.
        frmBaciasEmEnrocamentoHelp.Show()
    End Sub
#End Region

#Region "Rotina Botão Calcular"
    Private Sub cmdCalcular_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCalcular.Click

        'SE NÃO EXISTE ERRO NA ENTRADA DE DADOS PELO USUÁRIO, PROSSEGUE PRA EFETUAR OS CÁLCULOS
        existeErro = False
        'BOTÃO OK DISABLE
        cmdOk.Enabled = False
        'PROGRESS BAR DO TAB RELATÓRIO ZERA
        ProgressBar1.Value = 0

        ' rotinaErro only ever sets existeErro to True, which is why it is reset to False above
        ' before this call.
        Call rotinaErro()

        'SE EXISTIR ALGUM ERRO
        If existeErro = True Then
            'NÃO CONTINUA O PROGRAMA
        Else

            Dim CaminhoDoExcel As String

            'DEFINE O CAMINHO PARA ABRIR O ARQUIVO EM EXCEL
            Dim aux As String = Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData).ToString
            Dim aux2 As String = aux & "\MiviLor"
            Dim aux3 As String = "Dimensionamento de Bacia de Dissipação em Enrocamento - Última Versão"
            Dim aux4 As String = " "

            'Variáveis que recebem os dados da tela
            txtLarguraMontante.Text = Esc_Livres.Configuração_PV(txtLarguraMontante.Text)
            ' The converted text is written back to each box, so the screen shows the same value
            ' that is parsed and sent to the workbook.
            txtProfMontante.Text = Esc_Livres.Configuração_PV(txtProfMontante.Text)
            txtDiamentroMedioEnrocamento.Text = Esc_Livres.Configuração_PV(txtDiamentroMedioEnrocamento.Text)
            txtNivelAguaJusante.Text = Esc_Livres.Configuração_PV(txtNivelAguaJusante.Text)
            txtVelocidadeMontante.Text = Esc_Livres.Configuração_PV(txtVelocidadeMontante.Text)

            'Dados
            larguraMontante = txtLarguraMontante.Text
            ' These assignments go to the class fields, not to the locals in rotinaErro. The
            ' workbook and impressaoResultados read these fields.
            profMontante = txtProfMontante.Text
            diametroMedio = txtDiamentroMedioEnrocamento.Text
            nivelAgua = txtNivelAguaJusante.Text
            velocidadeMontante = txtVelocidadeMontante.Text

            'Caminho do programa
            CaminhoDoExcel = aux2 & "\" & aux3

            ' This sheet name must match a sheet in the workbook exactly.
            aux4 = "Enrocamento HEC 14"

            'Abre o programa de acordo com o caminho definido acima
            Try
                ' The workbook is expected under the user's ApplicationData folder, in MiviLor. If
                ' it cannot be opened, the form closes and nothing below runs.
                xlw = xl.Workbooks.Open(CaminhoDoExcel)
            Catch ex As Exception
                MessageBox.Show("Arquivo de consulta de dados não encontrado!", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Error)
                ' Exit Sub after Close keeps the code below from running without an open workbook.
                Me.Close()
                Exit Sub
            End Try

            'Define a planilha
            xsheet = xlw.Sheets(aux4)
            xsheet.Activate()


            'Joga os dados do programa para as células no arquivo do Excel
            xsheet.Application.Cells(4, 3).Value = larguraMontante
            ' Inputs go to column C, rows 4 to 9, in this fixed order. Row 9 takes the curve
            ' choice, 1 or 1.1.
            xsheet.Application.Cells(5, 3).Value = profMontante
            xsheet.Application.Cells(6, 3).Value = diametroMedio
            xsheet.Application.Cells(7, 3).Value = nivelAgua
            xsheet.Application.Cells(8, 3).Value = velocidadeMontante
            ' controlefroude is set only by the curve option buttons, and the input frame stays
            ' disabled until one is chosen.
            xsheet.Application.Cells(9, 3).Value = controlefroude

            'Calculando D max e D min, de acordo com a memória de cálculo
            dMax = (4 ^ (1 / 3)) * diametroMedio
            dMin = ((1 / 4) ^ (1 / 3)) * diametroMedio

            'Seleciona as linhas para coleta de dados
            c0 = xsheet.Application.Cells(13, 3).Value
            ' Outputs are read only after all inputs are written, so they come from this run's
            ' values.
            d50_ye = xsheet.Application.Cells(14, 3).Value
            fr = xsheet.Application.Cells(15, 3).Value
            hs = xsheet.Application.Cells(16, 3).Value
            hs_d50 = xsheet.Application.Cells(17, 3).Value
            ls = xsheet.Application.Cells(20, 3).Value
            lb = xsheet.Application.Cells(23, 3).Value
            la = xsheet.Application.Cells(24, 3).Value
            wb = xsheet.Application.Cells(25, 3).Value
            ' The two thickness results come from column E, not column C like the other outputs.
            espessuraInclinado = xsheet.Application.Cells(26, 5).Value
            espessuraHorizontal = xsheet.Application.Cells(28, 5).Value


            'Condições do programa
            'Encontrada em "HEC 11 - Energy Dissipators (Pág 4-5)

            If d50_ye < 0.1 Or d50_ye > 0.7 Then
                ' Valid range is 0.1 ≤ D50/ye ≤ 0.7. hs/D50 ≥ 2 is checked only when D50/ye is
                ' inside that range.
                If d50_ye < 0.1 Then
                    MessageBox.Show("Os dados inseridos estão fora das condições de cálculo. D50/ye < 0.1. Tente outro D50!", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    ' GoTo 2 skips the results, the report and the progress bar, but still reaches
                    ' Save and Close, so the workbook is not left open after a rejected design.
                    GoTo 2
                ElseIf d50_ye > 0.7 Then
                    MessageBox.Show("Os dados inseridos estão fora das condições de cálculo. D50/ye > 0.7. Tente outro D50!", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    GoTo 2
                End If
            ElseIf hs_d50 < 2 Then
                MessageBox.Show("Os dados inseridos estão fora das condições de cálculo. hs/D50 < 2. Tente outro D50!", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Information)
                GoTo 2

            End If

            'PROGRESSBAR DO TAB RELATÓRIO
            ProgressBar1.Minimum = 0
            ProgressBar1.Maximum = 100
            ProgressBar1.Value = 0
            ProgressBar1.Style = ProgressBarStyle.Continuous
            ' Timer1 advances the bar.
            Timer1.Enabled = True
            If ProgressBar1.Value = ProgressBar1.Maximum Then
                ProgressBar1.Value = ProgressBar1.Minimum
            End If

            Call impressaoResultados()
            Call relatorioBaciasEnrocamento()

            'Salva e Fecha o arquivo de consulta
2:
            ' Saving keeps this run's inputs in the workbook file. The next run overwrites them.
            xlw.Save()
            xlw.Close()

        End If

    End Sub
#End Region

#Region "Rotina Cancelar"
    'CANCELAR
    Private Sub cmdCancelar_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCancelar.Click
        Me.Close()

    End Sub

#End Region

#Region "Rotina Botão Ok"
    'CASO SEJA FEITO TODOS OS CÁLCULOS CORRETAMENTE, PERMITE ABERTURA DO TAB RELATÓRIO
    Private Sub cmdOk_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdOk.Click
        ' Tab 1 holds the results. The SelectedIndexChanged guard still applies to this change.
        Me.SSTabBaciasEnrocamento.SelectedIndex = 1

    End Sub
#End Region

#Region "Rotina EventSender Relatório"
    Private Sub cmdRelatorio_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdRelatorio.Click
        ' Tab 2 holds the report.
        Me.SSTabBaciasEnrocamento.SelectedIndex = 2

    End Sub
#End Region

#Region "Rotina Terminar Programa"
    'TERMINAR PROGRAMA
    Private Sub cmdTerminar_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdTerminar.Click
        Me.Close()

    End Sub
#End Region

#Region "Rotina Eventsender para Exportar dados para EXCEL"
    Private Sub cmdExportarExcel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdExportarExcel.Click

        'EXPORTAR DADOS PARA EXCEL
        Call exportarExcel()

    End Sub
#End Region

#Region "Eventsender para Salvar Relatório em PDF"
    Private Sub cmdSalvarComo_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)

        'SALVAR COMO EM .PDF
        Call salvarComo()

    End Sub
#End Region

#Region "Terminar o Programa"
    Private Sub cmdTerminar2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdTerminar2.Click
        Me.Close()

    End Sub
#End Region

#Region "Eventsender para impressão resultados"
    Private Sub impressaoResultados()

        ' Rounding to three decimals applies only to the labels; the fields keep full precision
        ' for the report and export.
        lblD50Resp.Text = Round(diametroMedio, 3)
        lblDMinResp.Text = Round(dMin, 3)
        lblDmaxResp.Text = Round(dMax, 3)
        lblC0Resp.Text = Round(c0, 3)
        lblD50YeResp.Text = Round(d50_ye, 3)
        lblFrResp.Text = Round(fr, 3)
        lblhsResp.Text = Round(hs, 3)
        lblhsD50Resp.Text = Round(hs_d50, 3)
        lblLsAdotadoResp.Text = Round(ls, 3)
        lblLbAdotadoResp.Text = Round(lb, 3)
        lblLAResp.Text = Round(la, 3)
        lblWbResp.Text = Round(wb, 3)
        lblEspessuraInclinadoResp.Text = Round(espessuraInclinado, 3)
        lblEspessuraHorizontalResp.Text = Round(espessuraHorizontal, 3)


    End Sub
#End Region

End Class
