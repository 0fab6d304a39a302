' Holds the geometry types the form projects and the control handlers that edit them. Tocka_ keeps
' each point in Cartesian and spherical form at once, and setting either side recomputes the
' other; Tocka, Vektor and Kvader are built on it, and Ravnina stores plane coefficients.
' Button_DODAJ_Click turns the active input tab into one of these objects and appends it to
' Objekti. OsveziListBox then rebuilds ListBox_Objekti from Objekti in the same order, and
' selection and removal depend on that index alignment. Handlers that change what is drawn finish
' by invalidating Risalna so the view is repainted.
Partial Public Class Projiciranje
    Inherits System.Windows.Forms.Form

#Region "Objekti"

    ''' <summary>
    ''' Named point that wraps a Tocka_. Oglisca returns a list holding only the point itself and
    ''' Daljice returns an empty list, so a point answers the same two queries as Ravnina.
    ''' </summary>
    Public Class Tocka
        ''' <summary>
        ''' The constructor replaces T_ but never sets T1_, so T1 stays at the origin until a caller
        ''' assigns it.
        ''' </summary>
        Private T_ As New Tocka_(0, 0, 0), T1_ As New Tocka_(0, 0, 0)
        Public Ime_Tocke As String 'Oznaka
        Public NePrikaziTocke As Boolean
        Public Sub New(ByVal x__ As Double, ByVal y__ As Double, ByVal z__ As Double, Optional ByVal Ime_Tocke_ As String = "", Optional ByVal NePrikaziTocke_ As Boolean = False)
            Ime_Tocke = Ime_Tocke_
            T_ = New Tocka_(x__, y__, z__)
            NePrikaziTocke = NePrikaziTocke_
        End Sub
        Public Property T() As Tocka_
            Get
                Return T_
            End Get
            Set(ByVal value As Tocka_)
                T_ = value
            End Set
        End Property
        Public Property T1() As Tocka_
            Get
                Return T1_
            End Get
            Set(ByVal value As Tocka_)
                T1_ = value
            End Set
        End Property
        'Preracunanje
        Public ReadOnly Property Oglisca() As List(Of Tocka)
            Get
                Dim O As New List(Of Tocka)
                O.Add(Me)
                Return O
            End Get
        End Property
        Public ReadOnly Property Daljice() As List(Of Daljica)
            Get
                Return New List(Of Daljica)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Point that keeps Cartesian (X_, Y_, Z_) and spherical (R_, fi_, theta_) coordinates in step:
    ''' every Cartesian setter calls PreracunajSferne and every spherical setter calls
    ''' PreracunajKartezicne.
    ''' </summary>
    Public Class Tocka_
        'Kartezicne koordinate
        Private X_, Y_, Z_ As Double

        Public Sub New(ByVal x__ As Double, ByVal y__ As Double, ByVal z__ As Double)
            X_ = x__ : Y_ = y__ : Z_ = z__
            PreracunajSferne()
        End Sub
        Public Sub ZavrtiTockoOkoliOsi(ByVal os As String, ByVal kot As Double) 'Kot v radianih
            'Rotacija tocke okoli osi
            Dim x = X_, y = Y_, z = Z_
            Select Case os
                Case "X" 'Os X
                    y = Y_ * Kosinus(kot) - Z_ * Sinus(kot)
                    z = Y_ * Sinus(kot) + Z_ * Kosinus(kot)
                Case "Y" 'Os Y
                    x = X_ * Kosinus(kot) + Z_ * Sinus(kot)
                    z = X_ * -Sinus(kot) + Z_ * Kosinus(kot)
                Case "Z" 'Os Z
                    x = X_ * Kosinus(kot) - Y_ * Sinus(kot)
                    y = X_ * Sinus(kot) + Y_ * Kosinus(kot)
                ' An unknown axis name leaves the coordinates unchanged, though the spherical
                ' values are still recomputed.
                Case Else
            End Select
            X_ = x : Y_ = y : Z_ = z
            PreracunajSferne()
        End Sub
        ''' <summary>
        ''' Order matters: rotations do not commute, so Z then Y generally gives a different point
        ''' than Y then Z.
        ''' </summary>
        Public Sub ZavrtiOkoliZY(ByVal z_kot As Double, ByVal y_kot As Double) 'Najprej Z, nato Y
            ZavrtiTockoOkoliOsi("Z", z_kot)
            ZavrtiTockoOkoliOsi("Y", y_kot)
        End Sub
#Region "SFERNE KOORDINATE"
        Private R_, fi_, theta_ As Double 'r : Radij, fi : Kot z abscisno osjo v ravnini xy, theta : kot z Z-osjo
        Public Sub PreracunajSferne() 'Preracuna sferne koordinate
            ' Example (0, -1, 0): R_ = 1, theta_ = ArkusKosinus(0), and because Y_ < 0, fi_ = 2π
            ' minus ArkusKosinus(0), which places fi_ in the lower half-plane, the range π to 2π.
            R_ = Math.Sqrt(X_ ^ 2 + Y_ ^ 2 + Z_ ^ 2)
            ' At the origin R_ is 0, so Z_/R_ is NaN, and the later check resets theta_ to 0.
            theta_ = ArkusKosinus(Z_ / R_)
            'Kot fi
            If (Y_ < 0) Then
                fi_ = 2 * Math.PI - ArkusKosinus(X_ / Math.Sqrt(X_ ^ 2 + Y_ ^ 2))
            Else
                fi_ = ArkusKosinus(X_ / Math.Sqrt(X_ ^ 2 + Y_ ^ 2))
            End If
            ' On the Z axis X_ = Y_ = 0 gives 0/0 here. For example, with (0, 0, 5) fi_ falls back
            ' to 0 while R_ = 5.
            If Double.IsNaN(fi_) Or Double.IsInfinity(fi_) Then fi_ = 0
            If Double.IsNaN(theta_) Or Double.IsInfinity(theta_) Then theta_ = 0
        End Sub
        Public Sub PreracunajKartezicne() 'Preracuna kartezicne koordinate
            ' Reads fi and theta through their getters, which only return the stored fields, so no
            ' recursion back into PreracunajSferne occurs.
            X_ = R_ * Kosinus(fi) * Sinus(theta)
            Y_ = R_ * Sinus(fi) * Sinus(theta)
            Z_ = R_ * Kosinus(theta)
        End Sub

#End Region

        Public Shared Operator +(ByVal T1__ As Tocka_, ByVal T2__ As Tocka_) As Tocka_
            Return New Tocka_(T1__.X + T2__.X, T1__.Y + T2__.Y, T1__.Z + T2__.Z)
        End Operator
        Public Shared Operator -(ByVal T1__ As Tocka_, ByVal T2__ As Tocka_) As Tocka_
            Return New Tocka_(T1__.X - T2__.X, T1__.Y - T2__.Y, T1__.Z - T2__.Z)
        End Operator

        Public Property X() As Double
            Get
                Return X_
            End Get
            Set(ByVal value As Double)
                X_ = value : PreracunajSferne()
            End Set
        End Property
        Public Property Y() As Double
            Get
                Return Y_
            End Get
            Set(ByVal value As Double)
                Y_ = value : PreracunajSferne()
            End Set
        End Property
        Public Property Z() As Double
            Get
                Return Z_
            End Get
            Set(ByVal value As Double)
                Z_ = value : PreracunajSferne()
            End Set
        End Property
        Public Property R() As Double
            Get
                Return R_
            End Get
            Set(ByVal value As Double)
                R_ = value : PreracunajKartezicne()
            End Set
        End Property
        Public Property fi() As Double
            Get
                Return fi_
            End Get
            Set(ByVal value As Double)
                fi_ = value : PreracunajKartezicne()
            End Set
        End Property
        Public Property theta() As Double
            Get
                Return theta_
            End Get
            Set(ByVal value As Double)
                theta_ = value : PreracunajKartezicne()
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Directed segment from A to B. The constructor copies both points, so later moves do not
    ''' touch the caller's Tocka_ objects.
    ''' </summary>
    Public Class Vektor
        Private A_, B_ As Tocka_
        Public Sub New(ByVal A__ As Tocka_, ByVal B__ As Tocka_)
            A_ = New Tocka_(A__.X, A__.Y, A__.Z) : B_ = New Tocka_(B__.X, B__.Y, B__.Z)
        End Sub
        Public Sub PremakniVektor(ByVal x__ As Double, ByVal y__ As Double, ByVal z__ As Double) 'Premakne oba konca vektorja
            ' Each += goes through a Tocka_ setter, so spherical coordinates are recomputed after
            ' every single component change.
            A_.X += x__ : A_.Y += y__ : A_.Z += z__
            B_.X += x__ : B_.Y += y__ : B_.Z += z__
        End Sub
        Public Sub Normaliziraj() 'Premakne vektor tako da ima zacetek v koordinatnem izhodiscu
            ' Shifts both ends by -A, leaving A at (0,0,0) and B at B−A.
            PremakniVektor(-A_.X, -A_.Y, -A_.Z)
        End Sub
        Public Sub MnoziSSkalarjem(ByVal skalar As Double)
            ' Scales only B, about the origin, so this scales the vector's length only once
            ' Normaliziraj has put A at the origin.
            B_.X *= skalar : B_.Y *= skalar : B_.Z *= skalar
        End Sub
        Public Property A() As Tocka_
            Get
                Return A_
            End Get
            Set(ByVal value As Tocka_)
                A_ = value
            End Set
        End Property
        Public Property B() As Tocka_
            Get
                Return B_
            End Get
            Set(ByVal value As Tocka_)
                B_ = value
            End Set
        End Property

    End Class

    Public Class Ravnina
        'Enacba ravnine
        Private A_, B_, C_, D_ As Double
        Public Sub New(ByVal A__ As Double, ByVal B__ As Double, ByVal C__ As Double, ByVal D__ As Double)
            A_ = A__ : B_ = B__ : C_ = C__ : D_ = D__
        End Sub
        Public Function AliTockaPripada(ByVal T As Tocka_)
            ' The residual of A·x + B·y + C·z − D is rounded to 5 decimals. For example, a
            ' residual of 0.000004 rounds to 0 and counts as on the plane, while 0.00001 does not.
            If (Math.Round(A_ * T.X + B_ * T.Y + C_ * T.Z - D_, 5) = 0) Then Return True Else Return False
        End Function
        Public Property A() As Double
            Get
                Return A_
            End Get
            Set(ByVal value As Double)
                A_ = value
            End Set
        End Property
        Public Property B() As Double
            Get
                Return B_
            End Get
            Set(ByVal value As Double)
                B_ = value
            End Set
        End Property
        Public Property C() As Double
            Get
                Return C_
            End Get
            Set(ByVal value As Double)
                C_ = value
            End Set
        End Property
        Public Property D() As Double
            Get
                Return D_
            End Get
            Set(ByVal value As Double)
                D_ = value
            End Set
        End Property
        'Preracunanje
        Public ReadOnly Property Oglisca() As List(Of Tocka)
            Get
                Return New List(Of Tocka)
            End Get
        End Property
        Public ReadOnly Property Daljice() As List(Of Daljica)
            Get
                Dim D As New List(Of Daljica)
                Dim T As New List(Of Tocka)
                ' Sampling grid: x and y run from −200 to 200 in steps of 10, which gives 41 × 41
                ' = 1681 points.
                Dim Odmik As Double = 200, i_ As Double = 10
                For x_ = -Odmik To Odmik Step i_
                    For y_ = -Odmik To Odmik Step i_
                        ' z is solved from the plane coefficients for each grid point, which
                        ' divides by C.
                        T.Add(New Tocka(x_, y_, (-A_ * x_ - B_ * y_ - D_) / C))
                    Next
                Next
                Return D
            End Get
        End Property

    End Class

    Partial Public Class Kvader
        ''' <summary>
        ''' a_, b_ and c_ are the edge lengths along x, y and z from corner TA_.
        ''' </summary>
        Private a_, b_, c_ As Double
        Private TA_ As Tocka 'A tocka loise kvader
        ''' <summary>
        ''' Filled by Preracunaj in a fixed order: A–D form the face at z0 going around
        ''' counter-clockwise seen from +z, and E–H lie directly above them at z0 + c.
        ''' </summary>
        Public Oglisca As New List(Of Tocka) 'A,B,C,D,E,F,G,H
        Public Sub New(ByVal a__ As Double, ByVal b__ As Double, ByVal c__ As Double, ByVal TA__ As Tocka)
            a_ = a__ : b_ = b__ : c_ = c__ : TA_ = TA__
            Preracunaj() 'Izracuna oglisca
        End Sub
        Public Sub Preracunaj() 'Preracuna
            ' Clearing first means a recalculation replaces the eight corners instead of appending
            ' another eight.
            Oglisca.Clear()
            ' The corners are copied from TA_ at this moment. Moving TA_.T later does not update
            ' Oglisca; only the a, b, c or TA setters trigger Preracunaj.
            Dim x0 As Double = TA_.T.X, y0 As Double = TA_.T.Y, z0 As Double = TA_.T.Z
            Oglisca.Add(New Tocka(x0, y0, z0, "A"))
            Oglisca.Add(New Tocka(x0 + a_, y0, z0, "B"))
            Oglisca.Add(New Tocka(x0 + a_, y0 + b_, z0, "C"))
            Oglisca.Add(New Tocka(x0, y0 + b_, z0, "D"))
            Oglisca.Add(New Tocka(x0, y0, z0 + c_, "E"))
            Oglisca.Add(New Tocka(x0 + a_, y0, z0 + c_, "F"))
            Oglisca.Add(New Tocka(x0 + a_, y0 + b_, z0 + c_, "G"))
            Oglisca.Add(New Tocka(x0, y0 + b_, z0 + c_, "H"))
        End Sub
        Public Property a() As Double
            Get
                Return a_
            End Get
            Set(ByVal value As Double)
                a_ = value : Preracunaj()
            End Set
        End Property
        Public Property b() As Double
            Get
                Return b_
            End Get
            Set(ByVal value As Double)
                b_ = value : Preracunaj()
            End Set
        End Property
        Public Property c() As Double
            Get
                Return c_
            End Get
            Set(ByVal value As Double)
                c_ = value : Preracunaj()
            End Set
        End Property

        Public Property TA() As Tocka
            Get
                Return TA_
            End Get
            Set(ByVal value As Tocka)
                ' Assigning a new corner point recomputes all eight vertices from it.
                TA_ = value : Preracunaj()
            End Set
        End Property

    End Class

#End Region

    Private Sub TabControl2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControl2.SelectedIndexChanged
        'Izbira med projekcijami 
        Select Case TabControl2.SelectedIndex
            Case 0 'Perspektivna
                Tip_Projekcije = TipProjekcije.Perspektivna

            Case 1 'Vzporedna
                ' The parallel tab picks its exact type from the radio buttons inside
                ' Spremeni_Vzporedno.
                Spremeni_Vzporedno()

            Case 2 'Posevna
                Tip_Projekcije = TipProjekcije.Posevna
                'Tocka gledanja
                NARIS_Click(Nothing, Nothing)
        End Select
        ' Invalidate only schedules a repaint of Risalna; the drawing uses the settings chosen
        ' above.
        Risalna.Invalidate()
    End Sub

    Private Sub NumericUpDown_alfa_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown_alfa.ValueChanged
        'Spreminja kabinetni/kavalirski kot
        alfa = DegToRad(NumericUpDown_alfa.Value)
        Risalna.Invalidate()
    End Sub

#Region "KLIKNI GUMB DODAJ"
    'Klik na gumb DODAJ
    Private Sub Button_DODAJ_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_DODAJ.Click
        ' The Text values are passed to Double parameters and converted implicitly, so a
        ' non-numeric field throws, the message box is shown and nothing is added.
        Try
            Select Case TabControl_Objekti.SelectedIndex
                Case 0 'Kvader
                    Dim K As New Kvader(_KVADER_A.Text, _KVADER_B.Text, _KVADER_C.Text, _
                                        New Tocka(_KVADER_XA.Text, _KVADER_YA.Text, _KVADER_ZA.Text))
                    Objekti.Add(K)
                Case 1 'Tocka
                    Dim T As New Tocka(_TOCKA_X.Text, _TOCKA_Y.Text, _TOCKA_Z.Text, _TOCKA_IME.Text)
                    Objekti.Add(T)
                Case 2 'Daljica
                    Dim TA As New Tocka(_DALJICA_XA.Text, _DALJICA_YA.Text, _DALJICA_ZA.Text, "A")
                    Dim TB As New Tocka(_DALJICA_XB.Text, _DALJICA_YB.Text, _DALJICA_ZB.Text, "B")
                    Dim D As New Daljica(TA, TB, False)
                    Objekti.Add(D)
                Case 3 'Kroznica
                    ' The radius and three values are passed as text. The plane index is shifted
                    ' by 1 because the combo box is 0-based.
                    Dim K As New Krog(_KROG_R_.Text, _KROG_p.Text, _KROG_q.Text, _KROG_r.Text, _KROG_RAVNINA.SelectedIndex + 1)
                    Objekti.Add(K)
                Case 4 'Trikotnik
                    Dim TA As New Tocka(_TRIKOTNIK_XA.Text, _TRIKOTNIK_YA.Text, _TRIKOTNIK_ZA.Text)
                    Dim TB As New Tocka(_TRIKOTNIK_XB.Text, _TRIKOTNIK_YB.Text, _TRIKOTNIK_ZB.Text)
                    Dim TC As New Tocka(_TRIKOTNIK_XC.Text, _TRIKOTNIK_YC.Text, _TRIKOTNIK_ZC.Text)
                    Dim T As New Trikotnik(TA, TB, TC)
                    Objekti.Add(T)
                Case 5 'Funkcija
                    ' The equation type is likewise the combo box index + 1.
                    Dim F As New Funkcija(_FUNKCIJA_TIP.SelectedIndex + 1, _FUNKCIJA_p.Text, _FUNKCIJA_q.Text, _FUNKCIJA_r.Text, _FUNKCIJA_m.Text, _FUNKCIJA_n.Text)
                    Objekti.Add(F)
            End Select

        Catch ex As Exception
            MsgBox("Napaka pri dodajanju objekta!")
        End Try

        ' Runs even after a failed add, so the list and the drawing always reflect Objekti as it
        ' stands.
        OsveziListBox()

        Risalna.Invalidate()
    End Sub
#End Region

#Region "SPREMEMBA TIPA ENACB"
    Private Sub _FUNKCIJA_TIP_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _FUNKCIJA_TIP.SelectedIndexChanged
        'Prikaz tipa enacbe funkcije
        Select Case _FUNKCIJA_TIP.SelectedIndex
            Case 0
                _FUNKCIJA_ENACBA.BackgroundImage = My.Resources._7
                ' m is editable only for the third equation type; for the first two it is
                ' read-only.
                _FUNKCIJA_m.ReadOnly = True
            Case 1
                _FUNKCIJA_ENACBA.BackgroundImage = My.Resources._8
                _FUNKCIJA_m.ReadOnly = True
            Case 2
                _FUNKCIJA_ENACBA.BackgroundImage = My.Resources._9
                _FUNKCIJA_m.ReadOnly = False
        End Select
    End Sub

    Private Sub _KROG_RAVNINA_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _KROG_RAVNINA.SelectedIndexChanged
        'Prikaz tipa enacbe kroga
        Select Case _KROG_RAVNINA.SelectedIndex
            Case 0 '1
                _KROG_ENACBA.BackgroundImage = My.Resources._1
            Case 1 '2
                _KROG_ENACBA.BackgroundImage = My.Resources._2
            Case 2 '3
                _KROG_ENACBA.BackgroundImage = My.Resources._3
        End Select
    End Sub
#End Region

    Private Sub NumericUpDown_k_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown_k.ValueChanged
        ' The Decimal from the control is stored in k_skrajsave and used on the next repaint.
        k_skrajsave = NumericUpDown_k.Value
        Risalna.Invalidate()
    End Sub

#Region "OBJEKTI"
    Private Sub ListBox_Objekti_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox_Objekti.SelectedIndexChanged
        'Oznacevanje objektov
        If (ListBox_Objekti.SelectedIndex > -1) Then
            ' The list index maps straight to Objekti because OsveziListBox adds exactly one item
            ' per object, in order. Clearing the selection (−1) leaves OznacenObjekt as it was.
            OznacenObjekt = Objekti(ListBox_Objekti.SelectedIndex)
        End If
        Risalna.Invalidate()
    End Sub

    Private Sub ODSTRANI_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_ODSTRANI.Click
        'Izbris objekta
        If (ListBox_Objekti.SelectedIndex > -1) Then
            ' Removes by the same index as the list item, then rebuilds the list so the two stay
            ' aligned.
            Objekti.RemoveAt(ListBox_Objekti.SelectedIndex)
            OsveziListBox()
            Risalna.Invalidate()
        End If
    End Sub
#End Region

    Private Sub TrackBar_D_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar_D.Scroll
        f = TrackBar_D.Value * 10
        ' r2 is the squared distance of K.T from the origin, so K must not sit at the origin or d
        ' is not finite.
        Dim r2 As Double = (K.T.X ^ 2 + K.T.Y ^ 2 + K.T.Z ^ 2)
        ' The root simplifies to 1 + f/√r2. Example: K = (3,4,0), r2 = 25, slider 2 gives f = 20,
        ' and √((25+400+200)/25) = 5 = 1 + 20/5.
        d = Math.Sqrt((r2 + f ^ 2 + 2 * f * Math.Sqrt(r2)) / r2)
        Label_kf.Text = "kf = " & OblikujDouble(d)
        Label_D.Text = "f = " & f
        Risalna.Invalidate()
    End Sub

#Region "SEZNAM OBJEKTOV"
    Public Sub OsveziListBox()
        'Osvezi seznam objektov
        ListBox_Objekti.Items.Clear()
        Dim Opis As String
        ' Read after Clear, so StPrej is 0, and any object added below makes the condition on the
        ' selection line true.
        Dim StPrej As Short = ListBox_Objekti.Items.Count
        Opis = ""
        For Each Obj As Object In Objekti
            Opis = ""
            ' Types are matched exactly; an object of any other type still gets an item with an
            ' empty description, which keeps indexes aligned with Objekti.
            Dim Tip As Type = Obj.GetType()
            If Tip = GetType(Tocka) Then
                Dim Tc As Tocka = Obj
                Opis = Opis & "[Točka] " & Tc.Ime_Tocke
                Opis = Opis & "(" & OblikujDouble(Tc.T.X) & ", " & OblikujDouble(Tc.T.Y) & ", " & OblikujDouble(Tc.T.Z) & ")"
            ElseIf Tip = GetType(Daljica) Then
                Dim Dlj As Daljica = Obj
                Opis = Opis & "[Daljica] " & Dlj.A.Ime_Tocke & Dlj.B.Ime_Tocke
                Opis = Opis & " A(" & OblikujDouble(Dlj.A.T.X) & ", " & OblikujDouble(Dlj.A.T.Y) & ", " & OblikujDouble(Dlj.A.T.Z) & ")"
                Opis = Opis & " B(" & OblikujDouble(Dlj.B.T.X) & ", " & OblikujDouble(Dlj.B.T.Y) & ", " & OblikujDouble(Dlj.B.T.Z) & ")"
            ElseIf Tip = GetType(Trikotnik) Then
                Dim Trk As Trikotnik = Obj
                Opis = Opis & "[Trikotnik] " & Trk.TA.Ime_Tocke & Trk.TB.Ime_Tocke & Trk.TC.Ime_Tocke
                Opis = Opis & " A(" & OblikujDouble(Trk.TA.T.X) & ", " & OblikujDouble(Trk.TA.T.Y) & ", " & OblikujDouble(Trk.TA.T.Z) & ")"
                Opis = Opis & " B(" & OblikujDouble(Trk.TB.T.X) & ", " & OblikujDouble(Trk.TB.T.Y) & ", " & OblikujDouble(Trk.TB.T.Z) & ")"
                Opis = Opis & " C(" & OblikujDouble(Trk.TC.T.X) & ", " & OblikujDouble(Trk.TC.T.Y) & ", " & OblikujDouble(Trk.TC.T.Z) & ")"
            ElseIf Tip = GetType(Kvader) Then
                Dim Kv As Kvader = Obj
                Opis &= "[Kvader] "
                Opis = Opis & "a=" & OblikujDouble(Kv.a) & " b=" & OblikujDouble(Kv.b) & " c=" & OblikujDouble(Kv.c)
                Opis = Opis & " TA(" & OblikujDouble(Kv.TA.T.X) & ", " & OblikujDouble(Kv.TA.T.Y) & ", " & OblikujDouble(Kv.TA.T.Z) & ")"
            ElseIf Tip = GetType(Krog) Then
                Dim Kr As Krog = Obj
                Opis &= "[Krožnica] "
                Opis = Opis & "R=" & OblikujDouble(Kr.R)
                Opis = Opis & " p=" & OblikujDouble(Kr.p_) & " q=" & OblikujDouble(Kr.q_) & " r=" & OblikujDouble(Kr.r_)
            ElseIf Tip = GetType(Funkcija) Then
                Dim Fn As Funkcija = Obj
                Opis = Opis & "[Funkcija] (" & Fn.Tip_Funkcije_.ToString() & ")"
                Opis = Opis & " m=" & OblikujDouble(Fn.m_) & " n=" & OblikujDouble(Fn.n_)
                Opis = Opis & " p=" & OblikujDouble(Fn.p_) & " q=" & OblikujDouble(Fn.q_) & " r=" & OblikujDouble(Fn.r_)
            End If
            ListBox_Objekti.Items.Add(Opis)
            ' Each add moves the selection to the last item, which fires
            ' ListBox_Objekti_SelectedIndexChanged. After the loop the newest object is selected,
            ' and with an empty Objekti nothing is selected.
            If StPrej < ListBox_Objekti.Items.Count Then ListBox_Objekti.SelectedIndex = ListBox_Objekti.Items.Count - 1
        Next
    End Sub
#End Region

#Region "VIZUALIZACIJA"
    Private Sub Projiciranje_Resize(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Resize
        'Spreminjanje dimenzij okna
        Risalna.Invalidate()
    End Sub

    Public Sub Spremeni_Vzporedno() Handles RadioButton_izometricna.CheckedChanged, RadioButton_trimetricna.CheckedChanged, RadioButton_dimetricna.CheckedChanged
        ' Radio button events also arrive while another tab is active; they are ignored then, and
        ' the choice is applied when tab 1 is selected.
        If (TabControl2.SelectedIndex = 1) Then
            If RadioButton_dimetricna.Checked = True Then
                Tip_Projekcije = TipProjekcije.Dimetricna
            ElseIf RadioButton_trimetricna.Checked = True Then
                Tip_Projekcije = TipProjekcije.Trimetricna
            ElseIf RadioButton_izometricna.Checked = True Then
                Tip_Projekcije = TipProjekcije.Izometricna
            End If

            ' Switching the parallel type reuses the PRIVZETO handler before redrawing.
            PRIVZETO_Click(Nothing, Nothing)
            Risalna.Invalidate()
        End If
    End Sub


#End Region

#Region "Izvozi sliko"
    Private Sub Button_IZVOZI_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_IZVOZI.Click
        ' Sets the Izvozi flag and asks for a repaint instead of producing the image here.
        Izvozi = True
        Risalna.Invalidate()
    End Sub
#End Region


    Private Sub Button_kabinetna_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_kabinetna.Click
        ' Setting the NumericUpDown values also fires their ValueChanged handlers, which store the
        ' same k and alfa again and invalidate once more.
        k_skrajsave = 0.5 : NumericUpDown_k.Value = 0.5
        alfa = DegToRad(30) : NumericUpDown_alfa.Value = 30
        Risalna.Invalidate()
    End Sub
    Private Sub Button_kavalirska_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_kavalirska.Click
        ' Same as the cabinet preset, except the shortening factor is 1 instead of 0.5.
        k_skrajsave = 1 : NumericUpDown_k.Value = 1
        alfa = DegToRad(30) : NumericUpDown_alfa.Value = 30
        Risalna.Invalidate()
    End Sub

#Region "PLOSKVE..."
    Private Sub CheckBox_G_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_G.CheckedChanged
        ' Only forces a repaint; the checkbox state is read while drawing.
        Risalna.Invalidate()
    End Sub
#End Region

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim dir As String = "C:\Users\Uporabnik\SkyDrive\Documents\Druga\2F\RN_nova\LaTeX\PRO\"

        ' Searches recursively for .png, .jpg and .gif files below dir.
        For Each f As String In My.Computer.FileSystem.GetFiles(dir, FileIO.SearchOption.SearchAllSubDirectories, _
         "*.png", "*.jpg", "*.gif")

            ' The path is made relative to dir, and everything from the first dot on is cut off.
            ' For example, "a.b.png" becomes "a", so ".eps" is tested as "a.eps".
            Dim slika As String = f.Substring(dir.Length)
            If Not My.Computer.FileSystem.FileExists(dir & slika.Substring(0, slika.IndexOf(".")) & ".eps") Then
                ' Only writes a conversion command line to the console for each image without a
                ' matching .eps file; nothing is executed.
                Console.WriteLine(dir & "sam2p.exe " & slika & " EPS: " & slika.Substring(0, (slika.IndexOf("."))) & ".eps")

            End If

        Next f


    End Sub

    Private Sub Risalna_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Risalna.Click

    End Sub


End Class
