Option Strict Off
Option Explicit On

Namespace ChangeGDataSetTableAdapters
    
    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component
        
        Private _achatTableAdapter As AchatTableAdapter
        
        Private _achatErrTableAdapter As AchatErrTableAdapter
        
        Private _attijTableAdapter As AttijTableAdapter
        
        Private _attijaTableAdapter As AttijaTableAdapter
        
        Private _banqueTableAdapter As BanqueTableAdapter
        
        Private _banqueMarTableAdapter As BanqueMarTableAdapter
        
        Private _c30jTableAdapter As C30jTableAdapter
        
        Private _caisseTableAdapter As CaisseTableAdapter
        
        Private _cédantsTableAdapter As CédantsTableAdapter
        
        Private _chequeTableAdapter As ChequeTableAdapter
        
        Private _circulaireTableAdapter As CirculaireTableAdapter
        
        Private _clientTableAdapter As ClientTableAdapter
        
        Private _codeBnkTableAdapter As CodeBnkTableAdapter
        
        Private _codeDeviceTableAdapter As CodeDeviceTableAdapter
        
        Private _courbesTableAdapter As CourbesTableAdapter
        
        Private _coursJTableAdapter As CoursJTableAdapter
        
        Private _coursJ18VALRILINTableAdapter As CoursJ18VALRILINTableAdapter
        
        Private _coursJGTableAdapter As CoursJGTableAdapter
        
        Private _defautTableAdapter As defautTableAdapter
        
        Private _deviseTableAdapter As deviseTableAdapter
        
        Private _dotationTableAdapter As DotationTableAdapter
        
        Private _dotGTableAdapter As DotGTableAdapter
        
        Private _dotGFTableAdapter As DotGFTableAdapter
        
        Private _dVJTableAdapter As DVJTableAdapter
        
        Private _ejournalTableAdapter As EjournalTableAdapter
        
        Private _eMensuelTableAdapter As EMensuelTableAdapter
        
        Private _etablisTableAdapter As etablisTableAdapter
        
        Private _etatDotation1TableAdapter As EtatDotation1TableAdapter
        
        Private _etatDotation2TableAdapter As EtatDotation2TableAdapter
        
        Private _etatDotation3TableAdapter As EtatDotation3TableAdapter
        
        Private _etatDotation4TableAdapter As EtatDotation4TableAdapter
        
        Private _etatRecapulatTableAdapter As EtatRecapulatTableAdapter
        
        Private _fichstokTableAdapter As fichstokTableAdapter
        
        Private _journalTableAdapter As JournalTableAdapter
        
        Private _journalErrTableAdapter As JournalErrTableAdapter
        
        Private _listeNoireTableAdapter As ListeNoireTableAdapter
        
        Private _nbreTableAdapter As NbreTableAdapter
        
        Private _partTableAdapter As PartTableAdapter
        
        Private _paysTableAdapter As PaysTableAdapter
        
        Private _recapTableAdapter As RecapTableAdapter
        
        Private _releveATableAdapter As ReleveATableAdapter
        
        Private _releveBnkTableAdapter As ReleveBnkTableAdapter
        
        Private _releveVTableAdapter As ReleveVTableAdapter
        
        Private _relMensuelAchTableAdapter As RelMensuelAchTableAdapter
        
        Private _relMensuelAch0TableAdapter As RelMensuelAch0TableAdapter
        
        Private _relMensuelVentTableAdapter As RelMensuelVentTableAdapter
        
        Private _relMensuelVent0TableAdapter As RelMensuelVent0TableAdapter
        
        Private _suivDevTableAdapter As SuivDevTableAdapter
        
        Private _table_des_erreursTableAdapter As Table_des_erreursTableAdapter
        
        Private _tmpachatTableAdapter As TmpachatTableAdapter
        
        Private _tmpBanqueTableAdapter As TmpBanqueTableAdapter
        
        Private _tmpDTableAdapter As tmpDTableAdapter
        
        Private _tmpDCTableAdapter As tmpDCTableAdapter
        
        Private _tmpdeviseTableAdapter As tmpdeviseTableAdapter
        
        Private _tmpventeTableAdapter As TmpventeTableAdapter
        
        Private _tOTDVJTableAdapter As TOTDVJTableAdapter
        
        Private _utilisatTableAdapter As utilisatTableAdapter
        
        Private _validcaisseTableAdapter As validcaisseTableAdapter
        
        Private _venteTableAdapter As VenteTableAdapter
        
        Private _venteErrTableAdapter As VenteErrTableAdapter
        
        Private _connection As Global.System.Data.IDbConnection
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public Property Connection() As Global.System.Data.IDbConnection
            Get
                If (Not (Me._connection) Is Nothing) Then
                    Return Me._connection
                End If
                If ((Not (Me._achatTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._achatTableAdapter.Connection) Is Nothing)) Then
                    Return Me._achatTableAdapter.Connection
                End If
                If ((Not (Me._achatErrTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._achatErrTableAdapter.Connection) Is Nothing)) Then
                    Return Me._achatErrTableAdapter.Connection
                End If
                If ((Not (Me._attijTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._attijTableAdapter.Connection) Is Nothing)) Then
                    Return Me._attijTableAdapter.Connection
                End If
                If ((Not (Me._attijaTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._attijaTableAdapter.Connection) Is Nothing)) Then
                    Return Me._attijaTableAdapter.Connection
                End If
                If ((Not (Me._banqueTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._banqueTableAdapter.Connection) Is Nothing)) Then
                    Return Me._banqueTableAdapter.Connection
                End If
                If ((Not (Me._banqueMarTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._banqueMarTableAdapter.Connection) Is Nothing)) Then
                    Return Me._banqueMarTableAdapter.Connection
                End If
                If ((Not (Me._c30jTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._c30jTableAdapter.Connection) Is Nothing)) Then
                    Return Me._c30jTableAdapter.Connection
                End If
                If ((Not (Me._caisseTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._caisseTableAdapter.Connection) Is Nothing)) Then
                    Return Me._caisseTableAdapter.Connection
                End If
                If ((Not (Me._cédantsTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._cédantsTableAdapter.Connection) Is Nothing)) Then
                    Return Me._cédantsTableAdapter.Connection
                End If
                If ((Not (Me._chequeTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._chequeTableAdapter.Connection) Is Nothing)) Then
                    Return Me._chequeTableAdapter.Connection
                End If
                If ((Not (Me._circulaireTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._circulaireTableAdapter.Connection) Is Nothing)) Then
                    Return Me._circulaireTableAdapter.Connection
                End If
                If ((Not (Me._clientTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._clientTableAdapter.Connection) Is Nothing)) Then
                    Return Me._clientTableAdapter.Connection
                End If
                If ((Not (Me._codeBnkTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._codeBnkTableAdapter.Connection) Is Nothing)) Then
                    Return Me._codeBnkTableAdapter.Connection
                End If
                If ((Not (Me._codeDeviceTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._codeDeviceTableAdapter.Connection) Is Nothing)) Then
                    Return Me._codeDeviceTableAdapter.Connection
                End If
                If ((Not (Me._courbesTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._courbesTableAdapter.Connection) Is Nothing)) Then
                    Return Me._courbesTableAdapter.Connection
                End If
                If ((Not (Me._coursJTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._coursJTableAdapter.Connection) Is Nothing)) Then
                    Return Me._coursJTableAdapter.Connection
                End If
                If ((Not (Me._coursJ18VALRILINTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._coursJ18VALRILINTableAdapter.Connection) Is Nothing)) Then
                    Return Me._coursJ18VALRILINTableAdapter.Connection
                End If
                If ((Not (Me._coursJGTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._coursJGTableAdapter.Connection) Is Nothing)) Then
                    Return Me._coursJGTableAdapter.Connection
                End If
                If ((Not (Me._defautTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._defautTableAdapter.Connection) Is Nothing)) Then
                    Return Me._defautTableAdapter.Connection
                End If
                If ((Not (Me._deviseTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._deviseTableAdapter.Connection) Is Nothing)) Then
                    Return Me._deviseTableAdapter.Connection
                End If
                If ((Not (Me._dotationTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._dotationTableAdapter.Connection) Is Nothing)) Then
                    Return Me._dotationTableAdapter.Connection
                End If
                If ((Not (Me._dotGTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._dotGTableAdapter.Connection) Is Nothing)) Then
                    Return Me._dotGTableAdapter.Connection
                End If
                If ((Not (Me._dotGFTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._dotGFTableAdapter.Connection) Is Nothing)) Then
                    Return Me._dotGFTableAdapter.Connection
                End If
                If ((Not (Me._dVJTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._dVJTableAdapter.Connection) Is Nothing)) Then
                    Return Me._dVJTableAdapter.Connection
                End If
                If ((Not (Me._ejournalTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._ejournalTableAdapter.Connection) Is Nothing)) Then
                    Return Me._ejournalTableAdapter.Connection
                End If
                If ((Not (Me._eMensuelTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._eMensuelTableAdapter.Connection) Is Nothing)) Then
                    Return Me._eMensuelTableAdapter.Connection
                End If
                If ((Not (Me._etablisTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._etablisTableAdapter.Connection) Is Nothing)) Then
                    Return Me._etablisTableAdapter.Connection
                End If
                If ((Not (Me._etatDotation1TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._etatDotation1TableAdapter.Connection) Is Nothing)) Then
                    Return Me._etatDotation1TableAdapter.Connection
                End If
                If ((Not (Me._etatDotation2TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._etatDotation2TableAdapter.Connection) Is Nothing)) Then
                    Return Me._etatDotation2TableAdapter.Connection
                End If
                If ((Not (Me._etatDotation3TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._etatDotation3TableAdapter.Connection) Is Nothing)) Then
                    Return Me._etatDotation3TableAdapter.Connection
                End If
                If ((Not (Me._etatDotation4TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._etatDotation4TableAdapter.Connection) Is Nothing)) Then
                    Return Me._etatDotation4TableAdapter.Connection
                End If
                If ((Not (Me._etatRecapulatTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._etatRecapulatTableAdapter.Connection) Is Nothing)) Then
                    Return Me._etatRecapulatTableAdapter.Connection
                End If
                If ((Not (Me._fichstokTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._fichstokTableAdapter.Connection) Is Nothing)) Then
                    Return Me._fichstokTableAdapter.Connection
                End If
                If ((Not (Me._journalTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._journalTableAdapter.Connection) Is Nothing)) Then
                    Return Me._journalTableAdapter.Connection
                End If
                If ((Not (Me._journalErrTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._journalErrTableAdapter.Connection) Is Nothing)) Then
                    Return Me._journalErrTableAdapter.Connection
                End If
                If ((Not (Me._listeNoireTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._listeNoireTableAdapter.Connection) Is Nothing)) Then
                    Return Me._listeNoireTableAdapter.Connection
                End If
                If ((Not (Me._nbreTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._nbreTableAdapter.Connection) Is Nothing)) Then
                    Return Me._nbreTableAdapter.Connection
                End If
                If ((Not (Me._partTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._partTableAdapter.Connection) Is Nothing)) Then
                    Return Me._partTableAdapter.Connection
                End If
                If ((Not (Me._paysTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._paysTableAdapter.Connection) Is Nothing)) Then
                    Return Me._paysTableAdapter.Connection
                End If
                If ((Not (Me._recapTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._recapTableAdapter.Connection) Is Nothing)) Then
                    Return Me._recapTableAdapter.Connection
                End If
                If ((Not (Me._releveATableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._releveATableAdapter.Connection) Is Nothing)) Then
                    Return Me._releveATableAdapter.Connection
                End If
                If ((Not (Me._releveBnkTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._releveBnkTableAdapter.Connection) Is Nothing)) Then
                    Return Me._releveBnkTableAdapter.Connection
                End If
                If ((Not (Me._releveVTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._releveVTableAdapter.Connection) Is Nothing)) Then
                    Return Me._releveVTableAdapter.Connection
                End If
                If ((Not (Me._relMensuelAchTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._relMensuelAchTableAdapter.Connection) Is Nothing)) Then
                    Return Me._relMensuelAchTableAdapter.Connection
                End If
                If ((Not (Me._relMensuelAch0TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._relMensuelAch0TableAdapter.Connection) Is Nothing)) Then
                    Return Me._relMensuelAch0TableAdapter.Connection
                End If
                If ((Not (Me._relMensuelVentTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._relMensuelVentTableAdapter.Connection) Is Nothing)) Then
                    Return Me._relMensuelVentTableAdapter.Connection
                End If
                If ((Not (Me._relMensuelVent0TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._relMensuelVent0TableAdapter.Connection) Is Nothing)) Then
                    Return Me._relMensuelVent0TableAdapter.Connection
                End If
                If ((Not (Me._suivDevTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._suivDevTableAdapter.Connection) Is Nothing)) Then
                    Return Me._suivDevTableAdapter.Connection
                End If
                If ((Not (Me._table_des_erreursTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._table_des_erreursTableAdapter.Connection) Is Nothing)) Then
                    Return Me._table_des_erreursTableAdapter.Connection
                End If
                If ((Not (Me._tmpachatTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tmpachatTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tmpachatTableAdapter.Connection
                End If
                If ((Not (Me._tmpBanqueTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tmpBanqueTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tmpBanqueTableAdapter.Connection
                End If
                If ((Not (Me._tmpDTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tmpDTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tmpDTableAdapter.Connection
                End If
                If ((Not (Me._tmpDCTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tmpDCTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tmpDCTableAdapter.Connection
                End If
                If ((Not (Me._tmpdeviseTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tmpdeviseTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tmpdeviseTableAdapter.Connection
                End If
                If ((Not (Me._tmpventeTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tmpventeTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tmpventeTableAdapter.Connection
                End If
                If ((Not (Me._tOTDVJTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tOTDVJTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tOTDVJTableAdapter.Connection
                End If
                If ((Not (Me._utilisatTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._utilisatTableAdapter.Connection) Is Nothing)) Then
                    Return Me._utilisatTableAdapter.Connection
                End If
                If ((Not (Me._validcaisseTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._validcaisseTableAdapter.Connection) Is Nothing)) Then
                    Return Me._validcaisseTableAdapter.Connection
                End If
                If ((Not (Me._venteTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._venteTableAdapter.Connection) Is Nothing)) Then
                    Return Me._venteTableAdapter.Connection
                End If
                If ((Not (Me._venteErrTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._venteErrTableAdapter.Connection) Is Nothing)) Then
                    Return Me._venteErrTableAdapter.Connection
                End If
                Return Nothing
            End Get
            Set
                Me._connection = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property TableAdapterInstanceCount() As Integer
            Get
                Dim count As Integer = 0
                If (Not (Me._achatTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._achatErrTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._attijTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._attijaTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._banqueTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._banqueMarTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._c30jTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._caisseTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._cédantsTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._chequeTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._circulaireTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._clientTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._codeBnkTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._codeDeviceTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._courbesTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._coursJTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._coursJ18VALRILINTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._coursJGTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._defautTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._deviseTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._dotationTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._dotGTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._dotGFTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._dVJTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._ejournalTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._eMensuelTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._etablisTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._etatDotation1TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._etatDotation2TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._etatDotation3TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._etatDotation4TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._etatRecapulatTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._fichstokTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._journalTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._journalErrTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._listeNoireTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._nbreTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._partTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._paysTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._recapTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._releveATableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._releveBnkTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._releveVTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._relMensuelAchTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._relMensuelAch0TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._relMensuelVentTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._relMensuelVent0TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._suivDevTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._table_des_erreursTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tmpachatTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tmpBanqueTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tmpDTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tmpDCTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tmpdeviseTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tmpventeTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tOTDVJTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._utilisatTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._validcaisseTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._venteTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._venteErrTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                Return count
            End Get
        End Property
        
    End Class
    
End Namespace
