''' <summary>
''' The designer half sets the grid's SelectedObject to the sample button, so every grid edit
''' changes that button directly.
''' </summary>
Public Class ucPropertyGrid

    ''' <summary>
    ''' The form that created this panel, stored by the constructor.
    ''' </summary>
    Private _myHost As Form1

    ''' <summary>
    ''' Constructor.
    ''' </summary>
    Public Sub New(ByVal myHostForm As Form1)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        _myHost = myHostForm

    End Sub

End Class
