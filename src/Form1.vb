Public Class Form1
    ''' <summary>
    ''' Parsing and formatting use this culture, so a period is always the decimal separator and
    ''' results look the same whatever the system locale is.
    ''' </summary>
    Public Shared us As New System.Globalization.CultureInfo("en-US")

    Private Sub CalculateA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CalculateA.Click
        Try
            Dim Ind, AL, Factor, result As Double
            ' The label is cleared first, so any early exit or swallowed exception leaves it blank
            ' rather than showing a stale result.
            lblTurnsA.Text = ""

            ' Factor scales the entered inductance to the microhenry scale the formula expects: nH
            ' by 0.001, mH by 1000, and 1.0 when no unit is checked.
            Factor = 1.0
            If RadioButton_nH.Checked Then
                Factor = 0.001
            ElseIf RadioButton2_uH.Checked Then
                Factor = 1.0
            ElseIf RadioButton3_mH.Checked Then
                Factor = 1000.0
            End If

            ' A failed parse focuses the box and stops, leaving the result empty.
            Try : Ind = Double.Parse(tbIndA.Text, us)
            Catch ex As Exception : tbIndA.Focus() : Exit Sub : End Try
            Try : AL = Double.Parse(tbALa.Text, us)
            Catch ex As Exception : tbALa.Focus() : Exit Sub : End Try

            ' Turns equal 100 times the square root of inductance over AL; for example, 10 uH with
            ' an AL of 40 gives 100 × √0.25 = 50. An AL of zero yields a non-finite double rather
            ' than an exception, so the outer Catch does not see it.
            result = 100.0 * Math.Sqrt(Ind * Factor / AL)
            lblTurnsA.Text = Math.Round(result, 1).ToString(us)

        Catch ex As Exception
        End Try
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' These assignments leave the microhenry buttons of group A selected at startup.
        RadioButton_nH.Checked = True
        RadioButton_nH.Checked = False
        RadioButton3_mH.Checked = False
        RadioButton2_uH.Checked = True
        lblTurnsA.Text = ""
        lblAL_B.Text = ""
        lbl_Ind_C.Text = ""
        ' The page is resolved against the executable's folder, where the build puts it.
        WebBrowser1.Navigate(System.IO.Path.Combine(Application.StartupPath, "ALvalues.htm"))

    End Sub

    Private Sub CalculateB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CalculateB.Click
        Try
            Dim Ind, Factor, Turns, result As Double
            lblAL_B.Text = ""

            Factor = 1.0
            If RadioButtonB_nH.Checked Then
                Factor = 0.001
            ElseIf RadioButtonB_uH.Checked Then
                Factor = 1.0
            ElseIf RadioButtonB_mH.Checked Then
                Factor = 1000.0
            End If

            Try : Ind = Double.Parse(tbInductanceB.Text, us)
            Catch ex As Exception : tbInductanceB.Focus() : Exit Sub : End Try
            Try : Turns = Double.Parse(tbTurnsB.Text, us)
            Catch ex As Exception : tbTurnsB.Focus() : Exit Sub : End Try

            ' This inverts the calculation used by CalculateC: 10 uH on 50 turns gives 10 / (2500
            ' / 10000) = 40.
            result = Ind * Factor / ((Turns * Turns) / 10000.0)
            lblAL_B.Text = Math.Round(result, 0).ToString(us)

        Catch ex As Exception
        End Try
    End Sub

    Private Sub CalculateC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CalculateC.Click
        Try
            Dim AL, Ind, Turns As Double
            lbl_Ind_C.Text = ""

            Try : Turns = Double.Parse(tbTurns_C.Text, us)
            Catch ex As Exception : tbTurns_C.Focus() : Exit Sub : End Try
            Try : AL = Double.Parse(tbAL_C.Text, us)
            Catch ex As Exception : tbAL_C.Focus() : Exit Sub : End Try

            ' Ind is in microhenries: 50 turns with an AL of 40 gives 2500 / 10000 × 40 = 10,
            ' shown as "10 uH".
            Ind = (Turns * Turns) / 10000.0 * AL
            ' Each range picks the unit that keeps the number readable; negative results fall into
            ' the nH branch, and 10^6 uH or more shows "error".
            If Ind < 1.0 Then
                lbl_Ind_C.Text = Math.Round(Ind * 1000.0, 2).ToString(us) + " nH"
            ElseIf Ind < 1000.0 Then
                lbl_Ind_C.Text = Math.Round(Ind, 2).ToString(us) + " uH"
            ElseIf Ind < 1000000.0 Then
                lbl_Ind_C.Text = Math.Round(Ind / 1000.0, 2).ToString(us) + " mH"
            Else : lbl_Ind_C.Text = "error"
            End If

        Catch ex As Exception
        End Try
    End Sub

    Private Sub WebBrowser1_DocumentCompleted(ByVal sender As System.Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles WebBrowser1.DocumentCompleted
    End Sub

End Class
