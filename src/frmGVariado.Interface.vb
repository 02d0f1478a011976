' Lays out, captions and checks the input fields of a form that computes results for several
' section shapes, and starts the run. The shared selector K picks five or six input fields. The
' Calcular button resets the shared flags BT, Calcular and controleGVariado, then calls
' Rotina_erros. That function checks the option buttons and fields, calls Cálculo and reads its
' Erro code. Only when it returns False are the chart, the report and the timer-driven progress
' bar started. Moving off the first tab repeats the checks and sends the user back to that tab
' when they fail.
Option Strict Off
Option Explicit On
Imports Microsoft.VisualBasic.Compatibility.VB6
Partial Friend Class frmGVariado
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Resets the input panel for the layout chosen by K. K = 1, 3 or 4 uses five fields about 410
    ''' twips apart and hides the sixth. K = 2 uses six fields 360 twips apart over the same
    ''' vertical span. Any other K, including 0, gets only the common steps before the Select. The
    ''' interval box and lblgv_variável7 stay at 2740 twips in both layouts.
    ''' </summary>
    Public Sub Interface1()

        cmdgv_TabManning.Enabled = True
        txtgv_variável1.Enabled = True
        txtgv_variável2.Enabled = True
        txtgv_variável3.Enabled = True
        txtgv_variável4.Enabled = True
        txtgv_variável5.Enabled = True
        txtgv_variável6.Enabled = True
        txtgv_intervalo.Enabled = True

        lblgv_variável1.BorderStyle = BorderStyle.None
        lblgv_variável2.BorderStyle = BorderStyle.None
        lblgv_variável3.BorderStyle = BorderStyle.None
        lblgv_variável4.BorderStyle = BorderStyle.None
        lblgv_variável5.BorderStyle = BorderStyle.None
        lblgv_variável6.BorderStyle = BorderStyle.None

        ' The interval box is cleared for every K, but the variable boxes are cleared only inside
        ' the K cases.
        txtgv_intervalo.Text = ""

        ' Clearing the grid drops any rows left from a previous run before new inputs are entered.
        GridPontosGV.Rows.Clear()
        Select Case K
            Case 1, 3, 4

                lblgv_variável1.BackColor = System.Drawing.Color.Transparent
                lblgv_variável2.BackColor = System.Drawing.Color.Transparent
                lblgv_variável3.BackColor = System.Drawing.Color.Transparent
                lblgv_variável4.BackColor = System.Drawing.Color.Transparent
                lblgv_variável5.BackColor = System.Drawing.Color.Transparent

                ' Positions are given in twips and converted to pixels; at 96 dpi (15 twips per
                ' pixel), 700 twips is about 47 pixels.
                lblgv_variável1.Top = TwipsToPixelsY(700)
                lblgv_variável2.Top = TwipsToPixelsY(1110)
                lblgv_variável3.Top = TwipsToPixelsY(1510)
                lblgv_variável4.Top = TwipsToPixelsY(1920)
                lblgv_variável5.Top = TwipsToPixelsY(2330)
                lblgv_variável7.Top = TwipsToPixelsY(2740)

                txtgv_variável1.Top = TwipsToPixelsY(700)
                txtgv_variável2.Top = TwipsToPixelsY(1110)
                txtgv_variável3.Top = TwipsToPixelsY(1510)
                txtgv_variável4.Top = TwipsToPixelsY(1920)
                txtgv_variável5.Top = TwipsToPixelsY(2330)

                txtgv_intervalo.Top = TwipsToPixelsY(2740)

                txtgv_variável1.Text = ""
                txtgv_variável2.Text = ""
                txtgv_variável3.Text = ""
                txtgv_variável4.Text = ""
                txtgv_variável5.Text = ""

                lblgv_variável6.Visible = False
                txtgv_variável6.Visible = False

                ' Placed level with the second field, at 1110 here and at 940 in the six-field
                ' layout.
                cmdgv_TabManning.Top = TwipsToPixelsY(1110)

            Case 2

                lblgv_variável1.BackColor = System.Drawing.Color.Transparent
                lblgv_variável2.BackColor = System.Drawing.Color.Transparent
                lblgv_variável3.BackColor = System.Drawing.Color.Transparent
                lblgv_variável4.BackColor = System.Drawing.Color.Transparent
                lblgv_variável5.BackColor = System.Drawing.Color.Transparent
                lblgv_variável6.BackColor = System.Drawing.Color.Transparent

                lblgv_variável1.Top = TwipsToPixelsY(580)
                lblgv_variável2.Top = TwipsToPixelsY(940)
                lblgv_variável3.Top = TwipsToPixelsY(1300)
                lblgv_variável4.Top = TwipsToPixelsY(1660)
                lblgv_variável5.Top = TwipsToPixelsY(2020)
                lblgv_variável6.Top = TwipsToPixelsY(2380)
                lblgv_variável7.Top = TwipsToPixelsY(2740)

                txtgv_variável1.Top = TwipsToPixelsY(580)
                txtgv_variável2.Top = TwipsToPixelsY(940)
                txtgv_variável3.Top = TwipsToPixelsY(1300)
                txtgv_variável4.Top = TwipsToPixelsY(1660)
                txtgv_variável5.Top = TwipsToPixelsY(2020)
                txtgv_variável6.Top = TwipsToPixelsY(2380)

                txtgv_intervalo.Top = TwipsToPixelsY(2740)

                txtgv_variável1.Text = ""
                txtgv_variável2.Text = ""
                txtgv_variável3.Text = ""
                txtgv_variável4.Text = ""
                txtgv_variável5.Text = ""
                txtgv_variável6.Text = ""

                lblgv_variável6.Visible = True
                txtgv_variável6.Visible = True

                cmdgv_TabManning.Top = TwipsToPixelsY(940)

            Case 0

        End Select

    End Sub

    ''' <summary>
    ''' Copies six caption strings onto the labels in order. The sixth label gets its text even when
    ''' Interface1 has hidden it. The arguments are only read, never changed.
    ''' </summary>
    Public Sub Interface2(ByRef Variável1 As String, ByRef variável2 As String, ByRef Variável3 As String, ByRef Variável4 As String, ByRef Variável5 As String, ByRef Variável6 As String)

        lblgv_variável1.Text = Variável1
        lblgv_variável2.Text = variável2
        lblgv_variável3.Text = Variável3
        lblgv_variável4.Text = Variável4
        lblgv_variável5.Text = Variável5
        lblgv_variável6.Text = Variável6

    End Sub

    Private Sub cmdgv_calcular_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdgv_calcular.Click

        limpaFlexGrid()

        ' These values must be set before Rotina_erros runs. BT = 0 and Calcular = 2 select its
        ' branches that call Cálculo once and report each problem in a message box.
        controleGVariado = 0
        controleAba = vbNullString
        controleCalcular = vbNullString

        BT = 0
        Calcular = 2
        ProgressBar1.Value = 0
        ' cmdOk stays disabled during the run. Rotina_erros checks it at Progresso to decide
        ' whether to start or stop Timer1.
        cmdOk.Enabled = False


        ' Rotina_erros shows its own warning on failure. The result is stored in the shared
        ' existeErro, which the tab-change handler reads later.
        existeErro = Rotina_erros()

        If existeErro = True Then
            SSTabgv.SelectedIndex = 0
        End If

        If existeErro = False Then

            ' The chart and report are built only after validation passes, using ProfNormal and
            ' ProfCrítico.
            GV_Gráfico(ProfNormal, ProfCrítico)
            relatorioGV()


            '********************Barra de progresso*************************
            ProgressBar1.Minimum = 0
            ProgressBar1.Maximum = 100
            ProgressBar1.Value = 0
            ProgressBar1.Style = ProgressBarStyle.Continuous
            ' With the bar at 0 of 100, starting Timer1 lets the timer drive the progress display.
            Timer1.Enabled = True
            If ProgressBar1.Value = ProgressBar1.Maximum Then ProgressBar1.Value = ProgressBar1.Minimum
            '********************Barra de progresso*************************
        End If

    End Sub

    Private Sub cmdgv_vizualizar_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdgv_vizualizar.Click
        SSTabgv.SelectedIndex = 2
    End Sub

    Private Sub cmdgv_Relatório_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdgv_Relatório.Click

        SSTabgv.SelectedIndex = 3

    End Sub

    ''' <summary>
    ''' Only moves away from tab 0 are checked. An empty interval box sends the user back with a
    ''' message. Otherwise, if the last validation failed, Rotina_erros runs again to repeat its
    ''' warning and tab 0 is reselected. Setting index 0 raises this event again, but neither branch
    ''' matches then, so it stops.
    ''' </summary>
    Private Sub SSTabgv_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles SSTabgv.SelectedIndexChanged

        If SSTabgv.SelectedIndex <> 0 And txtgv_intervalo.Text = vbNullString Then
            SSTabgv.SelectedIndex = 0
            MessageBox.Show("Entrada de dados incompleta!", "Informação", MessageBoxButtons.OK, MessageBoxIcon.Information)
        ElseIf SSTabgv.SelectedIndex <> 0 And existeErro = True Then
            Call Rotina_erros()
            SSTabgv.SelectedIndex = 0
        End If

    End Sub

    ''' <summary>
    ''' Validates the inputs and runs Cálculo, steered by the shared flags Calcular, BT, Erro and
    ''' controleGVariado and by the labels below. Calcular = 1 marks missing data: no shape chosen,
    ''' neither Profundidade nor deltaX chosen, or an empty field. When all fields are filled and
    ''' Calcular = 2, Cálculo runs once. Erro 1 to 3 returns True, Erro 4 leads to the interval
    ''' warning, Erro 5 to the incompatible-data warning, and any other value ends at falha.
    ''' </summary>
    Public Function Rotina_erros() As Boolean

        Dim Operacao As Object
        Dim Titulo As Object
        Dim Estilo As Object
        Dim Resposta As Object = Nothing
        Dim VarTexto6 As Object = Nothing
        Dim VarTexto5 As Object = Nothing
        Dim VarTexto4 As Object = Nothing
        Dim VarTexto3 As Object = Nothing
        Dim VarTexto2 As Object = Nothing
        Dim VarTexto1 As Object = Nothing

        ' Only the message branches set this to True, so a Return True after Erro 1 to 3 leaves
        ' existeErro False until the caller stores the result.
        existeErro = False

        If optgv_retangular.Checked = False And optgv_trapezoidal.Checked = False And optgv_triangular.Checked = False And optgv_circular.Checked = False Then

            ' Calcular is shared, so a value of 1 stays until the button resets it to 2. Later
            ' calls from the tab handler therefore take the Calcular = 1 paths.
            Calcular = 1

        ElseIf optgv_retangular.Checked = True Or optgv_trapezoidal.Checked = True Or optgv_triangular.Checked = True Or optgv_circular.Checked = True Then

            If optgv_Profundidade.Checked = False And optgv_deltaX.Checked = False Then

                Calcular = 1

            ElseIf optgv_Profundidade.Checked = True Or optgv_deltaX.Checked = True Then

                Select Case K

                    Case 1, 3, 4

                        VarTexto1 = Trim(txtgv_variável1.Text)
                        VarTexto2 = Trim(txtgv_variável2.Text)
                        VarTexto3 = Trim(txtgv_variável3.Text)
                        VarTexto4 = Trim(txtgv_variável4.Text)
                        VarTexto5 = Trim(txtgv_variável5.Text)
                        Resposta = Trim(txtgv_intervalo.Text)

                        ' Trim runs first, so a box holding only spaces counts as blank.
                        If VarTexto1 = "" Or VarTexto2 = "" Or VarTexto3 = "" Or VarTexto4 = "" Or VarTexto5 = "" Or Resposta = "" Then

                            Calcular = 1

                        Else

                            If Calcular = 2 Then

                                Cálculo()

                                If Erro = 1 Or Erro = 2 Or Erro = 3 Then
                                    Return True

                                ElseIf Erro = 4 Then
                                    ' Exit Select leaves only the Select Case K, so control
                                    ' reaches Select Case BT with Calcular still 2. With BT = 0
                                    ' that shows the warning asking for the interval.
                                    Exit Select

                                ElseIf Erro = 5 Then
                                    GoTo Incompatibilidade

                                End If

                            End If

                            ' This runs when the function starts with Calcular = 1 left in place,
                            ' as after an earlier incomplete attempt. Cálculo then runs without an
                            ' Erro check, and control jumps to Progresso.
                            If Calcular = 1 Then

                                Cálculo()
                                GoTo Progresso

                            End If

                            ' With Calcular = 2 and Erro outside 1 to 5, control ends here and the
                            ' function returns False through falha.
                            GoTo falha

                        End If

                    ' Same checks with the sixth field included. Unlike the five-field branch, the
                    ' Calcular = 1 path here checks Erro 1 to 3 after Cálculo and then goes to
                    ' falha instead of Progresso.
                    Case 2

                        VarTexto1 = Trim(txtgv_variável1.Text)
                        VarTexto2 = Trim(txtgv_variável2.Text)
                        VarTexto3 = Trim(txtgv_variável3.Text)
                        VarTexto4 = Trim(txtgv_variável4.Text)
                        VarTexto5 = Trim(txtgv_variável5.Text)
                        VarTexto6 = Trim(txtgv_variável6.Text)
                        Resposta = Trim(txtgv_intervalo.Text)

                        If VarTexto1 = "" Or VarTexto2 = "" Or VarTexto3 = "" Or VarTexto4 = "" Or VarTexto5 = "" Or VarTexto6 = "" Or Resposta = "" Then

                            Calcular = 1

                        Else

                            If Calcular = 2 Then

                                Cálculo()

                                If Erro = 1 Or Erro = 2 Or Erro = 3 Then
                                    Return True

                                ElseIf Erro = 4 Then
                                    Exit Select

                                ElseIf Erro = 5 Then
                                    GoTo Incompatibilidade

                                End If

                            End If

                            If Calcular = 1 Then

                                Cálculo()

                                If Erro = 1 Or Erro = 2 Or Erro = 3 Then
                                    Return True

                                End If

                            End If

                            GoTo falha

                        End If

                End Select

            End If

        End If

        ' Reached after missing data (Calcular = 1) or after Erro = 4 (Calcular = 2). With BT = 0
        ' a warning is always shown and True is returned. The text asks for the interval only when
        ' Calcular = 2.
        Select Case BT

            Case 0
                If Calcular = 2 Then
                    Operacao = "Entrada incompleta de dados! Determine o intervalo a ser utilizado no cálculo! "
                Else
                    Operacao = "Entrada incompleta de dados!"
                End If

                Estilo = vbExclamation
                Titulo = "Aviso!"
                MsgBox((Operacao), Estilo, Titulo)
                ' controleGVariado = 1 records that a warning was shown; the Sucesso block reads
                ' it.
                controleGVariado = 1
                existeErro = True
                Rotina_erros = existeErro
                Exit Function

            ' With BT = 1 the warning depends on the selected tab. With Calcular = 2 it appears
            ' unless tab 1 is shown. Otherwise it appears only off tab 0, after moving the user
            ' back there. If neither case applies, the function returns existeErro, still False.
            Case 1

                If Calcular = 2 Then
                    If SSTabgv.SelectedIndex <> 1 Then
                        Operacao = "Entrada incompleta de dados! Determine o intervalo a ser utilizado no cálculo!"
                        Estilo = vbExclamation
                        Titulo = "Aviso!"
                        MsgBox((Operacao), Estilo, Titulo)
                        controleGVariado = 1
                        existeErro = True
                        Rotina_erros = existeErro
                        Exit Function

                    End If

                ElseIf SSTabgv.SelectedIndex <> 0 Then
                    SSTabgv.SelectedIndex = 0
                    Operacao = "Entrada incompleta de dados!"
                    Estilo = vbExclamation
                    Titulo = "Aviso!"
                    MsgBox((Operacao), Estilo, Titulo)
                    controleGVariado = 1
                    existeErro = True
                    Rotina_erros = existeErro
                    Exit Function

                End If

                GoTo existe_Algum_Erro

        End Select

' Entered by the Erro = 5 jump, or by falling out of the Select above when BT is neither 0 nor 1.
' In that second case no branch here matches, and control continues to falha.
Incompatibilidade:

        Select Case BT

            Case 0

                ' An invalid interval (Erro = 5) is always reported. Otherwise, with Calcular = 2
                ' as set by the button, the flow continues through Sucesso into Progresso.
                If Calcular <> 2 Or Erro = 5 Then
                    SSTabgv.SelectedIndex = 0
                    Operacao = "Dados incompatíveis para a resolução do problema!"
                    Estilo = vbExclamation
                    Titulo = "Aviso!"
                    MsgBox((Operacao), Estilo, Titulo)
                    controleGVariado = 1
                    existeErro = True
                    Rotina_erros = existeErro
                    Exit Function
                End If

                GoTo Sucesso

            Case 1
                ' When SSTabgv.TabIndex is 1 or less, control falls through to falha and returns
                ' the current existeErro.
                If SSTabgv.TabIndex > 1 Then
                    Operacao = "Dados incompatíveis para a resolução do problema!"
                    Estilo = vbExclamation
                    Titulo = "Aviso!"
                    MsgBox((Operacao), Estilo, Titulo)
                    controleGVariado = 1
                    existeErro = True
                    Rotina_erros = existeErro
                    Exit Function
                End If

        End Select

' Both branches lead to existe_Algum_Erro, so falha just returns existeErro as it stands.
falha:

        If BT = 0 Then
            GoTo existe_Algum_Erro

        End If

        GoTo existe_Algum_Erro

' A controleGVariado of 1 marks a warning already shown and skips the progress step. A value of 0,
' or any other value, falls through into Progresso.
Sucesso:

        If controleGVariado = 1 Then
            GoTo existe_Algum_Erro

        ElseIf controleGVariado = 0 Then

        Else

        End If

Progresso:

        ' If cmdOk is enabled, Timer1 stops. Otherwise the bar resets to 0 of 100 and Timer1
        ' restarts, the same setup as in the button handler.
        If cmdOk.Enabled = True Then
            Timer1.Enabled = False
        Else

            ProgressBar1.Minimum = 0
            ProgressBar1.Maximum = 100
            ProgressBar1.Value = 0
            ProgressBar1.Style = ProgressBarStyle.Continuous
            Timer1.Enabled = True
            If ProgressBar1.Value = ProgressBar1.Maximum Then ProgressBar1.Value = ProgressBar1.Minimum
        End If

existe_Algum_Erro:

        ' Each exit that is not a Return or Exit Function comes here, so the result equals the
        ' shared existeErro.
        Rotina_erros = existeErro

    End Function

End Class
