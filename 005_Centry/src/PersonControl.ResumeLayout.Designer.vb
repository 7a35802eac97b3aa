Imports DevExpress.XtraBars

Partial Class PersonControl
    Inherits DevExpress.XtraEditors.XtraUserControl

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()
        Me.TM.SettmColumnName(Me.pb_info_data_add, "")
        Me.TM.SettmDataFormatString(Me.pb_info_data_add, "")
        Me.TM.SettmDefaultValue(Me.pb_info_data_add, "")
        Me.TM.SettmGroupBy(Me.pb_info_data_add, "")
        Me.TM.SettmHaving(Me.pb_info_data_add, "")
        Me.TM.SettmNullValue(Me.pb_info_data_add, "")
        Me.TM.SettmSelectExpression(Me.pb_info_data_add, "")
        '
        'PersonType
        '
        PersonType.CentryAddNewAllowed = False
        PersonType.CentryAutoFetchDataOnPopup = True
        PersonType.CentryDataObjectType = mdlEnumerators.DataObjectType.PersonType
        PersonType.CentryEnabledEntry = False
        PersonType.CentryEnabledFinder = True
        PersonType.CentryReadOnly = True
        PersonType.CentryReadOnlyShowLabel = True
        PersonType.CentryRemoveAllowed = False
        PersonType.CentryShowOnlyButton = False
        PersonType.CentryWhere = ""
        PersonType.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        PersonType.ID = CType(Nothing, Long?)
        PersonType.Location = New System.Drawing.Point(133, 7)
        PersonType.Name = "PersonType"
        PersonType.Size = New System.Drawing.Size(301, 20)
        PersonType.TabIndex = 1
        Me.TM.SettmBindableProperty(Me.PersonType, "ID")
        Me.TM.SettmColumnName(Me.PersonType, "person_type_id")
        Me.TM.SettmDataFormatString(Me.PersonType, "")
        Me.TM.SettmDataFormatting(Me.PersonType, CType(2, ObdaBex.Database.TransactionManager.DataFormatting))
        Me.TM.SettmDefaultValue(Me.PersonType, "")
        Me.TM.SettmGroupBy(Me.PersonType, "")
        Me.TM.SettmHaving(Me.PersonType, "")
        Me.TM.SettmNullValue(Me.PersonType, "")
        Me.TM.SettmSelectExpression(Me.PersonType, "")
        Me.TM.SettmUseInInsert(Me.PersonType, True)
        Me.TM.SettmUseInSelect(Me.PersonType, True)
        Me.TM.SettmUseInUpdate(Me.PersonType, True)
        '
        'ElreVexSpaceLabel21
        '
        ElreVexSpaceLabel21.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        ElreVexSpaceLabel21.FillEmptySpace = True
        ElreVexSpaceLabel21.Location = New System.Drawing.Point(5, 10)
        ElreVexSpaceLabel21.Name = "ElreVexSpaceLabel21"
        ElreVexSpaceLabel21.Size = New System.Drawing.Size(122, 13)
        ElreVexSpaceLabel21.TabIndex = 0
        ElreVexSpaceLabel21.Text = "Vrsta osobe"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel21, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel21, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel21, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel21, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel21, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel21, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel21, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel21, "")
        '
        'TM
        '
        TM.Common = Nothing
        TM.DefaultValues = Nothing
        TM.PrimaryKey = "id"
        TM.PrimaryKeyFunction = Nothing
        TM.PrimaryKeyType = CType(3, ObdaBex.Database.Types.DatabaseLayerDBType)
        TM.PrimaryKeyValue = Nothing
        TM.Query = Nothing
        TM.TableViewName = "person"
        '
        'PersonControl
        '
        Me.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.Appearance.Options.UseBackColor = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.PanelMain)
        Me.Controls.Add(Me.TC)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Name = "PersonControl"
        Me.Size = New System.Drawing.Size(1305, 740)
        Me.TM.SettmBindableProperty(Me, "")
        Me.TM.SettmColumnName(Me, "")
        Me.TM.SettmDataFormatString(Me, "")
        Me.TM.SettmDefaultValue(Me, "")
        Me.TM.SettmGroupBy(Me, "")
        Me.TM.SettmHaving(Me, "")
        Me.TM.SettmNullValue(Me, "")
        Me.TM.SettmSelectExpression(Me, "")
        CType(Me.TC, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TC.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        CType(Me.ElreVexXtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ElreVexXtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage4.ResumeLayout(False)
        CType(Me.PopUpEmployer, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PopUpEmployer.ResumeLayout(False)
        CType(Me.ElreVexGroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ElreVexGroupControl1.ResumeLayout(False)
        CType(Me.EmployerGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmployerView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage7.ResumeLayout(False)
        CType(Me.PopUpAdEarnings, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PopUpAdEarnings.ResumeLayout(False)
        CType(Me.ElreVexGroupControl8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ElreVexGroupControl8.ResumeLayout(False)
        Me.ElreVexGroupControl8.PerformLayout()
        CType(Me.AdEarningsGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AdEarningsView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage8.ResumeLayout(False)
        CType(Me.PopUpRealEstate, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PopUpRealEstate.ResumeLayout(False)
        CType(Me.ElreVexGroupControl9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ElreVexGroupControl9.ResumeLayout(False)
        Me.ElreVexGroupControl9.PerformLayout()
        CType(Me.RealEstateGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RealEstateView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage9.ResumeLayout(False)
        CType(Me.PopUpMovableProperty, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PopUpMovableProperty.ResumeLayout(False)
        CType(Me.ElreVexGroupControl10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ElreVexGroupControl10.ResumeLayout(False)
        Me.ElreVexGroupControl10.PerformLayout()
        CType(Me.MovablePropertyGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MovablePropertyView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage10.ResumeLayout(False)
        CType(Me.PopUpLeadership, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PopUpLeadership.ResumeLayout(False)
        Me.PopUpLeadership.PerformLayout()
        CType(Me.ElreVexGroupControl11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ElreVexGroupControl11.ResumeLayout(False)
        CType(Me.LeadershipGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LeadershipView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LeadershipPersonTypeEdit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView14, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage11.ResumeLayout(False)
        CType(Me.PopUpAssets, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PopUpAssets.ResumeLayout(False)
        CType(Me.ElreVexGroupControl12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ElreVexGroupControl12.ResumeLayout(False)
        Me.ElreVexGroupControl12.PerformLayout()
        CType(Me.AssetsGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AssetsView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView15, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage12.ResumeLayout(False)
        CType(Me.PopUpAccount, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PopUpAccount.ResumeLayout(False)
        CType(Me.ElreVexGroupControl13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ElreVexGroupControl13.ResumeLayout(False)
        Me.ElreVexGroupControl13.PerformLayout()
        CType(Me.AccountGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AccountView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView17, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage13.ResumeLayout(False)
        CType(Me.PopUpData, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PopUpData.ResumeLayout(False)
        Me.PopUpData.PerformLayout()
        CType(Me.ElreVexGroupControl14, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ElreVexGroupControl14.ResumeLayout(False)
        Me.ElreVexGroupControl14.PerformLayout()
        CType(Me.DataGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataDataTypeEdit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView16, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PagePersonOther.ResumeLayout(False)
        CType(Me.PanelAdditionalDataPerson, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelAdditionalDataPerson.ResumeLayout(False)
        CType(Me.ElreVexCalcEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ElreVexDateEdit1.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ElreVexDateEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelAdditionalDataCompany, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelAdditionalDataCompany.ResumeLayout(False)
        CType(Me.InfoLeadership.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PagePersonAsset.ResumeLayout(False)
        CType(Me.PanelAssetPerson, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelAssetPerson.ResumeLayout(False)
        CType(Me.InfoEmployer.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InfoMovableProperty.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InfoAdEarnings.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InfoRealEstate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelAssetCompany, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelAssetCompany.ResumeLayout(False)
        CType(Me.InfoAccount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InfoAssets.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PageOstalo.ResumeLayout(False)
        CType(Me.popupContainerRecordHistory, System.ComponentModel.ISupportInitialize).EndInit()
        Me.popupContainerRecordHistory.ResumeLayout(False)
        Me.PanelMain.ResumeLayout(False)
        CType(Me.PanelAsset, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelAdditionalData, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelName, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelName.ResumeLayout(False)
        CType(Me.InfoCellPhone.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InfoEmail.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InfoPhone.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
