''' <summary>
''' Drives the drawing with mouse events from Pomoc's Miska and reads the camera back from the lines
''' of Podatki2. A left drag turns K around the origin and keeps its distance at 52. A right drag
''' moves G and leaves K's Cartesian line as it was. A move after the button is released changes
''' neither the picture nor the text.
''' </summary>
Public Class MiskaTests
    ' Podatki2's lines: K in Cartesian, K in spherical (R, fi, theta), G in Cartesian, G in spherical.
    Private Function Vrstice(f As Projiciranje) As String()
        Return f.Podatki2.Text.Split({vbCrLf}, StringSplitOptions.None)
    End Function

    <Fact>
    Public Sub LeftDragTurnsTheCameraAroundTheOrigin()
        Using f = OdpriOkno()
            Dim prej = Odtis(f)
            ' Index 1 is K's spherical line, whose angles change while R stays 52.
            Dim k = Vrstice(f)(1)
            Miska(f, "OnMouseDown", MouseButtons.Left, 100, 100)
            Miska(f, "OnMouseMove", MouseButtons.Left, 150, 120)
            Assert.NotEqual(prej, Odtis(f))
            Assert.NotEqual(k, Vrstice(f)(1))
            Assert.StartsWith("K (52, ", Vrstice(f)(1))
            Assert.Equal("G (0, 0, 0)", Vrstice(f)(2))
        End Using
    End Sub

    <Fact>
    Public Sub RightDragMovesTheLookAtPoint()
        Using f = OdpriOkno()
            Dim k = Vrstice(f)(0)
            Miska(f, "OnMouseDown", MouseButtons.Right, 100, 100)
            Miska(f, "OnMouseMove", MouseButtons.Right, 140, 100)
            Narisi(f)
            Assert.Equal(k, Vrstice(f)(0))
            Assert.NotEqual("G (0, 0, 0)", Vrstice(f)(2))
        End Using
    End Sub

    <Fact>
    Public Sub MovingAfterReleaseChangesNothing()
        Using f = OdpriOkno()
            Miska(f, "OnMouseDown", MouseButtons.Left, 100, 100)
            Miska(f, "OnMouseUp", MouseButtons.Left, 100, 100)
            Dim prej = Odtis(f)
            Dim podatki = f.Podatki2.Text
            ' No button is held and the press was released, so this move must not turn the camera.
            Miska(f, "OnMouseMove", MouseButtons.None, 200, 250)
            Assert.Equal(prej, Odtis(f))
            Assert.Equal(podatki, f.Podatki2.Text)
        End Using
    End Sub
End Class
