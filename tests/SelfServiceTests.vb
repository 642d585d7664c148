Public Class SelfServiceTests

    <Fact>
    Public Sub VerifyKeyRejectsMalformedKeysAndLeavesTheTypeAlone()
        Dim type As String = String.Empty
        ' Wrong length, product code, a letter outside the table, a value out of range, an
        ' unknown license code, and no key at all.
        For Each key As String In {"TADC-WWSW", "TADX-WWSW-SGWW-WSWW", "TADC-WASW-SGWW-WSWW", "TADC-DWSW-SGWW-WSWW", "TADC-WWSW-XXWW-WSWW", Nothing}
            Assert.False(SelfService.VerifyKey(key, type), key)
            Assert.Equal(String.Empty, type)
        Next
    End Sub

End Class
