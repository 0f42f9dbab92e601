''' <summary>
''' Checks ordering, equality and copying of Passungstabelle_Zeile with rows holding only Maß and
''' Passung.
''' </summary>
Public Class Passungstabelle_ZeileTests
    Function Zeile(ByVal maß As String, ByVal passung As String) As Passungstabelle_Zeile
        Dim neu As New Passungstabelle_Zeile
        neu.Zeile("Maß") = maß
        neu.Zeile("Passung") = passung
        Return neu
    End Function

    <Fact>
    Sub ZeilenWerdenNachDerGrößeAlsZahlSortiertUndVerglichen()
        Dim zeilen As New List(Of Passungstabelle_Zeile) From {Zeile("100", "H7"), Zeile("9", "H7")}
        ' As strings, "100" would sort before "9"; the numeric comparison puts 9 first.
        zeilen.Sort()
        Assert.Equal("9", zeilen(0).Zeile("Maß"))
        Assert.True(Zeile("10", "H7").Equals(Zeile("10.0", "H7")))
        Assert.False(Zeile("10", "H7").Equals(Zeile("10", "g6")))
        ' Distinct merges the pair only if GetHashCode agrees with Equals for 10 and 10.0.
        Assert.Single({Zeile("10", "H7"), Zeile("10.0", "H7")}.Distinct())
    End Sub

    <Fact>
    Sub EineKopieÄndertDasOriginalNicht()
        Dim original As Passungstabelle_Zeile = Zeile("10", "H7")
        Dim kopie As Passungstabelle_Zeile = CType(original.Clone(), Passungstabelle_Zeile)
        ' The original must stay H7, so the copy must not share its Zeile.
        kopie.Zeile("Passung") = "g6"
        Assert.Equal("H7", original.Zeile("Passung"))
    End Sub
End Class
