Imports DevExpress.XtraEditors

Partial Module GlobalModule

    ''' <summary>A parameterless method handed to Invoke or run later (Sales_ItemWise_Report).</summary>
    Public Delegate Sub MethOd_Invoke()

    ''' <summary>
    ''' Yes/No question like Question, answered as a number: 1 for Yes, 0 for No
    ''' (New_Purchase_Invoice1 tests for 1).
    ''' </summary>
    Function UserMeessageYesNo(ByVal message As String) As Integer
        Return If(Question(message), 1, 0)
    End Function

End Module
