Imports Xunit

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Answers the message boxes that a user action opens. Under Mono a message box is a form of type
''' MessageBoxForm in Application.OpenForms; a timer finds it, notes its title and text, and closes
''' it with the given answer.
''' </summary>
Public Module Mensagens

    ''' <summary>The program's default form instances, as its own code reaches them.</summary>
    Friend ReadOnly Property Forms As My.MyProject.MyForms
        Get
            Return My.MyProject.Forms
        End Get
    End Property

    Public Function Responder(ByVal acao As Action, Optional ByVal resposta As DialogResult = DialogResult.OK) As List(Of String)
        Dim vistas As New List(Of String)
        Dim relogio As New Timer With {.Interval = 20}
        AddHandler relogio.Tick, Sub()
                                     For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                         If f.GetType().Name = "MessageBoxForm" AndAlso f.Visible Then
                                             Dim texto = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                                             vistas.Add(f.Text & ": " & CStr(texto?.GetValue(f)))
                                             f.DialogResult = resposta
                                         End If
                                     Next
                                 End Sub
        relogio.Start()
        Try
            acao()
            Bombear()
        Finally
            relogio.Dispose()
        End Try
        Return vistas
    End Function

    ''' <summary>
    ''' Presses an export button, checks the program's question, answers it and returns what the
    ''' visible Excel stand-in printed (nothing when the answer is No).
    ''' </summary>
    Public Function Exportar(ByVal botao As Button, Optional ByVal resposta As DialogResult = DialogResult.Yes) As String
        Dim saida As New IO.StringWriter, antes = Console.Out
        Console.SetOut(saida)
        Try
            Assert.Equal({"Aviso!: Deseja exportar o relatório para uma planilha do Excel?"}, Responder(Sub() botao.PerformClick(), resposta))
        Finally
            Console.SetOut(antes)
        End Try
        Return saida.ToString()
    End Function

    ''' <summary>Sends one typed key to the box's KeyPress handlers; returns the key they leave.</summary>
    Public Function Teclar(ByVal caixa As Control, ByVal c As Char) As Char
        Dim e As New KeyPressEventArgs(c)
        GetType(Control).GetMethod("OnKeyPress", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(caixa, {e})
        Return e.KeyChar
    End Function

    ''' <summary>Lets timers tick for a short, bounded time.</summary>
    Public Sub Bombear(Optional ByVal ms As Integer = 100)
        Dim fim = DateTime.Now.AddMilliseconds(ms)
        While DateTime.Now < fim
            Application.DoEvents()
            Threading.Thread.Sleep(5)
        End While
    End Sub

End Module
