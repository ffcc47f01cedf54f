''' <summary>
''' The data binding demo's data set (no file of the project held it), written from the form's callers:
''' companies, their contacts and each contact's details, with the column types the form reads.
''' </summary>
Public Class DataBindingDB
    Inherits DataSet

    Public Sub New()
        DataSetName = "DataBindingDB"
        Dim t As New DataTable("ContactCompany")
        t.Columns.Add("ID", GetType(String))
        t.Columns.Add("Company Name", GetType(String))
        Tables.Add(t)
        t = New DataTable("Contacts")
        t.Columns.Add("ContactID", GetType(Integer))
        t.Columns.Add("LastName", GetType(String))
        t.Columns.Add("FirstName", GetType(String))
        t.Columns.Add("CompanyID", GetType(String))
        Tables.Add(t)
        t = New DataTable("ContactDetail")
        t.Columns.Add("ContactID", GetType(Integer))
        t.Columns.Add("Subject", GetType(String))
        t.Columns.Add("ContactDateTime", GetType(Date))
        t.Columns.Add("Type", GetType(String))
        t.Columns.Add("FollowUp", GetType(Boolean))
        t.Columns.Add("Notes", GetType(String))
        Tables.Add(t)
    End Sub

    Public ReadOnly Property ContactCompany() As DataTable
        Get
            Return Tables("ContactCompany")
        End Get
    End Property

    Public ReadOnly Property Contacts() As DataTable
        Get
            Return Tables("Contacts")
        End Get
    End Property

    Public ReadOnly Property ContactDetail() As DataTable
        Get
            Return Tables("ContactDetail")
        End Get
    End Property

End Class
