Imports Dbi.WinControl

Namespace MyListItems

    ''' <summary>
    ''' One painted hot spot of a user-drawn row (no file of the project held this class), written from its callers:
    ''' its rectangle, what it is (M button, W button or text box) and the row it belongs to.
    ''' </summary>
    Public Class CMyListItems
        Private ReadOnly m_rect As Rectangle
        Private ReadOnly m_type As Form1.enumItemType
        Private ReadOnly m_node As dbiNodeItem

        Public Sub New(ByVal rect As Rectangle, ByVal type As Form1.enumItemType, ByVal node As dbiNodeItem)
            m_rect = rect : m_type = type : m_node = node
        End Sub

        Public Function PtInItem(ByVal pt As Point) As Boolean
            Return m_rect.Contains(pt)
        End Function

        Public ReadOnly Property Type() As Form1.enumItemType
            Get
                Return m_type
            End Get
        End Property

        Public ReadOnly Property NodeItem() As dbiNodeItem
            Get
                Return m_node
            End Get
        End Property

        Public ReadOnly Property Width() As Integer
            Get
                Return m_rect.Width
            End Get
        End Property
    End Class

End Namespace
