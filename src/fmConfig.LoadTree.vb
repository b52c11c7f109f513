Partial Public Class fmConfig
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills or refreshes the contact tree and the email tree and marks the folders saved in the
    ''' current row of FieldMappingsBindingSource1. If TreeLoaded is True, Outlook is not read at
    ''' all: the selection is rebuilt by replaying the parallel list boxes, and the missing-folder
    ''' warning can be shown. Otherwise WhatToUpdate picks what is rebuilt: "Contact", "Email", or
    ''' "" for both. Any other value rebuilds nothing but still sets TreeLoaded to True.
    ''' </summary>
    Private Sub LoadTree(Optional ByVal WhatToUpdate As String = "")

        ' These count nodes seen so far at depths 0, 1 and 2 while replaying a name list. After n
        ' entries they give the 1-based position of the current node. Example: for the names "0A",
        ' "1B", "1C", "2D", reaching "2D" leaves the counters at 1, 2 and 1. That selects
        ' Nodes(0).Nodes(1).Nodes(0).
        Dim PF_CntrPos_1, PF1_CntrPos_1, PF2_CntrPos_1 As Integer
        ' Index into pflev, running from 1 to pflev.Count because Outlook collections start at 1.
        ' The contact pass and the email pass both reuse it. With no stores the loop body never
        ' runs, so the cleared tree stays empty and the name lists gain no level-0 entries. Each
        ' step bumps iCntr_PW, which wraps from 100 back to 0, so ProgressBar1.Value cycles
        ' through 0 to 100. Each store also gets one DoEvents and one GC.Collect. Lower levels
        ' call DoEvents but skip the collection.
        Dim lev1 As Integer
        ' Node returned by TreeFolderList.Nodes.Add for an accepted store. Its Tag joins EntryID
        ' and StoreID with "#", so an EntryID "E1" in store "S1" gives "E1#S1". Nodes at every
        ' level in both trees are tagged the same way. Each tag holds the same pair that the row
        ' keeps in its EntryID and StoreID columns. The email pass uses chNodePF1 for its store
        ' nodes instead of this variable.
        Dim newNode As System.Windows.Forms.TreeNode
        ' Store being walked in the contact pass. Its children are fetched again through
        ' myFolder.Folders.Item(lev2) on each use rather than held in a variable, so each accepted
        ' child costs several Outlook calls. A store is listed only when FolderAttributes marks it
        ' valid. An invalid store is skipped with its whole subtree, and Err.Clear runs in that
        ' branch. myFolder is set to Nothing only after a valid store's children are done.
        Dim myFolder As Outlook.MAPIFolder
        ' Int16 loop counters. A folder with more than 32767 subfolders overflows here, and the
        ' outer Catch ends the load.
        Dim lev2 As Int16
        ' Innermost loop counter. It runs only when the level-2 folder has children, checked by
        ' Folders.Count > 0. No folders below this level are read, so both trees hold at most
        ' three levels and the name lists use only the prefixes "0", "1" and "2", which are all
        ' the replay's Select Case handles. A level-3 folder is looked at only if its level-2
        ' parent was accepted. Children of a rejected folder therefore never appear, even when
        ' they would pass the message-class test themselves.
        Dim lev3 As Int16
        ' Recomputed from Nodes.Count so it always points at the store most recently added. The
        ' children are attached under it.
        Dim rootCntr As Integer
        ' Count after Add, so lev2Cntr - 1 is the index of the child just added. The same holds
        ' for lev3Cntr one level down.
        Dim lev2Cntr As Integer
        ' Example: if the level-2 node already had two children, adding a third makes lev3Cntr 3,
        ' and Nodes(...).Nodes(lev3Cntr - 1) is that new node at index 2. The node is selected
        ' only when both the row's EntryID and its StoreID equal the folder's. On a match, the
        ' row's folder-name column is overwritten with the current Outlook name when the two
        ' differ. FormLoading is held True during that write: it is set back to False if it
        ' started False, and left untouched if it was already True.
        Dim lev3Cntr As Integer

        ' Store being walked in the email pass, in the same role that myFolder plays for contacts.
        ' Its public-folder test reads PF.Name directly, while the contact pass reads the name
        ' that FolderAttributes returns. The store is listed when FolderAttributes gives an
        ' EntryID other than "X". There is no message-class test at this level, so such a store
        ' appears as a root even if none of its folders pass. PF is set to Nothing once, after the
        ' last store.
        Dim PF As Outlook.MAPIFolder

        ' Shared index into a list-box pair during the replay: entry XLoc of the names list
        ' describes entry XLoc of the EntryIDs list. The load pass keeps them aligned by adding
        ' the EntryID, StoreID and prefixed name of each accepted folder together, in the order
        ' its tree node was added. The row's saved EntryID is checked for DBNull on every
        ' iteration before comparing. When it is DBNull, nothing matches, the found flag stays
        ' False and that tree's selection is cleared.
        Dim XLoc As Integer
        ' True once the saved contact folder EntryID is found in lbContactEntryIDs. If it stays
        ' False, the contact selection is cleared and the profile is unchecked.
        Dim blnContactFound As Boolean
        ' Same as blnContactFound for the saved email folder and lbeMailEntryIds.
        Dim blnEmailFound As Boolean
        ' Top-level folders of the MAPI namespace, one per store. The email pass fetches this
        ' again instead of reusing the contact pass's value.
        Dim pflev As Outlook.Folders
        ' Gives access to the store list through its Folders collection. The order of that
        ' collection sets the order of the level-0 entries and of the root nodes. The replay finds
        ' a root by counting "0" entries, so it depends on the tree and the lists having been
        ' filled in this same order. The namespace is obtained only in the Else branch, when
        ' TreeLoaded was False.
        Dim olNameSpace As Outlook.NameSpace

        ' True while the current store's name contains "PUBLIC FOLDER".
        ' Both trees then accept every child regardless of message class.
        Dim PublicFolder As Boolean
        ' Used only at store level in the contact tree, where the valid flag decides inclusion.
        ' Other levels test FolderAttributes(...).EntryID against "X" instead.
        Dim FolderAttr As FolderAtts
        ' Contact child nodes, each built with New TreeNode, tagged, and then added under its
        ' parent, which is found by index. A child is built only when FolderAttributes returns an
        ' EntryID other than "X" and either its upper-cased DefaultMessageClass contains
        ' "IPM.CONTACT" or the store is a public folder. Example: "IPM.Contact" becomes
        ' "IPM.CONTACT", InStr returns 1 and the folder is added. "IPM.Note" returns 0, so that
        ' folder is skipped unless PublicFolder is True. rootCntr is recomputed just before the
        ' Add, so each child goes under the last root added.
        Dim chNode1, chNode2 As System.Windows.Forms.TreeNode

        ' Holds the EntryID returned by FolderAttributes. The comparison with "X" is late bound.
        Dim cfolder As Object
        ' Email nodes at store, level-1 and level-2 depth. A child is accepted when its
        ' DefaultMessageClass contains "IPM.NOTE" or the store is public. In both cases it must
        ' also have an upper-cased name that does not contain "DELETED". Example: a public-store
        ' folder named "Deleted Items" becomes "DELETED ITEMS" and is skipped, while "Inbox" with
        ' class "IPM.Note" is added. chNodePF3's Tag is set after the node is added. The tree
        ' holds that same node object, so the tag still appears on it.
        Dim chNodePF1, chNodePF2, chNodePF3 As System.Windows.Forms.TreeNode

10:     Try
20:         WriteLogFile("Entering: " & System.Reflection.MethodBase.GetCurrentMethod().Name.ToString, True)

30:         If TreeLoaded = True Then

50:             PF_CntrPos_1 = 0
60:             PF1_CntrPos_1 = 0
70:             PF2_CntrPos_1 = 0
80:             blnContactFound = False
90:             For XLoc = 0 To lbContactEntryIDs.Items.Count - 1
100:                If lbContactNames.Items(XLoc).ToString.Substring(0, 1) = "0" Then
110:                    PF_CntrPos_1 += 1
                        ' A new store starts its own child count. Without this reset, the level-1
                        ' index would carry over from the previous store and point past the new
                        ' store's children.
                        PF1_CntrPos_1 = 0
                        ' Clearing the level-2 count at a store boundary keeps all three counters
                        ' in step. Example: for "0A", "1B", "2C", "0D", "1E", reaching "0D" sets
                        ' the counters to 2, 0 and 0. Reaching "1E" then gives 2, 1 and 0, which
                        ' selects Nodes(1).Nodes(0). Level-1 entries clear this count as well, so
                        ' the replay never reads a level-2 value left over from another parent.
                        PF2_CntrPos_1 = 0
120:                ElseIf lbContactNames.Items(XLoc).ToString.Substring(0, 1) = "1" Then
130:                    PF1_CntrPos_1 += 1
                        ' A new level-1 folder restarts the level-2 count for the same reason.
                        PF2_CntrPos_1 = 0
140:                ElseIf lbContactNames.Items(XLoc).ToString.Substring(0, 1) = "2" Then
150:                    PF2_CntrPos_1 += 1
160:                End If

170:                If Not System.DBNull.Value.Equals(FieldMappingsBindingSource1.Current.row.item("ContactfolderEntryID")) Then
180:                    If lbContactEntryIDs.Items(XLoc) = FieldMappingsBindingSource1.Current.row.item("ContactfolderEntryID") Then
190:                        blnContactFound = True

200:                        Select Case lbContactNames.Items(XLoc).ToString.Substring(0, 1)

                            ' The replay assumes the names list has one entry per tree node, in
                            ' the same depth-first order the nodes were added. Each entry must be
                            ' non-empty and start with its depth digit, because Substring(0, 1)
                            ' throws on an empty string. The lists must also be as long as
                            ' lbContactEntryIDs. If the order does not match, the wrong node is
                            ' selected, or an index runs out of range and the Catch ends the
                            ' method. Only EntryID is compared here, and when several entries
                            ' match, the last one wins.
                            Case "0"
210:                                TreeFolderList.SelectedNode = TreeFolderList.Nodes(PF_CntrPos_1 - 1)
220:                            Case "1"
230:                                TreeFolderList.SelectedNode = TreeFolderList.Nodes(PF_CntrPos_1 - 1).Nodes(PF1_CntrPos_1 - 1)
240:                            Case "2"
250:                                TreeFolderList.SelectedNode = TreeFolderList.Nodes(PF_CntrPos_1 - 1).Nodes(PF1_CntrPos_1 - 1).Nodes(PF2_CntrPos_1 - 1)
260:                        End Select

270:                    End If
280:                End If
290:            Next
300:            If blnContactFound = False Then TreeFolderList.SelectedNode = Nothing

310:            PF_CntrPos_1 = 0
320:            PF1_CntrPos_1 = 0
330:            PF2_CntrPos_1 = 0
340:            blnEmailFound = False
350:            For XLoc = 0 To lbeMailEntryIds.Items.Count - 1

360:                If lbeMailNames.Items(XLoc).ToString.Substring(0, 1) = "0" Then
370:                    PF_CntrPos_1 += 1
                        ' Same reset as in the contact replay, applied to the email name list.
                        PF1_CntrPos_1 = 0
                        ' The email replay also sets the level-2 count to zero here. Example for
                        ' lbeMailNames "0M", "1I", "2S", "2T", "0N": at "2T" the counters are 1, 1
                        ' and 2, which selects Nodes(0).Nodes(0).Nodes(1). At "0N" they become 2,
                        ' 0 and 0, so a match there selects Nodes(1), the second root of
                        ' TreeeMailFolderList.
                        PF2_CntrPos_1 = 0
380:                ElseIf lbeMailNames.Items(XLoc).ToString.Substring(0, 1) = "1" Then
390:                    PF1_CntrPos_1 += 1
                        ' A new level-1 email folder restarts the level-2 count.
                        PF2_CntrPos_1 = 0
400:                ElseIf lbeMailNames.Items(XLoc).ToString.Substring(0, 1) = "2" Then
410:                    PF2_CntrPos_1 += 1
420:                End If

430:                If Not System.DBNull.Value.Equals(FieldMappingsBindingSource1.Current.row.item("eMailfolderEntryID")) Then

440:                    If lbeMailEntryIds.Items(XLoc) = FieldMappingsBindingSource1.Current.row.item("eMailfolderEntryID") Then
450:                        blnEmailFound = True

460:                        Select Case lbeMailNames.Items(XLoc).ToString.Substring(0, 1)

                            ' Same order and length rules as the contact replay, applied to
                            ' lbeMailNames and lbeMailEntryIds. When several entries match, the
                            ' last one wins.
                            Case "0"
470:                                TreeeMailFolderList.SelectedNode = TreeeMailFolderList.Nodes(PF_CntrPos_1 - 1)
480:                            Case "1"
490:                                TreeeMailFolderList.SelectedNode = TreeeMailFolderList.Nodes(PF_CntrPos_1 - 1).Nodes(PF1_CntrPos_1 - 1)
500:                            Case "2"
510:                                TreeeMailFolderList.SelectedNode = TreeeMailFolderList.Nodes(PF_CntrPos_1 - 1).Nodes(PF1_CntrPos_1 - 1).Nodes(PF2_CntrPos_1 - 1)
520:                        End Select
530:                    End If
540:                End If
550:            Next


560:            If blnEmailFound = False Then TreeeMailFolderList.SelectedNode = Nothing
570:            If blnContactFound = False And blnEmailFound = False Then
580:                lblFolderMsg.Text = "Contact and Email Folders need to be selected to save this profile.  Profile will not be active until folders are selected."
590:                tabFolders.Select()
600:                ckEnabledProfile.Checked = False
610:            ElseIf blnContactFound = False Then
620:                lblFolderMsg.Text = "Contact Folders need to be selected to save this profile.  Profile will not be active until the folder is selected."
630:                tabFolders.Select()
640:                ckEnabledProfile.Checked = False
650:            ElseIf blnEmailFound = False Then
660:                lblFolderMsg.Text = "Email Folders need to be selected to save this profile.  Profile will not be active until the folder is selected."
670:                tabFolders.Select()
680:                ckEnabledProfile.Checked = False
690:            End If
                ' The profile itself is switched off too, as the bindings show it again afterwards.
695:            If Not ckEnabledProfile.Checked Then ckEnabledProfile.DataBindings("Checked").WriteValue()
700:        Else

730:            PublicFolder = False


760:            olNameSpace = gOutlook.GetNamespace("MAPI")
770:            pflev = olNameSpace.Folders

                'Contact Folder and Children
780:            If WhatToUpdate = "Contact" Or WhatToUpdate = "" Then
790:                TreeFolderList.Nodes.Clear()
800:                For lev1 = 1 To pflev.Count

810:                    If iCntr_PW < 100 Then
820:                        iCntr_PW += 1
830:                    Else
840:                        iCntr_PW = 0
850:                    End If
860:                    PleaseWait.ProgressBar1.Value = iCntr_PW
870:                    System.Windows.Forms.Application.DoEvents()
880:                    GC.Collect()


890:                    myFolder = pflev.Item(lev1)
                        'Get FolderAttributes
910:                    FolderAttr = FolderAttributes(myFolder)

920:                    If InStr(UCase(FolderAttr.Name), "PUBLIC FOLDER") <> 0 Then
930:                        PublicFolder = True
940:                    Else
950:                        PublicFolder = False
960:                    End If

970:                    If FolderAttr.valid = True Then
980:                        lbContactEntryIDs.Items.Add(myFolder.EntryID)
990:                        lbContactNames.Items.Add("0" & myFolder.Name)
1000:                       lbContactStoreIDs.Items.Add(myFolder.StoreID)

1010:                       rootCntr = TreeFolderList.Nodes.Count
1020:                       newNode = TreeFolderList.Nodes.Add(myFolder.Name)
1030:                       newNode.Tag = myFolder.EntryID & "#" & myFolder.StoreID

1040:                       For lev2 = 1 To myFolder.Folders.Count
1050:                           If iCntr_PW < 100 Then
1060:                               iCntr_PW += 1
1070:                           Else
1080:                               iCntr_PW = 0
1090:                           End If

1100:                           PleaseWait.ProgressBar1.Value = iCntr_PW
1110:                           System.Windows.Forms.Application.DoEvents()

1120:                           cfolder = FolderAttributes(myFolder.Folders.Item(lev2)).EntryID

1130:                           If cfolder <> "X" Then
1140:                               If InStr(UCase(myFolder.Folders.Item(lev2).DefaultMessageClass), "IPM.CONTACT") <> 0 Or PublicFolder Then
1150:                                   chNode1 = New System.Windows.Forms.TreeNode(myFolder.Folders.Item(lev2).Name)
1160:                                   rootCntr = TreeFolderList.Nodes.Count
1170:                                   chNode1.Tag = myFolder.Folders.Item(lev2).EntryID & "#" & myFolder.Folders.Item(lev2).StoreID
1180:                                   TreeFolderList.Nodes(rootCntr - 1).Nodes.Add(chNode1)
1190:                                   lev2Cntr = TreeFolderList.Nodes(rootCntr - 1).Nodes.Count

1200:                                   If FieldMappingsBindingSource1.Current.row.item("ContactfolderEntryID") = myFolder.Folders.Item(lev2).EntryID And _
                                                FieldMappingsBindingSource1.Current.row.item("ContactfolderStoreID") = myFolder.Folders.Item(lev2).StoreID Then
1210:                                       TreeFolderList.SelectedNode = TreeFolderList.Nodes(rootCntr - 1).Nodes(lev2Cntr - 1)

1220:                                       If FormLoading Then
1230:                                           If FieldMappingsBindingSource1.Current.row.item("Contactfoldername") <> myFolder.Folders.Item(lev2).Name Then
1240:                                               FieldMappingsBindingSource1.Current.row.item("Contactfoldername") = myFolder.Folders.Item(lev2).Name
1250:                                           End If
1260:                                       Else
1270:                                           FormLoading = True
1280:                                           If FieldMappingsBindingSource1.Current.row.item("Contactfoldername") <> myFolder.Folders.Item(lev2).Name Then
1290:                                               FieldMappingsBindingSource1.Current.row.item("Contactfoldername") = myFolder.Folders.Item(lev2).Name
1300:                                           End If
1310:                                           FormLoading = False
1320:                                       End If
1330:                                   End If

1340:                                   lbContactEntryIDs.Items.Add(myFolder.Folders.Item(lev2).EntryID)
1350:                                   lbContactStoreIDs.Items.Add(myFolder.Folders.Item(lev2).StoreID)
1360:                                   lbContactNames.Items.Add("1" & myFolder.Folders.Item(lev2).Name)

1370:                                   If myFolder.Folders.Item(lev2).Folders.Count > 0 Then
1380:                                       For lev3 = 1 To myFolder.Folders.Item(lev2).Folders.Count

1390:                                           If iCntr_PW < 100 Then
1400:                                               iCntr_PW += 1
1410:                                           Else
1420:                                               iCntr_PW = 0
1430:                                           End If
1440:                                           PleaseWait.ProgressBar1.Value = iCntr_PW
1450:                                           System.Windows.Forms.Application.DoEvents()
1460:                                           cfolder = FolderAttributes(myFolder.Folders.Item(lev2).Folders.Item(lev3)).EntryID

1470:                                           If cfolder <> "X" Then
1480:                                               If InStr(UCase(myFolder.Folders.Item(lev2).Folders.Item(lev3).DefaultMessageClass), "IPM.CONTACT") <> 0 Or PublicFolder Then

1490:                                                   chNode2 = New System.Windows.Forms.TreeNode(myFolder.Folders.Item(lev2).Folders.Item(lev3).Name)
1500:                                                   chNode2.Tag = myFolder.Folders.Item(lev2).Folders.Item(lev3).EntryID & "#" & myFolder.Folders.Item(lev2).Folders.Item(lev3).StoreID
1510:                                                   TreeFolderList.Nodes(rootCntr - 1).Nodes(lev2Cntr - 1).Nodes.Add(chNode2)
1520:                                                   lev3Cntr = TreeFolderList.Nodes(rootCntr - 1).Nodes(lev2Cntr - 1).Nodes.Count

1530:                                                   If FieldMappingsBindingSource1.Current.row.item("ContactfolderEntryID") = myFolder.Folders.Item(lev2).Folders.Item(lev3).EntryID And _
                                                            FieldMappingsBindingSource1.Current.row.item("ContactfolderStoreID") = myFolder.Folders.Item(lev2).Folders.Item(lev3).StoreID Then
1540:                                                       TreeFolderList.SelectedNode = TreeFolderList.Nodes(rootCntr - 1).Nodes(lev2Cntr - 1).Nodes(lev3Cntr - 1)

1550:                                                       If FormLoading Then
1560:                                                           If FieldMappingsBindingSource1.Current.row.item("Contactfoldername") <> myFolder.Folders.Item(lev2).Folders.Item(lev3).Name Then
1570:                                                               FieldMappingsBindingSource1.Current.row.item("Contactfoldername") = myFolder.Folders.Item(lev2).Folders.Item(lev3).Name
1580:                                                           End If
1590:                                                       Else
1600:                                                           FormLoading = True
1610:                                                           If FieldMappingsBindingSource1.Current.row.item("Contactfoldername") <> myFolder.Folders.Item(lev2).Folders.Item(lev3).Name Then
1620:                                                               FieldMappingsBindingSource1.Current.row.item("Contactfoldername") = myFolder.Folders.Item(lev2).Folders.Item(lev3).Name
1630:                                                           End If
1640:                                                           FormLoading = False
1650:                                                       End If
1660:                                                   End If

1670:                                                   lbContactEntryIDs.Items.Add(myFolder.Folders.Item(lev2).Folders.Item(lev3).EntryID)
1680:                                                   lbContactStoreIDs.Items.Add(myFolder.Folders.Item(lev2).Folders.Item(lev3).StoreID)
1690:                                                   lbContactNames.Items.Add("2" & myFolder.Folders.Item(lev2).Folders.Item(lev3).Name)

1700:                                                   chNode2 = Nothing
1710:                                               End If
1720:                                           Else
1730:                                               Err.Clear()
1740:                                           End If
1750:                                       Next lev3

1760:                                   End If
1770:                                   chNode1 = Nothing
1780:                               End If

1790:                           Else
1800:                               Err.Clear()

1810:                           End If
1820:                       Next lev2
1830:                       myFolder = Nothing

1840:                   Else
1850:                       Err.Clear()
1860:                   End If

1870:               Next lev1
1880:           End If

                'Email Folder and Children
1890:           If WhatToUpdate = "Email" Or WhatToUpdate = "" Then
1900:               TreeeMailFolderList.Nodes.Clear()
                    '*** zero folder ***

1920:               olNameSpace = gOutlook.GetNamespace("MAPI")
1930:               pflev = olNameSpace.Folders
1940:               For lev1 = 1 To pflev.Count

1950:                   If iCntr_PW < 100 Then
1960:                       iCntr_PW += 1
1970:                   Else
1980:                       iCntr_PW = 0
1990:                   End If
2000:                   PleaseWait.ProgressBar1.Value = iCntr_PW
2010:                   System.Windows.Forms.Application.DoEvents()
2020:                   GC.Collect()

2030:                   PF = pflev.Item(lev1)

2040:                   If InStr(UCase(PF.Name), "PUBLIC FOLDER") <> 0 Then
2050:                       PublicFolder = True
2060:                   Else
2070:                       PublicFolder = False
2080:                   End If

2090:                   cfolder = FolderAttributes(PF).EntryID

2100:                   If cfolder <> "X" Then

2110:                       lbeMailEntryIds.Items.Add(PF.EntryID)
2120:                       lbeMailStoreIDs.Items.Add(PF.StoreID)
2130:                       lbeMailNames.Items.Add("0" & PF.Name)

2140:                       chNodePF1 = TreeeMailFolderList.Nodes.Add(PF.Name)
2150:                       chNodePF1.Tag = PF.EntryID & "#" & PF.StoreID

2160:                       For lev2 = 1 To PF.Folders.Count
2170:                           If iCntr_PW < 100 Then
2180:                               iCntr_PW += 1
2190:                           Else
2200:                               iCntr_PW = 0
2210:                           End If
2220:                           PleaseWait.ProgressBar1.Value = iCntr_PW
2230:                           System.Windows.Forms.Application.DoEvents()
2240:                           cfolder = FolderAttributes(PF.Folders.Item(lev2)).EntryID

2250:                           If cfolder <> "X" Then

2260:                               If (InStr(UCase(PF.Folders.Item(lev2).DefaultMessageClass), "IPM.NOTE") <> 0 Or PublicFolder) And InStr(UCase(PF.Folders.Item(lev2).Name), "DELETED") = 0 Then
2270:                                   chNodePF2 = New System.Windows.Forms.TreeNode(PF.Folders.Item(lev2).Name)
2280:                                   chNodePF2.Tag = PF.Folders.Item(lev2).EntryID & "#" & PF.Folders.Item(lev2).StoreID
2290:                                   rootCntr = TreeeMailFolderList.Nodes.Count
2300:                                   TreeeMailFolderList.Nodes(rootCntr - 1).Nodes.Add(chNodePF2)
2310:                                   lev2Cntr = TreeeMailFolderList.Nodes(rootCntr - 1).Nodes.Count

2320:                                   If FieldMappingsBindingSource1.Current.row.item("EmailFolderEntryID") = PF.Folders.Item(lev2).EntryID And _
                                            FieldMappingsBindingSource1.Current.row.item("EmailFolderStoreID") = PF.Folders.Item(lev2).StoreID Then
2330:                                       TreeeMailFolderList.SelectedNode = TreeeMailFolderList.Nodes(rootCntr - 1).Nodes(lev2Cntr - 1)

2340:                                       If FormLoading Then
2350:                                           If FieldMappingsBindingSource1.Current.row.item("Emailfoldername") <> PF.Folders.Item(lev2).Name Then
2360:                                               FieldMappingsBindingSource1.Current.row.item("Emailfoldername") = PF.Folders.Item(lev2).Name
2370:                                           End If
2380:                                       Else
2390:                                           FormLoading = True
2400:                                           If FieldMappingsBindingSource1.Current.row.item("Emailfoldername") <> PF.Folders.Item(lev2).Name Then
2410:                                               FieldMappingsBindingSource1.Current.row.item("Emailfoldername") = PF.Folders.Item(lev2).Name
2420:                                           End If
2430:                                           FormLoading = False
2440:                                       End If
2450:                                   End If

2460:                                   lbeMailEntryIds.Items.Add(PF.Folders.Item(lev2).EntryID)
2470:                                   lbeMailStoreIDs.Items.Add(PF.Folders.Item(lev2).StoreID)
2480:                                   lbeMailNames.Items.Add("1" & PF.Folders.Item(lev2).Name)
                                        '*** go to loop for folders with sub folders
2490:                                   If PF.Folders.Item(lev2).Folders.Count > 0 Then
2500:                                       For lev3 = 1 To PF.Folders.Item(lev2).Folders.Count

2510:                                           If iCntr_PW < 100 Then
2520:                                               iCntr_PW += 1
2530:                                           Else
2540:                                               iCntr_PW = 0
2550:                                           End If
2560:                                           PleaseWait.ProgressBar1.Value = iCntr_PW
2570:                                           System.Windows.Forms.Application.DoEvents()

2580:                                           cfolder = FolderAttributes(PF.Folders.Item(lev2).Folders.Item(lev3)).EntryID
2590:                                           If cfolder <> "X" Then
2600:                                               If (InStr(UCase(PF.Folders.Item(lev2).Folders.Item(lev3).DefaultMessageClass), "IPM.NOTE") <> 0 Or PublicFolder) And InStr(UCase(PF.Folders.Item(lev2).Folders.Item(lev3).Name), "DELETED") = 0 Then

2610:                                                   chNodePF3 = New System.Windows.Forms.TreeNode(PF.Folders.Item(lev2).Folders.Item(lev3).Name)
2620:                                                   TreeeMailFolderList.Nodes(rootCntr - 1).Nodes(lev2Cntr - 1).Nodes.Add(chNodePF3)
2630:                                                   lev3Cntr = TreeeMailFolderList.Nodes(rootCntr - 1).Nodes(lev2Cntr - 1).Nodes.Count

2640:                                                   chNodePF3.Tag = PF.Folders.Item(lev2).Folders.Item(lev3).EntryID & "#" & PF.Folders.Item(lev2).Folders.Item(lev3).StoreID

2650:                                                   If FieldMappingsBindingSource1.Current.row.item("EmailFolderEntryID") = PF.Folders.Item(lev2).Folders.Item(lev3).EntryID And _
                                                             FieldMappingsBindingSource1.Current.row.item("EmailFolderStoreID") = PF.Folders.Item(lev2).Folders.Item(lev3).StoreID Then
2660:                                                       TreeeMailFolderList.SelectedNode = TreeeMailFolderList.Nodes(rootCntr - 1).Nodes(lev2Cntr - 1).Nodes(lev3Cntr - 1)

2670:                                                       If FormLoading Then
2680:                                                           If FieldMappingsBindingSource1.Current.row.item("Emailfoldername") <> PF.Folders.Item(lev2).Folders.Item(lev3).Name Then
2690:                                                               FieldMappingsBindingSource1.Current.row.item("Emailfoldername") = PF.Folders.Item(lev2).Folders.Item(lev3).Name
2700:                                                           End If
2710:                                                       Else
2720:                                                           FormLoading = True
2730:                                                           If FieldMappingsBindingSource1.Current.row.item("Emailfoldername") <> PF.Folders.Item(lev2).Folders.Item(lev3).Name Then
2740:                                                               FieldMappingsBindingSource1.Current.row.item("Emailfoldername") = PF.Folders.Item(lev2).Folders.Item(lev3).Name
2750:                                                           End If
2760:                                                           FormLoading = False
2770:                                                       End If
2780:                                                   End If

2790:                                                   lbeMailEntryIds.Items.Add(PF.Folders.Item(lev2).Folders.Item(lev3).EntryID)
2800:                                                   lbeMailStoreIDs.Items.Add(PF.Folders.Item(lev2).Folders.Item(lev3).StoreID)
2810:                                                   lbeMailNames.Items.Add("2" & PF.Folders.Item(lev2).Folders.Item(lev3).Name)
2820:                                                   chNodePF3 = Nothing
2830:                                               End If
2840:                                           Else
2850:                                               Err.Clear()
2860:                                           End If
2870:                                       Next lev3
2880:                                   End If
2890:                                   chNodePF2 = Nothing
2900:                               End If
2910:                           Else
2920:                               Err.Clear()
2930:                           End If
2940:                       Next lev2
2950:                   Else
2960:                       Err.Clear()
2970:                   End If
2980:               Next lev1
2990:               PF = Nothing
3000:           End If
3010:           TreeLoaded = True


3020:       End If

3030:   Catch ex As Exception
3040:       WriteLogFile("Error Sub: " & System.Reflection.MethodBase.GetCurrentMethod().Name.ToString & ", Message: " & ex.Message & ", " & _
                         " ERL: " & Err.Erl, True)
3050:   End Try

    End Sub


End Class
