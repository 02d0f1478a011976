Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6

Module Diversos

    Public Const vk_TAB As Integer = 9
    Public Declare Function ShellExecute Lib "Shell32.dll" Alias "ShellExecuteA" (ByVal hwnd As Integer, ByVal lpOperation As String, ByVal lpFile As String, ByVal lpParameters As String, ByVal lpDirectory As String, ByVal nShowCmd As Integer) As Integer
    Private Declare Sub keybd_event Lib "user32" (ByVal bVk As Byte, ByVal bScan As Byte, ByVal dwflags As Integer, ByVal dwExtraInfo As Integer)
    Public Structure FontePrnTip
        Dim Nome As String
        Dim Tamanho As Single
        Dim Bold As Byte
        Dim Italico As Byte
        Dim Riscado As Byte
        Dim Sublinhado As Byte
    End Structure
    Private Declare Function WritePrivateProfileString Lib "kernel32" Alias "WritePrivateProfileStringA" (ByVal lpApplicationName As String, ByVal lpKeyName As String, ByVal lpString As String, ByVal lpFileName As String) As Integer
    Private Declare Function GetPrivateProfileString Lib "kernel32" Alias "GetPrivateProfileStringA" (ByVal lpApplicationName As String, ByVal lpKeyName As String, ByVal lpDefault As String, ByVal lpReturnedString As String, ByVal nSize As Integer, ByVal lpFileName As String) As Integer
    ''' <summary>
    ''' Holds the font last passed to IniciaImpressora.
    ''' </summary>
    Public PRNdados As FontePrnTip
    Public JA_AltLinha As Single, JA_TamFolha As Single
    Public JA_LinPorPag As Short
    Public Function LeIniUsu(ByVal Secao As String, ByVal Paragrafo As String, ByVal Arquivo As String) As String
        'UPGRADE_WARNING: Dim has a new behavior. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="92AFD5FA-8D6D-48AE-ACAF-3E0AF3B58583"'
        Dim RetS As New VB6.FixedLengthString(160)
        'UPGRADE_WARNING: Dim has a new behavior. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="92AFD5FA-8D6D-48AE-ACAF-3E0AF3B58583"'
        Dim RetLS As New VB6.FixedLengthString(160)
        Dim RetI As Short
        RetS.Value = "ERRO"
        ' When the section or key is missing, the default "ERRO" lands in the buffer. The buffer
        ' is 160 characters, so at most 159 are read and longer values are cut.
        RetI = GetPrivateProfileString(Secao, Paragrafo, RetS.Value, RetLS.Value, Len(RetLS.Value), Arquivo)
        ' A missing key and a stored value that itself starts with ERRO both come back as an empty
        ' string.
        If Left(RetLS.Value, 4) = "ERRO" Then
            LeIniUsu = ""
        Else
            LeIniUsu = EliminaNull(RetLS.Value)
        End If
    End Function

    Public Function EliminaNull(ByVal Texto As String) As String
        Dim i As Short
        ' The API leaves a null terminator after the text, with the rest of the fixed buffer
        ' behind it, and everything from the first null on is dropped. Text without a null is
        ' returned unchanged.
        i = InStr(Texto, vbNullChar)
        If i Then
            EliminaNull = Left(Texto, i - 1)
        Else
            EliminaNull = Texto
        End If
    End Function

    Public Function GravaIniUsu(ByVal Secao As String, ByVal Paragrafo As String, ByVal Texto As String, ByVal Arquivo As String) As Short
        GravaIniUsu = WritePrivateProfileString(Secao, Paragrafo, Texto, Arquivo)
    End Function

    Public Sub FinalImpressao(ByRef P)
        P.EndDoc()
        ' Orientation goes back to portrait after each document, so the next job does not inherit
        ' landscape.
        P.Orientation = PrinterObjectConstants.vbPRORPortrait
    End Sub
    Public Sub EnviaEmail(ByRef Endereço As String, ByRef Janela As Object)
        Dim Dummy As String
        Dim ret As Integer
        Dummy = vbNullString
        ret = ShellExecute(Janela.hwnd, "open", "mailto:" + Endereço, "", Dummy, 1)
        ' ShellExecute returns a value above 32 on success. 32 or less means no handler opened the
        ' mailto link.
        If ret <= 32 Then
            Beep()
            MsgBox("Sua configuração não lhe permite emitir correspondências.", MsgBoxStyle.Information, Endereço)
        End If
    End Sub
    Public Sub Imprime(ByRef P As Object, ByVal Texto As String, ByVal Coluna As Short, ByVal Justificação As String, ByVal TotColunas As Short, ByVal X As Single, ByVal Y As Single)

' Retry jumps back here, so the position is recomputed and CurrentY reset before the text is
' printed again. Abort and Ignore both return without printing.
Tenta:
        Select Case Justificação
            ' E puts the text's left edge on the column boundary, and D puts its right edge there
            ' by subtracting the text width. Any other code keeps the current CurrentX. The
            ' boundary is X + Coluna * (ScaleWidth - X) / TotColunas: with X = 500, ScaleWidth =
            ' 11500 and TotColunas = 10, column 3 lies at 3800.
            Case "E"
                'UPGRADE_WARNING: Couldn't resolve default property of object P.CurrentX. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
                P.CurrentX = X + ((Coluna * (P.ScaleWidth - X)) / TotColunas)
            Case "D"
                'UPGRADE_WARNING: Couldn't resolve default property of object P.CurrentX. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
                P.CurrentX = X + ((Coluna * (P.ScaleWidth - X)) / TotColunas) - P.TextWidth(Texto)
        End Select
        'UPGRADE_WARNING: Couldn't resolve default property of object P.CurrentY. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
        P.CurrentY = Y
        Dim Resp As Short
        On Error Resume Next
        ' Cleared first so an error left from earlier cannot bring up the printer dialog.
        Err.Clear()
        'UPGRADE_WARNING: Couldn't resolve default property of object P.Print. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
        P.Print(Texto)
        If Err.Number <> 0 Then
            Beep()
            'UPGRADE_WARNING: Couldn't resolve default property of object P.DeviceName. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
            Resp = MsgBox("Erro de impressão." & vbLf & "Verifique a sua impressora.", MsgBoxStyle.AbortRetryIgnore + MsgBoxStyle.Exclamation, P.DeviceName)
            If Resp = MsgBoxResult.Retry Then
                GoTo Tenta
            End If
        End If
        On Error GoTo 0
    End Sub
    ''' <summary>
    ''' DrawMode is set again after NewPage, to the same value IniciaImpressora uses.
    ''' </summary>
    Public Sub NovaPagina(ByRef P)
        'UPGRADE_WARNING: Couldn't resolve default property of object P.NewPage. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
        P.NewPage()
        'UPGRADE_WARNING: Couldn't resolve default property of object P.DrawMode. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
        P.DrawMode = vbBlackness
    End Sub
    ''' <summary>
    ''' The ByRef parameters JA_AltLinha, JA_TamFolha and JA_LinPorPag hide the module fields of the
    ''' same names, so results go to whatever variables the caller passes. Returns True on every
    ''' path.
    ''' </summary>
    Public Function IniciaImpressora(ByRef P As Object, ByRef FPbold As Boolean, ByRef FPitalico As Boolean, ByRef FPriscado As Boolean, ByRef FPsublinhado As Boolean, ByRef FPnome As String, ByRef FPtamanho As Single, ByRef JA_AltLinha As Single, ByRef JA_TamFolha As Single, ByRef JA_LinPorPag As Short, ByVal JA_Mg_Topo As Short, ByVal JA_Mg_Pe As Short, ByVal Normal As Boolean) As Boolean
        'UPGRADE_WARNING: Couldn't resolve default property of object PRNdados. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
        PRNdados.Bold = FPbold
        'UPGRADE_WARNING: Couldn't resolve default property of object PRNdados. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
        PRNdados.Italico = FPitalico
        'UPGRADE_WARNING: Couldn't resolve default property of object PRNdados. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
        PRNdados.Riscado = FPriscado
        'UPGRADE_WARNING: Couldn't resolve default property of object PRNdados. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
        PRNdados.Sublinhado = FPsublinhado
        'UPGRADE_WARNING: Couldn't resolve default property of object PRNdados. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
        PRNdados.Nome = FPnome
        'UPGRADE_WARNING: Couldn't resolve default property of object PRNdados. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
        PRNdados.Tamanho = FPtamanho
        MudaFontePrn(P, FPbold, FPitalico, FPriscado, FPsublinhado, FPnome, FPtamanho)
        'UPGRADE_WARNING: Couldn't resolve default property of object P.DrawMode. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
        P.DrawMode = vbBlackness
        'UPGRADE_WARNING: Couldn't resolve default property of object JA_AltLinha. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
        JA_AltLinha = P.TextHeight("Teste")
        'UPGRADE_WARNING: Couldn't resolve default property of object P.ScaleHeight. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
        'UPGRADE_WARNING: Couldn't resolve default property of object JA_TamFolha. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
        JA_TamFolha = P.ScaleHeight - (JA_Mg_Topo * 56.7) - (JA_Mg_Pe * 56.7)
        'UPGRADE_WARNING: Couldn't resolve default property of object JA_LinPorPag. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
        JA_LinPorPag = Int(JA_TamFolha / JA_AltLinha)
        IniciaImpressora = True
    End Function
    ''' <summary>
    ''' Font flags are set first. Size and name are then applied through an interim font taken from
    ''' P.Fonts(0), with the size set again after each name change. Each Print("") emits a line and
    ''' moves CurrentY, so callers set CurrentY before printing.
    ''' </summary>
    Public Sub MudaFontePrn(ByRef P As Object, ByRef FPbold As Boolean, ByRef FPitalico As Boolean, ByRef FPriscado As Boolean, ByRef FPsublinhado As Boolean, ByRef FPnome As String, ByRef FPtamanho As Single)
        'UPGRADE_WARNING: Couldn't resolve default property of object P.Font. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
        P.Font.Bold = FPbold
        'UPGRADE_WARNING: Couldn't resolve default property of object P.Font. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
        P.Font.Italic = FPitalico
        'UPGRADE_WARNING: Couldn't resolve default property of object P.Font. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
        P.Font.Strikethrough = FPriscado
        'UPGRADE_WARNING: Couldn't resolve default property of object P.Font. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
        P.Font.Underline = FPsublinhado
        'UPGRADE_WARNING: Couldn't resolve default property of object P.Font. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
        P.Font.Size = 10 'Força tamanho para setar nome da fonte
        'UPGRADE_WARNING: Couldn't resolve default property of object P.Font. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
        P.Font.Name = P.Fonts(0) 'Qq fonte, só para ter nome válido
        'UPGRADE_WARNING: Couldn't resolve default property of object P.Font. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
        P.Font.Size = 10
        'UPGRADE_WARNING: Couldn't resolve default property of object P.Print. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
        P.Print("")
        'UPGRADE_WARNING: Couldn't resolve default property of object P.Font. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
        P.Font.Size = FPtamanho
        'UPGRADE_WARNING: Couldn't resolve default property of object P.Font. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
        P.Font.Name = FPnome
        'UPGRADE_WARNING: Couldn't resolve default property of object P.Font. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
        P.Font.Size = FPtamanho
        'UPGRADE_WARNING: Couldn't resolve default property of object P.Print. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
        P.Print("")
    End Sub
    ''' <summary>
    ''' Draws a rule at height Y between the boundaries of columns ColunaIni and ColunaFin, computed
    ''' as in Imprime. DrawWidth is 4 for the line and is always left at 1 afterwards, whatever it
    ''' was before.
    ''' </summary>
    Public Sub PassaTraco(ByRef P As Object, ByVal ColunaIni As Short, ByVal ColunaFin As Short, ByVal TotColunas As Short, ByVal X As Double, ByVal Y As Double)
        Dim x1 As Single, x2 As Single
        x1 = CSng(X) + ((ColunaIni * (P.ScaleWidth - CSng(X))) / TotColunas)
        x2 = CSng(X) + ((ColunaFin * (P.ScaleWidth - CSng(X))) / TotColunas)
        'UPGRADE_WARNING: Couldn't resolve default property of object P.CurrentY. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
        P.CurrentY = CSng(Y)
        'UPGRADE_WARNING: Couldn't resolve default property of object P.DrawWidth. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
        P.DrawWidth = 4
        'UPGRADE_WARNING: Couldn't resolve default property of object P.CurrentY. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
        P.Line(x1, P.CurrentY, x2, CSng(Y)) ' Passa traço sublinhado
        'UPGRADE_WARNING: Couldn't resolve default property of object P.DrawWidth. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
        P.DrawWidth = 1
    End Sub
    Public Sub DesRetangulo(ByRef P As Object, ByRef CseY As Short, ByRef CseX As Short, ByRef CidY As Short, ByRef CidX As Short, ByRef TotCol As Short, ByRef TotLin As Short, ByRef MEsq As Single, ByRef MTop As Single)
        Dim px1 As Single, px2 As Single, py1 As Single, py2 As Single
        Dim Ps As Object = vbNullString
        ' Columns split the width right of MEsq into TotCol parts, and rows split the height below
        ' MTop into TotLin parts. With MEsq = 500, ScaleWidth = 10500, TotCol = 20 and CseX = 4,
        ' px1 = 2500. DrawWidth ends at 1 as in PassaTraco.
        px1 = MEsq + (CSng(CseX) * (P.ScaleWidth - MEsq) / TotCol) : px2 = MEsq + (CSng(CidX) * (P.ScaleWidth - MEsq) / TotCol)
        py1 = MTop + (CSng(CseY) * (P.ScaleHeight - MTop) / TotLin) : py2 = MTop + (CSng(CidY) * (P.ScaleHeight - MTop) / TotLin)
        'UPGRADE_WARNING: Couldn't resolve default property of object P.DrawWidth. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
        P.DrawWidth = 4
        P.Line(px1, py1, px2, py2, P.ForeColor, True)
        'UPGRADE_WARNING: Couldn't resolve default property of object P.DrawWidth. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
        P.DrawWidth = 1
    End Sub

    Public Sub ApertouTeclaNum(ByRef Tecla As Short, ByRef Menor As Object, ByRef Maior As Object, ByRef Virgula As Byte, ByRef Campo As Object)
        Tecla = TestaCampoNumerico(Tecla, Menor, Maior, Virgula, Campo.Text)
        ' 999 is above any character code, so it can only mean the value passed on Enter. The key
        ' is then cancelled and a Tab press (virtual key 9, as vk_TAB) is sent so focus moves on.
        ' A return of 0 discards the key.
        If Tecla = 999 Then
            Tecla = 0
            keybd_event(9, &H0S, 0, 0)
        End If
    End Sub

    Public Function TestaCampoNumerico(ByVal KeyAscii As Short, ByVal MIN_VALUE As Object, ByVal MAX_VALUE As Object, ByVal DECIMAL_OK As Byte, ByVal Campo As String) As Short

        Dim sChar As String
        If KeyAscii = System.Windows.Forms.Keys.Enter Then
            ' Val reads the leading number of the text, so an empty field counts as 0 and is
            ' checked against the limits like any other value.
            If Val(Campo) < MIN_VALUE Or Val(Campo) > MAX_VALUE Then
                Beep()
                If Val(Campo) < MIN_VALUE Then
                    MsgBox("O Valor Mínimo aceito neste campo é: " & VB6.Format(MIN_VALUE, "###,###,###,##0.000000"), MsgBoxStyle.Information, "Valor mínimo ultrapassado")
                Else
                    MsgBox("O Valor Máximo aceito neste campo é: " & VB6.Format(MAX_VALUE, "###,###,###,##0.000000"), MsgBoxStyle.Information, "Valor máximo ultrapassado")
                End If
                TestaCampoNumerico = 0
            Else
                TestaCampoNumerico = 999 'Retorna uma tecla qq maior que 128 para que o Piloto possa verificar se o caracter é ENTER
            End If

        Else
            sChar = Chr(KeyAscii)
            Select Case sChar
                Case "0" To "9"
                    TestaCampoNumerico = KeyAscii
                Case ".", ","
                    If Not DECIMAL_OK Then
                        Beep()
                        TestaCampoNumerico = 0
                    Else
                        If InStr(Campo, ".") Then
                            Beep()
                            TestaCampoNumerico = 0
                            Exit Function
                        ElseIf InStr(Campo, ",") Then
                            Beep()
                            TestaCampoNumerico = 0
                            Exit Function
                        End If
                        ' Either separator is returned as a period, because Val only reads "." as
                        ' the decimal point. A comma in the field would cut the value at it when
                        ' it is checked on Enter.
                        TestaCampoNumerico = Asc(".")
                    End If
                Case "-"
                    ' Only one minus sign may be in the field.
                    If InStr(Campo, "-") Then
                        Beep()
                        TestaCampoNumerico = 0
                    Else
                        TestaCampoNumerico = Asc("-")
                    End If
                Case Chr(System.Windows.Forms.Keys.Back)
                    TestaCampoNumerico = KeyAscii
                Case Else
                    Beep()
                    TestaCampoNumerico = 0
            End Select
        End If
    End Function

    Public Sub ApertouTeclaDt(ByRef Tecla As Short, ByVal Menor As String, ByVal Maior As String, ByVal Campo As Object)
        Dim CampoInvalido As Byte
        Dim MenorDt As Date
        Dim MaiorDt As Date
        Dim DataTeste As Date
        ' Menor and Maior are converted from text in the current culture. A string that is not a
        ' date throws here, before the key is looked at.
        MenorDt = Menor
        MaiorDt = Maior
        If Tecla = System.Windows.Forms.Keys.Enter Then
            On Error Resume Next
            ' The typed digits are read as a number and laid out as dd/mm/yyyy. Val drops a
            ' leading zero, and the "00" mask puts it back, so seven digits still give a two-digit
            ' day.
            DataTeste = CDate(VB6.Format(Val(Campo), "00/00/0000"))
            If Err.Number <> 0 Then
                CampoInvalido = 0
            Else
                ' CampoInvalido is 255 when the text parsed as a date and 0 when CDate failed. The
                ' If below treats nonzero as a usable date.
                CampoInvalido = 255
            End If
            On Error GoTo 0
            If CampoInvalido Then
                ' CDate reads the formatted text in the current culture, so the digits count as
                ' day then month only where that culture puts the day first.
                If CDate(VB6.Format(Val(Campo), "00/00/0000")) < MenorDt Or CDate(VB6.Format(Val(Campo), "00/00/0000")) > MaiorDt Then
                    Beep()
                    If CDate(VB6.Format(Val(Campo), "00/00/0000")) < MenorDt Then
                        MsgBox("A menor Data aceita neste campo é: " & VB6.Format(MenorDt, "dd/mm/yyyy"), MsgBoxStyle.Information, "Limite inferior não respeitado")
                    Else
                        MsgBox("A maior Data aceita neste campo é: " & VB6.Format(MaiorDt, "dd/mm/yyyy"), MsgBoxStyle.Information, "Limite superior não respeitado")
                    End If
                    Tecla = 888
                Else
                    Tecla = 999 'Retorna uma tecla qq maior que 128 para que o Piloto possa verificar se o caracter é ENTER
                End If
            Else
                ' An empty or all-zero field formats to 00/00/0000 and is let through as a blank
                ' date. Any other text that failed to parse is rejected, and 888 keeps focus in
                ' the field.
                If VB6.Format(Val(Campo), "00/00/0000") <> "00/00/0000" Then
                    Beep()
                    MsgBox("Data inválida.", MsgBoxStyle.Information, VB6.Format(Val(Campo), "00/00/0000"))
                    Tecla = 888
                Else
                    Tecla = 999 'Retorna uma tecla qq maior que 128 para que o Piloto possa verificar se o caracter é ENTER
                End If
            End If
        Else
            ' Only digits and Backspace pass, and slashes are refused, so dates are typed as bare
            ' ddmmyyyy digits.
            Select Case Chr(Tecla)
                Case "0" To "9"
                    Tecla = Tecla
                Case Chr(System.Windows.Forms.Keys.Back)
                    Tecla = Tecla
                Case Else
                    Beep()
                    Tecla = 0
            End Select
        End If

        ' 999 means Enter on an acceptable date: the key is dropped and a Tab press is sent to
        ' move focus. 888 only drops the key.
        If Tecla = 999 Then
            Tecla = 0
            keybd_event(9, &H0S, 0, 0)
        End If
        If Tecla = 888 Then
            Tecla = 0
        End If
    End Sub

    Public Sub ApertouTeclaStr(ByRef Tecla As Short)
        If Tecla = System.Windows.Forms.Keys.Enter Then
            Tecla = 0
            keybd_event(9, &H0S, 0, 0)
        End If
    End Sub

    Public Sub InicCampoDbl(ByRef Campo As Object, ByVal Tamanho As Object, ByVal Variavel As Object)
        Dim wPosVirgula As Short
        Dim Temp As String
        ' An empty field stays empty, so an unset value is not shown as 0.
        If Campo.Text <> "" Then
            Campo.Text = CStr(Variavel)
        End If
        Temp = Campo.Text
        wPosVirgula = InStr(Temp, ",")
        ' Only the first comma becomes a period, since CStr follows the current culture while Val
        ' and TestaCampoNumerico expect a period. 1234,5 becomes 1234.5.
        If wPosVirgula Then Mid(Temp, wPosVirgula, 1) = "."
        Campo.Text = Temp
        Campo.MaxLength = Tamanho
        ' The whole text is selected so the first keystroke replaces it.
        Campo.SelStart = 0
        Campo.SelLength = Len(Campo.Text)
    End Sub

    Public Sub InicCampoDt(ByRef Campo As Object, ByVal Variavel As Date)
        If Campo.Text <> "" Then
            ' Shown as eight bare digits to match MaxLength 8 and the digit-only keys
            ' ApertouTeclaDt accepts.
            Campo.Text = VB6.Format(Variavel, "ddmmyyyy")
        End If
        Campo.MaxLength = 8
        Campo.SelStart = 0
        Campo.SelLength = Len(Campo.Text)
    End Sub

    Public Sub InicCampoInt(ByRef Campo As Object, ByVal Tamanho As Object, ByVal Variavel As Object)
        If Campo.Text <> "" Then
            Campo.Text = CStr(Variavel)
        End If
        Campo.MaxLength = Tamanho
        Campo.SelStart = 0
        Campo.SelLength = Len(Campo.Text)
    End Sub

    Public Sub InicCampoStr(ByRef Campo As Object)
        Campo.SelStart = 0
        Campo.SelLength = Len(Campo.Text)
    End Sub

    Public Sub SaiCampoDt(ByRef Variavel As Date, ByVal Campo As Object)
        'Pode aceitar como parametro de entrada o formato: dd/mm/yyyy
        'Pode aceitar como parametro de entrada o formato: dd/mm/yy
        'Pode aceitar como parametro de entrada o formato: ddmmyyyy
        'Pode aceitar como parametro de entrada o formato: ddmmyy
        On Error Resume Next
        ' Cleared so an earlier error does not wipe the field.
        Err.Clear()
        ' Assigning the formatted text to a Date converts it in the current culture. If that
        ' fails, the date becomes the OLE Automation zero date and the field is cleared.
        Variavel = VB6.Format(Val(Campo.Text), "00/00/0000")
        If Err.Number <> 0 Then
            Variavel = Date.FromOADate(0)
            Campo.Text = ""
        Else
            ' MaxLength rises from 8 to 10 so the slashed form fits.
            Campo.MaxLength = 10
            Campo.Text = VB6.Format(Variavel, "dd/mm/yyyy")
        End If
        On Error GoTo 0
    End Sub

    Public Sub SaiCampoNum(ByRef Variavel As Object, ByVal Campo As Object, ByVal Tamanho As Byte, ByVal Formato As String)
        ' The value is taken from the raw text before it is reformatted, because Val stops at the
        ' first character it cannot read and would parse a formatted string with grouping
        ' separators short.
        Variavel = Val(Campo.Text)
        Campo.MaxLength = Tamanho
        Campo.Text = VB6.Format(Val(Campo.Text), Formato)
    End Sub

    Public Sub SaiCampoStr(ByRef Campo As Object, ByRef Variavel As String)
        Variavel = Campo.Text
    End Sub
End Module
