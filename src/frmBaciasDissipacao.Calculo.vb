' Sizes one of four USBR energy-dissipation basin types from a discharge, a width and an inflow
' depth typed into the form, and shows the results. Rotina_erros_bacias checks the three text
' boxes and sets the shared flag controle to 1 when it rejects them. Calculo_Bacias reads the same
' boxes and derives a wetted area, an inflow velocity v1 and a Froude number. It then picks a
' basin type from the Froude number and v1, and computes that type's dimensions. Each branch calls
' Apresentacao_Bacias to re-caption the dimension labels, passes rounded values to
' Impressao_de_resultados_bacias, writes v1, B and H to the form, and ends with Relatório_Bacias.
Option Strict Off
Option Explicit On

Imports Microsoft.VisualBasic.Compatibility

Partial Friend Class frmBaciasDissipacao
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Tipo_bacia is untyped and matched by exact string, so only the four literals below do
    ''' anything; any other value leaves every label as it was. The labels come in groups of four,
    ''' such as lblw3_bacias, lbl3_bacias, lblm2_bacias and lblRespw3_bacias. Each case rewrites the
    ''' first two of a group with letter and index texts such as "L" and "I", so one group shows a
    ''' different dimension for each type.
    ''' </summary>
    Public Sub Apresentacao_Bacias(ByRef Tipo_bacia)
        'Dependendo do tipo de bacia configura os textbox

        Select Case Tipo_bacia
            Case "USBR Tipo I"
                Me.lblA_bacias.Visible = False
                Me.lblRespA_bacias.Visible = False
                Me.lblB_bacias.Visible = False
                Me.lblRespB_bacias.Visible = False
                Me.lblC_bacias.Visible = False
                Me.lblRespC_bacias.Visible = False
                Me.lblw1_bacias.Visible = False
                Me.lbl1_bacias.Visible = False
                Me.lblm1_bacias.Visible = False
                Me.lblRespw1_bacias.Visible = False
                Me.lblRespw3_bacias.Visible = True
                Me.lbl3_bacias.Visible = True
                Me.lblw3_bacias.Visible = True
                Me.lblm2_bacias.Visible = True
                Me.lblw3_bacias.Text = "L"
                Me.lbl3_bacias.Text = "I"
                Me.lblS1_bacias.Visible = False
                Me.lbl11_bacias.Visible = False
                Me.lblm4_bacias.Visible = False
                Me.lblRespS1_bacias.Visible = False
                ' These Left values are set even though the group is hidden here. A Left, Top or
                ' Location assigned in any case stays on the control until another case assigns it
                ' again.
                Me.lblS1_bacias.Left = VB6.TwipsToPixelsX(1580)
                Me.lbl11_bacias.Left = VB6.TwipsToPixelsX(1780)
                Me.lblm4_bacias.Left = VB6.TwipsToPixelsX(1860)
                Me.lblS3_bacias.Visible = False
                Me.lbl33_bacias.Visible = False
                Me.lblm5_bacias.Visible = False
                Me.lblRespS3_bacias.Visible = False
                Me.lblh1_bacias.Visible = False
                Me.lbl111_bacias.Visible = False
                Me.lblm6_bacias.Visible = False
                Me.lblResph1_bacias.Visible = False
                Me.lblh3_bacias.Visible = False
                Me.lbl333_bacias.Visible = False
                Me.lblm7_bacias.Visible = False
                Me.lblResph3_bacias.Visible = False
                Me.lblh4_bacias.Visible = False
                Me.lbl4_bacias.Visible = False
                Me.lblm8_bacias.Visible = False
                Me.lblResph4_bacias.Visible = False
                Me.lblD_bacias.Visible = False
                Me.lblRespD_bacias.Visible = False
                Me.lblL3_bacias.Visible = False
                Me.lblIII_bacias.Visible = False
                Me.lblm9_bacias.Visible = False
                Me.lblRespLIII_bacias.Visible = False
            ' The groups are re-captioned to read w 2, S 1, S 2, h 1, h 2, L II and w 1. These
            ' match the w2, S1, S2, h1 and h2 dimensions Calculo_Bacias computes for Type II.
            Case "USBR Tipo II"
                Me.lblA_bacias.Visible = True
                Me.lblRespA_bacias.Visible = True
                Me.lblB_bacias.Visible = True
                Me.lblRespB_bacias.Visible = True
                Me.lblC_bacias.Visible = False
                Me.lblRespC_bacias.Visible = True
                Me.lblw1_bacias.Visible = True
                Me.lbl1_bacias.Visible = True
                Me.lblm1_bacias.Visible = True
                Me.lblRespw1_bacias.Visible = True
                Me.lbl1_bacias.Text = "2"
                Me.lblRespw3_bacias.Visible = True
                Me.lbl3_bacias.Visible = True
                Me.lblw3_bacias.Visible = True
                Me.lblm2_bacias.Visible = True
                Me.lblw3_bacias.Text = "S"
                Me.lbl3_bacias.Text = "1"
                Me.lblS1_bacias.Visible = True
                Me.lbl11_bacias.Visible = True
                Me.lblm4_bacias.Visible = True
                Me.lblRespS1_bacias.Visible = True
                Me.lblS1_bacias.Left = VB6.TwipsToPixelsX(2060)
                Me.lbl11_bacias.Left = VB6.TwipsToPixelsX(2240)
                Me.lblm4_bacias.Left = VB6.TwipsToPixelsX(2350)
                Me.lblS1_bacias.Text = "S"
                Me.lbl11_bacias.Text = "2"
                Me.lblS3_bacias.Visible = True
                Me.lbl33_bacias.Visible = True
                Me.lblm5_bacias.Visible = True
                Me.lblRespS3_bacias.Visible = True
                Me.lblS3_bacias.Text = "h"
                Me.lbl33_bacias.Text = "1"
                Me.lblh1_bacias.Visible = True
                Me.lbl111_bacias.Visible = True
                Me.lblm6_bacias.Visible = True
                Me.lblResph1_bacias.Visible = True
                Me.lblh1_bacias.Text = "h"
                Me.lbl111_bacias.Text = "2"
                ' Unlike the twips conversions used elsewhere, these placements are fixed pixel
                ' points, so they do not scale with screen DPI.
                Me.lbl111_bacias.Location = New Drawing.Point(387, 63)
                Me.lblh3_bacias.Visible = True
                Me.lbl333_bacias.Visible = True
                Me.lblm7_bacias.Visible = True
                Me.lblResph3_bacias.Visible = True
                Me.lblh3_bacias.Text = "L"
                Me.lbl333_bacias.Text = "II"
                Me.lbl333_bacias.Location = New Drawing.Point(27, 89)
                Me.lblh4_bacias.Visible = True
                Me.lbl4_bacias.Visible = True
                Me.lblm8_bacias.Visible = True
                ' The w 1 caption is shown, but its result label is hidden, so no value appears
                ' beside it.
                Me.lblResph4_bacias.Visible = False
                Me.lblm8_bacias.Location = New Drawing.Point(276, 29)
                Me.lblh4_bacias.Text = "w"
                Me.lbl4_bacias.Text = "1"
                Me.lbl4_bacias.Location = New Drawing.Point(264, 40)
                Me.lblh4_bacias.Location = New Drawing.Point(248, 29)
                Me.lblD_bacias.Visible = False
                Me.lblRespD_bacias.Visible = False
                Me.lblL3_bacias.Visible = False
                Me.lblIII_bacias.Visible = False
                Me.lblm9_bacias.Visible = False
                Me.lblRespLIII_bacias.Visible = False

            ' Type III shows every group, including the D and L III groups, with captions w 1, w
            ' 3, S 1, S 3, h 1, h 3 and h 4.
            Case "USBR Tipo III"
                Me.lblA_bacias.Visible = True
                Me.lblRespA_bacias.Visible = True
                Me.lblB_bacias.Visible = True
                Me.lblRespB_bacias.Visible = True
                Me.lblC_bacias.Visible = True
                Me.lblRespC_bacias.Visible = True
                ' No other case assigns this caption, so it stays on the label when another type
                ' is shown later.
                Me.lblB_bacias.Text = "B  (m)"
                Me.lblw1_bacias.Visible = True
                Me.lbl1_bacias.Visible = True
                Me.lblm1_bacias.Visible = True
                Me.lblRespw1_bacias.Visible = True
                Me.lbl1_bacias.Text = "1"
                Me.lblRespw3_bacias.Visible = True
                Me.lbl3_bacias.Visible = True
                Me.lblw3_bacias.Visible = True
                Me.lblm2_bacias.Visible = True
                Me.lblw3_bacias.Text = "w"
                Me.lbl3_bacias.Text = "3"
                Me.lblS1_bacias.Visible = True
                Me.lbl11_bacias.Visible = True
                Me.lblm4_bacias.Visible = True
                Me.lblRespS1_bacias.Visible = True
                Me.lblS1_bacias.Left = VB6.TwipsToPixelsX(2060)
                Me.lbl11_bacias.Left = VB6.TwipsToPixelsX(2240)
                Me.lblm4_bacias.Left = VB6.TwipsToPixelsX(2350)
                Me.lblS1_bacias.Text = "S"
                Me.lbl11_bacias.Text = "1"
                Me.lblS3_bacias.Visible = True
                Me.lbl33_bacias.Visible = True
                Me.lblm5_bacias.Visible = True
                Me.lblRespS3_bacias.Visible = True
                Me.lblS3_bacias.Text = "S"
                Me.lbl33_bacias.Text = "3"
                Me.lblh1_bacias.Visible = True
                Me.lbl111_bacias.Visible = True
                Me.lblm6_bacias.Visible = True
                Me.lblResph1_bacias.Visible = True
                Me.lblh1_bacias.Text = "h"
                Me.lbl111_bacias.Text = "1"
                Me.lblh3_bacias.Visible = True
                Me.lbl333_bacias.Visible = True
                Me.lblm7_bacias.Visible = True
                Me.lblResph3_bacias.Visible = True
                Me.lblh3_bacias.Text = "h"
                Me.lbl333_bacias.Text = "3"
                Me.lblh4_bacias.Visible = True
                Me.lbl4_bacias.Visible = True
                Me.lblm8_bacias.Visible = True
                Me.lblResph4_bacias.Visible = True
                Me.lblh4_bacias.Left = VB6.TwipsToPixelsX(2060)
                Me.lbl4_bacias.Left = VB6.TwipsToPixelsX(2240)
                Me.lblm8_bacias.Left = VB6.TwipsToPixelsX(2350)
                ' Type III also moves the h 4 group vertically, using twips converted to pixels
                ' like the Left values above.
                Me.lblh4_bacias.Top = VB6.TwipsToPixelsY(1275)
                Me.lbl4_bacias.Top = VB6.TwipsToPixelsY(1350)
                Me.lblm8_bacias.Top = VB6.TwipsToPixelsY(1275)
                Me.lblh4_bacias.Text = "h"
                Me.lbl4_bacias.Text = "4"
                Me.lblD_bacias.Visible = True
                Me.lblRespD_bacias.Visible = True
                Me.lblL3_bacias.Visible = True
                Me.lblIII_bacias.Visible = True
                Me.lblm9_bacias.Visible = True
                Me.lblRespLIII_bacias.Visible = True

            ' Type IV shows the A, B and C groups, a w caption with its index label hidden, h 4 on
            ' the lblw3 group and L IV on the lblS1 group; everything else is hidden.
            Case "USBR Tipo IV"
                Me.lblA_bacias.Visible = True
                Me.lblRespA_bacias.Visible = True
                Me.lblB_bacias.Visible = True
                Me.lblRespB_bacias.Visible = True
                Me.lblC_bacias.Visible = True
                Me.lblRespC_bacias.Visible = True
                Me.lblw1_bacias.Visible = True
                Me.lbl1_bacias.Visible = False
                Me.lblm1_bacias.Visible = True
                Me.lblRespw1_bacias.Visible = True
                Me.lblRespw3_bacias.Visible = True
                Me.lbl3_bacias.Visible = True
                Me.lblw3_bacias.Visible = True
                Me.lblm2_bacias.Visible = True
                Me.lblw3_bacias.Text = "h"
                Me.lbl3_bacias.Text = "4"
                Me.lblS1_bacias.Visible = True
                Me.lbl11_bacias.Visible = True
                Me.lblm4_bacias.Visible = True
                Me.lblRespS1_bacias.Visible = True
                Me.lblS1_bacias.Left = VB6.TwipsToPixelsX(2030)
                Me.lbl11_bacias.Left = VB6.TwipsToPixelsX(2210)
                Me.lblm4_bacias.Left = VB6.TwipsToPixelsX(2370)
                Me.lblS1_bacias.Text = "L"
                Me.lbl11_bacias.Text = "IV"
                Me.lblS3_bacias.Visible = False
                Me.lbl33_bacias.Visible = False
                Me.lblm5_bacias.Visible = False
                Me.lblRespS3_bacias.Visible = False
                Me.lblh1_bacias.Visible = False
                Me.lbl111_bacias.Visible = False
                Me.lblm6_bacias.Visible = False
                Me.lblResph1_bacias.Visible = False
                Me.lblh3_bacias.Visible = False
                Me.lbl333_bacias.Visible = False
                Me.lblm7_bacias.Visible = False
                Me.lblResph3_bacias.Visible = False
                Me.lblh4_bacias.Visible = False
                Me.lbl4_bacias.Visible = False
                Me.lblm8_bacias.Visible = False
                Me.lblResph4_bacias.Visible = False
                Me.lblD_bacias.Visible = False
                Me.lblRespD_bacias.Visible = False
                Me.lblL3_bacias.Visible = False
                Me.lblIII_bacias.Visible = False
                Me.lblm9_bacias.Visible = False
                Me.lblRespLIII_bacias.Visible = False
        End Select
    End Sub

    ''' <summary>
    ''' Stops at the first failing stage: it selects the first tab, shows a message and sets
    ''' controle to 1. A successful pass returns without touching controle.
    ''' </summary>
    Public Sub Rotina_erros_bacias()

        Dim Y1 As Double
        Dim Largura As Double
        Dim Area As Double
        Dim vazao As Double
        Dim Velocidade_entrada As Double
        Dim Froude As Double
        Dim vazao_digitada As Double
        Dim Largura_digitada As Double
        Dim Y1_digitado As Double


        ' An enabled cmdOk counts as incomplete input, like any empty box. Or evaluates every
        ' operand, so all four conditions are read each time.
        If Me.txtVazao_Bacias.Text = vbNullString Or Me.txtY1_bacias.Text = vbNullString Or Me.txtLargura_bacias.Text = vbNullString Or Me.cmdOk.Enabled = True Then
            'Entrada incompleta de dados
            SSTabBacias.SelectedIndex = 0
            System.Windows.Forms.MessageBox.Show("Entrada incompleta de dados!", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Information)
            txtVazao_Bacias.Focus()
            controle = 1
            Exit Sub
        End If

        ' Each box is rewritten through Configuração_PV before the numeric test. IsNumeric and
        ' CSng therefore see the rewritten text, and the user sees it in the box too.
        txtVazao_Bacias.Text = Configuração_PV(Me.txtVazao_Bacias.Text)
        txtLargura_bacias.Text = Configuração_PV(Me.txtLargura_bacias.Text)
        txtY1_bacias.Text = Configuração_PV(Me.txtY1_bacias.Text)
        ' A lone separator, which the key filter lets through, is no number for CSng.
        If Not IsNumeric(txtVazao_Bacias.Text) Or Not IsNumeric(txtLargura_bacias.Text) Or Not IsNumeric(txtY1_bacias.Text) Then
            SSTabBacias.SelectedIndex = 0
            System.Windows.Forms.MessageBox.Show("Dados incompatíveis para a resolução do problema!", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Information)
            txtVazao_Bacias.Focus()
            controle = 1
            Exit Sub
        End If
        'Passa para variável
        vazao_digitada = CSng(txtVazao_Bacias.Text)
        ' CSng rounds each value to single precision before it is widened into these Double
        ' locals. The *_digitada copies hold the same numbers as vazao, Largura and Y1.
        Largura_digitada = CSng(txtLargura_bacias.Text)
        Y1_digitado = CSng(txtY1_bacias.Text)
        vazao = CSng(txtVazao_Bacias.Text)
        Largura = CSng(txtLargura_bacias.Text)
        Y1 = CSng(txtY1_bacias.Text)
        'Calculado a área
        Area = Largura * Y1
        'Calculada a velocidada de entrada
        Velocidade_entrada = vazao / Area
        'Calcula o froude inicial
        Froude = Froude_Bacias(Velocidade_entrada, Y1)
        ' Froude is computed above, before this positivity check. With a zero width or depth, the
        ' Double division gives infinity or NaN instead of throwing, and this check rejects such
        ' input before Froude is tested.
        If vazao_digitada <= 0 Or Largura_digitada <= 0 Or Y1_digitado <= 0 Then
            'Dados incompatíveis para a resolução do problema
            SSTabBacias.SelectedIndex = 0
            System.Windows.Forms.MessageBox.Show("Dados incompatíveis para a resolução do problema!", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Information)
            txtVazao_Bacias.Focus()
            controle = 1
            Exit Sub
        End If
        ' 1.2 is the lowest Froude number that Calculo_Bacias assigns to any basin type. This
        ' rejection, unlike the others, leaves focus where it was.
        If Froude < 1.2 Then
            SSTabBacias.SelectedIndex = 0
            System.Windows.Forms.MessageBox.Show("Os resultados obtidos estão fora do intervalo estabelecido para o cálculo. Tente outros dados.", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Information)
            controle = 1
            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' Classifies the basin as follows: 1.2 ≤ Fr ≤ 2.5 gives Type I, 2.5 &lt; Fr &lt; 4.5 gives
    ''' Type IV, and Fr ≥ 4.5 gives Type II when v1 ≥ 20 or Type III when v1 &lt; 20. A Froude
    ''' number below 1.2, or NaN, matches no branch, so no results are written.
    ''' </summary>
    Public Sub Calculo_Bacias()
        '-------------------------------------------------------Trecho de variáveis------------------------------------------------------
        Dim vazao As Single 'Variável
        Dim Largura As Single 'Variável
        Dim Y1 As Single 'Variável
        Dim v1 As Single 'Segundo parâmetro de cálculo (Velocidade inicial)
        Dim Area As Single 'Área molhada no B.D.
        Dim Froude As Single 'Froude no B.D.
        Dim Tipo_bacia As String 'Tipo de bacia calculada
        ' Only the Type IV branch sets Comp_bacia, from Compri_bacia; the other types take L as a
        ' fixed multiple of Y2.
        Dim Comp_bacia As Double 'Comprimento da bacia
        Dim Y2 As Single
        Dim v3 As Single
        Dim z As Single
        ' v1 and Y2 are Single, but multiplying by the Double literal 0.1 makes B, and so H,
        ' Double.
        Dim B As Double
        Dim L As Single
        Dim H As Double
        ' These dimension locals start at 0 and are assigned only in the branch that uses them, so
        ' report slots a branch does not compute carry 0.
        Dim A_bacias As Single
        Dim B_bacias As Single
        Dim C_bacias As Single
        Dim D_bacias As Single
        Dim S1 As Single
        Dim S2 As Single
        Dim S3 As Single
        Dim w As Single
        Dim w1 As Single
        Dim w2 As Single
        Dim w3 As Single
        Dim h1 As Single
        Dim h2 As Single
        Dim h3 As Single
        Dim h4 As Single

        '-------------------------------------------------------Trecho de configuração de ponto---------------------------------------------
        txtVazao_Bacias.Text = Configuração_PV_Bacias(txtVazao_Bacias.Text)
        ' The boxes are rewritten here through Configuração_PV_Bacias, not the Configuração_PV
        ' used in Rotina_erros_bacias. This method makes no checks of its own: non-numeric text
        ' makes CSng throw, and a zero width or depth makes v1 infinite or NaN in Single
        ' arithmetic.
        txtLargura_bacias.Text = Configuração_PV_Bacias(Me.txtLargura_bacias.Text)
        txtY1_bacias.Text = Configuração_PV_Bacias(txtY1_bacias.Text)
        '--------------------------------------------------------Trecho de cálculo-----------------------------------------------------------
        'Atribui à variável o valor digitado pelo usuário
        vazao = CSng(txtVazao_Bacias.Text)
        ' Example: Q = 10, width 2 and Y1 = 0.25 give Area = 0.5 and v1 = 20. That is exactly the
        ' threshold that sends Fr ≥ 4.5 to Type II rather than Type III.
        Largura = CSng(txtLargura_bacias.Text)
        Y1 = CSng(txtY1_bacias.Text)
        'Calcula e atribui à Área do B.D.
        Area = Largura * Y1
        'Calcula e atribui à velocidade
        v1 = vazao / Area
        'Calcula e atribui o Froude no B.D.
        Froude = Froude_Bacias(v1, Y1)
        '--------------------------------------------------------Trecho de determinação de tipo de bacia----------------------------------------------
        If Froude >= 1.2 And Froude <= 2.5 Then 'Bacia USBR Tipo I
            Tipo_bacia = "USBR Tipo I"
            Y2 = Prof_conjugada_bacias(Froude, Y1)
            L = 4 * Y2
            z = Delta_H(Y1, Y2)
            ' v3 divides the discharge by the width times Y2. Example: Q = 10, width 2 and Y2 =
            ' 2.5 give v3 = 2.
            v3 = vazao / (Largura * Y2)
            ' Every branch uses the same formulas: B = 0.1·(v1 + Y2) and H = B + Y2. Example: v1 =
            ' 5 and Y2 = 1.5 give B = 0.65 and H = 2.15.
            B = 0.1 * (v1 + Y2)
            H = B + Y2
            lblClassificacao_bacia.Text = Tipo_bacia
            ' Each branch makes exactly one of the four images visible, so switching type also
            ' hides the previous picture.
            imgTipoI.Visible = True
            imgTipoII.Visible = False
            imgTipoIII.Visible = False
            imgTipoIV.Visible = False
            'Apresenta coordenadas do tipo de bacia em questão
            Call Apresentacao_Bacias(Tipo_bacia)
            'Apresenta resultados no relatório
            Call Impressao_de_resultados_bacias(Tipo_bacia, System.Math.Round(Froude, 2), System.Math.Round(Y2, 2), System.Math.Round(L, 2), System.Math.Round(z, 2), System.Math.Round(A_bacias, 2), System.Math.Round(B_bacias, 2), System.Math.Round(C_bacias, 2), System.Math.Round(S1, 2), System.Math.Round(S3, 2), System.Math.Round(w1, 2), System.Math.Round(w3, 2), System.Math.Round(h1, 2), System.Math.Round(h3, 2), System.Math.Round(h4, 2), System.Math.Round(D_bacias, 2), System.Math.Round(L, 2), System.Math.Round(v3, 2))

            'Apresentação de resultados no Form
            Me.lblVelocidadeEntradaResp.Text = Math.Round(v1, 2)
            ' Math.Round returns a Double. Under Option Strict Off it is converted to text using
            ' the current culture's decimal separator.
            Me.lblBordaLivreResp.Text = Math.Round(B, 2)
            Me.lblAlturaParedeResp.Text = Math.Round(H, 2)
            'Relatório de Bacias
            Call Relatório_Bacias()

        ElseIf Froude >= 4.5 And v1 >= 20 Then 'Bacia USBR Tipo II
            ' Type II sets L = 4.3·Y2. Example: Y1 = 0.2 and Y2 = 2 give L = 8.6, A_bacias = 0.1,
            ' B_bacias = 0.04, w2 = S2 = 0.3 and h2 = 0.4.
            Tipo_bacia = "USBR Tipo II"
            Y2 = Prof_conjugada_bacias(Froude, Y1)
            L = 4.3 * Y2
            A_bacias = 0.5 * Y1
            B_bacias = 0.02 * Y2
            w1 = Y1
            w2 = 0.15 * Y2
            S1 = Y1
            S2 = 0.15 * Y2
            h1 = Y1
            h2 = 0.2 * Y2
            z = Delta_H(Y1, Y2)
            v3 = vazao / (Largura * Y2)
            B = 0.1 * (v1 + Y2)
            H = B + Y2
            lblClassificacao_bacia.Text = Tipo_bacia
            imgTipoI.Visible = False
            imgTipoII.Visible = True
            imgTipoIII.Visible = False
            imgTipoIV.Visible = False
            'Apresenta coordenadas do tipo de bacia em questão
            Call Apresentacao_Bacias(Tipo_bacia)
            'Relatório de Bacias
            Call Impressao_de_resultados_bacias(Tipo_bacia, System.Math.Round(Froude, 2), System.Math.Round(Y2, 2), System.Math.Round(L, 2), System.Math.Round(z, 2), System.Math.Round(A_bacias, 2), System.Math.Round(B_bacias, 2), System.Math.Round(C_bacias, 2), System.Math.Round(S1, 2), System.Math.Round(S2, 2), System.Math.Round(w1, 2), System.Math.Round(w2, 2), System.Math.Round(h1, 2), System.Math.Round(h2, 2), System.Math.Round(h4, 2), System.Math.Round(D_bacias, 2), System.Math.Round(L, 2), System.Math.Round(v3, 2))
            'Apresentação de resultados no Form
            Me.lblVelocidadeEntradaResp.Text = Math.Round(v1, 2)
            Me.lblBordaLivreResp.Text = Math.Round(B, 2)
            Me.lblAlturaParedeResp.Text = Math.Round(H, 2)
            ' In every branch, Relatório_Bacias is the last call, made after the result labels and
            ' the report call have been filled.
            Call Relatório_Bacias()
        ElseIf Froude >= 4.5 And v1 < 20 Then 'Bacia USBR Tipo III
            Tipo_bacia = "USBR Tipo III"
            Y2 = Prof_conjugada_bacias(Froude, Y1)
            ' Type III sets L = 2.7·Y2. h3 and h4 come from Relacao_h3 and Relacao_h4, both called
            ' with Y1 and the Froude number, and B_bacias, C_bacias, w3 and S3 are scaled from h3.
            L = 2.7 * Y2
            h1 = Y1
            h3 = Relacao_h3(Y1, Froude)
            h4 = Relacao_h4(Y1, Froude)
            A_bacias = 0.5 * Y1
            ' Example: h3 = 0.4 gives B_bacias = 0.15, C_bacias = 0.08 and w3 = S3 = 0.3. With Y2
            ' = 2, D_bacias = 1.6 and L = 5.4.
            B_bacias = 0.375 * h3
            C_bacias = 0.2 * h3
            D_bacias = 0.8 * Y2
            w1 = Y1
            w3 = 0.75 * h3
            S1 = Y1
            S3 = 0.75 * h3

            z = Delta_H(Y1, Y2)
            v3 = vazao / (Largura * Y2)
            B = 0.1 * (v1 + Y2)
            H = B + Y2
            lblClassificacao_bacia.Text = Tipo_bacia
            imgTipoI.Visible = False
            imgTipoII.Visible = False
            imgTipoIII.Visible = True
            imgTipoIV.Visible = False

            'Apresenta coordenadas do tipo de bacia em questão
            Call Apresentacao_Bacias(Tipo_bacia)
            'Relatório de Bacias
            Call Impressao_de_resultados_bacias(Tipo_bacia, System.Math.Round(Froude, 2), System.Math.Round(Y2, 2), System.Math.Round(L, 2), System.Math.Round(z, 2), System.Math.Round(A_bacias, 2), System.Math.Round(B_bacias, 2), System.Math.Round(C_bacias, 2), System.Math.Round(S1, 2), System.Math.Round(S3, 2), System.Math.Round(w1, 2), System.Math.Round(w3, 2), System.Math.Round(h1, 2), System.Math.Round(h3, 2), System.Math.Round(h4, 2), System.Math.Round(D_bacias, 2), System.Math.Round(L, 2), System.Math.Round(v3, 2))
            'Apresentação de resultados no Form
            Me.lblVelocidadeEntradaResp.Text = Math.Round(v1, 2)
            Me.lblBordaLivreResp.Text = Math.Round(B, 2)
            Me.lblAlturaParedeResp.Text = Math.Round(H, 2)
            Call Relatório_Bacias()
        ElseIf Froude > 2.5 And Froude < 4.5 Then 'Bacia USBR Tipo IV
            Tipo_bacia = "USBR Tipo IV"
            Y2 = Prof_conjugada_bacias(Froude, Y1)
            ' Type IV alone takes its length from Compri_bacia, called with Y2 and the Froude
            ' number, instead of a fixed multiple of Y2.
            Comp_bacia = Compri_bacia(Y2, Froude)
            w = Y1
            ' w equals Y1, so A_bacias = 2.5·Y1 and B_bacias = C_bacias = 2·Y1. Example: Y1 = 0.4
            ' gives A_bacias = 1.0 and B_bacias = C_bacias = 0.8.
            A_bacias = 2.5 * w
            B_bacias = 2 * Y1
            C_bacias = 2 * Y1
            h4 = Relacao_h4(Y1, Froude)
            z = Delta_H(Y1, Y2)
            v3 = vazao / (Largura * Y2)
            B = 0.1 * (v1 + Y2)
            H = B + Y2

            lblClassificacao_bacia.Text = Tipo_bacia
            imgTipoI.Visible = False
            imgTipoII.Visible = False
            imgTipoIII.Visible = False
            ' This type's report call uses its own slot layout: w, h4 and Comp_bacia go where
            ' other types pass S1, S3 and w1. h4 also fills the h4 slot, Comp_bacia also fills the
            ' first length slot, and the remaining dimension slots get 0.
            imgTipoIV.Visible = True
            'Apresenta coordenadas do tipo de bacia em questão
            Call Apresentacao_Bacias(Tipo_bacia)
            'Relatório de Bacias
            Call Impressao_de_resultados_bacias(Tipo_bacia, System.Math.Round(Froude, 2), System.Math.Round(Y2, 2), System.Math.Round(Comp_bacia, 2), System.Math.Round(z, 2), System.Math.Round(A_bacias, 2), System.Math.Round(B_bacias, 2), System.Math.Round(C_bacias, 2), System.Math.Round(w, 2), System.Math.Round(h4, 2), System.Math.Round(Comp_bacia, 2), 0, 0, 0, System.Math.Round(h4, 2), 0, 0, System.Math.Round(v3, 2))
            'Apresentação de resultados no Form
            Me.lblVelocidadeEntradaResp.Text = Math.Round(v1, 2)
            Me.lblBordaLivreResp.Text = Math.Round(B, 2)
            Me.lblAlturaParedeResp.Text = Math.Round(H, 2)
            Call Relatório_Bacias()
        End If


    End Sub

End Class
