' Pulls a value out of the module-level message text sBody by finding SearchSt (ignoring case) and
' returning the trimmed text that follows it. Attrib picks where the value ends: "END OF DATA"
' runs to the end of sBody, "CUSTOM TEXT" stops at EOS, and any other value stops at the next
' carriage return. Each call logs its entry through WriteLogFile. Any exception is logged and
' yields an empty string.
Imports Microsoft.VisualBasic
Imports System
Imports System.Resources
Imports System.Reflection
Imports System.Runtime.InteropServices
Imports System.Security.Permissions

Partial Module Module1

#Region "   GetEmailAttrib          "

    ''' <summary>
    ''' Returns "" when SearchSt is blank after trimming. In the default branch it also returns ""
    ''' when SearchSt is not found, exiting before the StripVbCr cleanup.
    ''' </summary>
    Public Function GetEmailAttrib(ByVal SearchSt As String, ByVal Attrib As String, ByVal EOS As String, Optional ByVal isHTML As Boolean = False, Optional ByVal StripVbCr As Boolean = True) As String
        ' These hold character indexes into sBody: where the match starts and where the value ends
        ' (exclusive).
        Dim SearchStartPoint, SearchEndPoint As Integer
        Dim EmptyReturn As Boolean
        Dim ex As Exception
10:     Try
20:         WriteLogFile("Entering: " & MethodBase.GetCurrentMethod().Name, True)
1:
30:         SearchSt = SearchSt.Trim 'Remove white space
40:         If SearchSt = "" Then
50:             GetEmailAttrib = ""
60:             Exit Function
            End If
80:
90:
            'Handle case of removed parameter
100:
110:        If UCase(Attrib) = UCase("Specific Text") Then
                ' "Specific Text" is an alias for "CUSTOM TEXT". Both comparisons upper-case their
                ' operands, so any casing matches.
                Attrib = "CUSTOM TEXT"
            End If
120:

130:        Select Case UCase(Attrib)
                Case "END OF DATA"

140:                'Return from Searchsp to the end of the massage
150:                SearchStartPoint = sBody.IndexOf(UCase(SearchSt), StringComparison.OrdinalIgnoreCase)
160:                If SearchStartPoint >= 0 And Trim(SearchSt) <> "" Then
170:                    GetEmailAttrib = Trim(sBody.Substring(SearchStartPoint + Len(SearchSt), Len(sBody) - (SearchStartPoint + Len(SearchSt))))
180:
                    Else
190:                    GetEmailAttrib = ""
200:
                    End If
210:                WriteLogFile("End of Data, Found: " & GetEmailAttrib, InDebugMode)
220:

                ' Both searches ignore case. The EOS search starts just after the match, so EOS
                ' cannot be found inside SearchSt itself. The while loops repeat because a single
                ' Replace turns CrLf+Tab+Tab into CrLf+Tab, which then needs another pass.
                ' Together the loops strip the tabs and spaces that indent continuation lines.
                Case "CUSTOM TEXT"
230:
240:                SearchStartPoint = sBody.IndexOf(UCase(SearchSt), StringComparison.OrdinalIgnoreCase)
250:                If SearchStartPoint >= 0 And Trim(SearchSt) <> "" Then
260:                    SearchEndPoint = sBody.IndexOf(EOS, SearchStartPoint + Len(SearchSt), StringComparison.OrdinalIgnoreCase)
270:                    If SearchEndPoint = -1 Then SearchEndPoint = Len(sBody)
280:                    GetEmailAttrib = Trim(sBody.Substring(SearchStartPoint + Len(SearchSt), SearchEndPoint - (SearchStartPoint + Len(SearchSt))))

                        'Remove '\t' & '\r\n' characters
290:                    While (Not GetEmailAttrib.IndexOf(ControlChars.CrLf + ControlChars.Tab) = -1)
300:                        GetEmailAttrib = GetEmailAttrib.Replace(ControlChars.CrLf + ControlChars.Tab, ControlChars.CrLf)
310:                    End While

                        'Remove ' ' '\t' & '\r\n' characters
320:                    While (Not GetEmailAttrib.IndexOf(ControlChars.CrLf + Chr(32)) = -1)
330:                        GetEmailAttrib = GetEmailAttrib.Replace(ControlChars.CrLf + Chr(32), ControlChars.CrLf)
340:                    End While
350:
                    Else
360:                    GetEmailAttrib = ""
370:
                    End If
380:

                ' For example, with sBody "Name: Bob" followed by CrLf, and SearchSt "Name:", the
                ' match is at 0 and vbCr is at 9. Substring(5, 4) gives " Bob", which trims to
                ' "Bob".
                Case Else

                    'Return from searchsp to the begining of EOS

390:
400:                SearchStartPoint = sBody.IndexOf(UCase(SearchSt), StringComparison.OrdinalIgnoreCase)
410:                If SearchStartPoint >= 0 And Trim(SearchSt) <> "" Then
420:                    SearchEndPoint = sBody.IndexOf(vbCr, SearchStartPoint + Len(SearchSt), StringComparison.OrdinalIgnoreCase)
430:                    If SearchEndPoint = -1 Then SearchEndPoint = Len(sBody)
440:                    GetEmailAttrib = Trim(sBody.Substring(SearchStartPoint + Len(SearchSt), SearchEndPoint - (SearchStartPoint + Len(SearchSt))))

450:
                    ElseIf SearchStartPoint = -1 Then

                        GetEmailAttrib = ""
                        Exit Function
                    Else
460:                    GetEmailAttrib = ""
470:
                    End If


                    ' The three-line fallback below runs only for HTML input when the extracted
                    ' value is empty and SearchEndPoint is 0 or 1. In that case the value is taken
                    ' up to and including the third CrLf after the match, then trimmed.
                    EmptyReturn = IIf(SearchEndPoint > 1, True, False)
480:                If ((GetEmailAttrib = "") And (isHTML = True) And (EmptyReturn = False)) Then
                        'HTML Expression failed above to stop at a space. So lets skip 3 lines to get text
490:                    SearchEndPoint = sBody.IndexOf(vbCrLf, SearchStartPoint + Len(SearchSt), StringComparison.OrdinalIgnoreCase) + 2
500:                    SearchEndPoint = sBody.IndexOf(vbCrLf, SearchEndPoint, StringComparison.OrdinalIgnoreCase) + 2
510:                    SearchEndPoint = sBody.IndexOf(vbCrLf, SearchEndPoint, StringComparison.OrdinalIgnoreCase) + 2
520:                    If (SearchEndPoint = -1) Then SearchEndPoint = Len(sBody)
530:                    GetEmailAttrib = Trim(sBody.Substring(SearchStartPoint + Len(SearchSt), SearchEndPoint - (SearchStartPoint + Len(SearchSt))))

540:
                    End If
550:

            End Select

            'Remove \r\n and \t characters
560:        If StripVbCr = True Then
                ' Removes every CR, LF and tab without inserting a separator, so "a" CrLf "b"
                ' becomes "ab".
                GetEmailAttrib = GetEmailAttrib.Replace(ControlChars.Lf, "").Replace(ControlChars.CrLf, "").Replace(ControlChars.Tab, "").Replace(ControlChars.Cr, "")
            End If
570:

        Catch ex
580:        WriteLogFile("Error Sub: " & System.Reflection.MethodBase.GetCurrentMethod().Name & ", Message: " & ex.Message & ",  ERL: " & Err.Erl, True)
            ' Err.Erl reports the numeric label of the failing statement, which is why the body's
            ' statements carry line labels.
            GetEmailAttrib = ""
590:
        End Try
    End Function
#End Region


End Module
