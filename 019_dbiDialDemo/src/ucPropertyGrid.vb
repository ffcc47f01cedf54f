Imports Dbi.WinControl.Dial

Public Class ucPropertyGrid

    Private Sub ucPropertyGrid_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load

    End Sub

   
    ''' <summary>
    ''' Runs on every DialChange from the dial that the property grid edits, and shows the dial's
    ''' Value property rather than the nValue argument.
    ''' </summary>
    Private Sub DbiDialProperties_DialChange(ByVal sender As Object, ByVal e As System.EventArgs, _
                                             ByVal nValue As Integer) Handles DbiDialProperties.DialChange
        ' vbCrLf puts the number on a second line under the caption.
        lblValue.Text = "Dial Value:" & vbCrLf & DbiDialProperties.Value.ToString
    End Sub
End Class
