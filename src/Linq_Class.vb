' Plain data-holding classes with auto-implemented properties and no behavior: one for a
' price-list item, one for a category and one for a measurement unit. None of them carries mapping
' attributes, so each is filled and read only by whatever code assigns its properties.
Imports System.Data.Linq.Mapping
Imports System.Data.Linq
Imports System.Security.Cryptography
Public Class UpdatePriceLIst
    Public Property item_id As Integer
    Public Property itemname As String
    Public Property longname As String
    Public Property itemimage As String
    Public Property itemprice As Integer
    Public Property itemcode As String
    Public Property baseunit As String


End Class
Public Class ViewCategory
    Public Property category_id As Integer
    Public Property categoryname As String
    Public Property categoryimage As String
    Public Property dateandtime As Date
    Public Property company_id As Integer
    ''' <summary>
    ''' Declared without an As clause, so this property is typed Object and accepts a value of any
    ''' type, unlike its siblings.
    ''' </summary>
    Public Property b_idss


    Public Property cateorder As Integer
    Public Property parent As Integer
End Class
Public Class ViewMeasurement
    Public Property unit_id As Integer
    Public Property base_unit As String
    Public Property company_id As Integer
End Class
