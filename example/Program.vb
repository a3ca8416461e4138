''' <summary>
''' Example caller: Example.exe culture [name ...], e.g. Example.exe ru btnSave ORDER_DATE.
''' Prints what the library gives for each control or column name.
''' </summary>
Module Program
    Sub Main(args As String())
        If args.Length = 0 Then
            Console.WriteLine("Usage: Example.exe culture [name ...]")
            Return
        End If
        SetCulture(args(0))
        For Each name In args.Skip(1)
            Dim img = ResImg(name)
            Dim ico = ResIco(name)
            Console.WriteLine("{0}: ResStr ""{1}"", GetResKey ""{2}"", ResImg {3}x{4}, ResIco {5}x{6}",
                              name, ResStr(name), GetResKey(name),
                              img.Width, img.Height, ico.Width, ico.Height)
        Next
        Console.WriteLine("GetImageList: {0} items", GetImageList().Count)
    End Sub
End Module
