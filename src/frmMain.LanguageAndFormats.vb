' Handles button clicks and radio toggles on the main form: it fills blood-pressure summary
' labels, changes the time-of-day grid filter and opens dialogs. It also has helpers that format
' dates and times according to FDateFormat and FTimeFormat, and that read localized text from the
' Language row at the current LanguageBindingSource position. The summary handler reads the shared
' SBPWhere filter and the btnstat21 flag, and the radio handlers pass extra filter text to
' SetGrid.
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region "Part 2"

    Private Sub Button13_Click_2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        ' The labels are only recalculated when btnstat21 is 0, and the flag is then set to 1. The
        ' next click only resets the flag to 0, so recalculation happens on every other click.
        If btnstat21 = 0 Then
            Dim rows() As DataRow
            Dim SYSadd, DIAadd, PULadd, MAPadd As Object, Aver As Integer

            SYSadd = 0
            DIAadd = 0
            PULadd = 0
            MAPadd = 0

            ' The filter is re-run for each column because each needs its own ascending sort.
            ' After sorting, row 0 holds the minimum and the last row holds the maximum.
            rows = Me.PatientDataSet1.BP.Select(SBPWhere, "SYS")
            ' GetUpperBound(0) is -1 when no row matches, so an empty result goes to the Else
            ' branch, which blanks every label.
            If (rows.GetUpperBound(0) >= 0) Then
                labSYSmin2.Text = rows(0)("SYS").ToString
                labSYSmax2.Text = rows(rows.GetUpperBound(0))("SYS").ToString
                rows = Me.PatientDataSet1.BP.Select(SBPWhere, "DIA")
                labDIAmin2.Text = rows(0)("DIA").ToString
                labDIAmax2.Text = rows(rows.GetUpperBound(0))("DIA").ToString
                rows = Me.PatientDataSet1.BP.Select(SBPWhere, "PULSE")
                labPULmin2.Text = rows(0)("PULSE").ToString
                labPULmax2.Text = rows(rows.GetUpperBound(0))("PULSE").ToString
                rows = Me.PatientDataSet1.BP.Select(SBPWhere, "MAP")
                ' Sorting by MAP does not affect the sums. The loop only needs every filtered row
                ' once.
                For i As Integer = 0 To rows.GetUpperBound(0)
                    SYSadd += IsZero(rows(i)("SYS").ToString)
                    DIAadd += IsZero(rows(i)("DIA").ToString)
                    PULadd += IsZero(rows(i)("PULSE").ToString)
                    MAPadd += IsZero(rows(i)("MAP").ToString)
                Next
                If IsNumeric(SYSadd) Then
                    ' Aver is an Integer, so the Double quotient is rounded to even on assignment.
                    ' A sum of 365 over 3 rows gives 121.67, shown as 122. A sum of 241 over 2
                    ' rows gives 120.5, shown as 120.
                    Aver = SYSadd / (rows.GetUpperBound(0) + 1)
                    labSYSaver2.Text = Aver
                Else
                    labSYSaver2.Text = ""
                End If
                If IsNumeric(DIAadd) Then
                    Aver = DIAadd / (rows.GetUpperBound(0) + 1)
                    labDiaaver2.Text = Aver
                Else
                    labDiaaver2.Text = ""
                End If
                If IsNumeric(PULadd) Then
                    Aver = PULadd / (rows.GetUpperBound(0) + 1)
                    labPULaver2.Text = Aver
                Else
                    labPULaver2.Text = ""
                End If
            Else
                labSYSmin2.Text = ""
                labSYSmax2.Text = ""
                labDIAmin2.Text = ""
                labDIAmax2.Text = ""
                labPULmin2.Text = ""
                labPULmax2.Text = ""

                labSYSaver2.Text = ""
                labDiaaver2.Text = ""
                labPULaver2.Text = ""
            End If
            btnstat21 = 1

        Else
            btnstat21 = 0
        End If

    End Sub

#End Region

#Region "Delete graph"

    Private Sub Button26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button26.Click
        deleteDlg.ShowDialog()

    End Sub

#End Region

#Region "Data Transfer"


    Private Sub Button21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button21.Click

        frmTranDOC.ShowDialog()

    End Sub


    ''' <summary>
    ''' Choosing All clears both range text boxes and passes no extra condition to SetGrid.
    ''' </summary>
    Private Sub rdoAll2_CheckedChanged(sender As Object, e As EventArgs) Handles rdoAll2.CheckedChanged
        If rdoAll2.Checked Then
            tbFrom2.Text = ""
            tbTo2.Text = ""
            SetGrid("")
        End If
    End Sub

    Private Sub rdoMorning2_CheckedChanged(sender As Object, e As EventArgs) Handles rdoMorning2.CheckedChanged
        If rdoMorning2.Checked Then
            ' TIME is compared with quoted four-character literals, so the morning band of '0000'
            ' to '1159' relies on zero-padded values such as '0930'.
            SetGrid(" and TIME<='1159' and TIME>='0000'")


        End If
    End Sub

    Private Sub rdoEvening2_CheckedChanged(sender As Object, e As EventArgs) Handles rdoEvening2.CheckedChanged
        If rdoEvening2.Checked Then
            ' This is the afternoon and evening half of the same scheme, from '1200' through
            ' '2359'.
            SetGrid(" and TIME>='1200' and TIME<='2359'")


        End If
    End Sub




    Public Function FormatNow() As String
        ' This year-first string is the result for any FDateFormat other than 0 or 1, because
        ' those values fall out of the Select.
        Dim x As String = Now.Year.ToString & "/" & Zeroatfirst(Now.Month.ToString) & "/" & Zeroatfirst(Now.Day.ToString)
        Try



            Select Case FDateFormat
                Case 0

                    Return Zeroatfirst(Now.Day.ToString) & "/" & Zeroatfirst(Now.Month.ToString) & "/" & Now.Year.ToString
                Case 1

                    Return Zeroatfirst(Now.Month.ToString) & "/" & Zeroatfirst(Now.Day.ToString) & "/" & Now.Year.ToString
            End Select


        Catch

        End Try

        Return x
    End Function

    ''' <summary>
    ''' xDate is either eight characters in year, month, day order or text that Convert.ToDateTime
    ''' can parse. Any formatted result is cut to its first 10 characters.
    ''' </summary>
    Public Function FormatDate(ByVal xDate As String, ByVal xFormat As String) As String
        Dim xDay As String
        Dim xMonth As String
        Dim xYear As String
        Dim LDate As DateTime
        FormatDate = ""
        Try
            ' Empty input returns "". Otherwise FormatDate is preset to xDate, so an input that
            ' every branch fails to parse comes back unchanged through the outer Catch.
            If xDate = "" Then Exit Function
            FormatDate = xDate
            If xFormat <> "" Then
                Try

                    If xDate.Length = 8 Then
                        ' The Substring results are converted implicitly to Integer for the
                        ' DateTime constructor. Out-of-range parts such as month 13 throw.
                        LDate = New DateTime(xDate.Substring(0, 4), xDate.Substring(4, 2), xDate.Substring(6, 2))
                        FormatDate = LDate.ToString(xFormat)
                        If FormatDate.Length > 10 Then
                            FormatDate = FormatDate.Substring(0, 10)
                        End If
                    Else
                        LDate = Convert.ToDateTime(xDate)
                        FormatDate = LDate.ToString(xFormat)
                        If FormatDate.Length > 10 Then
                            FormatDate = FormatDate.Substring(0, 10)
                        End If

                    End If

                Catch
                    ' This retry repeats only the eight-character parse. If it throws again, the
                    ' outer Catch returns xDate.
                    If xDate.Length = 8 Then
                        LDate = New DateTime(xDate.Substring(0, 4), xDate.Substring(4, 2), xDate.Substring(6, 2))
                        FormatDate = LDate.ToString(xFormat)
                        If FormatDate.Length > 10 Then
                            FormatDate = FormatDate.Substring(0, 10)
                        End If
                    End If
                End Try
                Exit Function
            End If
            ' With no explicit format, an eight-character input is rearranged as text without
            ' being validated.
            Try

                If xDate.Length = 8 Then
                    xYear = xDate.Substring(0, 4)
                    xMonth = xDate.Substring(4, 2)
                    xDay = xDate.Substring(6, 2)
                    ' FDateFormat 0 puts the day first, 1 the month first and 2 the year first.
                    ' Any other value leaves the Select and the original xDate is returned.
                    Select Case FDateFormat
                        Case 0

                            Return xDay & "/" & xMonth & "/" & xYear
                        Case 1

                            Return xMonth & "/" & xDay & "/" & xYear
                        Case 2

                            Return xYear & "/" & xMonth & "/" & xDay
                    End Select
                Else
                    LDate = Convert.ToDateTime(xDate)
                    ' Other lengths are parsed and rendered with the pattern currently typed in
                    ' Form2.cboDateFormat, then cut to 10 characters.
                    FormatDate = LDate.ToString(Form2.cboDateFormat.Text)
                    If FormatDate.Length > 10 Then
                        FormatDate = FormatDate.Substring(0, 10)
                    End If

                End If

            Catch
                If xDate.Length = 8 Then
                    LDate = New DateTime(xDate.Substring(0, 4), xDate.Substring(4, 2), xDate.Substring(6, 2))
                    FormatDate = LDate.ToString(xFormat)
                    If FormatDate.Length > 10 Then
                        FormatDate = FormatDate.Substring(0, 10)
                    End If
                End If
            End Try
        Catch

        End Try

    End Function

    Public Function FormatTime(ByVal xTime As String, ByVal xFormat As String) As String

        FormatTime = ""
        Try
            FormatTime = xTime
            ' Only four-character HHmm input is converted. Any other length, or an FTimeFormat
            ' outside 0 and 1, returns xTime unchanged.
            If xTime = "" Then Return ""
            Try
                If xTime.Length = 4 Then
                    Dim xHour As String
                    Dim XMin As String
                    xHour = xTime.Substring(0, 2)
                    XMin = xTime.Substring(2, 2)
                    Select Case FTimeFormat
                        Case 0
                            ' With format 0, hours 12 and above become PM and 12 is kept as is. So
                            ' "1200" gives "12:00 PM" and "1430" gives Zeroatfirst("2") & ":30
                            ' PM".
                            If CInt(xHour) >= 12 Then
                                If CInt(xHour) = 12 Then
                                    Return xHour & ":" & XMin & " PM"
                                Else
                                    Return Zeroatfirst((CInt(xHour) - 12).ToString) & ":" & XMin & " PM"
                                End If

                            Else
                                ' Midnight maps to 12 AM, so "0005" gives "12:05 AM". Morning
                                ' hours keep their original two digits, so "0930" gives "09:30
                                ' AM".
                                If CInt(xHour) = 0 Then
                                    Return "12:" & XMin & " AM"
                                Else
                                    Return xHour & ":" & XMin & " AM"
                                End If

                            End If
                        Case 1
                            Return xHour & ":" & XMin

                    End Select
                End If

            Catch
                ' Non-digit hours make CInt throw, and the raw input is returned.
                FormatTime = xTime
            End Try

        Catch

        End Try

    End Function
#End Region



    Public Function DisplayName(xName As String) As String


        Dim S1 As String
        ' The binding position chooses which language row is read, and xName is the column name. A
        ' name that is not a column makes the row indexer throw.
        S1 = PatientDataSet2.Language.Rows(LanguageBindingSource.Position)(xName).ToString

        Return S1
    End Function


    ''' <summary>
    ''' Splits the localized text at its first "|" into a prefix and a suffix, such as "Page|of"
    ''' into "Page" and "of". Empty text, or text without a bar, leaves both outputs as "".
    ''' </summary>
    Public Sub GetLanguageString(xItem As String, ByRef xBefore As String, ByRef xAfter As String)
        Dim p As Integer
        xBefore = ""
        xAfter = ""

        Dim xLength As Integer = PatientDataSet2.Language.Rows(LanguageBindingSource.Position)(xItem).ToString.Length
        If xLength > 0 Then

            p = PatientDataSet2.Language.Rows(LanguageBindingSource.Position)(xItem).ToString.IndexOf("|")



            If p >= 0 Then
                xBefore = PatientDataSet2.Language.Rows(LanguageBindingSource.Position)(xItem).ToString.Substring(0, p)
                ' The length xLength - p - 1 takes everything after the bar. With "Page|of", p is
                ' 4 and the length is 7 - 4 - 1 = 2.
                xAfter = PatientDataSet2.Language.Rows(LanguageBindingSource.Position)(xItem).ToString.Substring(p + 1, xLength - p - 1)
            End If
        End If


    End Sub

End Class
