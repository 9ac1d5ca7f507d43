' Shows the module at work: each argument picks a language ("fr" for French, anything else for
' English), then a few of its texts are printed as a form would show them.
Module Example

    Sub Main(args As String())
        For Each arg In args
            If arg = "fr" Then
                Francais()
            Else
                English()
            End If
            Console.WriteLine(Menu_File & " | " & Menu_New & " | " & Menu_help)
            Console.WriteLine(About_title)
            Console.WriteLine(About_text)
        Next
    End Sub

End Module
