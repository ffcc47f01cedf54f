''' <summary>
''' The images page: three sliders whose track and thumb are pictures from the project resources (a car
''' on a highway, a train on its track, an airplane on a runway). The host is kept as on the other pages.
''' </summary>
Public Class ucImages

    Dim _myHost As Form1

    Public Sub New(ByVal myHost As Form1)

        Me.InitializeComponent()
        Me._myHost = myHost

    End Sub

End Class
