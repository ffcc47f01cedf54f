''' <summary>
''' Shows a dbiCalc beside a PropertyGrid that edits it live.
''' </summary>
Public Class ucPropertyGrid

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub
End Class
