''' <summary>
''' These tests check Wave against known numbers. The first test checks that Newton's kd satisfies
''' the dispersion relation with g = 9.8. The second checks LateralForce's FLmax against recorded
''' values for an 8 s wave in 10 m of water.
''' </summary>
Public Class WaveTests

    ' z0 = omega²d/g is below 1, between 1 and 100, and above 100.
    <Theory>
    <InlineData(10.0, 8.0)>
    <InlineData(10.0, 3.0)>
    <InlineData(1000.0, 2.0)>
    Public Sub NewtonSolvesTheDispersionRelationInEachBranch(d As Double, T As Double)
        Dim omega = 2 * Math.PI / T
        Dim z0 = omega * omega * d / 9.8
        Dim A As New Wave
        A.Newton(d, T)
        ' Newton has converged when kd·tanh(kd) equals z0 to six decimal places; L must then equal
        ' 2πd/kd.
        Assert.Equal(z0, A.kd * Math.Tanh(A.kd), 6)
        Assert.Equal(2 * Math.PI * d / A.kd, A.L, 6)
    End Sub

    ' Umax = pi*H/dia is 1.57, 6.28, 12.57 and 21.99 in turn.
    <Theory>
    <InlineData(0.5, 0.0)>
    <InlineData(2.0, 7.29)>
    <InlineData(4.0, 31.07)>
    <InlineData(7.0, 0.0)>
    Public Sub LateralForceFollowsTheCoefficientRegimes(H As Double, expected As Double)
        Dim A As New Wave
        A.Newton(10, 8)
        A.LateralForce(H, 8, 10, 10, 36, A.kd, A.k, 1)
        ' FLmax is compared to two decimal places, and the smallest and largest heights are
        ' expected to give zero.
        Assert.Equal(expected, A.FLmax, 2)
    End Sub

End Class
