' Restricts typing in the four input boxes to a decimal number that uses a comma as the separator.
' Any keystroke except a rejected second comma resets ProgressBar1 and disables cmdOk; for the
' three txtgv_variável boxes it also empties GridPontosGV. Timer1 advances the bar and re-enables
' cmdOk once the bar is full. cmdOk then shows the second tab and warns when profundidadeNormal is
' not above profundidadeCritica.
Partial Friend Class frmGVariado
    Inherits System.Windows.Forms.Form

    Private Sub txtgv_variável4_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtgv_variável4.KeyPress

        ' 46 é '.', 44 é ',', pois, a vírgula é questão decimal separator

        If eventArgs.KeyChar = "."c Then eventArgs.KeyChar = ","c
        ' The period has already been turned into a comma, so any second separator is dropped once
        ' the text holds one; InStr returns 0 when no comma is present.
        If (eventArgs.KeyChar = ","c) And Not (InStr(Me.txtgv_variável4.Text, ",") = 0) Then
            eventArgs.KeyChar = ChrW(0)
        Else
            ' Any key other than a digit, backspace (ChrW(8)) or the first comma is cancelled by
            ' setting it to ChrW(0); for example, typing "a" changes nothing in the box.
            If ((eventArgs.KeyChar < "0"c) Or (eventArgs.KeyChar > "9"c)) And Not (eventArgs.KeyChar = ChrW(8)) And Not (eventArgs.KeyChar = ","c) Then
                eventArgs.KeyChar = ChrW(0)
            End If
            ' These resets also run for keys that were just cancelled, so any keystroke except a
            ' second comma clears the earlier result.
            ProgressBar1.Value = 0
            Me.cmdOk.Enabled = False
            Me.GridPontosGV.Rows.Clear()
        End If
    End Sub

    ''' <summary>
    ''' Same filter and reset as txtgv_variável4, applied to txtgv_variável5.
    ''' </summary>
    Private Sub txtgv_variável5_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtgv_variável5.KeyPress

        ' 46 é '.', 44 é ',', pois, a vírgula é questão decimal separator

        If eventArgs.KeyChar = "."c Then eventArgs.KeyChar = ","c
        If (eventArgs.KeyChar = ","c) And Not (InStr(Me.txtgv_variável5.Text, ",") = 0) Then
            eventArgs.KeyChar = ChrW(0)
        Else
            If ((eventArgs.KeyChar < "0"c) Or (eventArgs.KeyChar > "9"c)) And Not (eventArgs.KeyChar = ChrW(8)) And Not (eventArgs.KeyChar = ","c) Then
                eventArgs.KeyChar = ChrW(0)
            End If
            ProgressBar1.Value = 0
            Me.cmdOk.Enabled = False
            Me.GridPontosGV.Rows.Clear()
        End If
    End Sub

    ''' <summary>
    ''' Same filter and reset as txtgv_variável4, applied to txtgv_variável6.
    ''' </summary>
    Private Sub txtgv_variável6_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtgv_variável6.KeyPress

        ' 46 é '.', 44 é ',', pois, a vírgula é questão decimal separator

        If eventArgs.KeyChar = "."c Then eventArgs.KeyChar = ","c
        If (eventArgs.KeyChar = ","c) And Not (InStr(Me.txtgv_variável6.Text, ",") = 0) Then
            eventArgs.KeyChar = ChrW(0)
        Else
            If ((eventArgs.KeyChar < "0"c) Or (eventArgs.KeyChar > "9"c)) And Not (eventArgs.KeyChar = ChrW(8)) And Not (eventArgs.KeyChar = ","c) Then
                eventArgs.KeyChar = ChrW(0)
            End If
            ProgressBar1.Value = 0
            Me.cmdOk.Enabled = False
            Me.GridPontosGV.Rows.Clear()
        End If

    End Sub

    ''' <summary>
    ''' Same filter, but edits here leave GridPontosGV untouched.
    ''' </summary>
    Private Sub txtgv_intervalo_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtgv_intervalo.KeyPress

        ' 46 é '.', 44 é ',', pois, a vírgula é questão decimal separator

        If eventArgs.KeyChar = "."c Then eventArgs.KeyChar = ","c
        If (eventArgs.KeyChar = ","c) And Not (InStr(Me.txtgv_intervalo.Text, ",") = 0) Then
            eventArgs.KeyChar = ChrW(0)
        Else
            If ((eventArgs.KeyChar < "0"c) Or (eventArgs.KeyChar > "9"c)) And Not (eventArgs.KeyChar = ChrW(8)) And Not (eventArgs.KeyChar = ","c) Then
                eventArgs.KeyChar = ChrW(0)
            End If
            ProgressBar1.Value = 0
            Me.cmdOk.Enabled = False
        End If

    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' With a Maximum of 100 this takes 20 ticks; the equality test re-enables cmdOk only when
        ' the steps land exactly on Maximum.
        ProgressBar1.Value += 5
        If (ProgressBar1.Value = ProgressBar1.Maximum) Then
            Timer1.Enabled = False
            Me.cmdOk.Enabled = True
        End If

    End Sub

    Private Sub cmdOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOk.Click

        SSTabgv.SelectedIndex = 1

        ' The tab switch has already happened, so this warning only advises and cancels nothing.
        If (profundidadeNormal <= profundidadeCritica) Then
            MessageBox.Show("Assegure-se que a profundidade inicial permite a definição de uma curva de remanso.", "Atenção", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If

    End Sub


    Private Sub grafico_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles grafico.Click

    End Sub


End Class
