''' <summary>
''' Solves the linear wave dispersion relation and estimates the peak lateral force on a vertical
''' cylinder. Newton derives kd from depth and period and stores kd, L, C, Cg and k in the public
''' fields. LateralForce receives kd and k as arguments, so callers pass the values Newton left, and
''' it writes its result to FLmax. Parameters with field names shadow those fields.
''' </summary>
Public Class Wave
    Public d, H, T, kd, L, k, C, Cg, FLmax As Double

    Public Sub LateralForce(ByVal H As Double, ByVal T As Double, ByVal d As Double,
                            ByVal Zdiv As Double, ByVal Tdiv As Double, ByVal kd As Double,
                            ByVal k As Double, ByVal dia As Double)
        Dim pai, omega, rho, dz, dt, Umax, C_hv, ua, Z, ut As Double
        Dim m, iz As Integer
        pai = 4 * Math.Atan(1.0)
        omega = 2 * pai / T
        ' Sea water density (t/m³): unit weight 10.1 kN/m³ over g = 9.81 m/s².
        rho = 10.1 / 9.81
        dz = d / Zdiv
        dt = T / Tdiv
        Umax = 0.5 * H * omega * T / dia
        ' C_hv is piecewise in Umax. Any Umax of 20 or more matches no branch, so C_hv keeps its
        ' default 0 and FLmax ends at 0.
        If Umax <= 3.0 Then
            C_hv = 0.0
        End If
        If Umax > 3 And Umax < 9 Then
            C_hv = 0.245 * Umax + 0.245
        End If
        If Umax >= 9 And Umax < 20 Then
            C_hv = -0.155 * Umax + 3.85
        End If
        FLmax = 0.0
        Dim sinh_kd, Uxmax, FLmax_sum As Double
        sinh_kd = Math.Sinh(kd)
        ' This samples Tdiv+1 instants from 0 to T inclusive and keeps the largest depth-summed
        ' force.
        For m = 1 To Tdiv + 1
            ut = (m - 1) * dt
            FLmax_sum = 0.0
            For iz = 1 To Zdiv
                ' Z is the midpoint of each depth slice below still water.
                Z = -1 * (iz - 0.5) * dz
                ua = Math.Cosh(k * (d + Z))
                Uxmax = 0.5 * H * omega * ua / sinh_kd * Math.Sin(omega * ut)
                FLmax_sum = FLmax_sum + 0.5 * C_hv * rho * dia * Uxmax * Uxmax * dz
            Next iz
            If FLmax_sum > FLmax Then FLmax = FLmax_sum
        Next m
    End Sub
    Public Sub Newton(ByVal d As Double, ByVal T As Double)
        Dim pai, g, x0, x, eps As Double
        Dim md As Integer
        Dim z0, sinhx, cothx, sinh2kd, x1 As Double

        pai = 4 * Math.Atan(1.0)
        g = 9.8
        md = 100
        z0 = (2 * pai) * d / ((g * T * T) / (2 * pai))

        x = 10.0
        eps = 1.0E-5

        x1 = 0.0

        ' z0 is the deep-water kd. Above 100, kd is taken as z0 directly. Otherwise, Newton
        ' iteration solves x = z0·coth(x) until the relative step falls below eps; x starts at 10
        ' so the loop runs at least once.
        If z0 > md Then
            x1 = z0
        ElseIf z0 < 1.0 Then

            x0 = Math.Sqrt(d)
            While Math.Abs(x) > eps

                sinhx = Math.Sinh(x0)
                cothx = Math.Cosh(x0) / sinhx
                x1 = x0 - (x0 - z0 * cothx) / (1.0 + z0 * ((cothx * cothx) - 1.0))
                x = 1.0 - (x1 / x0)
                x0 = x1

            End While
        Else
            x0 = z0
            While Math.Abs(x) > eps
                sinhx = Math.Sinh(x0)
                cothx = Math.Cosh(x0) / sinhx
                x1 = x0 - (x0 - z0 * cothx) / (1.0 + z0 * ((cothx * cothx) - 1.0))
                x = 1.0 - (x1 / x0)
                x0 = x1
            End While
        End If
        kd = x1
        L = (2 * pai) * d / kd
        C = 2 * pai * d / T / kd
        sinh2kd = Math.Sinh(2 * kd)
        ' Group velocity is C/2 times (1 + 2kd/sinh 2kd).
        Cg = (C / 2) * (1 + (2 * kd / sinh2kd))
        ' k is the wave number per metre.
        k = kd / d
    End Sub
End Class
