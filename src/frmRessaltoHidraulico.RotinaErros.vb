' Checks the hydraulic jump input boxes and, only when they pass, runs Calculo_ressalto and starts
' the progress display. Nested Select Case blocks on a constant True choose the branch from the
' checked shape and depth option buttons. The form's opcao, cheque and opcao1 values then decide
' whether three or four boxes are needed. Each branch rewrites the box text with Configuração_PV,
' then rejects empty, non-numeric or non-positive values. Failures show a warning, return to the
' first tab and set controleRessalto to 1, and every path ends at elimina, which reads
' controleRessalto to decide what happens next.
Partial Class frmRessaltoHidraulico
    Inherits System.Windows.Forms.Form

    'Cheque: 
    '0= Trapezoidal, Circular e Triangular
    '1 = Retangular
    'Essa variável auxiliar irá definir quais dados serão necessários
    'Ela vai receber valor zero se todos os dados forem preenchidos
    'e irá receber valor 1 se houver ao menos uma textbos preenchida 
    '--------------------------------------------------------------------------------------------
    Sub Rotina_erros_ressalto()
        'Variável lógica
        Dim logico As Boolean = True
        ' Each Case expression is compared with True, so a branch runs only when its Boolean
        ' expression holds. If no Case matches, execution leaves the Select and drops straight
        ' into falta_dados.
        Select Case logico

            Case optRetangular_Ressalto.Checked Or optTrapezoidal_ressalto.Checked Or _
             optTriangular_ressalto.Checked Or optCircular_ressalto.Checked

                Select Case logico

                    ' With neither depth option checked, no branch runs and the incomplete-data
                    ' warning is shown.
                    Case optY1.Checked Or optY2.Checked

                        ' Any opcao value other than 1 to 4 matches no Case and ends at the
                        ' incomplete-data warning.
                        Select Case opcao

                                'Retangular
                            Case 1
                                ' Inside the rectangular branch, cheque decides between three and
                                ' four required boxes. A value other than 0 or 1 falls through to
                                ' falta_dados.
                                Select Case cheque

                                        'Demais seções
                                    Case 0

                                        ' The = operator treats an empty string and vbNullString
                                        ' as equal, so a blank box counts as missing. The Or
                                        ' operator evaluates all three comparisons.
                                        If txtRessalto1.Text = vbNullString Or _
                                         txtRessalto2.Text = vbNullString Or _
                                         txtRessalto3.Text = vbNullString Then GoTo falta_dados

                                        ' Each box's text is replaced by Configuração_PV before
                                        ' CDbl reads it. Text that CDbl cannot convert gets the
                                        ' second warning before CDbl runs.
                                        txtRessalto1.Text = Configuração_PV(txtRessalto1.Text)
                                        txtRessalto2.Text = Configuração_PV(txtRessalto2.Text)
                                        txtRessalto3.Text = Configuração_PV(txtRessalto3.Text)

                                        ' Checking IsNumeric before CDbl sends bad text to the
                                        ' second warning instead of letting CDbl raise an error.
                                        If Not IsNumeric(txtRessalto1.Text) Or Not IsNumeric(txtRessalto2.Text) Or Not IsNumeric(txtRessalto3.Text) Then GoTo falta_dados2
                                        ' These locals are declared inside the Case block, so each
                                        ' branch has its own copies. Here they serve only the
                                        ' range check that follows.
                                        Dim Y30, X3, X6 As Double
                                        Y30 = CDbl(txtRessalto1.Text)
                                        X3 = CDbl(txtRessalto2.Text)
                                        X6 = CDbl(txtRessalto3.Text)

                                        ' Zero or negative values count as incompatible. For
                                        ' example, inputs 0.5, 2 and 0 pass IsNumeric but reach
                                        ' falta_dados2 because X6 is 0.
                                        If Y30 <= 0 Or X3 <= 0 Or X6 <= 0 Then GoTo falta_dados2
                                        Calculo_ressalto()
                                        ' Without this jump, execution would continue into
                                        ' falta_dados and show a warning even after a successful
                                        ' calculation.
                                        GoTo elimina

                                        'Retangular (serve o item abaixo para as 3 situações e temos um total de 4 casas)
                                    Case 1

                                        ' This case needs a fourth box. The same blank, numeric
                                        ' and positive checks as the three-box case also apply to
                                        ' txtRessalto4.
                                        If txtRessalto1.Text = vbNullString Or _
                                         txtRessalto2.Text = vbNullString Or _
                                         txtRessalto3.Text = vbNullString Or _
                                         txtRessalto4.Text = vbNullString Then GoTo falta_dados

                                        txtRessalto1.Text = Configuração_PV(txtRessalto1.Text)
                                        txtRessalto2.Text = Configuração_PV(txtRessalto2.Text)
                                        txtRessalto3.Text = Configuração_PV(txtRessalto3.Text)
                                        txtRessalto4.Text = Configuração_PV(txtRessalto4.Text)

                                        If Not IsNumeric(txtRessalto1.Text) Or Not IsNumeric(txtRessalto2.Text) Or Not IsNumeric(txtRessalto3.Text) Or Not IsNumeric(txtRessalto4.Text) Then GoTo falta_dados2
                                        Dim Y30, X3, X6, X7 As Double
                                        Y30 = CDbl(txtRessalto1.Text)
                                        X3 = CDbl(txtRessalto2.Text)
                                        X6 = CDbl(txtRessalto3.Text)
                                        X7 = CDbl(txtRessalto4.Text)

                                        If Y30 <= 0 Or X3 <= 0 Or X6 <= 0 Or X7 <= 0 Then GoTo falta_dados2
                                        Calculo_ressalto()
                                        GoTo elimina
                                End Select

                                'Trapezoidal
                            Case 2

                                ' The trapezoidal branch requires four boxes, with the same order
                                ' of steps: blank check, Configuração_PV, IsNumeric, then positive
                                ' values.
                                If txtRessalto1.Text = vbNullString Or _
                                 txtRessalto2.Text = vbNullString Or _
                                 txtRessalto3.Text = vbNullString Or _
                                 txtRessalto4.Text = vbNullString Then GoTo falta_dados

                                txtRessalto1.Text = Configuração_PV(txtRessalto1.Text)
                                txtRessalto2.Text = Configuração_PV(txtRessalto2.Text)
                                txtRessalto3.Text = Configuração_PV(txtRessalto3.Text)
                                txtRessalto4.Text = Configuração_PV(txtRessalto4.Text)

                                If Not IsNumeric(txtRessalto1.Text) Or Not IsNumeric(txtRessalto2.Text) Or Not IsNumeric(txtRessalto3.Text) Or Not IsNumeric(txtRessalto4.Text) Then GoTo falta_dados2
                                Dim Y30, X3, X6, X7 As Double
                                Y30 = CDbl(txtRessalto1.Text)
                                X3 = CDbl(txtRessalto2.Text)
                                X6 = CDbl(txtRessalto3.Text)
                                X7 = CDbl(txtRessalto4.Text)

                                If Y30 <= 0 Or X3 <= 0 Or X6 <= 0 Or X7 <= 0 Then GoTo falta_dados2
                                Calculo_ressalto()
                                GoTo elimina

                            ' This branch uses the same three-box checks as cheque 0 of the
                            ' rectangular case.
                            Case 3
                                If txtRessalto1.Text = vbNullString Or _
                                txtRessalto2.Text = vbNullString Or _
                                txtRessalto3.Text = vbNullString Then GoTo falta_dados

                                txtRessalto1.Text = Configuração_PV(txtRessalto1.Text)
                                txtRessalto2.Text = Configuração_PV(txtRessalto2.Text)
                                txtRessalto3.Text = Configuração_PV(txtRessalto3.Text)

                                If Not IsNumeric(txtRessalto1.Text) Or Not IsNumeric(txtRessalto2.Text) Or Not IsNumeric(txtRessalto3.Text) Then GoTo falta_dados2
                                Dim Y30, X3, X6 As Double
                                Y30 = CDbl(txtRessalto1.Text)
                                X3 = CDbl(txtRessalto2.Text)
                                X6 = CDbl(txtRessalto3.Text)

                                If Y30 <= 0 Or X3 <= 0 Or X6 <= 0 Then GoTo falta_dados2
                                Calculo_ressalto()
                                GoTo elimina

                                'Circular
                            Case 4
                                If txtRessalto1.Text = vbNullString Or _
                                txtRessalto2.Text = vbNullString Or _
                                txtRessalto3.Text = vbNullString Then GoTo falta_dados

                                txtRessalto1.Text = Configuração_PV(txtRessalto1.Text)
                                txtRessalto2.Text = Configuração_PV(txtRessalto2.Text)
                                txtRessalto3.Text = Configuração_PV(txtRessalto3.Text)


                                If Not IsNumeric(txtRessalto1.Text) Or Not IsNumeric(txtRessalto2.Text) Or Not IsNumeric(txtRessalto3.Text) Then GoTo falta_dados2
                                Dim Y30, X3, X6 As Double
                                Y30 = CDbl(txtRessalto1.Text)
                                X3 = CDbl(txtRessalto2.Text)
                                X6 = CDbl(txtRessalto3.Text)

                                If Y30 <= 0 Or X3 <= 0 Or X6 <= 0 Then GoTo falta_dados2

                                ' Even after all three values pass, this branch calls
                                ' Calculo_ressalto only when opcao1 is 5 or 6. Any other value
                                ' falls out to the incomplete-data warning.
                                Select Case opcao1
                                    Case 5, 6
                                        Calculo_ressalto()
                                        GoTo elimina
                                End Select
                        End Select
                End Select
        End Select

' This label is reached by explicit GoTo statements and also by falling out of the Select blocks
' when no Case matched.
falta_dados:
        ' Selecting tab 0 brings the input boxes back into view before the focus moves to
        ' txtRessalto1.
        SSTabRessalto_Hidraulico.SelectedIndex = 0
        MessageBox.Show("Entrada incompleta de dados!", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Information)
        ' Setting controleRessalto to 1 makes elimina exit before the result tabs are enabled or
        ' the progress bar starts.
        controleRessalto = 1
        txtRessalto1.Focus()
        GoTo elimina

' This block has no GoTo at its end, so after the warning it falls through to elimina with
' controleRessalto set to 1.
falta_dados2:
        SSTabRessalto_Hidraulico.SelectedIndex = 0
        MessageBox.Show("Dados incompatíveis para a resolução do problema!", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Information)
        controleRessalto = 1
        txtRessalto1.Focus()
        txtRessalto1.Focus()


elimina:
        ' A value of 0 unlocks tabs 1 to 3 and continues, and 1 leaves the Sub. Any other value
        ' does neither and still reaches the progress bar. On the success path this Sub does not
        ' set the value itself.
        If controleRessalto = 0 Then
            Me.SSTabRessalto_Hidraulico.TabPages(1).Enabled = True
            Me.SSTabRessalto_Hidraulico.TabPages(2).Enabled = True
            Me.SSTabRessalto_Hidraulico.TabPages(3).Enabled = True
        ElseIf controleRessalto = 1 Then
            Exit Sub
        End If

        ' The bar is reset to 0 of 100 in continuous style before Timer1 is enabled, so each
        ' accepted run starts from an empty bar.
        ProgressBar1.Minimum = 0
        ProgressBar1.Maximum = 100
        ProgressBar1.Value = 0
        ProgressBar1.Style = ProgressBarStyle.Continuous
        Timer1.Enabled = True
        If ProgressBar1.Value = ProgressBar1.Maximum Then ProgressBar1.Value = ProgressBar1.Minimum

    End Sub


End Class
