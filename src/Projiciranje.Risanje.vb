' Draws a 3D scene of segments and points on the Risalna panel, projected onto a plane, and
' handles the mouse and buttons that move the view. Each paint recomputes n, the plane Pi through
' K.T and the point S, then sends each axis and object point through ProjicirajTocko, a turn by
' fi_0 and theta_0, and SkalirajInCentriraj, and draws the screen Y and Z that result. Mouse
' handlers and view buttons only change K.T, G.T or merilo and call Invalidate, so all drawing
' happens in the paint handler. The fields x_offset, y_offset, fi_0 and theta_0 are set during
' paint and must be in place before any point is scaled. When Izvozi is set, one paint goes into a
' bitmap saved as PNG, and a normal repaint is then requested.
Partial Public Class Projiciranje
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Every redraw rebuilds the projection from K.T, G.T, merilo and Tip_Projekcije; nothing from
    ''' an earlier paint is reused, because each point's T1 is rebuilt from its T.
    ''' </summary>
    Private Sub Risalna_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles Risalna.Paint
        'Timer - Starat čas
        time.Reset()
        time.Start()

        w = Risalna.Width
        h = Risalna.Height

        Dim grafika As Graphics

        ' In export mode drawing goes to an off-screen bitmap of the panel's size with a white
        ' background, and e.Graphics is left untouched during that pass.
        Dim bmp As Bitmap = If(Izvozi, New Bitmap(w, h), Nothing)
        If Izvozi Then
            grafika = Graphics.FromImage(bmp)
            grafika.Clear(Color.White)
        Else
            grafika = e.Graphics
        End If

        'RACUNANJE----------------------------------------------------------------------
        IzracunNormale()
        ' Order matters: IzracunRavnine reads the n set by IzracunNormale, and every later
        ' projection reads Pi and S, so these run before any point is projected.
        IzracunRavnine()
        IzracunSecisca()

        'Izracun objektov: osi, ravnino...--------------------------------------------
        OP = New ObjektiProjiciranja(Objekti, 100)


        'Frontalna rotacija ----------------------------------------------------------
        Dim vek_pogleda As New Vektor(G.T, K.T)
        vek_pogleda.Normaliziraj()

        ' theta_0 and fi_0 come from the spherical angles of the unit vector from G toward K; they
        ' are kept in fields because ProjicirajVrtiSkalirajTocko and the right-drag handler reuse
        ' them.
        theta_0 = (Math.PI / 2) - vek_pogleda.B.theta
        fi_0 = -vek_pogleda.B.fi

        'Projekcija ogljičšč-----------------------------------------------------------
        'Projeciranje referenčne točke (kamere)
        ProjicirajTocko(K, Pi, S, Tip_Projekcije)
        K.T1.ZavrtiOkoliZY(fi_0, theta_0)

        'Projeciranje gledališčne točke (kamere)
        ProjicirajTocko(G, Pi, S, Tip_Projekcije)
        G.T1.ZavrtiOkoliZY(fi_0, theta_0)

        'Centra v sredino
        x_offset = (w / 2) - (G.T1.Y * merilo)
        ' The offsets put G's projection at the panel centre: with w = 800, merilo = 20 and G.T1.Y
        ' = 1, x_offset = 400 - 20 = 380, and G's screen X becomes 20 + 380 = 400.
        y_offset = (G.T1.Z * merilo) + (h / 2)

        G.T1.Y = (G.T1.Y * merilo) + x_offset
        G.T1.Z = (-G.T1.Z * merilo) + y_offset

        ' O goes through the full pipeline here because the angle computation at the end reads
        ' O.T1 in screen coordinates.
        ProjicirajVrtiSkalirajTocko(O)

        'Projekcija osi --------------------------------------------------------------
        For Each Dal As Daljica In OP.Osi
            'Projeciranje osi
            ProjicirajVrtiSkalirajDaljico(Dal)

            'Konici osi
            Dim D_x = (Dal.B.T1.Z - Dal.A.T1.Z) / (Dal.B.T1.Y - Dal.A.T1.Y)
            Dim fi As Double
            ' D_x is the screen slope of the segment; it is NaN only when both deltas are zero
            ' (0/0), and fi is then fixed at 3π/2, while a vertical segment gives ±Infinity, which
            ' Atan turns into ±π/2.
            If Double.IsNaN(D_x) Then
                fi = (3 * Math.PI / 2)
            Else
                fi = Math.Atan(D_x)
            End If

            ' The correction makes the wings point back toward A: for A = (0, 0) and B = (100, 0)
            ' the slope gives fi = 0, the first branch adds π, and the wings land at (90, 10) and
            ' (90, -10). If B.Z equals A.Z, the first branch wins.
            If Dal.B.T1.Y >= Dal.A.T1.Y And (Dal.B.T1.Z <= Dal.A.T1.Z) Then
                fi += Math.PI
            ElseIf Dal.B.T1.Y >= Dal.A.T1.Y And (Dal.B.T1.Z >= Dal.A.T1.Z) Then
                fi -= Math.PI
            End If

            Dim P1, P2 As New Point
            ' P1 and P2 are the offsets (10, -10) and (10, 10) turned by fi and added to tip B,
            ' giving two 10-pixel wings.
            P1.X = (10 * Math.Cos(fi) - (-10) * Math.Sin(fi)) + Dal.B.T1.Y
            P1.Y = (10 * Math.Sin(fi) + (-10) * Math.Cos(fi)) + Dal.B.T1.Z
            P2.X = (10 * Math.Cos(fi) - (10) * Math.Sin(fi)) + Dal.B.T1.Y
            P2.Y = (10 * Math.Sin(fi) + (10) * Math.Cos(fi)) + Dal.B.T1.Z

            grafika.DrawLine(Pens.Green, New Point(ToInt(Dal.B.T1.Y), ToInt(Dal.B.T1.Z)), P1)
            grafika.DrawLine(Pens.Green, New Point(ToInt(Dal.B.T1.Y), ToInt(Dal.B.T1.Z)), P2)
            grafika.DrawLine(Pens.Green, New Point(ToInt(Dal.A.T1.Y), ToInt(Dal.A.T1.Z)), New Point(ToInt(Dal.B.T1.Y), ToInt(Dal.B.T1.Z)))
        Next

        If CheckBox_G.Checked Then
            grafika.FillEllipse(Brushes.DarkOrange, ToInt(G.T1.Y) - 5, ToInt(G.T1.Z) - 5, 10, 10)
        End If

        'Projekcija objektov ---------------------------------------------------------
        For Each ob As Object In OP.Objekti
            ' ob is typed Object, so Daljice, T1 and Ime_Tocke are resolved by late binding at run
            ' time; each entry of OP.Objekti must expose Daljice.
            For Each Dal As Daljica In ob.Daljice

                'Projeciranje daljice
                ProjicirajVrtiSkalirajDaljico(Dal)


                'IZRIS--------------------------------------------------------------------
                Dim P_ As Pen
                'Pogoj, ki nastavlja daljico rdečo, če je označen objekt.
                P_ = Pens.DarkBlue
                ' Red marks the selected object only on screen; in an export pass Izvozi is True,
                ' so the saved image draws every segment in dark blue.
                Try
                    If OznacenObjekt Is ob And (Not Izvozi) Then
                        P_ = Pens.Red
                    End If
                Catch ex As Exception

                End Try

                grafika.DrawLine(P_, New Point(ToInt(Dal.A.T1.Y), ToInt(Dal.A.T1.Z)), New Point(ToInt(Dal.B.T1.Y), ToInt(Dal.B.T1.Z)))

                'Puščice smerni vektorjev navzdol, v -Z smeri
                If Not (Double.IsInfinity(Dal.A.T1.Y) Or
                              Double.IsInfinity(Dal.A.T1.Z) Or
                              Double.IsInfinity(Dal.B.T1.Y) Or
                              Double.IsInfinity(Dal.B.T1.Z)) Then
                    ' Same angle rule and 10-pixel wings as the axis arrows, drawn only for
                    ' segments flagged Puscica whose two ends have finite screen coordinates.
                    If Dal.Puscica Then
                        Dim D_x = (Dal.B.T1.Z - Dal.A.T1.Z) / (Dal.B.T1.Y - Dal.A.T1.Y)
                        Dim fi As Double
                        If Double.IsNaN(D_x) Then
                            fi = (3 * Math.PI / 2)
                        Else
                            fi = Math.Atan(D_x)
                        End If

                        If Dal.B.T1.Y >= Dal.A.T1.Y And (Dal.B.T1.Z <= Dal.A.T1.Z) Then
                            fi += Math.PI
                        ElseIf Dal.B.T1.Y >= Dal.A.T1.Y And (Dal.B.T1.Z >= Dal.A.T1.Z) Then
                            fi -= Math.PI
                        End If

                        Dim P1, P2 As New Point
                        P1.X = (10 * Math.Cos(fi) - (-10) * Math.Sin(fi)) + Dal.B.T1.Y
                        P1.Y = (10 * Math.Sin(fi) + (-10) * Math.Cos(fi)) + Dal.B.T1.Z
                        P2.X = (10 * Math.Cos(fi) - (10) * Math.Sin(fi)) + Dal.B.T1.Y
                        P2.Y = (10 * Math.Sin(fi) + (10) * Math.Cos(fi)) + Dal.B.T1.Z

                        grafika.DrawLine(Pens.Green, New Point(ToInt(Dal.B.T1.Y), ToInt(Dal.B.T1.Z)), P1)
                        grafika.DrawLine(Pens.Green, New Point(ToInt(Dal.B.T1.Y), ToInt(Dal.B.T1.Z)), P2)
                    End If
                End If
            Next

            'Izris Tocki-----------------------------------------------------------------
            If ob.GetType Is GetType(Tocka) Then
                ' GetType Is GetType(Tocka) matches the exact type only, so a derived type gets no
                ' dot; the point itself is projected here because the segment loop only handled
                ' segment ends.
                ProjicirajVrtiSkalirajTocko(ob)
                If ob Is OznacenObjekt And (Not Izvozi) Then
                    grafika.FillEllipse(Brushes.Red, ToInt(ob.T1.Y) - 5, ToInt(ob.T1.Z) - 5, 10, 10)
                Else
                    grafika.FillEllipse(Brushes.DarkBlue, ToInt(ob.T1.Y) - 5, ToInt(ob.T1.Z) - 5, 10, 10)
                End If

                If Checkbox_ImenaTock.Checked Then
                    grafika.DrawString(ob.Ime_Tocke, pisava_tock, Brushes.DarkOrange, ToInt(ob.T1.Y) + 5, ToInt(ob.T1.Z) + 5)
                End If
            End If
        Next

        'Izpis imen točk ---------------------------------------------------------------------------------
        If Checkbox_ImenaTock.Checked Then
            ' izpisane_tocke holds the points already labelled in this pass, so a point listed
            ' several times in OP.Tocke is drawn once; List.IndexOf decides sameness through the
            ' type's Equals, and points with an empty name are skipped.
            Dim izpisane_tocke As New List(Of Tocka)
            For Each Tock As Tocka In OP.Tocke
                'Če točka s tem imenom ni na listu
                'Če točka nima imena - pusto ime

                If ((izpisane_tocke.IndexOf(Tock) < 0) And (Not Tock.Ime_Tocke = "")) Then
                    'Izpis
                    grafika.DrawString(Tock.Ime_Tocke, pisava_tock, Brushes.DarkOrange, ToInt(Tock.T1.Y) + 5, ToInt(Tock.T1.Z) + 5)
                    'Dodajanje v list
                    izpisane_tocke.Add(Tock)
                End If
            Next
        End If
        'Izpis osi ---------------------------------------------------------------------------------------
        grafika.DrawString("X", pisava_osi, Brushes.DarkGreen, OP.X_os.B.T1.Y + 5, OP.X_os.B.T1.Z + 5)
        grafika.DrawString("Y", pisava_osi, Brushes.DarkGreen, OP.Y_os.B.T1.Y + 5, OP.Y_os.B.T1.Z + 5)
        grafika.DrawString("Z", pisava_osi, Brushes.DarkGreen, OP.Z_os.B.T1.Y + 5, OP.Z_os.B.T1.Z + 5)

        'Čas izrisa
        time.Stop()

        'Izpis podatkov
        IzpisiPodatke()

        'Izvažanje slike --------------------------------------------------------------------------------
        If Izvozi Then
            ' The black frame appears only in the exported image.
            grafika.DrawRectangle(Pens.Black, 1, 1, Risalna.Width - 2, Risalna.Height - 2)
            grafika.Dispose()
            ' The file goes into RN_MAT\Izvozi in the user's Documents, made if missing, and its name
            ' is the current time to the second.
            Dim mapa = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments), "RN_MAT", "Izvozi")
            IO.Directory.CreateDirectory(mapa)
            bmp.Save(IO.Path.Combine(mapa, Date.Now.ToString("dd-MM-yy_H-mm-ss") & ".png"), System.Drawing.Imaging.ImageFormat.Png)
            bmp.Dispose()
            ' Izvozi is cleared before Invalidate because this pass drew nothing on screen; the
            ' next paint is then a normal one.
            Izvozi = False
            Risalna.Invalidate()
        End If

        'Izracun kota
        Dim a, b, c, a1, b1, c1 As Double
        ' These locals hide the field alfa, so the field used by the Posevna projection keeps its
        ' value.
        Dim alfa, beta, gama As Double

        ' a, b, c are the screen distances from the projected origin to each axis tip; a1, b1,
        ' c1 are the distances between tips.
        a = Math.Sqrt((O.T1.Y - OP.X_os.B.T1.Y) ^ 2 + (O.T1.Z - OP.X_os.B.T1.Z) ^ 2)
        b = Math.Sqrt((O.T1.Y - OP.Y_os.B.T1.Y) ^ 2 + (O.T1.Z - OP.Y_os.B.T1.Z) ^ 2)
        c = Math.Sqrt((O.T1.Y - OP.Z_os.B.T1.Y) ^ 2 + (O.T1.Z - OP.Z_os.B.T1.Z) ^ 2)

        a1 = Math.Sqrt((OP.Y_os.B.T1.Y - OP.X_os.B.T1.Y) ^ 2 + (OP.Y_os.B.T1.Z - OP.X_os.B.T1.Z) ^ 2)
        b1 = Math.Sqrt((OP.Z_os.B.T1.Y - OP.X_os.B.T1.Y) ^ 2 + (OP.Z_os.B.T1.Z - OP.X_os.B.T1.Z) ^ 2)
        c1 = Math.Sqrt((OP.Z_os.B.T1.Y - OP.Y_os.B.T1.Y) ^ 2 + (OP.Z_os.B.T1.Z - OP.Y_os.B.T1.Z) ^ 2)

        ' Each D value is the 2D cross product of two tip-to-tip or tip-to-O vectors, with screen
        ' Z negated so that up is positive; its sign tells on which side of the line between two
        ' axis tips O lies.
        Dim Dxy_ As Double = (OP.Y_os.B.T1.Y - OP.X_os.B.T1.Y) * (-O.T1.Z + OP.X_os.B.T1.Z) - (O.T1.Y - OP.X_os.B.T1.Y) * (-OP.Y_os.B.T1.Z + OP.X_os.B.T1.Z)
        Dim Dyz_ As Double = (OP.Z_os.B.T1.Y - OP.Y_os.B.T1.Y) * (-O.T1.Z + OP.Y_os.B.T1.Z) - (O.T1.Y - OP.Y_os.B.T1.Y) * (-OP.Z_os.B.T1.Z + OP.Y_os.B.T1.Z)
        Dim Dxz_ As Double = (OP.X_os.B.T1.Y - OP.Z_os.B.T1.Y) * (-O.T1.Z + OP.Z_os.B.T1.Z) - (O.T1.Y - OP.Z_os.B.T1.Y) * (-OP.X_os.B.T1.Z + OP.Z_os.B.T1.Z)

        ' Law of cosines at O: for b = c = 100 and c1 = 100·√2 the cosine is (10000 + 10000 -
        ' 20000) / 20000 = 0, giving 90°. A zero distance makes the division give NaN.
        alfa = RadToDeg(Math.Acos(((b ^ 2) + (c ^ 2) - (c1 ^ 2)) / (2 * b * c)))
        beta = RadToDeg(Math.Acos(((a ^ 2) + (b ^ 2) - (a1 ^ 2)) / (2 * a * b)))
        gama = RadToDeg(Math.Acos(((c ^ 2) + (a ^ 2) - (b1 ^ 2)) / (2 * c * a)))

        ' A negative orientation turns the angle into its reflex value, so the three angles can
        ' describe a full turn around O.
        If Dyz_ < 0 Then
            alfa = 360 - alfa
        End If
        If Dxy_ < 0 Then
            beta = 360 - beta
        End If
        If Dxz_ < 0 Then
            gama = 360 - gama
        End If

        Dim dx As Integer = 1
        Dim dy As Integer = 1
        Dim dz As Integer = 1

        If Dxy_ < 0 Then
            dx = 0
        End If
        If Dyz_ < 0 Then
            dy = 0
        End If
        If Dxz_ < 0 Then
            dz = 0
        End If

        ' When at most one orientation is non-negative, all three are flipped again: with Dxy_ and
        ' Dyz_ negative and Dxz_ positive, alfa and beta return to their Acos values and gama
        ' becomes 360 minus its value.
        If (dx + dy + dz) <= 1 Then
            alfa = 360 - alfa
            beta = 360 - beta
            gama = 360 - gama
        End If

        ' The three signs are written to the console on every paint.
        Console.WriteLine("Dxy_:" & (Dxy_ > 0))
        Console.WriteLine("Dyz_:" & (Dyz_ > 0))
        Console.WriteLine("Dxz_:" & (Dxz_ > 0))
        Console.WriteLine("---")

        'Naslov okna
        Me.Text = "Raziskovalna naloga - program"

        Label_alfa.Text = OblikujDouble(alfa) & " °"
        Label_beta.Text = OblikujDouble(beta) & " °"
        Label_gama.Text = OblikujDouble(gama) & " °"
    End Sub

    ''' <summary>
    ''' The button and the start position are recorded here; MouseMove works from these until
    ''' MouseUp.
    ''' </summary>
    Private Sub Risalna_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Risalna.MouseDown
        If e.Button = MouseButtons.Left Then levi_klik = True
        If e.Button = MouseButtons.Right Then desni_klik = True
        p1 = e.Location
    End Sub

    Private Sub Risalna_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Risalna.MouseMove
        ' With no button held, the move is ignored; if both buttons are held, the left one
        ' decides.
        If Not (levi_klik Or desni_klik) Then Exit Sub
        If levi_klik Then
            ' The left button turns K around the origin by 0.01 rad per pixel; R stays.
            K.T.fi -= (e.X - p1.X) * 0.01
            ' Dragging 50 px down lowers theta by 0.5 rad; the change uses the distance moved
            ' since the last event, not since the press.
            K.T.theta -= (e.Y - p1.Y) * 0.01
        Else
            ' The right button moves G with the pointer: the pointer's shift, in units, is turned
            ' back from the view (first Y by -theta_0, then Z by -fi_0) into space.
            Dim pomik As New Tocka_(0, (e.X - p1.X) / merilo, -(e.Y - p1.Y) / merilo)
            pomik.ZavrtiTockoOkoliOsi("Y", -theta_0)
            pomik.ZavrtiTockoOkoliOsi("Z", -fi_0)
            G.T += pomik
        End If
        ' Resetting p1 after each move keeps every step incremental, so fast and slow drags over
        ' the same path give the same total turn.
        p1 = e.Location
        Risalna.Invalidate()
    End Sub

    ''' <summary>
    ''' Releasing either button ends both drag modes.
    ''' </summary>
    Private Sub Risalna_MouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Risalna.MouseUp
        levi_klik = False
        desni_klik = False
    End Sub

    Private Sub Risalna_MouseWheel(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Risalna.MouseWheel
        ' One wheel notch (Delta 120) brings R down by 2.4; a step that would make R negative is
        ' skipped entirely, so R keeps its old value instead of becoming 0.
        If (K.T.R - e.Delta / 50) >= 0 Then
            K.T.R -= (e.Delta / 50)
        End If
        Risalna.Invalidate()
    End Sub

    Private Sub Risalna_MouseEnter(sender As Object, e As System.EventArgs) Handles Risalna.MouseEnter
        ' Taking focus on enter lets the panel receive MouseWheel, which WinForms sends to the
        ' focused control.
        Risalna.Focus()

    End Sub

    ''' <summary>
    ''' Each view button keeps K.T.R, sets fi and theta to a fixed pair and puts G back at (0, 0,
    ''' 0): here fi 0 and theta π/2, then fi 0 and theta 0, fi 3π/2 and π/2, fi π/2 and π/2.
    ''' </summary>
    Private Sub NARIS_Click(sender As System.Object, e As System.EventArgs) Handles NARIS.Click
        K.T.fi = 0
        K.T.theta = Math.PI / 2
        G.T = New Tocka_(0, 0, 0)
        Risalna.Invalidate()
    End Sub

    Private Sub TLORIS_Click(sender As System.Object, e As System.EventArgs) Handles TLORIS.Click
        K.T.fi = 0
        K.T.theta = 0
        G.T = New Tocka_(0, 0, 0)
        Risalna.Invalidate()
    End Sub

    Private Sub XZL_Click(sender As System.Object, e As System.EventArgs) Handles XZL.Click
        K.T.fi = Math.PI / 2 * 3
        K.T.theta = Math.PI / 2
        G.T = New Tocka_(0, 0, 0)
        Risalna.Invalidate()
    End Sub

    Private Sub XZD_Click(sender As System.Object, e As System.EventArgs) Handles XZD.Click
        K.T.fi = Math.PI / 2
        K.T.theta = Math.PI / 2
        G.T = New Tocka_(0, 0, 0)
        Risalna.Invalidate()
    End Sub

    ''' <summary>
    ''' Unlike the view buttons, this sets K.T by its three coordinates, so R changes too.
    ''' </summary>
    Private Sub PRIVZETO_Click(sender As System.Object, e As System.EventArgs) Handles PRIVZETO.Click
        K.T = New Tocka_(30, 30, 30)
        G.T = New Tocka_(0, 0, 0)
        Risalna.Invalidate()
    End Sub

    Private Sub merilo_scroll(sender As Object, e As System.EventArgs) Handles TrackBar_merilo.Scroll
        Label_Merilo.Text = "1 e = " & TrackBar_merilo.Value & " px"
        ' merilo is pixels per unit; SkalirajInCentriraj and the right-drag shift both divide or
        ' multiply by it.
        merilo = TrackBar_merilo.Value
        Risalna.Invalidate()
    End Sub

    Private Sub Imena_tock_CheckedChanged(sender As Object, e As System.EventArgs) Handles Checkbox_ImenaTock.CheckedChanged
        Risalna.Invalidate()
    End Sub

#Region "Projiciranje Funkcije"
    ''' <summary>
    ''' Writes into T__.T1 a new point computed only from T__.T, so projecting the same point twice
    ''' gives the same result. A type that matches no Case leaves every coordinate at 0.
    ''' </summary>
    Public Sub ProjicirajTocko(ByVal T__ As Tocka, ByVal Pi__ As Ravnina, ByVal S__ As Tocka_, ByVal Tip__ As TipProjekcije)
        Dim k_, b_x, b_y, b_z As Double
        Select Case Tip__
            Case TipProjekcije.Perspektivna
                ' Perspective: the line from T through S meets the plane n·x = D. For n = (1, 0,
                ' 0), D = 10, S = (20, 0, 0) and T = (0, 5, 0): k = -10 / 20 = -0.5, and b = (0,
                ' 5, 0) + 0.5·(20, -5, 0) = (10, 2.5, 0).
                k_ = (Pi.A * T__.T.X + Pi.B * T__.T.Y + Pi.C * T__.T.Z - Pi.D) / (Pi.A * (S__.X - T__.T.X) + Pi.B * (S__.Y - T__.T.Y) + Pi.C * (S__.Z - T__.T.Z))

                b_x = T__.T.X - (S__.X - T__.T.X) * k_
                b_y = T__.T.Y - (S__.Y - T__.T.Y) * k_
                b_z = T__.T.Z - (S__.Z - T__.T.Z) * k_
            Case TipProjekcije.Posevna
                ' The oblique direction runs from (0, -k_skrajsave·cos(alfa),
                ' -k_skrajsave·sin(alfa)) to (-1, 0, 0), normalized; alfa here is the field, used
                ' as radians.
                Dim poldnevnik As New Daljica(New Tocka(0, 0, 0), New Tocka(-1, 0, 0))
                poldnevnik.A.T.Y -= k_skrajsave * Math.Cos(alfa)
                poldnevnik.A.T.Z -= k_skrajsave * Math.Sin(alfa)

                Dim v_vektor As New Vektor(poldnevnik.A.T, poldnevnik.B.T)
                v_vektor.Normaliziraj()
                Dim S As New Tocka_(v_vektor.B.X, v_vektor.B.Y, v_vektor.B.Z)

                ' k_ divides the point's plane value by the normal's dot product with S, so a
                ' direction parallel to the plane divides by zero and is caught below.
                k_ = (Pi.A * T__.T.X + Pi.B * T__.T.Y + Pi.C * T__.T.Z - Pi.D) / (Pi.A * S.X + S.Y * Pi.B + Pi.C * S.Z)

                b_x = k_ * S.X + T__.T.X
                b_y = k_ * S.Y + T__.T.Y
                b_z = k_ * S.Z + T__.T.Z
            Case TipProjekcije.Dimetricna
                ' The four parallel types share one formula: T is moved along the plane normal by
                ' k_, and since n is normalized the denominator is 1.
                k_ = (Pi.A * T__.T.X + Pi.B * T__.T.Y + Pi.C * T__.T.Z - Pi.D) / (Pi.A * Pi.A + Pi.B * Pi.B + Pi.C * Pi.C)

                b_x = k_ * Pi.A + T__.T.X
                b_y = k_ * Pi.B + T__.T.Y
                b_z = k_ * Pi.C + T__.T.Z
            Case TipProjekcije.Pravokotna
                k_ = (Pi.A * T__.T.X + Pi.B * T__.T.Y + Pi.C * T__.T.Z - Pi.D) / (Pi.A * Pi.A + Pi.B * Pi.B + Pi.C * Pi.C)

                b_x = k_ * Pi.A + T__.T.X
                b_y = k_ * Pi.B + T__.T.Y
                b_z = k_ * Pi.C + T__.T.Z
            Case TipProjekcije.Trimetricna
                k_ = (Pi.A * T__.T.X + Pi.B * T__.T.Y + Pi.C * T__.T.Z - Pi.D) / (Pi.A * Pi.A + Pi.B * Pi.B + Pi.C * Pi.C)

                b_x = k_ * Pi.A + T__.T.X
                b_y = k_ * Pi.B + T__.T.Y
                b_z = k_ * Pi.C + T__.T.Z
            Case TipProjekcije.Izometricna
                k_ = (Pi.A * T__.T.X + Pi.B * T__.T.Y + Pi.C * T__.T.Z - Pi.D) / (Pi.A * Pi.A + Pi.B * Pi.B + Pi.C * Pi.C)

                b_x = k_ * Pi.A + T__.T.X
                b_y = k_ * Pi.B + T__.T.Y
                b_z = k_ * Pi.C + T__.T.Z
        End Select

        'Kontrola
        If Double.IsInfinity(b_x) Or Double.IsNaN(b_x) Then
            If Double.IsNegativeInfinity(b_x) Then
                b_x = -100000
            Else
                b_x = 100000
            End If
        End If
        If Double.IsInfinity(b_y) Or Double.IsNaN(b_y) Then
            If Double.IsNegativeInfinity(b_y) Then
                b_y = -100000
            Else
                b_y = 100000
            End If
        End If
        If Double.IsInfinity(b_z) Or Double.IsNaN(b_z) Then
            If Double.IsNegativeInfinity(b_z) Then
                b_z = -100000
            Else
                b_z = 100000
            End If
        End If
        T__.T1 = New Tocka_(b_x, b_y, b_z)
    End Sub
    Public Sub IzracunNormale()
        ' The unit vector from K.T to G.T; its B components are the normal that IzracunRavnine
        ' reads.
        n = New Vektor(K.T, G.T)
        n.Normaliziraj()
    End Sub
    Public Sub IzracunRavnine()
        'Ravnina
        Dim Pi_a_ As Double = n.B.X
        Dim Pi_b_ As Double = n.B.Y
        Dim Pi_c_ As Double = n.B.Z
        ' D = n·K.T puts K.T on the plane: for n = (0, 0, 1) and K.T = (3, 4, 5), D = 5 and the
        ' plane is z = 5.
        Dim Pi_d_ As Double = (Pi_a_ * K.T.X + Pi_b_ * K.T.Y + Pi_c_ * K.T.Z)
        Pi = New Ravnina(Pi_a_, Pi_b_, Pi_c_, Pi_d_)
    End Sub
    Public Sub IzracunSecisca()
        Dim v_pogled As New Vektor(G.T, K.T)
        v_pogled.Normaliziraj()

        Dim Kvadrat_KG As Double
        Kvadrat_KG = (K.T.X ^ 2 + K.T.Y ^ 2 + K.T.Z ^ 2)
        ' d grows as K.T nears (0, 0, 0): for f = 10 and K.T at distance 20, d = 1 + 10/20 = 1.5.
        ' Label_kf shows it.
        d = (1 + f / Math.Sqrt(Kvadrat_KG))

        v_pogled.MnoziSSkalarjem(d)
        v_pogled.PremakniVektor(G.T.X, G.T.Y, G.T.Z)
        ' The unit vector from G toward K is scaled by d and moved by G's coordinates, and its end
        ' B becomes S.
        S = v_pogled.B
    End Sub
    Public Sub SkalirajInCentriraj(ByVal T_ As Tocka_, ByVal x_offset_ As Double, ByVal y_offset_ As Double)
        ' Z is negated because screen y grows downward; X plays no part in the screen position.
        T_.Y = (T_.Y * merilo) + x_offset_
        T_.Z = (-T_.Z * merilo) + y_offset_
    End Sub

    ''' <summary>
    ''' Project, turn, then scale, in that order; the paint handler must have set fi_0, theta_0,
    ''' x_offset and y_offset beforehand, or the point is placed with the previous paint's values.
    ''' </summary>
    Public Sub ProjicirajVrtiSkalirajTocko(ByVal T_ As Tocka)
        ProjicirajTocko(T_, Pi, S, Tip_Projekcije)
        T_.T1.ZavrtiOkoliZY(fi_0, theta_0)
        SkalirajInCentriraj(T_.T1, x_offset, y_offset)
    End Sub
    Public Sub ProjicirajVrtiSkalirajDaljico(ByVal D_ As Daljica)
        ProjicirajVrtiSkalirajTocko(D_.A)
        ProjicirajVrtiSkalirajTocko(D_.B)
    End Sub
    ''' <summary>
    ''' Console dump of each point's T and T1, numbered from 0 in list order.
    ''' </summary>
    Public Sub IzpisiTocke(ByVal Tocke As List(Of Tocka))
        Dim st As Integer = 0
        For Each tk As Tocka In Tocke
            Console.WriteLine("T" & st & "(" & tk.T.X & " | " & tk.T.Y & " | " & tk.T.Z & ")")
            Console.WriteLine("T1" & st & "(" & tk.T1.X & " | " & tk.T1.Y & " | " & tk.T1.Z & ")")
            st += 1
        Next
        Console.WriteLine("-----")
    End Sub
#End Region

#Region "Izpis podatkov"
    ''' <summary>
    ''' Fills the three info labels; time has already been stopped, so the reported time covers
    ''' drawing up to the axis labels, and S is shown only for the perspective type.
    ''' </summary>
    Public Sub IzpisiPodatke()
        Dim str1 As String = ""
        Dim str2 As String = ""
        Dim str3 As String = ""

        str1 += vbCrLf & "A=" & OblikujDouble(Pi.A)
        str1 += vbCrLf & "B=" & OblikujDouble(Pi.B)
        str1 += vbCrLf & "C=" & OblikujDouble(Pi.C)
        str1 += vbCrLf & "D=" & OblikujDouble(Pi.D) & vbCrLf

        str2 += "K (" & OblikujDouble(K.T.X) & ", " & OblikujDouble(K.T.Y) & ", " & OblikujDouble(K.T.Z) & ")" & vbCrLf
        str2 += "K (" & OblikujDouble(K.T.R) & ", " & OblikujDouble(K.T.fi) & ", " & OblikujDouble(K.T.theta) & ")" & vbCrLf
        str2 += "G (" & OblikujDouble(G.T.X) & ", " & OblikujDouble(G.T.Y) & ", " & OblikujDouble(G.T.Z) & ")" & vbCrLf
        str2 += "G (" & OblikujDouble(G.T.R) & ", " & OblikujDouble(G.T.fi) & ", " & OblikujDouble(G.T.theta) & ")" & vbCrLf
        If Tip_Projekcije = TipProjekcije.Perspektivna Then
            str3 += "S (" & OblikujDouble(S.X) & ", " & OblikujDouble(S.Y) & ", " & OblikujDouble(S.Z) & ")" & vbCrLf
        Else
            str3 += vbCrLf
        End If

        str3 += "Št. objektov: " & Objekti.Count & vbCrLf
        str3 += "w = " & w & vbCrLf
        str3 += "h = " & h & vbCrLf
        str3 += "Čas izrisa: " & time.ElapsedMilliseconds & " ms"

        Label_kf.Text = "kf = " & OblikujDouble(d)

        Podatki1.Text = str1
        Podatki2.Text = str2
        Podatki3.Text = str3
    End Sub
#End Region


End Class
