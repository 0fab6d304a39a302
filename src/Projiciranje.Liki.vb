' Defines wireframe shapes to be projected: a box, a triangle, a segment, a sampled function graph
' and a circle, plus a container that adds coordinate axes and a projection-type enum. Every shape
' turns into Daljica segments between shared Tocka points, and each Tocka carries two coordinate
' sets, T and T1. Funkcija and Krog sample their curves into a stored segment chain when
' constructed, so PreracunajDaljice must be called again after their public parameters change.
' ObjektiProjiciranja gathers the points of all objects through their Oglisca lists.
Partial Public Class Projiciranje
    Inherits Form

    Partial Public Class Kvader
        ''' <summary>
        ''' Builds the 12 edges afresh on each read. Oglisca 0-3 form one face loop, 4-7 the
        ''' opposite face loop, and vertex i is joined to i+4, so Oglisca needs at least eight
        ''' points in that order.
        ''' </summary>
        Public ReadOnly Property Daljice() As List(Of Daljica)
            Get
                Dim m As New List(Of Daljica)
                m.Add(New Daljica(Oglisca(0), Oglisca(1)))
                m.Add(New Daljica(Oglisca(1), Oglisca(2)))
                m.Add(New Daljica(Oglisca(2), Oglisca(3)))
                m.Add(New Daljica(Oglisca(3), Oglisca(0)))
                m.Add(New Daljica(Oglisca(4), Oglisca(5)))
                m.Add(New Daljica(Oglisca(5), Oglisca(6)))
                m.Add(New Daljica(Oglisca(6), Oglisca(7)))
                m.Add(New Daljica(Oglisca(7), Oglisca(4)))
                m.Add(New Daljica(Oglisca(0), Oglisca(4)))
                m.Add(New Daljica(Oglisca(1), Oglisca(5)))
                m.Add(New Daljica(Oglisca(2), Oglisca(6)))
                m.Add(New Daljica(Oglisca(3), Oglisca(7)))
                Return m
            End Get
        End Property
    End Class
    Public Class Trikotnik
        Private TA_ As Tocka
        Private TB_ As Tocka
        Private TC_ As Tocka
        ''' <summary>
        ''' Stores the given points by reference and overwrites their Ime_Tocke, so the caller's
        ''' Tocka objects are renamed to A, B and C. The property setters below do not rename.
        ''' </summary>
        Public Sub New(TA__ As Tocka, TB__ As Tocka, TC__ As Tocka)
            TA_ = TA__
            TB_ = TB__
            TC_ = TC__
            TA_.Ime_Tocke = "A"
            TB_.Ime_Tocke = "B"
            TC_.Ime_Tocke = "C"
        End Sub
        Public Property TA() As Tocka
            Get
                Return TA_
            End Get
            Set(ByVal Value As Tocka)
                TA_ = Value
            End Set
        End Property
        Public Property TB() As Tocka
            Get
                Return TB_
            End Get
            Set(ByVal Value As Tocka)
                TB_ = Value
            End Set
        End Property
        Public Property TC() As Tocka
            Get
                Return TC_
            End Get
            Set(ByVal Value As Tocka)
                TC_ = Value
            End Set
        End Property
        ''' <summary>
        ''' Returns the three sides as new segments that share the stored Tocka objects, closing the
        ''' loop with C to A. A point that is moved afterwards is therefore seen by every side that
        ''' uses it.
        ''' </summary>
        Public ReadOnly Property Daljice() As List(Of Daljica)
            Get
                Dim l As New List(Of Daljica)
                l.Add(New Daljica(TA_, TB_))
                l.Add(New Daljica(TB_, TC_))
                l.Add(New Daljica(TC_, TA_))
                Return l
            End Get
        End Property
        Public ReadOnly Property Oglisca() As List(Of Tocka)
            Get
                Dim l As New List(Of Tocka)
                l.Add(TA_)
                l.Add(TB_)
                l.Add(TC_)
                Return l
            End Get
        End Property
    End Class
    ''' <summary>
    ''' Segment between two shared points; Puscica is left False by default and set True for the
    ''' axes in ObjektiProjiciranja.
    ''' </summary>
    Public Class Daljica
        Private A_ As Tocka
        Private B_ As Tocka
        Public Puscica As Boolean = False
        Public Sub New(A__ As Tocka, B__ As Tocka, Optional Puscica_ As Boolean = False)
            A_ = A__
            B_ = B__
            Puscica = Puscica_
        End Sub
        Public Property A() As Tocka
            Get
                Return A_
            End Get
            Set(ByVal Value As Tocka)
                A_ = Value
            End Set
        End Property
        Public Property B() As Tocka
            Get
                Return B_
            End Get
            Set(ByVal Value As Tocka)
                B_ = Value
            End Set
        End Property
        ''' <summary>
        ''' Euclidean length from the T coordinates, e.g. (0,0,0) to (3,4,0) gives sqrt(9+16+0) = 5;
        ''' d1 uses T1 in the same way.
        ''' </summary>
        Public ReadOnly Property d() As Double
            Get
                Return Math.Sqrt(Math.Pow((B_.T.X - A_.T.X), 2) + Math.Pow((B_.T.Y - A_.T.Y), 2) + Math.Pow((B_.T.Z - A_.T.Z), 2))
            End Get
        End Property
        Public ReadOnly Property d1() As Double
            Get
                Return Math.Sqrt(Math.Pow((B_.T1.X - A_.T1.X), 2) + Math.Pow((B_.T1.Y - A_.T1.Y), 2) + Math.Pow((B_.T1.Z - A_.T1.Z), 2))
            End Get
        End Property
        Public ReadOnly Property Oglisca() As List(Of Tocka)
            Get
                Dim l As New List(Of Tocka)
                l.Add(A_)
                l.Add(B_)
                Return l
            End Get
        End Property
        ''' <summary>
        ''' Wraps the segment itself in a one-item list, so a lone segment exposes the same Daljice
        ''' member as the other shapes.
        ''' </summary>
        Public ReadOnly Property Daljice() As List(Of Daljica)
            Get
                Dim l As New List(Of Daljica)
                l.Add(Me)
                Return l
            End Get
        End Property
    End Class
    ''' <summary>
    ''' Graph of a quadratic, cubic or sine curve in the plane where the first coordinate equals p_.
    ''' q_ shifts it sideways, n_ stretches it horizontally, r_ shifts it vertically and m_ is the
    ''' sine amplitude.
    ''' </summary>
    Public Class Funkcija
        Public Enum Tip_Funkcije
            Kvadratna = 1
            Kubicna = 2
            Sinusna = 3
        End Enum
        Public Tip_Funkcije_ As Tip_Funkcije
        Public p_, q_ As Double
        Public r_, m_, n_ As Double
        Public Daljice_ As New List(Of Daljica)
        Sub New(Tip_Funkcije__ As Tip_Funkcije, p__ As Double, q__ As Double, r__ As Double, m__ As Double, n__ As Double)
            p_ = p__
            q_ = q__
            r_ = r__
            m_ = m__
            n_ = n__
            Tip_Funkcije_ = Tip_Funkcije__
            PreracunajDaljice()
        End Sub

        ''' <summary>
        ''' Rebuilds the stored chain by sampling every 0.5 units from min to max and joining
        ''' consecutive samples.
        ''' </summary>
        Public Sub PreracunajDaljice()
            Dim y As Double
            Dim min As Integer = -100
            Dim max As Integer = 100

            Dim prejsnjaTocka As Tocka = Nothing

            If Tip_Funkcije_ = Tip_Funkcije.Sinusna Then
                min = -300
                max = 300
            Else
                ' The range is centred on q_ and stored in an Integer, so a fractional q_ is
                ' rounded. With q_ = 0 the samples run from -200 to 200, giving 801 points and 800
                ' segments. For a sine curve, -300 to 300 gives 1200 segments.
                min = q_ - 200
                max = q_ + 200
            End If
            ' Clearing first keeps repeated calls from appending a second copy of the curve.
            Daljice_.Clear()
            For x = min To max Step 0.5
                Select Case Tip_Funkcije_
                    Case Tip_Funkcije.Kvadratna
                        ' Example: with q_ = 0, n_ = 1, r_ = 0 and x = 2, the quadratic gives y =
                        ' 4, and the point becomes (p_, 2, 4).
                        y = Math.Pow((x - q_) / n_, 2) + r_
                    Case Tip_Funkcije.Kubicna
                        y = Math.Pow((x - q_) / n_, 3) + r_
                    Case Tip_Funkcije.Sinusna
                        y = m_ * Math.Sin((x - q_) / n_) + r_
                End Select
                ' The end point and the next start point are built as separate Tocka objects with
                ' equal values, so adjacent segments do not share a point object.
                If prejsnjaTocka IsNot Nothing Then Daljice.Add(New Daljica(prejsnjaTocka, New Tocka(p_, x, y, "", True)))
                prejsnjaTocka = New Tocka(p_, x, y, "", True)
            Next
        End Sub

        Public ReadOnly Property Daljice() As List(Of Daljica)
            Get
                Return Daljice_
            End Get
        End Property
        Public ReadOnly Property Oglisca() As List(Of Tocka)
            Get
                ' Returns an empty list, so sampled curves contribute no points to
                ' ObjektiProjiciranja.Tocke.
                Return New List(Of Tocka)
            End Get
        End Property
    End Class
    ''' <summary>
    ''' Circle of radius R centred at (p_, q_, r_), lying in the plane chosen by Ravnina, and
    ''' approximated by straight segments.
    ''' </summary>
    Public Class Krog
        Public Enum Ravnina_
            XY = 1
            XZ = 2
            YZ = 3
        End Enum
        Public R, p_, q_, r_ As Double
        Public Ravnina As Ravnina_
        Public Daljice_ As New List(Of Daljica)

        Sub New(R___ As Double, p__ As Double, q__ As Double, r__ As Double, Ravnina__ As Ravnina_)
            p_ = p__
            q_ = q__
            r_ = r__
            R = R___
            Ravnina = Ravnina__
            PreracunajDaljice()
        End Sub
        ''' <summary>
        ''' theta advances by 0.1 rad and the loop exits once it passes 2*pi. That places points at
        ''' 0, 0.1 … 6.2 rad: 63 points and 62 segments.
        ''' </summary>
        Public Sub PreracunajDaljice()
            Dim prejsnjaTocka As Tocka = Nothing
            Daljice_.Clear()
            Dim y As Double
            Dim x As Double
            Dim theta As Double = 0
            Dim T As Tocka
            Do
                x = Math.Cos(theta) * R
                y = Math.Sin(theta) * R
                ' The cosine and sine terms are laid onto the two axes of the chosen plane. The
                ' remaining coordinate stays fixed at the centre value.
                Select Case Ravnina
                    Case Ravnina_.XY
                        T = New Tocka(x + p_, y + q_, r_, "", True)
                    Case Ravnina_.XZ
                        T = New Tocka(x + p_, q_, y + r_, "", True)
                    Case Ravnina_.YZ
                        T = New Tocka(p_, x + q_, y + r_, "", True)
                End Select
                If prejsnjaTocka IsNot Nothing Then Daljice_.Add(New Daljica(prejsnjaTocka, T))
                prejsnjaTocka = T
                theta += 0.1
            Loop Until theta > 2 * Math.PI
            ' The last sample at 6.2 rad stops short of the start, so this segment closes the
            ' ring, making 63 in all. It relies on the loop having produced at least one segment.
            Daljice_.Add(New Daljica(Daljice_.Last.B, Daljice_.First.A))
        End Sub
        Public ReadOnly Property Daljice() As List(Of Daljica)
            Get
                Return Daljice_
            End Get
        End Property


        Public ReadOnly Property Oglisca() As List(Of Tocka)
            Get
                Return New List(Of Tocka)
            End Get
        End Property

    End Class
    Public Class ObjektiProjiciranja
        ''' <summary>
        ''' The origin point is shared as the A end of all three axes.
        ''' </summary>
        Public O As New Tocka(0, 0, 0, , False)
        Public X_os, Y_os, Z_os As Daljica
        Private objekti_ As New ArrayList
        Public Sub New(objekti__ As ArrayList, dolzinaOsi As Double)
            X_os = New Daljica(O, New Tocka(dolzinaOsi, 0, 0, , False), True)
            Y_os = New Daljica(O, New Tocka(0, dolzinaOsi, 0, , False), True)
            Z_os = New Daljica(O, New Tocka(0, 0, dolzinaOsi, , False), True)
            ' Keeps the caller's ArrayList reference rather than a copy, so later changes to that
            ' list show through Objekti and Tocke.
            objekti_ = objekti__
        End Sub
        Public ReadOnly Property Objekti() As ArrayList
            Get
                Return objekti_
            End Get
        End Property
        Public ReadOnly Property Osi() As List(Of Daljica)
            Get
                Dim l As New List(Of Daljica)
                l.Add(X_os)
                l.Add(Y_os)
                l.Add(Z_os)
                Return l
            End Get
        End Property
        ''' <summary>
        ''' Lists the origin and the three axis ends, then each object's Oglisca. Each object is
        ''' reached through late binding, so every item must expose an Oglisca member.
        ''' </summary>
        Public ReadOnly Property Tocke() As List(Of Tocka)
            Get
                Dim l As New List(Of Tocka)
                l.Add(O)
                l.Add(X_os.B)
                l.Add(Y_os.B)
                l.Add(Z_os.B)
                For Each objekt In objekti_
                    l.AddRange(objekt.Oglisca)
                Next
                Return l
            End Get
        End Property
    End Class
    Public Enum TipProjekcije
        Perspektivna = 1
        Pravokotna = 3
        Posevna = 4
        Dimetricna = 5
        Trimetricna = 6
        Izometricna = 7
    End Enum
End Class
