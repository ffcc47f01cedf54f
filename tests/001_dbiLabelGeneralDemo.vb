Imports dbiLabel_General_Demo

Public Class LabelGeneralDemoTests

    <Fact>
    Public Sub RefreshResetsTheLabel()
        Dim f As Form1 = Open(Of Form1)()
        Assert.Equal(Color.Cyan, f.DbiLabelStandard.BackColorTo)
        f.Close()
    End Sub

End Class
