''' <summary>
''' Edits in the grid apply at once because the designer sets DbiDigitProperties as its
''' SelectedObject.
''' </summary>
Public Class ucPropertyGrid

    Private Sub ucPropertyGrid_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
