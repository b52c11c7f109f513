' Keeps a grid of due, not yet sent campaign emails in step with the AppliedActivities table, and
' sends a lead notice by email to the SMS address. CheckForEMailsDueNotSendImm asks
' GetLastUpdatetToEMS for the newest change. It refills the grid only when that change is later
' than DueEMLastUpdated (the last fill time), when forced, or when a snooze has just ended. While
' filling, GetDgRow keeps one grid row per CampaignID. Module state (SnoozedUntil, Snoozing,
' DueEMLastUpdated, fEMList) links the calls, and each routine logs its errors instead of raising
' them.
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports VB = Microsoft.VisualBasic
Imports System
Imports System.Windows.Forms
Imports AddinExpress.MSO
Imports System.Math
Imports System.Runtime.InteropServices
Imports System.Net.Mail
Imports System.Reflection
Imports System.Security

Partial Module Module1

    ''' <summary>
    ''' Unless foreceIt is set, it returns early while snoozed, or when nothing changed since the
    ''' last fill and Snoozing is off. Otherwise it rebuilds the grid from rows that are due now,
    ''' have Status New and have SendEmImmed false. Example: the grid is filled at 10:00 and a row
    ''' is due at 10:03. At 10:04 GetLastUpdatetToEMS returns 10:03, which is later than 10:00, so
    ''' the grid is rebuilt. With no due rows the form is hidden and DueEMLastUpdated is left as it
    ''' was.
    ''' </summary>
    Friend Sub CheckForEMailsDueNotSendImm(ByVal foreceIt As Boolean)
        Dim strSQL As String
        Dim objConnection As OleDbConnection
        Dim objCommand As OleDbCommand
        Dim dataReader As OleDbDataReader
        ' Fetched for each newly added grid row; only its HTML is copied into the row.
        Dim wholeTemplate As TemplateInfo
        ' Index returned by Rows.Add, used to fill that new row's cells.
        Dim dgRowNo As Integer

10:     Try
20:         WriteLogFile("Entering: " & System.Reflection.MethodBase.GetCurrentMethod().Name, True)
30:
40:         objConnection = New OleDbConnection(My.Settings.WebMailToContact_CampaignsConnectionString)
50:
60:
100:        If Not foreceIt Then
110:            If Now < SnoozedUntil Then Exit Sub
120:            If GetLastUpdatetToEMS() <= DueEMLastUpdated And Not Snoozing Then Exit Sub
130:            Snoozing = False
140:        End If
150:        strSQL = "select  DueStartDate, CampaignID, eMailSubject, fName, lName, email , emailsubject , TemplateID from AppliedActivities " & _
                            " where DueStartDate <= ? and Status = 'New' and SendEmImmed = false "

160:        objConnection.Open()
170:        objCommand = New OleDbCommand(strSQL, objConnection)
            ' A row is listed once its DueStartDate has come.
            objCommand.Parameters.Add("@Now", OleDbType.Date).Value = Now()
180:        dataReader = objCommand.ExecuteReader()
190:        If Not dataReader.HasRows Then
200:            dataReader.Close()
210:            objCommand.Cancel()
220:            fEMList.Hide()
230:        Else
240:
250:            fEMList.dgDueEMs.Rows.Clear()
260:            While dataReader.Read()
270:                If GetDgRow(dataReader("CampaignID")) = -1 Then
280:                    dgRowNo = fEMList.dgDueEMs.Rows.Add()
290:                    fEMList.dgDueEMs.Rows(dgRowNo).Cells("Send").Value = False
300:                    fEMList.dgDueEMs.Rows(dgRowNo).Cells("Due").Value = dataReader("DueStartDate")
310:                    fEMList.dgDueEMs.Rows(dgRowNo).Cells("Subject").Value = dataReader("eMailSubject")
320:                    fEMList.dgDueEMs.Rows(dgRowNo).Cells("Cancel").Value = False
330:                    fEMList.dgDueEMs.Rows(dgRowNo).Cells("CampaignID").Value = dataReader("CampaignID")
340:                    fEMList.dgDueEMs.Rows(dgRowNo).Cells("fName").Value = dataReader("Fname")
350:                    fEMList.dgDueEMs.Rows(dgRowNo).Cells("LName").Value = dataReader("LName")
360:                    fEMList.dgDueEMs.Rows(dgRowNo).Cells("email").Value = dataReader("eMail")
370:                    wholeTemplate = GetTemplate(dataReader("TemplateID"))
380:                    fEMList.dgDueEMs.Rows(dgRowNo).Cells("HTML").Value = wholeTemplate.HTML
390:                End If
400:                DueEMLastUpdated = Now
410:            End While
420:            fEMList.Show()
430:        End If
440:        objConnection.Close()

450:    Catch ex As System.Exception
460:        WriteLogFile("Error Sub: " & System.Reflection.MethodBase.GetCurrentMethod().Name & ", Message: " & ex.Message & ",  ERL: " & Err.Erl, True)
            ' Closes the connection if the failure came after Open; Close on a closed connection
            ' does nothing. A failure inside the read loop can leave the grid partly filled and
            ' DueEMLastUpdated already moved forward.
            If objConnection IsNot Nothing Then objConnection.Close()

470:    End Try
    End Sub

    ''' <summary>
    ''' The newest change to any row (a row added, sent, cancelled or edited, even one that leaves
    ''' the list), or the due time of a listed row that has come since. If there are no rows, Max is
    ''' null and the result is ten years back, so an existing fill time counts as current.
    ''' </summary>
    Function GetLastUpdatetToEMS() As DateTime
        Dim strSQL As String
        Dim objConnection As OleDbConnection
        Dim objCommand As OleDbCommand
        Dim dataReader As OleDbDataReader
10:     Try
20:         WriteLogFile("Entering: " & System.Reflection.MethodBase.GetCurrentMethod().Name, True)
30:
40:         objConnection = New OleDbConnection(My.Settings.WebMailToContact_CampaignsConnectionString)
50:
100:        If Now < SnoozedUntil Then Exit Function
110:        strSQL = "select Max(t) as cnt from (select lastUpdateToData as t from AppliedActivities union all " & _
                     "select DueStartDate from AppliedActivities where DueStartDate <= ? and Status = 'New' and SendEmImmed = false) as u"

120:        objConnection.Open()
130:        objCommand = New OleDbCommand(strSQL, objConnection)
            ' The grid query's bound, so a row counts from the moment it is listed.
            objCommand.Parameters.Add("@Now", OleDbType.Date).Value = Now()
140:        dataReader = objCommand.ExecuteReader()
150:        dataReader.Read()
160:        If IsDBNull(dataReader("Cnt")) Then
170:            GetLastUpdatetToEMS = Now.AddYears(-10)
180:            dataReader.Close()
190:            objCommand.Cancel()

200:        Else
210:            GetLastUpdatetToEMS = dataReader("Cnt")
220:            dataReader.Close()
230:            objCommand.Cancel()
240:        End If

250:        objConnection.Close()

260:    Catch ex As System.Exception
270:        WriteLogFile("Error Sub: " & System.Reflection.MethodBase.GetCurrentMethod().Name & ", Message: " & ex.Message & ",  ERL: " & Err.Erl, True)
            ' On an exception, or when the snooze check exits early, nothing is assigned and the
            ' default DateTime is returned. That value is never later than a fill time, so the
            ' caller skips the refill unless Snoozing is set.
            If objConnection IsNot Nothing Then objConnection.Close()

280:    End Try
    End Function

    ''' <summary>
    ''' Returns the index of the first grid row with this CampaignID, or -1 if none. The grid is
    ''' cleared before each fill, so only the current fill is matched. A repeated CampaignID keeps
    ''' its first row. An exception returns 0, so the caller skips that campaign.
    ''' </summary>
    Function GetDgRow(ByVal passedCampaginID As Integer) As Integer

        ' Loop index; the 99 assigned later is overwritten as soon as the loop starts.
        Dim RowNo As Integer
        ' Holds the answer so the function result is set in one place after the loop.
        Dim retRowNo As Integer
10:     Try
20:         WriteLogFile("Entering: " & System.Reflection.MethodBase.GetCurrentMethod().Name, True)

30:         RowNo = 99
            ' -1 is the not-found marker the caller tests for; no row has that index.
            retRowNo = -1

40:         For RowNo = 0 To fEMList.dgDueEMs.RowCount - 1
50:             If fEMList.dgDueEMs.Rows(RowNo).Cells("CampaignID").Value = passedCampaginID Then
60:                 retRowNo = RowNo
70:                 Exit For
80:             End If
90:         Next RowNo

100:        GetDgRow = retRowNo

110:    Catch ex As System.Exception
120:        WriteLogFile("Error Sub: " & System.Reflection.MethodBase.GetCurrentMethod().Name & ", Message: " & ex.Message & ",  ERL: " & Err.Erl, True)

130:    End Try
    End Function

    ''' <summary>
    ''' Only when SMSSend is on, mails a lead notice to SMSEMAddress with the profile name in the
    ''' subject. When Dupe is true, the body opens with a possible-duplicate warning. The address
    ''' line takes the business address, else the home address, else the other address, else blank.
    ''' Errors are logged and the notice is dropped.
    ''' </summary>
    Sub SendSMS(ByVal oSafeContact As Object, ByVal oMailItem As Object, ByVal ProfileName As String, ByVal Dupe As Boolean)
        ' Outlook item created only to be wrapped by the safe mail object, which sets the fields
        ' and sends. Both COM objects are released after Send, and then a garbage collection is
        ' forced.
        Dim omi As Outlook.MailItem
        ' Late-bound, like oSafeContact, so its members such as To, Body and send are resolved at
        ' run time and a wrong name fails only when called.
        Dim oSafeMail As Object

10:     Try
20:         WriteLogFile("Entering: " & System.Reflection.MethodBase.GetCurrentMethod().Name, True)
30:
40:
50:         If SMSSend Then
60:             omi = CType(gOutlook.CreateItem(Outlook.OlItemType.olMailItem), Outlook.MailItem)
70:             oSafeMail = CreateObject("WM2CRedLib.WM2CSafeMailItem")
80:             oSafeMail.item = omi
90:             oSafeMail.To = SMSEMAddress
100:            oSafeMail.Subject = "New Lead from: " & ProfileName
110:            oSafeMail.Body = IIf(Dupe, "This lead is a possible Duplicate lead based upon the email address - " & _
                               "check the added contacts to see linked contacts that matched email addresses" & vbCrLf & vbCrLf, "") & "Lead information follows:" & vbCrLf & vbCrLf & _
                           vbTab & "Name: " & oSafeContact.FullName & vbCrLf & vbCrLf & _
                           vbTab & "Address: " & IIf(oSafeContact.businessaddress <> "", oSafeContact.businessaddress, IIf(oSafeContact.homeAddress <> "", oSafeContact.HomeAddress, IIf(oSafeContact.OtherAddress <> "", oSafeContact.OtherAddress, ""))) & vbCrLf & vbCrLf & _
                           vbTab & "Email: " & oSafeContact.Email1Address
120:            oSafeMail.send()
130:            Runtime.InteropServices.Marshal.ReleaseComObject(omi)
140:            Runtime.InteropServices.Marshal.ReleaseComObject(oSafeMail)
150:            GC.Collect()

160:        End If

170:    Catch ex As System.Exception
180:        WriteLogFile("Error Sub: " & System.Reflection.MethodBase.GetCurrentMethod().Name & ", Message: " & ex.Message & ",  ERL: " & Err.Erl, True)

190:    End Try
    End Sub

End Module
