Imports DevExpress.XtraEditors
Imports DevExpress.Utils.Frames

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Add_New_Item
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Components are disposed only on an explicit Dispose call. On the finalizer path
        ' (disposing False) managed objects may already be collected and must not be touched. The
        ' container stays Nothing when the designer created nothing that needs it.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs last and always, even when components is Nothing, so the form's own
        ' controls and window handle are released after its components.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents PictureEdit1 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents LayoutControlItem15 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LookUpEdit5 As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LayoutControlItem27 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents TblOfferBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblOfferTableAdapter As JalteNix.DrateNex_OfficeDataSetTableAdapters.tblOfferTableAdapter
    ''' <summary>
    ''' This field is declared as a LookUpEdit despite its name, so the measure is picked from a
    ''' list and not typed in.
    ''' </summary>
    Friend WithEvents MeasureTextEdit As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents MeasurementBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MeasurementTableAdapter As JalteNix.DrateNex_OfficeDataSetTableAdapters.MeasurementTableAdapter
    Friend WithEvents StateTableAdapter As JalteNix.DrateNex_OfficeDataSetTableAdapters.StateTableAdapter
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents TypeTextEdit1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ItemForType1 As DevExpress.XtraLayout.LayoutControlItem
    ''' <summary>
    ''' This field is declared separately from DrateNex_OfficeDataSet. Unless both refer to the same
    ''' object, rows filled into or edited in one are not seen through the other.
    ''' </summary>
    Friend WithEvents DrateNex_OfficeDataSet1 As JalteNix.DrateNex_OfficeDataSet
    Friend WithEvents DxValidationProvider3 As DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider

    ''' <summary>
    ''' This is a private field with no initializer, so it holds the default value of Mode until
    ''' something sets it. Code that reads it before then sees that default.
    ''' </summary>
    Dim globalmode As Mode
End Class
