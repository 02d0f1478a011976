' Shows a culvert's computed results and matching diagram on this form, and styles data grids.
' Figura_bueiros stores the flow mode and regime in the form fields Funcionamento_bueiro and
' Regime_bueiro, then makes exactly one of five diagram images visible.
' Impressão_de_resultados_bueiros reads Funcionamento_bueiro to decide which label receives which
' resp argument, so that field must already hold "Canal", "Orifício" or "Conduto Forçado" when it
' runs. With Option Strict Off, the Object arguments convert implicitly to label text or Single.
Option Strict Off
Option Explicit On
Imports System.Windows.Forms.Application
Imports System.Drawing
Partial Friend Class frmBueiros
	Inherits System.Windows.Forms.Form
    '======================================================================================================================================================================
	'--------------------------------------------------------------------------------------------------------------------------

	Public Sub Impressão_de_resultados_bueiros(ByRef resp1 As Object, ByRef resp2 As Object, ByRef resp3 As Object, ByRef resp4 As Object, ByRef resp5 As Object, ByRef resp6 As Object, ByRef resp7 As Object, ByRef resp8 As Object, ByRef resp9 As Object, ByRef resp10 As Object, ByRef resp11 As Object)

		' The meaning of each resp position changes per case. For example, resp4 fills both
		' lblResposta4_bueiro and lblProf_critica2_bueiro under "Canal", but under "Orifício" it
		' also fills lblHm2_bueiros. Any other mode value leaves every label unchanged.
		Select Case Funcionamento_bueiro

			Case "Canal"

				lblResposta1_bueiro.Text = resp1
				lblResposta2_bueiro.Text = resp2 & " " & tipoCanal
				lblResposta3_bueiro.Text = resp3
				lblResposta4_bueiro.Text = resp4
				lblResposta5_bueiro.Text = resp5
				lblResposta6_bueiro.Text = resp6
				' Under "Canal", resp11 appears both as the seventh answer and as the diagram's U2
				' label.
				lblResposta7_bueiro.Text = resp11
				lblU2_bueiro.Text = resp11
				lblD_H_bueiro.Text = resp7
				lblL2_bueiro.Text = resp8
				lblProf_critica2_bueiro.Text = resp4
				lblH_aterro_bueiro.Text = resp10

			Case "Orifício"

				lblResposta1_bueiro.Text = resp1
				lblResposta2_bueiro.Text = resp2
				lblResposta3_bueiro.Text = resp3
				lblResposta4_bueiro.Text = resp4
				lblResposta5_bueiro.Text = resp5
				lblResposta6_bueiro.Text = resp6
				' Apresentacao4, called before this for every result, shows these two again for
				' a later "Canal" result.
				lblResultado7_bueiro.Visible = False
				lblResposta7_bueiro.Visible = False


				' The diagram labels repeat values already shown in the answer column: resp6,
				' resp3 and resp4.
				lblU2_bueiro.Text = resp6
				lblD_H_bueiro.Text = resp9
				lblL2_bueiro.Text = resp10
				lblH_aterro_bueiro.Text = resp7
				lblh2_bueiro.Text = resp3
				lblHm2_bueiros.Text = resp4


			' Labels this case does not assign, such as lblResposta6_bueiro, keep the text left by
			' an earlier result.
			Case "Conduto Forçado"
				lblResposta1_bueiro.Text = resp1
				lblResposta2_bueiro.Text = resp2
				lblResposta3_bueiro.Text = resp3
				lblResposta4_bueiro.Text = resp4
				' The fifth answer and U2 both show resp10.
				lblResposta5_bueiro.Text = resp10

				lblU2_bueiro.Text = resp10
				lblD_H_bueiro.Text = resp6
				lblL2_bueiro.Text = resp7
				lblH_aterro_bueiro.Text = resp8
				lblHm2_bueiros.Text = resp4
				lblHj_bueiro.Text = resp5
		End Select
	End Sub

	Public Sub Figura_bueiros(ByRef resp1 As Object, ByRef resp2 As Object, ByRef resp3 As Object, ByRef resp4 As Object, ByRef resp5 As Object)

		Dim L2 As Single
		Dim D_H_bueiro As Single
		Dim nome_canal As String

		' Implicit conversion to Single at 77–78 throws at runtime if resp4 or resp5 is not
		' numeric.
		nome_canal = resp1
		Funcionamento_bueiro = resp2
		Regime_bueiro = resp3
		L2 = resp4
		D_H_bueiro = resp5

		' Focus goes to the report button before the diagram is chosen.
		cmdRelatorio2_bueiro.Focus()

		Select Case Funcionamento_bueiro

			Case "Canal"

				' A regime other than these two leaves the images as they were.
				Select Case Regime_bueiro

					Case "Subcrítico"
						imgCanal_subcritico.Visible = True
						imgCanal_supercritico.Visible = False
						imgConduto_forcado.Visible = False
						imgOrificio_normal.Visible = False
						imgOrificio_transitorio.Visible = False
						' Both legends are blanked and then rewritten. lblLegenda2_figura is made
						' visible in case an earlier call hid it.
						lblLegenda1_figura.Text = " "
						lblLegenda2_figura.Text = " "

						lblLegenda1_figura.Text = nome_canal & " - Funcionando como " & Funcionamento_bueiro
						lblLegenda2_figura.Visible = True
						lblLegenda2_figura.Text = "Escoamento " & Regime_bueiro

					Case "Supercrítico"
						imgCanal_subcritico.Visible = False
						imgCanal_supercritico.Visible = True
						imgConduto_forcado.Visible = False
						imgOrificio_normal.Visible = False
						imgOrificio_transitorio.Visible = False

						lblLegenda1_figura.Text = " "
						lblLegenda2_figura.Text = " "

						lblLegenda1_figura.Text = nome_canal & " - Funcionando como " & Funcionamento_bueiro
						lblLegenda2_figura.Visible = True
						lblLegenda2_figura.Text = "Escoamento " & Regime_bueiro
				End Select

			Case "Orifício"

				' The transitional orifice figure is used when L2 ≤ 0.6·D_H. For example, with D_H
				' = 2.0 the limit is 1.2, so L2 = 1.0 shows the transitional figure and L2 = 1.5
				' shows the normal one.
				If L2 <= 1.2 * D_H_bueiro / 2 Then

					imgCanal_subcritico.Visible = False
					imgCanal_supercritico.Visible = False
					imgConduto_forcado.Visible = False
					imgOrificio_normal.Visible = False
					imgOrificio_transitorio.Visible = True

					lblLegenda1_figura.Text = " "
					lblLegenda2_figura.Text = " "

					lblLegenda1_figura.Text = nome_canal & " - Funcionando como " & Funcionamento_bueiro
					' The second legend stays visible but holds only the blank set above.
					lblLegenda2_figura.Visible = True

				Else

					imgCanal_subcritico.Visible = False
					imgCanal_supercritico.Visible = False
					imgConduto_forcado.Visible = False
					imgOrificio_normal.Visible = True
					imgOrificio_transitorio.Visible = False

					lblLegenda1_figura.Text = " "
					lblLegenda2_figura.Text = " "

					lblLegenda1_figura.Text = nome_canal & " - Funcionando como " & Funcionamento_bueiro
					lblLegenda2_figura.Visible = True

				End If

			Case "Conduto Forçado"


				imgCanal_subcritico.Visible = False
				imgCanal_supercritico.Visible = False
				imgConduto_forcado.Visible = True
				imgOrificio_normal.Visible = False
				imgOrificio_transitorio.Visible = False

				lblLegenda1_figura.Text = " "
				lblLegenda2_figura.Text = " "

				lblLegenda1_figura.Text = nome_canal & " - Funcionando como " & Funcionamento_bueiro
				lblLegenda2_figura.Visible = True

		End Select
	End Sub

	''' <summary>
	''' Edits the grid's own style objects in place. Selection colours match the normal white
	''' background and black text, so selected cells look unselected. Cells use 11-point Calibri and
	''' headers use 12-point.
	''' </summary>
	Public Sub configuraDataGrid(ByVal dataGrid As DataGridView)

		Dim dgsDefaultStyle As DataGridViewCellStyle = dataGrid.DefaultCellStyle

		With dgsDefaultStyle
			.Font = New Font("Calibri", 11, FontStyle.Regular)
			.ForeColor = Color.Black
			.BackColor = Color.White
			.SelectionBackColor = Color.White
			.SelectionForeColor = Color.Black
		End With

		' Configura o HeadersDefaultCellStyle

		Dim dgsHeaderStyle As DataGridViewCellStyle = dataGrid.ColumnHeadersDefaultCellStyle

		With dgsHeaderStyle
			.Font = New Font("Calibri", 12, FontStyle.Regular)
		End With


	End Sub

End Class
