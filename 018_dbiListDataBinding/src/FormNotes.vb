''' <summary>
''' The notes of one contact detail (no file of the project held this form), written from its caller:
''' Tag holds the detail's DataRow and textBoxNotes its Notes; closing the form keeps the edited notes in the row.
''' </summary>
Public Class FormNotes
    Inherits Form

    Friend WithEvents textBoxNotes As New TextBox()
    Friend WithEvents buttonOK As New Button()

    Public Sub New()
        Text = "Notes"
        ClientSize = New Size(360, 240)
        StartPosition = FormStartPosition.CenterParent
        textBoxNotes.Multiline = True
        textBoxNotes.ScrollBars = ScrollBars.Vertical
        textBoxNotes.SetBounds(8, 8, 344, 188)
        textBoxNotes.Anchor = AnchorStyles.Top Or AnchorStyles.Left Or AnchorStyles.Right Or AnchorStyles.Bottom
        buttonOK.Text = "OK"
        buttonOK.SetBounds(277, 206, 75, 26)
        buttonOK.Anchor = AnchorStyles.Bottom Or AnchorStyles.Right
        buttonOK.DialogResult = DialogResult.OK
        AcceptButton = buttonOK
        Controls.Add(textBoxNotes)
        Controls.Add(buttonOK)
    End Sub

    Private Sub FormNotes_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles Me.FormClosing
        Dim row As DataRow = TryCast(Tag, DataRow)
        If row IsNot Nothing AndAlso row.RowState <> DataRowState.Deleted Then row("Notes") = textBoxNotes.Text
    End Sub
End Class
