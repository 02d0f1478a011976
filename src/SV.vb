Imports System.Runtime.InteropServices
Imports System.Data.OleDb
Imports Microsoft.Office.Interop
Imports Microsoft.VisualBasic.FileIO
Module SV
    Public UnidadeAtual, UnidadeDLL As String
    Public DiretorioAtual, DiretorioDLL As String
    Public URL As String

    '================================'
    'Declaração da DLL do Saint-Venant'
    '================================'
    <DllImport("SaintVenant", EntryPoint:="StVenant", ExactSpelling:=True, _
          CharSet:=CharSet.Ansi, SetLastError:=True)> _
    Public Sub StVenant(ByRef TipoSeção As Integer, ByRef LargSeção As Double, ByRef DeclivParede As Double, ByRef Diâmetro As Double, ByRef Prof2Sec As Double, ByRef DeclivFundo As Double, ByRef Declividade As Double, ByRef Rugosidade As Double, ByRef ComprCanal As Double, ByRef TempoCalculo As Double, ByRef IntervTempo As Long, ByRef NrTrechos As Long, ByRef VazaoNormal As Double, ByRef CondContMon As Integer, ByRef VarContMon As Double, ByRef NrLinHidMon As Integer, ByRef HidrMontante As Double, ByRef CondContJus As Integer, ByRef VarContJus As Double, ByRef NrLinHidJus As Integer, ByRef HidrJusante As Double, ByRef NrMaxIter As Long, ByRef Tolerancia As Double, ByRef Teta As Double, ByRef Fi As Double, ByRef Resultado As Double, ByRef CalcOK As Long)
    End Sub

    Public ResFortan(,) As Double

    '=======================================================================================================================================================================================================================================================================================================================================================================================================================================================================
    'Caminho para diretório raiz e de trabalho
    '=======================================================================================================================================================================================================================================================================================================================================================================================================================================================================
    Public Sub IniciarPrograma()
        DiretorioAtual = CurDir()
        ' URL must already hold a folder path from GetURL. Without a drive colon, InStr returns 0
        ' and the drive is left empty.
        DiretorioDLL = URL
        ' The drive is the text before the first colon. For example, "D:\Sim" gives InStr = 2, so
        ' Left(…, 1) = "D".
        UnidadeAtual = Microsoft.VisualBasic.Left(DiretorioAtual, Math.Max(0, InStr(1, DiretorioAtual, ":", CompareMethod.Text) - 1)) 'Retorna á unidade do arquivo em execução
        UnidadeDLL = Microsoft.VisualBasic.Left(DiretorioDLL, Math.Max(0, InStr(1, DiretorioDLL, ":", CompareMethod.Text) - 1)) 'Retorna à unidade da DLL
    End Sub
    ''' <summary>
    ''' Pass True before calling StVenant and False afterwards. The native library then runs from
    ''' its own folder, and the program's folder is restored from what IniciarPrograma saved.
    ''' </summary>
    Public Sub PATH_DLL(ByVal PathDLL As Boolean)
        Select Case PathDLL
            Case Is = False 'Retorna para o diretório raiz do programa
                ' The drive only changes when the two drive letters differ, so IniciarPrograma
                ' must run first.
                If Not UnidadeAtual = UnidadeDLL Then ChDrive(UnidadeAtual)
                ChDir(DiretorioAtual)
            Case Is = True 'Deve ser chamada para redirecionar ao se diretório da DLL
                If Not UnidadeAtual = UnidadeDLL Then ChDrive(UnidadeDLL) 'Redireciona para unidade de trabalho caso seja diferente da unidade que está sendo executado o aplicativo
                ChDir(DiretorioDLL)
        End Select
    End Sub
    Public Sub GetURL()
        ' DirectoryPath is the executable's folder, so the library is expected to sit beside the
        ' program.
        URL = My.Application.Info.DirectoryPath
    End Sub
    '=======================================================================================================================================================================================================================================================================================================================================================================================================================================================================
End Module
