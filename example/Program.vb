Imports System.Windows.Forms
Imports ElleRia

' Does the host program's part: reads the hentaigana table, then shows the About dialog.
Module Program

    Sub Main()
        Dim records = New MJIH00201().TextData.Split("/"c)
        Console.WriteLine(records.Length)
        Console.WriteLine(records(0))
        Application.Run(New frmVersion())
    End Sub

End Module
