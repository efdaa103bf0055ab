Option Explicit On
''' <summary>
''' Wavelength L, wave number k, celerity C and group velocity Cg for water depth d and wave period T,
''' by linear theory (Newton) and by the third-order Stokes approximation (Newton3). SI units.
''' </summary>
Public Class Wave
    Const g As Double = 9.81
    ' linear
    Public L, k, C, Cg, kd As Double
    ' third order
    Public L3, k3, C3, Cg3 As Double

    Public Sub Newton(d As Double, T As Double)
        ' start from the deep-water wave number omega^2 / g
        k = Solve(d, T, 0, (2 * Math.PI / T) ^ 2 / g)
        kd = k * d
        L = 2 * Math.PI / k
        C = L / T
        Cg = GroupVelocity(C, kd)
    End Sub

    ' The depth is kd / k; the linear celerity c is not needed.
    Public Sub Newton3(H As Double, T As Double, kd As Double, k As Double, c As Double)
        Dim d As Double = kd / k
        k3 = Solve(d, T, H / 2, k)
        L3 = 2 * Math.PI / k3
        C3 = L3 / T
        Cg3 = GroupVelocity(C3, k3 * d)
    End Sub

    Private Function GroupVelocity(C As Double, kd As Double) As Double
        Return C * 0.5 * (1 + 2 * kd / Math.Sinh(2 * kd))
    End Function

    ' Newton's method on omega^2 = g k tanh(kd) [1 + (ka)^2 (8cosh^4 - 8cosh^2 + 9) / (8sinh^4)],
    ' amplitude a = H / 2; a = 0 is the linear relation. The derivative is taken numerically.
    ' NaN when it does not converge: d or T not positive, or a wave too high for its depth, where the
    ' third-order relation has no root.
    Private Function Solve(d As Double, T As Double, a As Double, k As Double) As Double
        Dim w2 As Double = (2 * Math.PI / T) ^ 2
        For i As Integer = 1 To 100
            Dim h As Double = k * 0.000001
            Dim dk As Double = (Omega2(k, d, a) - w2) / ((Omega2(k + h, d, a) - Omega2(k - h, d, a)) / (2 * h))
            k = k - dk
            If Math.Abs(dk) < 0.0000000001 * k Then Return k
        Next
        Return Double.NaN
    End Function

    ' (8cosh^4 - 8cosh^2 + 9) / (8sinh^4) written as 1 + s + 9s^2/8 with s = 1/sinh^2(kd), which stays finite in deep water.
    Private Function Omega2(k As Double, d As Double, a As Double) As Double
        Dim s As Double = 1 / Math.Sinh(k * d) ^ 2
        Return g * k * Math.Tanh(k * d) * (1 + (k * a) ^ 2 * (1 + s + 9 * s ^ 2 / 8))
    End Function
End Class
