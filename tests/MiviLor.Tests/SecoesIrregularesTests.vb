Imports Xunit

Public Class SecoesIrregularesTests

    <Fact>
    Public Sub UniformeFiltraOCoeficienteEGuardaAsAbas()
        Dim f = Forms.frmSecoesIrregularesUniforme
        ' The workbook with the macros is not here: the form shows Excel's message and opens.
        Assert.StartsWith("Aviso: '", Assert.Single(Responder(Sub() f.Show())))
        Assert.True(f.Visible)
        f.btnOk.Enabled = True
        Assert.Equal(","c, Teclar(f.coefplan, "."c))
        Assert.False(f.btnOk.Enabled)
        Assert.Equal(Chr(0), Teclar(f.coefplan, "a"c))
        f.coefplan.Text = "0,5"
        Assert.Equal(Chr(0), Teclar(f.coefplan, ","c))

        f.txtVariavel01.Text = ""
        Dim vistas = Responder(Sub() f.TabControl.SelectedIndex = 1)
        Assert.Equal({"Aviso!: Entrada incompleta de dados!"}, vistas)
        Assert.Equal(0, f.TabControl.SelectedIndex)
        f.Dispose()
    End Sub

    <Fact>
    Public Sub UniformeLeAVirgulaComoDecimal()
        ' Where the culture's separator is a point, the comma that the boxes take is still a decimal
        ' comma: 0,25 m lies below the section's lowest point (0.3 m), not 25 m above its bank. Every
        ' mode that takes the depth refuses it.
        Dim cultura = Threading.Thread.CurrentThread.CurrentCulture
        Threading.Thread.CurrentThread.CurrentCulture = Globalization.CultureInfo.InvariantCulture
        Dim f As New frmSecoesIrregularesUniforme
        Try
            Responder(Sub() f.Show())
            Dim campo = Sub(nome As String, valor As Double) f.GetType().GetField(nome, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).SetValue(f, valor)
            campo("minpt", 0.3) : campo("maxprof", 2) : campo("maxvaz", 10)
            For Each modo In {f.optVazao, f.optCManning, f.optDeclividade}
                modo.Checked = True
                f.txtVariavel01.Text = "1" : f.txtVariavel02.Text = "0,25" : f.txtVariavel03.Text = "0,035"
                Assert.Equal({"Aviso: Entrada de dados incorreta."}, Responder(Sub() f.btnCalcular.PerformClick()))
                ' A lone decimal comma, here or in a floodplain box, is refused with the same message,
                ' not a crash.
                f.txtVariavel02.Text = ","
                Assert.Equal({"Aviso: Entrada de dados incorreta."}, Responder(Sub() f.btnCalcular.PerformClick()))
            Next
            f.CheckPlanice.Checked = True
            f.txtVariavel02.Text = "1" : f.txtVariavel04.Text = "," : f.txtVariavel05.Text = "1" : f.txtVariavel06.Text = "1" : f.coefplan.Text = "0,05"
            Assert.Equal({"Aviso: Entrada de dados incorreta."}, Responder(Sub() f.btnCalcular.PerformClick()))
        Finally
            f.Dispose()
            Threading.Thread.CurrentThread.CurrentCulture = cultura
        End Try
    End Sub

End Class
