' Windows form where node and section data for a branched network are entered in grids, checked,
' and then passed through a fixed series of calculation routines. Section count, node count and
' the distributed-flow column in GridVazaoMarcha are shared by every handler. Two buttons fill
' that column: one for all sections at once, one for a single chosen section. Abrir picks a file,
' and Abrir1 reads the node and section counts from its first two lines, each going through its
' own button handler. The save buttons only show a notice.
Option Strict Off
Option Explicit On

Imports Microsoft.Office.Interop
Partial Friend Class frmRedesRamificadas
    Inherits System.Windows.Forms.Form

	''' <summary>
	''' Holds the flow value that Commandgeral copies to every section, or Commandesp writes to one
	''' section.
	''' </summary>
	Public WithEvents Textqm As System.Windows.Forms.TextBox
	Public WithEvents Trecho As System.Windows.Forms.ComboBox
	''' <summary>
	''' Comcal shows the tab at index 1 before validating, and sends the user to index 2 when a flow
	''' cell is blank.
	''' </summary>
	Public WithEvents SSTab1 As System.Windows.Forms.TabControl
	
	Private Sub Comcal_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Comcal.Click
		' Most of these locals are Object, so with Option Strict Off the comparisons and loop
		' bounds below are late-bound; node numbers read into Short variables are converted when
		' assigned.
		Dim i, k As Object
		Dim j As Object
		Dim a As Object
		Dim ad As Short
		Dim e As Object
		Dim o1b As String
		Dim n As Short
		Dim h As Short
		Dim g As Short
		Dim v As Object
		Dim j1 As Object
		Dim j2 As Object
		Dim nt As Object
		Dim nm, v1, v2, v4, v5, v6, v7, v8 As Object
		Dim v3 As Short
		Dim nrecho As Object
		Dim B As Object
		Dim C As Object
		Dim l As Object
		Dim l1 As Object
		Dim m As Object
		Dim m1 As Object
		Dim f As Object
		Dim v9, v10, v11, v12, v13, v14 As Object
		Dim B1, C1, B2, C2 As Object
		Dim Msg As String
		Dim v15, v16, v19, v20, v21, v22, v24, v25, v26, v27 As Object
		Dim v17, v18 As Short
		Dim v28, v23, ni, ni1 As Object
		Dim v29 As Short
		Dim S As Object

		' C1 keeps this empty value if every section's start node also appears as some section's
		' end node.
		C1 = vbNullString

		' B accumulates the total of all section lengths, starting from zero.
		B = 0

		' nrecho is the section count as text; the loops convert it to a number, so it bounds the
		' grid rows from 0 to nrecho - 1.
		nrecho = Textrecho.Text
		
		SSTab1.SelectedIndex = 1
		
		If Text1.Text = "" Then
			MsgBox("Entre com o número de nós.", MsgBoxStyle.Exclamation, "Entrada incorreta de dados!")
			Text1.Text = 3
			Text1.Focus()
			Exit Sub
		End If
		If Textrecho.Text = "" Then
			MsgBox("Entre com o número de nós.", MsgBoxStyle.Exclamation, "Entrada incorreta de dados!")
			Textrecho.Focus()
			Exit Sub
		End If

		' Under VB comparison a cell whose value is Nothing also equals "", so unfilled cells are
		' caught here.
		For k = 0 To nrecho - 1
			If GridVazaoMarcha.Item(1, k).Value = "" Then
				MsgBox("Entre com valor de vazão em marcha.", MsgBoxStyle.Exclamation, "Entrada incorreta de dados!")
				Exit Sub
			End If
		Next k
		For l1 = 0 To nrecho - 1
			If GridVazaoMarcha.Item(1, l1).Value = "" Then
				MsgBox("Entre com valor de vazão em marcha.", MsgBoxStyle.Exclamation, "Entrada incorreta de dados!")
				SSTab1.SelectedIndex = 2
				Textqm.Focus()
				Exit Sub
			End If
		Next l1
		''opções de fórmulas de perda de carga
		If Option1.Checked = False And Option2.Checked = False Then
			MsgBox("Selecione uma fórmula de perda de carga.", MsgBoxStyle.Exclamation, "Entrada incorreta de dados!")
			Option1.Checked = False
			Option1.Checked = False
			Option1.Focus()
			Exit Sub
		End If

		For a = 0 To GridTrechos.Rows.Count - 1
			If GridTrechos.Item(3, a).Value = "" Then
				MsgBox("Entre com o comprimento dos trechos.", MsgBoxStyle.Exclamation, "Entrada incorreta de dados!")
				Exit Sub
			End If
			' Each length cell is converted to Short before it is added, so a non-numeric cell
			' stops the handler with a conversion error rather than a message.
			B = B + CShort(GridTrechos.Item(3, a).Value)
		Next a

		' The start node of the first section; no later section may start from it.
		nm = GridTrechos.Item(1, 0).Value


		'Conexão única
		For m = 1 To nrecho - 1
			k = GridTrechos.Item(1, m).Value
			If nm = k Then
				MsgBox("Existe uma segunda Rede Ramificada interligada.", MsgBoxStyle.Exclamation, "Entrada incorreta de dados!")
				Exit Sub
			End If
		Next m

		'VERIFICANDO DUPLICAÇÃO DE TRECHOS
		For l = 0 To nrecho - 1
			v29 = GridTrechos.Item(1, l).Value 'NÓ INICIAL
			For l1 = 0 To nrecho - 1
				v18 = GridTrechos.Item(2, l1).Value 'NÓ FINAL
				If v29 = v18 Then Exit For
				If l1 = nrecho - 1 And (v29 <> v18) Then
					C1 = v29 ' automáticamente, o nó inicial deverá ser menor ou igual ao main
					GoTo 51
				End If
			Next l1
		Next l

51: For j1 = 0 To nrecho - 1
			v17 = GridTrechos.Item(1, j1).Value 'NÓ INICIAL
			For j2 = 0 To nrecho - 1
				v3 = GridTrechos.Item(2, j2).Value 'NÓ FINAL
				If v17 = v3 Then GoTo 75
				If j2 = nrecho - 1 And (v17 <> v3) Then
					B2 = v17
					Exit For
				End If
			Next j2
			If B2 <> C1 Then
				MsgBox("Entre com os trechos adequadamente.", MsgBoxStyle.Exclamation, "Entrada incorreta de dados!")
				GoTo 50
			End If
75: Next j1

		' AbortRetryIgnore (2) plus OkCancel (1) gives style 3, the Yes/No/Cancel buttons, with
		' Critical (16) on top for a total of 19. Cancel jumps to label 50 and ends without the
		' notice. Yes and No both fall through to it and to the calculation.
		Msg = MsgBox("É estritamente aconselhável salvar os dados de entrada antes de rodar o programa!", MsgBoxStyle.AbortRetryIgnore + MsgBoxStyle.OkCancel + MsgBoxStyle.Critical, "Aviso de entrada de dados!")
		o1b = Msg
		If o1b = vbYes Then
		ElseIf o1b = vbNo Then
		ElseIf o1b = vbCancel Then

			GoTo 50

		End If

		MessageBox.Show("O salvamento de dados de entrada está em desenvolvimento. Desculpe pelo transtorno.", "MiviLor", MessageBoxButtons.OK, MessageBoxIcon.Information)

		' The routines run in this order, each after the previous one returns; only the head-loss
		' step depends on which option is checked.
		Call CalQji()
		Call Confere()
		Call Caldia()
		If Option1.Checked = True Then Call Calhf1()
		If Option2.Checked = True Then Call Calhf2()
		Call CalUmax()
		Call ClassUmax()
		Call Pressao()
		' ClassPres is skipped when an earlier step has left the form disposed.
		If Not IsDisposed Then Call ClassPres()

50:
	End Sub
	
	Private Sub Comimp_Click()
		Dim rtd2 As Object
		Dim v As Object
		Dim nncasas As Object
		Dim d As Object
		Dim f As Object
		Dim A1 As Object
		rtd2 = vbNullString
		
	End Sub
	
	Private Sub Command10_Click()
		Me.Close()
	End Sub

	Private Sub Command2_Click()
	End Sub
	Private Sub Command4_Click()
		Me.Close()
	End Sub
	
	Private Sub Command5_Click()
		' OK closes the form; Cancel leaves it and its data untouched.
		Dim resp As Short = MsgBox("Clique em OK para cancelar e perder todos os dados.", MsgBoxStyle.Critical + MsgBoxStyle.OkCancel, "Alerta!")

		Select Case resp
			Case MsgBoxResult.Ok
				Me.Close()
				Me.Show()
			Case MsgBoxResult.Cancel


		End Select

	End Sub
	
	Private Sub Command6_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command6.Click
		Me.Close()
	End Sub
	
	Private Sub DataGrid1_Click()
		Dim MSHFlexGrid1 As Object

		MSHFlexGrid1 = vbNullString
		MSHFlexGrid1.ColumnCount = 2

	End Sub
	
	Private Sub Commandesp_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Commandesp.Click
		If Text1.Text = "" Then
			MsgBox("Entre com o número de nós.", MsgBoxStyle.Exclamation, "Entrada incorreta de dados!")
			Text1.Focus()
			Text1.Text = 3
			Exit Sub
		End If
		If Textrecho.Text = "" Then
			MsgBox("Entre com o número de nós.", MsgBoxStyle.Exclamation, "Entrada incorreta de dados!")
			Textrecho.Focus()
			Exit Sub
		End If
		
		If Combotre.SelectedIndex = -1 Then
			Combotre.Text = 1
			MsgBox("Selecione um trecho para entrada de vazão em marcha específica.", MsgBoxStyle.Exclamation, "Entrada incorreta de dados!")
		End If
		
		' Section n is in grid row n - 1. With nothing selected, the text is set to 1 and the
		' value is still written.
		GridVazaoMarcha.Item(1, CInt(Combotre.Text) - 1).Value = Textqm.Text
		
	End Sub
	
	Private Sub Commandgeral_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Commandgeral.Click
		Dim n8 As Object
		Dim j As Object
		Dim j1 As Object
		Dim n1 As Object
		Dim nrecho As Object
		
		
		If Text1.Text = "" Then
			MsgBox("Entre com o número de nós.", MsgBoxStyle.Exclamation, "Entrada incorreta de dados!")
			Text1.Text = 3
			Text1.Focus()
			Exit Sub
		End If
		If Textrecho.Text = "" Then
			MsgBox("Entre com o número de nós.", MsgBoxStyle.Exclamation, "Entrada incorreta de dados!")
			Textrecho.Focus()
			Exit Sub
		End If
		nrecho = Textrecho.Text

		If Textqm.Text = "" Then
			MsgBox("Entre com um valor mínimo de vazão em marcha.", MsgBoxStyle.Exclamation, "Entrada incorreta de dados!")
			Textqm.Text = 0.1
			Textqm.Focus()
			Exit Sub
		End If

		' This check follows the empty test because CDbl of an empty string throws instead of
		' returning zero.
		If CDbl(Textqm.Text) = 0 Then
			MsgBox("Entre com um valor mínimo de vazão em marcha.", MsgBoxStyle.Exclamation, "Entrada incorreta de dados!")
			Textqm.Text = 0.1
			Textqm.Focus()
			Exit Sub
		End If


		' Column 0 must be filled for every row before any flow value is written.
		For n1 = 0 To nrecho - 1
			If CStr(GridVazaoMarcha.Item(0, n1).Value) = "" Then
				MsgBox("Crie os trechos primeiramente.", MsgBoxStyle.Exclamation, "Entrada incorreta de dados!")
				Trecho.Focus()
				Exit Sub
			End If
		Next n1


		' Overwrites the flow cell of every section with the same text, including values entered
		' earlier per section.
		For n8 = 0 To nrecho - 1
			GridVazaoMarcha.Item(1, n8).Value = Textqm.Text
		Next n8
	End Sub
	
	Private Sub Commandsalvarco_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Commandsalvarco.Click
		MessageBox.Show("Em desenvolvimento", "MiviLor", MessageBoxButtons.OK, MessageBoxIcon.Information)
	End Sub
	
	Private Sub Comsal_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Comsal.Click
		MessageBox.Show("Em desenvolvimento", "MiviLor", MessageBoxButtons.OK, MessageBoxIcon.Information)
	End Sub
	
	Private Sub Comsig_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Comsig.Click
		frmRedesRamificadasSiglas.Show()
	End Sub
	
	
	''' <summary>
	''' Every path returns 0, so a caller cannot tell from the result whether a file was loaded.
	''' </summary>
	Function Abrir()
		Dim j As Object
		Dim o As Object
		Dim k As Object
		Dim cod As String
		
		' The styles add up to 3 + 32 = 35, Yes/No/Cancel with a question icon. Cancel returns
		' before the open dialog and No opens without saving. Yes requires both counts to be
		' filled before SalvarComo runs.
		cod = MsgBox("Deseja salvar este arquivo?", MsgBoxStyle.AbortRetryIgnore + MsgBoxStyle.OkCancel + MsgBoxStyle.Question, "Confirmação de substituição de dados!")
		Select Case cod
			Case vbYes
				If Text1.Text = "" Then
					MsgBox("Inicie a entrada de dados primeiro.", MsgBoxStyle.Exclamation, "Entrada incopleta de dados!")
					Return 0
				End If
				If Textrecho.Text = "" Then
					MsgBox("Inicie a entrada de dados primeiro.", MsgBoxStyle.Exclamation, "Entrada incopleta de dados!")
					Return 0
				End If
				Me.SalvarComo()
			Case vbNo
			Case vbCancel
				Return 0
			Case Else
		End Select
		
		' The same settings are applied to both the open and the save dialogs, so the save dialog
		' later starts at the file that was opened.
		DialogredeOpen.ShowReadOnly = False
		DialogredeOpen.CheckPathExists = True
		DialogredeSave.CheckPathExists = True
		DialogredeSave.OverwritePrompt = True
		
		' The second assignment replaces the first, leaving the explorer and long-name flags
		' together.
		Dialogrede.Flags = MSComDlg.FileOpenConstants.cdlOFNExplorer
		Dialogrede.Flags = MSComDlg.FileOpenConstants.cdlOFNExplorer Or MSComDlg.FileOpenConstants.cdlOFNLongNames
		
		DialogredeOpen.Title = "Abrir..."
		DialogredeSave.Title = "Abrir..."
		DialogredeOpen.FilterIndex = 1
		DialogredeSave.FilterIndex = 1
		DialogredeOpen.InitialDirectory = "C:\meus documentos\"
		DialogredeSave.InitialDirectory = "C:\meus documentos\"
		If DialogredeOpen.ShowDialog() <> System.Windows.Forms.DialogResult.OK Then
			Return 0
		End If
		DialogredeSave.FileName = DialogredeOpen.FileName
		j = DialogredeOpen.FileName
		' The last three characters choose the loader, and both "Red" and "Pre" go to Abrir1. A
		' cancelled dialog has returned above, so a name left from an earlier file is not loaded.
		o = Microsoft.VisualBasic.Right(j, 3)
		k = o
		If (k = "Red") Then
			'******** Arquivos de Redes Ramificadas
			Call Abrir1()
		End If
		If (k = "Pre") Then
			Call Abrir1()
		End If
		If (k = "") Then
			Return 0
		End If
		Return 0
	End Function
	
	''' <summary>
	''' Clears both counts, sets the form title, then reads two lines from the chosen file. After
	''' each line is placed in its text box, that box's button handler runs before the next line is
	''' read.
	''' </summary>
	Function Abrir1()
		
		Text1.Text = ""
		Textrecho.Text = ""
		
		Dim ni, ni1, ni2 As Object
		Dim nncasas, nnome, nnomerecho, i, j, Ri As Object
		Dim d, d1, d2, n, k, n1, a, nn As Object
		Dim mo As Object
		Dim R As Object
		Dim R1 As Object
		Dim S, S1 As Object
		
		' The title uses the path up to its last dot. Example: "C:\x\rede.Red" reversed has its
		' dot at position 4, n = 13 - 4 = 9, giving "C:\x\rede". A name with no dot gives j = 0
		' and is kept whole.
		nn = DialogredeOpen.FileName
		'buscar caracter
		R = StrReverse(nn)
		j = InStr(R, ".")
		n = Len(nn) - j
		d = RTrim(Microsoft.VisualBasic.Left(nn, n))
		
		
		Me.Text = "REDES RAMIFICADAS - " & d
		
		' File number 1 is opened for reading here and closed before the function returns.
		FileOpen(1, nn, OpenMode.Input)
		
		nnome = LineInput(1)
		Text1.Text = nnome
		Comnumno_Click_1(Comnumno, New System.EventArgs())
		' Converting after the handler has run means the count used is whatever Text1 holds at
		' that point.
		i = CShort(Text1.Text)
		
		mo = LineInput(1)
		Textrecho.Text = mo
		Comnumtrecho_Click_1(Comnumtrecho, New System.EventArgs())
		Ri = CShort(Textrecho.Text)
		
		'lendo o número de trechos
		
		FileClose(1)
		Return 0
	End Function
End Class
