' Drives the simple-pipe page of the steady-flow form. The user picks a formula (Universal or
' Hazen-Williams), then one of six problem types, then types the inputs, and can finally turn the
' unit head loss into a total head loss. The chosen formula is kept in the CausesValidation flag
' of the two formula options. The problem type is kept in W (1 to 6), which the head-loss
' calculation reads later. rotina2 resets everything below the formula choice, rotina1 sets up
' captions and inputs for one problem type, and the KeyPress handlers restrict typing and discard
' any earlier head-loss result.
Imports Microsoft.VisualBasic.Compatibility

Imports Microsoft.Office.Interop

Imports VB = Microsoft.VisualBasic
Imports System.Math


Partial Friend Class frmEscoamentoPermanente
    Inherits System.Windows.Forms.Form

    Public WithEvents Button1 As System.Windows.Forms.Button

#Region " Condutos Simples "

    ''' <summary>
    ''' Multiplies the unit head loss already shown on the results panel by the value in txtcs_Hf.
    ''' It shows the product in lblcs_Hf3 and copies caption and values into the report grid.
    ''' </summary>
    Private Sub cmdcs_calcularHf_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdcs_calcularHf.Click
        Dim p As Boolean = True


        Dim n, TempVar, Msg, Title, coeficiente As Object

        Dim tamb, tHf As Single
        ' An absent and a blank entry get the same warning, and the user is sent to page 1 of
        ' SSTabcs.
        If IsNothing(txtcs_Hf.Text) Then
            lblcs_Hf3.Text = ""
            SSTabcs.SelectedIndex = 1
            Msg = "Entrada incompleta de dados!"
            ' 64 is the Information style of MsgBox.
            TempVar = 64 : Title = "Aviso!"
            MsgBox(Msg, TempVar, Title)
        ElseIf Trim(txtcs_Hf.Text) = "" Then
            lblcs_Hf3.Text = ""
            SSTabcs.SelectedIndex = 1
            Msg = "Entrada incompleta de dados!"
            TempVar = 64 : Title = "Aviso!"
            MsgBox(Msg, TempVar, Title)
        Else
            ' This handler stays in force for the rest of the procedure. A non-numeric Hf, a blank
            ' coefficient label or a grid error therefore jumps to L2 and shows the same message
            ' as a zero or negative entry.
            On Error GoTo L2
            If CSng(txtcs_Hf.Text) <= 0 Then
L2:
                lblcs_Hf3.Text = ""
                SSTabcs.SelectedIndex = 1
                Msg = "Dados incompatíveis para a resolução do problema!"
                TempVar = 64 : Title = "Aviso!"
                MsgBox(Msg, TempVar, Title)
            Else
                tHf = CSng(txtcs_Hf.Text)
                ' For W 1 to 3 the unit head loss is an unknown (caption in lblcs_resultados7), so
                ' its value is read from lblcs_resultados77. For W 4 to 6 it is an input (caption
                ' in lblcs_resultados3), so it is read from lblcs_resultados33.
                Select Case W
                    Case 1, 2, 3
                        coeficiente = lblcs_resultados77.Text
                    Case 4, 5, 6
                        coeficiente = lblcs_resultados33.Text
                End Select
                ' coeficiente holds label text, so this late-bound multiplication converts the
                ' text to a number first; text that cannot be converted raises an error and lands
                ' on L2.
                tamb = coeficiente * tHf
                ' Products below 1 keep full precision so small losses are not rounded to zero.
                ' For example, 0.0025 × 100 = 0.25 is shown as is, while 0.0125 × 300 is shown
                ' rounded to two places as 3.75.
                If tamb < 1 Then
                    lblcs_Hf3.Text = CStr(tamb)
                Else
                    lblcs_Hf3.Text = CStr(Math.Round(tamb, 2))
                End If
                If lblcs_Hf3.Text <> "" Or IsNothing(lblcs_Hf3.Text) = False Then
                    ' Hazen-Williams (Universal unchecked) writes to grid rows 13 and 14, and
                    ' Universal writes to rows 15 and 16. Column 0 takes the captions and column 1
                    ' the values.
                    Select Case optcs_FUniversal.Checked
                        Case Is = Not p
                            GridRelatorioDados.Item(0, 13).Value = lblcs_Hf1.Text
                            GridRelatorioDados.Item(0, 14).Value = "Perda de Carga"
                            GridRelatorioDados.Item(1, 13).Value = txtcs_Hf.Text
                            GridRelatorioDados.Item(1, 14).Value = lblcs_Hf3.Text
                        Case Is = p
                            GridRelatorioDados.Item(0, 15).Value = lblcs_Hf1.Text
                            GridRelatorioDados.Item(0, 16).Value = "Perda de Carga"
                            GridRelatorioDados.Item(1, 15).Value = txtcs_Hf.Text
                            GridRelatorioDados.Item(1, 16).Value = lblcs_Hf3.Text
                    End Select
                End If
            End If
        End If
    End Sub

    Private Sub cmdcs_salvarcomo_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
        SalvarComo()
    End Sub

    Private Sub cmdcs_terminar2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdcs_terminar2.Click
        Me.Close()
    End Sub

    Private Sub frmCondutosSimples_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        ' The OK button starts disabled, and every accepted keystroke in the inputs disables it
        ' again.
        cmdOk.Enabled = False
    End Sub
    Private Sub cmdcs_cancelar_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdcs_cancelar.Click
        Me.Close()
    End Sub

    Private Sub cmdcs_relatório_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdcs_relatório.Click
        ' Page 2 of SSTabcs is the report page; page 1 is where the calculation warnings send the
        ' user.
        SSTabcs.SelectedIndex = 2
    End Sub

    Private Sub cmdcs_terminar_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdcs_terminar.Click
        Me.Close()
    End Sub

    Private Sub cmdcs_ajuda_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdcs_ajuda.Click
        frmEscPermanenteAjuda.Show()
    End Sub

    ''' <summary>
    ''' Reads the formula flag set by the formula option handlers instead of Checked. Hazen-Williams
    ''' opens the coefficient C table, and Universal opens the roughness table.
    ''' </summary>
    Private Sub cmdcs_Tab1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdcs_Tab1.Click
        Const p As Boolean = True
        Dim ua As Boolean
        Select Case optcs_FUniversal.CausesValidation
            Case Is = Not p
                frmEscPermanenteTabCoefC.Show()
            Case Is = p
                frmEscPermanenteTabAsp.Show()
        End Select
    End Sub

    Private Sub cmdcs_Tab2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdcs_Tab2.Click
        ' Opens the same table form whichever formula is chosen.
        frmEscPermanenteTabVisC.Show()
    End Sub

    Private Sub optcs_FUniversal_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optcs_FUniversal.CheckedChanged
        ' CheckedChanged fires when an option is cleared as well as when it is set, so only the
        ' option that just became checked acts.
        If eventSender.Checked Then
            ' CausesValidation is used as the record of the chosen formula. The handlers for the
            ' problem types and the table button test it, and the two formula handlers always set
            ' it opposite on the two options.
            optcs_FUniversal.CausesValidation = True
            optcs_HazenWilliams.CausesValidation = False
            ' Changing the formula invalidates any chosen problem type, so everything below is
            ' reset before the results caption is set.
            rotina2()
            lblcs_resultados11.Text = "Universal"
        End If
    End Sub
    Private Sub optcs_HazenWilliams_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optcs_HazenWilliams.CheckedChanged
        If eventSender.Checked Then
            optcs_HazenWilliams.CausesValidation = True
            optcs_FUniversal.CausesValidation = False
            rotina2()
            lblcs_resultados11.Text = "Hazen-Williams"
        End If
    End Sub

    Private Sub optcs_vpcu_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optcs_vpcu.CheckedChanged
        Const p As Boolean = True
        Dim ua As Boolean
        Dim a, b, c, d, e, g, i As String

        ' Each problem-type handler follows the same pattern: it records its number in W and
        ' passes rotina1 four input captions and three unknown captions for the current formula.
        If eventSender.Checked Then
            W = 1
            Select Case optcs_FUniversal.CausesValidation
                Case Is = Not p
                    ' Hazen-Williams needs no viscosity and yields no friction factor, so the
                    ' fourth input and third unknown get a single space as caption. W = 1: flow
                    ' and diameter given, velocity and unit head loss sought.
                    rotina1("Vazão (m³/s)", "Diâmetro (m)", "Coeficiente C", " ", "Velocidade (m/s)", "Perda de Carga Unitária (m/m)", " ")
                Case Is = p
                    rotina1("Vazão (m³/s)", "Diâmetro (m)", "Aspereza Relativa (mm)", "Viscosidade Cinemática (m²/s)", "Velocidade (m/s)", "Perda de Carga Unitária (m/m)", "Coeficiente f")
            End Select
        End If
    End Sub

    Private Sub optcs_dpcu_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optcs_dpcu.CheckedChanged
        Const p As Boolean = True
        Dim ua As Boolean
        Dim a, b, c, d, e, g, i As String

        If eventSender.Checked Then
            ' W = 2: flow and velocity given, diameter and unit head loss sought.
            W = 2
            Select Case optcs_FUniversal.CausesValidation
                Case Is = Not p
                    rotina1("Vazão (m³/s)", "Velocidade (m/s)", "Coeficiente C", " ", "Diâmetro (m)", "Perda de Carga Unitária (m/m)", " ")
                Case Is = p
                    rotina1("Vazão (m³/s)", "Velocidade (m/s)", "Aspereza Relativa (mm)", "Viscosidade Cinemática (m²/s)", "Diâmetro (m)", "Perda de Carga Unitária (m/m)", "Coeficiente f")
            End Select
        End If
    End Sub

    Private Sub optcs_vzpcu_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optcs_vzpcu.CheckedChanged
        Const p As Boolean = True
        Dim ua As Boolean
        Dim a, b, c, d, e, g, i As String

        If eventSender.Checked Then
            ' W = 3: diameter and velocity given, flow and unit head loss sought.
            W = 3
            Select Case optcs_FUniversal.CausesValidation
                Case Is = Not p
                    rotina1("Diâmetro (m)", "Velocidade (m/s)", "Coeficiente C", " ", "Vazão (m³/s)", "Perda de Carga Unitária (m/m)", " ")
                Case Is = p
                    rotina1("Diâmetro (m)", "Velocidade (m/s)", "Aspereza Relativa (mm)", "Viscosidade Cinemática (m²/s)", "Vazão (m³/s)", "Perda de Carga Unitária (m/m)", "Coeficiente f")
            End Select
        End If
    End Sub

    Private Sub optcs_vzv_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optcs_vzv.CheckedChanged
        Const p As Boolean = True
        Dim ua As Boolean
        Dim a, b, c, d, e, g, i As String

        If eventSender.Checked Then
            ' W = 4: diameter and unit head loss given, flow and velocity sought.
            W = 4
            Select Case optcs_FUniversal.CausesValidation
                Case Is = Not p
                    rotina1("Diâmetro (m)", "Perda de Carga Unitária (m/m)", "Coeficiente C", " ", "Vazão (m³/s)", "Velocidade (m/s)", " ")
                Case Is = p
                    rotina1("Diâmetro (m)", "Perda de Carga Unitária (m/m)", "Aspereza Relativa (mm)", "Viscosidade Cinemática (m²/s)", "Vazão (m³/s)", "Velocidade (m/s)", "Coeficiente f")
            End Select
        End If
    End Sub

    Private Sub optcs_diâmetroV_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optcs_diâmetroV.CheckedChanged
        Const p As Boolean = True
        Dim ua As Boolean
        Dim a, b, c, d, e, g, i As String

        If eventSender.Checked Then
            ' W = 5: flow and unit head loss given, diameter and velocity sought.
            W = 5
            Select Case optcs_FUniversal.CausesValidation
                Case Is = Not p
                    rotina1("Vazão (m³/s)", "Perda de Carga Unitária (m/m)", "Coeficiente C", " ", "Diâmetro (m)", "Velocidade (m/s)", " ")
                Case Is = p
                    rotina1("Vazão (m³/s)", "Perda de Carga Unitária (m/m)", "Aspereza Relativa (mm)", "Viscosidade Cinemática (m²/s)", "Diâmetro (m)", "Velocidade (m/s)", "Coeficiente f")
            End Select
        End If
    End Sub

    Private Sub optcs_vazãoD_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optcs_vazãoD.CheckedChanged
        Const p As Boolean = True
        Dim ua As Boolean
        Dim a, b, c, d, e, g, i As String

        If eventSender.Checked Then
            ' W = 6: velocity and unit head loss given, flow and diameter sought.
            W = 6
            Select Case optcs_FUniversal.CausesValidation
                Case Is = Not p
                    rotina1("Velocidade (m/s)", "Perda de Carga Unitária (m/m)", "Coeficiente C", " ", "Vazão (m³/s)", "Diâmetro (m)", " ")
                Case Is = p
                    ' Under Universal the two unknown captions come in the order diameter, flow,
                    ' the reverse of the Hazen-Williams order above.
                    rotina1("Velocidade (m/s)", "Perda de Carga Unitária (m/m)", "Aspereza Relativa (mm)", "Viscosidade Cinemática (m²/s)", "Diâmetro (m)", "Vazão (m³/s)", "Coeficiente f")
            End Select
        End If
    End Sub


    ''' <summary>
    ''' Restricts the first input to digits, backspace and one decimal comma. A typed point becomes
    ''' a comma so that either key enters the decimal separator.
    ''' </summary>
    Private Sub txtcs_variável1_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtcs_variável1.KeyPress
        If eventArgs.KeyChar = "."c Then
            eventArgs.KeyChar = ","c
        End If
        ' A second comma is swallowed by setting the key to Chr(0); this path leaves the result
        ' fields untouched.
        If eventArgs.KeyChar = ","c And InStr(txtcs_variável1.Text, ",") <> 0 Then
            eventArgs.KeyChar = Chr(0)
        Else
            ' Any other key outside digits, backspace and comma is swallowed too.
            If (eventArgs.KeyChar < "0"c Or eventArgs.KeyChar > "9"c) And eventArgs.KeyChar <> ControlChars.Back And eventArgs.KeyChar <> ","c Then eventArgs.KeyChar = Chr(0)
            ' Any key that reaches this branch, even one just rejected above, disables OK, clears
            ' the progress bar and discards the head-loss input and result. This keeps a stale
            ' head loss from showing next to changed inputs.
            cmdOk.Enabled = False
            ProgressBar1.Value = 0
            txtcs_Hf.Text = Nothing
            lblcs_Hf3.Text = Nothing
        End If
    End Sub
    ''' <summary>
    ''' Same filtering and result reset as the first input, for the second input.
    ''' </summary>
    Private Sub txtcs_variável2_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtcs_variável2.KeyPress
        If eventArgs.KeyChar = "."c Then
            eventArgs.KeyChar = ","c
        End If
        If eventArgs.KeyChar = ","c And InStr(txtcs_variável2.Text, ",") <> 0 Then
            eventArgs.KeyChar = Chr(0)
        Else
            If (eventArgs.KeyChar < "0"c Or eventArgs.KeyChar > "9"c) And eventArgs.KeyChar <> ControlChars.Back And eventArgs.KeyChar <> ","c Then eventArgs.KeyChar = Chr(0)
            cmdOk.Enabled = False
            ProgressBar1.Value = 0
            txtcs_Hf.Text = Nothing
            lblcs_Hf3.Text = Nothing
        End If
    End Sub
    ''' <summary>
    ''' Same filtering and result reset as the first input, for the third input.
    ''' </summary>
    Private Sub txtcs_variável3_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtcs_variável3.KeyPress
        If eventArgs.KeyChar = "."c Then
            eventArgs.KeyChar = ","c
        End If
        If eventArgs.KeyChar = ","c And InStr(txtcs_variável3.Text, ",") <> 0 Then
            eventArgs.KeyChar = Chr(0)
        Else
            If (eventArgs.KeyChar < "0"c Or eventArgs.KeyChar > "9"c) And eventArgs.KeyChar <> ControlChars.Back And eventArgs.KeyChar <> ","c Then eventArgs.KeyChar = Chr(0)
            cmdOk.Enabled = False
            ProgressBar1.Value = 0
            txtcs_Hf.Text = Nothing
            lblcs_Hf3.Text = Nothing
        End If
    End Sub
    ''' <summary>
    ''' Same filtering and result reset as the first input, for the fourth input.
    ''' </summary>
    Private Sub txtcs_variável4_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtcs_variável4.KeyPress
        If eventArgs.KeyChar = "."c Then
            eventArgs.KeyChar = ","c
        End If
        If eventArgs.KeyChar = ","c And InStr(txtcs_variável4.Text, ",") <> 0 Then
            eventArgs.KeyChar = Chr(0)
        Else
            If (eventArgs.KeyChar < "0"c Or eventArgs.KeyChar > "9"c) And eventArgs.KeyChar <> ControlChars.Back And eventArgs.KeyChar <> ","c Then eventArgs.KeyChar = Chr(0)
            cmdOk.Enabled = False
            ProgressBar1.Value = 0
            txtcs_Hf.Text = Nothing
            lblcs_Hf3.Text = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Prepares the page for one problem type. It is called from each problem-type handler after W
    ''' is set, and the arguments are only read despite ByRef.
    ''' </summary>
    Public Sub rotina1(ByRef Variável1 As String, ByRef variável2 As String, ByRef Variável3 As String, ByRef Variável4 As String, ByRef Incógnita1 As String, ByRef Incógnita2 As String, ByRef Incógnita3 As String)
        ' Removes the borders and background left by rotina2 so the caption labels look active
        ' again.
        lblcs_variável1.BorderStyle = System.Windows.Forms.BorderStyle.None
        lblcs_variável2.BorderStyle = System.Windows.Forms.BorderStyle.None
        lblcs_variável3.BorderStyle = System.Windows.Forms.BorderStyle.None
        lblcs_variável4.BorderStyle = System.Windows.Forms.BorderStyle.None
        lblcs_variável1.BackColor = System.Drawing.Color.Transparent
        lblcs_variável2.BackColor = System.Drawing.Color.Transparent
        lblcs_variável3.BackColor = System.Drawing.Color.Transparent
        lblcs_variável4.BackColor = System.Drawing.Color.Transparent
        ' All four inputs are enabled even when the fourth caption is a blank space under
        ' Hazen-Williams.
        txtcs_variável1.Enabled = True
        txtcs_variável2.Enabled = True
        txtcs_variável3.Enabled = True
        txtcs_variável4.Enabled = True
        cmdcs_Tab1.Enabled = True
        cmdcs_Tab2.Enabled = True
        ' Focus goes to the first input and all inputs are cleared, so values typed for another
        ' problem type never carry over.
        txtcs_variável1.Focus()
        txtcs_variável1.Text = Nothing
        txtcs_variável2.Text = Nothing
        txtcs_variável3.Text = Nothing
        txtcs_variável4.Text = Nothing
        lblcs_variável1.Text = Variável1
        lblcs_variável2.Text = variável2
        lblcs_variável3.Text = Variável3
        lblcs_variável4.Text = Variável4
        ' The same input captions are repeated on the results panel, followed by the unknown
        ' captions.
        lblcs_resultados2.Text = Variável1
        lblcs_resultados3.Text = variável2
        lblcs_resultados4.Text = Variável3
        lblcs_resultados5.Text = Variável4
        lblcs_resultados6.Text = Incógnita1
        lblcs_resultados7.Text = Incógnita2
        lblcs_resultados8.Text = Incógnita3

        ' The value labels next to the result captions are blanked. Until new values are written,
        ' the head-loss calculation finds no number to read and shows its warning.
        lblcs_resultados22.Text = " "
        lblcs_resultados33.Text = " "
        lblcs_resultados44.Text = " "
        lblcs_resultados55.Text = " "
        lblcs_resultados66.Text = " "
        lblcs_resultados77.Text = " "
        lblcs_resultados88.Text = " "
        rotina3()
    End Sub

    ''' <summary>
    ''' Returns the page to the state right after a formula is chosen. No problem type is selected,
    ''' the inputs are disabled, and captions and results are blank.
    ''' </summary>
    Public Sub rotina2()
        cmdcs_ajuda.Enabled = True
        optcs_vpcu.Enabled = True
        optcs_dpcu.Enabled = True
        optcs_vzpcu.Enabled = True
        optcs_vzv.Enabled = True
        optcs_diâmetroV.Enabled = True
        optcs_vazãoD.Enabled = True
        ' Clearing these options raises their CheckedChanged events, but those handlers act only
        ' when checked, so rotina1 does not run here. W keeps its last value until another problem
        ' type is picked.
        optcs_vpcu.Checked = False
        optcs_dpcu.Checked = False
        optcs_vzpcu.Checked = False
        optcs_vzv.Checked = False
        optcs_diâmetroV.Checked = False
        optcs_vazãoD.Checked = False

        ' The inputs are set to a single space rather than emptied, and the caption labels get a
        ' 3D border to look inactive.
        txtcs_variável1.Text = " "
        txtcs_variável2.Text = " "
        txtcs_variável3.Text = " "
        txtcs_variável4.Text = " "
        txtcs_variável1.Enabled = False
        txtcs_variável2.Enabled = False
        txtcs_variável3.Enabled = False
        txtcs_variável4.Enabled = False
        cmdcs_Tab1.Enabled = False
        cmdcs_Tab2.Enabled = False
        lblcs_variável1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lblcs_variável2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lblcs_variável3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lblcs_variável4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lblcs_variável1.Text = " "
        lblcs_variável2.Text = " "
        lblcs_variável3.Text = " "
        lblcs_variável4.Text = " "
        lblcs_resultados2.Text = " "
        lblcs_resultados3.Text = " "
        lblcs_resultados4.Text = " "
        lblcs_resultados5.Text = " "
        lblcs_resultados6.Text = " "
        lblcs_resultados7.Text = " "
        lblcs_resultados8.Text = " "

        lblcs_resultados22.Text = " "
        lblcs_resultados33.Text = " "
        lblcs_resultados44.Text = " "
        lblcs_resultados55.Text = " "
        lblcs_resultados66.Text = " "
        lblcs_resultados77.Text = " "
        lblcs_resultados88.Text = " "
        rotina3()

    End Sub

#End Region

End Class
