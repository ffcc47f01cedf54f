''' <summary>Opens the parts' forms for the tests as the program does.</summary>
Public Module Helpers

    ''' <summary>Creates the form, shows it (Load runs) and lets it paint.</summary>
    Public Function Open(Of T As {Form, New})() As T
        Dim f As New T()
        f.Show()
        Application.DoEvents()
        Return f
    End Function

End Module
