Imports Xunit

Public Class SecoesIrregularesCriticoTests

    <Fact>
    Public Sub CriticoAbreSemAPlanilha()
        ' The workbook with the macros is not here: the form shows Excel's message and opens.
        Dim f As New frmSecoesIrregularesCritico
        Dim vistas = Responder(Sub() f.Show())
        Assert.Single(vistas)
        Assert.StartsWith("Aviso: '", vistas(0))
        Assert.True(f.Visible)

        ' A lone decimal comma is refused with a message in both modes, not a crash.
        For Each modo In {f.optVazao, f.optProfundidade}
            modo.Checked = True
            f.txtVariavel01.Text = ","
            Assert.Equal({"Aviso: Entrada de dados incorreta."}, Responder(Sub() f.btnCalcular.PerformClick()))
        Next
        f.Close()
    End Sub

    <Fact>
    Public Sub CriticoLeAVirgulaComoDecimal()
        ' Where the culture's separator is a point, 0,25 m lies below the section's lowest point
        ' (0.3 m), not 25 m above its bank.
        Dim cultura = Threading.Thread.CurrentThread.CurrentCulture
        Threading.Thread.CurrentThread.CurrentCulture = Globalization.CultureInfo.InvariantCulture
        Dim f As New frmSecoesIrregularesCritico
        Try
            Responder(Sub() f.Show())
            Dim campo = Sub(nome As String, valor As Double) f.GetType().GetField(nome, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).SetValue(f, valor)
            campo("minpt", 0.3) : campo("maxprof", 2)
            f.optVazao.Checked = True
            f.txtVariavel01.Text = "0,25"
            Assert.Equal({"Aviso: Entrada de dados incorreta."}, Responder(Sub() f.btnCalcular.PerformClick()))
        Finally
            f.Close()
            Threading.Thread.CurrentThread.CurrentCulture = cultura
        End Try
    End Sub

    <Fact>
    Public Sub TabelaDeManningDaRochaSemRevestimento()
        Dim f As New frmSecoesIrregularesTabMPP
        f.Show()
        f.optsr_TM_artificial.Checked = True
        f.cbosr_TM_1.SelectedIndex = 6
        Assert.Equal("Rocha sem revestimento", f.cbosr_TM_1.Text)
        Assert.Equal({CStr(0.025), CStr(0.035), CStr(0.04)}, {f.lblsr_TM_11.Text, f.lblsr_TM_22.Text, f.lblsr_TM_33.Text})

        ' A value chosen for the previous entry can't be inserted once another entry is picked.
        f.optsr_TM_3.Checked = True
        Assert.True(f.cmdsr_TM_Inserir.Enabled)
        f.cbosr_TM_1.SelectedIndex = 0
        Assert.False(f.cmdsr_TM_Inserir.Enabled)
        f.Close()
    End Sub

End Class
