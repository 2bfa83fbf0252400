' The host's part: opens the save game editor's About dialog, as its main window would.
Module Example
    Sub Main()
        Dim about As New EtherLordsEditor.Form2()
        about.ShowDialog()
    End Sub
End Module
