Public Class FormTests
    <Fact>
    Public Sub FormOpensAndPaintsAxesAndData()
        Using f = OdpriOkno()
            Dim slika = Narisi(f)
            Assert.True(Stej(slika, Color.Green) > 300)
            Assert.Contains("A=-30", f.Podatki1.Text)
            Assert.Contains("D=-2700", f.Podatki1.Text)
            Assert.Contains("Št. objektov: 0", f.Podatki3.Text)
            For Each l In {f.Label_alfa, f.Label_beta, f.Label_gama}
                Assert.Equal("120 °", l.Text)
            Next
        End Using
    End Sub
End Class
