' Maps rows of dbo.[Delivery_Challan_List] to objects for LINQ to SQL. Each object holds one line:
' its item, quantity, rate, discount, tax percentage and amount columns, plus the challan and
' company numbers it carries. Setters follow the same compare, notify-changing, assign,
' notify-changed order as Delivery_Challan, through the two Send routines at the bottom. The class
' calculates none of the amounts, so code that fills a row must keep rate, taxable value and tax
' amounts consistent itself. A line relates to a challan only through the integer in Challan_ID;
' no Association attribute is declared.
Imports System.ComponentModel
Imports System.Data.Linq.Mapping

''' <summary>
''' Each mapped member below must match a column of this table in name and type, or queries against
''' it fail at run time.
''' </summary>
<Table(Name:="dbo.[Delivery_Challan_List]")> _
Public Class Delivery_Challan_List
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' Reused for every PropertyChanging raise from any line object. Its empty name tells listeners
    ''' only that something on the object is about to change.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

    ''' <summary>
    ''' Database identity of the line; it is 0 until the insert that generates it.
    ''' </summary>
    Private _id As Integer

    Private _Item As String

    Private _Description As String

    Private _Type As String

    Private _HSN_SAC As String

    ''' <summary>
    ''' Quantity and Last_Quantity are both kept per line. Nothing in this class copies one into the
    ''' other, so any link between them lives in the calling code.
    ''' </summary>
    Private _Quantity As System.Nullable(Of Double)

    ''' <summary>
    ''' The column name [1/Rate] contains a slash and starts with a digit, neither of which can
    ''' appear that way in a member name. Hence the field has two leading underscores and the
    ''' property has one.
    ''' </summary>
    Private __1_Rate As System.Nullable(Of Double)

    Private __1_Discount As System.Nullable(Of Double)

    Private _Total_Discount As System.Nullable(Of Double)

    Private _Taxable_Values As System.Nullable(Of Double)

    Private _CGST As System.Nullable(Of Double)

    ''' <summary>
    ''' Each tax has a pair of columns: a plain one such as CGST and an Amt. one such as CGST Amt.
    ''' Both are independent Double fields, so setting one never updates the other.
    ''' </summary>
    Private _CGST_Amt_ As System.Nullable(Of Double)

    Private _SGST As System.Nullable(Of Double)

    Private _SGST_Amt_ As System.Nullable(Of Double)

    Private _IGST As System.Nullable(Of Double)

    Private _IGST_Amt_ As System.Nullable(Of Double)

    Private _CESS As System.Nullable(Of Double)

    Private _CESS_Amt_ As System.Nullable(Of Double)

    Private _Total_Amt_ As System.Nullable(Of Double)

    ''' <summary>
    ''' Backs Challan_ID. The field and property names differ, and only the Storage string connects
    ''' them.
    ''' </summary>
    Private _Invoice_Code As System.Nullable(Of Integer)

    Private _Company_Code As System.Nullable(Of Integer)

    Private _Last_Quantity As System.Nullable(Of Double)

    ''' <summary>
    ''' A new line starts with id 0, strings Nothing and every nullable column empty.
    ''' </summary>
    Public Sub New()
        MyBase.New()

    End Sub

    ''' <summary>
    ''' The key is filled by the database. IsDbGenerated keeps any id assigned before insert out of
    ''' the INSERT, and AutoSync.OnInsert copies the generated value back afterwards.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_id", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True)> _
    Public Property id() As Integer
        Get
            Return Me._id
        End Get
        Set(ByVal value As Integer)
            ' A plain integer comparison, so only a different key value raises events.
            If ((Me._id = value) = False) Then
                Me.SendPropertyChanging()
                Me._id = value
                Me.SendPropertyChanged("id")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Item", DbType:="VarChar(MAX)")> _
    Public Property Item() As String
        Get
            Return Me._Item
        End Get
        Set(ByVal value As String)
            ' Null-aware ordinal comparison: Nothing to "" raises both events, while "Bolt" to
            ' "Bolt" raises none.
            If (String.Equals(Me._Item, value) = False) Then
                Me.SendPropertyChanging()
                Me._Item = value
                Me.SendPropertyChanged("Item")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Description", DbType:="VarChar(MAX)")> _
    Public Property Description() As String
        Get
            Return Me._Description
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._Description, value) = False) Then
                Me.SendPropertyChanging()
                Me._Description = value
                Me.SendPropertyChanged("Description")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Brackets let the Visual Basic keyword Type serve as a member name; the column keeps the name
    ''' Type.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Type", DbType:="VarChar(MAX)")> _
    Public Property [Type]() As String
        Get
            Return Me._Type
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._Type, value) = False) Then
                Me.SendPropertyChanging()
                Me._Type = value
                Me.SendPropertyChanged("Type")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Column [HSN/SAC] contains a slash, so the property replaces it with an underscore. Values
    ''' are limited to 50 characters.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[HSN/SAC]", Storage:="_HSN_SAC", DbType:="VarChar(50)")> _
    Public Property HSN_SAC() As String
        Get
            Return Me._HSN_SAC
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._HSN_SAC, value) = False) Then
                Me.SendPropertyChanging()
                Me._HSN_SAC = value
                Me.SendPropertyChanged("HSN_SAC")
            End If
        End Set
    End Property

    ''' <summary>
    ''' A Float column, so fractional quantities such as 2.5 are accepted.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Quantity", DbType:="float")> _
    Public Property Quantity() As System.Nullable(Of Double)
        Get
            Return Me._Quantity
        End Get
        Set(ByVal value As System.Nullable(Of Double))
            ' Assigning 2.5 over 2.5 raises nothing, while 2.5 to Nothing raises both events and
            ' stores NULL on submit.
            If (Me._Quantity.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._Quantity = value
                Me.SendPropertyChanged("Quantity")
            End If
        End Set
    End Property

    ''' <summary>
    ''' [1/Rate] is stored as given; the class applies no division or conversion to it.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[1/Rate]", Storage:="__1_Rate", DbType:="Float")> _
    Public Property _1_Rate() As System.Nullable(Of Double)
        Get
            Return Me.__1_Rate
        End Get
        Set(ByVal value As System.Nullable(Of Double))
            If (Me.__1_Rate.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me.__1_Rate = value
                Me.SendPropertyChanged("_1_Rate")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[1/Discount]", Storage:="__1_Discount", DbType:="Float")> _
    Public Property _1_Discount() As System.Nullable(Of Double)
        Get
            Return Me.__1_Discount
        End Get
        Set(ByVal value As System.Nullable(Of Double))
            If (Me.__1_Discount.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me.__1_Discount = value
                Me.SendPropertyChanged("_1_Discount")
            End If
        End Set
    End Property

    ''' <summary>
    ''' This is a per-line figure, separate from the header table's column of the same name. Neither
    ''' is summed from the other here.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Total Discount]", Storage:="_Total_Discount", DbType:="Float")> _
    Public Property Total_Discount() As System.Nullable(Of Double)
        Get
            Return Me._Total_Discount
        End Get
        Set(ByVal value As System.Nullable(Of Double))
            If (Me._Total_Discount.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._Total_Discount = value
                Me.SendPropertyChanged("Total_Discount")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Taxable Values is not computed from quantity, rate or discount in this class; it holds
    ''' whatever the caller assigns.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Taxable Values]", Storage:="_Taxable_Values", DbType:="Float")> _
    Public Property Taxable_Values() As System.Nullable(Of Double)
        Get
            Return Me._Taxable_Values
        End Get
        Set(ByVal value As System.Nullable(Of Double))
            If (Me._Taxable_Values.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._Taxable_Values = value
                Me.SendPropertyChanged("Taxable_Values")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CGST", DbType:="Float")> _
    Public Property CGST() As System.Nullable(Of Double)
        Get
            Return Me._CGST
        End Get
        Set(ByVal value As System.Nullable(Of Double))
            If (Me._CGST.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._CGST = value
                Me.SendPropertyChanged("CGST")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[CGST Amt.]", Storage:="_CGST_Amt_", DbType:="Float")> _
    Public Property CGST_Amt_() As System.Nullable(Of Double)
        Get
            Return Me._CGST_Amt_
        End Get
        Set(ByVal value As System.Nullable(Of Double))
            If (Me._CGST_Amt_.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._CGST_Amt_ = value
                Me.SendPropertyChanged("CGST_Amt_")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SGST", DbType:="Float")> _
    Public Property SGST() As System.Nullable(Of Double)
        Get
            Return Me._SGST
        End Get
        Set(ByVal value As System.Nullable(Of Double))
            If (Me._SGST.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._SGST = value
                Me.SendPropertyChanged("SGST")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[SGST Amt.]", Storage:="_SGST_Amt_", DbType:="Float")> _
    Public Property SGST_Amt_() As System.Nullable(Of Double)
        Get
            Return Me._SGST_Amt_
        End Get
        Set(ByVal value As System.Nullable(Of Double))
            If (Me._SGST_Amt_.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._SGST_Amt_ = value
                Me.SendPropertyChanged("SGST_Amt_")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_IGST", DbType:="Float")> _
    Public Property IGST() As System.Nullable(Of Double)
        Get
            Return Me._IGST
        End Get
        Set(ByVal value As System.Nullable(Of Double))
            If (Me._IGST.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._IGST = value
                Me.SendPropertyChanged("IGST")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[IGST Amt.]", Storage:="_IGST_Amt_", DbType:="Float")> _
    Public Property IGST_Amt_() As System.Nullable(Of Double)
        Get
            Return Me._IGST_Amt_
        End Get
        Set(ByVal value As System.Nullable(Of Double))
            If (Me._IGST_Amt_.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._IGST_Amt_ = value
                Me.SendPropertyChanged("IGST_Amt_")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CESS", DbType:="Float")> _
    Public Property CESS() As System.Nullable(Of Double)
        Get
            Return Me._CESS
        End Get
        Set(ByVal value As System.Nullable(Of Double))
            If (Me._CESS.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._CESS = value
                Me.SendPropertyChanged("CESS")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[CESS Amt.]", Storage:="_CESS_Amt_", DbType:="Float")> _
    Public Property CESS_Amt_() As System.Nullable(Of Double)
        Get
            Return Me._CESS_Amt_
        End Get
        Set(ByVal value As System.Nullable(Of Double))
            If (Me._CESS_Amt_.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._CESS_Amt_ = value
                Me.SendPropertyChanged("CESS_Amt_")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Total Amt. is likewise stored as assigned rather than summed from the tax amounts.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Total Amt.]", Storage:="_Total_Amt_", DbType:="Float")> _
    Public Property Total_Amt_() As System.Nullable(Of Double)
        Get
            Return Me._Total_Amt_
        End Get
        Set(ByVal value As System.Nullable(Of Double))
            If (Me._Total_Amt_.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._Total_Amt_ = value
                Me.SendPropertyChanged("Total_Amt_")
            End If
        End Set
    End Property

    ''' <summary>
    ''' [Challan ID] is an int column here, whereas Delivery_Challan maps its [Challan ID] as
    ''' VarChar(50) text. Comparing the two values therefore requires converting one of them.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Challan ID]", Storage:="_Invoice_Code", DbType:="int")> _
    Public Property Challan_ID() As System.Nullable(Of Integer)
        Get
            Return Me._Invoice_Code
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            ' Nullable integer equality: Nothing to 12 raises both events, while 12 to 12 raises
            ' none.
            If (Me._Invoice_Code.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._Invoice_Code = value
                Me.SendPropertyChanged("Challan_ID")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Company Code]", Storage:="_Company_Code", DbType:="Int")> _
    Public Property Company_Code() As System.Nullable(Of Integer)
        Get
            Return Me._Company_Code
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._Company_Code.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._Company_Code = value
                Me.SendPropertyChanged("Company_Code")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Last Quantity, like Quantity, is a Float column that may be NULL.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Last Quantity]", Storage:="_Last_Quantity", DbType:="float")> _
    Public Property Last_Quantity() As System.Nullable(Of Double)
        Get
            Return Me._Last_Quantity
        End Get
        Set(ByVal value As System.Nullable(Of Double))
            If (Me._Last_Quantity.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._Last_Quantity = value
                Me.SendPropertyChanged("Last_Quantity")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Raised with the shared empty-name arguments before any field changes.
    ''' </summary>
    Public Event PropertyChanging As PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging

    ''' <summary>
    ''' Raised with the changed property's name after the field is written.
    ''' </summary>
    Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Called from each setter before its field changes; Overridable so a subclass can extend it.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        ' The check on the generated delegate field skips the raise when nothing is listening.
        If ((Me.PropertyChangingEvent Is Nothing) = False) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If

    End Sub

    ''' <summary>
    ''' Called after the assignment with the property name rather than the column name, for example
    ''' "CGST_Amt_" and not "CGST Amt.".
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If ((Me.PropertyChangedEvent Is Nothing) = False) Then
            ' Creates fresh arguments for each raise that has a listener.
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If

    End Sub

End Class
