' Stand-in for DevExpress.XtraRichEdit.UI (not available here): the rich text editor's ribbon pages, groups
' and items, built on the bar and ribbon stand-ins; the controller runs the plain commands on its editor.

Namespace DevExpress.XtraRichEdit.UI

    ''' <summary>
    ''' Every ribbon item and group in this stub is an empty class. A click does something only when
    ''' RichEditBarController.Run has a case for the item's type name, and all other items do
    ''' nothing. In DevExpress, each item runs its own editor command.
    ''' </summary>
    Public Class AddParagraphsToTableOfContentItem : Inherits DevExpress.XtraBars.BarSubItem : End Class
    Public Class AddSpacingAfterParagraphItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class AddSpacingBeforeParagraphItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class CapitalizeEachWordCaseItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class ChangeCommentItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class ChangeFloatingObjectAlignmentItem : Inherits DevExpress.XtraBars.BarSubItem : End Class
    Public Class ChangeFloatingObjectFillColorItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class ChangeFloatingObjectOutlineColorItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class ChangeFloatingObjectOutlineWeightItem : Inherits DevExpress.XtraBars.BarEditItem : End Class
    Public Class ChangeFloatingObjectTextWrapTypeItem : Inherits DevExpress.XtraBars.BarSubItem : End Class
    Public Class ChangeFontColorItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class ChangeFontHighlightColorItem : Inherits DevExpress.XtraBars.Commands.CommandBasedBarButtonItem : End Class
    Public Class ChangeFontNameItem : Inherits DevExpress.XtraBars.BarEditItem : End Class
    Public Class ChangeFontSizeItem : Inherits DevExpress.XtraBars.BarEditItem : End Class
    Public Class ChangeLanguageItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class ChangePageColorItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class ChangeParagraphBackColorItem : Inherits DevExpress.XtraBars.Commands.CommandBasedBarButtonItem : End Class
    Public Class ChangeParagraphLineSpacingItem : Inherits DevExpress.XtraBars.BarSubItem : End Class
    Public Class ChangeSectionPageMarginsItem : Inherits DevExpress.XtraBars.BarSubItem : End Class
    Public Class ChangeSectionPageOrientationItem : Inherits DevExpress.XtraBars.BarSubItem : End Class
    Public Class ChangeSectionPaperKindItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class ChangeTableBorderColorItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class ChangeTableBorderLineStyleItem : Inherits DevExpress.XtraBars.BarEditItem : End Class
    Public Class ChangeTableBorderLineWeightItem : Inherits DevExpress.XtraBars.BarEditItem : End Class
    Public Class ChangeTableBordersItem : Inherits DevExpress.XtraBars.BarSubItem : End Class
    Public Class CheckSpellingItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class ClipboardRibbonPageGroup : Inherits DevExpress.XtraBars.Ribbon.RibbonPageGroup : End Class
    Public Class ClosePageHeaderFooterItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class CopyItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class CutItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class DeleteAllCommentsItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class DeleteAllCommentsShownItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class DeleteCommentsItem : Inherits DevExpress.XtraBars.BarSubItem : End Class
    Public Class DeleteOneCommentItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class DeleteTableColumnsItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class DeleteTableElementsItem : Inherits DevExpress.XtraBars.BarSubItem : End Class
    Public Class DeleteTableItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class DeleteTableRowsItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class DocumentCommentRibbonPageGroup : Inherits DevExpress.XtraBars.Ribbon.RibbonPageGroup : End Class
    Public Class DocumentProtectionRibbonPageGroup : Inherits DevExpress.XtraBars.Ribbon.RibbonPageGroup : End Class
    Public Class DocumentTrackingRibbonPageGroup : Inherits DevExpress.XtraBars.Ribbon.RibbonPageGroup : End Class
    Public Class EditPageFooterItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class EditPageHeaderItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class FileNewItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class FileOpenItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class FileSaveAsItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class FileSaveItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class FindItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class FloatingObjectBringForwardItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class FloatingObjectBringForwardSubItem : Inherits DevExpress.XtraBars.BarSubItem : End Class
    Public Class FloatingObjectBringInFrontOfTextItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class FloatingObjectBringToFrontItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class FloatingObjectSendBackwardItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class FloatingObjectSendBackwardSubItem : Inherits DevExpress.XtraBars.BarSubItem : End Class
    Public Class FloatingObjectSendBehindTextItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class FloatingObjectSendToBackItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class FontRibbonPageGroup : Inherits DevExpress.XtraBars.Ribbon.RibbonPageGroup : End Class
    Public Class FontSizeDecreaseItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class FontSizeIncreaseItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class GalleryChangeStyleItem
        Inherits DevExpress.XtraBars.RibbonGalleryBarItem
        Public Property CurrentItem As Object
        Public Property DeleteItemLink As Object
        Public Property ModifyItemLink As Object
        Public Property NewItemLink As Object
        Public Property PopupGallery As Object
    End Class

    Public Class GalleryChangeTableStyleItem
        Inherits DevExpress.XtraBars.RibbonGalleryBarItem
        Public Property CurrentItem As Object
        Public Property DeleteItemLink As Object
        Public Property ModifyItemLink As Object
        Public Property NewItemLink As Object
        Public Property PopupGallery As Object
    End Class

    Public Class GoToNextHeaderFooterItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class GoToPageFooterItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class GoToPageHeaderItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class GoToPreviousHeaderFooterItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class HomeRibbonPage : Inherits DevExpress.XtraBars.Ribbon.RibbonPage : End Class
    Public Class IllustrationsRibbonPageGroup : Inherits DevExpress.XtraBars.Ribbon.RibbonPageGroup : End Class
    Public Class InsertBookmarkItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class InsertCaptionPlaceholderItem : Inherits DevExpress.XtraBars.BarSubItem : End Class
    Public Class InsertColumnBreakItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class InsertEquationsCaptionItems : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class InsertFiguresCaptionItems : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class InsertHyperlinkItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class InsertMergeFieldItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class InsertPageBreakItem2 : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class InsertPageBreakItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class InsertPageCountItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class InsertPageNumberItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class InsertPictureItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class InsertRibbonPage : Inherits DevExpress.XtraBars.Ribbon.RibbonPage : End Class
    Public Class InsertSectionBreakEvenPageItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class InsertSectionBreakNextPageItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class InsertSectionBreakOddPageItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class InsertSymbolItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class InsertTableColumnToLeftItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class InsertTableColumnToRightItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class InsertTableItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class InsertTableOfContentsItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class InsertTableOfEquationsItems : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class InsertTableOfFiguresItems : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class InsertTableOfFiguresPlaceholderItem : Inherits DevExpress.XtraBars.BarSubItem : End Class
    Public Class InsertTableOfTablesItems : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class InsertTableRowAboveItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class InsertTableRowBelowItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class InsertTablesCaptionItems : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class InsertTextBoxItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class LinksRibbonPageGroup : Inherits DevExpress.XtraBars.Ribbon.RibbonPageGroup : End Class
    Public Class MakeTextLowerCaseItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class MakeTextUpperCaseItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class MergeTableCellsItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class NewCommentItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class ParagraphRibbonPageGroup : Inherits DevExpress.XtraBars.Ribbon.RibbonPageGroup : End Class
    Public Class PasteItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class PasteSpecialItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class PrintItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class PrintPreviewItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class ProtectDocumentItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class QuickPrintItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class RedoItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class RemoveSpacingAfterParagraphItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class RemoveSpacingBeforeParagraphItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class ReplaceItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class ResetTableCellsAllBordersItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class ReviewRibbonPage : Inherits DevExpress.XtraBars.Ribbon.RibbonPage : End Class
    Public Class SelectTableCellItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class SelectTableColumnItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class SelectTableElementsItem : Inherits DevExpress.XtraBars.BarSubItem : End Class
    Public Class SelectTableItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class SelectTableRowItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class SetDoubleParagraphSpacingItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class SetFloatingObjectBehindTextWrapTypeItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class SetFloatingObjectBottomCenterAlignmentItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class SetFloatingObjectBottomLeftAlignmentItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class SetFloatingObjectBottomRightAlignmentItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class SetFloatingObjectInFrontOfTextWrapTypeItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class SetFloatingObjectMiddleCenterAlignmentItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class SetFloatingObjectMiddleLeftAlignmentItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class SetFloatingObjectMiddleRightAlignmentItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class SetFloatingObjectSquareTextWrapTypeItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class SetFloatingObjectThroughTextWrapTypeItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class SetFloatingObjectTightTextWrapTypeItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class SetFloatingObjectTopAndBottomTextWrapTypeItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class SetFloatingObjectTopCenterAlignmentItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class SetFloatingObjectTopLeftAlignmentItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class SetFloatingObjectTopRightAlignmentItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class SetLandscapePageOrientationItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class SetModerateSectionPageMarginsItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class SetNarrowSectionPageMarginsItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class SetNormalSectionPageMarginsItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class SetParagraphHeadingLevelItem
        Inherits DevExpress.XtraBars.BarButtonItem
        Public Property OutlineLevel As Integer
    End Class

    Public Class SetPortraitPageOrientationItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class SetSectionLineNumberingContinuousItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class SetSectionLineNumberingNoneItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class SetSectionLineNumberingRestartNewPageItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class SetSectionLineNumberingRestartNewSectionItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class SetSectionOneColumnItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class SetSectionThreeColumnsItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class SetSectionTwoColumnsItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class SetSesquialteralParagraphSpacingItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class SetSingleParagraphSpacingItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class SetWideSectionPageMarginsItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class ShowAllFieldCodesItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class ShowAllFieldResultsItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class ShowColumnsSetupFormItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class ShowDeleteTableCellsFormItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class ShowDocumentPropertiesFormItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class ShowLineNumberingFormItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class ShowLineSpacingFormItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class ShowPageMarginsSetupFormItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class ShowSplitTableCellsForm : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class ShowTableOptionsFormItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class ShowTablePropertiesFormItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class SwitchToDraftViewItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class SwitchToPrintLayoutViewItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class SwitchToSimpleViewItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class TableAlignmentRibbonPageGroup : Inherits DevExpress.XtraBars.Ribbon.RibbonPageGroup : End Class
    Public Class TableCellSizeRibbonPageGroup : Inherits DevExpress.XtraBars.Ribbon.RibbonPageGroup : End Class
    Public Class TableDesignRibbonPage : Inherits DevExpress.XtraBars.Ribbon.RibbonPage : End Class
    Public Class TableDrawBordersRibbonPageGroup : Inherits DevExpress.XtraBars.Ribbon.RibbonPageGroup : End Class
    Public Class TableLayoutRibbonPage : Inherits DevExpress.XtraBars.Ribbon.RibbonPage : End Class
    Public Class TableMergeRibbonPageGroup : Inherits DevExpress.XtraBars.Ribbon.RibbonPageGroup : End Class
    Public Class TableRowsAndColumnsRibbonPageGroup : Inherits DevExpress.XtraBars.Ribbon.RibbonPageGroup : End Class
    Public Class TableStylesRibbonPageGroup : Inherits DevExpress.XtraBars.Ribbon.RibbonPageGroup : End Class
    Public Class TableTableRibbonPageGroup : Inherits DevExpress.XtraBars.Ribbon.RibbonPageGroup : End Class
    Public Class TableToolsRibbonPageCategory
        Inherits DevExpress.XtraBars.Ribbon.RibbonPageCategory
        Public Property Control As DevExpress.XtraRichEdit.RichEditControl
    End Class

    Public Class TablesRibbonPageGroup : Inherits DevExpress.XtraBars.Ribbon.RibbonPageGroup : End Class
    Public Class ToggleBandedColumnsItem : Inherits DevExpress.XtraBars.BarCheckItem : End Class
    Public Class ToggleBandedRowsItem : Inherits DevExpress.XtraBars.BarCheckItem : End Class
    Public Class ToggleBulletedListItem : Inherits DevExpress.XtraBars.BarCheckItem : End Class
    Public Class ToggleDifferentFirstPageItem : Inherits DevExpress.XtraBars.BarCheckItem : End Class
    Public Class ToggleDifferentOddAndEvenPagesItem : Inherits DevExpress.XtraBars.BarCheckItem : End Class
    Public Class ToggleFirstColumnItem : Inherits DevExpress.XtraBars.BarCheckItem : End Class
    Public Class ToggleFirstRowItem : Inherits DevExpress.XtraBars.BarCheckItem : End Class
    Public Class ToggleFontBoldItem : Inherits DevExpress.XtraBars.BarCheckItem : End Class
    Public Class ToggleFontItalicItem : Inherits DevExpress.XtraBars.BarCheckItem : End Class
    Public Class ToggleFontStrikeoutItem : Inherits DevExpress.XtraBars.BarCheckItem : End Class
    Public Class ToggleFontSubscriptItem : Inherits DevExpress.XtraBars.BarCheckItem : End Class
    Public Class ToggleFontSuperscriptItem : Inherits DevExpress.XtraBars.BarCheckItem : End Class
    Public Class ToggleFontUnderlineItem : Inherits DevExpress.XtraBars.BarCheckItem : End Class
    Public Class ToggleLastColumnItem : Inherits DevExpress.XtraBars.BarCheckItem : End Class
    Public Class ToggleLastRowItem : Inherits DevExpress.XtraBars.BarCheckItem : End Class
    Public Class ToggleLinkToPreviousItem : Inherits DevExpress.XtraBars.BarCheckItem : End Class
    Public Class ToggleNumberingListItem : Inherits DevExpress.XtraBars.BarCheckItem : End Class
    Public Class ToggleParagraphAlignmentCenterItem : Inherits DevExpress.XtraBars.BarCheckItem : End Class
    Public Class ToggleParagraphAlignmentLeftItem : Inherits DevExpress.XtraBars.BarCheckItem : End Class
    Public Class ToggleParagraphAlignmentRightItem : Inherits DevExpress.XtraBars.BarCheckItem : End Class
    Public Class ToggleParagraphSuppressLineNumbersItem : Inherits DevExpress.XtraBars.BarCheckItem : End Class
    Public Class ToggleShowHorizontalRulerItem : Inherits DevExpress.XtraBars.BarCheckItem : End Class
    Public Class ToggleShowVerticalRulerItem : Inherits DevExpress.XtraBars.BarCheckItem : End Class
    Public Class ToggleTableAutoFitContentsItem : Inherits DevExpress.XtraBars.BarCheckItem : End Class
    Public Class ToggleTableAutoFitItem : Inherits DevExpress.XtraBars.BarSubItem : End Class
    Public Class ToggleTableAutoFitWindowItem : Inherits DevExpress.XtraBars.BarCheckItem : End Class
    Public Class ToggleTableCellsAllBordersItem : Inherits DevExpress.XtraBars.BarCheckItem : End Class
    Public Class ToggleTableCellsBottomBorderItem : Inherits DevExpress.XtraBars.BarCheckItem : End Class
    Public Class ToggleTableCellsInsideBorderItem : Inherits DevExpress.XtraBars.BarCheckItem : End Class
    Public Class ToggleTableCellsInsideHorizontalBorderItem : Inherits DevExpress.XtraBars.BarCheckItem : End Class
    Public Class ToggleTableCellsInsideVerticalBorderItem : Inherits DevExpress.XtraBars.BarCheckItem : End Class
    Public Class ToggleTableCellsLeftBorderItem : Inherits DevExpress.XtraBars.BarCheckItem : End Class
    Public Class ToggleTableCellsMiddleCenterAlignmentItem : Inherits DevExpress.XtraBars.BarCheckItem : End Class
    Public Class ToggleTableCellsMiddleLeftAlignmentItem : Inherits DevExpress.XtraBars.BarCheckItem : End Class
    Public Class ToggleTableCellsMiddleRightAlignmentItem : Inherits DevExpress.XtraBars.BarCheckItem : End Class
    Public Class ToggleTableCellsOutsideBorderItem : Inherits DevExpress.XtraBars.BarCheckItem : End Class
    Public Class ToggleTableCellsRightBorderItem : Inherits DevExpress.XtraBars.BarCheckItem : End Class
    Public Class ToggleTableCellsTopBorderItem : Inherits DevExpress.XtraBars.BarCheckItem : End Class
    Public Class ToggleTableFixedColumnWidthItem : Inherits DevExpress.XtraBars.BarCheckItem : End Class
    Public Class ToggleTextCaseItem : Inherits DevExpress.XtraBars.BarCheckItem : End Class
    Public Class ToggleViewMergedDataItem : Inherits DevExpress.XtraBars.BarCheckItem : End Class
    Public Class UndoItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class UnprotectDocumentItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class UpdateTableOfContentsItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class UpdateTableOfFiguresItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class ZoomInItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class
    Public Class ZoomOutItem : Inherits DevExpress.XtraBars.BarButtonItem : End Class

    Public Class BarItemCollection
        Inherits List(Of DevExpress.XtraBars.BarItem)
        Friend Owner As RichEditBarController
        Public Overloads Sub Add(item As DevExpress.XtraBars.BarItem)
            MyBase.Add(item)
            ' Clicks are routed to the owning controller's Run, so an item reacts only if it was
            ' added through a controller's BarItems.
            AddHandler item.ItemClick, Sub(s, e) Owner.Run(item)
        End Sub
        Public Overloads Sub AddRange(items As IEnumerable(Of DevExpress.XtraBars.BarItem))
            For Each i In items : Add(i) : Next
        End Sub
    End Class

    ''' <summary>Joins the items to an editor and runs the plain editing commands.</summary>
    Public Class RichEditBarController
        Inherits Component
        Implements ISupportInitialize
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
        Public ReadOnly Property BarItems As New BarItemCollection With {.Owner = Me}
        Public Property Control As DevExpress.XtraRichEdit.RichEditControl
        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            container?.Add(Me)
        End Sub

        Private Sub Style(box As RichTextBox, st As FontStyle)
            Dim f = If(box.SelectionFont, box.Font)
            box.SelectionFont = New Font(f, f.Style Xor st)
        End Sub

        ''' <summary>
        ''' The dispatch is by the item's type name. Tables, comments, page setup, headers and
        ''' footers, spelling, printing, find and replace, hyperlinks and the other unlisted items
        ''' have no case here, so clicking them changes nothing.
        ''' </summary>
        Friend Sub Run(item As DevExpress.XtraBars.BarItem)
            Dim box = Control
            If box Is Nothing Then Return
            Select Case item.GetType.Name
                ' The check items' Checked state is never updated to match the selection after
                ' these toggles, unlike the DevExpress items, which follow the formatting at the
                ' caret.
                Case "ToggleFontBoldItem" : Style(box, FontStyle.Bold)
                Case "ToggleFontItalicItem" : Style(box, FontStyle.Italic)
                Case "ToggleFontUnderlineItem" : Style(box, FontStyle.Underline)
                Case "ToggleFontStrikeoutItem" : Style(box, FontStyle.Strikeout)
                Case "FontSizeIncreaseItem", "FontSizeDecreaseItem"
                    Dim f = If(box.SelectionFont, box.Font)
                    box.SelectionFont = New Font(f.FontFamily, Math.Max(1, f.Size + If(item.GetType.Name = "FontSizeIncreaseItem", 1, -1)), f.Style)
                Case "ToggleParagraphAlignmentLeftItem" : box.SelectionAlignment = HorizontalAlignment.Left
                Case "ToggleParagraphAlignmentCenterItem" : box.SelectionAlignment = HorizontalAlignment.Center
                Case "ToggleParagraphAlignmentRightItem" : box.SelectionAlignment = HorizontalAlignment.Right
                Case "ToggleBulletedListItem" : box.SelectionBullet = Not box.SelectionBullet
                Case "MakeTextUpperCaseItem" : box.SelectedText = box.SelectedText.ToUpper
                Case "MakeTextLowerCaseItem" : box.SelectedText = box.SelectedText.ToLower
                Case "UndoItem" : box.Undo()
                Case "RedoItem" : box.Redo()
                Case "CutItem" : box.Cut()
                Case "CopyItem" : box.Copy()
                ' PasteSpecialItem pastes directly, with no format choice, where DevExpress shows
                ' its Paste Special dialog.
                Case "PasteItem", "PasteSpecialItem" : box.Paste()
                Case "FileNewItem" : box.CreateNewDocument()
                Case "FileSaveItem" : box.SaveDocument()
                Case "FileOpenItem", "FileSaveAsItem"
                    Dim open = item.GetType.Name = "FileOpenItem"
                    Using dlg As FileDialog = If(open, CType(New OpenFileDialog, FileDialog), New SaveFileDialog)
                        ' The dialogs here offer only RTF and text files. The DevExpress file
                        ' commands also handle formats such as .docx, .doc and .html.
                        dlg.Filter = "Rich Text (*.rtf)|*.rtf|Text (*.txt)|*.txt"
                        If dlg.ShowDialog() = DialogResult.OK Then
                            If open Then
                                box.LoadDocument(dlg.FileName)
                            Else
                                ' Save As picks the format by extension: a ".txt" name is saved as
                                ' plain text and any other name as RTF. For example, "letter.docx"
                                ' would be written as RTF content under that name.
                                box.SaveDocument(dlg.FileName, If(dlg.FileName.EndsWith(".txt", StringComparison.OrdinalIgnoreCase), DocumentFormat.PlainText, DocumentFormat.Rtf))
                            End If
                        End If
                    End Using
                ' Zoom changes RichTextBox.ZoomFactor in steps of 0.1 within 0.2 to 5, and leaves
                ' ActiveView.ZoomFactor unchanged, while the DevExpress zoom commands change the
                ' active view's zoom.
                Case "ZoomInItem" : box.ZoomFactor = Math.Min(5, box.ZoomFactor + 0.1F)
                Case "ZoomOutItem" : box.ZoomFactor = Math.Max(0.2F, box.ZoomFactor - 0.1F)
                Case "InsertPictureItem"
                    Using dlg As New OpenFileDialog With {.Filter = "Images|*.png;*.jpg;*.jpeg;*.bmp;*.gif"}
                        ' The picture is only added to Document.Images at the caret position and
                        ' is not drawn in the editor. It appears only in GetHtmlText output,
                        ' whereas DevExpress inserts it inline in the document.
                        If dlg.ShowDialog() = DialogResult.OK Then box.Document.Images.Insert(box.Document.CaretPosition, Image.FromFile(dlg.FileName))
                    End Using
            End Select
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraRichEdit.Design
    Public Class RepositoryItemRichEditFontSizeEdit
        Inherits DevExpress.XtraEditors.Repository.RepositoryItemComboBox
        Public Property Control As DevExpress.XtraRichEdit.RichEditControl
    End Class
End Namespace

Namespace DevExpress.XtraRichEdit.Forms.Design
    Public Class RepositoryItemBorderLineStyle
        Inherits DevExpress.XtraEditors.Repository.RepositoryItemComboBox
        Public Property Control As DevExpress.XtraRichEdit.RichEditControl
    End Class
    Public Class RepositoryItemBorderLineWeight
        Inherits RepositoryItemBorderLineStyle
    End Class
    Public Class RepositoryItemFloatingObjectOutlineWeight
        Inherits RepositoryItemBorderLineStyle
    End Class
End Namespace
