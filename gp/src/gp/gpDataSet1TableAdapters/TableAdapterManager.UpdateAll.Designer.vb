Option Strict Off
Option Explicit On

Namespace gp.gpDataSet1TableAdapters
    
    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function UpdateAll(ByVal dataSet As gpDataSet1) As Integer
            If (dataSet Is Nothing) Then
                Throw New Global.System.ArgumentNullException("dataSet")
            End If
            If (dataSet.HasChanges = false) Then
                Return 0
            End If
            If ((Not (_backupdbinfoTableAdapter) Is Nothing)  _
                        AndAlso (MatchTableAdapterConnection(_backupdbinfoTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string."& _ 
                        "")
            End If
            If ((Not (_certificateTableAdapter) Is Nothing)  _
                        AndAlso (MatchTableAdapterConnection(_certificateTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string."& _ 
                        "")
            End If
            If ((Not (_chargesMastTableAdapter) Is Nothing)  _
                        AndAlso (MatchTableAdapterConnection(_chargesMastTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string."& _ 
                        "")
            End If
            If ((Not (_complaintsTableAdapter) Is Nothing)  _
                        AndAlso (MatchTableAdapterConnection(_complaintsTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string."& _ 
                        "")
            End If
            If ((Not (_compMastTableAdapter) Is Nothing)  _
                        AndAlso (MatchTableAdapterConnection(_compMastTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string."& _ 
                        "")
            End If
            If ((Not (_doctMastTableAdapter) Is Nothing)  _
                        AndAlso (MatchTableAdapterConnection(_doctMastTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string."& _ 
                        "")
            End If
            If ((Not (_dosageMastTableAdapter) Is Nothing)  _
                        AndAlso (MatchTableAdapterConnection(_dosageMastTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string."& _ 
                        "")
            End If
            If ((Not (_dosageremarkTableAdapter) Is Nothing)  _
                        AndAlso (MatchTableAdapterConnection(_dosageremarkTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string."& _ 
                        "")
            End If
            If ((Not (_drugMastTableAdapter) Is Nothing)  _
                        AndAlso (MatchTableAdapterConnection(_drugMastTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string."& _ 
                        "")
            End If
            If ((Not (_familyMastTableAdapter) Is Nothing)  _
                        AndAlso (MatchTableAdapterConnection(_familyMastTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string."& _ 
                        "")
            End If
            If ((Not (_finaldiagnosisTableAdapter) Is Nothing)  _
                        AndAlso (MatchTableAdapterConnection(_finaldiagnosisTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string."& _ 
                        "")
            End If
            If ((Not (_findingsTableAdapter) Is Nothing)  _
                        AndAlso (MatchTableAdapterConnection(_findingsTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string."& _ 
                        "")
            End If
            If ((Not (_historyTableAdapter) Is Nothing)  _
                        AndAlso (MatchTableAdapterConnection(_historyTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string."& _ 
                        "")
            End If
            If ((Not (_investigationTableAdapter) Is Nothing)  _
                        AndAlso (MatchTableAdapterConnection(_investigationTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string."& _ 
                        "")
            End If
            If ((Not (_medicineMastTableAdapter) Is Nothing)  _
                        AndAlso (MatchTableAdapterConnection(_medicineMastTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string."& _ 
                        "")
            End If
            If ((Not (_medicineQtyMastTableAdapter) Is Nothing)  _
                        AndAlso (MatchTableAdapterConnection(_medicineQtyMastTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string."& _ 
                        "")
            End If
            If ((Not (_patientDetailsTableAdapter) Is Nothing)  _
                        AndAlso (MatchTableAdapterConnection(_patientDetailsTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string."& _ 
                        "")
            End If
            If ((Not (_patientMastTableAdapter) Is Nothing)  _
                        AndAlso (MatchTableAdapterConnection(_patientMastTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string."& _ 
                        "")
            End If
            If ((Not (_prescriptionDetailsTableAdapter) Is Nothing)  _
                        AndAlso (MatchTableAdapterConnection(_prescriptionDetailsTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string."& _ 
                        "")
            End If
            If ((Not (_prescriptionTemplatesTableAdapter) Is Nothing)  _
                        AndAlso (MatchTableAdapterConnection(_prescriptionTemplatesTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string."& _ 
                        "")
            End If
            If ((Not (_receiptDetailsTableAdapter) Is Nothing)  _
                        AndAlso (MatchTableAdapterConnection(_receiptDetailsTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string."& _ 
                        "")
            End If
            If ((Not (_refMastTableAdapter) Is Nothing)  _
                        AndAlso (MatchTableAdapterConnection(_refMastTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string."& _ 
                        "")
            End If
            If ((Not (_remarksTableAdapter) Is Nothing)  _
                        AndAlso (MatchTableAdapterConnection(_remarksTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string."& _ 
                        "")
            End If
            If ((Not (_settingTableAdapter) Is Nothing)  _
                        AndAlso (MatchTableAdapterConnection(_settingTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string."& _ 
                        "")
            End If
            If ((Not (_specialnotesTableAdapter) Is Nothing)  _
                        AndAlso (MatchTableAdapterConnection(_specialnotesTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string."& _ 
                        "")
            End If
            If ((Not (_userMastTableAdapter) Is Nothing)  _
                        AndAlso (MatchTableAdapterConnection(_userMastTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string."& _ 
                        "")
            End If
            If ((Not (_vaccineDetailsTableAdapter) Is Nothing)  _
                        AndAlso (MatchTableAdapterConnection(_vaccineDetailsTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string."& _ 
                        "")
            End If
            If ((Not (_vaccineMastTableAdapter) Is Nothing)  _
                        AndAlso (MatchTableAdapterConnection(_vaccineMastTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string."& _ 
                        "")
            End If
            If ((Not (_visitDetailsTableAdapter) Is Nothing)  _
                        AndAlso (MatchTableAdapterConnection(_visitDetailsTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string."& _ 
                        "")
            End If
            If ((Not (_visitTemplatesTableAdapter) Is Nothing)  _
                        AndAlso (MatchTableAdapterConnection(_visitTemplatesTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string."& _ 
                        "")
            End If
            If ((Not (_tempmedicationTableAdapter) Is Nothing)  _
                        AndAlso (MatchTableAdapterConnection(_tempmedicationTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string."& _ 
                        "")
            End If
            If ((Not (_tempspTableAdapter) Is Nothing)  _
                        AndAlso (MatchTableAdapterConnection(_tempspTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string."& _ 
                        "")
            End If
            If ((Not (_reportheaderTableAdapter) Is Nothing)  _
                        AndAlso (MatchTableAdapterConnection(_reportheaderTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string."& _ 
                        "")
            End If
            If ((Not (_tempdateTableAdapter) Is Nothing)  _
                        AndAlso (MatchTableAdapterConnection(_tempdateTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string."& _ 
                        "")
            End If
            If ((Not (_paidunpaidTableAdapter) Is Nothing)  _
                        AndAlso (MatchTableAdapterConnection(_paidunpaidTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string."& _ 
                        "")
            End If
            If ((Not (_temppaidunpaidTableAdapter) Is Nothing)  _
                        AndAlso (MatchTableAdapterConnection(_temppaidunpaidTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string."& _ 
                        "")
            End If
            If ((Not (_customcertiTableAdapter) Is Nothing)  _
                        AndAlso (MatchTableAdapterConnection(_customcertiTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string."& _ 
                        "")
            End If
            If ((Not (_finaldiagTableAdapter) Is Nothing)  _
                        AndAlso (MatchTableAdapterConnection(_finaldiagTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string."& _ 
                        "")
            End If
            If ((Not (_habit4_graphTableAdapter) Is Nothing)  _
                        AndAlso (MatchTableAdapterConnection(_habit4_graphTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string."& _ 
                        "")
            End If
            If ((Not (_followprintTableAdapter) Is Nothing)  _
                        AndAlso (MatchTableAdapterConnection(_followprintTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string."& _ 
                        "")
            End If
            If ((Not (_appointmentprintTableAdapter) Is Nothing)  _
                        AndAlso (MatchTableAdapterConnection(_appointmentprintTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string."& _ 
                        "")
            End If
            If ((Not (_tempstickerTableAdapter) Is Nothing)  _
                        AndAlso (MatchTableAdapterConnection(_tempstickerTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string."& _ 
                        "")
            End If
            If ((Not (_deathcertificateTableAdapter) Is Nothing)  _
                        AndAlso (MatchTableAdapterConnection(_deathcertificateTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string."& _ 
                        "")
            End If
            If ((Not (_certificate2TableAdapter) Is Nothing)  _
                        AndAlso (MatchTableAdapterConnection(_certificate2TableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string."& _ 
                        "")
            End If
            If ((Not (_tempreceiptTableAdapter) Is Nothing)  _
                        AndAlso (MatchTableAdapterConnection(_tempreceiptTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string."& _ 
                        "")
            End If
            If ((Not (_investigationdataTableAdapter) Is Nothing)  _
                        AndAlso (MatchTableAdapterConnection(_investigationdataTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string."& _ 
                        "")
            End If
            If ((Not (_multistickerTableAdapter) Is Nothing)  _
                        AndAlso (MatchTableAdapterConnection(_multistickerTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string."& _ 
                        "")
            End If
            If ((Not (_inpatientTableAdapter) Is Nothing)  _
                        AndAlso (MatchTableAdapterConnection(_inpatientTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string."& _ 
                        "")
            End If
            If ((Not (_headerimgTableAdapter) Is Nothing)  _
                        AndAlso (MatchTableAdapterConnection(_headerimgTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string."& _ 
                        "")
            End If
            If ((Not (_footerTableAdapter) Is Nothing)  _
                        AndAlso (MatchTableAdapterConnection(_footerTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string."& _ 
                        "")
            End If
            If ((Not (_dischargemedicationTableAdapter) Is Nothing)  _
                        AndAlso (MatchTableAdapterConnection(_dischargemedicationTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string."& _ 
                        "")
            End If
            If ((Not (_currencyTableAdapter) Is Nothing)  _
                        AndAlso (MatchTableAdapterConnection(_currencyTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string."& _ 
                        "")
            End If
            Dim workConnection As Global.System.Data.IDbConnection = Me.Connection
            If (workConnection Is Nothing) Then
                Throw New Global.System.ApplicationException("TableAdapterManager contains no connection information. Set each TableAdapterManager Ta"& _ 
                        "bleAdapter property to a valid TableAdapter instance.")
            End If
            Dim workConnOpened As Boolean = false
            If ((workConnection.State And Global.System.Data.ConnectionState.Broken)  _
                        = Global.System.Data.ConnectionState.Broken) Then
                workConnection.Close
            End If
            If (workConnection.State = Global.System.Data.ConnectionState.Closed) Then
                workConnection.Open
                workConnOpened = true
            End If
            Dim workTransaction As Global.System.Data.IDbTransaction = workConnection.BeginTransaction
            If (workTransaction Is Nothing) Then
                Throw New Global.System.ApplicationException("The transaction cannot begin. The current data connection does not support transactions "& _ 
                        "or the current state is not allowing the transaction to begin.")
            End If
            Dim allChangedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow) = New Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)
            Dim allAddedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow) = New Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)
            Dim adaptersWithAcceptChangesDuringUpdate As Global.System.Collections.Generic.List(Of Global.System.Data.Common.DataAdapter) = New Global.System.Collections.Generic.List(Of Global.System.Data.Common.DataAdapter)
            Dim revertConnections As Global.System.Collections.Generic.Dictionary(Of Object, Global.System.Data.IDbConnection) = New Global.System.Collections.Generic.Dictionary(Of Object, Global.System.Data.IDbConnection)
            Dim result As Integer = 0
            Dim backupDataSet As Global.System.Data.DataSet = Nothing
            If Me.BackupDataSetBeforeUpdate Then
                backupDataSet = New Global.System.Data.DataSet
                backupDataSet.Merge(dataSet)
            End If
            Try 
                '---- Prepare for update -----------
                '
                If (Not (Me._backupdbinfoTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._backupdbinfoTableAdapter, Me._backupdbinfoTableAdapter.Connection)
                    Me._backupdbinfoTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._backupdbinfoTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._backupdbinfoTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._backupdbinfoTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._backupdbinfoTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._certificateTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._certificateTableAdapter, Me._certificateTableAdapter.Connection)
                    Me._certificateTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._certificateTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._certificateTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._certificateTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._certificateTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._chargesMastTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._chargesMastTableAdapter, Me._chargesMastTableAdapter.Connection)
                    Me._chargesMastTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._chargesMastTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._chargesMastTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._chargesMastTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._chargesMastTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._complaintsTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._complaintsTableAdapter, Me._complaintsTableAdapter.Connection)
                    Me._complaintsTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._complaintsTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._complaintsTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._complaintsTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._complaintsTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._compMastTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._compMastTableAdapter, Me._compMastTableAdapter.Connection)
                    Me._compMastTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._compMastTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._compMastTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._compMastTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._compMastTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._doctMastTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._doctMastTableAdapter, Me._doctMastTableAdapter.Connection)
                    Me._doctMastTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._doctMastTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._doctMastTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._doctMastTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._doctMastTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._dosageMastTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._dosageMastTableAdapter, Me._dosageMastTableAdapter.Connection)
                    Me._dosageMastTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._dosageMastTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._dosageMastTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._dosageMastTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._dosageMastTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._dosageremarkTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._dosageremarkTableAdapter, Me._dosageremarkTableAdapter.Connection)
                    Me._dosageremarkTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._dosageremarkTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._dosageremarkTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._dosageremarkTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._dosageremarkTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._drugMastTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._drugMastTableAdapter, Me._drugMastTableAdapter.Connection)
                    Me._drugMastTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._drugMastTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._drugMastTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._drugMastTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._drugMastTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._familyMastTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._familyMastTableAdapter, Me._familyMastTableAdapter.Connection)
                    Me._familyMastTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._familyMastTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._familyMastTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._familyMastTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._familyMastTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._finaldiagnosisTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._finaldiagnosisTableAdapter, Me._finaldiagnosisTableAdapter.Connection)
                    Me._finaldiagnosisTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._finaldiagnosisTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._finaldiagnosisTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._finaldiagnosisTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._finaldiagnosisTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._findingsTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._findingsTableAdapter, Me._findingsTableAdapter.Connection)
                    Me._findingsTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._findingsTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._findingsTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._findingsTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._findingsTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._historyTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._historyTableAdapter, Me._historyTableAdapter.Connection)
                    Me._historyTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._historyTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._historyTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._historyTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._historyTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._investigationTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._investigationTableAdapter, Me._investigationTableAdapter.Connection)
                    Me._investigationTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._investigationTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._investigationTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._investigationTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._investigationTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._medicineMastTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._medicineMastTableAdapter, Me._medicineMastTableAdapter.Connection)
                    Me._medicineMastTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._medicineMastTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._medicineMastTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._medicineMastTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._medicineMastTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._medicineQtyMastTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._medicineQtyMastTableAdapter, Me._medicineQtyMastTableAdapter.Connection)
                    Me._medicineQtyMastTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._medicineQtyMastTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._medicineQtyMastTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._medicineQtyMastTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._medicineQtyMastTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._patientDetailsTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._patientDetailsTableAdapter, Me._patientDetailsTableAdapter.Connection)
                    Me._patientDetailsTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._patientDetailsTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._patientDetailsTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._patientDetailsTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._patientDetailsTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._patientMastTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._patientMastTableAdapter, Me._patientMastTableAdapter.Connection)
                    Me._patientMastTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._patientMastTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._patientMastTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._patientMastTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._patientMastTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._prescriptionDetailsTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._prescriptionDetailsTableAdapter, Me._prescriptionDetailsTableAdapter.Connection)
                    Me._prescriptionDetailsTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._prescriptionDetailsTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._prescriptionDetailsTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._prescriptionDetailsTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._prescriptionDetailsTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._prescriptionTemplatesTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._prescriptionTemplatesTableAdapter, Me._prescriptionTemplatesTableAdapter.Connection)
                    Me._prescriptionTemplatesTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._prescriptionTemplatesTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._prescriptionTemplatesTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._prescriptionTemplatesTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._prescriptionTemplatesTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._receiptDetailsTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._receiptDetailsTableAdapter, Me._receiptDetailsTableAdapter.Connection)
                    Me._receiptDetailsTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._receiptDetailsTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._receiptDetailsTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._receiptDetailsTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._receiptDetailsTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._refMastTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._refMastTableAdapter, Me._refMastTableAdapter.Connection)
                    Me._refMastTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._refMastTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._refMastTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._refMastTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._refMastTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._remarksTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._remarksTableAdapter, Me._remarksTableAdapter.Connection)
                    Me._remarksTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._remarksTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._remarksTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._remarksTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._remarksTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._settingTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._settingTableAdapter, Me._settingTableAdapter.Connection)
                    Me._settingTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._settingTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._settingTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._settingTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._settingTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._specialnotesTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._specialnotesTableAdapter, Me._specialnotesTableAdapter.Connection)
                    Me._specialnotesTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._specialnotesTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._specialnotesTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._specialnotesTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._specialnotesTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._userMastTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._userMastTableAdapter, Me._userMastTableAdapter.Connection)
                    Me._userMastTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._userMastTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._userMastTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._userMastTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._userMastTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._vaccineDetailsTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._vaccineDetailsTableAdapter, Me._vaccineDetailsTableAdapter.Connection)
                    Me._vaccineDetailsTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._vaccineDetailsTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._vaccineDetailsTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._vaccineDetailsTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._vaccineDetailsTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._vaccineMastTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._vaccineMastTableAdapter, Me._vaccineMastTableAdapter.Connection)
                    Me._vaccineMastTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._vaccineMastTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._vaccineMastTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._vaccineMastTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._vaccineMastTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._visitDetailsTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._visitDetailsTableAdapter, Me._visitDetailsTableAdapter.Connection)
                    Me._visitDetailsTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._visitDetailsTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._visitDetailsTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._visitDetailsTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._visitDetailsTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._visitTemplatesTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._visitTemplatesTableAdapter, Me._visitTemplatesTableAdapter.Connection)
                    Me._visitTemplatesTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._visitTemplatesTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._visitTemplatesTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._visitTemplatesTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._visitTemplatesTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tempmedicationTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tempmedicationTableAdapter, Me._tempmedicationTableAdapter.Connection)
                    Me._tempmedicationTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._tempmedicationTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._tempmedicationTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tempmedicationTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tempmedicationTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tempspTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tempspTableAdapter, Me._tempspTableAdapter.Connection)
                    Me._tempspTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._tempspTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._tempspTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tempspTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tempspTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._reportheaderTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._reportheaderTableAdapter, Me._reportheaderTableAdapter.Connection)
                    Me._reportheaderTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._reportheaderTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._reportheaderTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._reportheaderTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._reportheaderTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tempdateTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tempdateTableAdapter, Me._tempdateTableAdapter.Connection)
                    Me._tempdateTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._tempdateTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._tempdateTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tempdateTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tempdateTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._paidunpaidTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._paidunpaidTableAdapter, Me._paidunpaidTableAdapter.Connection)
                    Me._paidunpaidTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._paidunpaidTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._paidunpaidTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._paidunpaidTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._paidunpaidTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._temppaidunpaidTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._temppaidunpaidTableAdapter, Me._temppaidunpaidTableAdapter.Connection)
                    Me._temppaidunpaidTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._temppaidunpaidTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._temppaidunpaidTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._temppaidunpaidTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._temppaidunpaidTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._customcertiTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._customcertiTableAdapter, Me._customcertiTableAdapter.Connection)
                    Me._customcertiTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._customcertiTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._customcertiTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._customcertiTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._customcertiTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._finaldiagTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._finaldiagTableAdapter, Me._finaldiagTableAdapter.Connection)
                    Me._finaldiagTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._finaldiagTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._finaldiagTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._finaldiagTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._finaldiagTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._habit4_graphTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._habit4_graphTableAdapter, Me._habit4_graphTableAdapter.Connection)
                    Me._habit4_graphTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._habit4_graphTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._habit4_graphTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._habit4_graphTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._habit4_graphTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._followprintTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._followprintTableAdapter, Me._followprintTableAdapter.Connection)
                    Me._followprintTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._followprintTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._followprintTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._followprintTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._followprintTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._appointmentprintTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._appointmentprintTableAdapter, Me._appointmentprintTableAdapter.Connection)
                    Me._appointmentprintTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._appointmentprintTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._appointmentprintTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._appointmentprintTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._appointmentprintTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tempstickerTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tempstickerTableAdapter, Me._tempstickerTableAdapter.Connection)
                    Me._tempstickerTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._tempstickerTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._tempstickerTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tempstickerTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tempstickerTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._deathcertificateTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._deathcertificateTableAdapter, Me._deathcertificateTableAdapter.Connection)
                    Me._deathcertificateTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._deathcertificateTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._deathcertificateTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._deathcertificateTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._deathcertificateTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._certificate2TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._certificate2TableAdapter, Me._certificate2TableAdapter.Connection)
                    Me._certificate2TableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._certificate2TableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._certificate2TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._certificate2TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._certificate2TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tempreceiptTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tempreceiptTableAdapter, Me._tempreceiptTableAdapter.Connection)
                    Me._tempreceiptTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._tempreceiptTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._tempreceiptTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tempreceiptTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tempreceiptTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._investigationdataTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._investigationdataTableAdapter, Me._investigationdataTableAdapter.Connection)
                    Me._investigationdataTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._investigationdataTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._investigationdataTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._investigationdataTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._investigationdataTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._multistickerTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._multistickerTableAdapter, Me._multistickerTableAdapter.Connection)
                    Me._multistickerTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._multistickerTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._multistickerTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._multistickerTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._multistickerTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._inpatientTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._inpatientTableAdapter, Me._inpatientTableAdapter.Connection)
                    Me._inpatientTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._inpatientTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._inpatientTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._inpatientTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._inpatientTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._headerimgTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._headerimgTableAdapter, Me._headerimgTableAdapter.Connection)
                    Me._headerimgTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._headerimgTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._headerimgTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._headerimgTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._headerimgTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._footerTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._footerTableAdapter, Me._footerTableAdapter.Connection)
                    Me._footerTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._footerTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._footerTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._footerTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._footerTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._dischargemedicationTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._dischargemedicationTableAdapter, Me._dischargemedicationTableAdapter.Connection)
                    Me._dischargemedicationTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._dischargemedicationTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._dischargemedicationTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._dischargemedicationTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._dischargemedicationTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._currencyTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._currencyTableAdapter, Me._currencyTableAdapter.Connection)
                    Me._currencyTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._currencyTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._currencyTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._currencyTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._currencyTableAdapter.Adapter)
                    End If
                End If
                '
                '---- Perform updates -----------
                '
                If (Me.UpdateOrder = UpdateOrderOption.UpdateInsertDelete) Then
                    result = (result + Me.UpdateUpdatedRows(dataSet, allChangedRows, allAddedRows))
                    result = (result + Me.UpdateInsertedRows(dataSet, allAddedRows))
                Else
                    result = (result + Me.UpdateInsertedRows(dataSet, allAddedRows))
                    result = (result + Me.UpdateUpdatedRows(dataSet, allChangedRows, allAddedRows))
                End If
                result = (result + Me.UpdateDeletedRows(dataSet, allChangedRows))
                '
                '---- Commit updates -----------
                '
                workTransaction.Commit
                If (0 < allAddedRows.Count) Then
                    Dim rows((allAddedRows.Count) - 1) As Global.System.Data.DataRow
                    allAddedRows.CopyTo(rows)
                    Dim i As Integer = 0
                    Do While (i < rows.Length)
                        Dim row As Global.System.Data.DataRow = rows(i)
                        row.AcceptChanges
                        i = (i + 1)
                    Loop
                End If
                If (0 < allChangedRows.Count) Then
                    Dim rows((allChangedRows.Count) - 1) As Global.System.Data.DataRow
                    allChangedRows.CopyTo(rows)
                    Dim i As Integer = 0
                    Do While (i < rows.Length)
                        Dim row As Global.System.Data.DataRow = rows(i)
                        row.AcceptChanges
                        i = (i + 1)
                    Loop
                End If
            Catch ex As Global.System.Exception
                workTransaction.Rollback
                '---- Restore the dataset -----------
                If Me.BackupDataSetBeforeUpdate Then
                    Global.System.Diagnostics.Debug.Assert((Not (backupDataSet) Is Nothing))
                    dataSet.Clear
                    dataSet.Merge(backupDataSet)
                Else
                    If (0 < allAddedRows.Count) Then
                        Dim rows((allAddedRows.Count) - 1) As Global.System.Data.DataRow
                        allAddedRows.CopyTo(rows)
                        Dim i As Integer = 0
                        Do While (i < rows.Length)
                            Dim row As Global.System.Data.DataRow = rows(i)
                            row.AcceptChanges
                            row.SetAdded
                            i = (i + 1)
                        Loop
                    End If
                End If
                Throw ex
            Finally
                If workConnOpened Then
                    workConnection.Close
                End If
                If (Not (Me._backupdbinfoTableAdapter) Is Nothing) Then
                    Me._backupdbinfoTableAdapter.Connection = CType(revertConnections(Me._backupdbinfoTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._backupdbinfoTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._certificateTableAdapter) Is Nothing) Then
                    Me._certificateTableAdapter.Connection = CType(revertConnections(Me._certificateTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._certificateTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._chargesMastTableAdapter) Is Nothing) Then
                    Me._chargesMastTableAdapter.Connection = CType(revertConnections(Me._chargesMastTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._chargesMastTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._complaintsTableAdapter) Is Nothing) Then
                    Me._complaintsTableAdapter.Connection = CType(revertConnections(Me._complaintsTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._complaintsTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._compMastTableAdapter) Is Nothing) Then
                    Me._compMastTableAdapter.Connection = CType(revertConnections(Me._compMastTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._compMastTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._doctMastTableAdapter) Is Nothing) Then
                    Me._doctMastTableAdapter.Connection = CType(revertConnections(Me._doctMastTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._doctMastTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._dosageMastTableAdapter) Is Nothing) Then
                    Me._dosageMastTableAdapter.Connection = CType(revertConnections(Me._dosageMastTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._dosageMastTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._dosageremarkTableAdapter) Is Nothing) Then
                    Me._dosageremarkTableAdapter.Connection = CType(revertConnections(Me._dosageremarkTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._dosageremarkTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._drugMastTableAdapter) Is Nothing) Then
                    Me._drugMastTableAdapter.Connection = CType(revertConnections(Me._drugMastTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._drugMastTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._familyMastTableAdapter) Is Nothing) Then
                    Me._familyMastTableAdapter.Connection = CType(revertConnections(Me._familyMastTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._familyMastTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._finaldiagnosisTableAdapter) Is Nothing) Then
                    Me._finaldiagnosisTableAdapter.Connection = CType(revertConnections(Me._finaldiagnosisTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._finaldiagnosisTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._findingsTableAdapter) Is Nothing) Then
                    Me._findingsTableAdapter.Connection = CType(revertConnections(Me._findingsTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._findingsTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._historyTableAdapter) Is Nothing) Then
                    Me._historyTableAdapter.Connection = CType(revertConnections(Me._historyTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._historyTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._investigationTableAdapter) Is Nothing) Then
                    Me._investigationTableAdapter.Connection = CType(revertConnections(Me._investigationTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._investigationTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._medicineMastTableAdapter) Is Nothing) Then
                    Me._medicineMastTableAdapter.Connection = CType(revertConnections(Me._medicineMastTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._medicineMastTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._medicineQtyMastTableAdapter) Is Nothing) Then
                    Me._medicineQtyMastTableAdapter.Connection = CType(revertConnections(Me._medicineQtyMastTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._medicineQtyMastTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._patientDetailsTableAdapter) Is Nothing) Then
                    Me._patientDetailsTableAdapter.Connection = CType(revertConnections(Me._patientDetailsTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._patientDetailsTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._patientMastTableAdapter) Is Nothing) Then
                    Me._patientMastTableAdapter.Connection = CType(revertConnections(Me._patientMastTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._patientMastTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._prescriptionDetailsTableAdapter) Is Nothing) Then
                    Me._prescriptionDetailsTableAdapter.Connection = CType(revertConnections(Me._prescriptionDetailsTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._prescriptionDetailsTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._prescriptionTemplatesTableAdapter) Is Nothing) Then
                    Me._prescriptionTemplatesTableAdapter.Connection = CType(revertConnections(Me._prescriptionTemplatesTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._prescriptionTemplatesTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._receiptDetailsTableAdapter) Is Nothing) Then
                    Me._receiptDetailsTableAdapter.Connection = CType(revertConnections(Me._receiptDetailsTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._receiptDetailsTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._refMastTableAdapter) Is Nothing) Then
                    Me._refMastTableAdapter.Connection = CType(revertConnections(Me._refMastTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._refMastTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._remarksTableAdapter) Is Nothing) Then
                    Me._remarksTableAdapter.Connection = CType(revertConnections(Me._remarksTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._remarksTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._settingTableAdapter) Is Nothing) Then
                    Me._settingTableAdapter.Connection = CType(revertConnections(Me._settingTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._settingTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._specialnotesTableAdapter) Is Nothing) Then
                    Me._specialnotesTableAdapter.Connection = CType(revertConnections(Me._specialnotesTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._specialnotesTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._userMastTableAdapter) Is Nothing) Then
                    Me._userMastTableAdapter.Connection = CType(revertConnections(Me._userMastTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._userMastTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._vaccineDetailsTableAdapter) Is Nothing) Then
                    Me._vaccineDetailsTableAdapter.Connection = CType(revertConnections(Me._vaccineDetailsTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._vaccineDetailsTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._vaccineMastTableAdapter) Is Nothing) Then
                    Me._vaccineMastTableAdapter.Connection = CType(revertConnections(Me._vaccineMastTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._vaccineMastTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._visitDetailsTableAdapter) Is Nothing) Then
                    Me._visitDetailsTableAdapter.Connection = CType(revertConnections(Me._visitDetailsTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._visitDetailsTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._visitTemplatesTableAdapter) Is Nothing) Then
                    Me._visitTemplatesTableAdapter.Connection = CType(revertConnections(Me._visitTemplatesTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._visitTemplatesTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tempmedicationTableAdapter) Is Nothing) Then
                    Me._tempmedicationTableAdapter.Connection = CType(revertConnections(Me._tempmedicationTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._tempmedicationTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tempspTableAdapter) Is Nothing) Then
                    Me._tempspTableAdapter.Connection = CType(revertConnections(Me._tempspTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._tempspTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._reportheaderTableAdapter) Is Nothing) Then
                    Me._reportheaderTableAdapter.Connection = CType(revertConnections(Me._reportheaderTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._reportheaderTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tempdateTableAdapter) Is Nothing) Then
                    Me._tempdateTableAdapter.Connection = CType(revertConnections(Me._tempdateTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._tempdateTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._paidunpaidTableAdapter) Is Nothing) Then
                    Me._paidunpaidTableAdapter.Connection = CType(revertConnections(Me._paidunpaidTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._paidunpaidTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._temppaidunpaidTableAdapter) Is Nothing) Then
                    Me._temppaidunpaidTableAdapter.Connection = CType(revertConnections(Me._temppaidunpaidTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._temppaidunpaidTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._customcertiTableAdapter) Is Nothing) Then
                    Me._customcertiTableAdapter.Connection = CType(revertConnections(Me._customcertiTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._customcertiTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._finaldiagTableAdapter) Is Nothing) Then
                    Me._finaldiagTableAdapter.Connection = CType(revertConnections(Me._finaldiagTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._finaldiagTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._habit4_graphTableAdapter) Is Nothing) Then
                    Me._habit4_graphTableAdapter.Connection = CType(revertConnections(Me._habit4_graphTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._habit4_graphTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._followprintTableAdapter) Is Nothing) Then
                    Me._followprintTableAdapter.Connection = CType(revertConnections(Me._followprintTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._followprintTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._appointmentprintTableAdapter) Is Nothing) Then
                    Me._appointmentprintTableAdapter.Connection = CType(revertConnections(Me._appointmentprintTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._appointmentprintTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tempstickerTableAdapter) Is Nothing) Then
                    Me._tempstickerTableAdapter.Connection = CType(revertConnections(Me._tempstickerTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._tempstickerTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._deathcertificateTableAdapter) Is Nothing) Then
                    Me._deathcertificateTableAdapter.Connection = CType(revertConnections(Me._deathcertificateTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._deathcertificateTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._certificate2TableAdapter) Is Nothing) Then
                    Me._certificate2TableAdapter.Connection = CType(revertConnections(Me._certificate2TableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._certificate2TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tempreceiptTableAdapter) Is Nothing) Then
                    Me._tempreceiptTableAdapter.Connection = CType(revertConnections(Me._tempreceiptTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._tempreceiptTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._investigationdataTableAdapter) Is Nothing) Then
                    Me._investigationdataTableAdapter.Connection = CType(revertConnections(Me._investigationdataTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._investigationdataTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._multistickerTableAdapter) Is Nothing) Then
                    Me._multistickerTableAdapter.Connection = CType(revertConnections(Me._multistickerTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._multistickerTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._inpatientTableAdapter) Is Nothing) Then
                    Me._inpatientTableAdapter.Connection = CType(revertConnections(Me._inpatientTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._inpatientTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._headerimgTableAdapter) Is Nothing) Then
                    Me._headerimgTableAdapter.Connection = CType(revertConnections(Me._headerimgTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._headerimgTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._footerTableAdapter) Is Nothing) Then
                    Me._footerTableAdapter.Connection = CType(revertConnections(Me._footerTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._footerTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._dischargemedicationTableAdapter) Is Nothing) Then
                    Me._dischargemedicationTableAdapter.Connection = CType(revertConnections(Me._dischargemedicationTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._dischargemedicationTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._currencyTableAdapter) Is Nothing) Then
                    Me._currencyTableAdapter.Connection = CType(revertConnections(Me._currencyTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._currencyTableAdapter.Transaction = Nothing
                End If
                If (0 < adaptersWithAcceptChangesDuringUpdate.Count) Then
                    Dim adapters((adaptersWithAcceptChangesDuringUpdate.Count) - 1) As Global.System.Data.Common.DataAdapter
                    adaptersWithAcceptChangesDuringUpdate.CopyTo(adapters)
                    Dim i As Integer = 0
                    Do While (i < adapters.Length)
                        Dim adapter As Global.System.Data.Common.DataAdapter = adapters(i)
                        adapter.AcceptChangesDuringUpdate = true
                        i = (i + 1)
                    Loop
                End If
            End Try
            Return result
        End Function
    End Class
End Namespace
