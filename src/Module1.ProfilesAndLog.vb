' Loads per-profile mapping settings from the FieldMappings table of an Access database into
' module-level parallel arrays, lists the stored profile names, and appends timestamped diagnostic
' lines to a log file. LoadVars reads every column of every row and resizes each array to the row
' count, so index i in all of them describes the same row. Other code must call it before reading
' those arrays, and each call replaces their contents. GetProfiles reads only ProfileName, from
' the database file beside the running assembly. Both methods log their entry and their errors
' through WriteLogFile, which never passes an exception back to its caller.
Imports System.IO

Partial Module Module1

    ''' <summary>
    ''' Fills the shared profile arrays from FieldMappings. Each ReDim runs without Preserve, so
    ''' earlier values are dropped and every array gets exactly one slot per row. With zero rows,
    ''' ReDim(-1) leaves empty arrays and the loop runs no times. Text columns go through ToString,
    ''' which turns DBNull into an empty string. UseSenderEmail, SplitName, SMS and activeProfile
    ''' are assigned directly, so a null there raises an exception. NoticeEmail, AttachVCard,
    ''' AddressType and MessageClass fall back to False, False, "B" and "" when null.
    ''' </summary>
    Public Sub LoadVars()
        ' A Short limits the loop to 32,767 rows; a larger table overflows the counter, and the
        ' Catch logs that.
        Dim iCounter As Short
        Dim ds As DataSet
        ' Reassigned to each row in turn; every value below is read from it by column name.
        Dim dr As DataRow
        ' Built from a connection string, so Fill opens and closes its own connection and no
        ' connection object is kept here.
        Dim objDA As OleDb.OleDbDataAdapter
        ' Taken from application settings, so the database actually opened is whatever that
        ' setting names.
        Dim strConnString As String
        Dim strSQL As String
        ' The folder is BaseDirectory cut at its last backslash (or slash). For example, "C:\AddIn\" becomes
        ' "C:\AddIn", and appending gives "C:\AddIn\WebMailToContact.mdb". The connection below
        ' comes from the settings string, not from this path.
        Dim directorypath As String

10:
        ' The numeric labels inside this Try let Err.Erl in the Catch report the last labelled
        ' step reached. For example, 130 means Fill failed, and that number goes into the log
        ' line.
        Try
20:         Call WriteLogFile("Entering: " & System.Reflection.MethodInfo.GetCurrentMethod.Name, True)
30:
40:
50:
60:         directorypath = System.AppDomain.CurrentDomain.BaseDirectory
70:         directorypath = directorypath.Substring(0, directorypath.LastIndexOfAny("\/".ToCharArray))
80:         directorypath = directorypath + "\WebMailToContact.mdb"
90:         If Dir(directorypath) = "" Then
                ' Used only when Dir finds no database beside the assembly; the fixed
                ' install-folder path then takes its place.
                directorypath = "C:\Program Files\Velvora Enterprises\WebMail2Contact\WebMailToContact.mdb"
            End If
100:        strConnString = My.Settings.WebMailToContactConnectionString
110:        strSQL = "Select * from FieldMappings"
            ' Select * returns every column, and the loop reads them by name. A renamed or missing
            ' column raises an exception at that row, leaving it and all later rows at their
            ' freshly sized default values.
            objDA = New OleDb.OleDbDataAdapter(strSQL, strConnString)
120:        ds = New DataSet
130:        objDA.Fill(ds)
140:
150:        ReDim ProfileName(ds.Tables(0).Rows.Count - 1)
160:        ReDim email(ds.Tables(0).Rows.Count - 1)
170:        ReDim emailAttrib(ds.Tables(0).Rows.Count - 1)
180:        ReDim emailEOS(ds.Tables(0).Rows.Count - 1)
190:        ReDim FromEmail(ds.Tables(0).Rows.Count - 1)
200:        ReDim FromEmailAttrib(ds.Tables(0).Rows.Count - 1)
210:        ReDim ToEmail(ds.Tables(0).Rows.Count - 1)
220:        ReDim ToEmailAttrib(ds.Tables(0).Rows.Count - 1)
230:        ReDim FromEmailName(ds.Tables(0).Rows.Count - 1)
240:        ReDim FromEmailNameAttrib(ds.Tables(0).Rows.Count - 1)
250:        ReDim ToEmailName(ds.Tables(0).Rows.Count - 1)
260:        ReDim ToEmailNameAttrib(ds.Tables(0).Rows.Count - 1)
270:        ReDim UseSenderEmail(ds.Tables(0).Rows.Count - 1)
280:        ReDim FilterBody(ds.Tables(0).Rows.Count - 1)
290:        ReDim FilterBodyAttrib(ds.Tables(0).Rows.Count - 1)
300:        ReDim Subject(ds.Tables(0).Rows.Count - 1)
310:        ReDim SubjectAttrib(ds.Tables(0).Rows.Count - 1)
320:        ReDim ContactFolderName(ds.Tables(0).Rows.Count - 1)
330:        ReDim ContactFolderEntryID(ds.Tables(0).Rows.Count - 1)
340:        ReDim ContactFolderStoreID(ds.Tables(0).Rows.Count - 1)
350:        ReDim Name(ds.Tables(0).Rows.Count - 1)
360:        ReDim NameAttrib(ds.Tables(0).Rows.Count - 1)
370:        ReDim NameEOS(ds.Tables(0).Rows.Count - 1)
380:        ReDim LName(ds.Tables(0).Rows.Count - 1)
390:        ReDim LNameAttrib(ds.Tables(0).Rows.Count - 1)
400:        ReDim LNameEOS(ds.Tables(0).Rows.Count - 1)
410:        ReDim SplitName(ds.Tables(0).Rows.Count - 1)
420:        ReDim Address1(ds.Tables(0).Rows.Count - 1)
430:        ReDim Address1Attrib(ds.Tables(0).Rows.Count - 1)
440:        ReDim Address1EOS(ds.Tables(0).Rows.Count - 1)
450:        ReDim Address2(ds.Tables(0).Rows.Count - 1)
460:        ReDim Address2Attrib(ds.Tables(0).Rows.Count - 1)
470:        ReDim Address2EOS(ds.Tables(0).Rows.Count - 1)
480:        ReDim City(ds.Tables(0).Rows.Count - 1)
490:        ReDim CityAttrib(ds.Tables(0).Rows.Count - 1)
500:        ReDim CityEOS(ds.Tables(0).Rows.Count - 1)
510:        ReDim State(ds.Tables(0).Rows.Count - 1)
520:        ReDim StateAttrib(ds.Tables(0).Rows.Count - 1)
530:        ReDim StateEOS(ds.Tables(0).Rows.Count - 1)
540:        ReDim Zip(ds.Tables(0).Rows.Count - 1)
550:        ReDim ZipAttrib(ds.Tables(0).Rows.Count - 1)
560:        ReDim ZipEOS(ds.Tables(0).Rows.Count - 1)
570:        ReDim Phone(ds.Tables(0).Rows.Count - 1)
580:        ReDim PhoneAttrib(ds.Tables(0).Rows.Count - 1)
590:        ReDim PhoneEOS(ds.Tables(0).Rows.Count - 1)
600:        ReDim Comments(ds.Tables(0).Rows.Count - 1)
610:        ReDim CommentsAttrib(ds.Tables(0).Rows.Count - 1)
620:        ReDim CommentsEOS(ds.Tables(0).Rows.Count - 1)
630:        ReDim eMailFolderEntryID(ds.Tables(0).Rows.Count - 1)
640:        ReDim eMailFolderStoreID(ds.Tables(0).Rows.Count - 1)
650:        ReDim eMailFolderName(ds.Tables(0).Rows.Count - 1)
660:        ReDim UserFieldName1(ds.Tables(0).Rows.Count - 1)
670:        ReDim UserFieldName2(ds.Tables(0).Rows.Count - 1)
680:        ReDim UserFieldName3(ds.Tables(0).Rows.Count - 1)
690:        ReDim UserFieldName4(ds.Tables(0).Rows.Count - 1)
700:        ReDim UserFieldName5(ds.Tables(0).Rows.Count - 1)
710:        ReDim UserFieldName6(ds.Tables(0).Rows.Count - 1)
720:        ReDim UserFieldName7(ds.Tables(0).Rows.Count - 1)
730:        ReDim UserFieldName8(ds.Tables(0).Rows.Count - 1)
740:        ReDim UserFieldName9(ds.Tables(0).Rows.Count - 1)
750:        ReDim UserFieldName0(ds.Tables(0).Rows.Count - 1)

760:        ReDim UserFieldOutlookMap1(ds.Tables(0).Rows.Count - 1)
770:        ReDim UserFieldOutlookMap2(ds.Tables(0).Rows.Count - 1)
780:        ReDim UserFieldOutlookMap3(ds.Tables(0).Rows.Count - 1)
790:        ReDim UserFieldOutlookMap4(ds.Tables(0).Rows.Count - 1)
800:        ReDim UserFieldOutlookMap5(ds.Tables(0).Rows.Count - 1)
810:        ReDim UserFieldOutlookMap6(ds.Tables(0).Rows.Count - 1)
820:        ReDim UserFieldOutlookMap7(ds.Tables(0).Rows.Count - 1)
830:        ReDim UserFieldOutlookMap8(ds.Tables(0).Rows.Count - 1)
840:        ReDim UserFieldOutlookMap9(ds.Tables(0).Rows.Count - 1)
850:        ReDim UserFieldOutlookMap0(ds.Tables(0).Rows.Count - 1)

860:        ReDim UserFieldOutlookMap1Attrib(ds.Tables(0).Rows.Count - 1)
870:        ReDim UserFieldOutlookMap2Attrib(ds.Tables(0).Rows.Count - 1)
880:        ReDim UserFieldOutlookMap3Attrib(ds.Tables(0).Rows.Count - 1)
890:        ReDim UserFieldOutlookMap4Attrib(ds.Tables(0).Rows.Count - 1)
900:        ReDim UserFieldOutlookMap5Attrib(ds.Tables(0).Rows.Count - 1)
910:        ReDim UserFieldOutlookMap6Attrib(ds.Tables(0).Rows.Count - 1)
920:        ReDim UserFieldOutlookMap7Attrib(ds.Tables(0).Rows.Count - 1)
930:        ReDim UserFieldOutlookMap8Attrib(ds.Tables(0).Rows.Count - 1)
940:        ReDim UserFieldOutlookMap9Attrib(ds.Tables(0).Rows.Count - 1)
950:        ReDim UserFieldOutlookMap0Attrib(ds.Tables(0).Rows.Count - 1)

960:        ReDim UserFieldOutlookMap1EOS(ds.Tables(0).Rows.Count - 1)
970:        ReDim UserFieldOutlookMap2EOS(ds.Tables(0).Rows.Count - 1)
980:        ReDim UserFieldOutlookMap3EOS(ds.Tables(0).Rows.Count - 1)
990:        ReDim UserFieldOutlookMap4EOS(ds.Tables(0).Rows.Count - 1)
1000:       ReDim UserFieldOutlookMap5EOS(ds.Tables(0).Rows.Count - 1)
1010:       ReDim UserFieldOutlookMap6EOS(ds.Tables(0).Rows.Count - 1)
1020:       ReDim UserFieldOutlookMap7EOS(ds.Tables(0).Rows.Count - 1)
1030:       ReDim UserFieldOutlookMap8EOS(ds.Tables(0).Rows.Count - 1)
1040:       ReDim UserFieldOutlookMap9EOS(ds.Tables(0).Rows.Count - 1)
1050:       ReDim UserFieldOutlookMap0EOS(ds.Tables(0).Rows.Count - 1)

1060:       ReDim SubjectMappedTo(ds.Tables(0).Rows.Count - 1)
1070:       ReDim Category(ds.Tables(0).Rows.Count - 1)
1080:       ReDim SMS(ds.Tables(0).Rows.Count - 1)
1090:       ReDim ActiveProfile(ds.Tables(0).Rows.Count - 1)
1100:       ReDim NoticeEmail(ds.Tables(0).Rows.Count - 1)
1110:       ReDim AttachVCard(ds.Tables(0).Rows.Count - 1)
1120:       ReDim AddressType(ds.Tables(0).Rows.Count - 1)
1130:       ReDim MessageClass(ds.Tables(0).Rows.Count - 1)

1140:       For iCounter = 0 To ds.Tables(0).Rows.Count - 1
1150:           dr = ds.Tables(0).Rows(iCounter)
1160:           ProfileName(iCounter) = dr("ProfileName").ToString
1170:           email(iCounter) = dr("eMail").ToString
1180:           emailAttrib(iCounter) = dr("eMailAttrib").ToString
1190:           emailEOS(iCounter) = dr("eMailAttribEOSText").ToString
1200:           FromEmail(iCounter) = dr("FromEmail").ToString
1210:           FromEmailAttrib(iCounter) = dr("FromEmailAttrib").ToString
1220:           ToEmail(iCounter) = dr("ToEmail").ToString
1230:           ToEmailAttrib(iCounter) = dr("ToEmailAttrib").ToString
1240:           FromEmailName(iCounter) = dr("FromEmailName").ToString
1250:           FromEmailNameAttrib(iCounter) = dr("FromEmailNameAttrib").ToString
1260:           ToEmailName(iCounter) = dr("ToEmailName").ToString
1270:           ToEmailNameAttrib(iCounter) = dr("ToEmailNameAttrib").ToString
1280:           UseSenderEmail(iCounter) = dr("UseSenderEmail")
1290:           FilterBody(iCounter) = dr("FilterBody").ToString
1300:           FilterBodyAttrib(iCounter) = dr("FilterBodyAttrib").ToString
1310:           Subject(iCounter) = dr("Subject").ToString
1320:           SubjectAttrib(iCounter) = dr("SubjectAttrib").ToString
1330:           ContactFolderName(iCounter) = dr("ContactFolderName").ToString
1340:           ContactFolderEntryID(iCounter) = dr("ContactFolderEntryID").ToString
1350:           ContactFolderStoreID(iCounter) = dr("ContactFolderStoreID").ToString
1360:           Name(iCounter) = dr("Name").ToString
1370:           NameAttrib(iCounter) = dr("NameAttrib").ToString
1380:           NameEOS(iCounter) = dr("NameEOSText").ToString
1390:           LName(iCounter) = dr("LName").ToString
1400:           LNameAttrib(iCounter) = dr("LNameAttrib").ToString
1410:           LNameEOS(iCounter) = dr("LNameEOSText").ToString
1420:           SplitName(iCounter) = dr("SplitName")
1430:           Address1(iCounter) = dr("Address1").ToString
1440:           Address1Attrib(iCounter) = dr("Address1Attrib").ToString
1450:           Address1EOS(iCounter) = dr("Address1EOSText").ToString
1460:           Address2(iCounter) = dr("Address2").ToString
1470:           Address2Attrib(iCounter) = dr("Address2Attrib").ToString
1480:           Address2EOS(iCounter) = dr("Address2EOSText").ToString
1490:           City(iCounter) = dr("City").ToString
1500:           CityAttrib(iCounter) = dr("CityAttrib").ToString
1510:           CityEOS(iCounter) = dr("CityEOSText").ToString
1520:           State(iCounter) = dr("State").ToString
1530:           StateAttrib(iCounter) = dr("StateAttrib").ToString
1540:           StateEOS(iCounter) = dr("StateEOSText").ToString
1550:           Zip(iCounter) = dr("Zip").ToString
1560:           ZipAttrib(iCounter) = dr("ZipAttrib").ToString
1570:           ZipEOS(iCounter) = dr("ZipEOSText").ToString
1580:           Phone(iCounter) = dr("Phone").ToString
1590:           PhoneAttrib(iCounter) = dr("PhoneAttrib").ToString
1600:           PhoneEOS(iCounter) = dr("PhoneEOSText").ToString
1610:           Comments(iCounter) = dr("Comments").ToString
1620:           CommentsAttrib(iCounter) = dr("CommentsAttrib").ToString
1630:           CommentsEOS(iCounter) = dr("CommentsEOSText").ToString
1640:           eMailFolderEntryID(iCounter) = dr("eMailFolderEntryID").ToString
1650:           eMailFolderStoreID(iCounter) = dr("eMailFolderStoreID").ToString
1660:           eMailFolderName(iCounter) = dr("eMailFolderName").ToString
1670:           UserFieldName1(iCounter) = dr("UserFieldName1").ToString
1680:           UserFieldName2(iCounter) = dr("UserFieldName2").ToString
1690:           UserFieldName3(iCounter) = dr("UserFieldName3").ToString
1700:           UserFieldName4(iCounter) = dr("UserFieldName4").ToString
1710:           UserFieldName5(iCounter) = dr("UserFieldName5").ToString
1720:           UserFieldName6(iCounter) = dr("UserFieldName6").ToString
1730:           UserFieldName7(iCounter) = dr("UserFieldName7").ToString
1740:           UserFieldName8(iCounter) = dr("UserFieldName8").ToString
1750:           UserFieldName9(iCounter) = dr("UserFieldName9").ToString
1760:           UserFieldName0(iCounter) = dr("UserFieldName0").ToString

1770:           UserFieldOutlookMap1(iCounter) = dr("UserFieldOutlookMap1").ToString
1780:           UserFieldOutlookMap2(iCounter) = dr("UserFieldOutlookMap2").ToString
1790:           UserFieldOutlookMap3(iCounter) = dr("UserFieldOutlookMap3").ToString
1800:           UserFieldOutlookMap4(iCounter) = dr("UserFieldOutlookMap4").ToString
1810:           UserFieldOutlookMap5(iCounter) = dr("UserFieldOutlookMap5").ToString
1820:           UserFieldOutlookMap6(iCounter) = dr("UserFieldOutlookMap6").ToString
1830:           UserFieldOutlookMap7(iCounter) = dr("UserFieldOutlookMap7").ToString
1840:           UserFieldOutlookMap8(iCounter) = dr("UserFieldOutlookMap8").ToString
1850:           UserFieldOutlookMap9(iCounter) = dr("UserFieldOutlookMap9").ToString
1860:           UserFieldOutlookMap0(iCounter) = dr("UserFieldOutlookMap0").ToString

1870:           UserFieldOutlookMap1Attrib(iCounter) = dr("UserFieldOutlookMap1Attrib").ToString
1880:           UserFieldOutlookMap2Attrib(iCounter) = dr("UserFieldOutlookMap2Attrib").ToString
1890:           UserFieldOutlookMap3Attrib(iCounter) = dr("UserFieldOutlookMap3Attrib").ToString
1900:           UserFieldOutlookMap4Attrib(iCounter) = dr("UserFieldOutlookMap4Attrib").ToString
1910:           UserFieldOutlookMap5Attrib(iCounter) = dr("UserFieldOutlookMap5Attrib").ToString
1920:           UserFieldOutlookMap6Attrib(iCounter) = dr("UserFieldOutlookMap6Attrib").ToString
1930:           UserFieldOutlookMap7Attrib(iCounter) = dr("UserFieldOutlookMap7Attrib").ToString
1940:           UserFieldOutlookMap8Attrib(iCounter) = dr("UserFieldOutlookMap8Attrib").ToString
1950:           UserFieldOutlookMap9Attrib(iCounter) = dr("UserFieldOutlookMap9Attrib").ToString
1960:           UserFieldOutlookMap0Attrib(iCounter) = dr("UserFieldOutlookMap0Attrib").ToString

1970:           UserFieldOutlookMap1EOS(iCounter) = dr("UserFieldOutlookMap1EOSText").ToString
1980:           UserFieldOutlookMap2EOS(iCounter) = dr("UserFieldOutlookMap2EOSText").ToString
1990:           UserFieldOutlookMap3EOS(iCounter) = dr("UserFieldOutlookMap3EOSText").ToString
2000:           UserFieldOutlookMap4EOS(iCounter) = dr("UserFieldOutlookMap4EOSText").ToString
2010:           UserFieldOutlookMap5EOS(iCounter) = dr("UserFieldOutlookMap5EOSText").ToString
2020:           UserFieldOutlookMap6EOS(iCounter) = dr("UserFieldOutlookMap6EOSText").ToString
2030:           UserFieldOutlookMap7EOS(iCounter) = dr("UserFieldOutlookMap7EOSText").ToString
2040:           UserFieldOutlookMap8EOS(iCounter) = dr("UserFieldOutlookMap8EOSText").ToString
2050:           UserFieldOutlookMap9EOS(iCounter) = dr("UserFieldOutlookMap9EOSText").ToString
2060:           UserFieldOutlookMap0EOS(iCounter) = dr("UserFieldOutlookMap0EOSText").ToString

2070:           SubjectMappedTo(iCounter) = dr("SubjectMappedTo").ToString
2080:           Category(iCounter) = dr("Category").ToString
2090:           SMS(iCounter) = dr("SMS")
2100:           ActiveProfile(iCounter) = dr("activeProfile")
2110:           NoticeEmail(iCounter) = IIf(IsDBNull(dr("NoticeEmail")) = True, False, dr("NoticeEmail"))
2120:           AttachVCard(iCounter) = IIf(IsDBNull(dr("AttachVCard")) = True, False, dr("AttachVCard"))
2130:           AddressType(iCounter) = IIf(IsDBNull(dr("AddressType")) = True, "B", dr("AddressType"))
2140:           MessageClass(iCounter) = IIf(IsDBNull(dr("MessageClass")) = True, "", dr("MessageClass"))
2150:       Next
2160:       ds = Nothing
2170:       objDA = Nothing
2180:       dr = Nothing
2190:
        Catch ex As Exception
2200:       Call WriteLogFile("Error Sub: " & System.Reflection.MethodBase.GetCurrentMethod.Name & ", Message: " & ex.Message & ",  ERL: " & Err.Erl.ToString, True)
2210:
        End Try
    End Sub

    ''' <summary>
    ''' Returns profile names in whatever order the provider yields, since the query has no ORDER
    ''' BY. Its connection string is built here for the Jet 4.0 provider and the .mdb beside the
    ''' running assembly, with no fallback folder and without the settings string LoadVars uses.
    ''' Callers always get at least one element: an empty table or any error gives a single empty
    ''' string.
    ''' </summary>
    Public Function GetProfiles() As String()
        Dim iCounter As Short
        Dim ds As DataSet
        Dim dr As DataRow
        Dim objDA As OleDb.OleDbDataAdapter
        Dim strConnString As String
        Dim strSQL As String
        ' Cut at the last backslash or slash of BaseDirectory and used directly as the Data
        ' Source; if the file is absent, the exception surfaces from Fill.
        Dim directorypath As String
        ' Sized to the row count and returned as the result; for three rows it holds indexes 0 to
        ' 2.
        Dim Profile() As String

10:
        ' Any failure from here on reaches the Catch, which logs the labelled step and returns the
        ' one-element fallback.
        Try
20:         Call WriteLogFile("Entering: " & System.Reflection.MethodInfo.GetCurrentMethod.Name, True)
1:
30:
40:
50:
60:
70:         directorypath = System.AppDomain.CurrentDomain.BaseDirectory
80:         directorypath = directorypath.Substring(0, directorypath.LastIndexOfAny("\/".ToCharArray))
90:         directorypath = directorypath + "\WebMailToContact.mdb"
100:        strConnString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & directorypath
110:        strSQL = "Select ProfileName from FieldMappings"
            ' Fill through this adapter fails if the .mdb is not in the base folder or the Jet
            ' provider cannot be loaded in this process.
            objDA = New OleDb.OleDbDataAdapter(strSQL, strConnString)
120:        ds = New DataSet
130:        objDA.Fill(ds)
140:
150:        If ds.Tables(0).Rows.Count = 0 Then
160:            GetProfiles = {""}
170:
            Else
180:            ReDim Profile(ds.Tables(0).Rows.Count - 1)
190:            For iCounter = 0 To ds.Tables(0).Rows.Count - 1
200:                dr = ds.Tables(0).Rows(iCounter)
210:                Profile(iCounter) = dr("ProfileName").ToString
220:            Next
230:            GetProfiles = Profile
240:            ds = Nothing
250:            objDA = Nothing
260:            dr = Nothing
270:
            End If
280:
        Catch ex As Exception
290:        Call WriteLogFile("Error Sub: " & System.Reflection.MethodBase.GetCurrentMethod.Name & ", Message: " & ex.Message & ",  ERL: " & Err.Erl.ToString, True)
            ' Keeps the same result as an empty table, so a caller filling a list still receives
            ' one blank entry instead of Nothing.
            GetProfiles = {""}
300:
        End Try
    End Function

    ''' <summary>
    ''' Appends one line made of the current time, "==&gt;" and the text. With DebugMode False it
    ''' returns before touching the disk; every call in this module passes True. The log goes beside
    ''' WebMail2Contact.dll when that file exists in the base folder, otherwise into a fixed
    ''' install-folder path. An existing log is appended to through File.AppendText, and a missing
    ''' one is created by a new StreamWriter.
    ''' </summary>
    Public Sub WriteLogFile(ByVal TextToWrite As String, Optional ByVal DebugMode As Boolean = True)
        ' Holds first the base folder, then the full log file path chosen below.
        Dim directorypath As String

10:
        ' Any exception, such as an unwritable folder, is swallowed and nothing is recorded. That
        ' lets the Catch blocks in LoadVars and GetProfiles call this without raising a second
        ' exception.
        Try
20:
1:
30:         If Not DebugMode Then Exit Sub
40:
50:         directorypath = System.AppDomain.CurrentDomain.BaseDirectory
60:         directorypath = directorypath.Substring(0, directorypath.LastIndexOfAny("\/".ToCharArray))
70:         If (Dir(directorypath & "\WebMail2Contact.dll") = "") Then
80:             directorypath = "C:\Program Files\Velvora Enterprises\WebMail2Contact\WebMail2Contact.Log"
90:
            Else
100:            directorypath = directorypath & "\WebMail2Contact.log"
110:
            End If
120:        If Dir(directorypath) <> "" Then
130:            Using objWriter As StreamWriter = File.AppendText(directorypath)
140:                objWriter.WriteLine(Date.Now + "==>" + TextToWrite)
150:                objWriter.Close()
160:
                End Using
170:
            Else
180:            Using objWriter As New System.IO.StreamWriter(directorypath)
190:                objWriter.WriteLine(Date.Now + "==>" + TextToWrite)
200:                objWriter.Close()
210:
                End Using
220:
            End If
230:
        Catch ex As Exception
240:
250:
        End Try
    End Sub

End Module
