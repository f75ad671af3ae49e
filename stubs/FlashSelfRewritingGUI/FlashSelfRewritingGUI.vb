' Stand-in for the firmware updater that 001_EtherCATLinkUnitConsole starts from its own folder with the
' port name. Prints what it was given, appends it to FlashSelfRewritingGUI.log beside itself, and exits.
Imports System.IO

Module FlashSelfRewritingGUI

    Sub Main(args As String())
        Dim line = Date.Now.ToString("s") & " FlashSelfRewritingGUI started with: " & String.Join(" ", args)
        Console.WriteLine(line)
        File.AppendAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "FlashSelfRewritingGUI.log"), line & Environment.NewLine)
    End Sub

End Module
