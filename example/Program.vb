' Prints the width and height of each of the library's five images,
' looked up in the culture named by the optional first argument.
Module Program
    Sub Main(args As String())
        If args.Length > 0 Then Global.My.Resources.Culture = New Globalization.CultureInfo(args(0))
        Show("_1308838429_BeOS_Help_book", Global.My.Resources._1308838429_BeOS_Help_book)
        Show("bg_ASTOF_BETA", Global.My.Resources.bg_ASTOF_BETA)
        Show("btn_donateCC_LG", Global.My.Resources.btn_donateCC_LG)
        Show("red", Global.My.Resources.red)
        Show("yellow_button", Global.My.Resources.yellow_button)
    End Sub

    Sub Show(name As String, image As Drawing.Bitmap)
        Console.WriteLine(name & ": " & image.Width & "x" & image.Height)
    End Sub
End Module
