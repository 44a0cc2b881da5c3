''' <summary>
''' Prints each bundled character's text alongside the size of its model data, then the level text
''' and the test image's size, reading everything through the generated resource properties.
''' </summary>
Module Program
    Sub Main()
        Show("apu", My.Resources.Resources.apu, My.Resources.Resources.apu_p3d)
        Show("bart", My.Resources.Resources.bart, My.Resources.Resources.bart_p3d)
        Show("homer", My.Resources.Resources.homer, My.Resources.Resources.homer_p3d)
        Show("lisa", My.Resources.Resources.lisa, My.Resources.Resources.lisa_p3d)
        Show("marge", My.Resources.Resources.marge, My.Resources.Resources.marge_p3d)
        Console.WriteLine("level: " & My.Resources.Resources.level)
        Dim image = My.Resources.Resources.test
        Console.WriteLine("test image: " & image.Width & " x " & image.Height)
    End Sub

    Sub Show(name As String, text As String, model As Byte())
        ' Only the model's length is shown; its bytes are never parsed.
        Console.WriteLine(name & ": " & text & " (model: " & model.Length & " bytes)")
    End Sub
End Module
