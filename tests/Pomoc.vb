<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Helpers that drive the form as a user would: open it, paint the drawing into a bitmap, raise the
' events that the pointer and the sliders raise, close a message box.
Public Module Pomoc
    Private Const Skrito = Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic

    Public Function OdpriOkno() As Projiciranje
        Dim f As New Projiciranje()
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    Public Function Narisi(f As Projiciranje) As Bitmap
        Dim bmp As New Bitmap(f.Risalna.Width, f.Risalna.Height)
        f.Risalna.DrawToBitmap(bmp, New Rectangle(0, 0, bmp.Width, bmp.Height))
        Return bmp
    End Function

    ' A short fingerprint of the drawing, to tell whether it changed.
    Public Function Odtis(f As Projiciranje) As String
        Using ms As New IO.MemoryStream()
            Narisi(f).Save(ms, Imaging.ImageFormat.Png)
            Return BitConverter.ToString(Security.Cryptography.MD5.Create().ComputeHash(ms.ToArray()))
        End Using
    End Function

    Public Function Stej(bmp As Bitmap, barva As Color) As Integer
        Dim n = 0
        For x = 0 To bmp.Width - 1
            For y = 0 To bmp.Height - 1
                If bmp.GetPixel(x, y).ToArgb = barva.ToArgb Then n += 1
            Next
        Next
        Return n
    End Function

    ' A private field of the form, such as the projection type.
    Public Function Polje(f As Projiciranje, ime As String) As Object
        Return GetType(Projiciranje).GetField(ime, Skrito).GetValue(f)
    End Function

    ' Raises an event through the control's protected On… method, as Windows Forms does.
    Public Sub Sprozi(c As Control, metoda As String, e As EventArgs)
        c.GetType().GetMethod(metoda, Skrito).Invoke(c, {e})
    End Sub

    Public Sub Miska(f As Projiciranje, metoda As String, gumb As MouseButtons, x As Integer, y As Integer, Optional delta As Integer = 0)
        Sprozi(f.Risalna, metoda, New MouseEventArgs(gumb, 1, x, y, delta))
    End Sub

    ' A drag on the drawing from its corner by (x, y), then the button is let go.
    Public Sub Povleci(f As Projiciranje, gumb As MouseButtons, x As Integer, y As Integer)
        Miska(f, "OnMouseDown", gumb, 0, 0)
        Miska(f, "OnMouseMove", gumb, x, y)
        Miska(f, "OnMouseUp", gumb, x, y)
    End Sub

    ' Runs akcija, closes the modal message box that it opens and returns that box's text.
    Public Function Sporocilo(akcija As Action) As String
        Dim besedilo = ""
        Dim t As New Timer With {.Interval = 200}
        AddHandler t.Tick, Sub()
                               For Each okno In Application.OpenForms.Cast(Of Form)().ToArray()
                                   If TypeOf okno Is Projiciranje Then Continue For
                                   t.Stop()
                                   besedilo = okno.GetType().GetField("msgbox_text", Skrito).GetValue(okno)
                                   okno.Close()
                               Next
                           End Sub
        t.Start()
        akcija()
        t.Dispose()
        Return besedilo
    End Function
End Module
