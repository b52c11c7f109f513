Namespace WebMail2ContactDataSetTableAdapters
    
    Partial Public Class FieldMappingsTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal ProfileName As String, ByVal Subject As String, ByVal SubjectAttrib As String, ByVal ToEmail As String, ByVal ToEmailAttrib As String, ByVal ToEmailName As String, ByVal ToEmailNameAttrib As String, ByVal FromEmail As String, ByVal FromEmailAttrib As String, ByVal FromEmailName As String, ByVal FromEmailNameAttrib As String, ByVal FilterBody As String, ByVal FilterBodyAttrib As String, ByVal ContactFolderName As String, ByVal ContactFolderEntryID As String, ByVal ContactFolderStoreID As String, ByVal eMailFolderName As String, ByVal eMailFolderEntryID As String, ByVal eMailFolderStoreID As String, ByVal Name As String, ByVal NameAttrib As String, ByVal eMail As String, ByVal eMailAttrib As String, ByVal Address1 As String, ByVal Address1Attrib As String, ByVal Address2 As String, ByVal Address2Attrib As String, ByVal City As String, ByVal CityAttrib As String, ByVal State As String, ByVal StateAttrib As String, ByVal Zip As String, ByVal ZipAttrib As String, ByVal Phone As String, ByVal PhoneAttrib As String, ByVal Comments As String, ByVal CommentsAttrib As String, ByVal UserFieldName1 As String, ByVal UserFieldName2 As String, ByVal UserFieldName3 As String, ByVal UserFieldName4 As String, ByVal UserFieldName5 As String, ByVal UserFieldName6 As String, ByVal UserFieldName7 As String, ByVal UserFieldName8 As String, ByVal UserFieldName9 As String, ByVal UserFieldName0 As String, ByVal UserFieldOutlookMap1 As String, ByVal UserFieldOutlookMap1Attrib As String, ByVal UserFieldOutlookMap2 As String, ByVal UserFieldOutlookMap2Attrib As String, ByVal UserFieldOutlookMap3 As String, ByVal UserFieldOutlookMap3Attrib As String, ByVal UserFieldOutlookMap4 As String, ByVal UserFieldOutlookMap4Attrib As String, ByVal UserFieldOutlookMap5 As String, ByVal UserFieldOutlookMap5Attrib As String, ByVal UserFieldOutlookMap6 As String, ByVal UserFieldOutlookMap6Attrib As String, ByVal UserFieldOutlookMap7 As String, ByVal UserFieldOutlookMap7Attrib As String, ByVal UserFieldOutlookMap8 As String, ByVal UserFieldOutlookMap8Attrib As String, ByVal UserFieldOutlookMap9 As String, ByVal UserFieldOutlookMap9Attrib As String, ByVal UserFieldOutlookMap0 As String, ByVal UserFieldOutlookMap0Attrib As String, ByVal UseSenderEmail As Boolean, ByVal Address1EOSText As String, ByVal Address2EOSText As String, ByVal CityEOSText As String, ByVal CommentsEOSText As String, ByVal NameEOSText As String, ByVal PhoneEOSText As String, ByVal StateEOSText As String, ByVal SubjectMappedTo As String, ByVal UserFieldOutlookMap0EOSText As String, ByVal UserFieldOutlookMap1EOSText As String, ByVal UserFieldOutlookMap2EOSText As String, ByVal UserFieldOutlookMap3EOSText As String, ByVal UserFieldOutlookMap4EOSText As String, ByVal UserFieldOutlookMap5EOSText As String, ByVal UserFieldOutlookMap6EOSText As String, ByVal UserFieldOutlookMap7EOSText As String, ByVal UserFieldOutlookMap8EOSText As String, ByVal UserFieldOutlookMap9EOSText As String, ByVal ZipEOSText As String, ByVal eMailAttribEOSText As String, ByVal LName As String, ByVal LNameAttrib As String, ByVal LNameEOSText As String, ByVal SplitName As Boolean, ByVal Category As String, ByVal SMS As Boolean, ByVal NoticeEmail As String, ByVal ActiveProfile As Boolean, ByVal AttachVCard As Boolean, ByVal AddressType As String, ByVal MessageClass As String, ByVal Original_ProfileName As String, ByVal Original_Subject As String, ByVal Original_SubjectAttrib As String, ByVal Original_ToEmail As String, ByVal Original_ToEmailAttrib As String, ByVal Original_ToEmailName As String, ByVal Original_ToEmailNameAttrib As String, ByVal Original_FromEmail As String, ByVal Original_FromEmailAttrib As String, ByVal Original_FromEmailName As String, ByVal Original_FromEmailNameAttrib As String, ByVal Original_FilterBody As String, ByVal Original_FilterBodyAttrib As String, ByVal Original_ContactFolderName As String, ByVal Original_ContactFolderEntryID As String, ByVal Original_eMailFolderName As String, ByVal Original_eMailFolderEntryID As String, ByVal Original_Name As String, ByVal Original_NameAttrib As String, ByVal Original_eMail As String, ByVal Original_eMailAttrib As String, ByVal Original_Address1 As String, ByVal Original_Address1Attrib As String, ByVal Original_Address2 As String, ByVal Original_Address2Attrib As String, ByVal Original_City As String, ByVal Original_CityAttrib As String, ByVal Original_State As String, ByVal Original_StateAttrib As String, ByVal Original_Zip As String, ByVal Original_ZipAttrib As String, ByVal Original_Phone As String, ByVal Original_PhoneAttrib As String, ByVal Original_Comments As String, ByVal Original_CommentsAttrib As String, ByVal Original_UserFieldName1 As String, ByVal Original_UserFieldName2 As String, ByVal Original_UserFieldName3 As String, ByVal Original_UserFieldName4 As String, ByVal Original_UserFieldName5 As String, ByVal Original_UserFieldName6 As String, ByVal Original_UserFieldName7 As String, ByVal Original_UserFieldName8 As String, ByVal Original_UserFieldName9 As String, ByVal Original_UserFieldName0 As String, ByVal Original_UserFieldOutlookMap1 As String, ByVal Original_UserFieldOutlookMap1Attrib As String, ByVal Original_UserFieldOutlookMap2 As String, ByVal Original_UserFieldOutlookMap2Attrib As String, ByVal Original_UserFieldOutlookMap3 As String, ByVal Original_UserFieldOutlookMap3Attrib As String, ByVal Original_UserFieldOutlookMap4 As String, ByVal Original_UserFieldOutlookMap4Attrib As String, ByVal Original_UserFieldOutlookMap5 As String, ByVal Original_UserFieldOutlookMap5Attrib As String, ByVal Original_UserFieldOutlookMap6 As String, ByVal Original_UserFieldOutlookMap6Attrib As String, ByVal Original_UserFieldOutlookMap7 As String, ByVal Original_UserFieldOutlookMap7Attrib As String, ByVal Original_UserFieldOutlookMap8 As String, ByVal Original_UserFieldOutlookMap8Attrib As String, ByVal Original_UserFieldOutlookMap9 As String, ByVal Original_UserFieldOutlookMap9Attrib As String, ByVal Original_UserFieldOutlookMap0 As String, ByVal Original_UserFieldOutlookMap0Attrib As String, ByVal Original_UseSenderEmail As Boolean, ByVal Original_Address1EOSText As String, ByVal Original_Address2EOSText As String, ByVal Original_CityEOSText As String, ByVal Original_CommentsEOSText As String, ByVal Original_NameEOSText As String, ByVal Original_PhoneEOSText As String, ByVal Original_StateEOSText As String, ByVal Original_SubjectMappedTo As String, ByVal Original_UserFieldOutlookMap0EOSText As String, ByVal Original_UserFieldOutlookMap1EOSText As String, ByVal Original_UserFieldOutlookMap2EOSText As String, ByVal Original_UserFieldOutlookMap3EOSText As String, ByVal Original_UserFieldOutlookMap4EOSText As String, ByVal Original_UserFieldOutlookMap5EOSText As String, ByVal Original_UserFieldOutlookMap6EOSText As String, ByVal Original_UserFieldOutlookMap7EOSText As String, ByVal Original_UserFieldOutlookMap8EOSText As String, ByVal Original_UserFieldOutlookMap9EOSText As String, ByVal Original_ZipEOSText As String, ByVal Original_eMailAttribEOSText As String, ByVal Original_LName As String, ByVal Original_LNameAttrib As String, ByVal Original_LNameEOSText As String, ByVal Original_SplitName As Boolean, ByVal Original_Category As String, ByVal Original_SMS As Boolean, ByVal Original_NoticeEmail As String, ByVal Original_ActiveProfile As Boolean, ByVal Original_AttachVCard As Boolean, ByVal Original_AddressType As String, ByVal Original_MessageClass As String) As Integer
            If (ProfileName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(ProfileName, String)
            End If
            If (Subject Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(Subject, String)
            End If
            If (SubjectAttrib Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(SubjectAttrib, String)
            End If
            If (ToEmail Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(ToEmail, String)
            End If
            If (ToEmailAttrib Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(ToEmailAttrib, String)
            End If
            If (ToEmailName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(ToEmailName, String)
            End If
            If (ToEmailNameAttrib Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(ToEmailNameAttrib, String)
            End If
            If (FromEmail Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(FromEmail, String)
            End If
            If (FromEmailAttrib Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(FromEmailAttrib, String)
            End If
            If (FromEmailName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(FromEmailName, String)
            End If
            If (FromEmailNameAttrib Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(FromEmailNameAttrib, String)
            End If
            If (FilterBody Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(FilterBody, String)
            End If
            If (FilterBodyAttrib Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(FilterBodyAttrib, String)
            End If
            If (ContactFolderName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(ContactFolderName, String)
            End If
            If (ContactFolderEntryID Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(ContactFolderEntryID, String)
            End If
            If (ContactFolderStoreID Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(ContactFolderStoreID, String)
            End If
            If (eMailFolderName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(eMailFolderName, String)
            End If
            If (eMailFolderEntryID Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(eMailFolderEntryID, String)
            End If
            If (eMailFolderStoreID Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(eMailFolderStoreID, String)
            End If
            If (Name Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Name, String)
            End If
            If (NameAttrib Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(NameAttrib, String)
            End If
            If (eMail Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(eMail, String)
            End If
            If (eMailAttrib Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(22).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(eMailAttrib, String)
            End If
            If (Address1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(23).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(Address1, String)
            End If
            If (Address1Attrib Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(24).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(Address1Attrib, String)
            End If
            If (Address2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(25).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(Address2, String)
            End If
            If (Address2Attrib Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(26).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(Address2Attrib, String)
            End If
            If (City Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(27).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(City, String)
            End If
            If (CityAttrib Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(28).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(CityAttrib, String)
            End If
            If (State Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(29).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(State, String)
            End If
            If (StateAttrib Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(30).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(StateAttrib, String)
            End If
            If (Zip Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(31).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(Zip, String)
            End If
            If (ZipAttrib Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(32).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(ZipAttrib, String)
            End If
            If (Phone Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(33).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(Phone, String)
            End If
            If (PhoneAttrib Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(34).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(PhoneAttrib, String)
            End If
            If (Comments Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(35).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(Comments, String)
            End If
            If (CommentsAttrib Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(36).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(CommentsAttrib, String)
            End If
            If (UserFieldName1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(37).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(UserFieldName1, String)
            End If
            If (UserFieldName2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(38).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(UserFieldName2, String)
            End If
            If (UserFieldName3 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(39).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(UserFieldName3, String)
            End If
            If (UserFieldName4 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(40).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(UserFieldName4, String)
            End If
            If (UserFieldName5 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(41).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(UserFieldName5, String)
            End If
            If (UserFieldName6 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(42).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(UserFieldName6, String)
            End If
            If (UserFieldName7 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(43).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(UserFieldName7, String)
            End If
            If (UserFieldName8 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(44).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(UserFieldName8, String)
            End If
            If (UserFieldName9 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(45).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(UserFieldName9, String)
            End If
            If (UserFieldName0 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(46).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(UserFieldName0, String)
            End If
            If (UserFieldOutlookMap1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(47).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(UserFieldOutlookMap1, String)
            End If
            If (UserFieldOutlookMap1Attrib Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(48).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(UserFieldOutlookMap1Attrib, String)
            End If
            If (UserFieldOutlookMap2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(49).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(UserFieldOutlookMap2, String)
            End If
            If (UserFieldOutlookMap2Attrib Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(50).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(UserFieldOutlookMap2Attrib, String)
            End If
            If (UserFieldOutlookMap3 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(51).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(UserFieldOutlookMap3, String)
            End If
            If (UserFieldOutlookMap3Attrib Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(52).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(52).Value = CType(UserFieldOutlookMap3Attrib, String)
            End If
            If (UserFieldOutlookMap4 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(53).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(UserFieldOutlookMap4, String)
            End If
            If (UserFieldOutlookMap4Attrib Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(54).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(54).Value = CType(UserFieldOutlookMap4Attrib, String)
            End If
            If (UserFieldOutlookMap5 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(55).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(UserFieldOutlookMap5, String)
            End If
            If (UserFieldOutlookMap5Attrib Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(56).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(56).Value = CType(UserFieldOutlookMap5Attrib, String)
            End If
            If (UserFieldOutlookMap6 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(57).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(UserFieldOutlookMap6, String)
            End If
            If (UserFieldOutlookMap6Attrib Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(58).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(58).Value = CType(UserFieldOutlookMap6Attrib, String)
            End If
            If (UserFieldOutlookMap7 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(59).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(UserFieldOutlookMap7, String)
            End If
            If (UserFieldOutlookMap7Attrib Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(60).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(60).Value = CType(UserFieldOutlookMap7Attrib, String)
            End If
            If (UserFieldOutlookMap8 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(61).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(UserFieldOutlookMap8, String)
            End If
            If (UserFieldOutlookMap8Attrib Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(62).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(62).Value = CType(UserFieldOutlookMap8Attrib, String)
            End If
            If (UserFieldOutlookMap9 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(63).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(UserFieldOutlookMap9, String)
            End If
            If (UserFieldOutlookMap9Attrib Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(64).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(64).Value = CType(UserFieldOutlookMap9Attrib, String)
            End If
            If (UserFieldOutlookMap0 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(65).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(UserFieldOutlookMap0, String)
            End If
            If (UserFieldOutlookMap0Attrib Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(66).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(66).Value = CType(UserFieldOutlookMap0Attrib, String)
            End If
            Me.Adapter.UpdateCommand.Parameters(67).Value = CType(UseSenderEmail, Boolean)
            If (Address1EOSText Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(68).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(68).Value = CType(Address1EOSText, String)
            End If
            If (Address2EOSText Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(69).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(Address2EOSText, String)
            End If
            If (CityEOSText Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(70).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(70).Value = CType(CityEOSText, String)
            End If
            If (CommentsEOSText Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(71).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(CommentsEOSText, String)
            End If
            If (NameEOSText Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(72).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(72).Value = CType(NameEOSText, String)
            End If
            If (PhoneEOSText Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(73).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(PhoneEOSText, String)
            End If
            If (StateEOSText Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(74).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(74).Value = CType(StateEOSText, String)
            End If
            If (SubjectMappedTo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(75).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(75).Value = CType(SubjectMappedTo, String)
            End If
            If (UserFieldOutlookMap0EOSText Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(76).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(76).Value = CType(UserFieldOutlookMap0EOSText, String)
            End If
            If (UserFieldOutlookMap1EOSText Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(77).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(77).Value = CType(UserFieldOutlookMap1EOSText, String)
            End If
            If (UserFieldOutlookMap2EOSText Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(78).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(78).Value = CType(UserFieldOutlookMap2EOSText, String)
            End If
            If (UserFieldOutlookMap3EOSText Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(79).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(79).Value = CType(UserFieldOutlookMap3EOSText, String)
            End If
            If (UserFieldOutlookMap4EOSText Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(80).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(80).Value = CType(UserFieldOutlookMap4EOSText, String)
            End If
            If (UserFieldOutlookMap5EOSText Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(81).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(81).Value = CType(UserFieldOutlookMap5EOSText, String)
            End If
            If (UserFieldOutlookMap6EOSText Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(82).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(82).Value = CType(UserFieldOutlookMap6EOSText, String)
            End If
            If (UserFieldOutlookMap7EOSText Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(83).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(83).Value = CType(UserFieldOutlookMap7EOSText, String)
            End If
            If (UserFieldOutlookMap8EOSText Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(84).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(84).Value = CType(UserFieldOutlookMap8EOSText, String)
            End If
            If (UserFieldOutlookMap9EOSText Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(85).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(85).Value = CType(UserFieldOutlookMap9EOSText, String)
            End If
            If (ZipEOSText Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(86).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(86).Value = CType(ZipEOSText, String)
            End If
            If (eMailAttribEOSText Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(87).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(87).Value = CType(eMailAttribEOSText, String)
            End If
            If (LName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(88).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(88).Value = CType(LName, String)
            End If
            If (LNameAttrib Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(89).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(89).Value = CType(LNameAttrib, String)
            End If
            If (LNameEOSText Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(90).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(90).Value = CType(LNameEOSText, String)
            End If
            Me.Adapter.UpdateCommand.Parameters(91).Value = CType(SplitName, Boolean)
            If (Category Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(92).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(92).Value = CType(Category, String)
            End If
            Me.Adapter.UpdateCommand.Parameters(93).Value = CType(SMS, Boolean)
            If (NoticeEmail Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(94).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(94).Value = CType(NoticeEmail, String)
            End If
            Me.Adapter.UpdateCommand.Parameters(95).Value = CType(ActiveProfile, Boolean)
            Me.Adapter.UpdateCommand.Parameters(96).Value = CType(AttachVCard, Boolean)
            If (AddressType Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(97).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(97).Value = CType(AddressType, String)
            End If
            If (MessageClass Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(98).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(98).Value = CType(MessageClass, String)
            End If
            If (Original_ProfileName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(99).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(99).Value = CType(Original_ProfileName, String)
            End If
            If (Original_Subject Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(100).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(101).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(100).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(101).Value = CType(Original_Subject, String)
            End If
            If (Original_SubjectAttrib Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(102).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(103).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(102).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(103).Value = CType(Original_SubjectAttrib, String)
            End If
            If (Original_ToEmail Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(104).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(105).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(104).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(105).Value = CType(Original_ToEmail, String)
            End If
            If (Original_ToEmailAttrib Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(106).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(107).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(106).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(107).Value = CType(Original_ToEmailAttrib, String)
            End If
            If (Original_ToEmailName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(108).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(109).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(108).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(109).Value = CType(Original_ToEmailName, String)
            End If
            If (Original_ToEmailNameAttrib Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(110).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(111).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(110).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(111).Value = CType(Original_ToEmailNameAttrib, String)
            End If
            If (Original_FromEmail Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(112).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(113).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(112).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(113).Value = CType(Original_FromEmail, String)
            End If
            If (Original_FromEmailAttrib Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(114).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(115).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(114).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(115).Value = CType(Original_FromEmailAttrib, String)
            End If
            If (Original_FromEmailName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(116).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(117).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(116).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(117).Value = CType(Original_FromEmailName, String)
            End If
            If (Original_FromEmailNameAttrib Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(118).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(119).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(118).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(119).Value = CType(Original_FromEmailNameAttrib, String)
            End If
            If (Original_FilterBody Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(120).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(121).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(120).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(121).Value = CType(Original_FilterBody, String)
            End If
            If (Original_FilterBodyAttrib Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(122).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(123).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(122).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(123).Value = CType(Original_FilterBodyAttrib, String)
            End If
            If (Original_ContactFolderName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(124).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(125).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(124).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(125).Value = CType(Original_ContactFolderName, String)
            End If
            If (Original_ContactFolderEntryID Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(126).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(127).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(126).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(127).Value = CType(Original_ContactFolderEntryID, String)
            End If
            If (Original_eMailFolderName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(128).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(129).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(128).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(129).Value = CType(Original_eMailFolderName, String)
            End If
            If (Original_eMailFolderEntryID Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(130).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(131).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(130).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(131).Value = CType(Original_eMailFolderEntryID, String)
            End If
            If (Original_Name Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(132).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(133).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(132).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(133).Value = CType(Original_Name, String)
            End If
            If (Original_NameAttrib Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(134).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(135).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(134).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(135).Value = CType(Original_NameAttrib, String)
            End If
            If (Original_eMail Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(136).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(137).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(136).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(137).Value = CType(Original_eMail, String)
            End If
            If (Original_eMailAttrib Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(138).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(139).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(138).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(139).Value = CType(Original_eMailAttrib, String)
            End If
            If (Original_Address1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(140).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(141).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(140).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(141).Value = CType(Original_Address1, String)
            End If
            If (Original_Address1Attrib Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(142).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(143).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(142).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(143).Value = CType(Original_Address1Attrib, String)
            End If
            If (Original_Address2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(144).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(145).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(144).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(145).Value = CType(Original_Address2, String)
            End If
            If (Original_Address2Attrib Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(146).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(147).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(146).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(147).Value = CType(Original_Address2Attrib, String)
            End If
            If (Original_City Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(148).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(149).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(148).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(149).Value = CType(Original_City, String)
            End If
            If (Original_CityAttrib Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(150).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(151).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(150).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(151).Value = CType(Original_CityAttrib, String)
            End If
            If (Original_State Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(152).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(153).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(152).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(153).Value = CType(Original_State, String)
            End If
            If (Original_StateAttrib Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(154).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(155).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(154).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(155).Value = CType(Original_StateAttrib, String)
            End If
            If (Original_Zip Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(156).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(157).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(156).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(157).Value = CType(Original_Zip, String)
            End If
            If (Original_ZipAttrib Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(158).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(159).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(158).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(159).Value = CType(Original_ZipAttrib, String)
            End If
            If (Original_Phone Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(160).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(161).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(160).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(161).Value = CType(Original_Phone, String)
            End If
            If (Original_PhoneAttrib Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(162).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(163).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(162).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(163).Value = CType(Original_PhoneAttrib, String)
            End If
            If (Original_Comments Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(164).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(165).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(164).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(165).Value = CType(Original_Comments, String)
            End If
            If (Original_CommentsAttrib Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(166).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(167).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(166).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(167).Value = CType(Original_CommentsAttrib, String)
            End If
            If (Original_UserFieldName1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(168).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(169).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(168).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(169).Value = CType(Original_UserFieldName1, String)
            End If
            If (Original_UserFieldName2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(170).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(171).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(170).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(171).Value = CType(Original_UserFieldName2, String)
            End If
            If (Original_UserFieldName3 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(172).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(173).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(172).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(173).Value = CType(Original_UserFieldName3, String)
            End If
            If (Original_UserFieldName4 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(174).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(175).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(174).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(175).Value = CType(Original_UserFieldName4, String)
            End If
            If (Original_UserFieldName5 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(176).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(177).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(176).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(177).Value = CType(Original_UserFieldName5, String)
            End If
            If (Original_UserFieldName6 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(178).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(179).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(178).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(179).Value = CType(Original_UserFieldName6, String)
            End If
            If (Original_UserFieldName7 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(180).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(181).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(180).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(181).Value = CType(Original_UserFieldName7, String)
            End If
            If (Original_UserFieldName8 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(182).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(183).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(182).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(183).Value = CType(Original_UserFieldName8, String)
            End If
            If (Original_UserFieldName9 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(184).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(185).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(184).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(185).Value = CType(Original_UserFieldName9, String)
            End If
            If (Original_UserFieldName0 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(186).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(187).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(186).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(187).Value = CType(Original_UserFieldName0, String)
            End If
            If (Original_UserFieldOutlookMap1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(188).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(189).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(188).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(189).Value = CType(Original_UserFieldOutlookMap1, String)
            End If
            If (Original_UserFieldOutlookMap1Attrib Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(190).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(191).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(190).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(191).Value = CType(Original_UserFieldOutlookMap1Attrib, String)
            End If
            If (Original_UserFieldOutlookMap2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(192).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(193).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(192).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(193).Value = CType(Original_UserFieldOutlookMap2, String)
            End If
            If (Original_UserFieldOutlookMap2Attrib Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(194).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(195).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(194).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(195).Value = CType(Original_UserFieldOutlookMap2Attrib, String)
            End If
            If (Original_UserFieldOutlookMap3 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(196).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(197).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(196).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(197).Value = CType(Original_UserFieldOutlookMap3, String)
            End If
            If (Original_UserFieldOutlookMap3Attrib Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(198).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(199).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(198).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(199).Value = CType(Original_UserFieldOutlookMap3Attrib, String)
            End If
            If (Original_UserFieldOutlookMap4 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(200).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(201).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(200).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(201).Value = CType(Original_UserFieldOutlookMap4, String)
            End If
            If (Original_UserFieldOutlookMap4Attrib Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(202).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(203).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(202).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(203).Value = CType(Original_UserFieldOutlookMap4Attrib, String)
            End If
            If (Original_UserFieldOutlookMap5 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(204).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(205).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(204).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(205).Value = CType(Original_UserFieldOutlookMap5, String)
            End If
            If (Original_UserFieldOutlookMap5Attrib Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(206).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(207).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(206).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(207).Value = CType(Original_UserFieldOutlookMap5Attrib, String)
            End If
            If (Original_UserFieldOutlookMap6 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(208).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(209).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(208).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(209).Value = CType(Original_UserFieldOutlookMap6, String)
            End If
            If (Original_UserFieldOutlookMap6Attrib Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(210).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(211).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(210).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(211).Value = CType(Original_UserFieldOutlookMap6Attrib, String)
            End If
            If (Original_UserFieldOutlookMap7 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(212).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(213).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(212).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(213).Value = CType(Original_UserFieldOutlookMap7, String)
            End If
            If (Original_UserFieldOutlookMap7Attrib Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(214).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(215).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(214).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(215).Value = CType(Original_UserFieldOutlookMap7Attrib, String)
            End If
            If (Original_UserFieldOutlookMap8 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(216).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(217).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(216).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(217).Value = CType(Original_UserFieldOutlookMap8, String)
            End If
            If (Original_UserFieldOutlookMap8Attrib Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(218).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(219).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(218).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(219).Value = CType(Original_UserFieldOutlookMap8Attrib, String)
            End If
            If (Original_UserFieldOutlookMap9 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(220).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(221).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(220).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(221).Value = CType(Original_UserFieldOutlookMap9, String)
            End If
            If (Original_UserFieldOutlookMap9Attrib Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(222).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(223).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(222).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(223).Value = CType(Original_UserFieldOutlookMap9Attrib, String)
            End If
            If (Original_UserFieldOutlookMap0 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(224).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(225).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(224).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(225).Value = CType(Original_UserFieldOutlookMap0, String)
            End If
            If (Original_UserFieldOutlookMap0Attrib Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(226).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(227).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(226).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(227).Value = CType(Original_UserFieldOutlookMap0Attrib, String)
            End If
            Me.Adapter.UpdateCommand.Parameters(228).Value = CType(0, Object)
            Me.Adapter.UpdateCommand.Parameters(229).Value = CType(Original_UseSenderEmail, Boolean)
            If (Original_Address1EOSText Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(230).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(231).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(230).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(231).Value = CType(Original_Address1EOSText, String)
            End If
            If (Original_Address2EOSText Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(232).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(233).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(232).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(233).Value = CType(Original_Address2EOSText, String)
            End If
            If (Original_CityEOSText Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(234).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(235).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(234).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(235).Value = CType(Original_CityEOSText, String)
            End If
            If (Original_CommentsEOSText Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(236).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(237).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(236).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(237).Value = CType(Original_CommentsEOSText, String)
            End If
            If (Original_NameEOSText Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(238).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(239).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(238).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(239).Value = CType(Original_NameEOSText, String)
            End If
            If (Original_PhoneEOSText Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(240).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(241).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(240).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(241).Value = CType(Original_PhoneEOSText, String)
            End If
            If (Original_StateEOSText Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(242).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(243).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(242).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(243).Value = CType(Original_StateEOSText, String)
            End If
            If (Original_SubjectMappedTo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(244).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(245).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(244).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(245).Value = CType(Original_SubjectMappedTo, String)
            End If
            If (Original_UserFieldOutlookMap0EOSText Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(246).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(247).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(246).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(247).Value = CType(Original_UserFieldOutlookMap0EOSText, String)
            End If
            If (Original_UserFieldOutlookMap1EOSText Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(248).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(249).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(248).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(249).Value = CType(Original_UserFieldOutlookMap1EOSText, String)
            End If
            If (Original_UserFieldOutlookMap2EOSText Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(250).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(251).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(250).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(251).Value = CType(Original_UserFieldOutlookMap2EOSText, String)
            End If
            If (Original_UserFieldOutlookMap3EOSText Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(252).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(253).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(252).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(253).Value = CType(Original_UserFieldOutlookMap3EOSText, String)
            End If
            If (Original_UserFieldOutlookMap4EOSText Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(254).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(255).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(254).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(255).Value = CType(Original_UserFieldOutlookMap4EOSText, String)
            End If
            If (Original_UserFieldOutlookMap5EOSText Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(256).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(257).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(256).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(257).Value = CType(Original_UserFieldOutlookMap5EOSText, String)
            End If
            If (Original_UserFieldOutlookMap6EOSText Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(258).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(259).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(258).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(259).Value = CType(Original_UserFieldOutlookMap6EOSText, String)
            End If
            If (Original_UserFieldOutlookMap7EOSText Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(260).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(261).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(260).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(261).Value = CType(Original_UserFieldOutlookMap7EOSText, String)
            End If
            If (Original_UserFieldOutlookMap8EOSText Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(262).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(263).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(262).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(263).Value = CType(Original_UserFieldOutlookMap8EOSText, String)
            End If
            If (Original_UserFieldOutlookMap9EOSText Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(264).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(265).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(264).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(265).Value = CType(Original_UserFieldOutlookMap9EOSText, String)
            End If
            If (Original_ZipEOSText Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(266).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(267).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(266).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(267).Value = CType(Original_ZipEOSText, String)
            End If
            If (Original_eMailAttribEOSText Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(268).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(269).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(268).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(269).Value = CType(Original_eMailAttribEOSText, String)
            End If
            If (Original_LName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(270).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(271).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(270).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(271).Value = CType(Original_LName, String)
            End If
            If (Original_LNameAttrib Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(272).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(273).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(272).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(273).Value = CType(Original_LNameAttrib, String)
            End If
            If (Original_LNameEOSText Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(274).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(275).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(274).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(275).Value = CType(Original_LNameEOSText, String)
            End If
            Me.Adapter.UpdateCommand.Parameters(276).Value = CType(0, Object)
            Me.Adapter.UpdateCommand.Parameters(277).Value = CType(Original_SplitName, Boolean)
            If (Original_Category Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(278).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(279).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(278).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(279).Value = CType(Original_Category, String)
            End If
            Me.Adapter.UpdateCommand.Parameters(280).Value = CType(0, Object)
            Me.Adapter.UpdateCommand.Parameters(281).Value = CType(Original_SMS, Boolean)
            If (Original_NoticeEmail Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(282).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(283).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(282).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(283).Value = CType(Original_NoticeEmail, String)
            End If
            Me.Adapter.UpdateCommand.Parameters(284).Value = CType(0, Object)
            Me.Adapter.UpdateCommand.Parameters(285).Value = CType(Original_ActiveProfile, Boolean)
            Me.Adapter.UpdateCommand.Parameters(286).Value = CType(0, Object)
            Me.Adapter.UpdateCommand.Parameters(287).Value = CType(Original_AttachVCard, Boolean)
            If (Original_AddressType Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(288).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(289).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(288).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(289).Value = CType(Original_AddressType, String)
            End If
            If (Original_MessageClass Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(290).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(291).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(290).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(291).Value = CType(Original_MessageClass, String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close
                End If
            End Try
        End Function
    End Class
    
End Namespace
