Namespace gp.gpDataSet1TableAdapters
    
    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component
        
        Private _backupdbinfoTableAdapter As backupdbinfoTableAdapter
        
        Private _certificateTableAdapter As certificateTableAdapter
        
        Private _chargesMastTableAdapter As ChargesMastTableAdapter
        
        Private _complaintsTableAdapter As complaintsTableAdapter
        
        Private _compMastTableAdapter As CompMastTableAdapter
        
        Private _doctMastTableAdapter As DoctMastTableAdapter
        
        Private _dosageMastTableAdapter As DosageMastTableAdapter
        
        Private _dosageremarkTableAdapter As dosageremarkTableAdapter
        
        Private _drugMastTableAdapter As DrugMastTableAdapter
        
        Private _familyMastTableAdapter As FamilyMastTableAdapter
        
        Private _finaldiagnosisTableAdapter As finaldiagnosisTableAdapter
        
        Private _findingsTableAdapter As findingsTableAdapter
        
        Private _historyTableAdapter As historyTableAdapter
        
        Private _investigationTableAdapter As investigationTableAdapter
        
        Private _medicineMastTableAdapter As MedicineMastTableAdapter
        
        Private _medicineQtyMastTableAdapter As MedicineQtyMastTableAdapter
        
        Private _patientDetailsTableAdapter As PatientDetailsTableAdapter
        
        Private _patientMastTableAdapter As PatientMastTableAdapter
        
        Private _prescriptionDetailsTableAdapter As PrescriptionDetailsTableAdapter
        
        Private _prescriptionTemplatesTableAdapter As PrescriptionTemplatesTableAdapter
        
        Private _receiptDetailsTableAdapter As ReceiptDetailsTableAdapter
        
        Private _refMastTableAdapter As RefMastTableAdapter
        
        Private _remarksTableAdapter As remarksTableAdapter
        
        Private _settingTableAdapter As settingTableAdapter
        
        Private _specialnotesTableAdapter As specialnotesTableAdapter
        
        Private _userMastTableAdapter As UserMastTableAdapter
        
        Private _vaccineDetailsTableAdapter As VaccineDetailsTableAdapter
        
        Private _vaccineMastTableAdapter As VaccineMastTableAdapter
        
        Private _visitDetailsTableAdapter As VisitDetailsTableAdapter
        
        Private _visitTemplatesTableAdapter As VisitTemplatesTableAdapter
        
        Private _tempmedicationTableAdapter As tempmedicationTableAdapter
        
        Private _tempspTableAdapter As tempspTableAdapter
        
        Private _reportheaderTableAdapter As reportheaderTableAdapter
        
        Private _tempdateTableAdapter As tempdateTableAdapter
        
        Private _paidunpaidTableAdapter As paidunpaidTableAdapter
        
        Private _temppaidunpaidTableAdapter As temppaidunpaidTableAdapter
        
        Private _customcertiTableAdapter As customcertiTableAdapter
        
        Private _finaldiagTableAdapter As finaldiagTableAdapter
        
        Private _habit4_graphTableAdapter As habit4_graphTableAdapter
        
        Private _followprintTableAdapter As followprintTableAdapter
        
        Private _appointmentprintTableAdapter As appointmentprintTableAdapter
        
        Private _tempstickerTableAdapter As tempstickerTableAdapter
        
        Private _deathcertificateTableAdapter As deathcertificateTableAdapter
        
        Private _certificate2TableAdapter As certificate2TableAdapter
        
        Private _tempreceiptTableAdapter As tempreceiptTableAdapter
        
        Private _investigationdataTableAdapter As investigationdataTableAdapter
        
        Private _multistickerTableAdapter As multistickerTableAdapter
        
        Private _inpatientTableAdapter As inpatientTableAdapter
        
        Private _headerimgTableAdapter As headerimgTableAdapter
        
        Private _footerTableAdapter As footerTableAdapter
        
        Private _dischargemedicationTableAdapter As dischargemedicationTableAdapter
        
        Private _currencyTableAdapter As currencyTableAdapter
        
        Private _backupDataSetBeforeUpdate As Boolean
        
        Private _connection As Global.System.Data.IDbConnection
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor,"& _ 
            " Microsoft.VSDesigner, Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7"& _ 
            "f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property headerimgTableAdapter() As headerimgTableAdapter
            Get
                Return Me._headerimgTableAdapter
            End Get
            Set
                Me._headerimgTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor,"& _ 
            " Microsoft.VSDesigner, Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7"& _ 
            "f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property footerTableAdapter() As footerTableAdapter
            Get
                Return Me._footerTableAdapter
            End Get
            Set
                Me._footerTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor,"& _ 
            " Microsoft.VSDesigner, Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7"& _ 
            "f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property dischargemedicationTableAdapter() As dischargemedicationTableAdapter
            Get
                Return Me._dischargemedicationTableAdapter
            End Get
            Set
                Me._dischargemedicationTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor,"& _ 
            " Microsoft.VSDesigner, Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7"& _ 
            "f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property currencyTableAdapter() As currencyTableAdapter
            Get
                Return Me._currencyTableAdapter
            End Get
            Set
                Me._currencyTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BackupDataSetBeforeUpdate() As Boolean
            Get
                Return Me._backupDataSetBeforeUpdate
            End Get
            Set
                Me._backupDataSetBeforeUpdate = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public Property Connection() As Global.System.Data.IDbConnection
            Get
                If (Not (Me._connection) Is Nothing) Then
                    Return Me._connection
                End If
                If ((Not (Me._backupdbinfoTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._backupdbinfoTableAdapter.Connection) Is Nothing)) Then
                    Return Me._backupdbinfoTableAdapter.Connection
                End If
                If ((Not (Me._certificateTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._certificateTableAdapter.Connection) Is Nothing)) Then
                    Return Me._certificateTableAdapter.Connection
                End If
                If ((Not (Me._chargesMastTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._chargesMastTableAdapter.Connection) Is Nothing)) Then
                    Return Me._chargesMastTableAdapter.Connection
                End If
                If ((Not (Me._complaintsTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._complaintsTableAdapter.Connection) Is Nothing)) Then
                    Return Me._complaintsTableAdapter.Connection
                End If
                If ((Not (Me._compMastTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._compMastTableAdapter.Connection) Is Nothing)) Then
                    Return Me._compMastTableAdapter.Connection
                End If
                If ((Not (Me._doctMastTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._doctMastTableAdapter.Connection) Is Nothing)) Then
                    Return Me._doctMastTableAdapter.Connection
                End If
                If ((Not (Me._dosageMastTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._dosageMastTableAdapter.Connection) Is Nothing)) Then
                    Return Me._dosageMastTableAdapter.Connection
                End If
                If ((Not (Me._dosageremarkTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._dosageremarkTableAdapter.Connection) Is Nothing)) Then
                    Return Me._dosageremarkTableAdapter.Connection
                End If
                If ((Not (Me._drugMastTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._drugMastTableAdapter.Connection) Is Nothing)) Then
                    Return Me._drugMastTableAdapter.Connection
                End If
                If ((Not (Me._familyMastTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._familyMastTableAdapter.Connection) Is Nothing)) Then
                    Return Me._familyMastTableAdapter.Connection
                End If
                If ((Not (Me._finaldiagnosisTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._finaldiagnosisTableAdapter.Connection) Is Nothing)) Then
                    Return Me._finaldiagnosisTableAdapter.Connection
                End If
                If ((Not (Me._findingsTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._findingsTableAdapter.Connection) Is Nothing)) Then
                    Return Me._findingsTableAdapter.Connection
                End If
                If ((Not (Me._historyTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._historyTableAdapter.Connection) Is Nothing)) Then
                    Return Me._historyTableAdapter.Connection
                End If
                If ((Not (Me._investigationTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._investigationTableAdapter.Connection) Is Nothing)) Then
                    Return Me._investigationTableAdapter.Connection
                End If
                If ((Not (Me._medicineMastTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._medicineMastTableAdapter.Connection) Is Nothing)) Then
                    Return Me._medicineMastTableAdapter.Connection
                End If
                If ((Not (Me._medicineQtyMastTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._medicineQtyMastTableAdapter.Connection) Is Nothing)) Then
                    Return Me._medicineQtyMastTableAdapter.Connection
                End If
                If ((Not (Me._patientDetailsTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._patientDetailsTableAdapter.Connection) Is Nothing)) Then
                    Return Me._patientDetailsTableAdapter.Connection
                End If
                If ((Not (Me._patientMastTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._patientMastTableAdapter.Connection) Is Nothing)) Then
                    Return Me._patientMastTableAdapter.Connection
                End If
                If ((Not (Me._prescriptionDetailsTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._prescriptionDetailsTableAdapter.Connection) Is Nothing)) Then
                    Return Me._prescriptionDetailsTableAdapter.Connection
                End If
                If ((Not (Me._prescriptionTemplatesTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._prescriptionTemplatesTableAdapter.Connection) Is Nothing)) Then
                    Return Me._prescriptionTemplatesTableAdapter.Connection
                End If
                If ((Not (Me._receiptDetailsTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._receiptDetailsTableAdapter.Connection) Is Nothing)) Then
                    Return Me._receiptDetailsTableAdapter.Connection
                End If
                If ((Not (Me._refMastTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._refMastTableAdapter.Connection) Is Nothing)) Then
                    Return Me._refMastTableAdapter.Connection
                End If
                If ((Not (Me._remarksTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._remarksTableAdapter.Connection) Is Nothing)) Then
                    Return Me._remarksTableAdapter.Connection
                End If
                If ((Not (Me._settingTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._settingTableAdapter.Connection) Is Nothing)) Then
                    Return Me._settingTableAdapter.Connection
                End If
                If ((Not (Me._specialnotesTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._specialnotesTableAdapter.Connection) Is Nothing)) Then
                    Return Me._specialnotesTableAdapter.Connection
                End If
                If ((Not (Me._userMastTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._userMastTableAdapter.Connection) Is Nothing)) Then
                    Return Me._userMastTableAdapter.Connection
                End If
                If ((Not (Me._vaccineDetailsTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._vaccineDetailsTableAdapter.Connection) Is Nothing)) Then
                    Return Me._vaccineDetailsTableAdapter.Connection
                End If
                If ((Not (Me._vaccineMastTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._vaccineMastTableAdapter.Connection) Is Nothing)) Then
                    Return Me._vaccineMastTableAdapter.Connection
                End If
                If ((Not (Me._visitDetailsTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._visitDetailsTableAdapter.Connection) Is Nothing)) Then
                    Return Me._visitDetailsTableAdapter.Connection
                End If
                If ((Not (Me._visitTemplatesTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._visitTemplatesTableAdapter.Connection) Is Nothing)) Then
                    Return Me._visitTemplatesTableAdapter.Connection
                End If
                If ((Not (Me._tempmedicationTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tempmedicationTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tempmedicationTableAdapter.Connection
                End If
                If ((Not (Me._tempspTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tempspTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tempspTableAdapter.Connection
                End If
                If ((Not (Me._reportheaderTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._reportheaderTableAdapter.Connection) Is Nothing)) Then
                    Return Me._reportheaderTableAdapter.Connection
                End If
                If ((Not (Me._tempdateTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tempdateTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tempdateTableAdapter.Connection
                End If
                If ((Not (Me._paidunpaidTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._paidunpaidTableAdapter.Connection) Is Nothing)) Then
                    Return Me._paidunpaidTableAdapter.Connection
                End If
                If ((Not (Me._temppaidunpaidTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._temppaidunpaidTableAdapter.Connection) Is Nothing)) Then
                    Return Me._temppaidunpaidTableAdapter.Connection
                End If
                If ((Not (Me._customcertiTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._customcertiTableAdapter.Connection) Is Nothing)) Then
                    Return Me._customcertiTableAdapter.Connection
                End If
                If ((Not (Me._finaldiagTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._finaldiagTableAdapter.Connection) Is Nothing)) Then
                    Return Me._finaldiagTableAdapter.Connection
                End If
                If ((Not (Me._habit4_graphTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._habit4_graphTableAdapter.Connection) Is Nothing)) Then
                    Return Me._habit4_graphTableAdapter.Connection
                End If
                If ((Not (Me._followprintTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._followprintTableAdapter.Connection) Is Nothing)) Then
                    Return Me._followprintTableAdapter.Connection
                End If
                If ((Not (Me._appointmentprintTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._appointmentprintTableAdapter.Connection) Is Nothing)) Then
                    Return Me._appointmentprintTableAdapter.Connection
                End If
                If ((Not (Me._tempstickerTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tempstickerTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tempstickerTableAdapter.Connection
                End If
                If ((Not (Me._deathcertificateTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._deathcertificateTableAdapter.Connection) Is Nothing)) Then
                    Return Me._deathcertificateTableAdapter.Connection
                End If
                If ((Not (Me._certificate2TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._certificate2TableAdapter.Connection) Is Nothing)) Then
                    Return Me._certificate2TableAdapter.Connection
                End If
                If ((Not (Me._tempreceiptTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tempreceiptTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tempreceiptTableAdapter.Connection
                End If
                If ((Not (Me._investigationdataTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._investigationdataTableAdapter.Connection) Is Nothing)) Then
                    Return Me._investigationdataTableAdapter.Connection
                End If
                If ((Not (Me._multistickerTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._multistickerTableAdapter.Connection) Is Nothing)) Then
                    Return Me._multistickerTableAdapter.Connection
                End If
                If ((Not (Me._inpatientTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._inpatientTableAdapter.Connection) Is Nothing)) Then
                    Return Me._inpatientTableAdapter.Connection
                End If
                If ((Not (Me._headerimgTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._headerimgTableAdapter.Connection) Is Nothing)) Then
                    Return Me._headerimgTableAdapter.Connection
                End If
                If ((Not (Me._footerTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._footerTableAdapter.Connection) Is Nothing)) Then
                    Return Me._footerTableAdapter.Connection
                End If
                If ((Not (Me._dischargemedicationTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._dischargemedicationTableAdapter.Connection) Is Nothing)) Then
                    Return Me._dischargemedicationTableAdapter.Connection
                End If
                If ((Not (Me._currencyTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._currencyTableAdapter.Connection) Is Nothing)) Then
                    Return Me._currencyTableAdapter.Connection
                End If
                Return Nothing
            End Get
            Set
                Me._connection = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.BrowsableAttribute(false)>  _
        Public ReadOnly Property TableAdapterInstanceCount() As Integer
            Get
                Dim count As Integer = 0
                If (Not (Me._backupdbinfoTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._certificateTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._chargesMastTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._complaintsTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._compMastTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._doctMastTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._dosageMastTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._dosageremarkTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._drugMastTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._familyMastTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._finaldiagnosisTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._findingsTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._historyTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._investigationTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._medicineMastTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._medicineQtyMastTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._patientDetailsTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._patientMastTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._prescriptionDetailsTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._prescriptionTemplatesTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._receiptDetailsTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._refMastTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._remarksTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._settingTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._specialnotesTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._userMastTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._vaccineDetailsTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._vaccineMastTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._visitDetailsTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._visitTemplatesTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tempmedicationTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tempspTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._reportheaderTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tempdateTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._paidunpaidTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._temppaidunpaidTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._customcertiTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._finaldiagTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._habit4_graphTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._followprintTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._appointmentprintTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tempstickerTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._deathcertificateTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._certificate2TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tempreceiptTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._investigationdataTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._multistickerTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._inpatientTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._headerimgTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._footerTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._dischargemedicationTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._currencyTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                Return count
            End Get
        End Property
        
    End Class
    
End Namespace
