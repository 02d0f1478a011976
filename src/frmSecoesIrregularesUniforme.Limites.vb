' Filters what is typed into the roughness box, keeps the result tabs shut until the data is
' complete and calculated, closes the form and ends its Excel processes, and runs the
' lateral-limit buttons. The btnOk enabled state acts as the "calculated" mark: every accepted
' keystroke in coefplan clears it, and the tab handler reads it. DeslocaLimite calls
' consultaPlanilha before it runs any macro, reads the banks back through xlw, then saves and
' closes that workbook before it redraws the results.
Option Strict Off
Option Explicit On

Partial Public Class frmSecoesIrregularesUniforme
    Inherits System.Windows.Forms.Form

    Private Sub coefplan_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles coefplan.KeyPress
        ' A typed point becomes a comma, so "0.013" is entered as "0,013". The checks below then
        ' see only commas.
        If eventArgs.KeyChar = Chr(46) Then
            eventArgs.KeyChar = Chr(44) 'altera o ponto para virgula
        End If
        ' A second separator is dropped. Because the point was converted first, typing "0,01" and
        ' then "." is also dropped.
        If eventArgs.KeyChar = Chr(44) And InStr(coefplan.Text, ",") <> 0 Then
            eventArgs.KeyChar = Chr(0) ' não deixa que digite mais de um separador decimal
        Else
            ' Only digits, backspace (8) and the comma get through. A letter such as "a" is
            ' blanked to Chr(0).
            If (eventArgs.KeyChar < Chr(48) Or eventArgs.KeyChar > Chr(57)) And eventArgs.KeyChar <> Chr(8) And eventArgs.KeyChar <> Chr(44) Then
                eventArgs.KeyChar = Chr(0) ' Apenas deixa digitar números virgulas
            End If
            ' This runs for every key that passes the duplicate-separator check, even one just
            ' blanked. So the progress bar is reset and btnOk is disabled, and the user must
            ' calculate again.
            ProgressBarModulo.Value = 0
            btnOk.Enabled = False
        End If
    End Sub

    Private Sub TabControl_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControl.SelectedIndexChanged
        Static Dim i As Int16 = TabControl.SelectedIndex
        ' While any of the three inputs is empty, only tab 0 is allowed. Setting SelectedIndex to
        ' 0 raises this event again, and that second call passes because the index is then 0.
        If txtVariavel01.Text = "" Or txtVariavel02.Text = "" Or txtVariavel03.Text = "" Then
            If TabControl.SelectedIndex <> 0 Then
                TabControl.SelectedIndex = 0
                MessageBox.Show("Entrada incompleta de dados!", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        Else
            ' A disabled btnOk means the current inputs have not been calculated, so the user is
            ' sent back to tab 0 with that notice.
            If btnOk.Enabled = False Then
                If TabControl.SelectedIndex <> 0 Then
                    TabControl.SelectedIndex = 0
                    MessageBox.Show("Clique em Calcular para efetivar os cálculos.", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If
            End If
        End If
    End Sub

    Private Sub GridPontos_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles GridPontos.CellContentClick

    End Sub

    Private Sub lblVariavel01_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblVariavel01.Click

    End Sub

    Private Sub lblEntradaDados_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblEntradaDados.Click

    End Sub

    Private Sub Label16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label16.Click

    End Sub

    Private Sub picGraphic_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picGraphic.Click

    End Sub

    Private Sub Label7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label7.Click

    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click

    End Sub

    Private Sub Label14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label14.Click

    End Sub

    Private Sub Label8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label8.Click

    End Sub

    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click

    End Sub

    Private Sub lblVariavel04_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblVariavel04.Click

    End Sub

    Private Sub cmdsir_TabManning_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdsir_TabManning.Click
        frmSecoesIrregularesTabM.Show()
    End Sub

    Private Sub txtVariavel02_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtVariavel02.TextChanged

    End Sub

    Private Sub GroupBox2_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox2.Enter

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Jumps straight to the third tab (index 2).
        TabControl.SelectedIndex = 2
    End Sub

    ''' <summary>
    ''' Ends the EXCEL process this screen started when its main window title is blank. Visible
    ''' Excel windows have a title, so they are left running.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click

        Me.Dispose()

        Dim p() As Process
        Dim i As Integer

        p = Process.GetProcessesByName("EXCEL")

        For i = 0 To p.Length - 1
            ' A process is ended only when both hold: its id was recorded in excelDoFormulario,
            ' and its trimmed title is blank, so a title of spaces also counts.
            If (p(i).MainWindowTitle.Trim = "") And excelDoFormulario.Contains(p(i).Id) Then p(i).Kill()
        Next

        Me.Close()

    End Sub

    Private Sub Label4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4.Click

    End Sub

    ''' <summary>
    ''' The lateral-limit buttons: each runs its shift macro on the workbook and then the correction
    ''' macro of that side, reads the banks back and redraws the results.
    ''' </summary>
    Private Sub DeslocaLimite(ByVal macro As String, ByVal correcao As String)
        consultaPlanilha()
        ' Each macro has its own Try. If the shift macro fails, the message is shown and the
        ' correction macro still runs, followed by the read-back and redraw.
        Try
            xl.Run(macro)
        Catch ex As System.Exception
            MessageBox.Show(ex.Message, "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
        Try
            xl.Run(correcao)
        Catch ex As System.Exception
            MessageBox.Show(ex.Message, "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
        ' Application.Cells reads the active sheet. The left bank is at row 4 and the right bank
        ' at row 5, both in column 11.
        ladoesq = xlw.Application.Cells(4, 11).Value
        ladodir = xlw.Application.Cells(5, 11).Value
        ' The discharge at row 3, column 13 is read back only when optVazao is checked. Otherwise
        ' vazao keeps its value.
        If (optVazao.Checked) Then
            vazao = xlw.Application.Cells(3, 13).Value
        End If
        Label21.Text = ladoesq
        Label22.Text = ladodir

        ' The workbook is saved before it is closed, so the macro changes persist. Only then are
        ' the graph, report and result table rebuilt.
        xlw.Save()
        xlw.Close()
        carregaGrafico2()
        Relatório()
        ResultadosTab()
    End Sub

    ''' <summary>
    ''' Button7 and Button1 run the two left-side macros, each followed by LEcorr. Button2 and
    ''' Button6 run the right-side pair, each followed by LDcorr.
    ''' </summary>
    Private Sub Button7_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        DeslocaLimite("subumesq", "LEcorr")
    End Sub

    Private Sub Button1_Click_2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        DeslocaLimite("somaumesq", "LEcorr")
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        DeslocaLimite("somaumdir", "LDcorr")
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        DeslocaLimite("subumdir", "LDcorr")
    End Sub

    Private Sub GroupBox5_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox5.Enter

    End Sub

    Private Sub TabPage01_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage01.Click


    End Sub

End Class
