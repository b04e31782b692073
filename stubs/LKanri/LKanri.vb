' Stand-in for the label layout editor: lists the .mllay layout files in its own folder.
Module modLKanri

    Sub Main()
        For Each strFile As String In Directory.GetFiles(AppDomain.CurrentDomain.BaseDirectory, "*.mllay")
            Console.WriteLine(Path.GetFileName(strFile))
        Next
    End Sub

End Module
