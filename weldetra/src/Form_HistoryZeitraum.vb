Namespace weldetra
''' <summary>
''' Builds a date-range filter for a history view from the period the user picks: the whole current
''' year, one of its twelve months, or a single day from a calendar. Each choice has its own
''' handler, and each handler writes one text expression of the form "(Datum &gt;= 'start' AND Datum
''' &lt;= 'end')" into the shared xFilterDate field. The start is always 00:00 and the end 23:59.
''' Only the handler that fires last decides the value, so choices overwrite each other rather than
''' combine. The caller shows the form, waits for the OK result from the close button, and then
''' reads xFilterDate.
''' </summary>
Public Class Form_HistoryZeitraum

    ''' <summary>
    ''' Dialog that lets the user pick one period and leaves the matching date filter in xFilterDate
    ''' for the caller.
    ''' </summary>
    Public xFilterDate As String = ""

    ''' <summary>
    ''' Replaces the designer placeholder texts "t_AktJahr" and "t_Zeitraum" with the labels shown
    ''' to the user.
    ''' </summary>
    Private Sub Form_HistoryZeitraum_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load


        ' <Zeitraum Akt Jahr>
        Me.CheckBoxX_Year.Text = "Akt Jahr"


        ' <Zeitraum Gruppe>
        Me.GroupPanel5.Text = "Zeitraum"


    End Sub


    ''' <summary>
    ''' Neither this handler nor anything else checks that an option was picked, so OK can be
    ''' returned while xFilterDate still holds its initial empty string. The caller must treat that
    ''' as no filter.
    ''' </summary>
    Private Sub Button_OKExit_Click(sender As System.Object, e As System.EventArgs) Handles Button_OKExit.Click

        ' The caller should check for OK before reading xFilterDate.
        Me.DialogResult = DialogResult.OK
        ' xFilterDate is a public field, so it stays readable on the form object after Close as
        ' long as the caller keeps its reference.
        Me.Close()


    End Sub

    ''' <summary>
    ''' Covers the whole current year, and it ends at 23:59 on the last day so that the inclusive
    ''' &lt;= bound stays inside the year instead of reaching the next day.
    ''' </summary>
    Private Sub CheckBoxX_Year_CheckedChanged(sender As Object, e As System.EventArgs) Handles CheckBoxX_Year.CheckedChanged

        ' Radio-style boxes also raise this event when they lose their check, so only the box
        ' being checked writes the filter.
        If CType(sender, DevComponents.DotNetBar.Controls.CheckBoxX).Checked = True Then
            ' The year is read when the box is clicked, so every option here refers to the current
            ' calendar year.
            Dim yyyy As String = Date.Today.Year.ToString
            ' With a current year of 2023, d1 becomes "01.01.2023 00:00" and d2 becomes
            ' "31.12.2023 23:59". Day and month come first, separated by dots, in the same text
            ' layout as every other option on this form.
            Dim d1 As String = "01.01." & yyyy & " " & "00:00"
            Dim d2 As String = "31.12." & yyyy & " " & "23:59"
            ' The result has the form "(Datum >= '01.01.2024 00:00' AND Datum <= '31.12.2024
            ' 23:59')".
            Me.xFilterDate = "(Datum" & " >= " & "'" & d1 & "'" & " AND " & "Datum" & " <= " & "'" & d2 & "')"
        End If

    End Sub

    ''' <summary>
    ''' January handler. It follows the same pattern as the year box, and only the end date shrinks
    ''' to the 31st of the first month.
    ''' </summary>
    Private Sub CheckBoxX1_CheckedChanged(sender As Object, e As System.EventArgs) Handles CheckBoxX1.CheckedChanged

        ' Without this guard, the box that loses its check would run the same code and could
        ' overwrite the filter from the box that was just checked.
        If CType(sender, DevComponents.DotNetBar.Controls.CheckBoxX).Checked = True Then
            Dim yyyy As String = Date.Today.Year.ToString
            Dim d1 As String = "01.01." & yyyy & " " & "00:00"
            ' Month ends are written as fixed days, because only February changes length from year
            ' to year.
            Dim d2 As String = "31.01." & yyyy & " " & "23:59"
            ' The expression shape matches every other handler, so the caller can insert any of
            ' them into the same query text unchanged.
            Me.xFilterDate = "(Datum" & " >= " & "'" & d1 & "'" & " AND " & "Datum" & " <= " & "'" & d2 & "')"
        End If

    End Sub

    ''' <summary>
    ''' February handler. It is the only month whose end day is computed rather than written as a
    ''' fixed number.
    ''' </summary>
    Private Sub CheckBoxX2_CheckedChanged(sender As Object, e As System.EventArgs) Handles CheckBoxX2.CheckedChanged


        If CType(sender, DevComponents.DotNetBar.Controls.CheckBoxX).Checked = True Then
            Dim yyyy As String = Date.Today.Year.ToString
            Dim d1 As String = "01.02." & yyyy & " " & "00:00"
            ' February's last day follows leap years, for example 29 for 2024 and 28 for 2023.
            Dim d2 As String = Date.DaysInMonth(Date.Today.Year, 2).ToString & ".02." & yyyy & " " & "23:59"
            ' For 2024 this yields "(Datum >= '01.02.2024 00:00' AND Datum <= '29.02.2024
            ' 23:59')".
            Me.xFilterDate = "(Datum" & " >= " & "'" & d1 & "'" & " AND " & "Datum" & " <= " & "'" & d2 & "')"
        End If

    End Sub

    Private Sub CheckBoxX3_CheckedChanged(sender As Object, e As System.EventArgs) Handles CheckBoxX3.CheckedChanged


        If CType(sender, DevComponents.DotNetBar.Controls.CheckBoxX).Checked = True Then
            Dim yyyy As String = Date.Today.Year.ToString
            Dim d1 As String = "01.03." & yyyy & " " & "00:00"
            Dim d2 As String = "31.03." & yyyy & " " & "23:59"
            Me.xFilterDate = "(Datum" & " >= " & "'" & d1 & "'" & " AND " & "Datum" & " <= " & "'" & d2 & "')"
        End If

    End Sub

    Private Sub CheckBoxX4_CheckedChanged(sender As Object, e As System.EventArgs) Handles CheckBoxX4.CheckedChanged

        If CType(sender, DevComponents.DotNetBar.Controls.CheckBoxX).Checked = True Then
            Dim yyyy As String = Date.Today.Year.ToString
            Dim d1 As String = "01.04." & yyyy & " " & "00:00"
            ' April has 30 days, so the fixed end day here is 30 and not 31.
            Dim d2 As String = "30.04." & yyyy & " " & "23:59"
            Me.xFilterDate = "(Datum" & " >= " & "'" & d1 & "'" & " AND " & "Datum" & " <= " & "'" & d2 & "')"
        End If

    End Sub

    Private Sub CheckBoxX5_CheckedChanged(sender As Object, e As System.EventArgs) Handles CheckBoxX5.CheckedChanged


        If CType(sender, DevComponents.DotNetBar.Controls.CheckBoxX).Checked = True Then
            Dim yyyy As String = Date.Today.Year.ToString
            Dim d1 As String = "01.05." & yyyy & " " & "00:00"
            Dim d2 As String = "31.05." & yyyy & " " & "23:59"
            Me.xFilterDate = "(Datum" & " >= " & "'" & d1 & "'" & " AND " & "Datum" & " <= " & "'" & d2 & "')"
        End If


    End Sub

    ''' <summary>
    ''' June handler. Its range runs from 01.06 to 30.06 of the current year.
    ''' </summary>
    Private Sub CheckBoxX6_CheckedChanged(sender As Object, e As System.EventArgs) Handles CheckBoxX6.CheckedChanged

        If CType(sender, DevComponents.DotNetBar.Controls.CheckBoxX).Checked = True Then
            Dim yyyy As String = Date.Today.Year.ToString
            Dim d1 As String = "01.06." & yyyy & " " & "00:00"
            Dim d2 As String = "30.06." & yyyy & " " & "23:59"
            Me.xFilterDate = "(Datum" & " >= " & "'" & d1 & "'" & " AND " & "Datum" & " <= " & "'" & d2 & "')"
        End If

    End Sub

    Private Sub CheckBoxX7_CheckedChanged(sender As Object, e As System.EventArgs) Handles CheckBoxX7.CheckedChanged


        If CType(sender, DevComponents.DotNetBar.Controls.CheckBoxX).Checked = True Then
            Dim yyyy As String = Date.Today.Year.ToString
            Dim d1 As String = "01.07." & yyyy & " " & "00:00"
            Dim d2 As String = "31.07." & yyyy & " " & "23:59"
            Me.xFilterDate = "(Datum" & " >= " & "'" & d1 & "'" & " AND " & "Datum" & " <= " & "'" & d2 & "')"
        End If

    End Sub

    Private Sub CheckBoxX8_CheckedChanged(sender As Object, e As System.EventArgs) Handles CheckBoxX8.CheckedChanged


        If CType(sender, DevComponents.DotNetBar.Controls.CheckBoxX).Checked = True Then
            Dim yyyy As String = Date.Today.Year.ToString
            Dim d1 As String = "01.08." & yyyy & " " & "00:00"
            Dim d2 As String = "31.08." & yyyy & " " & "23:59"
            Me.xFilterDate = "(Datum" & " >= " & "'" & d1 & "'" & " AND " & "Datum" & " <= " & "'" & d2 & "')"
        End If

    End Sub

    ''' <summary>
    ''' September handler. It uses 30 as the fixed end day, like April, June and November.
    ''' </summary>
    Private Sub CheckBoxX9_CheckedChanged(sender As Object, e As System.EventArgs) Handles CheckBoxX9.CheckedChanged


        If CType(sender, DevComponents.DotNetBar.Controls.CheckBoxX).Checked = True Then
            Dim yyyy As String = Date.Today.Year.ToString
            Dim d1 As String = "01.09." & yyyy & " " & "00:00"
            Dim d2 As String = "30.09." & yyyy & " " & "23:59"
            Me.xFilterDate = "(Datum" & " >= " & "'" & d1 & "'" & " AND " & "Datum" & " <= " & "'" & d2 & "')"
        End If


    End Sub

    Private Sub CheckBoxX10_CheckedChanged(sender As Object, e As System.EventArgs) Handles CheckBoxX10.CheckedChanged


        If CType(sender, DevComponents.DotNetBar.Controls.CheckBoxX).Checked = True Then
            Dim yyyy As String = Date.Today.Year.ToString
            Dim d1 As String = "01.10." & yyyy & " " & "00:00"
            Dim d2 As String = "31.10." & yyyy & " " & "23:59"
            Me.xFilterDate = "(Datum" & " >= " & "'" & d1 & "'" & " AND " & "Datum" & " <= " & "'" & d2 & "')"
        End If


    End Sub

    ''' <summary>
    ''' November handler. Its range runs from 01.11 to 30.11 of the current year.
    ''' </summary>
    Private Sub CheckBoxX11_CheckedChanged(sender As Object, e As System.EventArgs) Handles CheckBoxX11.CheckedChanged


        If CType(sender, DevComponents.DotNetBar.Controls.CheckBoxX).Checked = True Then
            Dim yyyy As String = Date.Today.Year.ToString
            Dim d1 As String = "01.11." & yyyy & " " & "00:00"
            Dim d2 As String = "30.11." & yyyy & " " & "23:59"
            Me.xFilterDate = "(Datum" & " >= " & "'" & d1 & "'" & " AND " & "Datum" & " <= " & "'" & d2 & "')"
        End If


    End Sub

    ''' <summary>
    ''' December handler. Its end bound, 31.12 at 23:59, is the same as the whole-year option's, but
    ''' its range starts on 01.12.
    ''' </summary>
    Private Sub CheckBoxX12_CheckedChanged(sender As Object, e As System.EventArgs) Handles CheckBoxX12.CheckedChanged


        If CType(sender, DevComponents.DotNetBar.Controls.CheckBoxX).Checked = True Then
            Dim yyyy As String = Date.Today.Year.ToString
            Dim d1 As String = "01.12." & yyyy & " " & "00:00"
            Dim d2 As String = "31.12." & yyyy & " " & "23:59"
            Me.xFilterDate = "(Datum" & " >= " & "'" & d1 & "'" & " AND " & "Datum" & " <= " & "'" & d2 & "')"
        End If


    End Sub

    ''' <summary>
    ''' Picking a day replaces any year or month filter chosen before, since whichever event fires
    ''' last sets the field.
    ''' </summary>
    Private Sub DateTimeInput1_MonthCalendar_DateSelected(sender As Object, e As System.Windows.Forms.DateRangeEventArgs) Handles DateTimeInput1.MonthCalendar.DateSelected


        ' The picked day is written in the same fixed dd.MM.yyyy text as the month options,
        ' without its own time of day.
        Dim d1 As String = Me.DateTimeInput1.Value.ToString("dd.MM.yyyy", System.Globalization.CultureInfo.InvariantCulture) & " " & "00:00"
        ' d1 and d2 come from the same date, so the filter spans one calendar day. For example,
        ' picking 5 March 2024 gives '05.03.2024 00:00' to '05.03.2024 23:59'. The invariant
        ' culture keeps the digits and the Gregorian calendar the same whatever the user's
        ' regional settings are.
        Dim d2 As String = Me.DateTimeInput1.Value.ToString("dd.MM.yyyy", System.Globalization.CultureInfo.InvariantCulture) & " " & "23:59"
        ' The expression has the same shape as the month and year options, so a day filter can
        ' take the place of any of them without the caller telling them apart.
        Me.xFilterDate = "(Datum" & " >= " & "'" & d1 & "'" & " AND " & "Datum" & " <= " & "'" & d2 & "')"


    End Sub

End Class
End Namespace
