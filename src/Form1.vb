Public Class Form1

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        ' Double.Parse throws on blank or non-numeric text, as after a reset.
        Dim hh As Double = Double.Parse(Depth.Text)
        Dim TT As Double = Double.Parse(Period.Text)
        Dim H As Double = Double.Parse(Wheight.Text)
        Dim D As Double = Double.Parse(Diameter.Text)
        Dim Sh As Double = Double.Parse(NumH.Text)
        Dim ST As Double = Double.Parse(NumT.Text)
        Dim kd As Double
        Dim k As Double

        Dim A As New Wave

        ' kd, k and L are read after Newton runs.
        A.Newton(hh, TT)
        kd = A.kd
        k = A.k
        Length.Text = A.L.ToString("f2")
        A.LateralForce(H, TT, hh, Sh, ST, kd, k, D)
        MaxL.Text = A.FLmax.ToString("f2")

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click

        MaxL.Text = ""
        Depth.Text = ""
        ' Counts return to designer defaults, not blank.
        NumH.Text = "10"
        NumT.Text = "36"
        Period.Text = ""
        Wheight.Text = ""
        Diameter.Text = ""
        Length.Text = ""

    End Sub

End Class
