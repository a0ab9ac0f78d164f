''' <summary>
''' Checks by reflection that the four image and 120 text resource properties of Resources2 give
''' non-empty Bitmaps and empty strings, first under the default culture and then under fr-FR.
''' Resources2.Culture is shared state, so each test sets it first and the fr-FR test restores it.
''' </summary>
Public Class Resources2Tests

    ' The resource properties of the module, by name prefix (ImageResource1..4, TextResource1..120).
    Private Shared Function Properties(prefix As String) As PropertyInfo()
        ' Matching both Public and NonPublic statics finds the properties whatever their access
        ' level.
        Return GetType(Resources2).GetProperties(BindingFlags.Static Or BindingFlags.NonPublic Or BindingFlags.Public).
            Where(Function(p) p.Name.StartsWith(prefix, StringComparison.Ordinal)).ToArray()
    End Function

    Private Shared Sub CheckImages()
        Dim images = Properties("ImageResource")
        Assert.Equal(4, images.Length)
        For Each p In images
            ' TryCast yields Nothing for a non-Bitmap value, so the next assertion fails with the
            ' property name instead of a null reference.
            Dim image = TryCast(p.GetValue(Nothing), System.Drawing.Bitmap)
            Assert.True(image IsNot Nothing, p.Name & " gives no Bitmap")
            Assert.True(image.Width > 0 AndAlso image.Height > 0, p.Name & " is empty")
        Next
    End Sub

    ' The stored values are blank placeholders: each key must be there and give "" (Nothing if missing).
    Private Shared Sub CheckTexts()
        Dim texts = Properties("TextResource")
        Assert.Equal(120, texts.Length)
        For Each p In texts
            ' Calling Equals on the literal makes a Nothing value fail the assertion rather than
            ' throw.
            Assert.True("".Equals(p.GetValue(Nothing)), p.Name & " does not give its stored value")
        Next
    End Sub

    <Fact>
    Public Sub EveryImageResourceGivesABitmap()
        Resources2.Culture = Nothing
        CheckImages()
    End Sub

    <Fact>
    Public Sub EveryTextResourceGivesItsStoredValue()
        Resources2.Culture = Nothing
        CheckTexts()
    End Sub

    <Fact>
    Public Sub ACultureWithoutItsOwnResourcesFallsBackToTheNeutralOnes()
        Resources2.Culture = CultureInfo.GetCultureInfo("fr-FR")
        Try
            CheckImages()
            CheckTexts()
        Finally
            ' Finally resets the shared culture even when an assertion throws, so no other test
            ' runs under fr-FR.
            Resources2.Culture = Nothing
        End Try
    End Sub

End Class
