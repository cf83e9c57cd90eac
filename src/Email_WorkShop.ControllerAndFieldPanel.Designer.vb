Partial Class Email_WorkShop
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Me.RichEditBarController1.BarItems.Add(Me.CheckSpellingItem1)
        Me.RichEditBarController1.BarItems.Add(Me.ChangeLanguageItem1)
        Me.RichEditBarController1.BarItems.Add(Me.ProtectDocumentItem1)
        Me.RichEditBarController1.BarItems.Add(Me.UnprotectDocumentItem1)
        Me.RichEditBarController1.BarItems.Add(Me.NewCommentItem1)
        Me.RichEditBarController1.BarItems.Add(Me.DeleteCommentsItem1)
        Me.RichEditBarController1.BarItems.Add(Me.DeleteOneCommentItem1)
        Me.RichEditBarController1.BarItems.Add(Me.DeleteAllCommentsShownItem1)
        Me.RichEditBarController1.BarItems.Add(Me.DeleteAllCommentsItem1)
        Me.RichEditBarController1.BarItems.Add(Me.ChangeCommentItem1)
        Me.RichEditBarController1.BarItems.Add(Me.SwitchToSimpleViewItem1)
        Me.RichEditBarController1.BarItems.Add(Me.SwitchToDraftViewItem1)
        Me.RichEditBarController1.BarItems.Add(Me.SwitchToPrintLayoutViewItem1)
        Me.RichEditBarController1.BarItems.Add(Me.ToggleShowHorizontalRulerItem1)
        Me.RichEditBarController1.BarItems.Add(Me.ToggleShowVerticalRulerItem1)
        Me.RichEditBarController1.BarItems.Add(Me.ZoomOutItem1)
        Me.RichEditBarController1.BarItems.Add(Me.ZoomInItem1)
        Me.RichEditBarController1.BarItems.Add(Me.GoToPageHeaderItem1)
        Me.RichEditBarController1.BarItems.Add(Me.GoToPageFooterItem1)
        Me.RichEditBarController1.BarItems.Add(Me.GoToNextHeaderFooterItem1)
        Me.RichEditBarController1.BarItems.Add(Me.GoToPreviousHeaderFooterItem1)
        Me.RichEditBarController1.BarItems.Add(Me.ToggleLinkToPreviousItem1)
        Me.RichEditBarController1.BarItems.Add(Me.ToggleDifferentFirstPageItem1)
        Me.RichEditBarController1.BarItems.Add(Me.ToggleDifferentOddAndEvenPagesItem1)
        Me.RichEditBarController1.BarItems.Add(Me.ClosePageHeaderFooterItem1)
        Me.RichEditBarController1.BarItems.Add(Me.ToggleFirstRowItem1)
        Me.RichEditBarController1.BarItems.Add(Me.ToggleLastRowItem1)
        Me.RichEditBarController1.BarItems.Add(Me.ToggleBandedRowsItem1)
        Me.RichEditBarController1.BarItems.Add(Me.ToggleFirstColumnItem1)
        Me.RichEditBarController1.BarItems.Add(Me.ToggleLastColumnItem1)
        Me.RichEditBarController1.BarItems.Add(Me.ToggleBandedColumnsItem1)
        Me.RichEditBarController1.BarItems.Add(Me.GalleryChangeTableStyleItem1)
        Me.RichEditBarController1.BarItems.Add(Me.ChangeTableBorderLineStyleItem1)
        Me.RichEditBarController1.BarItems.Add(Me.ChangeTableBorderLineWeightItem1)
        Me.RichEditBarController1.BarItems.Add(Me.ChangeTableBorderColorItem1)
        Me.RichEditBarController1.BarItems.Add(Me.ChangeTableBordersItem1)
        Me.RichEditBarController1.BarItems.Add(Me.ToggleTableCellsBottomBorderItem1)
        Me.RichEditBarController1.BarItems.Add(Me.ToggleTableCellsTopBorderItem1)
        Me.RichEditBarController1.BarItems.Add(Me.ToggleTableCellsLeftBorderItem1)
        Me.RichEditBarController1.BarItems.Add(Me.ToggleTableCellsRightBorderItem1)
        Me.RichEditBarController1.BarItems.Add(Me.ResetTableCellsAllBordersItem1)
        Me.RichEditBarController1.BarItems.Add(Me.ToggleTableCellsAllBordersItem1)
        Me.RichEditBarController1.BarItems.Add(Me.ToggleTableCellsOutsideBorderItem1)
        Me.RichEditBarController1.BarItems.Add(Me.ToggleTableCellsInsideBorderItem1)
        Me.RichEditBarController1.BarItems.Add(Me.ToggleTableCellsInsideHorizontalBorderItem1)
        Me.RichEditBarController1.BarItems.Add(Me.ToggleTableCellsInsideVerticalBorderItem1)
        Me.RichEditBarController1.BarItems.Add(Me.SelectTableElementsItem1)
        Me.RichEditBarController1.BarItems.Add(Me.SelectTableCellItem1)
        Me.RichEditBarController1.BarItems.Add(Me.SelectTableColumnItem1)
        Me.RichEditBarController1.BarItems.Add(Me.SelectTableRowItem1)
        Me.RichEditBarController1.BarItems.Add(Me.SelectTableItem1)
        Me.RichEditBarController1.BarItems.Add(Me.ShowTablePropertiesFormItem1)
        Me.RichEditBarController1.BarItems.Add(Me.DeleteTableElementsItem1)
        Me.RichEditBarController1.BarItems.Add(Me.ShowDeleteTableCellsFormItem1)
        Me.RichEditBarController1.BarItems.Add(Me.DeleteTableColumnsItem1)
        Me.RichEditBarController1.BarItems.Add(Me.DeleteTableRowsItem1)
        Me.RichEditBarController1.BarItems.Add(Me.DeleteTableItem1)
        Me.RichEditBarController1.BarItems.Add(Me.InsertTableRowAboveItem1)
        Me.RichEditBarController1.BarItems.Add(Me.InsertTableRowBelowItem1)
        Me.RichEditBarController1.BarItems.Add(Me.InsertTableColumnToLeftItem1)
        Me.RichEditBarController1.BarItems.Add(Me.InsertTableColumnToRightItem1)
        Me.RichEditBarController1.BarItems.Add(Me.MergeTableCellsItem1)
        Me.RichEditBarController1.BarItems.Add(Me.ShowSplitTableCellsForm1)
        Me.RichEditBarController1.BarItems.Add(Me.ToggleTableAutoFitItem1)
        Me.RichEditBarController1.BarItems.Add(Me.ToggleTableAutoFitContentsItem1)
        Me.RichEditBarController1.BarItems.Add(Me.ToggleTableAutoFitWindowItem1)
        Me.RichEditBarController1.BarItems.Add(Me.ToggleTableFixedColumnWidthItem1)
        Me.RichEditBarController1.BarItems.Add(Me.ToggleTableCellsMiddleLeftAlignmentItem1)
        Me.RichEditBarController1.BarItems.Add(Me.ToggleTableCellsMiddleCenterAlignmentItem1)
        Me.RichEditBarController1.BarItems.Add(Me.ToggleTableCellsMiddleRightAlignmentItem1)
        Me.RichEditBarController1.BarItems.Add(Me.ShowTableOptionsFormItem1)
        Me.RichEditBarController1.BarItems.Add(Me.ChangeFloatingObjectFillColorItem1)
        Me.RichEditBarController1.BarItems.Add(Me.ChangeFloatingObjectOutlineColorItem1)
        Me.RichEditBarController1.BarItems.Add(Me.ChangeFloatingObjectOutlineWeightItem1)
        Me.RichEditBarController1.BarItems.Add(Me.ChangeFloatingObjectTextWrapTypeItem1)
        Me.RichEditBarController1.BarItems.Add(Me.SetFloatingObjectSquareTextWrapTypeItem1)
        Me.RichEditBarController1.BarItems.Add(Me.SetFloatingObjectTightTextWrapTypeItem1)
        Me.RichEditBarController1.BarItems.Add(Me.SetFloatingObjectThroughTextWrapTypeItem1)
        Me.RichEditBarController1.BarItems.Add(Me.SetFloatingObjectTopAndBottomTextWrapTypeItem1)
        Me.RichEditBarController1.BarItems.Add(Me.SetFloatingObjectBehindTextWrapTypeItem1)
        Me.RichEditBarController1.BarItems.Add(Me.SetFloatingObjectInFrontOfTextWrapTypeItem1)
        Me.RichEditBarController1.BarItems.Add(Me.ChangeFloatingObjectAlignmentItem1)
        Me.RichEditBarController1.BarItems.Add(Me.SetFloatingObjectTopLeftAlignmentItem1)
        Me.RichEditBarController1.BarItems.Add(Me.SetFloatingObjectTopCenterAlignmentItem1)
        Me.RichEditBarController1.BarItems.Add(Me.SetFloatingObjectTopRightAlignmentItem1)
        Me.RichEditBarController1.BarItems.Add(Me.SetFloatingObjectMiddleLeftAlignmentItem1)
        Me.RichEditBarController1.BarItems.Add(Me.SetFloatingObjectMiddleCenterAlignmentItem1)
        Me.RichEditBarController1.BarItems.Add(Me.SetFloatingObjectMiddleRightAlignmentItem1)
        Me.RichEditBarController1.BarItems.Add(Me.SetFloatingObjectBottomLeftAlignmentItem1)
        Me.RichEditBarController1.BarItems.Add(Me.SetFloatingObjectBottomCenterAlignmentItem1)
        Me.RichEditBarController1.BarItems.Add(Me.SetFloatingObjectBottomRightAlignmentItem1)
        Me.RichEditBarController1.BarItems.Add(Me.FloatingObjectBringForwardSubItem1)
        Me.RichEditBarController1.BarItems.Add(Me.FloatingObjectBringForwardItem1)
        Me.RichEditBarController1.BarItems.Add(Me.FloatingObjectBringToFrontItem1)
        Me.RichEditBarController1.BarItems.Add(Me.FloatingObjectBringInFrontOfTextItem1)
        Me.RichEditBarController1.BarItems.Add(Me.FloatingObjectSendBackwardSubItem1)
        Me.RichEditBarController1.BarItems.Add(Me.FloatingObjectSendBackwardItem1)
        Me.RichEditBarController1.BarItems.Add(Me.FloatingObjectSendToBackItem1)
        Me.RichEditBarController1.BarItems.Add(Me.FloatingObjectSendBehindTextItem1)
        Me.RichEditBarController1.Control = Me.RichEditControl1
        Me.DockManager1.AutoHideContainers.AddRange(New DevExpress.XtraBars.Docking.AutoHideContainer() {Me.hideContainerLeft})
        Me.DockManager1.Form = Me
        Me.DockManager1.TopZIndexControls.AddRange(New String() {"DevExpress.XtraBars.BarDockControl", "DevExpress.XtraBars.StandaloneBarDockControl", "System.Windows.Forms.StatusBar", "System.Windows.Forms.MenuStrip", "System.Windows.Forms.StatusStrip", "DevExpress.XtraBars.Ribbon.RibbonStatusBar", "DevExpress.XtraBars.Ribbon.RibbonControl", "DevExpress.XtraBars.Navigation.OfficeNavigationBar", "DevExpress.XtraBars.Navigation.TileNavPane", "DevExpress.XtraBars.TabFormControl"})
        '
        'hideContainerLeft
        '
        Me.hideContainerLeft.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.hideContainerLeft.Controls.Add(Me.DockPanel1)
        Me.hideContainerLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.hideContainerLeft.Location = New System.Drawing.Point(0, 146)
        Me.hideContainerLeft.Name = "hideContainerLeft"
        Me.hideContainerLeft.Size = New System.Drawing.Size(19, 405)
        '
        'DockPanel1
        '
        Me.DockPanel1.Controls.Add(Me.DockPanel1_Container)
        Me.DockPanel1.Dock = DevExpress.XtraBars.Docking.DockingStyle.Left
        Me.DockPanel1.ID = New System.Guid("32bfc8d2-adc5-4ed5-9089-13b48ab0a5b0")
        Me.DockPanel1.Location = New System.Drawing.Point(35, 147)
        Me.DockPanel1.Name = "DockPanel1"
        Me.DockPanel1.OriginalSize = New System.Drawing.Size(200, 200)
        Me.DockPanel1.SavedDock = DevExpress.XtraBars.Docking.DockingStyle.Left
        Me.DockPanel1.SavedIndex = 0
        Me.DockPanel1.Size = New System.Drawing.Size(200, 412)
        Me.DockPanel1.Text = "Informations"
        Me.DockPanel1.Visibility = DevExpress.XtraBars.Docking.DockVisibility.AutoHide
        '
        'DockPanel1_Container
        '
        Me.DockPanel1_Container.Controls.Add(Me.ListBoxControl1)
        Me.DockPanel1_Container.Location = New System.Drawing.Point(4, 38)
        Me.DockPanel1_Container.Name = "DockPanel1_Container"
        Me.DockPanel1_Container.Size = New System.Drawing.Size(191, 370)
        Me.DockPanel1_Container.TabIndex = 0
        '
        'ListBoxControl1
        '
        Me.ListBoxControl1.AllowDrop = True
        Me.ListBoxControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ListBoxControl1.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ListBoxControl1.Appearance.Options.UseBackColor = True
        Me.ListBoxControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Default
        Me.ListBoxControl1.Cursor = System.Windows.Forms.Cursors.Default
        Me.ListBoxControl1.HotTrackItems = True
        Me.ListBoxControl1.ItemHeight = 20
        Me.ListBoxControl1.Location = New System.Drawing.Point(8, 0)
        Me.ListBoxControl1.Name = "ListBoxControl1"
        Me.ListBoxControl1.Size = New System.Drawing.Size(180, 365)
        Me.ListBoxControl1.TabIndex = 0
        '
        'Email_WorkShop
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(982, 582)
        Me.Controls.Add(Me.RichEditControl1)
        Me.Controls.Add(Me.hideContainerLeft)
        Me.Controls.Add(Me.RibbonStatusBar1)
        Me.Controls.Add(Me.RibbonControl1)
        Me.Name = "Email_WorkShop"
        Me.Ribbon = Me.RibbonControl1
        Me.StatusBar = Me.RibbonStatusBar1
        Me.Text = "Email WorkShop"
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemFontEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemRichEditFontSizeEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemBorderLineStyle1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemBorderLineWeight1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemFloatingObjectOutlineWeight1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemZoomTrackBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RichEditBarController1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DockManager1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.hideContainerLeft.ResumeLayout(False)
        Me.DockPanel1.ResumeLayout(False)
        Me.DockPanel1_Container.ResumeLayout(False)
        CType(Me.ListBoxControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
