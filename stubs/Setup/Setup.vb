' Stand-in for a product's setup program, which can't be had here. The download server stand-in
' serves a copy of it under each product's setup name; started, it says which setup it is and exits.
Module Setup
    Sub Main()
        Console.WriteLine("Setup stand-in {0} ran.", IO.Path.GetFileName(Environment.GetCommandLineArgs()(0)))
    End Sub
End Module
