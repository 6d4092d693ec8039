Option Strict Off
Option Explicit On

Namespace ChangeGDataSetTableAdapters
    
    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function UpdateAll(ByVal dataSet As ChangeGDataSet) As Integer
            If (dataSet Is Nothing) Then
                Throw New Global.System.ArgumentNullException("dataSet")
            End If
            If (dataSet.HasChanges = false) Then
                Return 0
            End If
            If ((Not (Me._achatTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._achatTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Tous les TableAdapters managés par un TableAdapterManager doivent utiliser la" & _ 
                        " même chaîne de connexion.")
            End If
            If ((Not (Me._achatErrTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._achatErrTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Tous les TableAdapters managés par un TableAdapterManager doivent utiliser la" & _ 
                        " même chaîne de connexion.")
            End If
            If ((Not (Me._attijTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._attijTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Tous les TableAdapters managés par un TableAdapterManager doivent utiliser la" & _ 
                        " même chaîne de connexion.")
            End If
            If ((Not (Me._attijaTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._attijaTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Tous les TableAdapters managés par un TableAdapterManager doivent utiliser la" & _ 
                        " même chaîne de connexion.")
            End If
            If ((Not (Me._banqueTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._banqueTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Tous les TableAdapters managés par un TableAdapterManager doivent utiliser la" & _ 
                        " même chaîne de connexion.")
            End If
            If ((Not (Me._banqueMarTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._banqueMarTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Tous les TableAdapters managés par un TableAdapterManager doivent utiliser la" & _ 
                        " même chaîne de connexion.")
            End If
            If ((Not (Me._c30jTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._c30jTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Tous les TableAdapters managés par un TableAdapterManager doivent utiliser la" & _ 
                        " même chaîne de connexion.")
            End If
            If ((Not (Me._caisseTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._caisseTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Tous les TableAdapters managés par un TableAdapterManager doivent utiliser la" & _ 
                        " même chaîne de connexion.")
            End If
            If ((Not (Me._cédantsTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._cédantsTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Tous les TableAdapters managés par un TableAdapterManager doivent utiliser la" & _ 
                        " même chaîne de connexion.")
            End If
            If ((Not (Me._chequeTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._chequeTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Tous les TableAdapters managés par un TableAdapterManager doivent utiliser la" & _ 
                        " même chaîne de connexion.")
            End If
            If ((Not (Me._circulaireTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._circulaireTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Tous les TableAdapters managés par un TableAdapterManager doivent utiliser la" & _ 
                        " même chaîne de connexion.")
            End If
            If ((Not (Me._clientTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._clientTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Tous les TableAdapters managés par un TableAdapterManager doivent utiliser la" & _ 
                        " même chaîne de connexion.")
            End If
            If ((Not (Me._codeBnkTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._codeBnkTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Tous les TableAdapters managés par un TableAdapterManager doivent utiliser la" & _ 
                        " même chaîne de connexion.")
            End If
            If ((Not (Me._codeDeviceTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._codeDeviceTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Tous les TableAdapters managés par un TableAdapterManager doivent utiliser la" & _ 
                        " même chaîne de connexion.")
            End If
            If ((Not (Me._courbesTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._courbesTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Tous les TableAdapters managés par un TableAdapterManager doivent utiliser la" & _ 
                        " même chaîne de connexion.")
            End If
            If ((Not (Me._coursJTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._coursJTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Tous les TableAdapters managés par un TableAdapterManager doivent utiliser la" & _ 
                        " même chaîne de connexion.")
            End If
            If ((Not (Me._coursJ18VALRILINTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._coursJ18VALRILINTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Tous les TableAdapters managés par un TableAdapterManager doivent utiliser la" & _ 
                        " même chaîne de connexion.")
            End If
            If ((Not (Me._coursJGTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._coursJGTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Tous les TableAdapters managés par un TableAdapterManager doivent utiliser la" & _ 
                        " même chaîne de connexion.")
            End If
            If ((Not (Me._defautTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._defautTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Tous les TableAdapters managés par un TableAdapterManager doivent utiliser la" & _ 
                        " même chaîne de connexion.")
            End If
            If ((Not (Me._deviseTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._deviseTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Tous les TableAdapters managés par un TableAdapterManager doivent utiliser la" & _ 
                        " même chaîne de connexion.")
            End If
            If ((Not (Me._dotationTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._dotationTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Tous les TableAdapters managés par un TableAdapterManager doivent utiliser la" & _ 
                        " même chaîne de connexion.")
            End If
            If ((Not (Me._dotGTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._dotGTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Tous les TableAdapters managés par un TableAdapterManager doivent utiliser la" & _ 
                        " même chaîne de connexion.")
            End If
            If ((Not (Me._dotGFTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._dotGFTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Tous les TableAdapters managés par un TableAdapterManager doivent utiliser la" & _ 
                        " même chaîne de connexion.")
            End If
            If ((Not (Me._dVJTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._dVJTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Tous les TableAdapters managés par un TableAdapterManager doivent utiliser la" & _ 
                        " même chaîne de connexion.")
            End If
            If ((Not (Me._ejournalTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._ejournalTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Tous les TableAdapters managés par un TableAdapterManager doivent utiliser la" & _ 
                        " même chaîne de connexion.")
            End If
            If ((Not (Me._eMensuelTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._eMensuelTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Tous les TableAdapters managés par un TableAdapterManager doivent utiliser la" & _ 
                        " même chaîne de connexion.")
            End If
            If ((Not (Me._etablisTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._etablisTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Tous les TableAdapters managés par un TableAdapterManager doivent utiliser la" & _ 
                        " même chaîne de connexion.")
            End If
            If ((Not (Me._etatDotation1TableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._etatDotation1TableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Tous les TableAdapters managés par un TableAdapterManager doivent utiliser la" & _ 
                        " même chaîne de connexion.")
            End If
            If ((Not (Me._etatDotation2TableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._etatDotation2TableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Tous les TableAdapters managés par un TableAdapterManager doivent utiliser la" & _ 
                        " même chaîne de connexion.")
            End If
            If ((Not (Me._etatDotation3TableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._etatDotation3TableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Tous les TableAdapters managés par un TableAdapterManager doivent utiliser la" & _ 
                        " même chaîne de connexion.")
            End If
            If ((Not (Me._etatDotation4TableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._etatDotation4TableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Tous les TableAdapters managés par un TableAdapterManager doivent utiliser la" & _ 
                        " même chaîne de connexion.")
            End If
            If ((Not (Me._etatRecapulatTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._etatRecapulatTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Tous les TableAdapters managés par un TableAdapterManager doivent utiliser la" & _ 
                        " même chaîne de connexion.")
            End If
            If ((Not (Me._fichstokTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._fichstokTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Tous les TableAdapters managés par un TableAdapterManager doivent utiliser la" & _ 
                        " même chaîne de connexion.")
            End If
            If ((Not (Me._journalTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._journalTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Tous les TableAdapters managés par un TableAdapterManager doivent utiliser la" & _ 
                        " même chaîne de connexion.")
            End If
            If ((Not (Me._journalErrTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._journalErrTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Tous les TableAdapters managés par un TableAdapterManager doivent utiliser la" & _ 
                        " même chaîne de connexion.")
            End If
            If ((Not (Me._listeNoireTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._listeNoireTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Tous les TableAdapters managés par un TableAdapterManager doivent utiliser la" & _ 
                        " même chaîne de connexion.")
            End If
            If ((Not (Me._nbreTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._nbreTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Tous les TableAdapters managés par un TableAdapterManager doivent utiliser la" & _ 
                        " même chaîne de connexion.")
            End If
            If ((Not (Me._partTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._partTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Tous les TableAdapters managés par un TableAdapterManager doivent utiliser la" & _ 
                        " même chaîne de connexion.")
            End If
            If ((Not (Me._paysTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._paysTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Tous les TableAdapters managés par un TableAdapterManager doivent utiliser la" & _ 
                        " même chaîne de connexion.")
            End If
            If ((Not (Me._recapTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._recapTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Tous les TableAdapters managés par un TableAdapterManager doivent utiliser la" & _ 
                        " même chaîne de connexion.")
            End If
            If ((Not (Me._releveATableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._releveATableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Tous les TableAdapters managés par un TableAdapterManager doivent utiliser la" & _ 
                        " même chaîne de connexion.")
            End If
            If ((Not (Me._releveBnkTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._releveBnkTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Tous les TableAdapters managés par un TableAdapterManager doivent utiliser la" & _ 
                        " même chaîne de connexion.")
            End If
            If ((Not (Me._releveVTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._releveVTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Tous les TableAdapters managés par un TableAdapterManager doivent utiliser la" & _ 
                        " même chaîne de connexion.")
            End If
            If ((Not (Me._relMensuelAchTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._relMensuelAchTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Tous les TableAdapters managés par un TableAdapterManager doivent utiliser la" & _ 
                        " même chaîne de connexion.")
            End If
            If ((Not (Me._relMensuelAch0TableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._relMensuelAch0TableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Tous les TableAdapters managés par un TableAdapterManager doivent utiliser la" & _ 
                        " même chaîne de connexion.")
            End If
            If ((Not (Me._relMensuelVentTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._relMensuelVentTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Tous les TableAdapters managés par un TableAdapterManager doivent utiliser la" & _ 
                        " même chaîne de connexion.")
            End If
            If ((Not (Me._relMensuelVent0TableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._relMensuelVent0TableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Tous les TableAdapters managés par un TableAdapterManager doivent utiliser la" & _ 
                        " même chaîne de connexion.")
            End If
            If ((Not (Me._suivDevTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._suivDevTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Tous les TableAdapters managés par un TableAdapterManager doivent utiliser la" & _ 
                        " même chaîne de connexion.")
            End If
            If ((Not (Me._table_des_erreursTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._table_des_erreursTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Tous les TableAdapters managés par un TableAdapterManager doivent utiliser la" & _ 
                        " même chaîne de connexion.")
            End If
            If ((Not (Me._tmpachatTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tmpachatTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Tous les TableAdapters managés par un TableAdapterManager doivent utiliser la" & _ 
                        " même chaîne de connexion.")
            End If
            If ((Not (Me._tmpBanqueTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tmpBanqueTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Tous les TableAdapters managés par un TableAdapterManager doivent utiliser la" & _ 
                        " même chaîne de connexion.")
            End If
            If ((Not (Me._tmpDTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tmpDTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Tous les TableAdapters managés par un TableAdapterManager doivent utiliser la" & _ 
                        " même chaîne de connexion.")
            End If
            If ((Not (Me._tmpDCTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tmpDCTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Tous les TableAdapters managés par un TableAdapterManager doivent utiliser la" & _ 
                        " même chaîne de connexion.")
            End If
            If ((Not (Me._tmpdeviseTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tmpdeviseTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Tous les TableAdapters managés par un TableAdapterManager doivent utiliser la" & _ 
                        " même chaîne de connexion.")
            End If
            If ((Not (Me._tmpventeTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tmpventeTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Tous les TableAdapters managés par un TableAdapterManager doivent utiliser la" & _ 
                        " même chaîne de connexion.")
            End If
            If ((Not (Me._tOTDVJTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tOTDVJTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Tous les TableAdapters managés par un TableAdapterManager doivent utiliser la" & _ 
                        " même chaîne de connexion.")
            End If
            If ((Not (Me._utilisatTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._utilisatTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Tous les TableAdapters managés par un TableAdapterManager doivent utiliser la" & _ 
                        " même chaîne de connexion.")
            End If
            If ((Not (Me._validcaisseTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._validcaisseTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Tous les TableAdapters managés par un TableAdapterManager doivent utiliser la" & _ 
                        " même chaîne de connexion.")
            End If
            If ((Not (Me._venteTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._venteTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Tous les TableAdapters managés par un TableAdapterManager doivent utiliser la" & _ 
                        " même chaîne de connexion.")
            End If
            If ((Not (Me._venteErrTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._venteErrTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Tous les TableAdapters managés par un TableAdapterManager doivent utiliser la" & _ 
                        " même chaîne de connexion.")
            End If
            Dim workConnection As Global.System.Data.IDbConnection = Me.Connection
            If (workConnection Is Nothing) Then
                Throw New Global.System.ApplicationException("TableAdapterManager ne contient pas d'informations de connexion. Définissez chaque" & _ 
                        " propriété TableAdapterManager TableAdapter à une instance valide de TableAdapter" & _ 
                        ".")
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
                Throw New Global.System.ApplicationException("La transaction ne peut pas commencer. La connexion de données actuelle ne prend pa" & _ 
                        "s en charge les transactions ou l'état actuel n'autorise pas le début de la tran" & _ 
                        "saction.")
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
                '---- Préparer pour la mise à jour ----
                If (Not (Me._achatTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._achatTableAdapter, Me._achatTableAdapter.Connection)
                    Me._achatTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._achatTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._achatTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._achatTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._achatTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._achatErrTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._achatErrTableAdapter, Me._achatErrTableAdapter.Connection)
                    Me._achatErrTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._achatErrTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._achatErrTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._achatErrTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._achatErrTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._attijTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._attijTableAdapter, Me._attijTableAdapter.Connection)
                    Me._attijTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._attijTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._attijTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._attijTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._attijTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._attijaTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._attijaTableAdapter, Me._attijaTableAdapter.Connection)
                    Me._attijaTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._attijaTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._attijaTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._attijaTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._attijaTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._banqueTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._banqueTableAdapter, Me._banqueTableAdapter.Connection)
                    Me._banqueTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._banqueTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._banqueTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._banqueTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._banqueTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._banqueMarTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._banqueMarTableAdapter, Me._banqueMarTableAdapter.Connection)
                    Me._banqueMarTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._banqueMarTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._banqueMarTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._banqueMarTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._banqueMarTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._c30jTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._c30jTableAdapter, Me._c30jTableAdapter.Connection)
                    Me._c30jTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._c30jTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._c30jTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._c30jTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._c30jTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._caisseTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._caisseTableAdapter, Me._caisseTableAdapter.Connection)
                    Me._caisseTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._caisseTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._caisseTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._caisseTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._caisseTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._cédantsTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._cédantsTableAdapter, Me._cédantsTableAdapter.Connection)
                    Me._cédantsTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._cédantsTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._cédantsTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._cédantsTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._cédantsTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._chequeTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._chequeTableAdapter, Me._chequeTableAdapter.Connection)
                    Me._chequeTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._chequeTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._chequeTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._chequeTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._chequeTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._circulaireTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._circulaireTableAdapter, Me._circulaireTableAdapter.Connection)
                    Me._circulaireTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._circulaireTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._circulaireTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._circulaireTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._circulaireTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._clientTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._clientTableAdapter, Me._clientTableAdapter.Connection)
                    Me._clientTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._clientTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._clientTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._clientTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._clientTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._codeBnkTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._codeBnkTableAdapter, Me._codeBnkTableAdapter.Connection)
                    Me._codeBnkTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._codeBnkTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._codeBnkTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._codeBnkTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._codeBnkTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._codeDeviceTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._codeDeviceTableAdapter, Me._codeDeviceTableAdapter.Connection)
                    Me._codeDeviceTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._codeDeviceTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._codeDeviceTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._codeDeviceTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._codeDeviceTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._courbesTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._courbesTableAdapter, Me._courbesTableAdapter.Connection)
                    Me._courbesTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._courbesTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._courbesTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._courbesTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._courbesTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._coursJTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._coursJTableAdapter, Me._coursJTableAdapter.Connection)
                    Me._coursJTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._coursJTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._coursJTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._coursJTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._coursJTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._coursJ18VALRILINTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._coursJ18VALRILINTableAdapter, Me._coursJ18VALRILINTableAdapter.Connection)
                    Me._coursJ18VALRILINTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._coursJ18VALRILINTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._coursJ18VALRILINTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._coursJ18VALRILINTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._coursJ18VALRILINTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._coursJGTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._coursJGTableAdapter, Me._coursJGTableAdapter.Connection)
                    Me._coursJGTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._coursJGTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._coursJGTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._coursJGTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._coursJGTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._defautTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._defautTableAdapter, Me._defautTableAdapter.Connection)
                    Me._defautTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._defautTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._defautTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._defautTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._defautTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._deviseTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._deviseTableAdapter, Me._deviseTableAdapter.Connection)
                    Me._deviseTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._deviseTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._deviseTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._deviseTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._deviseTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._dotationTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._dotationTableAdapter, Me._dotationTableAdapter.Connection)
                    Me._dotationTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._dotationTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._dotationTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._dotationTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._dotationTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._dotGTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._dotGTableAdapter, Me._dotGTableAdapter.Connection)
                    Me._dotGTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._dotGTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._dotGTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._dotGTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._dotGTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._dotGFTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._dotGFTableAdapter, Me._dotGFTableAdapter.Connection)
                    Me._dotGFTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._dotGFTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._dotGFTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._dotGFTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._dotGFTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._dVJTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._dVJTableAdapter, Me._dVJTableAdapter.Connection)
                    Me._dVJTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._dVJTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._dVJTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._dVJTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._dVJTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._ejournalTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._ejournalTableAdapter, Me._ejournalTableAdapter.Connection)
                    Me._ejournalTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._ejournalTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._ejournalTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._ejournalTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._ejournalTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._eMensuelTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._eMensuelTableAdapter, Me._eMensuelTableAdapter.Connection)
                    Me._eMensuelTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._eMensuelTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._eMensuelTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._eMensuelTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._eMensuelTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._etablisTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._etablisTableAdapter, Me._etablisTableAdapter.Connection)
                    Me._etablisTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._etablisTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._etablisTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._etablisTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._etablisTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._etatDotation1TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._etatDotation1TableAdapter, Me._etatDotation1TableAdapter.Connection)
                    Me._etatDotation1TableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._etatDotation1TableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._etatDotation1TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._etatDotation1TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._etatDotation1TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._etatDotation2TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._etatDotation2TableAdapter, Me._etatDotation2TableAdapter.Connection)
                    Me._etatDotation2TableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._etatDotation2TableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._etatDotation2TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._etatDotation2TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._etatDotation2TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._etatDotation3TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._etatDotation3TableAdapter, Me._etatDotation3TableAdapter.Connection)
                    Me._etatDotation3TableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._etatDotation3TableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._etatDotation3TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._etatDotation3TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._etatDotation3TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._etatDotation4TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._etatDotation4TableAdapter, Me._etatDotation4TableAdapter.Connection)
                    Me._etatDotation4TableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._etatDotation4TableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._etatDotation4TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._etatDotation4TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._etatDotation4TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._etatRecapulatTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._etatRecapulatTableAdapter, Me._etatRecapulatTableAdapter.Connection)
                    Me._etatRecapulatTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._etatRecapulatTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._etatRecapulatTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._etatRecapulatTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._etatRecapulatTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._fichstokTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._fichstokTableAdapter, Me._fichstokTableAdapter.Connection)
                    Me._fichstokTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._fichstokTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._fichstokTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._fichstokTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._fichstokTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._journalTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._journalTableAdapter, Me._journalTableAdapter.Connection)
                    Me._journalTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._journalTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._journalTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._journalTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._journalTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._journalErrTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._journalErrTableAdapter, Me._journalErrTableAdapter.Connection)
                    Me._journalErrTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._journalErrTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._journalErrTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._journalErrTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._journalErrTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._listeNoireTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._listeNoireTableAdapter, Me._listeNoireTableAdapter.Connection)
                    Me._listeNoireTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._listeNoireTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._listeNoireTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._listeNoireTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._listeNoireTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._nbreTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._nbreTableAdapter, Me._nbreTableAdapter.Connection)
                    Me._nbreTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._nbreTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._nbreTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._nbreTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._nbreTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._partTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._partTableAdapter, Me._partTableAdapter.Connection)
                    Me._partTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._partTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._partTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._partTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._partTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._paysTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._paysTableAdapter, Me._paysTableAdapter.Connection)
                    Me._paysTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._paysTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._paysTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._paysTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._paysTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._recapTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._recapTableAdapter, Me._recapTableAdapter.Connection)
                    Me._recapTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._recapTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._recapTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._recapTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._recapTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._releveATableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._releveATableAdapter, Me._releveATableAdapter.Connection)
                    Me._releveATableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._releveATableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._releveATableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._releveATableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._releveATableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._releveBnkTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._releveBnkTableAdapter, Me._releveBnkTableAdapter.Connection)
                    Me._releveBnkTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._releveBnkTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._releveBnkTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._releveBnkTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._releveBnkTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._releveVTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._releveVTableAdapter, Me._releveVTableAdapter.Connection)
                    Me._releveVTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._releveVTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._releveVTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._releveVTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._releveVTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._relMensuelAchTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._relMensuelAchTableAdapter, Me._relMensuelAchTableAdapter.Connection)
                    Me._relMensuelAchTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._relMensuelAchTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._relMensuelAchTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._relMensuelAchTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._relMensuelAchTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._relMensuelAch0TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._relMensuelAch0TableAdapter, Me._relMensuelAch0TableAdapter.Connection)
                    Me._relMensuelAch0TableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._relMensuelAch0TableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._relMensuelAch0TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._relMensuelAch0TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._relMensuelAch0TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._relMensuelVentTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._relMensuelVentTableAdapter, Me._relMensuelVentTableAdapter.Connection)
                    Me._relMensuelVentTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._relMensuelVentTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._relMensuelVentTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._relMensuelVentTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._relMensuelVentTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._relMensuelVent0TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._relMensuelVent0TableAdapter, Me._relMensuelVent0TableAdapter.Connection)
                    Me._relMensuelVent0TableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._relMensuelVent0TableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._relMensuelVent0TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._relMensuelVent0TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._relMensuelVent0TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._suivDevTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._suivDevTableAdapter, Me._suivDevTableAdapter.Connection)
                    Me._suivDevTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._suivDevTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._suivDevTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._suivDevTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._suivDevTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._table_des_erreursTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._table_des_erreursTableAdapter, Me._table_des_erreursTableAdapter.Connection)
                    Me._table_des_erreursTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._table_des_erreursTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._table_des_erreursTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._table_des_erreursTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._table_des_erreursTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tmpachatTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tmpachatTableAdapter, Me._tmpachatTableAdapter.Connection)
                    Me._tmpachatTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._tmpachatTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._tmpachatTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tmpachatTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tmpachatTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tmpBanqueTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tmpBanqueTableAdapter, Me._tmpBanqueTableAdapter.Connection)
                    Me._tmpBanqueTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._tmpBanqueTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._tmpBanqueTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tmpBanqueTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tmpBanqueTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tmpDTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tmpDTableAdapter, Me._tmpDTableAdapter.Connection)
                    Me._tmpDTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._tmpDTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._tmpDTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tmpDTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tmpDTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tmpDCTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tmpDCTableAdapter, Me._tmpDCTableAdapter.Connection)
                    Me._tmpDCTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._tmpDCTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._tmpDCTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tmpDCTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tmpDCTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tmpdeviseTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tmpdeviseTableAdapter, Me._tmpdeviseTableAdapter.Connection)
                    Me._tmpdeviseTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._tmpdeviseTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._tmpdeviseTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tmpdeviseTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tmpdeviseTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tmpventeTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tmpventeTableAdapter, Me._tmpventeTableAdapter.Connection)
                    Me._tmpventeTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._tmpventeTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._tmpventeTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tmpventeTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tmpventeTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tOTDVJTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tOTDVJTableAdapter, Me._tOTDVJTableAdapter.Connection)
                    Me._tOTDVJTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._tOTDVJTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._tOTDVJTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tOTDVJTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tOTDVJTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._utilisatTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._utilisatTableAdapter, Me._utilisatTableAdapter.Connection)
                    Me._utilisatTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._utilisatTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._utilisatTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._utilisatTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._utilisatTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._validcaisseTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._validcaisseTableAdapter, Me._validcaisseTableAdapter.Connection)
                    Me._validcaisseTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._validcaisseTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._validcaisseTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._validcaisseTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._validcaisseTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._venteTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._venteTableAdapter, Me._venteTableAdapter.Connection)
                    Me._venteTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._venteTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._venteTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._venteTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._venteTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._venteErrTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._venteErrTableAdapter, Me._venteErrTableAdapter.Connection)
                    Me._venteErrTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._venteErrTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._venteErrTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._venteErrTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._venteErrTableAdapter.Adapter)
                    End If
                End If
                '---- Mettre à jour dans l'ordre ----
                If (Me.UpdateOrder = UpdateOrderOption.UpdateInsertDelete) Then
                    result = (result + Me.UpdateUpdatedRows(dataSet, allChangedRows, allAddedRows))
                    result = (result + Me.UpdateInsertedRows(dataSet, allAddedRows))
                Else
                    result = (result + Me.UpdateInsertedRows(dataSet, allAddedRows))
                    result = (result + Me.UpdateUpdatedRows(dataSet, allChangedRows, allAddedRows))
                End If
                result = (result + Me.UpdateDeletedRows(dataSet, allChangedRows))
                '---- Valider la mise à jour ----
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
                '---- Restaurer le dataset backup | accepter les modifications en cas d'erreur ----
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
                If (Not (Me._achatTableAdapter) Is Nothing) Then
                    Me._achatTableAdapter.Connection = CType(revertConnections(Me._achatTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._achatTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._achatErrTableAdapter) Is Nothing) Then
                    Me._achatErrTableAdapter.Connection = CType(revertConnections(Me._achatErrTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._achatErrTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._attijTableAdapter) Is Nothing) Then
                    Me._attijTableAdapter.Connection = CType(revertConnections(Me._attijTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._attijTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._attijaTableAdapter) Is Nothing) Then
                    Me._attijaTableAdapter.Connection = CType(revertConnections(Me._attijaTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._attijaTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._banqueTableAdapter) Is Nothing) Then
                    Me._banqueTableAdapter.Connection = CType(revertConnections(Me._banqueTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._banqueTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._banqueMarTableAdapter) Is Nothing) Then
                    Me._banqueMarTableAdapter.Connection = CType(revertConnections(Me._banqueMarTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._banqueMarTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._c30jTableAdapter) Is Nothing) Then
                    Me._c30jTableAdapter.Connection = CType(revertConnections(Me._c30jTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._c30jTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._caisseTableAdapter) Is Nothing) Then
                    Me._caisseTableAdapter.Connection = CType(revertConnections(Me._caisseTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._caisseTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._cédantsTableAdapter) Is Nothing) Then
                    Me._cédantsTableAdapter.Connection = CType(revertConnections(Me._cédantsTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._cédantsTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._chequeTableAdapter) Is Nothing) Then
                    Me._chequeTableAdapter.Connection = CType(revertConnections(Me._chequeTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._chequeTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._circulaireTableAdapter) Is Nothing) Then
                    Me._circulaireTableAdapter.Connection = CType(revertConnections(Me._circulaireTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._circulaireTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._clientTableAdapter) Is Nothing) Then
                    Me._clientTableAdapter.Connection = CType(revertConnections(Me._clientTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._clientTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._codeBnkTableAdapter) Is Nothing) Then
                    Me._codeBnkTableAdapter.Connection = CType(revertConnections(Me._codeBnkTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._codeBnkTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._codeDeviceTableAdapter) Is Nothing) Then
                    Me._codeDeviceTableAdapter.Connection = CType(revertConnections(Me._codeDeviceTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._codeDeviceTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._courbesTableAdapter) Is Nothing) Then
                    Me._courbesTableAdapter.Connection = CType(revertConnections(Me._courbesTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._courbesTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._coursJTableAdapter) Is Nothing) Then
                    Me._coursJTableAdapter.Connection = CType(revertConnections(Me._coursJTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._coursJTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._coursJ18VALRILINTableAdapter) Is Nothing) Then
                    Me._coursJ18VALRILINTableAdapter.Connection = CType(revertConnections(Me._coursJ18VALRILINTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._coursJ18VALRILINTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._coursJGTableAdapter) Is Nothing) Then
                    Me._coursJGTableAdapter.Connection = CType(revertConnections(Me._coursJGTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._coursJGTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._defautTableAdapter) Is Nothing) Then
                    Me._defautTableAdapter.Connection = CType(revertConnections(Me._defautTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._defautTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._deviseTableAdapter) Is Nothing) Then
                    Me._deviseTableAdapter.Connection = CType(revertConnections(Me._deviseTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._deviseTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._dotationTableAdapter) Is Nothing) Then
                    Me._dotationTableAdapter.Connection = CType(revertConnections(Me._dotationTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._dotationTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._dotGTableAdapter) Is Nothing) Then
                    Me._dotGTableAdapter.Connection = CType(revertConnections(Me._dotGTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._dotGTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._dotGFTableAdapter) Is Nothing) Then
                    Me._dotGFTableAdapter.Connection = CType(revertConnections(Me._dotGFTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._dotGFTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._dVJTableAdapter) Is Nothing) Then
                    Me._dVJTableAdapter.Connection = CType(revertConnections(Me._dVJTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._dVJTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._ejournalTableAdapter) Is Nothing) Then
                    Me._ejournalTableAdapter.Connection = CType(revertConnections(Me._ejournalTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._ejournalTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._eMensuelTableAdapter) Is Nothing) Then
                    Me._eMensuelTableAdapter.Connection = CType(revertConnections(Me._eMensuelTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._eMensuelTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._etablisTableAdapter) Is Nothing) Then
                    Me._etablisTableAdapter.Connection = CType(revertConnections(Me._etablisTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._etablisTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._etatDotation1TableAdapter) Is Nothing) Then
                    Me._etatDotation1TableAdapter.Connection = CType(revertConnections(Me._etatDotation1TableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._etatDotation1TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._etatDotation2TableAdapter) Is Nothing) Then
                    Me._etatDotation2TableAdapter.Connection = CType(revertConnections(Me._etatDotation2TableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._etatDotation2TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._etatDotation3TableAdapter) Is Nothing) Then
                    Me._etatDotation3TableAdapter.Connection = CType(revertConnections(Me._etatDotation3TableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._etatDotation3TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._etatDotation4TableAdapter) Is Nothing) Then
                    Me._etatDotation4TableAdapter.Connection = CType(revertConnections(Me._etatDotation4TableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._etatDotation4TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._etatRecapulatTableAdapter) Is Nothing) Then
                    Me._etatRecapulatTableAdapter.Connection = CType(revertConnections(Me._etatRecapulatTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._etatRecapulatTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._fichstokTableAdapter) Is Nothing) Then
                    Me._fichstokTableAdapter.Connection = CType(revertConnections(Me._fichstokTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._fichstokTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._journalTableAdapter) Is Nothing) Then
                    Me._journalTableAdapter.Connection = CType(revertConnections(Me._journalTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._journalTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._journalErrTableAdapter) Is Nothing) Then
                    Me._journalErrTableAdapter.Connection = CType(revertConnections(Me._journalErrTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._journalErrTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._listeNoireTableAdapter) Is Nothing) Then
                    Me._listeNoireTableAdapter.Connection = CType(revertConnections(Me._listeNoireTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._listeNoireTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._nbreTableAdapter) Is Nothing) Then
                    Me._nbreTableAdapter.Connection = CType(revertConnections(Me._nbreTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._nbreTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._partTableAdapter) Is Nothing) Then
                    Me._partTableAdapter.Connection = CType(revertConnections(Me._partTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._partTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._paysTableAdapter) Is Nothing) Then
                    Me._paysTableAdapter.Connection = CType(revertConnections(Me._paysTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._paysTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._recapTableAdapter) Is Nothing) Then
                    Me._recapTableAdapter.Connection = CType(revertConnections(Me._recapTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._recapTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._releveATableAdapter) Is Nothing) Then
                    Me._releveATableAdapter.Connection = CType(revertConnections(Me._releveATableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._releveATableAdapter.Transaction = Nothing
                End If
                If (Not (Me._releveBnkTableAdapter) Is Nothing) Then
                    Me._releveBnkTableAdapter.Connection = CType(revertConnections(Me._releveBnkTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._releveBnkTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._releveVTableAdapter) Is Nothing) Then
                    Me._releveVTableAdapter.Connection = CType(revertConnections(Me._releveVTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._releveVTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._relMensuelAchTableAdapter) Is Nothing) Then
                    Me._relMensuelAchTableAdapter.Connection = CType(revertConnections(Me._relMensuelAchTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._relMensuelAchTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._relMensuelAch0TableAdapter) Is Nothing) Then
                    Me._relMensuelAch0TableAdapter.Connection = CType(revertConnections(Me._relMensuelAch0TableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._relMensuelAch0TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._relMensuelVentTableAdapter) Is Nothing) Then
                    Me._relMensuelVentTableAdapter.Connection = CType(revertConnections(Me._relMensuelVentTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._relMensuelVentTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._relMensuelVent0TableAdapter) Is Nothing) Then
                    Me._relMensuelVent0TableAdapter.Connection = CType(revertConnections(Me._relMensuelVent0TableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._relMensuelVent0TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._suivDevTableAdapter) Is Nothing) Then
                    Me._suivDevTableAdapter.Connection = CType(revertConnections(Me._suivDevTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._suivDevTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._table_des_erreursTableAdapter) Is Nothing) Then
                    Me._table_des_erreursTableAdapter.Connection = CType(revertConnections(Me._table_des_erreursTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._table_des_erreursTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tmpachatTableAdapter) Is Nothing) Then
                    Me._tmpachatTableAdapter.Connection = CType(revertConnections(Me._tmpachatTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._tmpachatTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tmpBanqueTableAdapter) Is Nothing) Then
                    Me._tmpBanqueTableAdapter.Connection = CType(revertConnections(Me._tmpBanqueTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._tmpBanqueTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tmpDTableAdapter) Is Nothing) Then
                    Me._tmpDTableAdapter.Connection = CType(revertConnections(Me._tmpDTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._tmpDTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tmpDCTableAdapter) Is Nothing) Then
                    Me._tmpDCTableAdapter.Connection = CType(revertConnections(Me._tmpDCTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._tmpDCTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tmpdeviseTableAdapter) Is Nothing) Then
                    Me._tmpdeviseTableAdapter.Connection = CType(revertConnections(Me._tmpdeviseTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._tmpdeviseTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tmpventeTableAdapter) Is Nothing) Then
                    Me._tmpventeTableAdapter.Connection = CType(revertConnections(Me._tmpventeTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._tmpventeTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tOTDVJTableAdapter) Is Nothing) Then
                    Me._tOTDVJTableAdapter.Connection = CType(revertConnections(Me._tOTDVJTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._tOTDVJTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._utilisatTableAdapter) Is Nothing) Then
                    Me._utilisatTableAdapter.Connection = CType(revertConnections(Me._utilisatTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._utilisatTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._validcaisseTableAdapter) Is Nothing) Then
                    Me._validcaisseTableAdapter.Connection = CType(revertConnections(Me._validcaisseTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._validcaisseTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._venteTableAdapter) Is Nothing) Then
                    Me._venteTableAdapter.Connection = CType(revertConnections(Me._venteTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._venteTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._venteErrTableAdapter) Is Nothing) Then
                    Me._venteErrTableAdapter.Connection = CType(revertConnections(Me._venteErrTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._venteErrTableAdapter.Transaction = Nothing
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
