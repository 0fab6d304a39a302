<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Helpers that drive the form as a user would: open it, paint the drawing into a bitmap, count colours.
Public Module Pomoc
    Public Function OdpriOkno() As GaldeNex.Projiciranje
        Dim f As New GaldeNex.Projiciranje()
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    Public Function Narisi(f As GaldeNex.Projiciranje) As Bitmap
        Dim bmp As New Bitmap(f.Risalna.Width, f.Risalna.Height)
        f.Risalna.DrawToBitmap(bmp, New Rectangle(0, 0, bmp.Width, bmp.Height))
        Return bmp
    End Function

    ' A short fingerprint of the drawing, to tell whether it changed.
    Public Function Odtis(f As GaldeNex.Projiciranje) As String
        Using ms As New IO.MemoryStream()
            Narisi(f).Save(ms, Imaging.ImageFormat.Png)
            Return BitConverter.ToString(Security.Cryptography.MD5.Create().ComputeHash(ms.ToArray()))
        End Using
    End Function

    ' Raises a mouse event on the drawing, as Windows Forms does for the pointer.
    Public Sub Miska(f As GaldeNex.Projiciranje, dogodek As String, gumb As MouseButtons, x As Integer, y As Integer, Optional delta As Integer = 0)
        Dim m = GetType(Control).GetMethod(dogodek, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
        m.Invoke(f.Risalna, {New MouseEventArgs(gumb, 1, x, y, delta)})
    End Sub

    Public Function Stej(bmp As Bitmap, barva As Color) As Integer
        Dim n = 0
        For x = 0 To bmp.Width - 1
            For y = 0 To bmp.Height - 1
                If bmp.GetPixel(x, y).ToArgb = barva.ToArgb Then n += 1
            Next
        Next
        Return n
    End Function
End Module
