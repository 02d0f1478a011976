Imports Xunit

Public Class InicioTests

    <Fact>
    Public Sub OsSplashAbremPrincipalEApresentacao()
        Forms.frmSplashScreen3.Show()
        Bombear(3000)
        Assert.True(Forms.frmPrincipal.Visible)
        Assert.True(Forms.frmApresentação.Visible)
        Assert.False(Forms.frmSplashScreen3.Visible)
    End Sub

    <Fact>
    Public Sub MensagemDeUmFormularioEhRespondida()
        Dim vistas = Responder(Sub() MessageBox.Show("texto", "titulo"))
        Assert.Equal({"titulo: texto"}, vistas)
    End Sub

End Class
