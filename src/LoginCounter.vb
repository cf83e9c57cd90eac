''' <summary>
''' Holds the company, store and counter identities, contact details and login credentials for one
''' counter, as plain properties without logic.
''' </summary>
Public Class LoginCounter
    Public Property Login As String
    Public Property companyname As String
    Public Property storename As String
    Public Property company_id As Integer
    Public Property store_id As Integer
    Public Property counter_id As Integer
    Public Property countername As String
    Public Property contactperson As String
    Public Property mobileno As String
    Public Property email As String
    Public Property password As String
End Class
