Imports Xunit

''' <summary>
''' The tests here drive the program's startup forms, and the main form's focus handling, through
''' the program's own default form instances.
''' </summary>
Public Class InicioTests

    <Fact>
    Public Sub OsSplashAbremPrincipalEApresentacao()
        Forms.frmSplashScreen3.Show()
        ' Bombear lets the splash's timers tick for three seconds. By then the splash must have
        ' hidden itself and shown both frmPrincipal and frmApresentação.
        Bombear(3000)
        Assert.True(Forms.frmPrincipal.Visible)
        Assert.True(Forms.frmApresentação.Visible)
        Assert.False(Forms.frmSplashScreen3.Visible)
    End Sub

    <Fact>
    Public Sub FocoNaPrincipalEsvaziaAPastaDosTuneisSemFalharQuandoNaoHaArquivos()
        ' OnGotFocus is protected, so it is invoked through reflection to raise the main form's
        ' focus handling as a real focus change would.
        Dim foco = Sub() GetType(Control).GetMethod("OnGotFocus", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Forms.frmPrincipal, {EventArgs.Empty})
        Dim pasta = frmTuneisUniformes.path
        ' The focus handler runs three times: with no folder, with an empty folder and with one
        ' file. It must not fail in any of these cases, and it must leave the folder empty.
        If IO.Directory.Exists(pasta) Then IO.Directory.Delete(pasta, True)
        foco()
        IO.Directory.CreateDirectory(pasta)
        foco()
        IO.File.WriteAllText(IO.Path.Combine(pasta, "temp.txt"), "x")
        foco()
        Assert.Empty(IO.Directory.GetFiles(pasta))
    End Sub

End Class
