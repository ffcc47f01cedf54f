''' <summary>
''' Every control on this panel, including the shaped button and its pictures, is created by the
''' designer half's InitializeComponent.
''' </summary>
Public Class ucIrregularShape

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
