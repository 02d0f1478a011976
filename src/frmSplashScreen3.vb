' Reads the Windows regional country name from the current user's International registry key and
' sets the global idioma to "Brasil" or "Ingles". Either way it then opens frmSplashScreen1.
' Resolucao checks the minimum screen size.
Option Explicit On

Imports Microsoft.Win32

Public Class frmSplashScreen3

    Private Sub frmSplashScreen3_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        'Chama a rotina de conferência das 
        'opções regionais para configurar 
        'as unidades de medida
        AlterarIdioma()
    End Sub

    Private Sub AlterarIdioma()

        Dim pais As String
        Dim pontoDecimal As String

        'Registro com o número no país
        Dim RegCountry As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("Control Panel\\International", True)

        If RegCountry Is Nothing Then
            ' Fallback path that is tried only when the first key cannot be opened.
            RegCountry = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("Control Panel\\International\\sCountry", True)
        End If

        pais = ""

        If Not RegCountry Is Nothing Then
            ' The default 0 is converted to the string "0" when the value is missing, which sends
            ' the code to the English branch.
            pais = RegCountry.GetValue("sCountry", 0)
            RegCountry.Close()
        End If

        ' Only an exact, case-sensitive "Brasil" selects Portuguese; any other country, or an
        ' unreadable key, selects "Ingles".
        If pais = "Brasil" Then
            idioma = "Brasil"
            frmSplashScreen1.Show()
        Else
            idioma = "Ingles"
            frmSplashScreen1.Show()
        End If

    End Sub
    Private Sub Resolucao()

        Dim ResolucaoX As Int32
        Dim ResolucaoY As Int32
        ResolucaoX = Screen.PrimaryScreen.Bounds.Width
        ResolucaoY = Screen.PrimaryScreen.Bounds.Height

        ' Both dimensions must meet the minimum; a 1024 x 768 screen fails on width alone.
        If ResolucaoX < 1080 Or ResolucaoY < 624 Then
            MessageBox.Show("A resolução do sistema não está adequada para a utilização do software. A configuração para o adequado funcionamento do software deve ser maior ou igual a 1080 x 624!", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End
        End If

    End Sub
End Class
