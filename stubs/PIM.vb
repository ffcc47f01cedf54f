' Stand-in for the control suite that the parts import: the PIM items (appointments, contacts, locations, tasks)
' and their collections (namespace Dbi.PIM). Plain holders of what the parts set; a change raises Changed so the
' control that shows the item can repaint.

Imports System.Collections.ObjectModel

Namespace Dbi.PIM

    ''' <summary>Base of the PIM items: raises Changed when a property is set.</summary>
    Public MustInherit Class dbiPIMItemBase
        Public Event Changed As EventHandler
        Private _tag As Object
        Private _entryID As String = ""
        Private _recordID As Integer

        Protected Sub OnChanged()
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub

        Public Property Tag As Object
            Get
                Return _tag
            End Get
            Set(value As Object)
                _tag = value
            End Set
        End Property

        Public Property EntryID As String
            Get
                Return _entryID
            End Get
            Set(value As String)
                _entryID = value : OnChanged()
            End Set
        End Property

        Public Property RecordID As Integer
            Get
                Return _recordID
            End Get
            Set(value As Integer)
                _recordID = value : OnChanged()
            End Set
        End Property
    End Class

    Public Class dbiAppointmentItem
        Inherits dbiPIMItemBase

        Private _start As Date = Date.Today
        Private _end As Date = Date.Today
        Private _text As String = ""
        Private _contactID As String = ""
        Private _locationID As String = ""
        Private _taskID As String = ""
        Private _location As String = ""
        Private _allDay As Boolean
        Private _readOnly As Boolean
        Private _backColor As Color = Color.Empty
        Private _backColorTo As Color = Color.Empty
        Private _foreColor As Color = Color.Empty
        Private _taskBarColor As Color = Color.Empty
        Private _taskBarSet As Boolean
        Private _fillTypeSet As Boolean
        Private _fillType As Dbi.enumFillType
        Private _font As Font
        Private _infoFont As Font
        Private _image1 As Integer
        Private _image2 As Integer
        Private _image3 As Integer

        Public Sub New()
        End Sub

        Public Sub New(start As Date, [end] As Date)
            _start = start : _end = [end]
        End Sub

        Public Sub New(start As Date, [end] As Date, text As String)
            _start = start : _end = [end] : _text = text
        End Sub

        Public Property Start As Date
            Get
                Return _start
            End Get
            Set(value As Date)
                _start = value : OnChanged()
            End Set
        End Property

        Public Property [End] As Date
            Get
                Return _end
            End Get
            Set(value As Date)
                _end = value : OnChanged()
            End Set
        End Property

        Public Property Text As String
            Get
                Return _text
            End Get
            Set(value As String)
                _text = value : OnChanged()
            End Set
        End Property

        Public Property ContactID As String
            Get
                Return _contactID
            End Get
            Set(value As String)
                _contactID = value : OnChanged()
            End Set
        End Property

        Public Property LocationID As String
            Get
                Return _locationID
            End Get
            Set(value As String)
                _locationID = value : OnChanged()
            End Set
        End Property

        Public Property TaskID As String
            Get
                Return _taskID
            End Get
            Set(value As String)
                _taskID = value : OnChanged()
            End Set
        End Property

        ''' <summary>Free location text shown in the item's info line.</summary>
        Public Property Location As String
            Get
                Return _location
            End Get
            Set(value As String)
                _location = value : OnChanged()
            End Set
        End Property

        Public Property AllDayEvent As Boolean
            Get
                Return _allDay
            End Get
            Set(value As Boolean)
                _allDay = value : OnChanged()
            End Set
        End Property

        Public Property [ReadOnly] As Boolean
            Get
                Return _readOnly
            End Get
            Set(value As Boolean)
                _readOnly = value : OnChanged()
            End Set
        End Property

        ''' <summary>Empty: the showing control's own appointment colour.</summary>
        Public Property BackColor As Color
            Get
                Return _backColor
            End Get
            Set(value As Color)
                _backColor = value : OnChanged()
            End Set
        End Property

        Public Property BackColorTo As Color
            Get
                Return _backColorTo
            End Get
            Set(value As Color)
                _backColorTo = value : OnChanged()
            End Set
        End Property

        Public Property ForeColor As Color
            Get
                Return _foreColor
            End Get
            Set(value As Color)
                _foreColor = value : OnChanged()
            End Set
        End Property

        ''' <summary>Never set: the control's task bar colour; set to Empty: no task bar.</summary>
        Public Property TaskBarColor As Color
            Get
                Return _taskBarColor
            End Get
            Set(value As Color)
                _taskBarColor = value : _taskBarSet = True : OnChanged()
            End Set
        End Property

        Friend ReadOnly Property TaskBarColorSet As Boolean
            Get
                Return _taskBarSet
            End Get
        End Property

        Public Property FillType As Dbi.enumFillType
            Get
                Return _fillType
            End Get
            Set(value As Dbi.enumFillType)
                _fillType = value : _fillTypeSet = True : OnChanged()
            End Set
        End Property

        Friend ReadOnly Property FillTypeSet As Boolean
            Get
                Return _fillTypeSet
            End Get
        End Property

        ''' <summary>Nothing: the showing control's font.</summary>
        Public Property Font As Font
            Get
                Return _font
            End Get
            Set(value As Font)
                _font = value : OnChanged()
            End Set
        End Property

        Public Property InfoFont As Font
            Get
                Return _infoFont
            End Get
            Set(value As Font)
                _infoFont = value : OnChanged()
            End Set
        End Property

        Public Sub ResetFonts()
            _font = Nothing : _infoFont = Nothing : OnChanged()
        End Sub

        ''' <summary>Image numbers: negative values are built-in icons, 0 none.</summary>
        Public Property Image1 As Integer
            Get
                Return _image1
            End Get
            Set(value As Integer)
                _image1 = value : OnChanged()
            End Set
        End Property

        Public Property Image2 As Integer
            Get
                Return _image2
            End Get
            Set(value As Integer)
                _image2 = value : OnChanged()
            End Set
        End Property

        Public Property Image3 As Integer
            Get
                Return _image3
            End Get
            Set(value As Integer)
                _image3 = value : OnChanged()
            End Set
        End Property

        Public Overrides Function ToString() As String
            Return _text
        End Function
    End Class

    Public Class dbiContactItem
        Inherits dbiPIMItemBase

        Private _title As String = ""
        Private _first As String = ""
        Private _last As String = ""
        Private _phone As String = ""

        Public Sub New()
        End Sub

        Public Sub New(title As String, entryID As String)
            _title = title : Me.EntryID = entryID
        End Sub

        Public Property Title As String
            Get
                Return _title
            End Get
            Set(value As String)
                _title = value : OnChanged()
            End Set
        End Property

        Public Property FirstName As String
            Get
                Return _first
            End Get
            Set(value As String)
                _first = value : OnChanged()
            End Set
        End Property

        Public Property LastName As String
            Get
                Return _last
            End Get
            Set(value As String)
                _last = value : OnChanged()
            End Set
        End Property

        Public Property TelephoneNumber As String
            Get
                Return _phone
            End Get
            Set(value As String)
                _phone = value : OnChanged()
            End Set
        End Property

        ''' <summary>The name shown for the contact: Title, else "First Last".</summary>
        Public Overrides Function ToString() As String
            If Not String.IsNullOrEmpty(_title) Then Return _title
            Return (_first & " " & _last).Trim()
        End Function
    End Class

    Public Class dbiLocationItem
        Inherits dbiPIMItemBase

        Private _title As String = ""
        Private _city As String = ""
        Private _country As String = ""

        Public Sub New()
        End Sub

        Public Sub New(title As String, entryID As String)
            _title = title : Me.EntryID = entryID
        End Sub

        Public Property Title As String
            Get
                Return _title
            End Get
            Set(value As String)
                _title = value : OnChanged()
            End Set
        End Property

        Public Property City As String
            Get
                Return _city
            End Get
            Set(value As String)
                _city = value : OnChanged()
            End Set
        End Property

        Public Property Country As String
            Get
                Return _country
            End Get
            Set(value As String)
                _country = value : OnChanged()
            End Set
        End Property

        Public Overrides Function ToString() As String
            Return _title
        End Function
    End Class

    Public Class dbiTaskItem
        Inherits dbiPIMItemBase

        Private _subject As String = ""
        Private _categories As String = ""
        Private _owner As String = ""

        Public Sub New()
        End Sub

        Public Sub New(subject As String, entryID As String)
            _subject = subject : Me.EntryID = entryID
        End Sub

        Public Property Subject As String
            Get
                Return _subject
            End Get
            Set(value As String)
                _subject = value : OnChanged()
            End Set
        End Property

        Public Property Categories As String
            Get
                Return _categories
            End Get
            Set(value As String)
                _categories = value : OnChanged()
            End Set
        End Property

        Public Property Owner As String
            Get
                Return _owner
            End Get
            Set(value As String)
                _owner = value : OnChanged()
            End Set
        End Property

        Public Overrides Function ToString() As String
            Return _subject
        End Function
    End Class

    ''' <summary>A list of PIM items that raises Changed when it or one of its items changes.</summary>
    Public Class dbiPIMItems(Of T As dbiPIMItemBase)
        Inherits Collection(Of T)

        Public Event Changed As EventHandler

        Private Sub ItemChanged(sender As Object, e As EventArgs)
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As T)
            MyBase.InsertItem(index, item)
            If item IsNot Nothing Then AddHandler item.Changed, AddressOf ItemChanged
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub SetItem(index As Integer, item As T)
            If Me(index) IsNot Nothing Then RemoveHandler Me(index).Changed, AddressOf ItemChanged
            MyBase.SetItem(index, item)
            If item IsNot Nothing Then AddHandler item.Changed, AddressOf ItemChanged
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub RemoveItem(index As Integer)
            If Me(index) IsNot Nothing Then RemoveHandler Me(index).Changed, AddressOf ItemChanged
            MyBase.RemoveItem(index)
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub ClearItems()
            For Each it As T In Me
                If it IsNot Nothing Then RemoveHandler it.Changed, AddressOf ItemChanged
            Next
            MyBase.ClearItems()
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub

        ''' <summary>The item whose EntryID is the given one, or Nothing.</summary>
        Public Function FindByEntryID(entryID As String) As T
            If String.IsNullOrEmpty(entryID) Then Return Nothing
            For Each it As T In Me
                If it IsNot Nothing AndAlso String.Equals(it.EntryID, entryID, StringComparison.OrdinalIgnoreCase) Then Return it
            Next
            Return Nothing
        End Function
    End Class

    Public Class dbiAppointmentItems
        Inherits dbiPIMItems(Of dbiAppointmentItem)
    End Class

    Public Class dbiContactItems
        Inherits dbiPIMItems(Of dbiContactItem)
    End Class

    Public Class dbiLocationItems
        Inherits dbiPIMItems(Of dbiLocationItem)
    End Class

    Public Class dbiTaskItems
        Inherits dbiPIMItems(Of dbiTaskItem)
    End Class

End Namespace
