''' <summary>
''' The reporting demo's data set (no file of the project held it), written from the form's callers:
''' the six tables and the columns the reports read, with the types the report code needs.
''' </summary>
Public Class ReportsDemoDB
    Inherits DataSet

    ''' <summary>
    ''' Builds the schema only: six empty tables with no rows, keys or relations. Callers fill the
    ''' tables and match rows themselves.
    ''' </summary>
    Public Sub New()
        DataSetName = "ReportsDemoDB"
        AddTable("ReportNotes", "ReportName", GetType(String), "NotesText", GetType(String))
        AddTable("AutoInventory", "Make", GetType(String), "Model", GetType(String), "Year", GetType(String), "Color", GetType(String),
                 "Mileage", GetType(Integer), "Retail", GetType(Decimal), "StockID", GetType(String), "Notes", GetType(String))
        ' InvoiceID, CustomerID and ProductID repeat across tables as plain columns, and no
        ' DataRelation links them. Joining Invoice, InvoiceDetail, Customer and Product is left to
        ' the report code.
        AddTable("Invoice", "InvoiceID", GetType(Integer), "InvoiceDate", GetType(Date), "CustomerID", GetType(Integer))
        AddTable("InvoiceDetail", "InvoiceID", GetType(Integer), "ProductID", GetType(Integer), "Quantity", GetType(Integer))
        AddTable("Customer", "CustomerID", GetType(Integer), "CustomerName", GetType(String))
        AddTable("Product", "ProductID", GetType(Integer), "ProductDescription", GetType(String), "UnitPrice", GetType(Decimal))
    End Sub

    ''' <summary>
    ''' Reads the columns as name/type pairs: element 0 is a column name and element 1 its Type, and
    ''' so on. For example, ("ReportName", GetType(String)) adds one String column. An odd count
    ''' reads past the end of the array and throws.
    ''' </summary>
    Private Sub AddTable(ByVal name As String, ByVal ParamArray columns() As Object)
        Dim t As New DataTable(name)
        For i As Integer = 0 To columns.Length - 1 Step 2
            t.Columns.Add(CStr(columns(i)), CType(columns(i + 1), Type))
        Next
        Tables.Add(t)
    End Sub

    ''' <summary>
    ''' Each property finds its table by the name given in the constructor. If that name matches no
    ''' table, the property returns Nothing.
    ''' </summary>
    Public ReadOnly Property ReportNotes() As DataTable
        Get
            Return Tables("ReportNotes")
        End Get
    End Property

    Public ReadOnly Property AutoInventory() As DataTable
        Get
            Return Tables("AutoInventory")
        End Get
    End Property

    Public ReadOnly Property Invoice() As DataTable
        Get
            Return Tables("Invoice")
        End Get
    End Property

    Public ReadOnly Property InvoiceDetail() As DataTable
        Get
            Return Tables("InvoiceDetail")
        End Get
    End Property

    Public ReadOnly Property Customer() As DataTable
        Get
            Return Tables("Customer")
        End Get
    End Property

    Public ReadOnly Property Product() As DataTable
        Get
            Return Tables("Product")
        End Get
    End Property

End Class
