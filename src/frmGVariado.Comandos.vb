' Handles the command buttons and section-shape choices of the gradually varied flow form. Each
' shape radio button writes a shape code into the shared variable K and stores the current row
' counts of the points and report grids in Grid and Grid1. It then calls Interface1 and Interface2
' to relabel the input fields. Load prepares the points grid and resets the OK button, the
' progress bar and the shared error flag. The buttons close the form, jump to the report tab, or
' set the shared Esc_Livres.Form value and then open the Manning table form.
Option Strict Off
Option Explicit On

Imports Microsoft.VisualBasic.Compatibility
Imports System.Windows.Forms.DataVisualization.Charting

Partial Friend Class frmGVariado
    Inherits System.Windows.Forms.Form

    Public WithEvents cmdExcel As System.Windows.Forms.Button
    Public WithEvents txtgv_intervalo As System.Windows.Forms.TextBox
    Public WithEvents lblgv_variável7 As System.Windows.Forms.Label
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents Label12 As System.Windows.Forms.Label

    Private Sub cmdgv_cancelar_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
        Me.Close()
    End Sub

    Private Sub cmdgv_salvarcomo_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
        SalvarComo()
    End Sub

    Private Sub cmdgv_TabManning_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
        ' Esc_Livres.Form is assigned before the table form is shown, so anything that form reads
        ' while opening already sees this value.
        Esc_Livres.Form = "Gradualmente Variado"
        frmSecoesRegularesTabM.Show()
    End Sub

    Private Sub cmdgv_terminar_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
        Me.Close()
    End Sub

    Private Sub cmdgv_terminar2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
        Me.Close()
    End Sub

    Private Sub cmdgv_Relatório2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdgv_relatório2.Click
        ' Tab indices start at zero, so 3 selects the fourth tab of SSTabgv.
        Me.SSTabgv.SelectedIndex = 3
    End Sub

    Private Sub cmdgv_terminar3_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdgv_terminar3.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' The depth option is forced on and deltaX off, and then both are hidden and disabled. The
    ''' form therefore stays in depth-step mode with no way for the user to switch it. OK starts
    ''' disabled.
    ''' </summary>
    Private Sub frmGVariado_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

        configuraDataGrid(GridPontosGV)

        Me.cmdOk.Enabled = False
        Me.ProgressBar1.Value = 0
        existeErro = False
        Me.optgv_Profundidade.Checked = True
        Me.optgv_deltaX.Checked = False
        Me.optgv_Profundidade.Visible = False
        Me.optgv_deltaX.Visible = False
        Me.optgv_Profundidade.Enabled = False
        Me.optgv_deltaX.Enabled = False
    End Sub

    Private Sub optgv_retangular_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optgv_retangular.CheckedChanged
        ' CheckedChanged fires for the button losing its check as well as the one gaining it, so
        ' testing Checked lets only the newly selected shape run. The late-bound
        ' eventSender.Checked compiles because Option Strict is Off.
        If eventSender.Checked Then

            ' K holds the shape code used across these handlers: 1 rectangular, 2 trapezoidal, 3
            ' triangular, 4 circular.
            K = 1
            ' This is the row count minus one, so an empty grid gives -1.
            Grid = GridPontosGV.Rows.Count - 1
            Grid1 = GridRelatorioDados.Rows.Count - 1
            Call Interface1()
            ' Interface2 has six label slots. The rectangular shape needs only discharge, Manning
            ' coefficient, slope, width and initial depth, so it passes an empty sixth label.
            Call Interface2("Vazão (m³/s)", "Coeficiente de Manning", _
                            "Declividade (m/m)", "Largura (m)", "Profundidade Inicial (m)", "")
            ' The step label reads ∆Y to match the depth-step mode fixed in Load. Its transparent,
            ' borderless style is reapplied on every shape change.
            Me.lblgv_variável7.Text = "Intervalo de Cálculo - ∆Y (m)"
            Me.lblgv_variável7.BackColor = System.Drawing.Color.Transparent
            Me.lblgv_variável7.BorderStyle = System.Windows.Forms.BorderStyle.None

        End If
    End Sub

    Private Sub optgv_trapezoidal_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optgv_trapezoidal.CheckedChanged
        If eventSender.Checked Then

            K = 2
            Grid = GridPontosGV.Rows.Count - 1
            Grid1 = GridRelatorioDados.Rows.Count - 1
            Call Interface1()
            ' Trapezoidal is the only shape that fills all six slots, adding bottom width and side
            ' slope before the initial depth.
            Call Interface2("Vazão (m³/s)", "Coeficiente de Manning", _
                            "Declividade (m/m)", "Largura Inferior (m)", _
                            "Inclinação Lateral (h/v)", "Profundidade Inicial (m)")
            Me.lblgv_variável7.Text = "Intervalo de Cálculo - ∆Y (m)"
            Me.lblgv_variável7.BackColor = System.Drawing.Color.Transparent
            Me.lblgv_variável7.BorderStyle = System.Windows.Forms.BorderStyle.None

        End If
    End Sub

    Private Sub optgv_triangular_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optgv_triangular.CheckedChanged
        If eventSender.Checked Then

            K = 3
            Grid = GridPontosGV.Rows.Count - 1
            Grid1 = GridRelatorioDados.Rows.Count - 1
            Call Interface1()
            ' Triangular replaces width with side slope and leaves the sixth slot empty.
            Call Interface2("Vazão (m³/s)", "Coeficiente de Manning", _
                            "Declividade (m/m)", _
                            "Inclinação Lateral (h/v)", "Profundidade Inicial (m)", "")
            Me.lblgv_variável7.Text = "Intervalo de Cálculo - ∆Y (m)"
            Me.lblgv_variável7.BackColor = System.Drawing.Color.Transparent
            Me.lblgv_variável7.BorderStyle = System.Windows.Forms.BorderStyle.None

        End If
    End Sub

    Private Sub optgv_circular_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optgv_circular.CheckedChanged
        If eventSender.Checked Then

            K = 4
            Grid = GridPontosGV.Rows.Count - 1
            Grid1 = GridRelatorioDados.Rows.Count - 1
            Call Interface1()
            ' Circular uses diameter in the fourth slot and leaves the sixth empty.
            Call Interface2("Vazão (m³/s)", "Coeficiente de Manning", _
                            "Declividade (m/m)", "Diâmetro (m)", "Profundidade Inicial (m)", "")
            Me.lblgv_variável7.Text = "Intervalo de Cálculo - ∆Y (m)"
            Me.lblgv_variável7.BackColor = System.Drawing.Color.Transparent
            Me.lblgv_variável7.BorderStyle = System.Windows.Forms.BorderStyle.None

        End If
    End Sub

End Class
