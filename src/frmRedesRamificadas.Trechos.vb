' Event handlers of the branched-network form fill its grids from the input controls. Node
' elevations go into GridNos, and section endpoints, length, diameter and loss coefficient go into
' GridTrechos. Concentrated consumptions go into GridVazoes, and each section's two node
' elevations are copied into GridPressao. Most handlers first check the node and section counts,
' and often that both count buttons are disabled; on a failed check they show a message, move
' focus or put a default into the offending control, and return. The two option buttons choose the
' head-loss formula, which decides which input controls are visible and what column 5 of
' GridTrechos holds. Rows are addressed by the one-based node or section number minus one, so each
' grid needs at least as many rows as the counts in Text1 and Textrecho.
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6
Partial Friend Class frmRedesRamificadas
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Option2 (the roughness formula) shows these controls and Option1 (the coefficient formula)
    ''' hides them; Label18 goes the opposite way.
    ''' </summary>
    Public WithEvents tempag As System.Windows.Forms.TextBox
    Public WithEvents Label18 As System.Windows.Forms.Label
    Public WithEvents Labelt As System.Windows.Forms.Label
    Public WithEvents Labele As System.Windows.Forms.Label
    Public WithEvents Label8 As System.Windows.Forms.Label
    Public WithEvents Labelv2 As System.Windows.Forms.Label
    Public WithEvents Label7 As System.Windows.Forms.Label

    ''' <summary>
    ''' Picking a node brings back the node tab so the next elevation entered goes to that node; a
    ''' single-space selection is refused with a message.
    ''' </summary>
    Private Sub Nos_SelectedIndexChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Nos.SelectedIndexChanged

        If Nos.Text = " " Then
            MsgBox("Selecione um nó na caixa de seleção.", 48, "Entrada incorreta de dados!")
            Nos.Focus()
            Exit Sub
        End If

        SSTab1.SelectedIndex = 0

        Dim numN As Short

        numN = Nos.Text

    End Sub

    ''' <summary>
    ''' Stores the elevation typed in txtcotano for the selected node and then advances the node
    ''' selection, so elevations can be entered node after node by repeated clicks.
    ''' </summary>
    Private Sub Comentradados_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Comentradados.Click
        Dim nos1, nost As Short
        Dim valorc As Decimal
        Dim rec, cota As Object

        SSTab1.SelectedIndex = 0

        'Teste de entrada de dados

        If Textrecho.Text = "" Then
            MsgBox("Entre com o número de nós.", 48, "Entrada incorreta de dados!")
            Textrecho.Focus()
            Exit Sub
        End If

        If Text1.Text = "" Then
            MsgBox("Entre com o número de nós.", 48, "Entrada incorreta de dados!")
            Text1.Focus()
            Text1.Text = 3
            Exit Sub
        End If

        ' Both count buttons must be disabled before data can be entered here; an enabled one
        ' stops the click with a message.
        If Comnumno.Enabled = True Then
            MsgBox("Entre com o número de nós.", 48, "Entrada incorreta de dados!")
            Comnumno.Focus()
            Exit Sub
        End If

        If Comnumtrecho.Enabled = True Then
            MsgBox("Entre com o número de trechos.", 48, "Entrada incorreta de dados!")
            Comnumtrecho.Focus()
            Exit Sub
        End If

        Dim row1 As Short
        row1 = CShort(Text1.Text)

        If txtcotano.Text = "" Then
            MsgBox("Entre com um valor de cota.", 48, "Entrada incorreta de dados!")
            SSTab1.SelectedIndex = 0
            txtcotano.Text = 1
            Exit Sub
        End If

        ' Accepted elevations run from 0 to 3000 inclusive; a value outside is replaced by 0 in
        ' the box.
        If txtcotano.Text < 0 Or txtcotano.Text > 3000 Then
            MsgBox("Entre com um valor de cota adeguado.", 48, "Entrada incorreta de dados!")
            SSTab1.SelectedIndex = 0
            txtcotano.Text = 0
            Exit Sub
        End If

        If Nos.SelectedIndex = -1 Then
            MsgBox("Selecione um nó.", 48, "Entrada incorreta de dados!")
            SSTab1.SelectedIndex = 0
            Nos.SelectedIndex = 0
            Exit Sub
        End If

        ' Example: 12.3456 is rounded to 12.35 and stored as the text "12.35", and 5 is stored as
        ' "5.00"; node 1 goes to row 0.
        valorc = Math.Round(CDbl(txtcotano.Text), 2)
        nost = CShort(Nos.Text)
        GridNos.Columns(1).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        cota = VB6.Format(valorc, "###0.00")
        GridNos(1, nost - 1).Value = cota

        txtcotano.Focus()
        ' At the last node (the number equal to the count in Text1) the selection stays put;
        ' otherwise it moves to the next number, which fires Nos_SelectedIndexChanged_1 when that
        ' text matches a list item.
        If CDbl(Nos.Text) = row1 Then Exit Sub

        nos1 = CShort(Nos.Text)
        nost = CShort(nos1 + 1)

        Nos.Text = CStr(nost)


    End Sub

    ''' <summary>
    ''' Coefficient formula: only Textc is offered, and column 5 of GridTrechos is headed as
    ''' coefficient C, which Command1_Click_1 fills from Textc.
    ''' </summary>
    Private Sub Option1_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Option1.CheckedChanged
        If sender.Checked = True Then
            SSTab1.SelectedIndex = 1
            Me.Label18.Visible = True
            Me.Textc.Visible = True
            Me.Texte.Visible = False
            Me.Labele.Visible = False
            Me.Labelt.Visible = False
            Me.tempa.Visible = False
            Me.tempag.Visible = False
            Me.Label7.Visible = False
            Me.Label8.Visible = False
            Me.Labelv2.Visible = False
            GridTrechos.Columns(5).HeaderText = "Coeficiente C"
        End If
    End Sub

    ''' <summary>
    ''' Roughness formula: the roughness and temperature controls are shown and column 5 is headed
    ''' as roughness e, which Command1_Click_1 fills from Texte.
    ''' </summary>
    Private Sub Option2_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Option2.CheckedChanged
        If sender.Checked = True Then
            SSTab1.SelectedIndex = 1
            Me.Label18.Visible = False
            Me.Textc.Visible = False
            Me.Texte.Visible = True
            Me.Labele.Visible = True
            Me.Labelt.Visible = True
            Me.tempa.Visible = True
            Me.tempag.Visible = True
            Me.Label7.Visible = True
            Me.Label8.Visible = True
            Me.Labelv2.Visible = True

            GridTrechos.Columns(5).HeaderText = "Rugosidade e"
        End If
    End Sub

    ''' <summary>
    ''' Records the selected section's endpoints in GridTrechos, No2 in column 1 and No1 in column
    ''' 2; Comcon_Click reads column 2 as the node where the section ends.
    ''' </summary>
    Private Sub Comcriatrecho_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Comcriatrecho.Click
        Dim row1, col2 As Short
        Dim rownumb = Nothing, i As Short
        Dim noentra, norec As Object
        Dim ntreche As String
        Dim nointra1, nointra2, nonodoin, nonodofi As Short

        'Teste de entrada de dados

        If Text1.Text = "" Then
            MsgBox("Entre com o número de nós.", 48, "Entrada incorreta de dados!")
            Text1.Text = 3
            Text1.Focus()
            Exit Sub
        End If

        If Textrecho.Text = "" Then
            MsgBox("Entre com o número de nós.", 48, "Entrada incorreta de dados!")
            Textrecho.Focus()
            Exit Sub
        End If

        If Comnumno.Enabled = True Then
            MsgBox("Entre com o número de nós.", 48, "Entrada incorreta de dados!")
            Comnumno.Focus()
            Exit Sub
        End If

        If Comnumtrecho.Enabled = True Then
            MsgBox("Entre com o número de trechos.", 48, "Entrada incorreta de dados!")
            Comnumtrecho.Focus()
            Exit Sub
        End If

        If No1.Text = "" Then
            MsgBox("Entre com início e final do trecho.", 48, "Entrada incorreta de dados!")
            SSTab1.SelectedIndex = 1
            No1.Text = 2
            No1.Focus()
            Exit Sub
        End If

        If No2.Text = "" Then
            MsgBox("Entre com início e final do trecho.", 48, "Entrada incorreta de dados!")
            SSTab1.SelectedIndex = 1
            No2.Text = 1
            No2.Focus()
            Exit Sub
        End If

        noentra = Textrecho.Text

        If Trecho.SelectedIndex = -1 Then
            MsgBox("Entre com valores apropriados.", 48, "Entrada incorreta de dados!")
            SSTab1.SelectedIndex = 1
            Trecho.Focus()
            Trecho.SelectedIndex = 0
            Exit Sub
        End If

        ' A section must join two distinct nodes; on equal entries No1 is given No2 plus one as a
        ' suggestion, e.g. 4 and 4 becomes 5 and 4.
        If No1.Text = No2.Text Then
            MsgBox("Entre com início e final do trecho.", 48, "Entrada incorreta de dados!")
            SSTab1.SelectedIndex = 1
            No1.Text = CDbl(No2.Text + 1)
            No1.Focus()
            Trecho.Focus()
            Exit Sub
        End If

        ntreche = Trecho.Text
        row1 = CShort(Trecho.Text)

        ' Passing through CShort stores the numbers as plain integer text, e.g. "07" becomes "7",
        ' which is the form later compared by value against node numbers.
        No1.Text = CStr(CShort(No1.Text))
        No2.Text = CStr(CShort(No2.Text))

        nointra1 = CShort(No1.Text)
        nointra2 = CShort(No2.Text)
        GridTrechos(1, row1 - 1).Value = CStr(nointra2)
        GridTrechos(2, row1 - 1).Value = CStr(nointra1)

        For i = 1 To rownumb
            nonodoin = CShort(GridTrechos(1, i).Value)
            If nonodoin = "" Then
                MsgBox("Entre com as cotas dos nós.", 48, "Entrada incorreta de dados!")
            End If
        Next i

    End Sub

    ''' <summary>
    ''' Proposes endpoints from list positions: No2 takes the section's index and No1 the next one,
    ''' so if both lists hold 1, 2, 3 in order, section index 0 proposes nodes 1 and 2.
    ''' </summary>
    Private Sub Trecho_SelectedIndexChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Trecho.SelectedIndexChanged
        Dim numtre As Integer

        numtre = Trecho.SelectedIndex
        No2.SelectedIndex = numtre
        No1.SelectedIndex = numtre + 1

    End Sub

    ''' <summary>
    ''' Converts the chosen temperature linearly, 1.79e-6 minus 1.505e-8 per unit, e.g. 20 gives
    ''' 1.79e-6 - 3.01e-7 = 1.489e-6, shown in tempag.
    ''' </summary>
    Private Sub tempa_SelectedIndexChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tempa.SelectedIndexChanged
        Dim temperatur As Single
        Dim coinvisco As Single

        temperatur = CSng(tempa.Text)
        coinvisco = CSng(0.00000179 - (temperatur * 0.00000001505))
        tempag.Text = CStr(coinvisco)

    End Sub

    Private Sub Comcon_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Comcon.Click

        Dim norec As String

        If Text1.Text = "" Then
            MsgBox("Entre com o número de nós.", 48, "Entrada incorreta de dados!")
            Text1.Text = 3
            Text1.Focus()
            Exit Sub
        End If

        If Textcon.Text = "" Then
            MsgBox("Entre com um valor de consumo concentrado.", 48, "Entrada incorreta de dados!")
            Textcon.Focus()
            Exit Sub
        End If

        ' Matching below compares cell and text values, so No3's entry must equal the end-node
        ' value in GridTrechos column 2; every matching row is updated, and none if no section
        ' ends there.
        If No3.SelectedIndex = -1 Then
            MsgBox("Selecione um nó de consumo concentrado.", 48, "Entrada incorreta de dados!")
            No3.Focus()
            No3.Text = 1
            Exit Sub
        End If

        ' The consumption is the end flow (GridVazoes column 3) of the section that ends at the node.
        ' The cell's Tag keeps it for CalQji, which overwrites the value.
        For i As Integer = 0 To GridTrechos.Rows.Count - 1
            If GridTrechos(2, i).Value = No3.Text Then
                GridVazoes(3, i).Value = Textcon.Text
                GridVazoes(3, i).Tag = Textcon.Text
            End If
        Next i

    End Sub

    ''' <summary>
    ''' Writes the length, diameter and loss coefficient of the section chosen in Combodados into
    ''' GridTrechos columns 3 to 5 once every node has an elevation, then copies each section's
    ''' end-node elevations into GridPressao.
    ''' </summary>
    Private Sub Command1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Command1.Click
        Dim col3, row2 As Short, j As Object
        Dim coef_rug As Double
        Dim ano_nono, cota As Object
        Dim acota As Double
        Dim diam As Object
        Dim comptre As Short
        Dim k1, k2, qr As Object
        Dim i As Object
        Dim j1, j2 As Object

        'Teste de entrada de dados *************************************

        If Text1.Text = "" Then
            MsgBox("Entre com o número de nós.", 48, "Entrada incorreta de dados!")
            Text1.Text = 3
            Text1.Focus()
            Exit Sub
        End If

        If Textrecho.Text = "" Then
            MsgBox("Entre com o número de nós.", 48, "Entrada incorreta de dados!")
            Textrecho.Focus()
            Exit Sub
        End If

        If Option1.Checked = False And Option2.Checked = False Then
            MsgBox("Selecione uma fórmula de perda de carga.", 48, "Entrada incorreta de dados!")
            Option1.Checked = True
            Exit Sub
        End If

        ' The formula check comes first so that one of roterro1 and roterro2 runs; when neither
        ' option is set, Option1 is selected and the click must be repeated.
        If Option1.Checked = True Then
            Call roterro1()
        End If
        If Option2.Checked = True Then
            Call roterro2()
        End If

        If Combodados.SelectedIndex = -1 Then
            MsgBox("Selecione um trecho.", 48, "Entrada incorreta de dados!")
            SSTab1.SelectedIndex = 1
            Combodados.Focus()
            Combodados.Text = 1
            Exit Sub
        End If

        If Textcomtre.Text = "" Then
            MsgBox("Entrada incompleta de dados.", 48, "Entrada incorreta de dados!")
            Textcomtre.Focus()
            Textcomtre.Text = 1
            Exit Sub
        End If

        ' Diameter rule: empty is stored as 0 and 0 is accepted as is; any other value must lie
        ' between 20 and 2000, so 15 or 2500 are refused and the box cleared.
        If textdia.Text = "" Then
            textdia.Text = 0
        ElseIf textdia.Text = 0 Then
        ElseIf textdia.Text < 20 Or textdia.Text > 2000 Then
            MsgBox("Entre com valor apropriado para o diâmetro. Consulte a ajuda.", 48, "Entrada incorreta de dados!")
            textdia.Focus()
            textdia.Text = ""
            Exit Sub
        End If

        diam = textdia.Text
        ' A refused length is reset to 1 in the box so the next click can pass this check.
        If Textcomtre.Text <= 0 Then
            MsgBox("Entre com valor apropriado para o comprimento do trecho. Valor maior que 0.", 48, "Entrada incorreta de dados!")
            Textcomtre.Focus()
            Textcomtre.Text = 1
            Exit Sub
        End If

        row2 = CShort(Combodados.Text)
        ' 32767 is the largest Short, so this check must stay ahead of the CShort conversion
        ' below, which would overflow. Zero is rejected by the earlier check.
        If Textcomtre.Text > 32767 Then
            MsgBox("Entre com valor apropriado para o comprimento do trecho. Valor menor que 32767.", 48, "Entrada incorreta de dados!")
            Textcomtre.Focus()
            Textcomtre.Text = 32767
            Exit Sub
        End If

        '*********************** Verifición: cotas dos nós *****************
        For j = 0 To Text1.Text - 1

            ' Every GridNos row from 0 to the node count minus one must hold an elevation; an
            ' empty or unset one sends the user back to the node tab before anything is written to
            ' GridTrechos.
            ano_nono = GridNos(1, j).Value

            If ano_nono = "" Then
                MsgBox("Entre com todas as cotas dos nós.", 48, "Entrada incorreta de dados!")
                SSTab1.SelectedIndex = 0
                txtcotano.Focus()

                Exit Sub
            End If

        Next j
        '*********************** Verifición: cotas dos nós *****************

        comptre = CShort(Textcomtre.Text)

        If Option1.Checked = True Then
            ' Coefficient C is stored as a whole number, e.g. 130.4 becomes 130.
            coef_rug = Math.Round(CDbl(Textc.Text), 0)
            GridTrechos(3, row2 - 1).Value = CStr(comptre)
            GridTrechos(4, row2 - 1).Value = diam
            GridTrechos(5, row2 - 1).Value = CStr(coef_rug)

        End If

        If Option2.Checked = True Then
            ' Column 5 receives Texte passed through Redes.Configuração_PV11 and converted to
            ' Double, not the raw text.
            acota = CDbl(Redes.Configuração_PV11(Texte.Text))

            GridTrechos(3, row2 - 1).Value = CStr(comptre)
            GridTrechos(4, row2 - 1).Value = diam
            GridTrechos(5, row2 - 1).Value = CStr(acota)

        End If

        '*********************** Verifición: cotas dos trechos *****************

        For i = 0 To Textrecho.Text - 1
            ' Each section row needs both endpoints; the first row missing one ends the copy with
            ' a message, leaving earlier GridPressao rows filled and later ones untouched.
            If GridTrechos(1, i).Value = "" Then
                MsgBox("Entre com os trechos.", 48, "Entrada incorreta de dados!")
                Exit For
            Else
                j1 = GridTrechos(1, i).Value
            End If
            If GridTrechos(2, i).Value = "" Then
                MsgBox("Entre com os trechos.", 48, "Entrada incorreta de dados!")
                Exit For
            Else
                j2 = GridTrechos(2, i).Value
            End If
            ' Each endpoint is found by matching its number against GridNos column 0; the matched
            ' elevation is copied with two decimals, the start node into GridPressao column 1 and
            ' the end node into column 2.
            For j = 0 To Text1.Text - 1
                k1 = GridNos(0, j).Value
                cota = GridNos(1, j).Value
                k2 = VB6.Format(cota, "###0.00")
                If k1 = j1 Then
                    GridPressao(1, i).Value = k2
                End If
                If k1 = j2 Then
                    GridPressao(2, i).Value = k2
                End If
            Next j
        Next i
        '*********************** Verifición: cotas dos trechos *****************

    End Sub
End Class
