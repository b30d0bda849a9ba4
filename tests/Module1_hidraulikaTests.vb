''' <summary>
''' These tests check shared module state: inputs start at zero, Nothing or "RACIONALNA_METODA",
''' lists start empty, and each kut field equals i·45° in radians rounded to ten decimals. The
''' fields are shared across tests, so any test that writes one resets it afterwards to keep the
''' start-state checks valid.
''' </summary>
Public Class Module1_hidraulikaTests

    <Fact>
    Public Sub InputsAreSharedAndStartUnset()
        Assert.Equal(0.0, H_INTENZITET_OB_SK)
        Assert.Null(GLOBAL_DN_SK)
        Assert.Equal("RACIONALNA_METODA", VRSTA_PRORACUNA_OBORINSKA_SK)
        H_INTENZITET_OB_SK = 180.5
        Assert.Equal(180.5, H_INTENZITET_OB_SK)
        H_INTENZITET_OB_SK = 0
    End Sub

    <Fact>
    Public Sub ListsStartEmptyAndKeepContentsUntilCleared()
        Assert.Empty(ODNOS_Q_SK)
        ODNOS_Q_SK.Add(0.5)
        Assert.Equal(0.5, ODNOS_Q_SK(0))
        ODNOS_Q_SK.Clear()
    End Sub

    <Fact>
    Public Sub AnglesAreRadiansRoundedToTenDecimals()
        Dim kutovi = {kut0_SK, kut45_SK, kut90_SK, kut135_SK, kut180_SK, kut225_SK, kut270_SK, kut315_SK, kut360_SK}
        For i = 0 To 8
            Assert.Equal(Math.Round(i * 45 * Math.PI / 180, 10), kutovi(i))
        Next
    End Sub

End Class
