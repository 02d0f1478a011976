Imports Xunit

Public Class SecoesIrregularesTests

    <Fact>
    Public Sub UniformeFiltraOCoeficienteEGuardaAsAbas()
        Dim f = Forms.frmSecoesIrregularesUniforme
        ' The workbook with the macros is not here: the form shows Excel's message and opens.
        Assert.StartsWith("Aviso: '", Assert.Single(Responder(Sub() f.Show())))
        Assert.True(f.Visible)
        Dim tecla = Function(c As Char)
                        Dim e As New KeyPressEventArgs(c)
                        GetType(Control).GetMethod("OnKeyPress", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f.coefplan, {e})
                        Return e.KeyChar
                    End Function
        f.btnOk.Enabled = True
        Assert.Equal(","c, tecla("."c))
        Assert.False(f.btnOk.Enabled)
        Assert.Equal(Chr(0), tecla("a"c))
        f.coefplan.Text = "0,5"
        Assert.Equal(Chr(0), tecla(","c))

        f.txtVariavel01.Text = ""
        Dim vistas = Responder(Sub() f.TabControl.SelectedIndex = 1)
        Assert.Equal({"Aviso!: Entrada incompleta de dados!"}, vistas)
        Assert.Equal(0, f.TabControl.SelectedIndex)
        f.Dispose()
    End Sub

End Class
