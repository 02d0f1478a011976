' Fills the seven result labels of the culvert form with caller-supplied texts, then rearranges
' the result panel according to the value of Funcionamento_bueiro. The text step always runs; the
' layout step picks one of three cases and sets row positions and label visibility, plus sizes and
' the enabled state of GroupBox6 in one case. Because only properties are assigned, layout carries
' over between calls: whatever a case does not set keeps the value left by the designer or by an
' earlier call. The VB6 alias supplies TwipsToPixelsY, so row positions are written in twips.
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6

Partial Class frmBueiros
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The seven parameters are only read, in order, into lblResultado1 to 7, so nothing is handed
    ''' back through ByRef. Funcionamento_bueiro must already hold the regime text before the call,
    ''' since it alone picks the layout.
    ''' </summary>
    Public Sub Apresentacao4(ByRef Resultado_Bueiros1 As String, ByRef Resultado_Bueiros2 As String, ByRef Resultado_Bueiros3 As String, ByRef Resultado_Bueiros4 As String, _
                            ByRef Resultado_Bueiros5 As String, ByRef Resultado_Bueiros6 As String, ByRef Resultado_Bueiros7 As String)
        ' Both label columns are blanked first. The Resultado labels are overwritten just below,
        ' but this method puts no text in the Resposta labels, so they are left empty.
        Me.lblResultado1_bueiro.Text = ""
        Me.lblResultado2_bueiro.Text = ""
        Me.lblResultado3_bueiro.Text = ""
        Me.lblResultado4_bueiro.Text = ""
        Me.lblResultado5_bueiro.Text = ""
        Me.lblResultado6_bueiro.Text = ""
        Me.lblResultado7_bueiro.Text = ""
        Me.lblResposta1_bueiro.Text = ""
        Me.lblResposta2_bueiro.Text = ""
        Me.lblResposta3_bueiro.Text = ""
        Me.lblResposta4_bueiro.Text = ""
        Me.lblResposta5_bueiro.Text = ""
        Me.lblResposta6_bueiro.Text = ""
        Me.lblResposta7_bueiro.Text = ""
        'As variáveis Resultados s˙o forwards das respostas do Level 1
        Me.lblResultado1_bueiro.Text = Resultado_Bueiros1
        Me.lblResultado2_bueiro.Text = Resultado_Bueiros2
        Me.lblResultado3_bueiro.Text = Resultado_Bueiros3
        Me.lblResultado4_bueiro.Text = Resultado_Bueiros4
        Me.lblResultado5_bueiro.Text = Resultado_Bueiros5
        Me.lblResultado6_bueiro.Text = Resultado_Bueiros6
        Me.lblResultado7_bueiro.Text = Resultado_Bueiros7
        'As respostas do Level 1 s„o entao exibidas neste nivel lblRespostas1
        '**************** COLOCA O FOCO SOBRE O BOTAO VISUALIZAR_bueiro ******************
        Me.cmdVisualizar_bueiro.Focus()

        ' A value matching none of the three cases runs no branch, leaving positions, visibility
        ' and GroupBox6 as they were.
        Select Case Funcionamento_bueiro
            Case "Canal"
                Me.GroupBox6.Enabled = True
                ' Rows start at 2000 twips and are 312 twips apart. TwipsToPixelsY uses the
                ' screen's vertical resolution, so at 96 DPI (15 twips per pixel) row 1 lands near
                ' pixel 133 and each next row about 21 pixels lower. Both labels of a row share a
                ' Top so they line up.
                Me.lblResultado1_bueiro.Top = VB6.TwipsToPixelsY(2000)
                Me.lblResultado2_bueiro.Top = VB6.TwipsToPixelsY(2312)
                Me.lblResultado3_bueiro.Top = VB6.TwipsToPixelsY(2624)
                Me.lblResultado4_bueiro.Top = VB6.TwipsToPixelsY(2936)
                Me.lblResultado5_bueiro.Top = VB6.TwipsToPixelsY(3248)
                Me.lblResultado6_bueiro.Top = VB6.TwipsToPixelsY(3560)
                Me.lblResultado7_bueiro.Top = VB6.TwipsToPixelsY(3872)
                Me.lblResposta1_bueiro.Top = VB6.TwipsToPixelsY(2000)
                Me.lblResposta2_bueiro.Top = VB6.TwipsToPixelsY(2312)
                Me.lblResposta3_bueiro.Top = VB6.TwipsToPixelsY(2624)
                Me.lblResposta4_bueiro.Top = VB6.TwipsToPixelsY(2936)
                Me.lblResposta5_bueiro.Top = VB6.TwipsToPixelsY(3248)
                Me.lblResposta6_bueiro.Top = VB6.TwipsToPixelsY(3560)
                Me.lblResposta7_bueiro.Top = VB6.TwipsToPixelsY(3872)
                ' Rows 6 and 7 are shown again because the Conduto Forçado case hides them.
                Me.lblResultado6_bueiro.Visible = True
                Me.lblResposta6_bueiro.Visible = True
                Me.lblResultado7_bueiro.Visible = True
                Me.lblResposta7_bueiro.Visible = True
                ' Here lblYc_bueiros and lblProf_critica2_bueiro are shown, the h2, Hm2/HHH and j
                ' groups hidden, and the aterro group shown.
                Me.lblYc_bueiros.Visible = True
                Me.lblProf_critica2_bueiro.Visible = True
                Me.lbh2_bueiros.Visible = False
                Me.lblh2_bueiro.Visible = False
                Me.lblHm2_bueiros.Visible = False
                Me.lblHHH_bueiros.Visible = False
                Me.lblHaterro_bueiros.Visible = True
                Me.lblaterro_bueiros.Visible = True
                Me.lblMaterro_bueiros.Visible = True
                Me.lblH_aterro_bueiro.Visible = True
                Me.lblHJ_bueiros.Visible = False
                Me.lblj_bueiros.Visible = False
                Me.lblMi_bueiros.Visible = False
                Me.lblHj_bueiro.Visible = False
                ' These Locations are plain pixels, unlike the twips-based row Tops, so they do
                ' not scale with screen resolution.
                Me.lblYc_bueiros.Location = New Point(22, 65)
                Me.lblProf_critica2_bueiro.Location = New Point(83, 62)
                Me.lblHaterro_bueiros.Location = New Point(196, 64)
                Me.lblaterro_bueiros.Location = New Point(209, 73)
                Me.lblMaterro_bueiros.Location = New Point(241, 65)
                Me.lblH_aterro_bueiro.Location = New Point(272, 62)
                Me.GroupBox6.Enabled = True
            Case "Orifício"
                ' Same seven-row grid as the Canal case.
                Me.lblResultado1_bueiro.Top = VB6.TwipsToPixelsY(2000)
                Me.lblResultado2_bueiro.Top = VB6.TwipsToPixelsY(2312)
                Me.lblResultado3_bueiro.Top = VB6.TwipsToPixelsY(2624)
                Me.lblResultado4_bueiro.Top = VB6.TwipsToPixelsY(2936)
                Me.lblResultado5_bueiro.Top = VB6.TwipsToPixelsY(3248)
                Me.lblResultado6_bueiro.Top = VB6.TwipsToPixelsY(3560)
                Me.lblResultado7_bueiro.Top = VB6.TwipsToPixelsY(3872)
                Me.lblResposta1_bueiro.Top = VB6.TwipsToPixelsY(2000)
                Me.lblResposta2_bueiro.Top = VB6.TwipsToPixelsY(2312)
                Me.lblResposta3_bueiro.Top = VB6.TwipsToPixelsY(2624)
                Me.lblResposta4_bueiro.Top = VB6.TwipsToPixelsY(2936)
                Me.lblResposta5_bueiro.Top = VB6.TwipsToPixelsY(3248)
                Me.lblResposta6_bueiro.Top = VB6.TwipsToPixelsY(3560)
                Me.lblResposta7_bueiro.Top = VB6.TwipsToPixelsY(3872)
                Me.lblResultado6_bueiro.Visible = True
                Me.lblResposta6_bueiro.Visible = True
                Me.lblResultado7_bueiro.Visible = True
                Me.lblResposta7_bueiro.Visible = True
                ' The Yc pair is hidden and the h2 and Hm2/HHH labels shown alongside the aterro
                ' group.
                Me.lblYc_bueiros.Visible = False
                Me.lblProf_critica2_bueiro.Visible = False
                Me.lbh2_bueiros.Visible = True
                Me.lblh2_bueiro.Visible = True
                Me.lblHm2_bueiros.Visible = True
                Me.lblHHH_bueiros.Visible = True
                Me.lblHaterro_bueiros.Visible = True
                Me.lblaterro_bueiros.Visible = True
                Me.lblMaterro_bueiros.Visible = True
                Me.lblH_aterro_bueiro.Visible = True
                Me.lblHJ_bueiros.Visible = False
                Me.lblj_bueiros.Visible = False
                Me.lblMi_bueiros.Visible = False
                Me.lblHj_bueiro.Visible = False
                ' lblh2_bueiro goes to (272, 62), the point Canal gives lblH_aterro_bueiro. The
                ' aterro labels are not moved here, so they stay wherever the last layout put
                ' them.
                Me.lbh2_bueiros.Location = New Point(205, 64)
                Me.lblh2_bueiro.Location = New Point(272, 62)
                Me.GroupBox6.Enabled = True
            Case "Conduto Forçado"
                ' Only five rows are used, each one 312-twip step lower than in the other cases,
                ' so row 1 sits where row 2 would otherwise be.
                Me.lblResultado1_bueiro.Top = VB6.TwipsToPixelsY(2312)
                Me.lblResultado2_bueiro.Top = VB6.TwipsToPixelsY(2624)
                Me.lblResultado3_bueiro.Top = VB6.TwipsToPixelsY(2936)
                Me.lblResultado4_bueiro.Top = VB6.TwipsToPixelsY(3248)
                Me.lblResultado5_bueiro.Top = VB6.TwipsToPixelsY(3560)
                Me.lblResposta1_bueiro.Top = VB6.TwipsToPixelsY(2312)
                Me.lblResposta2_bueiro.Top = VB6.TwipsToPixelsY(2624)
                Me.lblResposta3_bueiro.Top = VB6.TwipsToPixelsY(2936)
                Me.lblResposta4_bueiro.Top = VB6.TwipsToPixelsY(3248)
                Me.lblResposta5_bueiro.Top = VB6.TwipsToPixelsY(3560)
                ' Rows 6 and 7 are hidden, matching the five-row layout.
                Me.lblResultado6_bueiro.Visible = False
                Me.lblResposta6_bueiro.Visible = False
                Me.lblResultado7_bueiro.Visible = False
                Me.lblResposta7_bueiro.Visible = False
                Me.lblYc_bueiros.Visible = False
                Me.lblProf_critica2_bueiro.Visible = False
                Me.lbh2_bueiros.Visible = False
                Me.lblh2_bueiro.Visible = False
                ' The aterro labels' visibility is not set in this case, so it stays as the
                ' previous call or the designer left it.
                Me.lblHm2_bueiros.Visible = True
                Me.lblHHH_bueiros.Visible = True
                Me.lblHJ_bueiros.Visible = True
                Me.lblj_bueiros.Visible = True
                Me.lblMi_bueiros.Visible = True
                Me.lblHj_bueiro.Visible = True
                ' The other cases never set Size, so these widths persist if the regime later
                ' changes.
                Me.lblResultado1_bueiro.Size = New Size(369, 20)
                Me.lblResultado2_bueiro.Size = New Size(369, 20)
                Me.lblResultado3_bueiro.Size = New Size(369, 20)
                Me.lblResultado4_bueiro.Size = New Size(369, 20)
                Me.lblResultado5_bueiro.Size = New Size(369, 20)
                Me.lblResposta1_bueiro.Size = New Size(146, 20)
                Me.lblResposta2_bueiro.Size = New Size(146, 20)
                Me.lblResposta3_bueiro.Size = New Size(146, 20)
                Me.lblResposta4_bueiro.Size = New Size(146, 20)
                Me.lblResposta5_bueiro.Size = New Size(146, 20)
                ' These Locations replace the Tops just set for the Resposta labels, fixing their
                ' rows at 153 to 237 pixels, 21 apart. The Resultado labels keep their twips-based
                ' Tops, about 154 for row 1 at 96 DPI.
                Me.lblResposta1_bueiro.Location = New Point(381, 153)
                Me.lblResposta2_bueiro.Location = New Point(381, 174)
                Me.lblResposta3_bueiro.Location = New Point(381, 195)
                Me.lblResposta4_bueiro.Location = New Point(381, 216)
                Me.lblResposta5_bueiro.Location = New Point(381, 237)
                ' GroupBox6 is disabled only in this case; the other two enable it.
                Me.GroupBox6.Enabled = False
        End Select
    End Sub
End Class
