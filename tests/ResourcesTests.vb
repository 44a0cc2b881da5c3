''' <summary>
''' Checks the resources through the generated accessors: every model starts with one fixed
''' four-byte signature, texts are non-blank, the image has width, and switching culture still
''' returns the neutral text.
''' </summary>
Public Class ResourcesTests
    <Fact>
    Public Sub ModelsAreP3dFiles()
        For Each model In {My.Resources.Resources.apu_p3d, My.Resources.Resources.bart_p3d, My.Resources.Resources.homer_p3d, My.Resources.Resources.lisa_p3d, My.Resources.Resources.marge_p3d}
            ' Take(4) gives at most four bytes, so a short model fails rather than throws.
            Assert.Equal(New Byte() {&H50, &H33, &H44, &HFF}, model.Take(4))
        Next
    End Sub

    <Fact>
    Public Sub TextsAreSet()
        For Each value In {My.Resources.Resources.apu, My.Resources.Resources.bart, My.Resources.Resources.homer, My.Resources.Resources.lisa, My.Resources.Resources.marge, My.Resources.Resources.level}
            Assert.False(String.IsNullOrWhiteSpace(value))
        Next
    End Sub

    <Fact>
    Public Sub TestImageIsABitmap()
        Assert.True(My.Resources.Resources.test.Width > 0)
    End Sub

    <Fact>
    Public Sub LookupsInAnotherCultureFallBackToTheNeutralTexts()
        Dim neutral = My.Resources.Resources.homer
        My.Resources.Resources.Culture = New Globalization.CultureInfo("de-DE")
        Try
            Assert.Equal(neutral, My.Resources.Resources.homer)
        Finally
            ' Culture is shared static state, so it is reset even when the assertion fails.
            My.Resources.Resources.Culture = Nothing
        End Try
    End Sub
End Class
