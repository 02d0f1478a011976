' Runs the curve superelevation calculation when the calculate button is clicked. It normalizes
' and parses the form's text boxes into shared fields, writes them into protected sheets of
' spreadsheet template workbooks, and reads the computed results back into other fields. A
' rectangular section (controleSecao 1) goes through two workbooks and a trapezoidal one (2)
' through one. Both then finish in a shared length workbook, using the column that matches the
' section. Each workbook is opened, its sheet unprotected, filled with inputs, reprotected, read,
' saved and closed before the next one opens, so all state passes between workbooks through the
' form's fields.
Option Strict Off
Option Explicit On
Partial Public Class frmCurvas
    Inherits System.Windows.Forms.Form

    Private Sub cmdCalcular_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCalcular.Click

        ' controleErro is reset before rotinaErro runs, so a flag left from an earlier click
        ' cannot block this run. The calculation goes on only if rotinaErro leaves the flag at a
        ' value other than 1.
        controleErro = 0
        cmdOk.Enabled = False
        ProgressBar1.Value = 0
        rotinaErro()

        If controleErro = 1 Then

            Exit Sub

        Else

            ' The templates are read from a MiviLor folder under the user's roaming application
            ' data folder.
            Dim ambiente As String = System.Environment.GetFolderPath(System.Environment.SpecialFolder.ApplicationData).ToString()
            Dim arquivoSaida4 As String = ambiente & "\MiviLor"
            Dim nomeArq As String = "Cópia de Cálculo da Altura e Comprimento da Sobrelevação da Curva"
            ' Each comarq variable starts as a single space and is replaced by a sheet name before
            ' it is used.
            Dim comarq As String = " "
            Dim nomeArq2 As String = "Cópia (2) de Cálculo da Altura e Comprimento da Sobrelevação da Curva"
            Dim comarq2 As String = " "
            Dim nomeArq3 As String = "Cópia (3) de Cálculo da Altura e Comprimento da Sobrelevação da Curva"
            Dim comarq3 As String = " "
            Dim nomeArq4 As String = "Cópia (4) de Cálculo da Altura e Comprimento da Sobrelevação da Curva"
            Dim comarq4 As String = " "

            Select Case controleSecao

                Case 1

                    ' Each text box is overwritten with the result of Configuração_PV before CDbl
                    ' parses it, so the box shows the text that was actually converted. CDbl
                    ' raises an error if the text still cannot be converted, and nothing in this
                    ' handler catches it.
                    txtVelocidade.Text = Configuração_PV(txtVelocidade.Text)
                    txtLarguraCanal.Text = Configuração_PV(txtLarguraCanal.Text)
                    txtRaioEixo.Text = Configuração_PV(txtRaioEixo.Text)
                    txtNumeroFroude.Text = Configuração_PV(txtNumeroFroude.Text)
                    txtYnormal.Text = Configuração_PV(txtYnormal.Text)
                    velocidade = CDbl(txtVelocidade.Text)
                    largura = CDbl(txtLarguraCanal.Text)
                    raioEixo = CDbl(txtRaioEixo.Text)
                    numeroFroude = CDbl(txtNumeroFroude.Text)
                    ynormal = CDbl(txtYnormal.Text)

                    ' Only exact equality is caught. For example, 1 becomes 1.001 so the sheets
                    ' treat the flow as supercritical, while 0.999 or 1.0001 pass through
                    ' unchanged.
                    If numeroFroude = 1 Then
                        MessageBox.Show("Caso o número de Froude for igual a 1 (um), será considerado, de modo conservador, um regime supercrítico!", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Information)
                        numeroFroude = 1.001
                    End If

                    caminhoExcel = arquivoSaida4 & "\" & nomeArq
                    comarq2 = "Altura da Sobrelevação_Retang."

                    Try
                        ' If the workbook cannot be opened, the message is shown, the form closes
                        ' and the handler stops before any later workbook is touched.
                        xlw = xl.Workbooks.Open(caminhoExcel)

                    Catch ex As Exception
                        MessageBox.Show("Arquivo de consulta de dados não encontrado!", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Me.Close()
                        Exit Sub
                    End Try

                    xsheet = xlw.Sheets(comarq2)
                    xsheet.Unprotect("ehpa")
                    ' Inputs go into row 5, columns 4 to 7, before columns 8 and 9 are read.
                    ' Reading first would return results computed from whatever inputs were stored
                    ' earlier.
                    xlw.Application.Cells(5, 4).Value = ynormal
                    xlw.Application.Cells(5, 5).Value = velocidade
                    xlw.Application.Cells(5, 6).Value = largura
                    xlw.Application.Cells(5, 7).Value = raioEixo
                    xsheet.Protect("ehpa")
                    ' The results are read after the sheet is protected again, since protection
                    ' does not prevent reading cell values.
                    deltaYsub = CDbl(xlw.Application.Cells(5, 8).Value)
                    deltaYsuper = CDbl(xlw.Application.Cells(5, 9).Value)
                    ' Saving keeps this run's inputs in the template file, so the next open starts
                    ' from these values.
                    xlw.Save()
                    xlw.Close()

                    caminhoExcel = arquivoSaida4 & "\" & nomeArq4
                    comarq4 = "Pontos de Sobrelevação"

                    Try
                        xlw = xl.Workbooks.Open(caminhoExcel)

                    Catch ex As Exception
                        MessageBox.Show("Arquivo de consulta de dados não encontrado!", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Me.Close()
                        Exit Sub
                    End Try

                    xsheet = xlw.Sheets(comarq4)
                    xsheet.Unprotect("ehpa")
                    ' This workbook takes inputs in column 11, rows 6 to 8, and gives angles and
                    ' distances in rows 10 to 13. If opening it fails, the first workbook has
                    ' already been saved with the new inputs.
                    xlw.Application.Cells(6, 11).Value = largura
                    xlw.Application.Cells(7, 11).Value = raioEixo
                    xlw.Application.Cells(8, 11).Value = numeroFroude
                    xsheet.Protect("ehpa")
                    anguloOnda2 = CDbl(xlw.Application.Cells(10, 11).Value)
                    AnguloPonto = CDbl(xlw.Application.Cells(11, 11).Value)
                    distanciaCD = CDbl(xlw.Application.Cells(12, 11).Value)
                    distanciaEF = CDbl(xlw.Application.Cells(13, 11).Value)
                    xlw.Save()
                    xlw.Close()

                Case 2

                    txtVelocidade.Text = Configuração_PV(txtVelocidade.Text)
                    txtLarguraCanal.Text = Configuração_PV(txtLarguraCanal.Text)
                    txtRaioEixo.Text = Configuração_PV(txtRaioEixo.Text)
                    txtNumeroFroude.Text = Configuração_PV(txtNumeroFroude.Text)
                    txtInclinacao.Text = Configuração_PV(txtInclinacao.Text)
                    txtYnormal.Text = Configuração_PV(txtYnormal.Text)
                    txtBaseMenor.Text = Configuração_PV(txtBaseMenor.Text)
                    velocidade = CDbl(txtVelocidade.Text)
                    largura = CDbl(txtLarguraCanal.Text)
                    raioEixo = CDbl(txtRaioEixo.Text)
                    numeroFroude = CDbl(txtNumeroFroude.Text)
                    inclinacao = CDbl(txtInclinacao.Text)
                    ynormal = CDbl(txtYnormal.Text)
                    baseMenor = CDbl(txtBaseMenor.Text)

                    ' The same adjustment from 1 to 1.001 is made as for the rectangular section,
                    ' but without showing the notice.
                    If numeroFroude = 1 Then
                        numeroFroude = 1.001
                    End If

                    caminhoExcel = arquivoSaida4 & "\" & nomeArq2
                    comarq3 = "Altura da Sobrelevação_Trapez."

                    Try
                        xlw = xl.Workbooks.Open(caminhoExcel)

                    Catch ex As Exception
                        MessageBox.Show("Arquivo de consulta de dados não encontrado!", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Me.Close()
                        Exit Sub
                    End Try

                    xsheet = xlw.Sheets(comarq3)
                    xsheet.Unprotect("ehpa")
                    ' The trapezoidal sheet takes baseMenor in column 6 in place of the channel
                    ' width and adds inclinacao in column 8. That shifts its outputs one column
                    ' right, to columns 9 to 11. largura is still parsed here because the length
                    ' workbook below uses it.
                    xlw.Application.Cells(5, 4).Value = ynormal
                    xlw.Application.Cells(5, 5).Value = velocidade
                    xlw.Application.Cells(5, 6).Value = baseMenor
                    xlw.Application.Cells(5, 7).Value = raioEixo
                    xlw.Application.Cells(5, 8).Value = inclinacao
                    xsheet.Protect("ehpa")
                    deltaYsub = CDbl(xlw.Application.Cells(5, 9).Value)
                    deltaYsuper = CDbl(xlw.Application.Cells(5, 10).Value)
                    Ytotal = CDbl(xlw.Application.Cells(5, 11).Value)
                    xlw.Save()
                    xlw.Close()
            End Select

            ' This third workbook is used by both sections, so it runs after either branch above
            ' has filled largura and numeroFroude.
            caminhoExcel = arquivoSaida4 & "\" & nomeArq3
            comarq4 = "Comprimento da Sobrelevação"

            Try
                xlw = xl.Workbooks.Open(caminhoExcel)

            Catch ex As Exception
                MessageBox.Show("Arquivo de consulta de dados não encontrado!", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Me.Close()
                Exit Sub
            End Try

            xsheet = xlw.Sheets(comarq4)

            ' The length sheet holds one input/output block per section: column 12 for rectangular
            ' and column 15 for trapezoidal, with the same rows in each. For any other
            ' controleSecao nothing is written or read, the fields keep their previous values, and
            ' the workbook is still saved and closed below.
            Select Case controleSecao

                Case 1

                    xsheet.Unprotect("ehpa")
                    xlw.Application.Cells(5, 12).Value = largura
                    xlw.Application.Cells(6, 12).Value = numeroFroude
                    xsheet.Protect("ehpa")
                    larguraTopo = CDbl(xlw.Application.Cells(8, 12).Value)
                    anguloOnda = CDbl(xlw.Application.Cells(9, 12).Value)
                    L = CDbl(xlw.Application.Cells(10, 12).Value)
                    L2 = CDbl(xlw.Application.Cells(11, 12).Value)
                    L3 = CDbl(xlw.Application.Cells(12, 12).Value)
                    L5 = CDbl(xlw.Application.Cells(13, 12).Value)

                Case 2

                    xsheet.Unprotect("ehpa")
                    xlw.Application.Cells(5, 15).Value = largura
                    xlw.Application.Cells(6, 15).Value = numeroFroude
                    xsheet.Protect("ehpa")
                    larguraTopo = CDbl(xlw.Application.Cells(8, 15).Value)
                    anguloOnda = CDbl(xlw.Application.Cells(9, 15).Value)
                    L = CDbl(xlw.Application.Cells(10, 15).Value)
                    L2 = CDbl(xlw.Application.Cells(11, 15).Value)
                    L3 = CDbl(xlw.Application.Cells(12, 15).Value)
                    L5 = CDbl(xlw.Application.Cells(13, 15).Value)

            End Select

            ' The progress bar is reset to a 0 to 100 range and Timer1 is started only after all
            ' results have been read into the fields.
            ProgressBar1.Minimum = 0
            ProgressBar1.Maximum = 100
            ProgressBar1.Value = 0
            ProgressBar1.Style = ProgressBarStyle.Continuous
            Timer1.Enabled = True

            If ProgressBar1.Value = ProgressBar1.Maximum Then
                ProgressBar1.Value = ProgressBar1.Minimum
            End If

            ' The length workbook stays open across the section branches and the progress setup,
            ' and is saved and closed only here.
            xlw.Save()
            xlw.Close()

        End If

    End Sub

End Class
