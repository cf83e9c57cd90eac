''' <summary>
''' What a dialog opened from a list does. EditRow is 0: FrmSaleInvoice_Return takes its edit-time stock
''' path on 0 and must not for NewRow. Edit, EditMode and Add are the names some edit forms test for the
''' EditRow their list passes (New_Sale_Invoice, FrmSaleInvoice_Return1), so they share its value.
''' </summary>
Public Enum Mode
    EditRow = 0
    NewRow = 1
    DeleteRow = 2
    ChangeAttenstion = 3
    UpdateRow = 4
    Adjust = 5
    show = 6
    Edit = EditRow
    EditMode = EditRow
    Add = EditRow
End Enum

''' <summary>How a notify form sends its message.</summary>
Public Enum NotifyMode
    SMS = 0
    Email = 1
End Enum

''' <summary>What a report screen does with its report. The name is also the export file's extension.</summary>
Public Enum Reporting
    PDF
    WEBPAGE
    IMAGE
    CSV
    PRINTSHOW
    QUICKPRINT
    SMS
    MAIL_RECEIPT
    MAIL_RECEIPT_ALSO_MESSAGE
End Enum

''' <summary>The look GlobalModule.GridMajorProperty gives a grid.</summary>
Public Enum GridDesign
    Simple
    SimpleWithHeader
    Advanced
    Advancedwithoutdatatype
End Enum

''' <summary>Where GlobalModule.FlyHelp shows its beak: at the owner (Fast) or at the cursor.</summary>
Public Enum FlyOutMode
    Fast
    ViaControll
End Enum
