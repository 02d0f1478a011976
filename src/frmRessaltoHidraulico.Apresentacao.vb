' Drives the on-screen state of this form in three steps. Apresentacao2 enables and blanks the
' input rows and their captions. Apresentacao3 writes the four prompt captions and moves focus to
' the first input box. Apresentacao4 fills the eight result labels and then lays out the form from
' the shared fields opcao and cheque, converting twip positions to pixels through the VB6
' compatibility helpers imported here. None of the methods computes a value: callers pass in
' ready-made strings, and the methods only set text, position, colour, visibility and enabled
' state.
Imports Microsoft.VisualBasic.Compatibility

Partial Friend Class frmRessaltoHidraulico
    Inherits System.Windows.Forms.Form

#Region "Declarações"
#End Region

#Region "Methods"
    ''' <summary>
    ''' Resets the input side of the form to an editable, blank state. Every input box and listed
    ''' caption is enabled, the four boxes are emptied, and the prompt labels lose their border and
    ''' background colour. It leaves the prompt label texts alone, so whatever Apresentacao3 last
    ''' wrote stays shown until that method is called again.
    ''' </summary>
    Public Sub Apresentacao2()
      
        txtRessalto1.Enabled = True
        txtRessalto2.Enabled = True
        txtRessalto3.Enabled = True
        txtRessalto4.Enabled = True
		
        ' These eight captions are only enabled here. Their Visible state is decided in
        ' Apresentacao4, where lblFroud2_ressalto is hidden by the Case 4 layout.
        lblProf_montante_ressalto.Enabled = True
        lblProf_jusante_ressalto.Enabled = True
        lblVeloc1_ressalto.Enabled = True
        lblVeloc2_ressalto.Enabled = True
        lblCompr_ressalto.Enabled = True
        lblPerda_carga_ressalto.Enabled = True
        lblFroud1_ressalto.Enabled = True
        lblFroud2_ressalto.Enabled = True
		
		
        ' Assigning vbNullString (Nothing) leaves each box showing an empty string, so no input
        ' from an earlier entry remains in the boxes.
        txtRessalto1.Text = vbNullString
        txtRessalto2.Text = vbNullString
        txtRessalto3.Text = vbNullString
        txtRessalto4.Text = vbNullString

        ' With the border off and a Transparent background, the prompt labels show whatever lies
        ' behind them. Apresentacao3 applies the same background again, so either call alone gives
        ' that look.
        lblRessalto1.BorderStyle = System.Windows.Forms.BorderStyle.None
        lblRessalto2.BorderStyle = System.Windows.Forms.BorderStyle.None
        lblRessalto3.BorderStyle = System.Windows.Forms.BorderStyle.None
        lblRessalto4.BorderStyle = System.Windows.Forms.BorderStyle.None
		
        lblRessalto1.BackColor = System.Drawing.Color.Transparent
        lblRessalto2.BackColor = System.Drawing.Color.Transparent
        lblRessalto3.BackColor = System.Drawing.Color.Transparent
        lblRessalto4.BackColor = System.Drawing.Color.Transparent
        
        lblRessalto1.Enabled = True
        lblRessalto2.Enabled = True
        lblRessalto3.Enabled = True
        lblRessalto4.Enabled = True
		
        
    End Sub
    ''' <summary>
    ''' Shows four prompt captions and puts the cursor in the first input box. The parameters are
    ''' ByRef but are only read, so the caller's strings are never changed. An empty or Nothing
    ''' string simply blanks its label. The fourth label gets its text even when Apresentacao4 hides
    ''' that row.
    ''' </summary>
    Public Sub Apresentacao3(ByRef Ressalto1 As String, ByRef Ressalto2 As String, ByRef Ressalto3 As String, ByRef Ressalto4 As String)

        lblRessalto1.Text = Ressalto1
        lblRessalto2.Text = Ressalto2
        lblRessalto3.Text = Ressalto3
        lblRessalto4.Text = Ressalto4

        lblRessalto1.BackColor = System.Drawing.Color.Transparent
        lblRessalto2.BackColor = System.Drawing.Color.Transparent
        lblRessalto3.BackColor = System.Drawing.Color.Transparent
        lblRessalto4.BackColor = System.Drawing.Color.Transparent
        
        ' Focus only succeeds when txtRessalto1 is visible and enabled. Apresentacao2 enables it,
        ' and no layout in Apresentacao4 hides the first row.
        txtRessalto1.Focus()
    End Sub
    ''' <summary>
    ''' Writes eight result strings to the result labels, then picks a layout from opcao and cheque,
    ''' which are read here but never set. The texts are written before the Select, so they appear
    ''' even when no Case matches. In that event no control moves or changes visibility, and the
    ''' previous layout stays on screen.
    ''' </summary>
    Public Sub Apresentacao4(ByRef Resultado1 As String, ByRef Resultado2 As String, ByRef Resultado3 As String, ByRef Resultado4 As String, ByRef Resultado5 As String, ByRef Resultado6 As String, ByRef Resultado7 As String, ByRef Resultado8 As String)

        lblResultado1_ressalto.Text = Resultado1
        lblResultado2_ressalto.Text = Resultado2
        lblResultado3_ressalto.Text = Resultado3
        lblResultado4_ressalto.Text = Resultado4
        lblResultado5_ressalto.Text = Resultado5
        lblResultado6_ressalto.Text = Resultado6
        lblResultado7_ressalto.Text = Resultado7
        lblResultado8_ressalto.Text = Resultado8

            ' Every branch places the eight result rows identically and makes them transparent.
            ' The branches differ only in where the input rows start, whether the fourth input row
            ' is shown, and whether lblFroud2_ressalto and lbFroud2_ressalto are visible.
            Select Case opcao
                Case 1 And cheque = 0
                    ' Three-row input layout: rows start at 750 twips and step 460 twips (750,
                    ' 1210, 1670). TwipsToPixelsY divides by 15 twips per pixel at 96 dots per
                    ' inch. CInt then rounds, so these land at 50, 81 and 111 pixels.
                    lblRessalto1.Top = CInt(VB6.TwipsToPixelsY(750))
                    lblRessalto2.Top = CInt(VB6.TwipsToPixelsY(1210))
                    lblRessalto3.Top = CInt(VB6.TwipsToPixelsY(1670))

                    ' The first two boxes sit 20 twips above their labels (730 against 750, 1190
                    ' against 1210).
                    txtRessalto1.Top = CInt(VB6.TwipsToPixelsY(730))
                    txtRessalto2.Top = CInt(VB6.TwipsToPixelsY(1190))
                    txtRessalto3.Top = CInt(VB6.TwipsToPixelsY(1670))

                    ' The fourth row is hidden rather than moved, so it keeps its last Top value.
                    ' The four-row branches set that value again when they show the row.
                    lblRessalto4.Visible = False
                    txtRessalto4.Visible = False

                    ' The result labels get a transparent background in every branch, so the
                    ' choice of layout never changes their look.
                    lblResultado1_ressalto.BackColor = System.Drawing.Color.Transparent
                    lblResultado2_ressalto.BackColor = System.Drawing.Color.Transparent
                    lblResultado3_ressalto.BackColor = System.Drawing.Color.Transparent
                    lblResultado4_ressalto.BackColor = System.Drawing.Color.Transparent
                    lblResultado5_ressalto.BackColor = System.Drawing.Color.Transparent
                    lblResultado6_ressalto.BackColor = System.Drawing.Color.Transparent
                    lblResultado7_ressalto.BackColor = System.Drawing.Color.Transparent
                    lblResultado8_ressalto.BackColor = System.Drawing.Color.Transparent
                    
                    ' Result rows start at 1000 twips and step 325 twips, reaching 3275 for the
                    ' eighth. At 96 dots per inch that is 67 to 218 pixels, about 22 pixels apart.
                    lblResultado1_ressalto.Top = CInt(VB6.TwipsToPixelsY(1000))
                    lblResultado2_ressalto.Top = CInt(VB6.TwipsToPixelsY(1325))
                    lblResultado3_ressalto.Top = CInt(VB6.TwipsToPixelsY(1650))
                    lblResultado4_ressalto.Top = CInt(VB6.TwipsToPixelsY(1975))
                    lblResultado5_ressalto.Top = CInt(VB6.TwipsToPixelsY(2300))
                    lblResultado6_ressalto.Top = CInt(VB6.TwipsToPixelsY(2625))
                    lblResultado7_ressalto.Top = CInt(VB6.TwipsToPixelsY(2950))
                    lblResultado8_ressalto.Top = CInt(VB6.TwipsToPixelsY(3275))
                    
                    ' Each lblResposta label gets the same Top as the lblResultado label with the
                    ' same number, so each pair forms one row. Changing one list without the other
                    ' splits the rows.
                    lblResposta1_ressalto.Top = CInt(VB6.TwipsToPixelsY(1000))
                    lblResposta2_ressalto.Top = CInt(VB6.TwipsToPixelsY(1325))
                    lblResposta3_ressalto.Top = CInt(VB6.TwipsToPixelsY(1650))
                    lblResposta4_ressalto.Top = CInt(VB6.TwipsToPixelsY(1975))
                    lblResposta5_ressalto.Top = CInt(VB6.TwipsToPixelsY(2300))
                    lblResposta6_ressalto.Top = CInt(VB6.TwipsToPixelsY(2625))
                    lblResposta7_ressalto.Top = CInt(VB6.TwipsToPixelsY(2950))
                    lblResposta8_ressalto.Top = CInt(VB6.TwipsToPixelsY(3275))
                    
                    ' lblFroud2_ressalto and lbFroud2_ressalto are always set together. Only the
                    ' Case 4 layout hides them.
                    lblFroud2_ressalto.Visible = True
                    lbFroud2_ressalto.Visible = True

                Case 1 And cheque = 1
                    ' Four-row input layout: it starts 100 twips higher than the three-row layout
                    ' (650 against 750). It keeps the same 460-twip step, which puts the added
                    ' fourth row at 2030.
                    lblRessalto1.Top = CInt(VB6.TwipsToPixelsY(650))
                    lblRessalto2.Top = CInt(VB6.TwipsToPixelsY(1110))
                    lblRessalto3.Top = CInt(VB6.TwipsToPixelsY(1570))
                    lblRessalto4.Top = CInt(VB6.TwipsToPixelsY(2030))

                    txtRessalto1.Top = CInt(VB6.TwipsToPixelsY(630))
                    txtRessalto2.Top = CInt(VB6.TwipsToPixelsY(1090))
                    txtRessalto3.Top = CInt(VB6.TwipsToPixelsY(1550))
                    txtRessalto4.Top = CInt(VB6.TwipsToPixelsY(2010))

                    ' Visible is set back to True here because an earlier three-row layout may
                    ' have hidden this row.
                    lblRessalto4.Visible = True
                    txtRessalto4.Visible = True

                    lblResultado1_ressalto.BackColor = System.Drawing.Color.Transparent
                    lblResultado2_ressalto.BackColor = System.Drawing.Color.Transparent
                    lblResultado3_ressalto.BackColor = System.Drawing.Color.Transparent
                    lblResultado4_ressalto.BackColor = System.Drawing.Color.Transparent
                    lblResultado5_ressalto.BackColor = System.Drawing.Color.Transparent
                    lblResultado6_ressalto.BackColor = System.Drawing.Color.Transparent
                    lblResultado7_ressalto.BackColor = System.Drawing.Color.Transparent
                    lblResultado8_ressalto.BackColor = System.Drawing.Color.Transparent
                   
                    lblResultado1_ressalto.Top = CInt(VB6.TwipsToPixelsY(1000))
                    lblResultado2_ressalto.Top = CInt(VB6.TwipsToPixelsY(1325))
                    lblResultado3_ressalto.Top = CInt(VB6.TwipsToPixelsY(1650))
                    lblResultado4_ressalto.Top = CInt(VB6.TwipsToPixelsY(1975))
                    lblResultado5_ressalto.Top = CInt(VB6.TwipsToPixelsY(2300))
                    lblResultado6_ressalto.Top = CInt(VB6.TwipsToPixelsY(2625))
                    lblResultado7_ressalto.Top = CInt(VB6.TwipsToPixelsY(2950))
                    lblResultado8_ressalto.Top = CInt(VB6.TwipsToPixelsY(3275))
                    
                    lblResposta1_ressalto.Top = CInt(VB6.TwipsToPixelsY(1000))
                    lblResposta2_ressalto.Top = CInt(VB6.TwipsToPixelsY(1325))
                    lblResposta3_ressalto.Top = CInt(VB6.TwipsToPixelsY(1650))
                    lblResposta4_ressalto.Top = CInt(VB6.TwipsToPixelsY(1975))
                    lblResposta5_ressalto.Top = CInt(VB6.TwipsToPixelsY(2300))
                    lblResposta6_ressalto.Top = CInt(VB6.TwipsToPixelsY(2625))
                    lblResposta7_ressalto.Top = CInt(VB6.TwipsToPixelsY(2950))
                    lblResposta8_ressalto.Top = CInt(VB6.TwipsToPixelsY(3275))
                    
                    lblFroud2_ressalto.Visible = True
                    lbFroud2_ressalto.Visible = True

                ' Positions repeat the previous branch exactly, so this layout and that one look
                ' the same on screen.
                Case 2
                    lblRessalto1.Top = CInt(VB6.TwipsToPixelsY(650))
                    lblRessalto2.Top = CInt(VB6.TwipsToPixelsY(1110))
                    lblRessalto3.Top = CInt(VB6.TwipsToPixelsY(1570))
                    lblRessalto4.Top = CInt(VB6.TwipsToPixelsY(2030))

                    txtRessalto1.Top = CInt(VB6.TwipsToPixelsY(630))
                    txtRessalto2.Top = CInt(VB6.TwipsToPixelsY(1090))
                    txtRessalto3.Top = CInt(VB6.TwipsToPixelsY(1550))
                    txtRessalto4.Top = CInt(VB6.TwipsToPixelsY(2010))

                    lblRessalto4.Visible = True
                    txtRessalto4.Visible = True

                    lblResultado1_ressalto.BackColor = System.Drawing.Color.Transparent
                    lblResultado2_ressalto.BackColor = System.Drawing.Color.Transparent
                    lblResultado3_ressalto.BackColor = System.Drawing.Color.Transparent
                    lblResultado4_ressalto.BackColor = System.Drawing.Color.Transparent
                    lblResultado5_ressalto.BackColor = System.Drawing.Color.Transparent
                    lblResultado6_ressalto.BackColor = System.Drawing.Color.Transparent
                    lblResultado7_ressalto.BackColor = System.Drawing.Color.Transparent
                    lblResultado8_ressalto.BackColor = System.Drawing.Color.Transparent
                   
                    lblResultado1_ressalto.Top = CInt(VB6.TwipsToPixelsY(1000))
                    lblResultado2_ressalto.Top = CInt(VB6.TwipsToPixelsY(1325))
                    lblResultado3_ressalto.Top = CInt(VB6.TwipsToPixelsY(1650))
                    lblResultado4_ressalto.Top = CInt(VB6.TwipsToPixelsY(1975))
                    lblResultado5_ressalto.Top = CInt(VB6.TwipsToPixelsY(2300))
                    lblResultado6_ressalto.Top = CInt(VB6.TwipsToPixelsY(2625))
                    lblResultado7_ressalto.Top = CInt(VB6.TwipsToPixelsY(2950))
                    lblResultado8_ressalto.Top = CInt(VB6.TwipsToPixelsY(3275))
                    
                    lblResposta1_ressalto.Top = CInt(VB6.TwipsToPixelsY(1000))
                    lblResposta2_ressalto.Top = CInt(VB6.TwipsToPixelsY(1325))
                    lblResposta3_ressalto.Top = CInt(VB6.TwipsToPixelsY(1650))
                    lblResposta4_ressalto.Top = CInt(VB6.TwipsToPixelsY(1975))
                    lblResposta5_ressalto.Top = CInt(VB6.TwipsToPixelsY(2300))
                    lblResposta6_ressalto.Top = CInt(VB6.TwipsToPixelsY(2625))
                    lblResposta7_ressalto.Top = CInt(VB6.TwipsToPixelsY(2950))
                    lblResposta8_ressalto.Top = CInt(VB6.TwipsToPixelsY(3275))
                    
                    lblFroud2_ressalto.Visible = True
                    lbFroud2_ressalto.Visible = True

                ' Case 3 uses the same input positions as the first three-row branch. It hides the
                ' fourth input row after the result rows are placed rather than before.
                Case 3
                    lblRessalto1.Top = CInt(VB6.TwipsToPixelsY(750))
                    lblRessalto2.Top = CInt(VB6.TwipsToPixelsY(1210))
                    lblRessalto3.Top = CInt(VB6.TwipsToPixelsY(1670))

                    txtRessalto1.Top = CInt(VB6.TwipsToPixelsY(730))
                    txtRessalto2.Top = CInt(VB6.TwipsToPixelsY(1190))
                    txtRessalto3.Top = CInt(VB6.TwipsToPixelsY(1670))

                    lblResultado1_ressalto.BackColor = System.Drawing.Color.Transparent
                    lblResultado2_ressalto.BackColor = System.Drawing.Color.Transparent
                    lblResultado3_ressalto.BackColor = System.Drawing.Color.Transparent
                    lblResultado4_ressalto.BackColor = System.Drawing.Color.Transparent
                    lblResultado5_ressalto.BackColor = System.Drawing.Color.Transparent
                    lblResultado6_ressalto.BackColor = System.Drawing.Color.Transparent
                    lblResultado7_ressalto.BackColor = System.Drawing.Color.Transparent
                    lblResultado8_ressalto.BackColor = System.Drawing.Color.Transparent
                   
                    lblResultado1_ressalto.Top = CInt(VB6.TwipsToPixelsY(1000))
                    lblResultado2_ressalto.Top = CInt(VB6.TwipsToPixelsY(1325))
                    lblResultado3_ressalto.Top = CInt(VB6.TwipsToPixelsY(1650))
                    lblResultado4_ressalto.Top = CInt(VB6.TwipsToPixelsY(1975))
                    lblResultado5_ressalto.Top = CInt(VB6.TwipsToPixelsY(2300))
                    lblResultado6_ressalto.Top = CInt(VB6.TwipsToPixelsY(2625))
                    lblResultado7_ressalto.Top = CInt(VB6.TwipsToPixelsY(2950))
                    lblResultado8_ressalto.Top = CInt(VB6.TwipsToPixelsY(3275))
                    
                    lblResposta1_ressalto.Top = CInt(VB6.TwipsToPixelsY(1000))
                    lblResposta2_ressalto.Top = CInt(VB6.TwipsToPixelsY(1325))
                    lblResposta3_ressalto.Top = CInt(VB6.TwipsToPixelsY(1650))
                    lblResposta4_ressalto.Top = CInt(VB6.TwipsToPixelsY(1975))
                    lblResposta5_ressalto.Top = CInt(VB6.TwipsToPixelsY(2300))
                    lblResposta6_ressalto.Top = CInt(VB6.TwipsToPixelsY(2625))
                    lblResposta7_ressalto.Top = CInt(VB6.TwipsToPixelsY(2950))
                    lblResposta8_ressalto.Top = CInt(VB6.TwipsToPixelsY(3275))
                    
                    lblRessalto4.Visible = False
                    txtRessalto4.Visible = False

                    lblFroud2_ressalto.Visible = True
                    lbFroud2_ressalto.Visible = True

                ' Case 4 is the three-row layout with lblFroud2_ressalto and lbFroud2_ressalto
                ' hidden. It is the only branch that hides them.
                Case 4
                    lblRessalto1.Top = CInt(VB6.TwipsToPixelsY(750))
                    lblRessalto2.Top = CInt(VB6.TwipsToPixelsY(1210))
                    lblRessalto3.Top = CInt(VB6.TwipsToPixelsY(1670))

                    txtRessalto1.Top = CInt(VB6.TwipsToPixelsY(730))
                    txtRessalto2.Top = CInt(VB6.TwipsToPixelsY(1190))
                    txtRessalto3.Top = CInt(VB6.TwipsToPixelsY(1670))

                    lblRessalto4.Visible = False
                    txtRessalto4.Visible = False

                    lblResultado1_ressalto.BackColor = System.Drawing.Color.Transparent
                    lblResultado2_ressalto.BackColor = System.Drawing.Color.Transparent
                    lblResultado3_ressalto.BackColor = System.Drawing.Color.Transparent
                    lblResultado4_ressalto.BackColor = System.Drawing.Color.Transparent
                    lblResultado5_ressalto.BackColor = System.Drawing.Color.Transparent
                    lblResultado6_ressalto.BackColor = System.Drawing.Color.Transparent
                    lblResultado7_ressalto.BackColor = System.Drawing.Color.Transparent
                    lblResultado8_ressalto.BackColor = System.Drawing.Color.Transparent
                   
                    lblResultado1_ressalto.Top = CInt(VB6.TwipsToPixelsY(1000))
                    lblResultado2_ressalto.Top = CInt(VB6.TwipsToPixelsY(1325))
                    lblResultado3_ressalto.Top = CInt(VB6.TwipsToPixelsY(1650))
                    lblResultado4_ressalto.Top = CInt(VB6.TwipsToPixelsY(1975))
                    lblResultado5_ressalto.Top = CInt(VB6.TwipsToPixelsY(2300))
                    lblResultado6_ressalto.Top = CInt(VB6.TwipsToPixelsY(2625))
                    lblResultado7_ressalto.Top = CInt(VB6.TwipsToPixelsY(2950))
                    lblResultado8_ressalto.Top = CInt(VB6.TwipsToPixelsY(3275))
                    
                    lblResposta1_ressalto.Top = CInt(VB6.TwipsToPixelsY(1000))
                    lblResposta2_ressalto.Top = CInt(VB6.TwipsToPixelsY(1325))
                    lblResposta3_ressalto.Top = CInt(VB6.TwipsToPixelsY(1650))
                    lblResposta4_ressalto.Top = CInt(VB6.TwipsToPixelsY(1975))
                    lblResposta5_ressalto.Top = CInt(VB6.TwipsToPixelsY(2300))
                    lblResposta6_ressalto.Top = CInt(VB6.TwipsToPixelsY(2625))
                    lblResposta7_ressalto.Top = CInt(VB6.TwipsToPixelsY(2950))
                    lblResposta8_ressalto.Top = CInt(VB6.TwipsToPixelsY(3275))
                    
                    ' These stay hidden until a later call takes another branch, because
                    ' Apresentacao2 never changes their Visible state.
                    lblFroud2_ressalto.Visible = False
                    lbFroud2_ressalto.Visible = False

            End Select

   

    End Sub

#End Region

End Class
