' Example host: opens PocketScreen's About dialog; the program ends when it closes.
Module Program
    Sub Main()
        System.Windows.Forms.Application.Run(New PocketScreen.frmAbout)
    End Sub
End Module
