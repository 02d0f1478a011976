' Keeps the user on the first tab of a tabbed form until input and calculation are finished, and
' closes the form or jumps to the report tab on button clicks. Any tab change, including the
' report button's, passes through one guard that sends the user back to tab 0 with a notice. Also
' gives a DataGridView a fixed font and black-on-white colours.
Partial Public Class frmCanaisTrechosDistintos
    Inherits System.Windows.Forms.Form

    Private Sub cmdTerminar2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTerminar2.Click
        Me.Close()
    End Sub

    'gera relatório de trechos com escoamento uniforme
    Private Sub cmdRelatorio_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRelatorio.Click
        ' Setting the index raises SelectedIndexChanged, so the guard below decides whether tab 2
        ' stays selected.
        Me.SSTabCanaisDistintos.SelectedIndex = 2
    End Sub

    Private Sub SSTabCanaisDistintos_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SSTabCanaisDistintos.SelectedIndexChanged
        Static vTab As Short = CShort(SSTabCanaisDistintos.SelectedIndex)

        ' Any one of these eight boxes left empty fails the check.
        If ((txtNumeroTrechos.Text = "") Or _
        (txtLarguraFinalCanal.Text = "") Or _
        (txtProfInicialCanal.Text = "") Or _
        (txtVazaoEntrada.Text = "") Or _
        (txtLarguraInicialEntrada.Text = "") Or _
        (txtAlturaTrechoEntrada.Text = "") Or _
        (txtEnergiaResidualEntrada.Text = "") Or _
        (txtProfFinalEntrada.Text = "")) Then

            ' Resetting to 0 raises this handler again; on that pass the index is already 0, so
            ' the message is not shown twice.
            If SSTabCanaisDistintos.SelectedIndex <> 0 Then
                SSTabCanaisDistintos.SelectedIndex = 0
                MessageBox.Show("Entrada incompleta de dados!", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        ElseIf cmdOk.Enabled = False Then
            If SSTabCanaisDistintos.SelectedIndex <> 0 Then
                SSTabCanaisDistintos.SelectedIndex = 0
                MessageBox.Show("Clique em Calcular para efetivar os cálculos.", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        ElseIf cmdOk.Enabled = True And ProgressBar1.Value <> 100 Then
            If SSTabCanaisDistintos.SelectedIndex <> 0 Then
                SSTabCanaisDistintos.SelectedIndex = 0
                MessageBox.Show("Realizando cálculos. Aguarde!", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End If
    End Sub

    'criado pois o DGV tinha uma desconfiguração, apresentando fonte e cores diferentes do usual

    Public Sub configuraDataGrid(ByVal dataGrid As DataGridView)
        'CONFIGURAÇÃO DO DATAGRIDVIEW
        With dataGrid.DefaultCellStyle
            .Font = New Font("Calibri", 11, FontStyle.Regular)
            .ForeColor = Color.Black
            .BackColor = Color.White
            ' Selection colours match the normal ones, so selected cells look the same as
            ' unselected cells.
            .SelectionBackColor = Color.White
            .SelectionForeColor = Color.Black
        End With
        'FONTE DO HEADER DO GRID
        With dataGrid.ColumnHeadersDefaultCellStyle
            .Font = New Font("Calibri", 12, FontStyle.Regular)
        End With
    End Sub

End Class
