Imports Xunit

''' <summary>Redes Ramificadas, opened from the main menu and typed into as a user does.</summary>
Public Class RedesRamificadasTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance of this class for each test, so every test gets the form freshly
    ''' opened through the main menu by the constructor.
    ''' </summary>
    Private ReadOnly f As frmRedesRamificadas
    ''' <summary>
    ''' Responder reports each box as its title, then ": ", then its text. This constant is the
    ''' title part of the form's data-entry errors.
    ''' </summary>
    Private Const Incorreta As String = "Entrada incorreta de dados!: "

    Public Sub New()
        Forms.frmPrincipal.RedesRamificadasToolStripMenuItem.PerformClick()
        ' The instance is read after the menu click, so f is the default instance that the click
        ' showed.
        f = Forms.frmRedesRamificadas
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Closing can raise message boxes, so it runs inside Responder. It is skipped when a test
        ' has already disposed the form, as Fechar and CalcularComNoAcimaDaOrigem do.
        If Not f.IsDisposed Then Responder(Sub() f.Close())
    End Sub

    ''' <summary>
    ''' Contar types the node count and the section count, confirming each with its button. It
    ''' returns every message either step raised.
    ''' </summary>
    Private Function Contar(ByVal nos As String, ByVal trechos As String) As List(Of String)
        Return Responder(Sub()
                             f.Text1.Text = nos : f.Comnumno.PerformClick()
                             f.Textrecho.Text = trechos : f.Comnumtrecho.PerformClick()
                         End Sub)
    End Function

    ''' <summary>
    ''' Enters the node heads, the formula (Universal: 0.1 mm at 20 °C; else Hazen-Williams C 100) and
    ''' section t from node t+1 to t+2, or from node 2 where t is ramal, with its length and diameter.
    ''' </summary>
    Private Sub Montar(ByVal cotas As String(), ByVal universal As Boolean, ByVal ramal As Integer, ByVal comprimentos As String(), ByVal diametros As String())
        ' The counts come first, because the node, section and flow grids and the selection lists
        ' are sized from them.
        Contar(CStr(cotas.Length), CStr(comprimentos.Length))
        Responder(Sub()
                      ' Each Comentradados press stores the typed head and moves the node
                      ' selection on by one, as CotasDosNos shows with Nos becoming "2". So one
                      ' selection of node 1 lets the loop fill the nodes in order.
                      f.Nos.SelectedIndex = 0
                      For Each c In cotas
                          f.txtcotano.Text = c : f.Comentradados.PerformClick()
                      Next
                      If universal Then
                          ' Option2 switches to the roughness formula. Index 19 of tempa is the
                          ' temperature entry that FormulaDePerdaDeCarga ties to 20 in the
                          ' viscosity expression.
                          f.Option2.Checked = True : f.tempa.SelectedIndex = 19 : f.Texte.Text = "0.1"
                      Else
                          f.Option1.Checked = True : f.Textc.Text = "100"
                      End If
                      For t = 0 To comprimentos.Length - 1
                          f.Trecho.SelectedIndex = t
                          ' Only the section whose index equals ramal gets second node index 1,
                          ' that is node 2. In Rede, ramal 3 turns the fourth section into 2-5,
                          ' and -1 leaves every section on its default nodes.
                          If t = ramal Then f.No2.SelectedIndex = 1
                          f.Comcriatrecho.PerformClick()
                          ' A blank diameter is stored as 0 in the grid, as
                          ' TrechosComNosComprimentoDiametroEC checks. The calculation later fills
                          ' that gap.
                          f.Combodados.SelectedIndex = t : f.Textcomtre.Text = comprimentos(t)
                          f.textdia.Text = diametros(t) : f.Command1.PerformClick()
                      Next
                      ' The form is left on the flow tab that the callers' next Responder steps
                      ' work on.
                      f.SSTab1.SelectedIndex = 2
                  End Sub)
    End Sub

    ''' <summary>
    ''' Nodes 1..5 at 100, 95, 90, 85, 80 m; sections 1-2, 2-3, 3-4, 2-5 of 100 m with diameters
    ''' 100, 100, none, 50 mm; q = 0.01 l/m.s everywhere and 2 l/s taken at node 4.
    ''' </summary>
    Private Sub Rede(ByVal universal As Boolean)
        Montar({"100", "95", "90", "85", "80"}, universal, 3, {"100", "100", "100", "100"}, {"100", "100", "", "50"})
        Responder(Sub()
                      ' The general rate is applied to every section. No3 index 3 is node 4, which
                      ' is given a 2 l/s consumption.
                      f.Textqm.Text = "0.01" : f.Commandgeral.PerformClick()
                      f.No3.SelectedIndex = 3 : f.Textcon.Text = "2" : f.Comcon.PerformClick()
                  End Sub)
    End Sub

    ''' <summary>
    ''' Universal formula. Nodes 1..5 at 100, 80, 75, 78, 70 m; sections 1-2, 2-3, 2-4, 4-5 of 400,
    ''' 300, 350, 250 m with diameters 200, none, 150, 100 mm; q = 0.004, 0.006, 0.005, 0.008 l/m.s
    ''' per section; 3 l/s taken at node 3 and 4 l/s at node 5.
    ''' </summary>
    Private Sub RedeComRamais()
        Montar({"100", "80", "75", "78", "70"}, True, 2, {"400", "300", "350", "250"}, {"200", "", "150", "100"})
        Responder(Sub()
                      For t = 0 To 3
                          ' Commandesp applies the typed rate only to the section chosen in
                          ' Combotre. This lets each section carry its own rate, 0.004×400 = 1.6
                          ' l/s on section 1.
                          f.Combotre.SelectedIndex = t : f.Textqm.Text = {"0.004", "0.006", "0.005", "0.008"}(t)
                          f.Commandesp.PerformClick()
                      Next
                      ' Indices 2 and 4 in No3 are nodes 3 and 5.
                      f.No3.SelectedIndex = 2 : f.Textcon.Text = "3" : f.Comcon.PerformClick()
                      f.No3.SelectedIndex = 4 : f.Textcon.Text = "4" : f.Comcon.PerformClick()
                  End Sub)
    End Sub

    ''' <summary>
    ''' Calcular moves to the flow tab before pressing Comcal. By default it answers Yes to the save
    ''' warning, which is why a normal run returns two messages: the warning and the development
    ''' notice.
    ''' </summary>
    Private Function Calcular(Optional ByVal resposta As DialogResult = DialogResult.Yes) As List(Of String)
        f.SSTab1.SelectedIndex = 2
        Return Responder(Sub() f.Comcal.PerformClick(), resposta)
    End Function

    Private Function Coluna(ByVal g As DataGridView, ByVal c As Integer) As Double()
        ' Coluna reads each cell through Val, so a blank cell comes back as 0. Numbers come back
        ' at the precision the grid shows.
        Return g.Rows.Cast(Of DataGridViewRow).Select(Function(r) Val(CStr(r.Cells(c).Value))).ToArray()
    End Function

    <Fact>
    Public Sub NosETrechos()
        ' Five nodes and four sections make a tree, so no message is expected. Both grids are
        ' numbered from 1, and the section count is locked afterwards.
        Assert.Empty(Contar("5", "4"))
        Assert.Equal(New Double() {1, 2, 3, 4, 5}, Coluna(f.GridNos, 0))
        Assert.Equal(New Double() {1, 2, 3, 4}, Coluna(f.GridTrechos, 0))
        Assert.Equal(4, f.Trecho.Items.Count)
        Assert.False(f.Comnumtrecho.Enabled)
    End Sub

    <Fact>
    Public Sub TrechosQueNaoFechamARede()
        ' Five nodes need four sections. Three is refused, the box is reset to 4, and the flow
        ' grid still gets four rows.
        Assert.Equal({Incorreta & "Entre com valores apropriados. Existem nós sobrando ou faltando."}, Contar("5", "3"))
        Assert.Equal("4", f.Textrecho.Text)
        Assert.Equal(4, f.GridVazoes.Rows.Count)
    End Sub

    <Fact>
    Public Sub TrechosEmBrancoEComprimentoNulo()
        ' An empty segment count is replaced by nodes - 1, as a wrong one is.
        Assert.Contains(Incorreta & "Entre com valores apropriados. Existem nós sobrando ou faltando.", Contar("5", ""))
        Assert.Equal("4", f.Textrecho.Text)
        Assert.Equal(4, f.GridTrechos.Rows.Count)
        ' A section 0 m long is refused before anything is written.
        Responder(Sub() f.Option1.Checked = True)
        f.Textc.Text = "100" : f.Combodados.SelectedIndex = 0 : f.textdia.Text = "100" : f.Textcomtre.Text = "0"
        Assert.Equal({Incorreta & "Entre com valor apropriado para o comprimento do trecho. Valor maior que 0."}, Responder(Sub() f.Command1.PerformClick()))
        ' Column 3 is the section length, and row 0 stays empty after the refusal.
        Assert.Null(f.GridTrechos(3, 0).Value)
    End Sub

    <Fact>
    Public Sub NosNaoNumericos()
        Dim vistas = Responder(Sub()
                                   ' Moving focus away from Text1 is what triggers its validation.
                                   ' The "x" is refused and the box is cleared.
                                   f.Text1.Focus() : f.Text1.Text = "x" : f.Textrecho.Focus()
                               End Sub)
        Assert.Contains(Incorreta & "Entre com valores numéricos.", vistas)
        Assert.Equal("", f.Text1.Text)
    End Sub

    <Fact>
    Public Sub CotasDosNos()
        Contar("4", "3")
        ' 100.456 is shown as 100.46, so heads are kept to two decimals. The node selection then
        ' advances to 2. The next value, 3500, is refused and row 1 stays empty.
        f.Nos.SelectedIndex = 0 : f.txtcotano.Text = "100.456"
        Assert.Empty(Responder(Sub() f.Comentradados.PerformClick()))
        Assert.Equal("100.46", f.GridNos(1, 0).Value)
        Assert.Equal("2", f.Nos.Text)
        f.txtcotano.Text = "3500"
        Assert.Equal({Incorreta & "Entre com um valor de cota adeguado."}, Responder(Sub() f.Comentradados.PerformClick()))
        Assert.Null(f.GridNos(1, 1).Value)
    End Sub

    <Fact>
    Public Sub FormulaDePerdaDeCarga()
        Contar("4", "4")
        f.Option2.Checked = True
        ' Selecting Option2 relabels column 5 and swaps the C box for the temperature list. Index
        ' 19 gives 0.00000179 − 20×0.00000001505 = 1.489e-6, shown as Single text.
        Assert.Equal("Rugosidade e", f.GridTrechos.Columns(5).HeaderText)
        Assert.True(f.tempa.Visible And Not f.Textc.Visible)
        Assert.Equal(100, f.tempa.Items.Count)
        f.tempa.SelectedIndex = 19
        Assert.Equal(CStr(CSng(0.00000179 - 20 * 0.00000001505)), f.tempag.Text)
        f.Option1.Checked = True
        Assert.Equal("Coeficiente C", f.GridTrechos.Columns(5).HeaderText)
        Assert.True(f.Textc.Visible And Not f.tempa.Visible)
    End Sub

    <Fact>
    Public Sub TrechosComNosComprimentoDiametroEC()
        Rede(False)
        f.Trecho.SelectedIndex = 1
        Assert.Equal("2 - 3", f.Label15.Text)
        ' Columns 1 and 2 hold the start and end nodes. The fourth section is the branch 2-5 set
        ' by ramal 3.
        Assert.Equal(New Double() {1, 2, 3, 2}, Coluna(f.GridTrechos, 1))
        Assert.Equal(New Double() {2, 3, 4, 5}, Coluna(f.GridTrechos, 2))
        Assert.Equal(New Double() {100, 100, 100, 100}, Coluna(f.GridTrechos, 3))
        Assert.Equal(New Double() {100, 100, 0, 50}, Coluna(f.GridTrechos, 4))
        Assert.Equal(New Double() {100, 100, 100, 100}, Coluna(f.GridTrechos, 5))
        ' Column 2 of the pressure grid holds each section's end-node ground level: 95, 90, 85,
        ' 80.
        Assert.Equal(New Double() {95, 90, 85, 80}, Coluna(f.GridPressao, 2))
    End Sub

    <Fact>
    Public Sub TrechoComRugosidade()
        Rede(True)
        Assert.Equal(New Double() {0.1, 0.1, 0.1, 0.1}, Coluna(f.GridTrechos, 5))
    End Sub

    <Fact>
    Public Sub RugosidadeEmBranco()
        ' There are three nodes and no branch. Montar has left section 2 selected, so the blank
        ' roughness is refused there, reset to 0.0015 and written into row 1.
        Montar({"100", "90", "80"}, True, -1, {"100", "100"}, {"100", "100"})
        f.SSTab1.SelectedIndex = 1 : f.Texte.Text = ""
        Assert.Equal({Incorreta & "Entre com valores apropriados para e. Valores entre 0.0015 e 13."}, Responder(Sub() f.Command1.PerformClick()))
        Assert.Equal(CStr(0.0015), f.Texte.Text)
        Assert.Equal(0.0015, Val(CStr(f.GridTrechos(5, 1).Value)))
    End Sub

    <Fact>
    Public Sub VazaoEmMarchaGeralEEspecifica()
        Contar("4", "3")
        f.SSTab1.SelectedIndex = 2
        f.Textqm.Text = "0.01" : f.Commandgeral.PerformClick()
        ' The specific rate for section 3 overrides the general one only there. A zero general
        ' rate is refused and the box is set to 0.1.
        f.Combotre.SelectedIndex = 2 : f.Textqm.Text = "0.02" : f.Commandesp.PerformClick()
        Assert.Equal(New Double() {0.01, 0.01, 0.02}, Coluna(f.GridVazaoMarcha, 1))
        f.Textqm.Text = "0"
        Assert.Equal({Incorreta & "Entre com um valor mínimo de vazão em marcha."}, Responder(Sub() f.Commandgeral.PerformClick()))
        Assert.Equal("0.1", f.Textqm.Text)
    End Sub

    <Fact>
    Public Sub ConsumoNoNo()
        Rede(False)
        ' Column 3 holds, before calculation, the consumption at each section's end node. Section
        ' 3 ends at node 4, so its row shows 2.
        Assert.Equal(New Double() {0, 0, 2, 0}, Coluna(f.GridVazoes, 3))
    End Sub

    <Fact>
    Public Sub CalcularHazenWilliams()
        Rede(False)
        Assert.Equal({"Aviso de entrada de dados!: É estritamente aconselhável salvar os dados de entrada antes de rodar o programa!",
                      "MiviLor: O salvamento de dados de entrada está em desenvolvimento. Desculpe pelo transtorno."}, Calcular())
        ' Each section takes 0.01×100 = 1 l/s along its length (column 2). Downstream flow (column
        ' 3) adds the end consumption and everything beyond: section 4 gives 0, section 3 gives 2,
        ' section 2 gives 2+1 = 3, and section 1 gives (3+1)+(0+1) = 5. Upstream flow is
        ' downstream plus column 2, and column 4 is their mean, for example (6+5)/2 = 5.5.
        Assert.Equal(New Double() {6, 4, 3, 1}, Coluna(f.GridVazoes, 1))
        Assert.Equal(New Double() {1, 1, 1, 1}, Coluna(f.GridVazoes, 2))
        Assert.Equal(New Double() {5, 3, 2, 0}, Coluna(f.GridVazoes, 3))
        Assert.Equal(New Double() {5.5, 3.5, 2.5, 0.5}, Coluna(f.GridVazoes, 4))
        Assert.Equal(New Double() {150, 100, 80, 50}, Coluna(f.GridDRecomendado, 1))
        ' The typed diameters of 100 mm are kept even where 150 is recommended. Only the blank
        ' third section takes its recommended 80.
        Assert.Equal(New Double() {100, 100, 80, 50}, Coluna(f.GridTrechos, 4))
        ' Velocity uses the upstream flow. For section 1, 0.006 / (π×0.1²/4) = 0.76 m/s, and for
        ' section 3, 0.003 / (π×0.08²/4) = 0.60 m/s.
        Assert.Equal(New Double() {0.76, 0.51, 0.6, 0.51}, Coluna(f.GridVelocidade, 1))
        Assert.Equal(Drawing.Color.Red, f.GridVelocidade(1, 0).Style.BackColor)
        Assert.True(f.GridVelocidade(1, 1).Style.BackColor.IsEmpty)
        Assert.Equal(New Double() {1.04, 0.45, 0.72, 0.36}, Coluna(f.GridPressao, 7))
        ' Column 7 is the head loss. The upstream head of each section is the downstream head of
        ' the section feeding it: 100, then 100−1.04 = 98.96, then 98.96−0.45 = 98.51. Pressures
        ' in columns 5 and 6 subtract the ground levels, for example 97.79−85 = 12.79.
        Assert.Equal(New Double() {100, 98.96, 98.51, 98.96}, Coluna(f.GridPressao, 3))
        Assert.Equal(New Double() {98.96, 98.51, 97.79, 98.6}, Coluna(f.GridPressao, 4))
        Assert.Equal(New Double() {0, 3.96, 8.51, 3.96}, Coluna(f.GridPressao, 5))
        Assert.Equal(New Double() {3.96, 8.51, 12.79, 18.6}, Coluna(f.GridPressao, 6))
        Assert.Equal(Drawing.Color.Yellow, f.GridPressao(6, 1).Style.BackColor)
        Assert.True(f.GridPressao(6, 2).Style.BackColor.IsEmpty)
    End Sub

    <Fact>
    Public Sub CalcularUniversal()
        Rede(True)
        ' The roughness formula gives the same two messages but smaller losses, for example 0.61 m
        ' instead of 1.04 m on section 1.
        Assert.Equal(2, Calcular().Count)
        Assert.Equal(New Double() {0.61, 0.26, 0.43, 0.23}, Coluna(f.GridPressao, 7))
        Assert.Equal(New Double() {99.39, 99.13, 98.7, 99.16}, Coluna(f.GridPressao, 4))
    End Sub

    <Fact>
    Public Sub CancelarNoAvisoNaoCalcula()
        Rede(False)
        ' Cancel stops at the save warning, so only that message is seen and no flows are written.
        Assert.Single(Calcular(DialogResult.Cancel))
        Assert.Equal(New Double() {0, 0, 0, 0}, Coluna(f.GridVazoes, 1))
    End Sub

    <Fact>
    Public Sub CalcularSemVazaoEmMarcha()
        Contar("4", "3")
        Assert.Equal({Incorreta & "Entre com valor de vazão em marcha."}, Calcular())
    End Sub

    <Fact>
    Public Sub CalcularComDuasOrigens()
        Rede(False)
        ' Section 2 is rebuilt with other node choices. After that, the calculation refuses the
        ' section layout.
        Responder(Sub()
                      f.SSTab1.SelectedIndex = 1
                      f.Trecho.SelectedIndex = 1 : f.No2.SelectedIndex = 2 : f.No1.SelectedIndex = 1
                      f.Comcriatrecho.PerformClick()
                  End Sub)
        Assert.Equal({Incorreta & "Entre com os trechos adequadamente."}, Calcular())
    End Sub

    <Fact>
    Public Sub CalcularComNoAcimaDaOrigem()
        Montar({"100", "90", "105"}, False, -1, {"300", "200"}, {"100", "75"})
        Responder(Sub()
                      f.Textqm.Text = "0.005" : f.Commandgeral.PerformClick()
                  End Sub)
        Dim vistas = Calcular()
        ' As the window closes, Mono validates every box; the empty ones answer after the message.
        Assert.Equal(Incorreta & "Entre com valores apropriados para as cotas.", vistas(2))
        Assert.All(vistas.Skip(3), Sub(v) Assert.Equal(Incorreta & "Entre com valores numéricos.", v))
        Assert.True(f.IsDisposed)
        ' The form is disposed, but the default instance's backing field still holds it, and no
        ' window of its type remains open.
        Assert.Same(f, Forms.m_frmRedesRamificadas)
        Assert.Empty(Application.OpenForms.OfType(Of frmRedesRamificadas)())
    End Sub

    <Fact>
    Public Sub AbrirArquivoRed()
        Dim nome = IO.Path.Combine(IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), "MiviLorRedes")).FullName, "rede")
        ' The file holds 4 and 3, which become the node and section row counts, followed by two
        ' flags.
        IO.File.WriteAllText(nome & ".Red", "4" & vbCrLf & "3" & vbCrLf & "True" & vbCrLf & "False" & vbCrLf)
        f.DialogredeOpen.FileName = nome & ".Red"
        ' Responder only handles message boxes. A separate, slower timer therefore presses the
        ' accept button of the "Abrir..." dialog, which under Mono is a form in OpenForms.
        Dim relogio As New Timer With {.Interval = 300}
        AddHandler relogio.Tick, Sub()
                                     For Each d As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                         If d.Text = "Abrir..." Then d.AcceptButton.PerformClick()
                                     Next
                                 End Sub
        relogio.Start()
        Dim vistas = Responder(Sub() f.Comab.PerformClick(), DialogResult.No)
        relogio.Dispose()
        Assert.Equal({"Confirmação de substituição de dados!: Deseja salvar este arquivo?"}, vistas)
        ' The title shows the chosen path without the .Red extension. The save question before
        ' loading was answered No.
        Assert.Equal("REDES RAMIFICADAS - " & nome, f.Text)
        Assert.Equal(4, f.GridNos.Rows.Count)
        Assert.Equal(3, f.GridTrechos.Rows.Count)
    End Sub

    <Fact>
    Public Sub Siglas()
        Responder(Sub() f.Comsig.PerformClick())
        Assert.True(Forms.frmRedesRamificadasSiglas.Visible)
        Responder(Sub() Forms.frmRedesRamificadasSiglas.Close())
    End Sub

    <Fact>
    Public Sub Fechar()
        ' Command6 disposes the form, so Dispose later skips its own Close.
        Responder(Sub() f.Command6.PerformClick())
        Assert.True(f.IsDisposed)
    End Sub

    <Fact>
    Public Sub CalcularDeNovoComOutraVazaoEmMarcha()
        RedeComRamais()
        Calcular()
        ' RedeComRamais gives sections 1-2, 2-3, 2-4 and 4-5. Section 4 carries 4+2 = 6 l/s,
        ' section 3 carries 6+1.75 = 7.75 l/s, section 2 carries 3+1.8 = 4.8 l/s, and section 1
        ' carries 4.8+7.75+1.6 = 14.15 l/s.
        Assert.Equal(New Double() {14.15, 4.8, 7.75, 6}, Coluna(f.GridVazoes, 1))
        f.SSTab1.SelectedIndex = 2 : f.Combotre.SelectedIndex = 0 : f.Textqm.Text = "0.01" : f.Commandesp.PerformClick()
        Assert.Equal(2, Calcular().Count)
        ' A second run recomputes everything rather than adding to the first. Raising section 1's
        ' rate to 0.01 only changes its own loss from 1.6 to 4 l/s, giving 12.55+4 = 16.55 l/s,
        ' while the other sections are unchanged.
        Assert.Equal(New Double() {16.55, 4.8, 7.75, 6}, Coluna(f.GridVazoes, 1))
        Assert.Equal(New Double() {4, 1.8, 1.75, 2}, Coluna(f.GridVazoes, 2))
        Assert.Equal(New Double() {12.55, 3, 6, 4}, Coluna(f.GridVazoes, 3))
        Assert.Equal(New Double() {14.55, 3.9, 6.88, 5}, Coluna(f.GridVazoes, 4))
        Assert.Equal(New Double() {0.48, 0.97, 0.43, 1.28}, Coluna(f.GridPressao, 7))
        ' The heads chain from node 2 (99.52) into both branches: 99.52−0.97 = 98.55 and
        ' 99.52−0.43 = 99.09, then 99.09−1.28 = 97.81. The pressures subtract ground levels, for
        ' example 97.81−70 = 27.81.
        Assert.Equal(New Double() {99.52, 98.55, 99.09, 97.81}, Coluna(f.GridPressao, 4))
        Assert.Equal(New Double() {19.52, 23.55, 21.09, 27.81}, Coluna(f.GridPressao, 6))
    End Sub

End Class
