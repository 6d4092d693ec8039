Namespace ChangeGDataSetTableAdapters
    
    Partial Public Class TmpventeTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal Opération As Global.System.Nullable(Of Double), ByVal NumBorderau As Global.System.Nullable(Of Double), ByVal Client As String, ByVal Pièce As String, ByVal NatureDevise As String, ByVal NatureDotation As String, ByVal MontantDevise As Global.System.Nullable(Of Double), ByVal MontantAcheté As Global.System.Nullable(Of Double), ByVal CoursAppliqué As Global.System.Nullable(Of Double), ByVal ContreValDH As Global.System.Nullable(Of Double), ByVal Total As Global.System.Nullable(Of Double), ByVal Cédants As String, ByVal NatDotation As String, ByVal CodeDot As String, ByVal MontantVendu As Global.System.Nullable(Of Double), ByVal DateO As Global.System.Nullable(Of Date), ByVal Ordre As Global.System.Nullable(Of Byte), ByVal Caisse As Global.System.Nullable(Of Double), ByVal Caisseinit As Global.System.Nullable(Of Double), ByVal Lieu As String, ByVal Autorite As String, ByVal Nationalite As String, ByVal Pays As String, ByVal Utilisateur As String, ByVal NR As Boolean, ByVal Rachat As String, ByVal Heure As Global.System.Nullable(Of Date), ByVal CoursA As Global.System.Nullable(Of Double), ByVal Mineur As String, ByVal CNI As String, ByVal CND As Global.System.Nullable(Of Byte), ByVal NID As String, ByVal RAN As String, ByVal RAD As Global.System.Nullable(Of Date), ByVal NumBT As String, ByVal CodePays As String, ByVal Adresse As String, ByVal CodeD As String, ByVal Err As Boolean, ByVal AdressEtab As String, ByVal NomEtab As String, ByVal NumAutorise As String, ByVal VilleEtab As String, ByVal Tél As String, ByVal Fax As String, ByVal RC As String, ByVal _IF As String, ByVal ICE As String, ByVal Patente As String, ByVal CNSS As String, ByVal Compte As String, ByVal Capital As Global.System.Nullable(Of Double)) As Integer
            If (Opération.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(Opération.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (NumBorderau.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(NumBorderau.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (Client Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(Client,String)
            End If
            If (Pièce Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(Pièce,String)
            End If
            If (NatureDevise Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(NatureDevise,String)
            End If
            If (NatureDotation Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(NatureDotation,String)
            End If
            If (MontantDevise.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(MontantDevise.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (MontantAcheté.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(MontantAcheté.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (CoursAppliqué.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(CoursAppliqué.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (ContreValDH.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(ContreValDH.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (Total.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(Total.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (Cédants Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(Cédants,String)
            End If
            If (NatDotation Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(NatDotation,String)
            End If
            If (CodeDot Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(CodeDot,String)
            End If
            If (MontantVendu.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(MontantVendu.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (DateO.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(DateO.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (Ordre.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(Ordre.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (Caisse.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(Caisse.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (Caisseinit.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(Caisseinit.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (Lieu Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(Lieu,String)
            End If
            If (Autorite Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(Autorite,String)
            End If
            If (Nationalite Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(Nationalite,String)
            End If
            If (Pays Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(Pays,String)
            End If
            If (Utilisateur Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(Utilisateur,String)
            End If
            Me.Adapter.InsertCommand.Parameters(24).Value = CType(NR,Boolean)
            If (Rachat Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(Rachat,String)
            End If
            If (Heure.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(Heure.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (CoursA.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(CoursA.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (Mineur Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(Mineur,String)
            End If
            If (CNI Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(CNI,String)
            End If
            If (CND.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(CND.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (NID Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(NID,String)
            End If
            If (RAN Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(RAN,String)
            End If
            If (RAD.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(RAD.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (NumBT Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(NumBT,String)
            End If
            If (CodePays Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(CodePays,String)
            End If
            If (Adresse Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(Adresse,String)
            End If
            If (CodeD Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(CodeD,String)
            End If
            Me.Adapter.InsertCommand.Parameters(38).Value = CType(Err,Boolean)
            If (AdressEtab Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(AdressEtab,String)
            End If
            If (NomEtab Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(NomEtab,String)
            End If
            If (NumAutorise Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(NumAutorise,String)
            End If
            If (VilleEtab Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(VilleEtab,String)
            End If
            If (Tél Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(Tél,String)
            End If
            If (Fax Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(Fax,String)
            End If
            If (RC Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(RC,String)
            End If
            If (_IF Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(_IF,String)
            End If
            If (ICE Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(47).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(ICE,String)
            End If
            If (Patente Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(48).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(Patente,String)
            End If
            If (CNSS Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(49).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(CNSS,String)
            End If
            If (Compte Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(50).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = CType(Compte,String)
            End If
            If (Capital.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(51).Value = CType(Capital.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(51).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
        
    End Class
    
End Namespace
