' Stand-in for the main program PriroLio.exe: started by the updater, it says so with its path.
Module PriroLio
    Sub Main()
        Console.WriteLine("PriroLio started: " & Reflection.Assembly.GetExecutingAssembly().Location)
    End Sub
End Module
