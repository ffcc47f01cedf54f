''' <summary>Opens the parts' forms for the tests as the program does, and acts as a user where code can't.</summary>
Public Module Helpers

    ''' <summary>Creates the form, shows it (Load runs) and lets it paint.</summary>
    Public Function Open(Of T As {Form, New})() As T
        Dim f As New T()
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    ''' <summary>A control the designer declares Private, by its name.</summary>
    Public Function Ctl(Of T)(ByVal owner As Object, ByVal name As String) As T
        Return CType(owner.GetType().GetProperty(name, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.Instance).GetValue(owner), T)
    End Function

    ''' <summary>Calls a control's protected On... method, as the user's mouse or keyboard would (e.g. "OnMouseEnter").</summary>
    Public Sub Raise(ByVal c As Object, ByVal method As String, Optional ByVal args As EventArgs = Nothing)
        c.GetType().GetMethod(method, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.Instance).Invoke(c, {If(args, EventArgs.Empty)})
    End Sub

    ''' <summary>
    ''' Runs open, which shows a modal dialog; once the dialog is up, runs answer (to set what the user would pick)
    ''' and clicks the dialog's button with the given text.
    ''' </summary>
    Public Sub AnswerDialog(ByVal open As Action, ByVal answer As Action, Optional ByVal buttonText As String = "OK")
        Dim before As New List(Of Form)(Application.OpenForms.Cast(Of Form)())
        Dim t As New Timer With {.Interval = 200}
        AddHandler t.Tick, Sub()
                               Dim dialog As Form = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(d) Not before.Contains(d))
                               If dialog Is Nothing Then Return
                               t.Stop()
                               If answer IsNot Nothing Then answer()
                               Dim b As Button = FindButton(dialog, buttonText)
                               If b IsNot Nothing Then b.PerformClick() Else dialog.Close()
                           End Sub
        t.Start()
        open()
        t.Stop()
    End Sub

    Private Function FindButton(ByVal parent As Control, ByVal text As String) As Button
        For Each c As Control In parent.Controls
            If TypeOf c Is Button AndAlso c.Text.Replace("&", "") = text Then Return CType(c, Button)
            Dim inner As Button = FindButton(c, text)
            If inner IsNot Nothing Then Return inner
        Next
        Return Nothing
    End Function

End Module
