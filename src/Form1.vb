''' <summary>
''' Form1 parses six text boxes, runs them through one Wave object to show L and FLmax, and resets
''' the inputs on the second button.
''' </summary>
Public Class Form1

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        ' Blank or non-numeric text, as after a reset, is refused with a message.
        Dim hh, TT, H, D, Sh, ST As Double
        If Not (Double.TryParse(Depth.Text, hh) AndAlso Double.TryParse(Period.Text, TT) AndAlso
                Double.TryParse(Wheight.Text, H) AndAlso Double.TryParse(Diameter.Text, D) AndAlso
                Double.TryParse(NumH.Text, Sh) AndAlso Double.TryParse(NumT.Text, ST)) Then
            MessageBox.Show("請輸入數值")
            Exit Sub
        End If
        Dim A As New Wave

        ' Newton runs first; LateralForce then gets A.kd and A.k as read from the same instance
        ' afterward.
        A.Newton(hh, TT)
        Length.Text = A.L.ToString("f2")
        A.LateralForce(H, TT, hh, Sh, ST, A.kd, A.k, D)
        MaxL.Text = A.FLmax.ToString("f2")

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click

        MaxL.Text = ""
        Depth.Text = ""
        ' NumH and NumT refill with 10 and 36, so only four inputs need retyping.
        NumH.Text = "10"
        NumT.Text = "36"
        Period.Text = ""
        Wheight.Text = ""
        Diameter.Text = ""
        Length.Text = ""

    End Sub

End Class
