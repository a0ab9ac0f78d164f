' Reads the images and a few text resources through Resources2 and prints what it got,
' first under the default culture, then with Resources2.Culture set to French (France).
Module Program

    Sub Main()
        For Each chosen As Globalization.CultureInfo In {Nothing, Globalization.CultureInfo.GetCultureInfo("fr-FR")}
            Resources2.Culture = chosen
            Console.WriteLine("Culture: {0}", If(chosen Is Nothing, "(default)", chosen.Name))
            Dim images = {Resources2.ImageResource1, Resources2.ImageResource2, Resources2.ImageResource3, Resources2.ImageResource4}
            For i = 0 To images.Length - 1
                Console.WriteLine("  ImageResource{0}: {1}x{2} {3}", i + 1, images(i).Width, images(i).Height, images(i).PixelFormat)
            Next
            Dim texts = {Resources2.TextResource1, Resources2.TextResource2, Resources2.TextResource60, Resources2.TextResource120}
            Dim names = {"TextResource1", "TextResource2", "TextResource60", "TextResource120"}
            For i = 0 To texts.Length - 1
                Console.WriteLine("  {0}: {1}", names(i), If(texts(i) Is Nothing, "Nothing", "length " & texts(i).Length))
            Next
        Next
    End Sub

End Module
