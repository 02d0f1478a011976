' Handles the menu and button actions of the branched network form: saving inputs to a .Red file,
' checking that typed fields are numeric, and a two-step setup that sizes the form from a node
' count and then a branch count. Load disables the branch button. Comnumno_Click_1 accepts a node
' count, numbers the GridNos rows and fills the node combo boxes, then enables Comnumtrecho.
' Comnumtrecho_Click_1 requires exactly one branch fewer than nodes and then fills the branch
' combo boxes and six grids. The handlers share no fields, only the text and Enabled state of the
' controls.
#Region "Imports"
Imports Microsoft.VisualBasic
Imports Aspose.Cells
#End Region

Partial Friend Class frmRedesRamificadas
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents is what lets the Handles clauses below attach to these controls; for example, No1
    ''' and No2 drive Label15 and Textc is checked on Validating.
    ''' </summary>
    Public WithEvents Comcal As System.Windows.Forms.Button
    Public WithEvents Textcon As System.Windows.Forms.TextBox
    Public WithEvents No3 As System.Windows.Forms.ComboBox
    Public WithEvents Textc As System.Windows.Forms.TextBox
    Public WithEvents Texte As System.Windows.Forms.TextBox
    Public WithEvents Combodados As System.Windows.Forms.ComboBox
    Public WithEvents tempa As System.Windows.Forms.ComboBox
    Public WithEvents textdia As System.Windows.Forms.TextBox
    Public WithEvents Textcomtre As System.Windows.Forms.TextBox
    Public WithEvents Comcriatrecho As System.Windows.Forms.Button
    Public WithEvents No2 As System.Windows.Forms.ComboBox
    Public WithEvents No1 As System.Windows.Forms.ComboBox
    Public WithEvents Label15 As System.Windows.Forms.Label

#Region "Arquivos"
    ''' <summary>
    ''' Writes four lines in this order: node count, branch count, Option1.Checked and
    ''' Option2.Checked. Any reader of a .Red file must read them back in the same order. Every exit
    ''' returns 0, including a cancelled dialog, so the caller cannot tell whether anything was
    ''' written.
    ''' </summary>
    Function SalvarComo()
        Dim caminho As String = Nothing, Tign As Boolean
        Dim n, l As Object
        Dim n1, l1 As Object
        Dim Opt1, Opt2 As Object
        ' Both Ifs below test the same Comcal.Enabled value and nothing between them changes it,
        ' so exactly one of the two write blocks runs.
        Tign = Comcal.Enabled
        If Tign = True Then
            n = Text1.Text
            l = Textrecho.Text
            caminho = Me.DialogpreOpen.FileName
            ' An empty name means no file has been chosen yet, so return before FileOpen is given
            ' an empty path.
            If caminho = "" Then
                Return 0
            End If
            ' OpenMode.Output truncates an existing file. File number 1 is closed again before the
            ' function leaves, so the next save can reuse it.
            FileOpen(1, caminho, OpenMode.Output)
            n1 = Text1.Text
            l1 = Textrecho.Text
            Opt1 = Option1.Checked
            Opt2 = Option2.Checked
            PrintLine(1, n1)
            PrintLine(1, l1)
            ' The Boolean states are written as the text True or False.
            PrintLine(1, Opt1)
            PrintLine(1, Opt2)
            FileClose(1)
        Else
        End If
        If Comcal.Enabled = False Then
            DialogredeOpen.ShowReadOnly = False
            DialogredeOpen.CheckPathExists = True
            DialogredeSave.CheckPathExists = True
            DialogredeSave.OverwritePrompt = True
            Dialogrede.Flags = MSComDlg.FileOpenConstants.cdlOFNExplorer
            ' This assignment replaces the value set on the line above, so the flags end up as
            ' explorer style with long names.
            Dialogrede.Flags = MSComDlg.FileOpenConstants.cdlOFNExplorer Or MSComDlg.FileOpenConstants.cdlOFNLongNames
            DialogredeOpen.Title = "Salvar Como..."
            DialogredeSave.Title = "Salvar Como..."
            DialogredeOpen.Filter = "Redes Ramificadas(*.Red)|*.Red|Todos(*.*)|*.*"
            DialogredeSave.Filter = "Redes Ramificadas(*.Red)|*.Red|Todos(*.*)|*.*"
            DialogredeOpen.FilterIndex = 1
            DialogredeSave.FilterIndex = 1
            DialogredeOpen.DefaultExt = "Red"
            DialogredeSave.DefaultExt = "Red"
            DialogredeOpen.InitialDirectory = "C:\meus documentos\"
            DialogredeSave.InitialDirectory = "C:\meus documentos\"
            ' OverwritePrompt makes this dialog confirm before an existing .Red file is replaced.
            If DialogredeSave.ShowDialog() <> System.Windows.Forms.DialogResult.OK Then
                Return 0
            End If
            ' The chosen name is copied into the open dialog, which is shown next with that name
            ' preselected. The path actually written is the one read from this second dialog, so
            ' the user can still change it here.
            DialogredeOpen.FileName = DialogredeSave.FileName

            DialogredeOpen.InitialDirectory = "C:\Program Files"
            ' The file named in the save dialog does not exist yet, so the existence check is
            ' switched off for this one showing. It is restored straight afterwards so that other
            ' uses of the open dialog still require an existing file.
            DialogredeOpen.CheckFileExists = False
            Dim escolha As DialogResult = DialogredeOpen.ShowDialog()
            DialogredeOpen.CheckFileExists = True
            If escolha <> System.Windows.Forms.DialogResult.OK Then
                Return 0
            End If
            n = Text1.Text
            l = Textrecho.Text
            caminho = Me.DialogredeOpen.FileName
            If caminho = "" Then
                Return 0
            End If
            FileOpen(1, caminho, OpenMode.Output)
            n1 = Text1.Text
            l1 = Textrecho.Text
            Opt1 = Option1.Checked
            Opt2 = Option2.Checked
            PrintLine(1, n1)
            PrintLine(1, l1)
            PrintLine(1, Opt1)
            PrintLine(1, Opt2)
            FileClose(1)
        Else
        End If
        Return 0
    End Function
    Function Salvar()

        Return 0
    End Function
    ''' <summary>
    ''' One-time setup, run when the form loads.
    ''' </summary>
    Private Sub frmRedes_Ramificadas_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Me.Load
        Dim i As Object
        ' Fills tempa with the integers 1 to 100.
        For i = 1 To 100 Step 1
            tempa.Items.Add(i)
        Next i
        Text1.Focus()
        ' Branches cannot be entered until a node count is accepted; Comnumno_Click_1 re-enables
        ' this button.
        Comnumtrecho.Enabled = False
    End Sub

    ''' <summary>
    ''' The Comab button opens a saved network through Abrir.
    ''' </summary>
    Public Sub mnua_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Comab.Click
        Call Abrir()
    End Sub
    Private Sub mnucan_Click()
        Dim retmens As Short
        ' MsgBox returns 1 for OK and 2 for Cancel. Only OK acts; Cancel leaves all data in place.
        retmens = MsgBox("Clique em OK para cancelar e perder todos os dados.", MsgBoxStyle.OkCancel + MsgBoxStyle.Critical + MsgBoxStyle.DefaultButton1, "Alerta!")
        Select Case retmens
            Case 1
                Close()
                Me.Show()
            Case 2
        End Select
    End Sub

    Public Sub mnuduvidas_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles comajuda.Click
    End Sub

    Public Sub mnuimp_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
        Dim CDD As Object
        Dim ordem As Object = Nothing
        CDD = Nothing
    End Sub

    Public Sub mnus_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
        Dim retmens As String
        ' OK closes the form, and End then stops the whole application at once. Cancel returns
        ' without change.
        retmens = MsgBox("Clique em OK para sair.", MsgBoxStyle.OkCancel + MsgBoxStyle.Critical + MsgBoxStyle.Question + MsgBoxStyle.DefaultButton1, "Confirmação de saída.")
        Select Case retmens
            Case 1
                Close()
                End


            Case 2
                Exit Sub
        End Select
    End Sub

    Public Sub mnusal_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
        Dim n, l As Object
        n = Text1.Text
        l = Textrecho.Text
        If Text1.Text = "" Then
            MsgBox("Inicie a entrada de dados primeiro.", MsgBoxStyle.Exclamation, "Entrada incopleta de dados!")
        ElseIf Textrecho.Text = "" Then
            MsgBox("Inicie a entrada de dados primeiro.", MsgBoxStyle.Exclamation, "Entrada incopleta de dados!")
        Else
            Call Salvar()
        End If
    End Sub

    Public Sub Mnusalvarcomo_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
        Dim n, l As Object
        n = Text1.Text
        l = Textrecho.Text
        If Text1.Text = "" Then
            MsgBox("Inicie a entrada de dados primeiro.", MsgBoxStyle.Exclamation, "Entrada incopleta de dados!")
        ElseIf Textrecho.Text = "" Then
            MsgBox("Inicie a entrada de dados primeiro.", MsgBoxStyle.Exclamation, "Entrada incopleta de dados!")
        Else
            Call SalvarComo()
        End If
    End Sub

    Public Sub mnuSig_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
    End Sub
    Private Sub mnuvol_Click()
        Close()
    End Sub

    Private Sub No1_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles No1.SelectedIndexChanged
        ' Shows the pair as the No2 value, a dash, then the No1 value; for example, No2 = 4 and
        ' No1 = 2 gives "4 - 2". Both handlers build the same text, so the label follows a change
        ' in either combo box.
        Label15.Text = No2.Text & " - " & No1.Text
    End Sub

    Private Sub No2_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles No2.SelectedIndexChanged
        Label15.Text = No2.Text & " - " & No1.Text
    End Sub

    Private Sub No2_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles No2.KeyPress

        ' Enter (13) acts as a click on Comcriatrecho.
        Dim KeyAscii As Short = CShort(Asc(eventArgs.KeyChar))
        If KeyAscii = 13 Then
            Comcriatrecho.PerformClick()
        End If
        ' Focus moves to Trecho after every key in No2, not only after Enter.
        Trecho.Focus()
        ' KeyAscii is never altered here, so the character passes through unchanged and is only
        ' swallowed when it is NUL.
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub


    Private Sub Text6_Change()
        Comnumtrecho.Enabled = True
    End Sub

    Private Sub Text1_()
        'SE caso text  mudar habilita o comando
        Comnumno.Enabled = True
    End Sub

    Private Sub Text1_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Text1.KeyPress
        Dim KeyAscii As Short = CShort(Asc(eventArgs.KeyChar))
        ' Enter in the node count field confirms it through Comnumno.
        If KeyAscii = 13 Then
            Comnumno.PerformClick()
        End If
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    Private Sub TextQ_KeyPress(ByRef KeyAscii As Short)
        If KeyAscii = 13 Then
            Comcal.PerformClick()
        End If

    End Sub


    Private Sub Text1_Validating(ByVal eventSender As System.Object, ByVal eventArgs As System.ComponentModel.CancelEventArgs) Handles Text1.Validating
        Dim Cancel As Boolean = eventArgs.Cancel
        ' IsNumeric is False for empty text, so leaving the field blank also shows the message. It
        ' accepts signs and decimals such as "-2.5"; the range is checked later in
        ' Comnumno_Click_1. Cancel is copied back unchanged, so focus leaves the field and the
        ' Focus call pulls it back.
        Select Case IsNumeric(Text1.Text)
            Case False
                MsgBox("Entre com valores numéricos.", MsgBoxStyle.OkCancel + MsgBoxStyle.Critical + MsgBoxStyle.Question + MsgBoxStyle.DefaultButton1, "Entrada incorreta de dados!")
                Text1.Text = ""
                Text1.Focus()
            Case True

            Case Else
        End Select
        eventArgs.Cancel = Cancel


    End Sub


    Private Sub Textc_Validating(ByVal eventSender As System.Object, ByVal eventArgs As System.ComponentModel.CancelEventArgs) Handles Textc.Validating
        Dim Cancel As Boolean = eventArgs.Cancel
        ' Same rule as Text1: non-numeric or empty text is cleared and focus is returned to the
        ' field.
        Select Case IsNumeric(Textc.Text)
            Case False
                MsgBox("Entre com valores numéricos.", MsgBoxStyle.OkCancel + MsgBoxStyle.Critical + MsgBoxStyle.Question + MsgBoxStyle.DefaultButton1, "Entrada incorreta de dados!")
                Textc.Text = ""
                Textc.Focus()
            Case True

            Case Else
        End Select
        eventArgs.Cancel = Cancel

    End Sub

    Private Sub Textcomtre_Validating(ByVal eventSender As System.Object, ByVal eventArgs As System.ComponentModel.CancelEventArgs) Handles Textcomtre.Validating
        Dim Cancel As Boolean = eventArgs.Cancel
        ' Same numeric check for Textcomtre; the OkCancel reply of the message box is not used.
        Select Case IsNumeric(Textcomtre.Text)
            Case False
                MsgBox("Entre com valores numéricos.", MsgBoxStyle.OkCancel + MsgBoxStyle.Critical + MsgBoxStyle.Question + MsgBoxStyle.DefaultButton1, "Entrada incorreta de dados!")
                Textcomtre.Text = ""
                Textcomtre.Focus()
            Case True

            Case Else
        End Select
        eventArgs.Cancel = Cancel


    End Sub

    Private Sub Textcon_Validating(ByVal eventSender As System.Object, ByVal eventArgs As System.ComponentModel.CancelEventArgs) Handles Textcon.Validating
        Dim Cancel As Boolean = eventArgs.Cancel
        ' Same numeric check for Textcon.
        Select Case IsNumeric(Textcon.Text)
            Case False
                MsgBox("Entre com valores numéricos.", MsgBoxStyle.OkCancel + MsgBoxStyle.Critical + MsgBoxStyle.Question + MsgBoxStyle.DefaultButton1, "Entrada incorreta de dados!")
                Textcon.Text = ""
                Textcon.Focus()
            Case True

            Case Else
        End Select
        eventArgs.Cancel = Cancel


    End Sub

    Private Sub Textdia_Validating(ByVal eventSender As System.Object, ByVal eventArgs As System.ComponentModel.CancelEventArgs) Handles textdia.Validating
        Dim Cancel As Boolean = eventArgs.Cancel
        ' Same numeric check for textdia.
        Select Case IsNumeric(textdia.Text)
            Case False
                MsgBox("Entre com valores numéricos.", MsgBoxStyle.OkCancel + MsgBoxStyle.Critical + MsgBoxStyle.Question + MsgBoxStyle.DefaultButton1, "Entrada incorreta de dados!")
                textdia.Text = ""
                textdia.Focus()
            Case True

            Case Else
        End Select
        eventArgs.Cancel = Cancel


    End Sub

    Private Sub Texte_Validating(ByVal eventSender As System.Object, ByVal eventArgs As System.ComponentModel.CancelEventArgs) Handles Texte.Validating
        Dim Cancel As Boolean = eventArgs.Cancel
        ' Same numeric check for Texte.
        Select Case IsNumeric(Texte.Text)
            Case False
                MsgBox("Entre com valores numéricos.", MsgBoxStyle.OkCancel + MsgBoxStyle.Critical + MsgBoxStyle.Question + MsgBoxStyle.DefaultButton1, "Entrada incorreta de dados!")
                Texte.Text = ""
                Texte.Focus()
            Case True

            Case Else
        End Select
        eventArgs.Cancel = Cancel

    End Sub

    Private Sub Textqm_Validating(ByVal eventSender As System.Object, ByVal eventArgs As System.ComponentModel.CancelEventArgs) Handles Textqm.Validating
        Dim Cancel As Boolean = eventArgs.Cancel
        ' Same numeric check for Textqm.
        Select Case IsNumeric(Textqm.Text)
            Case False
                MsgBox("Entre com valores numéricos.", MsgBoxStyle.OkCancel + MsgBoxStyle.Critical + MsgBoxStyle.Question + MsgBoxStyle.DefaultButton1, "Entrada incorreta de dados!")
                Textqm.Text = ""
                Textqm.Focus()
            Case True

            Case Else
        End Select
        eventArgs.Cancel = Cancel

    End Sub

    Private Sub Textrecho_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Textrecho.KeyPress
        Dim KeyAscii As Short = CShort(Asc(eventArgs.KeyChar))
        ' Enter confirms the branch count through Comnumtrecho, which itself refuses to run until
        ' the node count is confirmed.
        If KeyAscii = 13 Then
            Comnumtrecho.PerformClick()
        End If
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    Private Sub Textrecho_Validating(ByVal eventSender As System.Object, ByVal eventArgs As System.ComponentModel.CancelEventArgs) Handles Textrecho.Validating
        Dim Cancel As Boolean = eventArgs.Cancel
        ' A branch count such as "abc" is cleared here before Comnumtrecho_Click_1 reads it with
        ' Val.
        Select Case IsNumeric(Textrecho.Text)
            Case False
                MsgBox("Entre com valores numéricos.", MsgBoxStyle.OkCancel + MsgBoxStyle.Critical + MsgBoxStyle.Question + MsgBoxStyle.DefaultButton1, "Entrada incorreta de dados!")
                Textrecho.Text = ""
                Textrecho.Focus()
            Case True

            Case Else
        End Select
        eventArgs.Cancel = Cancel


    End Sub
#End Region

    ''' <summary>
    ''' Accepts the node count, numbers one GridNos row per node, and fills the four node combo
    ''' boxes with 1 to that count.
    ''' </summary>
    Private Sub Comnumno_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Comnumno.Click
        Dim ni As Integer
        Dim x As Object
        ' On empty text the field is set to 3 but ni stays 0, so the range check below also fires.
        ' The user sees a second message, and ni then becomes 3.
        If Text1.Text = "" Then
            MsgBox("Entre com valores entre 3 e 32767.", MsgBoxStyle.Exclamation, "Entrada incorreta de dados!")
            Text1.Text = 3
        Else
            ni = Text1.Text
        End If
        SSTab1.SelectedIndex = 0
        ' The accepted range is 3 to 32766. For example, 2 is replaced by 3, and "-2.5" converts
        ' to -2 and is also replaced by 3.
        If ni <= 2 Or ni >= 32767 Then
            MsgBox("Entre com valores entre 3 e 32767.", MsgBoxStyle.Exclamation, "Entrada incorreta de dados!")
            Text1.Text = 3
            ni = Text1.Text
        End If
        GridNos.Columns.Item(0).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

        ' Rows are appended to GridNos without clearing it. This runs only once because the button
        ' is disabled afterwards. The row at index x - 1 holds node number x in column 0.
        For x = 1 To ni Step 1
            GridNos.Rows.Add()
            GridNos.Item(0, x - 1).Value = x
        Next x
        ' The combo boxes are cleared first so that refilling them with 1 to ni leaves no
        ' duplicate items.
        Nos.Items.Clear()
        No1.Items.Clear()
        No2.Items.Clear()
        No3.Items.Clear()
        For x = 1 To ni Step 1
            Nos.Items.Add(x)
            No1.Items.Add(x)
            No2.Items.Add(x)
            No3.Items.Add(x)
        Next x
        ' Locks the node count and opens the branch step that Load had disabled.
        Comnumno.Enabled = False
        Comnumtrecho.Enabled = True
        Textrecho.Focus()
    End Sub

    Private Sub Comnumtrecho_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Comnumtrecho.Click
        Dim nt As Short, cont As Integer

        Dim nt1 As Short, nx As Integer, x As Object

        ' Requires both a node count in Text1 and a confirmed one, which shows as Comnumno being
        ' disabled.
        If Text1.Text = "" Then
            MsgBox("Entre com o número de nós.", MsgBoxStyle.Exclamation, "Entrada incorreta de dados!")
            Text1.Text = 3
            Text1.Focus()
            Exit Sub
        ElseIf Comnumno.Enabled = True Then
            MsgBox("Entre com o número de nós.", MsgBoxStyle.Exclamation, "Entrada incorreta de dados!")
            Comnumno.Focus()
            Exit Sub
        End If

        ' Val reads the leading number of the text and gives 0 for empty text.
        cont = Val(Textrecho.Text)
        nt = Text1.Text
        nt1 = nt - 1
        ' A branched network of n nodes must have n - 1 branches. For example, with 6 nodes, an
        ' entry of 4 or 7 is replaced by 5 and tab 1 is shown.
        If cont < nt1 Or cont > nt1 Then
            MsgBox("Entre com valores apropriados. Existem nós sobrando ou faltando.", MsgBoxStyle.Exclamation, "Entrada incorreta de dados!")
            SSTab1.SelectedIndex = 1
            Textrecho.Text = nt1
            cont = Textrecho.Text
        End If

        ' After the correction above, cont equals nodes minus 1. Because the node count is at
        ' least 3, cont is at least 2.
        If cont < 2 Or cont >= 32767 Or Textrecho.Text = "" Then
            MsgBox("Entre com valores apropriados.", MsgBoxStyle.Exclamation, "Entrada incorreta de dados!")
            Textrecho.Text = nt1
            cont = Textrecho.Text
            SSTab1.SelectedIndex = 1
        Else
            cont = Textrecho.Text
        End If
        ' The three branch combo boxes are cleared and refilled with 1 to cont.
        Trecho.Items.Clear()
        Combodados.Items.Clear()
        Combotre.Items.Clear()
        For x = 1 To cont Step 1
            Trecho.Items.Add(x)
            Combodados.Items.Add(x)
            Combotre.Items.Add(x)
        Next x
        ' Each of the six grids gains cont rows numbered 1 to cont in column 0, so row index nx
        ' refers to the same branch in every grid. Rows are appended, not replaced; the button is
        ' disabled below, so this happens once.
        For nx = 0 To cont - 1
            GridTrechos.Rows.Add()
            GridTrechos.Item(0, nx).Value = nx + 1
            GridVelocidade.Rows.Add()
            GridVelocidade.Item(0, nx).Value = nx + 1
            GridDRecomendado.Rows.Add()
            GridDRecomendado.Item(0, nx).Value = nx + 1
            GridVazaoMarcha.Rows.Add()
            GridVazaoMarcha.Item(0, nx).Value = nx + 1
            GridVazoes.Rows.Add()
            GridVazoes.Item(0, nx).Value = nx + 1
            GridPressao.Rows.Add()
            GridPressao.Item(0, nx).Value = nx + 1
        Next nx
        ' Locks the branch count and returns to the first tab.
        Comnumtrecho.Enabled = False
        SSTab1.SelectedIndex = 0
    End Sub
End Class
