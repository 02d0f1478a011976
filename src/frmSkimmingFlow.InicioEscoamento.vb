' Runs a tabbed flow on SSTabEscadas, where buttons jump to tabs 1, 3, 4 or 5 or close the form.
' Timer1 fills ProgressBar1 in steps of 5 and enables cmdOk once the bar is full.
' marcacaoPontoSkimming moves the marcacaoPonto control to a screen position worked out from Va.
Partial Friend Class frmSkimmingFlow
    Inherits System.Windows.Forms.Form

    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Timer1.Tick
        ProgressBar1.Value += 5
        ' The check is for exact equality with Maximum, so cmdOk stays disabled until the bar
        ' lands exactly on it.
        If ProgressBar1.Value = ProgressBar1.Maximum Then
            Timer1.Enabled = False
            cmdOk.Enabled = True
        End If
    End Sub

    Private Sub cmdOk_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdOk.Click
        'Entra na parte principal do MiviLor
        SSTabEscadas.SelectedIndex = 1
    End Sub

    Private Sub cmdInicioEscoamento_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdInicioEscoamento.Click
        SSTabEscadas.SelectedIndex = 3
    End Sub

    ''' <summary>
    ''' The handler name differs from the button it handles: cmdRiscoCavitacao2 opens the
    ''' frmMessagemSkimming window rather than changing tabs.
    ''' </summary>
    Private Sub cmdVisualizar2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdRiscoCavitacao2.Click
        frmMessagemSkimming.Show()
    End Sub

    Private Sub cmdRelatorio3_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdRelatorio3.Click
        SSTabEscadas.SelectedIndex = 5
    End Sub

    Private Sub cmdTerminar4_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdTerminar4.Click
        Me.Close()
    End Sub

#Region "Procedimentos da moidificação do calculo para verificar a possibilidade de cavitação"

    Public Sub marcacaoPontoSkimming(ByVal Va As Double)

        Dim x As Double
        Dim y As Double

        ' Coordenada Inicial do ponto
        Dim x0 As Double = 287.7
        ' The x position is fixed at 359.7, which CInt rounds to 360, so only the vertical
        ' position depends on Va.
        x = x0 + 72

        'Equação que coloca o ponto na "escala" (está ao contrário)
        Dim ano As Double = 180 * (Va - 40) / -40
        ' Shifting by 130 maps Va = 40 to pixel 130 and Va = 0 to pixel 310.
        y = ano + 130

        marcacaoPonto.Location = New System.Drawing.Point(CInt(x), CInt(y))

    End Sub

#End Region

    Private Sub cmdInicioEscoamento2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdInicioEscoamento2.Click
        SSTabEscadas.SelectedIndex = 3
    End Sub


    Private Sub cmdRiscoCavitacao_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdRiscoCavitacao.Click
        SSTabEscadas.SelectedIndex = 4
    End Sub

    Private Sub Button1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button1.Click
        SSTabEscadas.SelectedIndex = 5
    End Sub

    Private Sub Button2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub cmdInfo_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdInfo.Click
        ' Shows the bibliographic reference for the method as an information box.
        MessageBox.Show("MOURA, L.C 2006. Campo de pressões: condições de incipiência à cavitação em vertedouros em degraus com declividade IV: 0,75H. 2006. 161 f. Tese (Doutorado) - Instituto de Pesquisas Hidráulicas, Universidade Federal do Rio Grande do Sul, Porto Alegre.", "Informação!", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
    End Sub

End Class
