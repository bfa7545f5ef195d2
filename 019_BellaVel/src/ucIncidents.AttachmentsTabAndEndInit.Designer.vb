Partial Class ucIncidents
    Inherits DevExpress.XtraEditors.XtraUserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentAttachmentsTabAndEndInit()
        '
        'dateInvestigated
        '
        Me.dateInvestigated.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dateInvestigated.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dateInvestigated.Size = New System.Drawing.Size(100, 20)
        Me.dateInvestigated.TabIndex = 3
        '
        'btnInvestigated
        '
        Me.btnInvestigated.Location = New System.Drawing.Point(372, 36)
        Me.btnInvestigated.Name = "btnInvestigated"
        Me.btnInvestigated.Size = New System.Drawing.Size(59, 23)
        Me.btnInvestigated.TabIndex = 2
        Me.btnInvestigated.Text = "Select"
        '
        'txtInvestigated
        '
        Me.txtInvestigated.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsIncidents, "InvestigateBy", True))
        Me.txtInvestigated.Location = New System.Drawing.Point(193, 36)
        Me.txtInvestigated.MenuManager = Me.RibbonControl1
        Me.txtInvestigated.Name = "txtInvestigated"
        Me.txtInvestigated.Size = New System.Drawing.Size(172, 20)
        Me.txtInvestigated.TabIndex = 1
        '
        'lblInvestgatedBy
        '
        Me.lblInvestgatedBy.Location = New System.Drawing.Point(48, 39)
        Me.lblInvestgatedBy.Name = "lblInvestgatedBy"
        Me.lblInvestgatedBy.Size = New System.Drawing.Size(80, 13)
        Me.lblInvestgatedBy.TabIndex = 0
        Me.lblInvestgatedBy.Text = "Investigated By:"
        '
        'tabAttachments
        '
        Me.tabAttachments.Controls.Add(Me.GroupControl1)
        Me.tabAttachments.Name = "tabAttachments"
        Me.tabAttachments.Size = New System.Drawing.Size(994, 463)
        Me.tabAttachments.Text = "Attachments"
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.dataAttachments)
        Me.GroupControl1.Controls.Add(Me.btnOpenLink)
        Me.GroupControl1.Controls.Add(Me.btnEditLink)
        Me.GroupControl1.Controls.Add(Me.gridAttachments)
        Me.GroupControl1.Location = New System.Drawing.Point(230, 73)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(533, 279)
        Me.GroupControl1.TabIndex = 0
        Me.GroupControl1.Text = "Incident Attachments"
        '
        'dataAttachments
        '
        Me.dataAttachments.DataSource = Me.bsAttachments
        Me.dataAttachments.Location = New System.Drawing.Point(32, 243)
        Me.dataAttachments.Name = "dataAttachments"
        Me.dataAttachments.Size = New System.Drawing.Size(192, 24)
        Me.dataAttachments.TabIndex = 4
        Me.dataAttachments.Text = "DataNavigator1"
        '
        'bsAttachments
        '
        Me.bsAttachments.DataMember = "Attachments"
        Me.bsAttachments.DataSource = Me.ObmeRelDataSet
        '
        'btnOpenLink
        '
        Me.btnOpenLink.Location = New System.Drawing.Point(417, 243)
        Me.btnOpenLink.Name = "btnOpenLink"
        Me.btnOpenLink.Size = New System.Drawing.Size(85, 23)
        Me.btnOpenLink.TabIndex = 3
        Me.btnOpenLink.Text = "Open Link"
        '
        'btnEditLink
        '
        Me.btnEditLink.Location = New System.Drawing.Point(316, 243)
        Me.btnEditLink.Name = "btnEditLink"
        Me.btnEditLink.Size = New System.Drawing.Size(85, 21)
        Me.btnEditLink.TabIndex = 2
        Me.btnEditLink.Text = "Edit Link"
        '
        'gridAttachments
        '
        Me.gridAttachments.DataSource = Me.bsAttachments
        Me.gridAttachments.Location = New System.Drawing.Point(32, 35)
        Me.gridAttachments.MainView = Me.GridView2
        Me.gridAttachments.MenuManager = Me.RibbonControl1
        Me.gridAttachments.Name = "gridAttachments"
        Me.gridAttachments.Size = New System.Drawing.Size(470, 200)
        Me.gridAttachments.TabIndex = 0
        Me.gridAttachments.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        '
        'GridView2
        '
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colAttachID, Me.colParentID, Me.colLink, Me.colModule, Me.colAttType, Me.colDescription1})
        Me.GridView2.GridControl = Me.gridAttachments
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsView.ShowGroupPanel = False
        '
        'colAttachID
        '
        Me.colAttachID.FieldName = "AttachID"
        Me.colAttachID.Name = "colAttachID"
        '
        'colParentID
        '
        Me.colParentID.FieldName = "ParentID"
        Me.colParentID.Name = "colParentID"
        '
        'colLink
        '
        Me.colLink.FieldName = "Link"
        Me.colLink.Name = "colLink"
        '
        'colModule
        '
        Me.colModule.FieldName = "Module"
        Me.colModule.Name = "colModule"
        '
        'colAttType
        '
        Me.colAttType.FieldName = "AttType"
        Me.colAttType.Name = "colAttType"
        '
        'colDescription1
        '
        Me.colDescription1.FieldName = "Description"
        Me.colDescription1.Name = "colDescription1"
        Me.colDescription1.Visible = True
        Me.colDescription1.VisibleIndex = 0
        '
        'taIncidents
        '
        Me.taIncidents.ClearBeforeFill = True
        '
        'taAttachments
        '
        Me.taAttachments.ClearBeforeFill = True
        '
        'GridPopupMenu
        '
        Me.GridPopupMenu.ItemLinks.Add(Me.rbGridPrint)
        Me.GridPopupMenu.ItemLinks.Add(Me.rbGridSave)
        Me.GridPopupMenu.ItemLinks.Add(Me.rbGridReset)
        Me.GridPopupMenu.Name = "GridPopupMenu"
        Me.GridPopupMenu.Ribbon = Me.RibbonControl1
        '
        'ucIncidents
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.TabControl)
        Me.Controls.Add(Me.RibbonStatusBar1)
        Me.Controls.Add(Me.RibbonControl1)
        Me.Name = "ucIncidents"
        Me.Size = New System.Drawing.Size(1000, 660)
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ApplicationMenu1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TabControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl.ResumeLayout(False)
        Me.tabLookup.ResumeLayout(False)
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl1.ResumeLayout(False)
        CType(Me.ckShowGrouping.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ckFilterRow.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsIncidents, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ObmeRelDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemImageComboBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabDetails.ResumeLayout(False)
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.txtIncTime.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDetails.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtWitness.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLocation.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CalcEstCosts.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNatureDamage.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEquipment.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtInjuries.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboWorkStatus.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboTreatment.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dateReported.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dateReported.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dateIncident.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dateIncident.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboIncidentType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAge.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPosition.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShift.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboSex.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtReference.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEmployeeName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.groupEmployee, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblEmployeeName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblReference, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSex, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblShift, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPosition, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblAge, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.groupIncidentDetails, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblIncidentType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblDateIncident, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblDateReported, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTreatment, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblWorkStatus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblInjuries, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblEquipment, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblNatureDamage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblEstCosts, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblLocation, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblWitness, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.groupDetails, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblIncidentDetails, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabGeneral.ResumeLayout(False)
        CType(Me.LayoutControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl2.ResumeLayout(False)
        CType(Me.cboRecurrance.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboLossProtential.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTreatment.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMadeAssignment.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboProcedures.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtWorkInstructions.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboRootCause.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.groupJobProcedures, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblJob, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.groupTreatment, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblMedical, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.groupRisk, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblLossProtential, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblRecurrance, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.groupRootCause, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblRootCause, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spaceRootCause, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabCauses.ResumeLayout(False)
        CType(Me.LayoutControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl3.ResumeLayout(False)
        CType(Me.txtBasicCauses.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtImmediateCause.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.groupImmediateCause, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblImmediateCause, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.groupBasicCauses, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblBCauses, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabAction.ResumeLayout(False)
        CType(Me.LayoutControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl4.ResumeLayout(False)
        CType(Me.txtHealthReview.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCorrective.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.groupCorrectiveAction, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.groupReview, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblHSReview, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabInvestigation.ResumeLayout(False)
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.dateManager.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dateManager.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtManager.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dateCoordinator.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dateCoordinator.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCoordinator.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateEdit3.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateEdit3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEmployee.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dateLeader.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dateLeader.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTeamLeader.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dateInvestigated.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dateInvestigated.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtInvestigated.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabAttachments.ResumeLayout(False)
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.bsAttachments, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gridAttachments, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridPopupMenu, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
