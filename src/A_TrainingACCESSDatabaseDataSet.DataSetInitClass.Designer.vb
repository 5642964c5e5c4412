Partial Public Class A_TrainingACCESSDatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "A_TrainingACCESSDatabaseDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/A_TrainingACCESSDatabaseDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableQualType = New QualTypeDataTable()
        MyBase.Tables.Add(Me.tableQualType)
        Me.tableTrainingCertificateNumber_Cav = New TrainingCertificateNumber_CavDataTable()
        MyBase.Tables.Add(Me.tableTrainingCertificateNumber_Cav)
        Me.tableTrainingCertificateNumber_Com = New TrainingCertificateNumber_ComDataTable()
        MyBase.Tables.Add(Me.tableTrainingCertificateNumber_Com)
        Me.tableTrainingCertificateNumber_Pro = New TrainingCertificateNumber_ProDataTable()
        MyBase.Tables.Add(Me.tableTrainingCertificateNumber_Pro)
        Me.tableTrainingCertificateNumber_Rec = New TrainingCertificateNumber_RecDataTable()
        MyBase.Tables.Add(Me.tableTrainingCertificateNumber_Rec)
        Me.tableTrainingCertificateNumber_Spec = New TrainingCertificateNumber_SpecDataTable()
        MyBase.Tables.Add(Me.tableTrainingCertificateNumber_Spec)
        Me.tableTrainingCertificateNumber_Tec = New TrainingCertificateNumber_TecDataTable()
        MyBase.Tables.Add(Me.tableTrainingCertificateNumber_Tec)
        Me.tableTrainingCheckBox_Cav = New TrainingCheckBox_CavDataTable()
        MyBase.Tables.Add(Me.tableTrainingCheckBox_Cav)
        Me.tableTrainingCheckBox_Com = New TrainingCheckBox_ComDataTable()
        MyBase.Tables.Add(Me.tableTrainingCheckBox_Com)
        Me.tableTrainingCheckBox_Pro = New TrainingCheckBox_ProDataTable()
        MyBase.Tables.Add(Me.tableTrainingCheckBox_Pro)
        Me.tableTrainingCheckBox_Rec = New TrainingCheckBox_RecDataTable()
        MyBase.Tables.Add(Me.tableTrainingCheckBox_Rec)
        Me.tableTrainingCheckBox_Spec = New TrainingCheckBox_SpecDataTable()
        MyBase.Tables.Add(Me.tableTrainingCheckBox_Spec)
        Me.tableTrainingCheckBox_Tec = New TrainingCheckBox_TecDataTable()
        MyBase.Tables.Add(Me.tableTrainingCheckBox_Tec)
        Me.tableTrainingCheckBoxLabel_Cav = New TrainingCheckBoxLabel_CavDataTable()
        MyBase.Tables.Add(Me.tableTrainingCheckBoxLabel_Cav)
        Me.tableTrainingCheckBoxLabel_Com = New TrainingCheckBoxLabel_ComDataTable()
        MyBase.Tables.Add(Me.tableTrainingCheckBoxLabel_Com)
        Me.tableTrainingCheckBoxLabel_Pro = New TrainingCheckBoxLabel_ProDataTable()
        MyBase.Tables.Add(Me.tableTrainingCheckBoxLabel_Pro)
        Me.tableTrainingCheckBoxLabel_Rec = New TrainingCheckBoxLabel_RecDataTable()
        MyBase.Tables.Add(Me.tableTrainingCheckBoxLabel_Rec)
        Me.tableTrainingCheckBoxLabel_Spec = New TrainingCheckBoxLabel_SpecDataTable()
        MyBase.Tables.Add(Me.tableTrainingCheckBoxLabel_Spec)
        Me.tableTrainingCheckBoxLabel_Tec = New TrainingCheckBoxLabel_TecDataTable()
        MyBase.Tables.Add(Me.tableTrainingCheckBoxLabel_Tec)
        Me.tableTrainingDate_Cav = New TrainingDate_CavDataTable()
        MyBase.Tables.Add(Me.tableTrainingDate_Cav)
        Me.tableTrainingDate_Com = New TrainingDate_ComDataTable()
        MyBase.Tables.Add(Me.tableTrainingDate_Com)
        Me.tableTrainingDate_Pro = New TrainingDate_ProDataTable()
        MyBase.Tables.Add(Me.tableTrainingDate_Pro)
        Me.tableTrainingDate_Rec = New TrainingDate_RecDataTable()
        MyBase.Tables.Add(Me.tableTrainingDate_Rec)
        Me.tableTrainingDate_Spec = New TrainingDate_SpecDataTable()
        MyBase.Tables.Add(Me.tableTrainingDate_Spec)
        Me.tableTrainingDate_Tec = New TrainingDate_TecDataTable()
        MyBase.Tables.Add(Me.tableTrainingDate_Tec)
        Me.tableUserDetails = New UserDetailsDataTable()
        MyBase.Tables.Add(Me.tableUserDetails)
        Me.tableBuddyQual = New BuddyQualDataTable()
        MyBase.Tables.Add(Me.tableBuddyQual)
        Dim fkc As Global.System.Data.ForeignKeyConstraint
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_QualType_TrainingCertificateNumber_Cav", New Global.System.Data.DataColumn() {Me.tableQualType.OrganizationColumn}, New Global.System.Data.DataColumn() {Me.tableTrainingCertificateNumber_Cav.OrganizationColumn})
        Me.tableTrainingCertificateNumber_Cav.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_QualType_TrainingCertificateNumber_Com", New Global.System.Data.DataColumn() {Me.tableQualType.OrganizationColumn}, New Global.System.Data.DataColumn() {Me.tableTrainingCertificateNumber_Com.OrganizationColumn})
        Me.tableTrainingCertificateNumber_Com.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_QualType_TrainingCertificateNumber_Pro", New Global.System.Data.DataColumn() {Me.tableQualType.OrganizationColumn}, New Global.System.Data.DataColumn() {Me.tableTrainingCertificateNumber_Pro.OrganizationColumn})
        Me.tableTrainingCertificateNumber_Pro.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_QualType_TrainingCertificateNumber_Rec", New Global.System.Data.DataColumn() {Me.tableQualType.OrganizationColumn}, New Global.System.Data.DataColumn() {Me.tableTrainingCertificateNumber_Rec.OrganizationColumn})
        Me.tableTrainingCertificateNumber_Rec.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_QualType_TrainingCertificateNumber_Spec", New Global.System.Data.DataColumn() {Me.tableQualType.OrganizationColumn}, New Global.System.Data.DataColumn() {Me.tableTrainingCertificateNumber_Spec.OrganizationColumn})
        Me.tableTrainingCertificateNumber_Spec.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_QualType_TrainingCertificateNumber_Tec", New Global.System.Data.DataColumn() {Me.tableQualType.OrganizationColumn}, New Global.System.Data.DataColumn() {Me.tableTrainingCertificateNumber_Tec.OrganizationColumn})
        Me.tableTrainingCertificateNumber_Tec.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_QualType_TrainingCheckBox_Cav", New Global.System.Data.DataColumn() {Me.tableQualType.OrganizationColumn}, New Global.System.Data.DataColumn() {Me.tableTrainingCheckBox_Cav.OrganizationColumn})
        Me.tableTrainingCheckBox_Cav.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_QualType_TrainingCheckBox_Com", New Global.System.Data.DataColumn() {Me.tableQualType.OrganizationColumn}, New Global.System.Data.DataColumn() {Me.tableTrainingCheckBox_Com.OrganizationColumn})
        Me.tableTrainingCheckBox_Com.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_QualType_TrainingCheckBox_Pro", New Global.System.Data.DataColumn() {Me.tableQualType.OrganizationColumn}, New Global.System.Data.DataColumn() {Me.tableTrainingCheckBox_Pro.OrganizationColumn})
        Me.tableTrainingCheckBox_Pro.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_QualType_TrainingCheckBox_Rec", New Global.System.Data.DataColumn() {Me.tableQualType.OrganizationColumn}, New Global.System.Data.DataColumn() {Me.tableTrainingCheckBox_Rec.OrganizationColumn})
        Me.tableTrainingCheckBox_Rec.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_QualType_TrainingCheckBox_Spec", New Global.System.Data.DataColumn() {Me.tableQualType.OrganizationColumn}, New Global.System.Data.DataColumn() {Me.tableTrainingCheckBox_Spec.OrganizationColumn})
        Me.tableTrainingCheckBox_Spec.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_QualType_TrainingCheckBox_Tec", New Global.System.Data.DataColumn() {Me.tableQualType.OrganizationColumn}, New Global.System.Data.DataColumn() {Me.tableTrainingCheckBox_Tec.OrganizationColumn})
        Me.tableTrainingCheckBox_Tec.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_QualType_TrainingCheckBoxLabel_Cav", New Global.System.Data.DataColumn() {Me.tableQualType.OrganizationColumn}, New Global.System.Data.DataColumn() {Me.tableTrainingCheckBoxLabel_Cav.OrganizationColumn})
        Me.tableTrainingCheckBoxLabel_Cav.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_QualType_TrainingCheckBoxLabel_Com", New Global.System.Data.DataColumn() {Me.tableQualType.OrganizationColumn}, New Global.System.Data.DataColumn() {Me.tableTrainingCheckBoxLabel_Com.OrganizationColumn})
        Me.tableTrainingCheckBoxLabel_Com.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_QualType_TrainingCheckBoxLabel_Pro", New Global.System.Data.DataColumn() {Me.tableQualType.OrganizationColumn}, New Global.System.Data.DataColumn() {Me.tableTrainingCheckBoxLabel_Pro.OrganizationColumn})
        Me.tableTrainingCheckBoxLabel_Pro.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_QualType_TrainingCheckBoxLabel_Rec", New Global.System.Data.DataColumn() {Me.tableQualType.OrganizationColumn}, New Global.System.Data.DataColumn() {Me.tableTrainingCheckBoxLabel_Rec.OrganizationColumn})
        Me.tableTrainingCheckBoxLabel_Rec.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_QualType_TrainingCheckBoxLabel_Spec", New Global.System.Data.DataColumn() {Me.tableQualType.OrganizationColumn}, New Global.System.Data.DataColumn() {Me.tableTrainingCheckBoxLabel_Spec.OrganizationColumn})
        Me.tableTrainingCheckBoxLabel_Spec.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_QualType_TrainingCheckBoxLabel_Tec", New Global.System.Data.DataColumn() {Me.tableQualType.OrganizationColumn}, New Global.System.Data.DataColumn() {Me.tableTrainingCheckBoxLabel_Tec.OrganizationColumn})
        Me.tableTrainingCheckBoxLabel_Tec.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_QualType_TrainingDate_Cav", New Global.System.Data.DataColumn() {Me.tableQualType.OrganizationColumn}, New Global.System.Data.DataColumn() {Me.tableTrainingDate_Cav.OrganizationColumn})
        Me.tableTrainingDate_Cav.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_QualType_TrainingDate_Com", New Global.System.Data.DataColumn() {Me.tableQualType.OrganizationColumn}, New Global.System.Data.DataColumn() {Me.tableTrainingDate_Com.OrganizationColumn})
        Me.tableTrainingDate_Com.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_QualType_TrainingDate_Pro", New Global.System.Data.DataColumn() {Me.tableQualType.OrganizationColumn}, New Global.System.Data.DataColumn() {Me.tableTrainingDate_Pro.OrganizationColumn})
        Me.tableTrainingDate_Pro.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_QualType_TrainingDate_Rec", New Global.System.Data.DataColumn() {Me.tableQualType.OrganizationColumn}, New Global.System.Data.DataColumn() {Me.tableTrainingDate_Rec.OrganizationColumn})
        Me.tableTrainingDate_Rec.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_QualType_TrainingDate_Spec", New Global.System.Data.DataColumn() {Me.tableQualType.OrganizationColumn}, New Global.System.Data.DataColumn() {Me.tableTrainingDate_Spec.OrganizationColumn})
        Me.tableTrainingDate_Spec.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_QualType_TrainingDate_Tec", New Global.System.Data.DataColumn() {Me.tableQualType.OrganizationColumn}, New Global.System.Data.DataColumn() {Me.tableTrainingDate_Tec.OrganizationColumn})
        Me.tableTrainingDate_Tec.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationFK_QualType_TrainingCertificateNumber_Cav = New Global.System.Data.DataRelation("FK_QualType_TrainingCertificateNumber_Cav", New Global.System.Data.DataColumn() {Me.tableQualType.OrganizationColumn}, New Global.System.Data.DataColumn() {Me.tableTrainingCertificateNumber_Cav.OrganizationColumn}, False)
        Me.Relations.Add(Me.relationFK_QualType_TrainingCertificateNumber_Cav)
        Me.relationFK_QualType_TrainingCertificateNumber_Com = New Global.System.Data.DataRelation("FK_QualType_TrainingCertificateNumber_Com", New Global.System.Data.DataColumn() {Me.tableQualType.OrganizationColumn}, New Global.System.Data.DataColumn() {Me.tableTrainingCertificateNumber_Com.OrganizationColumn}, False)
        Me.Relations.Add(Me.relationFK_QualType_TrainingCertificateNumber_Com)
        Me.relationFK_QualType_TrainingCertificateNumber_Pro = New Global.System.Data.DataRelation("FK_QualType_TrainingCertificateNumber_Pro", New Global.System.Data.DataColumn() {Me.tableQualType.OrganizationColumn}, New Global.System.Data.DataColumn() {Me.tableTrainingCertificateNumber_Pro.OrganizationColumn}, False)
        Me.Relations.Add(Me.relationFK_QualType_TrainingCertificateNumber_Pro)
        Me.relationFK_QualType_TrainingCertificateNumber_Rec = New Global.System.Data.DataRelation("FK_QualType_TrainingCertificateNumber_Rec", New Global.System.Data.DataColumn() {Me.tableQualType.OrganizationColumn}, New Global.System.Data.DataColumn() {Me.tableTrainingCertificateNumber_Rec.OrganizationColumn}, False)
        Me.Relations.Add(Me.relationFK_QualType_TrainingCertificateNumber_Rec)
        Me.relationFK_QualType_TrainingCertificateNumber_Spec = New Global.System.Data.DataRelation("FK_QualType_TrainingCertificateNumber_Spec", New Global.System.Data.DataColumn() {Me.tableQualType.OrganizationColumn}, New Global.System.Data.DataColumn() {Me.tableTrainingCertificateNumber_Spec.OrganizationColumn}, False)
        Me.Relations.Add(Me.relationFK_QualType_TrainingCertificateNumber_Spec)
        Me.relationFK_QualType_TrainingCertificateNumber_Tec = New Global.System.Data.DataRelation("FK_QualType_TrainingCertificateNumber_Tec", New Global.System.Data.DataColumn() {Me.tableQualType.OrganizationColumn}, New Global.System.Data.DataColumn() {Me.tableTrainingCertificateNumber_Tec.OrganizationColumn}, False)
        Me.Relations.Add(Me.relationFK_QualType_TrainingCertificateNumber_Tec)
        Me.relationFK_QualType_TrainingCheckBox_Cav = New Global.System.Data.DataRelation("FK_QualType_TrainingCheckBox_Cav", New Global.System.Data.DataColumn() {Me.tableQualType.OrganizationColumn}, New Global.System.Data.DataColumn() {Me.tableTrainingCheckBox_Cav.OrganizationColumn}, False)
        Me.Relations.Add(Me.relationFK_QualType_TrainingCheckBox_Cav)
        Me.relationFK_QualType_TrainingCheckBox_Com = New Global.System.Data.DataRelation("FK_QualType_TrainingCheckBox_Com", New Global.System.Data.DataColumn() {Me.tableQualType.OrganizationColumn}, New Global.System.Data.DataColumn() {Me.tableTrainingCheckBox_Com.OrganizationColumn}, False)
        Me.Relations.Add(Me.relationFK_QualType_TrainingCheckBox_Com)
        Me.relationFK_QualType_TrainingCheckBox_Pro = New Global.System.Data.DataRelation("FK_QualType_TrainingCheckBox_Pro", New Global.System.Data.DataColumn() {Me.tableQualType.OrganizationColumn}, New Global.System.Data.DataColumn() {Me.tableTrainingCheckBox_Pro.OrganizationColumn}, False)
        Me.Relations.Add(Me.relationFK_QualType_TrainingCheckBox_Pro)
        Me.relationFK_QualType_TrainingCheckBox_Rec = New Global.System.Data.DataRelation("FK_QualType_TrainingCheckBox_Rec", New Global.System.Data.DataColumn() {Me.tableQualType.OrganizationColumn}, New Global.System.Data.DataColumn() {Me.tableTrainingCheckBox_Rec.OrganizationColumn}, False)
        Me.Relations.Add(Me.relationFK_QualType_TrainingCheckBox_Rec)
        Me.relationFK_QualType_TrainingCheckBox_Spec = New Global.System.Data.DataRelation("FK_QualType_TrainingCheckBox_Spec", New Global.System.Data.DataColumn() {Me.tableQualType.OrganizationColumn}, New Global.System.Data.DataColumn() {Me.tableTrainingCheckBox_Spec.OrganizationColumn}, False)
        Me.Relations.Add(Me.relationFK_QualType_TrainingCheckBox_Spec)
        Me.relationFK_QualType_TrainingCheckBox_Tec = New Global.System.Data.DataRelation("FK_QualType_TrainingCheckBox_Tec", New Global.System.Data.DataColumn() {Me.tableQualType.OrganizationColumn}, New Global.System.Data.DataColumn() {Me.tableTrainingCheckBox_Tec.OrganizationColumn}, False)
        Me.Relations.Add(Me.relationFK_QualType_TrainingCheckBox_Tec)
        Me.relationFK_QualType_TrainingCheckBoxLabel_Cav = New Global.System.Data.DataRelation("FK_QualType_TrainingCheckBoxLabel_Cav", New Global.System.Data.DataColumn() {Me.tableQualType.OrganizationColumn}, New Global.System.Data.DataColumn() {Me.tableTrainingCheckBoxLabel_Cav.OrganizationColumn}, False)
        Me.Relations.Add(Me.relationFK_QualType_TrainingCheckBoxLabel_Cav)
        Me.relationFK_QualType_TrainingCheckBoxLabel_Com = New Global.System.Data.DataRelation("FK_QualType_TrainingCheckBoxLabel_Com", New Global.System.Data.DataColumn() {Me.tableQualType.OrganizationColumn}, New Global.System.Data.DataColumn() {Me.tableTrainingCheckBoxLabel_Com.OrganizationColumn}, False)
        Me.Relations.Add(Me.relationFK_QualType_TrainingCheckBoxLabel_Com)
        Me.relationFK_QualType_TrainingCheckBoxLabel_Pro = New Global.System.Data.DataRelation("FK_QualType_TrainingCheckBoxLabel_Pro", New Global.System.Data.DataColumn() {Me.tableQualType.OrganizationColumn}, New Global.System.Data.DataColumn() {Me.tableTrainingCheckBoxLabel_Pro.OrganizationColumn}, False)
        Me.Relations.Add(Me.relationFK_QualType_TrainingCheckBoxLabel_Pro)
        Me.relationFK_QualType_TrainingCheckBoxLabel_Rec = New Global.System.Data.DataRelation("FK_QualType_TrainingCheckBoxLabel_Rec", New Global.System.Data.DataColumn() {Me.tableQualType.OrganizationColumn}, New Global.System.Data.DataColumn() {Me.tableTrainingCheckBoxLabel_Rec.OrganizationColumn}, False)
        Me.Relations.Add(Me.relationFK_QualType_TrainingCheckBoxLabel_Rec)
        Me.relationFK_QualType_TrainingCheckBoxLabel_Spec = New Global.System.Data.DataRelation("FK_QualType_TrainingCheckBoxLabel_Spec", New Global.System.Data.DataColumn() {Me.tableQualType.OrganizationColumn}, New Global.System.Data.DataColumn() {Me.tableTrainingCheckBoxLabel_Spec.OrganizationColumn}, False)
        Me.Relations.Add(Me.relationFK_QualType_TrainingCheckBoxLabel_Spec)
        Me.relationFK_QualType_TrainingCheckBoxLabel_Tec = New Global.System.Data.DataRelation("FK_QualType_TrainingCheckBoxLabel_Tec", New Global.System.Data.DataColumn() {Me.tableQualType.OrganizationColumn}, New Global.System.Data.DataColumn() {Me.tableTrainingCheckBoxLabel_Tec.OrganizationColumn}, False)
        Me.Relations.Add(Me.relationFK_QualType_TrainingCheckBoxLabel_Tec)
        Me.relationFK_QualType_TrainingDate_Cav = New Global.System.Data.DataRelation("FK_QualType_TrainingDate_Cav", New Global.System.Data.DataColumn() {Me.tableQualType.OrganizationColumn}, New Global.System.Data.DataColumn() {Me.tableTrainingDate_Cav.OrganizationColumn}, False)
        Me.Relations.Add(Me.relationFK_QualType_TrainingDate_Cav)
        Me.relationFK_QualType_TrainingDate_Com = New Global.System.Data.DataRelation("FK_QualType_TrainingDate_Com", New Global.System.Data.DataColumn() {Me.tableQualType.OrganizationColumn}, New Global.System.Data.DataColumn() {Me.tableTrainingDate_Com.OrganizationColumn}, False)
        Me.Relations.Add(Me.relationFK_QualType_TrainingDate_Com)
        Me.relationFK_QualType_TrainingDate_Pro = New Global.System.Data.DataRelation("FK_QualType_TrainingDate_Pro", New Global.System.Data.DataColumn() {Me.tableQualType.OrganizationColumn}, New Global.System.Data.DataColumn() {Me.tableTrainingDate_Pro.OrganizationColumn}, False)
        Me.Relations.Add(Me.relationFK_QualType_TrainingDate_Pro)
        Me.relationFK_QualType_TrainingDate_Rec = New Global.System.Data.DataRelation("FK_QualType_TrainingDate_Rec", New Global.System.Data.DataColumn() {Me.tableQualType.OrganizationColumn}, New Global.System.Data.DataColumn() {Me.tableTrainingDate_Rec.OrganizationColumn}, False)
        Me.Relations.Add(Me.relationFK_QualType_TrainingDate_Rec)
        Me.relationFK_QualType_TrainingDate_Spec = New Global.System.Data.DataRelation("FK_QualType_TrainingDate_Spec", New Global.System.Data.DataColumn() {Me.tableQualType.OrganizationColumn}, New Global.System.Data.DataColumn() {Me.tableTrainingDate_Spec.OrganizationColumn}, False)
        Me.Relations.Add(Me.relationFK_QualType_TrainingDate_Spec)
        Me.relationFK_QualType_TrainingDate_Tec = New Global.System.Data.DataRelation("FK_QualType_TrainingDate_Tec", New Global.System.Data.DataColumn() {Me.tableQualType.OrganizationColumn}, New Global.System.Data.DataColumn() {Me.tableTrainingDate_Tec.OrganizationColumn}, False)
        Me.Relations.Add(Me.relationFK_QualType_TrainingDate_Tec)
        Me.relationQualTypeBuddyQual = New Global.System.Data.DataRelation("QualTypeBuddyQual", New Global.System.Data.DataColumn() {Me.tableQualType.OrganizationColumn}, New Global.System.Data.DataColumn() {Me.tableBuddyQual.OrganizationColumn}, False)
        Me.Relations.Add(Me.relationQualTypeBuddyQual)
    End Sub
    
End Class
