' Stand-in for the Run by ADP Updater, the program that checks for and installs updates of this
' export (Form1.tpCheckForUpdates starts it with /checknow). It prints the arguments it was
' started with and ends.
Module Program

    Sub Main(args As String())
        Console.WriteLine("Exp_RunByADP_Updater started with: " & String.Join(" ", args))
    End Sub

End Module
