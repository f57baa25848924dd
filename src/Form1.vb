''' <summary>
''' Computes two linear formulas from the form's inputs and shows each, rounded to a whole number,
''' in hb1 and hb3. Calculate runs once on load and again whenever any input it reads changes, so
''' the outputs track the current inputs.
''' </summary>
Public Class Form1
    Public Sub Calculate()
        Dim fixi As Integer = 0
        Dim s As Integer = 0
        ' Each checkbox becomes a 0/1 factor, so its coefficient counts only when checked.
        If fix.Checked = True Then
            fixi = 1
        End If
        If sex.Checked = True Then
            s = 1
        End If
        ' Example: sex checked, fix unchecked, bmi 20, blood 100, hb0 10 gives 15.7+2.51+5.4+4+7 =
        ' 34.61, shown as 35. Exact .5 ties round to the even number.
        hb1.Text = Math.Round(15.7 + 2.51 * s + 0.27 * bmi.Value - 2.12 * fixi + 0.04 * blood.Value + 0.7 * hb0.Value, 0).ToString
        ' This formula does not use either checkbox.
        hb3.Text = Math.Round(10.2 + 0.2 * bmi.Value + 0.04 * blood.Value + 0.68 * hb0.Value, 0).ToString
    End Sub
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Calculate()
    End Sub
    Private Sub hb0_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles hb0.ValueChanged
        Calculate()
    End Sub
    Private Sub bmi_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bmi.ValueChanged
        Calculate()
    End Sub
    Private Sub blood_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles blood.ValueChanged
        Calculate()
    End Sub

    Private Sub implant_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fix.CheckedChanged
        Calculate()
    End Sub
    Private Sub sex_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sex.CheckedChanged
        Calculate()
    End Sub
End Class
