Public Class WaveTests

    ' Expected lengths come from an independent solve of the dispersion relation.
    <Theory>
    <InlineData(1000.0, 5.0, 38.993)> ' deep water, px > 100: L = 9.8*T^2/(2*pi)
    <InlineData(0.5, 3.0, 6.392)>     ' shallow water, px < 1
    <InlineData(20.0, 3.0, 14.037)>   ' between
    Public Sub NewtonSolvesTheDispersionRelationInEachBranch(d As Double, T As Double, expected As Double)
        Dim w As New Wave
        w.Newton(d, T)
        Assert.Equal(expected, w.L, 3)
    End Sub

    <Fact>
    Public Sub BreakwaveFollowsGodasFormula()
        Dim w As New Wave
        ' A*(1-exp(-1.5*pi*db/L0*(1+15*tan(alfa)^(4/3))))*L0 with db 5, L0 100, A 0.17, alfa 2°.
        w.Breakwave(5, 100, 0.17, Math.PI * 2 / 180)
        Assert.Equal(4.0997, w.Hb, 4)
    End Sub

End Class
