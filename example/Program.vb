Imports MembertUp

Module Program
    Sub Main(args As String())
        ' Prints the StrLeft and StrRight cuts of args(0), with args(1) as length.
        Console.WriteLine(StrLeft(args(0), CInt(args(1))))
        Console.WriteLine(StrRight(args(0), CInt(args(1))))
    End Sub
End Module
