Imports System.Drawing
Imports System.Globalization

Module Program

    Sub Main(args As String())
        ' The culture from the first argument is set before any image is read, so every lookup
        ' below uses it.
        If args.Length > 0 Then Global.My.Resources.Culture = New CultureInfo(args(0))
        Show("background", Global.My.Resources.background)
        Show("play_normal", Global.My.Resources.play_normal)
        Show("play_hover", Global.My.Resources.play_hover)
        Show("play_active", Global.My.Resources.play_active)
    End Sub

    Private Sub Show(name As String, image As Bitmap)
        ' Only the pixel size is printed, as in "name: WIDTHxHEIGHT", so the output shows that
        ' each image loaded and how large it is.
        Console.WriteLine("{0}: {1}x{2}", name, image.Width, image.Height)
    End Sub
End Module
