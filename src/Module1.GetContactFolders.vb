' Scans the Outlook session for contact folders and appends each one's name, entry ID and store ID
' to the shared ContactFolders array. Each top-level session folder is walked down three levels:
' its child folders, their children and one more level below. A folder is kept when its name
' contains none of the excluded words and GetMessageClass reports a class containing "contact".
' The numeric labels on the statements let the error log report where a failure happened.
Option Strict Off
Option Explicit On
Imports Microsoft.Office.Interop
Imports System.IO.StringReader
Imports System.IO.File
Imports Microsoft.VisualBasic.ControlChars
Partial Module Module1
    ''' <summary>
    ''' Each match is added at index ContactFolderCount before the count is bumped, so three matches
    ''' fill indexes 0, 1 and 2 and leave the count at 3.
    ''' </summary>
    Public Sub GetContactFolders()
        ' Holds a first-level folder under a top-level session folder, and is released after each
        ' pass of the inner loop.
        Dim mFolder As Object
        ' Holds the MAPI namespace, which is fetched here and released at the end but not
        ' otherwise used by this method.
        Dim FStore As Object
        ' Reused for both second- and third-level folders and released after each one, so it must
        ' be reassigned before every use.
        Dim mCurFolder As Object

        ' Outlook collections are indexed from 1, so these loop counters all start at 1.
        Dim Counter As Integer
        Dim FolderCount As Integer
        Dim OutlookSubFolderCount As Integer
        Dim OutlookSubSubFolderCount As Integer
        ' Starts at 0 on every call, so a new scan writes its matches from index 0 of
        ' ContactFolders again.
        Dim ContactFolderCount As Integer

10:
        ' Any failed COM call or property read jumps to the Catch block, which ends the whole
        ' scan. Entries already written to ContactFolders stay there.
        Try
20:         WriteLogFile("Entering: " & System.Reflection.MethodBase.GetCurrentMethod.Name, True)
30:         ContactFolderCount = 0
50:
60:
70:
80:         FStore = gOutlook.GetNamespace("MAPI")
90:         FolderCount = 0
100:        For FolderCount = 1 To gOutlook.Session.Folders.Count
110:            For Counter = 1 To GetFolderCount(gOutlook.Session.Folders.Item(FolderCount))
120:                System.Windows.Forms.Application.DoEvents()
130:                mFolder = gOutlook.Session.Folders.Item(FolderCount).Folders.Item(Counter)
                    ' Only first-level folders go through ValidFolder. A folder that fails this
                    ' check is skipped along with everything below it, but it is still released at
                    ' the end of the iteration.
                    If ValidFolder(mFolder) = True Then

140:                    If InStr(1, LCase(mFolder.Name), "campaign") = 0 And
                            InStr(1, LCase(mFolder.Name), "administration") = 0 And
                            InStr(1, LCase(mFolder.Name), "newsgroups") = 0 And
                            InStr(1, LCase(mFolder.Name), "pocketmirror") = 0 And
                            InStr(1, LCase(mFolder.Name), "plaxo backup") = 0 And
                            InStr(1, LCase(mFolder.Name), "Internet Newsgroups") = 0 And
                            InStr(1, LCase(mFolder.Name), "deleted items") = 0 Then

                            ' The name test lowercases the name and looks for each word as a
                            ' substring. For example, "Old Campaign Contacts" contains "campaign",
                            ' so it is skipped together with its subfolders. Only first-level
                            ' folders that pass this test are logged. At the second level, a
                            ' folder rejected by name is not added, but its own subfolders are
                            ' still searched, because that descent sits outside the name check.
                            WriteLogFile("MAPIFolder.Name: " & mFolder.Name, True)

150:                        If InStr(LCase(GetMessageClass(mFolder)), "contact") <> 0 Then
160:                            ReDim Preserve ContactFolders(ContactFolderCount)
170:                            ContactFolders(ContactFolderCount).Name = mFolder.Name
180:                            ContactFolders(ContactFolderCount).EntryID = mFolder.entryid
190:                            ContactFolders(ContactFolderCount).StoreID = mFolder.storeID
200:                            ContactFolderCount = ContactFolderCount + 1
210:
                            End If

220:                        If GetFolderCount(mFolder) > 0 Then

230:                            For OutlookSubFolderCount = 1 To mFolder.Folders.Count

240:                                System.Windows.Forms.Application.DoEvents()
250:                                mCurFolder = mFolder.Folders(OutlookSubFolderCount)

260:                                If InStr(1, LCase(mCurFolder.Name), "campaign") = 0 And
                                        InStr(1, LCase(mCurFolder.Name), "administration") = 0 And
                                        InStr(1, LCase(mCurFolder.Name), "newsgroups") = 0 And
                                        InStr(1, LCase(mCurFolder.Name), "pocketmirror") = 0 And
                                        InStr(1, LCase(mCurFolder.Name), "plaxo backup") = 0 And
                                        InStr(1, LCase(mCurFolder.Name), "Internet Newsgroups") = 0 And
                                        InStr(1, LCase(mCurFolder.Name), "deleted items") = 0 Then

270:                                    If InStr(LCase(GetMessageClass(mCurFolder)), "contact") <> 0 Then
280:                                        ReDim Preserve ContactFolders(ContactFolderCount)
290:                                        ContactFolders(ContactFolderCount).Name = mCurFolder.Name
300:                                        ContactFolders(ContactFolderCount).EntryID = mCurFolder.entryid
310:                                        ContactFolders(ContactFolderCount).StoreID = mCurFolder.storeID
320:                                        ContactFolderCount = ContactFolderCount + 1
330:
                                    End If
340:
                                End If

350:                            System.Runtime.InteropServices.Marshal.ReleaseComObject(mCurFolder)

360:                            If GetFolderCount(mFolder.Folders(OutlookSubFolderCount)) > 0 Then

370:                                For OutlookSubSubFolderCount = 1 To mFolder.Folders(OutlookSubFolderCount).Folders.Count

380:                                    System.Windows.Forms.Application.DoEvents()
390:                                    mCurFolder = mFolder.Folders(OutlookSubFolderCount).Folders(OutlookSubSubFolderCount)

400:                                    If InStr(1, LCase(mCurFolder.Name), "campaign") = 0 And
                                            InStr(1, LCase(mCurFolder.Name), "administration") = 0 And
                                            InStr(1, LCase(mCurFolder.Name), "newsgroups") = 0 And
                                            InStr(1, LCase(mCurFolder.Name), "pocketmirror") = 0 And
                                            InStr(1, LCase(mCurFolder.Name), "plaxo backup") = 0 And
                                            InStr(1, LCase(mCurFolder.Name), "Internet Newsgroups") = 0 And
                                            InStr(1, LCase(mCurFolder.Name), "deleted items") = 0 Then

410:                                        If InStr(LCase(GetMessageClass(mCurFolder)), "contact") <> 0 Then
420:                                            ReDim Preserve ContactFolders(ContactFolderCount)
430:                                            ContactFolders(ContactFolderCount).Name = mCurFolder.Name
440:                                            ContactFolders(ContactFolderCount).EntryID = mCurFolder.entryid
450:                                            ContactFolders(ContactFolderCount).StoreID = mCurFolder.storeID
460:                                            ContactFolderCount = ContactFolderCount + 1
470:
                                        End If
480:
                                    End If

490:                                System.Runtime.InteropServices.Marshal.ReleaseComObject(mCurFolder)
500:
                                Next
510:
                            End If
520:
                        Next
530:
                    End If
540:
                End If

                End If
570:            System.Runtime.InteropServices.Marshal.ReleaseComObject(mFolder)
550:
            Next
560:
        Next

590:    System.Runtime.InteropServices.Marshal.ReleaseComObject(FStore)
600:
        Catch ex As Exception
610:        WriteLogFile("Error Sub: " & System.Reflection.MethodBase.GetCurrentMethod.Name & ", Message: " & ex.Message & ",  ERL: " & Err.Erl, True)
620:
        End Try
    End Sub

End Module
