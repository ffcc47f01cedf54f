Imports Dbi.WinControl.Slide.dbiSlide

''' <summary>
''' Puts a sample slide control next to a property grid that edits its settings.
''' </summary>
Public Class ucPropertyGrid

    Dim _myHost As Form1

    Public Sub New(ByVal myHost As Form1)

        Me.InitializeComponent()
        Me._myHost = myHost

    End Sub

End Class
