' Computes the specific discharge of the last channel reach by reading a discharge value from an
' Excel worksheet and dividing it by the final channel width the user typed. The method chooses
' the worksheet column from how many reaches the reach combo box holds, reads row 4 of that
' column, and stores the quotient in the shared form field vazaoEspecificaUltimoTrecho. It only
' reads cells, so row 4 must already hold the discharge values when it runs.
Imports Microsoft.Office.Interop

Partial Public Class frmCanaisTrechosDistintos
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Leaves vazaoEspecificaUltimoTrecho unchanged when the reach count is 0 or above 20, because
    ''' no Case matches; callers then see whatever value the field held before.
    ''' </summary>
    Private Sub vazaoEspecificaFinal()
        Dim LarguraIntermediaria As Double
        Dim VazaoIntermediaria As Double

        ' A reach count n maps to column 2n+2 of row 4, so counts 1 to 20 cover the even columns 4
        ' through 42. For example, 3 reaches read Cells(4, 8), and a discharge of 12 over a width
        ' of 4 gives 3.
        Select Case cmboxTrecho.Items.Count

            Case 1

                ' Application.Cells addresses the active worksheet of the Excel instance, so the
                ' intended sheet must be the active one when this runs.
                VazaoIntermediaria = xlw.Application.Cells(4, 4).Value
                ' The textbox text is converted implicitly to Double, and non-numeric or empty
                ' text raises a cast exception instead of producing a value.
                LarguraIntermediaria = txtLarguraFinalCanal.Text
                ' Both operands are Double, so a width of zero gives infinity or NaN rather than
                ' throwing an exception.
                vazaoEspecificaUltimoTrecho = VazaoIntermediaria / LarguraIntermediaria

            Case 2

                ' Every branch differs only in the column it reads, while the width source and the
                ' division are the same in all twenty cases.
                VazaoIntermediaria = xlw.Application.Cells(4, 6).Value
                LarguraIntermediaria = txtLarguraFinalCanal.Text
                vazaoEspecificaUltimoTrecho = VazaoIntermediaria / LarguraIntermediaria

            Case 3

                VazaoIntermediaria = xlw.Application.Cells(4, 8).Value
                LarguraIntermediaria = txtLarguraFinalCanal.Text
                vazaoEspecificaUltimoTrecho = VazaoIntermediaria / LarguraIntermediaria

            Case 4

                VazaoIntermediaria = xlw.Application.Cells(4, 10).Value
                LarguraIntermediaria = txtLarguraFinalCanal.Text
                vazaoEspecificaUltimoTrecho = VazaoIntermediaria / LarguraIntermediaria

            Case 5

                VazaoIntermediaria = xlw.Application.Cells(4, 12).Value
                LarguraIntermediaria = txtLarguraFinalCanal.Text
                vazaoEspecificaUltimoTrecho = VazaoIntermediaria / LarguraIntermediaria

            Case 6

                VazaoIntermediaria = xlw.Application.Cells(4, 14).Value
                LarguraIntermediaria = txtLarguraFinalCanal.Text
                vazaoEspecificaUltimoTrecho = VazaoIntermediaria / LarguraIntermediaria

            Case 7

                VazaoIntermediaria = xlw.Application.Cells(4, 16).Value
                LarguraIntermediaria = txtLarguraFinalCanal.Text
                vazaoEspecificaUltimoTrecho = VazaoIntermediaria / LarguraIntermediaria

            Case 8

                VazaoIntermediaria = xlw.Application.Cells(4, 18).Value
                LarguraIntermediaria = txtLarguraFinalCanal.Text
                vazaoEspecificaUltimoTrecho = VazaoIntermediaria / LarguraIntermediaria

            Case 9

                VazaoIntermediaria = xlw.Application.Cells(4, 20).Value
                LarguraIntermediaria = txtLarguraFinalCanal.Text
                vazaoEspecificaUltimoTrecho = VazaoIntermediaria / LarguraIntermediaria

            Case 10

                VazaoIntermediaria = xlw.Application.Cells(4, 22).Value
                LarguraIntermediaria = txtLarguraFinalCanal.Text
                vazaoEspecificaUltimoTrecho = VazaoIntermediaria / LarguraIntermediaria

            Case 11

                VazaoIntermediaria = xlw.Application.Cells(4, 24).Value
                LarguraIntermediaria = txtLarguraFinalCanal.Text
                vazaoEspecificaUltimoTrecho = VazaoIntermediaria / LarguraIntermediaria

            Case 12

                VazaoIntermediaria = xlw.Application.Cells(4, 26).Value
                LarguraIntermediaria = txtLarguraFinalCanal.Text
                vazaoEspecificaUltimoTrecho = VazaoIntermediaria / LarguraIntermediaria

            Case 13

                VazaoIntermediaria = xlw.Application.Cells(4, 28).Value
                LarguraIntermediaria = txtLarguraFinalCanal.Text
                vazaoEspecificaUltimoTrecho = VazaoIntermediaria / LarguraIntermediaria

            Case 14

                VazaoIntermediaria = xlw.Application.Cells(4, 30).Value
                LarguraIntermediaria = txtLarguraFinalCanal.Text
                vazaoEspecificaUltimoTrecho = VazaoIntermediaria / LarguraIntermediaria

            Case 15

                VazaoIntermediaria = xlw.Application.Cells(4, 32).Value
                LarguraIntermediaria = txtLarguraFinalCanal.Text
                vazaoEspecificaUltimoTrecho = VazaoIntermediaria / LarguraIntermediaria

            Case 16

                VazaoIntermediaria = xlw.Application.Cells(4, 34).Value
                LarguraIntermediaria = txtLarguraFinalCanal.Text
                vazaoEspecificaUltimoTrecho = VazaoIntermediaria / LarguraIntermediaria

            Case 17

                VazaoIntermediaria = xlw.Application.Cells(4, 36).Value
                LarguraIntermediaria = txtLarguraFinalCanal.Text
                vazaoEspecificaUltimoTrecho = VazaoIntermediaria / LarguraIntermediaria

            Case 18

                VazaoIntermediaria = xlw.Application.Cells(4, 38).Value
                LarguraIntermediaria = txtLarguraFinalCanal.Text
                vazaoEspecificaUltimoTrecho = VazaoIntermediaria / LarguraIntermediaria

            Case 19

                VazaoIntermediaria = xlw.Application.Cells(4, 40).Value
                LarguraIntermediaria = txtLarguraFinalCanal.Text
                vazaoEspecificaUltimoTrecho = VazaoIntermediaria / LarguraIntermediaria

            Case 20

                VazaoIntermediaria = xlw.Application.Cells(4, 42).Value
                LarguraIntermediaria = txtLarguraFinalCanal.Text
                vazaoEspecificaUltimoTrecho = VazaoIntermediaria / LarguraIntermediaria

        End Select

    End Sub
End Class
