''' <summary>
''' Started by MainFormTests in a process of its own, because File > Exit and the Exit button end
''' the whole program: opens a card, then leaves by the way named in the first argument, and at
''' the program's end prints whether the card was left open.
''' </summary>
Module ExitChild
    Sub Main(args As String())
        Dim main = OpenMain()
        Dim handle As Integer = EvroLio.PCI_WD_DLL_Int.wdHandle
        AddHandler AppDomain.CurrentDomain.ProcessExit,
            Sub()
                Dim cardType As Integer
                Dim closed = EvroLio.PCI_WD_DLL_Int.WD_GetWDogType(handle, cardType) = EvroLio.PCI_WD_DLL_Int.WDogFlags.WD_INVALID_HANDLE
                Console.WriteLine(If(closed, "card closed", "card open"))
            End Sub
        If args(0) = "menu" Then main.mnuFile_Exit.PerformClick() Else main.btnExit.PerformClick()
        Console.WriteLine("not ended")
    End Sub
End Module
