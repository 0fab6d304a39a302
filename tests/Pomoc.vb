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
