Namespace WebMail2ContactDataSetTableAdapters
    
    Partial Public Class FieldMappingsTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private _connection As Global.System.Data.OleDb.OleDbConnection
        
        Private _commandCollection() As Global.System.Data.OleDb.OleDbCommand
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.OleDb.OleDbConnection()
            Me._connection.ConnectionString = My.MySettings.Default.WebMailToContactConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.OleDb.OleDbCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT        ProfileName, Subject, SubjectAttrib, ToEmail, ToEmailAttrib, ToEmailN" & _
                "ame, ToEmailNameAttrib, FromEmail, FromEmailAttrib, FromEmailName, FromEmailName" & _
                "Attrib, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         FilterBody, FilterBodyAttrib, ContactF" & _
                "olderName, ContactFolderEntryID, ContactFolderStoreID, eMailFolderName, eMailFol" & _
                "derEntryID, eMailFolderStoreID, Name, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         NameAttrib, eMail, e" & _
                "MailAttrib, Address1, Address1Attrib, Address2, Address2Attrib, City, CityAttrib," & _
                " State, StateAttrib, Zip, ZipAttrib, Phone, PhoneAttrib, Comments, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        " & _
                " CommentsAttrib, UserFieldName1, UserFieldName2, UserFieldName3, UserFieldName4, " & _
                "UserFieldName5, UserFieldName6, UserFieldName7, UserFieldName8, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         UserFie" & _
                "ldName9, UserFieldName0, UserFieldOutlookMap1, UserFieldOutlookMap1Attrib, UserFi" & _
                "eldOutlookMap2, UserFieldOutlookMap2Attrib, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         UserFieldOutlookMa" & _
                "p3, UserFieldOutlookMap3Attrib, UserFieldOutlookMap4, UserFieldOutlookMap4Attrib," & _
                " UserFieldOutlookMap5, UserFieldOutlookMap5Attrib, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         UserFieldOutlookMap6" & _
                ", UserFieldOutlookMap6Attrib, UserFieldOutlookMap7, UserFieldOutlookMap7Attrib, U" & _
                "serFieldOutlookMap8, UserFieldOutlookMap8Attrib, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         UserFieldOutlookMa" & _
                "p9, UserFieldOutlookMap9Attrib, UserFieldOutlookMap0, UserFieldOutlookMap0Attrib," & _
                " UseSenderEmail, Address1EOSText, Address2EOSText, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         CityEOSTex" & _
                "t, CommentsEOSText, NameEOSText, PhoneEOSText, StateEOSText, SubjectMappedTo, Us" & _
                "erFieldOutlookMap0EOSText, UserFieldOutlookMap1EOSText, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         UserFieldOutlook" & _
                "Map2EOSText, UserFieldOutlookMap3EOSText, UserFieldOutlookMap4EOSText, UserFieldO" & _
                "utlookMap5EOSText, UserFieldOutlookMap6EOSText, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         UserFieldOutlookMap7EOS" & _
                "Text, UserFieldOutlookMap8EOSText, UserFieldOutlookMap9EOSText, ZipEOSText, eMail" & _
                "AttribEOSText, LName, LNameAttrib, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         LNameEOSText, SplitName, Cate" & _
                "gory, SMS, NoticeEmail, ActiveProfile, AttachVCard, AddressType, MessageClass" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM            " & _
                "FieldMappings"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As WebMail2ContactDataSet.FieldMappingsDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As WebMail2ContactDataSet.FieldMappingsDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As WebMail2ContactDataSet.FieldMappingsDataTable = New WebMail2ContactDataSet.FieldMappingsDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As WebMail2ContactDataSet.FieldMappingsDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As WebMail2ContactDataSet) As Integer
            Return Me.Adapter.Update(dataSet, "FieldMappings")
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
    End Class
    
End Namespace
