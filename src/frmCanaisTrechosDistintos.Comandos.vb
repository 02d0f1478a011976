' Button handlers that drive an Excel template for a channel of up to 20 reaches. cmdMontar_Click
' writes the number of reaches, the initial depth and the final width into the template's sheet
' and lists reach numbers 1 to N in cmboxTrecho. cmdCalcular_Click reads energies and four
' coefficients back from the open workbook and derives a critical depth. It solves for a depth,
' writes it back, then reads the velocity and Froude number and passes everything to the printing
' and report routines. Both handlers share the workbook field xlw and the flag
' controleCanaisDistintos, and Calcular needs a prior Montar because it closes the workbook and
' sets xlw to Nothing when it finishes.
Imports Excel = Microsoft.Office.Interop.Excel

Partial Public Class frmCanaisTrechosDistintos
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each click starts from a closed workbook, rebuilds the table and then checks the inputs. The
    ''' template is reopened and the three inputs are written to it before the reach selector is
    ''' refilled. Any Exit Sub after the open leaves xlw open, so the next Montar or Calcular picks
    ''' up that instance.
    ''' </summary>
    Private Sub cmdMontar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdMontar.Click
        'BOTÃO MONTAR
        controleCanaisDistintos = 0

        'LOCALIZACÃO DOS ARQUIVO
        Dim caminho01, caminho02 As String
        ' The template is looked up in a MiviLor folder under the user's roaming application data
        ' folder, by exactly this file name.
        Dim ArquivoModeloEscolhido, PlanilhaModelo As String
        caminho01 = System.Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData).ToString
        caminho02 = caminho01 + "\MiviLor"
        ArquivoModeloEscolhido = "Energia Residual --- Canais com Diferentes Declividades_20 Trechos"
        PlanilhaModelo = "Energia Residual"

        ' Saving and closing any workbook left by an earlier Montar or failed Calcular means each
        ' Montar works on a fresh open of the template. After this block xlw is always Nothing.
        If xlw IsNot Nothing Then
            xlw.Save()
            xlw.Close()
            xlw = Nothing
        End If

        ' cmdLimparTabela being enabled is the sign that data was already entered. OK rebuilds the
        ' table with that data kept, while Cancel leaves everything as it was, including the
        ' closed workbook.
        If cmdLimparTabela.Enabled = True Then
            Dim resp As DialogResult
            resp = MessageBox.Show("Será montada uma nova tabela já adicionando os dados inseridos. Caso queira limpar os dados já inseridos, clique em 'Limpar Tabela'.", "Aviso!", MessageBoxButtons.OKCancel, MessageBoxIcon.Information)
            If resp = DialogResult.OK Then
                If xlw Is Nothing Then
                    ConstrucaoTabela01()
                Else
                    xlw.Save()
                    xlw.Close()
                    ConstrucaoTabela01()
                End If
            Else
                Exit Sub
            End If
        End If

        ' controleCanaisDistintos was reset to 0 at the top of this click, so only a value of 1
        ' set during this validation call stops the build. In that case nothing is written to the
        ' workbook.
        rotinaErro01()
        If controleCanaisDistintos = 1 Then Exit Sub

        'PROTEÇÃO DE DIGITAÇÃO INCOMPLETA
        txtNumeroTrechos.Text = Esc_Livres.Configuração_PV(txtNumeroTrechos.Text)
        txtLarguraFinalCanal.Text = Esc_Livres.Configuração_PV(txtLarguraFinalCanal.Text)
        txtProfInicialCanal.Text = Esc_Livres.Configuração_PV(txtProfInicialCanal.Text)

        'OBTENDO DADOS
        numeroTrechosPlanilha = txtNumeroTrechos.Text
        larguraFinalPlanilha = txtLarguraFinalCanal.Text
        profInicioPlanilha = txtProfInicialCanal.Text

        'ENTRADA NA PLANILHA DE RESULTADOS
        caminhoExcel = caminho02 & "\" & ArquivoModeloEscolhido
        ' If the template cannot be opened, the message is shown and the whole form closes rather
        ' than just ending the click.
        Try
            xlw = xl.Workbooks.Open(caminhoExcel)
        Catch ex As Exception
            MessageBox.Show("Arquivo de consulta de dados não encontrado!", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.Close()
            Exit Sub
        End Try
        ' The sheet is selected by name, and its protection is lifted only around the three cell
        ' writes, then restored.
        xsheet = xlw.Sheets(PlanilhaModelo)

        xsheet.Unprotect("ehpa")

        ' Application.Cells addresses the active sheet of the Excel instance, so these go to B4,
        ' B6 and B8 of the sheet active after the open. For example, Cells(6, 2) is B6, which
        ' receives the initial depth.
        xlw.Application.Cells(4, 2).Value = numeroTrechosPlanilha
        xlw.Application.Cells(6, 2).Value = profInicioPlanilha
        xlw.Application.Cells(8, 2).Value = larguraFinalPlanilha

        xsheet.Protect("ehpa")

        Dim loop1 As Integer
        ' Assigning the text to an Integer uses Visual Basic's implicit conversion, so non-numeric
        ' text raises an exception here. That exception is not handled in this method.
        loop1 = txtNumeroTrechos.Text
        cmboxTrecho.Items.Clear()


        ' This limit is checked only after the inputs are already in the open workbook. Exiting
        ' here leaves the selector empty, Confirmar unchanged and the workbook open and unsaved.
        If loop1 > 20 Then
            MessageBox.Show("Máximo de 20 trechos por canal!", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If

        ' Each case lists the reach numbers 1 through loop1 as integers, so with loop1 = 3 the
        ' selector holds 1, 2 and 3. A value of 0 or below matches no case, which leaves the
        ' selector empty while the steps after the Select still run.
        Select Case loop1
            Case 1
                Me.cmboxTrecho.Items.Add(1)

            Case 2
                Me.cmboxTrecho.Items.Add(1)
                Me.cmboxTrecho.Items.Add(2)

            Case 3
                Me.cmboxTrecho.Items.Add(1)
                Me.cmboxTrecho.Items.Add(2)
                Me.cmboxTrecho.Items.Add(3)

            Case 4
                Me.cmboxTrecho.Items.Add(1)
                Me.cmboxTrecho.Items.Add(2)
                Me.cmboxTrecho.Items.Add(3)
                Me.cmboxTrecho.Items.Add(4)

            Case 5
                Me.cmboxTrecho.Items.Add(1)
                Me.cmboxTrecho.Items.Add(2)
                Me.cmboxTrecho.Items.Add(3)
                Me.cmboxTrecho.Items.Add(4)
                Me.cmboxTrecho.Items.Add(5)

            Case 6
                Me.cmboxTrecho.Items.Add(1)
                Me.cmboxTrecho.Items.Add(2)
                Me.cmboxTrecho.Items.Add(3)
                Me.cmboxTrecho.Items.Add(4)
                Me.cmboxTrecho.Items.Add(5)
                Me.cmboxTrecho.Items.Add(6)

            Case 7
                Me.cmboxTrecho.Items.Add(1)
                Me.cmboxTrecho.Items.Add(2)
                Me.cmboxTrecho.Items.Add(3)
                Me.cmboxTrecho.Items.Add(4)
                Me.cmboxTrecho.Items.Add(5)
                Me.cmboxTrecho.Items.Add(6)
                Me.cmboxTrecho.Items.Add(7)

            Case 8
                Me.cmboxTrecho.Items.Add(1)
                Me.cmboxTrecho.Items.Add(2)
                Me.cmboxTrecho.Items.Add(3)
                Me.cmboxTrecho.Items.Add(4)
                Me.cmboxTrecho.Items.Add(5)
                Me.cmboxTrecho.Items.Add(6)
                Me.cmboxTrecho.Items.Add(7)
                Me.cmboxTrecho.Items.Add(8)

            Case 9
                Me.cmboxTrecho.Items.Add(1)
                Me.cmboxTrecho.Items.Add(2)
                Me.cmboxTrecho.Items.Add(3)
                Me.cmboxTrecho.Items.Add(4)
                Me.cmboxTrecho.Items.Add(5)
                Me.cmboxTrecho.Items.Add(6)
                Me.cmboxTrecho.Items.Add(7)
                Me.cmboxTrecho.Items.Add(8)
                Me.cmboxTrecho.Items.Add(9)

            Case 10
                Me.cmboxTrecho.Items.Add(1)
                Me.cmboxTrecho.Items.Add(2)
                Me.cmboxTrecho.Items.Add(3)
                Me.cmboxTrecho.Items.Add(4)
                Me.cmboxTrecho.Items.Add(5)
                Me.cmboxTrecho.Items.Add(6)
                Me.cmboxTrecho.Items.Add(7)
                Me.cmboxTrecho.Items.Add(8)
                Me.cmboxTrecho.Items.Add(9)
                Me.cmboxTrecho.Items.Add(10)

            Case 11
                Me.cmboxTrecho.Items.Add(1)
                Me.cmboxTrecho.Items.Add(2)
                Me.cmboxTrecho.Items.Add(3)
                Me.cmboxTrecho.Items.Add(4)
                Me.cmboxTrecho.Items.Add(5)
                Me.cmboxTrecho.Items.Add(6)
                Me.cmboxTrecho.Items.Add(7)
                Me.cmboxTrecho.Items.Add(8)
                Me.cmboxTrecho.Items.Add(9)
                Me.cmboxTrecho.Items.Add(10)
                Me.cmboxTrecho.Items.Add(11)

            Case 12
                Me.cmboxTrecho.Items.Add(1)
                Me.cmboxTrecho.Items.Add(2)
                Me.cmboxTrecho.Items.Add(3)
                Me.cmboxTrecho.Items.Add(4)
                Me.cmboxTrecho.Items.Add(5)
                Me.cmboxTrecho.Items.Add(6)
                Me.cmboxTrecho.Items.Add(7)
                Me.cmboxTrecho.Items.Add(8)
                Me.cmboxTrecho.Items.Add(9)
                Me.cmboxTrecho.Items.Add(10)
                Me.cmboxTrecho.Items.Add(11)
                Me.cmboxTrecho.Items.Add(12)

            Case 13
                Me.cmboxTrecho.Items.Add(1)
                Me.cmboxTrecho.Items.Add(2)
                Me.cmboxTrecho.Items.Add(3)
                Me.cmboxTrecho.Items.Add(4)
                Me.cmboxTrecho.Items.Add(5)
                Me.cmboxTrecho.Items.Add(6)
                Me.cmboxTrecho.Items.Add(7)
                Me.cmboxTrecho.Items.Add(8)
                Me.cmboxTrecho.Items.Add(9)
                Me.cmboxTrecho.Items.Add(10)
                Me.cmboxTrecho.Items.Add(11)
                Me.cmboxTrecho.Items.Add(12)
                Me.cmboxTrecho.Items.Add(13)

            Case 14
                Me.cmboxTrecho.Items.Add(1)
                Me.cmboxTrecho.Items.Add(2)
                Me.cmboxTrecho.Items.Add(3)
                Me.cmboxTrecho.Items.Add(4)
                Me.cmboxTrecho.Items.Add(5)
                Me.cmboxTrecho.Items.Add(6)
                Me.cmboxTrecho.Items.Add(7)
                Me.cmboxTrecho.Items.Add(8)
                Me.cmboxTrecho.Items.Add(9)
                Me.cmboxTrecho.Items.Add(10)
                Me.cmboxTrecho.Items.Add(11)
                Me.cmboxTrecho.Items.Add(12)
                Me.cmboxTrecho.Items.Add(13)
                Me.cmboxTrecho.Items.Add(14)

            Case 15
                Me.cmboxTrecho.Items.Add(1)
                Me.cmboxTrecho.Items.Add(2)
                Me.cmboxTrecho.Items.Add(3)
                Me.cmboxTrecho.Items.Add(4)
                Me.cmboxTrecho.Items.Add(5)
                Me.cmboxTrecho.Items.Add(6)
                Me.cmboxTrecho.Items.Add(7)
                Me.cmboxTrecho.Items.Add(8)
                Me.cmboxTrecho.Items.Add(9)
                Me.cmboxTrecho.Items.Add(10)
                Me.cmboxTrecho.Items.Add(11)
                Me.cmboxTrecho.Items.Add(12)
                Me.cmboxTrecho.Items.Add(13)
                Me.cmboxTrecho.Items.Add(14)
                Me.cmboxTrecho.Items.Add(15)

            Case 16
                Me.cmboxTrecho.Items.Add(1)
                Me.cmboxTrecho.Items.Add(2)
                Me.cmboxTrecho.Items.Add(3)
                Me.cmboxTrecho.Items.Add(4)
                Me.cmboxTrecho.Items.Add(5)
                Me.cmboxTrecho.Items.Add(6)
                Me.cmboxTrecho.Items.Add(7)
                Me.cmboxTrecho.Items.Add(8)
                Me.cmboxTrecho.Items.Add(9)
                Me.cmboxTrecho.Items.Add(10)
                Me.cmboxTrecho.Items.Add(11)
                Me.cmboxTrecho.Items.Add(12)
                Me.cmboxTrecho.Items.Add(13)
                Me.cmboxTrecho.Items.Add(14)
                Me.cmboxTrecho.Items.Add(15)
                Me.cmboxTrecho.Items.Add(16)

            Case 17
                Me.cmboxTrecho.Items.Add(1)
                Me.cmboxTrecho.Items.Add(2)
                Me.cmboxTrecho.Items.Add(3)
                Me.cmboxTrecho.Items.Add(4)
                Me.cmboxTrecho.Items.Add(5)
                Me.cmboxTrecho.Items.Add(6)
                Me.cmboxTrecho.Items.Add(7)
                Me.cmboxTrecho.Items.Add(8)
                Me.cmboxTrecho.Items.Add(9)
                Me.cmboxTrecho.Items.Add(10)
                Me.cmboxTrecho.Items.Add(11)
                Me.cmboxTrecho.Items.Add(12)
                Me.cmboxTrecho.Items.Add(13)
                Me.cmboxTrecho.Items.Add(14)
                Me.cmboxTrecho.Items.Add(15)
                Me.cmboxTrecho.Items.Add(16)
                Me.cmboxTrecho.Items.Add(17)

            Case 18
                Me.cmboxTrecho.Items.Add(1)
                Me.cmboxTrecho.Items.Add(2)
                Me.cmboxTrecho.Items.Add(3)
                Me.cmboxTrecho.Items.Add(4)
                Me.cmboxTrecho.Items.Add(5)
                Me.cmboxTrecho.Items.Add(6)
                Me.cmboxTrecho.Items.Add(7)
                Me.cmboxTrecho.Items.Add(8)
                Me.cmboxTrecho.Items.Add(9)
                Me.cmboxTrecho.Items.Add(10)
                Me.cmboxTrecho.Items.Add(11)
                Me.cmboxTrecho.Items.Add(12)
                Me.cmboxTrecho.Items.Add(13)
                Me.cmboxTrecho.Items.Add(14)
                Me.cmboxTrecho.Items.Add(15)
                Me.cmboxTrecho.Items.Add(16)
                Me.cmboxTrecho.Items.Add(17)
                Me.cmboxTrecho.Items.Add(18)

            Case 19
                Me.cmboxTrecho.Items.Add(1)
                Me.cmboxTrecho.Items.Add(2)
                Me.cmboxTrecho.Items.Add(3)
                Me.cmboxTrecho.Items.Add(4)
                Me.cmboxTrecho.Items.Add(5)
                Me.cmboxTrecho.Items.Add(6)
                Me.cmboxTrecho.Items.Add(7)
                Me.cmboxTrecho.Items.Add(8)
                Me.cmboxTrecho.Items.Add(9)
                Me.cmboxTrecho.Items.Add(10)
                Me.cmboxTrecho.Items.Add(11)
                Me.cmboxTrecho.Items.Add(12)
                Me.cmboxTrecho.Items.Add(13)
                Me.cmboxTrecho.Items.Add(14)
                Me.cmboxTrecho.Items.Add(15)
                Me.cmboxTrecho.Items.Add(16)
                Me.cmboxTrecho.Items.Add(17)
                Me.cmboxTrecho.Items.Add(18)
                Me.cmboxTrecho.Items.Add(19)

            Case 20
                Me.cmboxTrecho.Items.Add(1)
                Me.cmboxTrecho.Items.Add(2)
                Me.cmboxTrecho.Items.Add(3)
                Me.cmboxTrecho.Items.Add(4)
                Me.cmboxTrecho.Items.Add(5)
                Me.cmboxTrecho.Items.Add(6)
                Me.cmboxTrecho.Items.Add(7)
                Me.cmboxTrecho.Items.Add(8)
                Me.cmboxTrecho.Items.Add(9)
                Me.cmboxTrecho.Items.Add(10)
                Me.cmboxTrecho.Items.Add(11)
                Me.cmboxTrecho.Items.Add(12)
                Me.cmboxTrecho.Items.Add(13)
                Me.cmboxTrecho.Items.Add(14)
                Me.cmboxTrecho.Items.Add(15)
                Me.cmboxTrecho.Items.Add(16)
                Me.cmboxTrecho.Items.Add(17)
                Me.cmboxTrecho.Items.Add(18)
                Me.cmboxTrecho.Items.Add(19)
                Me.cmboxTrecho.Items.Add(20)
        End Select

        ' The table is built again here, after the selector is filled, and Confirmar is enabled
        ' only when this point is reached. Saving keeps the written inputs in the template file.
        ConstrucaoTabela01()
        Me.cmdConfirmar.Enabled = True
        xlw.Save()
    End Sub

    ''' <summary>
    ''' Closes the form. Any cleanup of the workbook is left to code outside this handler.
    ''' </summary>
    Private Sub cmdTerminar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTerminar.Click

        Me.Close()

    End Sub

    ''' <summary>
    ''' Runs the calculation against the workbook opened by Montar, reading and writing cells in a
    ''' fixed order. Results that depend on the solved depth are read only after that depth is
    ''' written.
    ''' </summary>
    Private Sub cmdCalcular_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCalcular.Click

        'AJUSTA A TELA DE CÁLCULOS
        SSTabCanaisDistintos.SelectedIndex = 0

        ' Ok stays disabled during the calculation. The progress bar is reset to an empty
        ' continuous bar from 0 to 100.
        cmdOk.Enabled = False

        controleCanaisDistintos = 0
        ProgressBar1.Value = 0
        ProgressBar1.Minimum = 0
        ProgressBar1.Maximum = 100
        ProgressBar1.Value = 0
        ProgressBar1.Style = ProgressBarStyle.Continuous

        ' Any runtime error below, including a missing workbook, jumps to MensagemCalculo and ends
        ' the click with a message, leaving the workbook open.
        On Error GoTo MensagemCalculo

        ' D18 and D19 on the active sheet supply the total energy and the channel's residual
        ' energy shown in the final results.
        energiaTotal = xlw.Application.Cells(18, 4).Value
        energiaResidualCanal = xlw.Application.Cells(19, 4).Value

        'OBTENDO A VAZÂO ESPECÍFICA AO FINAL DO CANAL
        vazaoEspecificaFinal()

        'OBTENDO Y CRITICO DO TRECHO
        Y_c = (1 / (9.81 ^ (1 / 3))) * (vazaoEspecificaUltimoTrecho ^ (2 / 3))

        ' Y_c above is the critical depth (q²/g)^(1/3) with g = 9.81. For example, q = 1 gives 1 /
        ' 2.14 ≈ 0.467, and q = 2 gives 0.467 × 1.587 ≈ 0.741. G17 to G20 supply a, b, c and d,
        ' and the solver fills out and sets resp to the chosen depth.
        a = xlw.Application.Cells(17, 7).Value
        b = xlw.Application.Cells(18, 7).Value
        c = xlw.Application.Cells(19, 7).Value
        d = xlw.Application.Cells(20, 7).Value
        resolveEquacaoCanaisDistintos(a, b, c, d, out, Y_c, resp)

        Dim energiaTotalTrecho, YTentativa, energiatrecho As String
        ' The three entries are taken from out starting at index 1, before resp is checked.
        energiaTotalTrecho = out(1)
        YTentativa = out(2)
        energiatrecho = out(3)

        ' A resp of -1 means no positive real root was found. Leaving here keeps the workbook open
        ' and skips printing, the report and the save.
        If resp = -1 Then
            MessageBox.Show("Não ha raizes reais positivas", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If

        ' The solved depth goes into D20. D21 and D22 are read only after that write, so values
        ' the sheet derives from D20 reflect the new depth.
        Y_pe = resp
        xlw.Application.Cells(20, 4).Value = Y_pe

        'OBTENDO A VELOCIDADE AO FINAL DO CANAL
        velocidadeFinal = xlw.Application.Cells(21, 4).Value

        'OBTENDO O NÚMERO DE FROUDE AO FINAL DO CANAL
        numeroFroude = xlw.Application.Cells(22, 4).Value

        ' Prints the five end-of-channel values. The per-reach printing follows and reads its data
        ' separately.
        ImpressaoResultadosFinais(energiaTotal, energiaResidualCanal, Y_pe, velocidadeFinal, numeroFroude)

        Call ImpressaoResultadosporTrecho()

        'MACRO DE COSNTRUÇÃO DE GRÁFICOS
        Timer1.Enabled = True
        ' The bar was zeroed at the start of this click, so this reset only applies if it has
        ' reached Maximum by this point, and Timer1 then starts from an empty bar.
        If ProgressBar1.Value = ProgressBar1.Maximum Then
            ProgressBar1.Value = ProgressBar1.Minimum
        End If

        ' The report is produced while the workbook is still open, before the save and close
        ' below.
        relatorioTrechosDistintos()

        ' After closing, xlw is Nothing, so another calculation needs a new Montar first.
        ' Otherwise the first cell read fails and the error handler shows a message.
        xlw.Save()
        xlw.Close()
        xlw = Nothing
        Exit Sub
' The error branch shows Err.Description after a fixed hint to build the table first. It leaves
' xlw as it was, so a later Montar saves and closes it at the start.
MensagemCalculo:
        MessageBox.Show("Não foi possível realizar o cálculo. Monte a tabela e verifique os dados. " & Err.Description, "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Exit Sub
    End Sub

    ''' <summary>
    ''' Switches to the second tab. This button is disabled at the start of each calculation.
    ''' </summary>
    Private Sub cmdOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOk.Click
        SSTabCanaisDistintos.SelectedIndex = 1
    End Sub

End Class
