Partial Public Class WebMail2ContactDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class FieldMappingsDataTable
        Inherits Global.System.Data.TypedTableBase(Of FieldMappingsRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnProfileName = New Global.System.Data.DataColumn("ProfileName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProfileName)
            Me.columnSubject = New Global.System.Data.DataColumn("Subject", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubject)
            Me.columnSubjectAttrib = New Global.System.Data.DataColumn("SubjectAttrib", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubjectAttrib)
            Me.columnToEmail = New Global.System.Data.DataColumn("ToEmail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnToEmail)
            Me.columnToEmailAttrib = New Global.System.Data.DataColumn("ToEmailAttrib", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnToEmailAttrib)
            Me.columnToEmailName = New Global.System.Data.DataColumn("ToEmailName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnToEmailName)
            Me.columnToEmailNameAttrib = New Global.System.Data.DataColumn("ToEmailNameAttrib", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnToEmailNameAttrib)
            Me.columnFromEmail = New Global.System.Data.DataColumn("FromEmail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFromEmail)
            Me.columnFromEmailAttrib = New Global.System.Data.DataColumn("FromEmailAttrib", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFromEmailAttrib)
            Me.columnFromEmailName = New Global.System.Data.DataColumn("FromEmailName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFromEmailName)
            Me.columnFromEmailNameAttrib = New Global.System.Data.DataColumn("FromEmailNameAttrib", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFromEmailNameAttrib)
            Me.columnFilterBody = New Global.System.Data.DataColumn("FilterBody", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFilterBody)
            Me.columnFilterBodyAttrib = New Global.System.Data.DataColumn("FilterBodyAttrib", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFilterBodyAttrib)
            Me.columnContactFolderName = New Global.System.Data.DataColumn("ContactFolderName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContactFolderName)
            Me.columnContactFolderEntryID = New Global.System.Data.DataColumn("ContactFolderEntryID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContactFolderEntryID)
            Me.columnContactFolderStoreID = New Global.System.Data.DataColumn("ContactFolderStoreID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContactFolderStoreID)
            Me.columneMailFolderName = New Global.System.Data.DataColumn("eMailFolderName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columneMailFolderName)
            Me.columneMailFolderEntryID = New Global.System.Data.DataColumn("eMailFolderEntryID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columneMailFolderEntryID)
            Me.columneMailFolderStoreID = New Global.System.Data.DataColumn("eMailFolderStoreID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columneMailFolderStoreID)
            Me.columnName = New Global.System.Data.DataColumn("Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnName)
            Me.columnNameAttrib = New Global.System.Data.DataColumn("NameAttrib", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNameAttrib)
            Me.columneMail = New Global.System.Data.DataColumn("eMail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columneMail)
            Me.columneMailAttrib = New Global.System.Data.DataColumn("eMailAttrib", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columneMailAttrib)
            Me.columnAddress1 = New Global.System.Data.DataColumn("Address1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress1)
            Me.columnAddress1Attrib = New Global.System.Data.DataColumn("Address1Attrib", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress1Attrib)
            Me.columnAddress2 = New Global.System.Data.DataColumn("Address2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress2)
            Me.columnAddress2Attrib = New Global.System.Data.DataColumn("Address2Attrib", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress2Attrib)
            Me.columnCity = New Global.System.Data.DataColumn("City", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCity)
            Me.columnCityAttrib = New Global.System.Data.DataColumn("CityAttrib", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCityAttrib)
            Me.columnState = New Global.System.Data.DataColumn("State", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnState)
            Me.columnStateAttrib = New Global.System.Data.DataColumn("StateAttrib", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStateAttrib)
            Me.columnZip = New Global.System.Data.DataColumn("Zip", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZip)
            Me.columnZipAttrib = New Global.System.Data.DataColumn("ZipAttrib", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZipAttrib)
            Me.columnPhone = New Global.System.Data.DataColumn("Phone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPhone)
            Me.columnPhoneAttrib = New Global.System.Data.DataColumn("PhoneAttrib", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPhoneAttrib)
            Me.columnComments = New Global.System.Data.DataColumn("Comments", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComments)
            Me.columnCommentsAttrib = New Global.System.Data.DataColumn("CommentsAttrib", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCommentsAttrib)
            Me.columnUserFieldName1 = New Global.System.Data.DataColumn("UserFieldName1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserFieldName1)
            Me.columnUserFieldName2 = New Global.System.Data.DataColumn("UserFieldName2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserFieldName2)
            Me.columnUserFieldName3 = New Global.System.Data.DataColumn("UserFieldName3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserFieldName3)
            Me.columnUserFieldName4 = New Global.System.Data.DataColumn("UserFieldName4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserFieldName4)
            Me.columnUserFieldName5 = New Global.System.Data.DataColumn("UserFieldName5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserFieldName5)
            Me.columnUserFieldName6 = New Global.System.Data.DataColumn("UserFieldName6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserFieldName6)
            Me.columnUserFieldName7 = New Global.System.Data.DataColumn("UserFieldName7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserFieldName7)
            Me.columnUserFieldName8 = New Global.System.Data.DataColumn("UserFieldName8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserFieldName8)
            Me.columnUserFieldName9 = New Global.System.Data.DataColumn("UserFieldName9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserFieldName9)
            Me.columnUserFieldName0 = New Global.System.Data.DataColumn("UserFieldName0", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserFieldName0)
            Me.columnUserFieldOutlookMap1 = New Global.System.Data.DataColumn("UserFieldOutlookMap1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserFieldOutlookMap1)
            Me.columnUserFieldOutlookMap1Attrib = New Global.System.Data.DataColumn("UserFieldOutlookMap1Attrib", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserFieldOutlookMap1Attrib)
            Me.columnUserFieldOutlookMap2 = New Global.System.Data.DataColumn("UserFieldOutlookMap2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserFieldOutlookMap2)
            Me.columnUserFieldOutlookMap2Attrib = New Global.System.Data.DataColumn("UserFieldOutlookMap2Attrib", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserFieldOutlookMap2Attrib)
            Me.columnUserFieldOutlookMap3 = New Global.System.Data.DataColumn("UserFieldOutlookMap3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserFieldOutlookMap3)
            Me.columnUserFieldOutlookMap3Attrib = New Global.System.Data.DataColumn("UserFieldOutlookMap3Attrib", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserFieldOutlookMap3Attrib)
            Me.columnUserFieldOutlookMap4 = New Global.System.Data.DataColumn("UserFieldOutlookMap4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserFieldOutlookMap4)
            Me.columnUserFieldOutlookMap4Attrib = New Global.System.Data.DataColumn("UserFieldOutlookMap4Attrib", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserFieldOutlookMap4Attrib)
            Me.columnUserFieldOutlookMap5 = New Global.System.Data.DataColumn("UserFieldOutlookMap5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserFieldOutlookMap5)
            Me.columnUserFieldOutlookMap5Attrib = New Global.System.Data.DataColumn("UserFieldOutlookMap5Attrib", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserFieldOutlookMap5Attrib)
            Me.columnUserFieldOutlookMap6 = New Global.System.Data.DataColumn("UserFieldOutlookMap6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserFieldOutlookMap6)
            Me.columnUserFieldOutlookMap6Attrib = New Global.System.Data.DataColumn("UserFieldOutlookMap6Attrib", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserFieldOutlookMap6Attrib)
            Me.columnUserFieldOutlookMap7 = New Global.System.Data.DataColumn("UserFieldOutlookMap7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserFieldOutlookMap7)
            Me.columnUserFieldOutlookMap7Attrib = New Global.System.Data.DataColumn("UserFieldOutlookMap7Attrib", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserFieldOutlookMap7Attrib)
            Me.columnUserFieldOutlookMap8 = New Global.System.Data.DataColumn("UserFieldOutlookMap8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserFieldOutlookMap8)
            Me.columnUserFieldOutlookMap8Attrib = New Global.System.Data.DataColumn("UserFieldOutlookMap8Attrib", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserFieldOutlookMap8Attrib)
            Me.columnUserFieldOutlookMap9 = New Global.System.Data.DataColumn("UserFieldOutlookMap9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserFieldOutlookMap9)
            Me.columnUserFieldOutlookMap9Attrib = New Global.System.Data.DataColumn("UserFieldOutlookMap9Attrib", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserFieldOutlookMap9Attrib)
            Me.columnUserFieldOutlookMap0 = New Global.System.Data.DataColumn("UserFieldOutlookMap0", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserFieldOutlookMap0)
            Me.columnUserFieldOutlookMap0Attrib = New Global.System.Data.DataColumn("UserFieldOutlookMap0Attrib", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserFieldOutlookMap0Attrib)
            Me.columnUseSenderEmail = New Global.System.Data.DataColumn("UseSenderEmail", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUseSenderEmail)
            Me.columnNameEOSText = New Global.System.Data.DataColumn("NameEOSText", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNameEOSText)
            Me.columneMailAttribEOSText = New Global.System.Data.DataColumn("eMailAttribEOSText", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columneMailAttribEOSText)
            Me.columnAddress1EOSText = New Global.System.Data.DataColumn("Address1EOSText", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress1EOSText)
            Me.columnAddress2EOSText = New Global.System.Data.DataColumn("Address2EOSText", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress2EOSText)
            Me.columnCityEOSText = New Global.System.Data.DataColumn("CityEOSText", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCityEOSText)
            Me.columnStateEOSText = New Global.System.Data.DataColumn("StateEOSText", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStateEOSText)
            Me.columnZipEOSText = New Global.System.Data.DataColumn("ZipEOSText", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZipEOSText)
            Me.columnPhoneEOSText = New Global.System.Data.DataColumn("PhoneEOSText", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPhoneEOSText)
            Me.columnCommentsEOSText = New Global.System.Data.DataColumn("CommentsEOSText", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCommentsEOSText)
            Me.columnUserFieldOutlookMap1EOSText = New Global.System.Data.DataColumn("UserFieldOutlookMap1EOSText", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserFieldOutlookMap1EOSText)
            Me.columnUserFieldOutlookMap2EOSText = New Global.System.Data.DataColumn("UserFieldOutlookMap2EOSText", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserFieldOutlookMap2EOSText)
            Me.columnUserFieldOutlookMap3EOSText = New Global.System.Data.DataColumn("UserFieldOutlookMap3EOSText", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserFieldOutlookMap3EOSText)
            Me.columnUserFieldOutlookMap4EOSText = New Global.System.Data.DataColumn("UserFieldOutlookMap4EOSText", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserFieldOutlookMap4EOSText)
            Me.columnUserFieldOutlookMap5EOSText = New Global.System.Data.DataColumn("UserFieldOutlookMap5EOSText", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserFieldOutlookMap5EOSText)
            Me.columnUserFieldOutlookMap6EOSText = New Global.System.Data.DataColumn("UserFieldOutlookMap6EOSText", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserFieldOutlookMap6EOSText)
            Me.columnUserFieldOutlookMap7EOSText = New Global.System.Data.DataColumn("UserFieldOutlookMap7EOSText", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserFieldOutlookMap7EOSText)
            Me.columnUserFieldOutlookMap8EOSText = New Global.System.Data.DataColumn("UserFieldOutlookMap8EOSText", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserFieldOutlookMap8EOSText)
            Me.columnUserFieldOutlookMap9EOSText = New Global.System.Data.DataColumn("UserFieldOutlookMap9EOSText", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserFieldOutlookMap9EOSText)
            Me.columnUserFieldOutlookMap0EOSText = New Global.System.Data.DataColumn("UserFieldOutlookMap0EOSText", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserFieldOutlookMap0EOSText)
            Me.columnSubjectMappedTo = New Global.System.Data.DataColumn("SubjectMappedTo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubjectMappedTo)
            Me.columnLName = New Global.System.Data.DataColumn("LName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLName)
            Me.columnLNameAttrib = New Global.System.Data.DataColumn("LNameAttrib", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLNameAttrib)
            Me.columnLNameEOSText = New Global.System.Data.DataColumn("LNameEOSText", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLNameEOSText)
            Me.columnSplitName = New Global.System.Data.DataColumn("SplitName", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSplitName)
            Me.columnCategory = New Global.System.Data.DataColumn("Category", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCategory)
            Me.columnSMS = New Global.System.Data.DataColumn("SMS", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMS)
            Me.columnNoticeEmail = New Global.System.Data.DataColumn("NoticeEmail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNoticeEmail)
            Me.columnAttachVCard = New Global.System.Data.DataColumn("AttachVCard", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAttachVCard)
            Me.columnActiveProfile = New Global.System.Data.DataColumn("ActiveProfile", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActiveProfile)
            Me.columnAddressType = New Global.System.Data.DataColumn("AddressType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddressType)
            Me.columnMessageClass = New Global.System.Data.DataColumn("MessageClass", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMessageClass)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnProfileName}, true))
            Me.columnProfileName.AllowDBNull = false
            Me.columnProfileName.Unique = true
            Me.columnProfileName.MaxLength = 150
            Me.columnSubject.MaxLength = 150
            Me.columnSubjectAttrib.MaxLength = 150
            Me.columnToEmail.MaxLength = 150
            Me.columnToEmailAttrib.MaxLength = 150
            Me.columnToEmailName.MaxLength = 150
            Me.columnToEmailNameAttrib.MaxLength = 150
            Me.columnFromEmail.MaxLength = 150
            Me.columnFromEmailAttrib.MaxLength = 150
            Me.columnFromEmailName.MaxLength = 150
            Me.columnFromEmailNameAttrib.MaxLength = 150
            Me.columnFilterBody.MaxLength = 150
            Me.columnFilterBodyAttrib.MaxLength = 150
            Me.columnContactFolderName.MaxLength = 150
            Me.columnContactFolderEntryID.MaxLength = 150
            Me.columnContactFolderStoreID.MaxLength = 536870910
            Me.columneMailFolderName.MaxLength = 150
            Me.columneMailFolderEntryID.MaxLength = 150
            Me.columneMailFolderStoreID.MaxLength = 536870910
            Me.columnName.MaxLength = 150
            Me.columnNameAttrib.MaxLength = 150
            Me.columneMail.MaxLength = 150
            Me.columneMailAttrib.MaxLength = 150
            Me.columnAddress1.MaxLength = 150
            Me.columnAddress1Attrib.MaxLength = 150
            Me.columnAddress2.MaxLength = 150
            Me.columnAddress2Attrib.MaxLength = 150
            Me.columnCity.MaxLength = 150
            Me.columnCityAttrib.MaxLength = 150
            Me.columnState.MaxLength = 150
            Me.columnStateAttrib.MaxLength = 150
            Me.columnZip.MaxLength = 150
            Me.columnZipAttrib.MaxLength = 150
            Me.columnPhone.MaxLength = 150
            Me.columnPhoneAttrib.MaxLength = 150
            Me.columnComments.MaxLength = 150
            Me.columnCommentsAttrib.MaxLength = 150
            Me.columnUserFieldName1.MaxLength = 150
            Me.columnUserFieldName2.MaxLength = 150
            Me.columnUserFieldName3.MaxLength = 150
            Me.columnUserFieldName4.MaxLength = 150
            Me.columnUserFieldName5.MaxLength = 150
            Me.columnUserFieldName6.MaxLength = 150
            Me.columnUserFieldName7.MaxLength = 150
            Me.columnUserFieldName8.MaxLength = 150
            Me.columnUserFieldName9.MaxLength = 150
            Me.columnUserFieldName0.MaxLength = 150
            Me.columnUserFieldOutlookMap1.MaxLength = 150
            Me.columnUserFieldOutlookMap1Attrib.MaxLength = 150
            Me.columnUserFieldOutlookMap2.MaxLength = 150
            Me.columnUserFieldOutlookMap2Attrib.MaxLength = 150
            Me.columnUserFieldOutlookMap3.MaxLength = 150
            Me.columnUserFieldOutlookMap3Attrib.MaxLength = 150
            Me.columnUserFieldOutlookMap4.MaxLength = 150
            Me.columnUserFieldOutlookMap4Attrib.MaxLength = 150
            Me.columnUserFieldOutlookMap5.MaxLength = 150
            Me.columnUserFieldOutlookMap5Attrib.MaxLength = 150
            Me.columnUserFieldOutlookMap6.MaxLength = 150
            Me.columnUserFieldOutlookMap6Attrib.MaxLength = 150
            Me.columnUserFieldOutlookMap7.MaxLength = 150
            Me.columnUserFieldOutlookMap7Attrib.MaxLength = 150
            Me.columnUserFieldOutlookMap8.MaxLength = 150
            Me.columnUserFieldOutlookMap8Attrib.MaxLength = 150
            Me.columnUserFieldOutlookMap9.MaxLength = 150
            Me.columnUserFieldOutlookMap9Attrib.MaxLength = 150
            Me.columnUserFieldOutlookMap0.MaxLength = 150
            Me.columnUserFieldOutlookMap0Attrib.MaxLength = 150
            Me.columnNameEOSText.MaxLength = 150
            Me.columneMailAttribEOSText.MaxLength = 150
            Me.columnAddress1EOSText.MaxLength = 150
            Me.columnAddress2EOSText.MaxLength = 150
            Me.columnCityEOSText.MaxLength = 150
            Me.columnStateEOSText.MaxLength = 150
            Me.columnZipEOSText.MaxLength = 150
            Me.columnPhoneEOSText.MaxLength = 150
            Me.columnCommentsEOSText.MaxLength = 150
            Me.columnUserFieldOutlookMap1EOSText.MaxLength = 150
            Me.columnUserFieldOutlookMap2EOSText.MaxLength = 150
            Me.columnUserFieldOutlookMap3EOSText.MaxLength = 150
            Me.columnUserFieldOutlookMap4EOSText.MaxLength = 150
            Me.columnUserFieldOutlookMap5EOSText.MaxLength = 150
            Me.columnUserFieldOutlookMap6EOSText.MaxLength = 150
            Me.columnUserFieldOutlookMap7EOSText.MaxLength = 150
            Me.columnUserFieldOutlookMap8EOSText.MaxLength = 150
            Me.columnUserFieldOutlookMap9EOSText.MaxLength = 150
            Me.columnUserFieldOutlookMap0EOSText.MaxLength = 150
            Me.columnSubjectMappedTo.MaxLength = 150
            Me.columnLName.MaxLength = 150
            Me.columnLNameAttrib.MaxLength = 150
            Me.columnLNameEOSText.MaxLength = 150
            Me.columnCategory.MaxLength = 150
            Me.columnNoticeEmail.MaxLength = 150
            Me.columnAddressType.MaxLength = 1
            Me.columnMessageClass.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewFieldMappingsRow() As FieldMappingsRow
            Return CType(Me.NewRow,FieldMappingsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New FieldMappingsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(FieldMappingsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent FieldMappingsRowChanged(Me, New FieldMappingsRowChangeEvent(CType(e.Row,FieldMappingsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent FieldMappingsRowChanging(Me, New FieldMappingsRowChangeEvent(CType(e.Row,FieldMappingsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent FieldMappingsRowDeleted(Me, New FieldMappingsRowChangeEvent(CType(e.Row,FieldMappingsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent FieldMappingsRowDeleting(Me, New FieldMappingsRowChangeEvent(CType(e.Row,FieldMappingsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveFieldMappingsRow(ByVal row As FieldMappingsRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
