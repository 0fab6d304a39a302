' One test a job, through the form's own controls and events.
Public Class FormTests
    ''' <summary>
    ''' The tab chosen before the click decides what the add button builds: in these tests tab 0
    ''' gives a Kvader, 1 a Točka, 2 a Daljica, 3 a Krožnica, 4 a Trikotnik and 5 a Funkcija, each
    ''' from the fields' starting values.
    ''' </summary>
    Private Sub Dodaj(f As Projiciranje, zavihek As Integer)
        f.TabControl_Objekti.SelectedIndex = zavihek
        f.Button_DODAJ.PerformClick()
    End Sub

    ''' <summary>
    ''' Cast(Of String) throws if any entry is not a string, so a non-text item in the list fails
    ''' the test instead of being skipped.
    ''' </summary>
    Private Function Seznam(f As Projiciranje) As String()
        Return f.ListBox_Objekti.Items.Cast(Of String)().ToArray()
    End Function

    <Fact>
    Public Sub FormOpensAndPaintsAxesAndData()
        Using f = OdpriOkno()
            Dim slika = Narisi(f)
            ' The pixel counts in these tests are lower bounds, not exact totals: over 300 green
            ' pixels means the axes are drawn.
            Assert.True(Stej(slika, Color.Green) > 300)
            Assert.Contains("A=-30", f.Podatki1.Text)
            ' 2700 equals 3 · 30², the squared distance from the origin of the default camera K
            ' (30, 30, 30) that other tests read from Podatki2.
            Assert.Contains("D=-2700", f.Podatki1.Text)
            Assert.Contains("Št. objektov: 0", f.Podatki3.Text)
            For Each l In {f.Label_alfa, f.Label_beta, f.Label_gama}
                ' With the default camera on the diagonal, the three axis images split the full
                ' turn evenly, 3 · 120° = 360°.
                Assert.Equal("120 °", l.Text)
            Next
        End Using
    End Sub

    ' The object just added is the selected one, so it is drawn red.
    <Theory>
    <InlineData(0, "[Kvader] a=40 b=40 c=40 TA(0, 0, 0)")>
    <InlineData(1, "[Točka] A(-50, 35, 30)")>
    <InlineData(2, "[Daljica] AB A(-40, -20, 0) B(50, 30, 20)")>
    <InlineData(4, "[Trikotnik] ABC A(0, -20, -60) B(10, 30, 20) C(-20, -10, 25)")>
    Public Sub AddsTheObjectOfTheTabListsAndDrawsIt(zavihek As Integer, opis As String)
        Using f = OdpriOkno()
            Dodaj(f, zavihek)
            Assert.Equal({opis}, Seznam(f))
            ' Stej counts only exact colour matches, so edge pixels in other shades of red do not
            ' add to the 30.
            Assert.True(Stej(Narisi(f), Color.Red) > 30)
            ' The count line is read after the paint on the line above, as the other tests also
            ' paint before reading it.
            Assert.Contains("Št. objektov: 1", f.Podatki3.Text)
        End Using
    End Sub

    <Fact>
    Public Sub AddsACircleInTheChosenPlane()
        Using f = OdpriOkno()
            Dim enacba = f._KROG_ENACBA.BackgroundImage
            ' Index 1 of the plane box maps to Ravnina_.XZ, checked below; NotSame tests by
            ' reference that a different equation picture was put in.
            f._KROG_RAVNINA.SelectedIndex = 1
            Assert.NotSame(enacba, f._KROG_ENACBA.BackgroundImage)
            Dodaj(f, 3)
            ' The circle keeps its starting R=20 p=10 q=70 r=20, and only the plane changed.
            Assert.Equal({"[Krožnica] R=20 p=10 q=70 r=20"}, Seznam(f))
            ' Polje returns Object, so Ravnina is resolved late-bound on the first element of the
            ' form's private Objekti list.
            Assert.Equal(Projiciranje.Krog.Ravnina_.XZ, Polje(f, "Objekti")(0).Ravnina)
            Assert.True(Stej(Narisi(f), Color.Red) > 30)
        End Using
    End Sub

    <Fact>
    Public Sub AddsAFunctionOfTheChosenType()
        Using f = OdpriOkno()
            Assert.False(f._FUNKCIJA_m.ReadOnly)
            Dim enacba = f._FUNKCIJA_ENACBA.BackgroundImage
            ' Index 1 is the cubic type: it makes the m box read-only, while the description below
            ' still shows m=5.
            f._FUNKCIJA_TIP.SelectedIndex = 1
            Assert.NotSame(enacba, f._FUNKCIJA_ENACBA.BackgroundImage)
            Assert.True(f._FUNKCIJA_m.ReadOnly)
            Dodaj(f, 5)
            Assert.Equal({"[Funkcija] (Kubicna) m=5 n=5 p=0 q=0 r=10"}, Seznam(f))
            Assert.True(Stej(Narisi(f), Color.Red) > 30)
        End Using
    End Sub

    <Fact>
    Public Sub AFieldThatIsNoNumberShowsAnErrorAndAddsNothing()
        Using f = OdpriOkno()
            ' An empty text is no number, so adding the cuboid must fail; Sporocilo closes the
            ' modal box that would block the test and returns its text.
            f._KVADER_B.Text = ""
            Assert.Equal("Napaka pri dodajanju objekta!", Sporocilo(Sub() Dodaj(f, 0)))
            Assert.Empty(Seznam(f))
            ' The paint refreshes the count line before it is read.
            Narisi(f)
            Assert.Contains("Št. objektov: 0", f.Podatki3.Text)
        End Using
    End Sub

    <Fact>
    Public Sub TheSelectedObjectIsRedAndIsRemoved()
        Using f = OdpriOkno()
            Dodaj(f, 0)
            Dodaj(f, 1)
            ' The point, added last, is the selected one, so only its few red pixels count here;
            ' selecting the cuboid with its twelve edges must give over three times as many.
            Dim tocka = Stej(Narisi(f), Color.Red)
            f.ListBox_Objekti.SelectedIndex = 0
            Assert.True(Stej(Narisi(f), Color.Red) > 3 * tocka)
            ' Remove takes the selected entry, index 0, so only the point remains.
            f.Button_ODSTRANI.PerformClick()
            Assert.Equal({"[Točka] A(-50, 35, 30)"}, Seznam(f))
            Narisi(f)
            Assert.Contains("Št. objektov: 1", f.Podatki3.Text)
        End Using
    End Sub

    <Fact>
    Public Sub PerspectiveSliderSetsF()
        Using f = OdpriOkno()
            Dim prej = Odtis(f)
            f.TrackBar_D.Value = 20
            ' Setting Value in code raises no Scroll event in Windows Forms, so OnScroll is called
            ' to run the form's handler as a user drag would.
            Sprozi(f.TrackBar_D, "OnScroll", EventArgs.Empty)
            Assert.Equal("f = 200", f.Label_D.Text)
            Assert.Equal("kf = 4.8", f.Label_kf.Text)
            Assert.NotEqual(prej, Odtis(f))
            ' Painting for the fingerprint must leave kf unchanged.
            Assert.Equal("kf = 4.8", f.Label_kf.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ParallelRadioButtonsSwitchTheTypeAndResetTheCamera()
        Using f = OdpriOkno()
            ' Tab 1 holds the parallel types and starts on the isometric one.
            f.TabControl2.SelectedIndex = 1
            Assert.Equal(Projiciranje.TipProjekcije.Izometricna, Polje(f, "Tip_Projekcije"))
            For Each izbira In {(f.RadioButton_dimetricna, Projiciranje.TipProjekcije.Dimetricna),
                                (f.RadioButton_trimetricna, Projiciranje.TipProjekcije.Trimetricna),
                                (f.RadioButton_izometricna, Projiciranje.TipProjekcije.Izometricna)}
                ' TLORIS moves K to (0, 0, 52), so the camera is away from the default before each
                ' radio button is set and the reset to K (30, 30, 30) shows.
                f.TLORIS.PerformClick()
                izbira.Item1.Checked = True
                Assert.Equal(izbira.Item2, Polje(f, "Tip_Projekcije"))
                Narisi(f)
                Assert.StartsWith("K (30, 30, 30)", f.Podatki2.Text)
            Next
            ' No S line is shown in Podatki3 while a parallel type is chosen.
            Assert.DoesNotContain("S (", f.Podatki3.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ObliqueTabLooksFromTheFrontAndItsAngleAndShrinkChangeTheDrawing()
        Using f = OdpriOkno()
            f.TabControl2.SelectedIndex = 2
            Assert.Equal(Projiciranje.TipProjekcije.Posevna, Polje(f, "Tip_Projekcije"))
            Dim prej = Odtis(f)
            ' The oblique tab puts K where NARIS does; 52 is √2700 ≈ 51.96 rounded, the default
            ' camera distance.
            Assert.StartsWith("K (52, 0, 0)", f.Podatki2.Text)
            f.NumericUpDown_alfa.Value = 45
            Dim poKotu = Odtis(f)
            Assert.NotEqual(prej, poKotu)
            f.NumericUpDown_k.Value = 0.8D
            Assert.NotEqual(poKotu, Odtis(f))
            ' The preset buttons set the private fields in radians: k 0.5 and 30° for kabinetna, 1
            ' and 30° for kavalirska; the boxes go back to 1 and 30 in degrees.
            f.Button_kabinetna.PerformClick()
            Assert.Equal({0.5, Projiciranje.DegToRad(30)}, {Polje(f, "k_skrajsave"), Polje(f, "alfa")})
            f.Button_kavalirska.PerformClick()
            Assert.Equal({1.0, Projiciranje.DegToRad(30)}, {Polje(f, "k_skrajsave"), Polje(f, "alfa")})
            Assert.Equal({1D, 30D}, {f.NumericUpDown_k.Value, f.NumericUpDown_alfa.Value})
        End Using
    End Sub

    <Fact>
    Public Sub CameraButtonsPlaceKAndPutGBackAtTheOrigin()
        Using f = OdpriOkno()
            For Each izbira In {(f.TLORIS, "K (0, 0, 52)"), (f.NARIS, "K (52, 0, 0)"), (f.XZL, "K (0, -52, 0)"),
                                (f.XZD, "K (0, 52, 0)"), (f.PRIVZETO, "K (30, 30, 30)")}
                ' A right drag first moves G off the origin, so each button must bring G back as
                ' well as place K.
                Povleci(f, MouseButtons.Right, 30, 30)
                izbira.Item1.PerformClick()
                Narisi(f)
                Assert.StartsWith(izbira.Item2, f.Podatki2.Text)
                Assert.Contains("G (0, 0, 0)", f.Podatki2.Text)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub WheelChangesTheCameraDistanceButNeverBelowZero()
        Using f = OdpriOkno()
            ' One notch back, delta -120, lengthens R to 54.4; Contains matches K's spherical
            ' line, whose first number is R.
            Miska(f, "OnMouseWheel", MouseButtons.None, 0, 0, -120)
            Narisi(f)
            Assert.Contains("K (54.4, ", f.Podatki2.Text)
            ' A delta of 3600, thirty notches the other way, would take R below zero, so R stays
            ' at 54.4 and is not cut to zero.
            Miska(f, "OnMouseWheel", MouseButtons.None, 0, 0, 3600)
            Narisi(f)
            Assert.Contains("K (54.4, ", f.Podatki2.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ScaleSliderSetsTheScaleAndItsLabel()
        Using f = OdpriOkno()
            Dim osi = Stej(Narisi(f), Color.Green)
            f.TrackBar_merilo.Value = 5
            Sprozi(f.TrackBar_merilo, "OnScroll", EventArgs.Empty)
            Assert.Equal("1 e = 5 px", f.Label_Merilo.Text)
            ' At 5 pixels a unit the axes are drawn longer, so the green count more than doubles.
            Assert.True(Stej(Narisi(f), Color.Green) > 2 * osi)
        End Using
    End Sub

    <Fact>
    Public Sub CheckBoxesShowPointNamesAndG()
        Using f = OdpriOkno()
            Dodaj(f, 1)
            ' Point names are drawn dark orange, and none are drawn until the box is checked.
            Assert.Equal(0, Stej(Narisi(f), Color.DarkOrange))
            f.Checkbox_ImenaTock.Checked = True
            Assert.True(Stej(Narisi(f), Color.DarkOrange) > 0)
            f.Checkbox_ImenaTock.Checked = False
            ' With the names off again, the dark orange pixels come from the G mark alone.
            f.CheckBox_G.Checked = True
            Assert.True(Stej(Narisi(f), Color.DarkOrange) > 50)
        End Using
    End Sub

    <Fact>
    Public Sub ExportWritesAFramedPngWithoutTheHighlightThenDrawsTheScreenAgain()
        ' The folder under Documents need not exist beforehand.
        Dim mapa = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments), "RN_MAT", "Izvozi")
        ' Files already in the folder are noted so that only the new export is checked; an empty
        ' array is used when the folder does not exist yet.
        Dim prej = If(IO.Directory.Exists(mapa), IO.Directory.GetFiles(mapa), {})
        Using f = OdpriOkno()
            Dodaj(f, 1)
            f.Button_IZVOZI.PerformClick()
            Narisi(f)
            Dim datoteke = IO.Directory.GetFiles(mapa).Except(prej).ToArray()
            Try
                Assert.Single(datoteke)
                Using slika As New Bitmap(datoteke(0))
                    ' The black pixel at (1, 1) is the frame; no red means the selected point is
                    ' saved in its plain dark blue.
                    Assert.Equal(Color.Black.ToArgb(), slika.GetPixel(1, 1).ToArgb())
                    Assert.Equal(0, Stej(slika, Color.Red))
                    Assert.True(Stej(slika, Color.DarkBlue) > 30)
                End Using
            Finally
                ' The new files are deleted even when an assertion fails, so a later run again
                ' finds exactly one new file.
                Array.ForEach(datoteke, AddressOf IO.File.Delete)
            End Try
            ' After the export the screen shows the selected point red again.
            Assert.True(Stej(Narisi(f), Color.Red) > 30)
        End Using
    End Sub
End Class
