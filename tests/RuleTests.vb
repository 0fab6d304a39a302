' The rules that the jobs rest on, through the project's own classes.
Public Class RuleTests
    Private Shared Sub Blizu(pricakovano As Double, dejansko As Double)
        ' Precision 6 rounds both values to six decimals before comparing, so tiny floating-point
        ' errors pass.
        Assert.Equal(pricakovano, dejansko, 6)
    End Sub

    Private Shared Function Vektorski(a As Projiciranje.Tocka_, b As Projiciranje.Tocka_) As Double
        ' The sum of the absolute components of a × b is zero only when the vectors are parallel
        ' or one of them is zero; for (1, 0, 0) and (2, 0, 0) each term is 0.
        Return Math.Abs(a.Y * b.Z - a.Z * b.Y) + Math.Abs(a.Z * b.X - a.X * b.Z) + Math.Abs(a.X * b.Y - a.Y * b.X)
    End Function

    ' Perspective goes from S through T onto the plane Pi. The parallel types move T along the
    ' plane's normal and the oblique one along its slanted direction, so the screen, which drops
    ' the depth along the normal, shows the parallel image.
    <Fact>
    Public Sub ProjectionMovesThePointAlongItsTypesDirection()
        Using f = OdpriOkno()
            Narisi(f)
            Dim Pi As Projiciranje.Ravnina = Polje(f, "Pi"), S As Projiciranje.Tocka_ = Polje(f, "S")
            Dim normala As New Projiciranje.Tocka_(Pi.A, Pi.B, Pi.C)
            Dim T As New Projiciranje.Tocka(10, -20, 5)
            f.ProjicirajTocko(T, Pi, S, Projiciranje.TipProjekcije.Perspektivna)
            Assert.True(Pi.AliTockaPripada(T.T1))
            ' For perspective, T1 lies in Pi and T1 − T is parallel to S − T, so S, T and T1 are
            ' on one line.
            Blizu(0, Vektorski(T.T1 - T.T, S - T.T))
            For Each tip In {Projiciranje.TipProjekcije.Pravokotna, Projiciranje.TipProjekcije.Dimetricna,
                             Projiciranje.TipProjekcije.Trimetricna, Projiciranje.TipProjekcije.Izometricna}
                f.ProjicirajTocko(T, Pi, S, tip)
                ' The image must move more than 1 unit, so that a zero vector cannot pass the
                ' parallel check below.
                Assert.True((T.T1 - T.T).R > 1)
                Blizu(0, Vektorski(T.T1 - T.T, normala))
            Next
            f.ProjicirajTocko(T, Pi, S, Projiciranje.TipProjekcije.Posevna)
            Dim k As Double = Polje(f, "k_skrajsave"), alfa As Double = Polje(f, "alfa")
            ' The oblique direction is (-1, k·cos α, k·sin α), with k and α read from the form's
            ' fields.
            Blizu(0, Vektorski(T.T1 - T.T, New Projiciranje.Tocka_(-1, k * Math.Cos(alfa), k * Math.Sin(alfa))))
        End Using
    End Sub

    <Fact>
    Public Sub CartesianAndSphericalCoordinatesStayInStep()
        Dim T As New Projiciranje.Tocka_(0, -2, 0)
        ' (0, -2, 0) has R = 2, fi = 3π/2 because it points along -Y, and theta = π/2 because it
        ' lies square to Z.
        Blizu(2, T.R) : Blizu(3 * Math.PI / 2, T.fi) : Blizu(Math.PI / 2, T.theta)
        ' Setting R scales the point along its direction, to (0, -1, 0); theta = 0 then turns it
        ' onto +Z as (0, 0, 1), and X = 1 gives (1, 0, 1).
        T.R = 1
        Blizu(-1, T.Y)
        T.theta = 0
        Blizu(0, T.Y) : Blizu(1, T.Z)
        T.X = 1
        Blizu(Math.Sqrt(2), T.R) : Blizu(Math.PI / 4, T.theta) : Blizu(0, T.fi)
        Dim O As New Projiciranje.Tocka_(0, 0, 0)
        ' The origin gives zero for all three angles, not NaN.
        Assert.Equal({0.0, 0.0, 0.0}, {O.R, O.fi, O.theta})
    End Sub

    ' Z first, then Y; the paint's angles turn the view direction onto +X.
    <Fact>
    Public Sub ZavrtiOkoliZYTurnsAroundZThenY()
        Dim T As New Projiciranje.Tocka_(1, 0, 0)
        ' (1, 0, 0) turned π/2 about Z becomes (0, 1, 0), which lies on the Y axis, so the turn
        ' about Y leaves it in place.
        T.ZavrtiOkoliZY(Math.PI / 2, Math.PI / 2)
        Blizu(0, T.X) : Blizu(1, T.Y) : Blizu(0, T.Z)
        Dim pogled As New Projiciranje.Tocka_(30, 30, 30)
        ' Turning (30, 30, 30) by -fi and by π/2 - theta lays it on +X at its length √2700.
        pogled.ZavrtiOkoliZY(-pogled.fi, Math.PI / 2 - pogled.theta)
        Blizu(Math.Sqrt(2700), pogled.X) : Blizu(0, pogled.Y) : Blizu(0, pogled.Z)
    End Sub

    <Fact>
    Public Sub ToIntRoundsToEvenAndClamps()
        ' Halves round to the even neighbour: 2.5 to 2 and 3.5 to 4.
        Assert.Equal({2, 4, -2}, {Projiciranje.ToInt(2.5), Projiciranje.ToInt(3.5), Projiciranje.ToInt(-2.4)})
        ' Large values clamp to ±214748365, about a tenth of Int32's range; NaN clamps to the
        ' negative bound.
        Assert.Equal({214748365, -214748365}, {Projiciranje.ToInt(1000000000.0), Projiciranje.ToInt(-1000000000.0)})
        Assert.Equal({214748365, -214748365}, {Projiciranje.ToInt(1.0E+20), Projiciranje.ToInt(Double.NaN)})
    End Sub

    <Fact>
    Public Sub CircleIsAClosedRingInItsPlane()
        ' Radius 5 about (1, 2, 3) in the XZ plane: 63 segments, with every point at Y = 2.
        Dim K As New Projiciranje.Krog(5, 1, 2, 3, Projiciranje.Krog.Ravnina_.XZ)
        Assert.Equal(63, K.Daljice.Count)
        ' Assert.Same checks identity: neighbouring segments share one point object, and the last
        ' segment ends on the first one's start, closing the ring.
        Assert.Same(K.Daljice.First.A, K.Daljice.Last.B)
        For i = 1 To K.Daljice.Count - 1
            Assert.Same(K.Daljice(i - 1).B, K.Daljice(i).A)
        Next
        For Each d In K.Daljice
            Blizu(2, d.A.T.Y)
            Blizu(5, Math.Sqrt((d.A.T.X - 1) ^ 2 + (d.A.T.Z - 3) ^ 2))
        Next
    End Sub

    ' x runs in steps of 0.5 over q ± 200 (the sine over -300..300) along Y, the value along Z, at X = p.
    <Fact>
    Public Sub FunctionIsSampledForEachType()
        ' In these cases 7 is X, and 10 is the centre of Y's ±200 range, so Y runs from -190 to
        ' 210; the value is ((y - 10) / 2)² + 1, and 400 / 0.5 gives 800 segments.
        Dim Kv As New Projiciranje.Funkcija(Projiciranje.Funkcija.Tip_Funkcije.Kvadratna, 7, 10, 1, 0, 2)
        Assert.Equal(800, Kv.Daljice.Count)
        Assert.Equal({-190.0, 210.0}, {Kv.Daljice.First.A.T.Y, Kv.Daljice.Last.B.T.Y})
        Blizu(0.5, Kv.Daljice.First.B.T.Y - Kv.Daljice.First.A.T.Y)
        Blizu(7, Kv.Daljice(5).A.T.X)
        Blizu(((Kv.Daljice(5).A.T.Y - 10) / 2) ^ 2 + 1, Kv.Daljice(5).A.T.Z)
        Dim Ku As New Projiciranje.Funkcija(Projiciranje.Funkcija.Tip_Funkcije.Kubicna, 0, 10, 1, 0, 2)
        Blizu(((Ku.Daljice(5).A.T.Y - 10) / 2) ^ 3 + 1, Ku.Daljice(5).A.T.Z)
        ' The sine keeps Y on -300..300 whatever the centre, giving 600 / 0.5 = 1200 segments,
        ' with 3 as its amplitude.
        Dim Si As New Projiciranje.Funkcija(Projiciranje.Funkcija.Tip_Funkcije.Sinusna, 0, 10, 1, 3, 2)
        Assert.Equal(1200, Si.Daljice.Count)
        Assert.Equal({-300.0, 300.0}, {Si.Daljice.First.A.T.Y, Si.Daljice.Last.B.T.Y})
        Blizu(3 * Math.Sin((Si.Daljice(5).A.T.Y - 10) / 2) + 1, Si.Daljice(5).A.T.Z)
    End Sub

    <Fact>
    Public Sub CuboidHasItsVerticesInOrderAndTwelveEdges()
        ' Sides 1, 2 and 3 from (10, 20, 30): A to D form the bottom at Z = 30 and E to H the top
        ' at Z = 33.
        Dim K As New Projiciranje.Kvader(1, 2, 3, New Projiciranje.Tocka(10, 20, 30))
        Dim pricakovano = {"A", 10, 20, 30, "B", 11, 20, 30, "C", 11, 22, 30, "D", 10, 22, 30,
                           "E", 10, 20, 33, "F", 11, 20, 33, "G", 11, 22, 33, "H", 10, 22, 33}
        Assert.Equal(pricakovano, K.Oglisca.SelectMany(Function(o) New Object() {o.Ime_Tocke, CInt(o.T.X), CInt(o.T.Y), CInt(o.T.Z)}))
        Dim robovi = K.Daljice.Select(Function(d) d.A.Ime_Tocke & d.B.Ime_Tocke)
        ' Four bottom edges, four top edges, then four verticals.
        Assert.Equal({"AB", "BC", "CD", "DA", "EF", "FG", "GH", "HE", "AE", "BF", "CG", "DH"}, robovi)
        ' Changing a moves B to X = 10 + 5 = 15, so the vertices follow the sides.
        K.a = 5
        Assert.Equal(15.0, K.Oglisca(1).T.X)
    End Sub

    ' The angles between the axis images fill the full turn whichever side each lies on.
    <Fact>
    Public Sub AxisAnglesTakeTheReflexSideByTheCrossProducts()
        Using f = OdpriOkno()
            ' The third item of each drag is how many angles must exceed 180°; the sum may differ
            ' from 360 by up to 0.2.
            For Each vlecenje In {(0, -100, 1), (100, 0, 1), (100, 100, 1), (100, 300, 1), (0, 300, 0)}
                f.PRIVZETO.PerformClick()
                Povleci(f, MouseButtons.Left, vlecenje.Item1, vlecenje.Item2)
                Narisi(f)
                Dim koti = {f.Label_alfa, f.Label_beta, f.Label_gama}.Select(Function(l) Double.Parse(l.Text.Replace(" °", ""), Globalization.CultureInfo.InvariantCulture)).ToArray()
                Assert.InRange(koti.Sum(), 359.8, 360.2)
                Assert.Equal(vlecenje.Item3, koti.Count(Function(k) k > 180))
            Next
        End Using
    End Sub
End Class
