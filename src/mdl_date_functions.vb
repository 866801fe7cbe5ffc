''' <summary>
''' Works on dates held as MM/DD/YYYY strings. is_valid_date checks their shape and ranges, and
''' sg_date_subtract turns two such strings into an approximate count of days between them. Neither
''' function uses the framework's date types; both cut the string at fixed positions, with
''' separators at index 2 and 5 and the year at 6 to 9.
''' </summary>
Module mdl_date_functions

    ''' <summary>
    ''' Counts every year as 365 days and every month as 30, so results are approximate, and
    ''' positive when str_date2 is the later date. For 01/31/2020 and 02/01/2020 both totals are
    ''' 737331 (737300 + 31 against 737300 + 30 + 1), giving 0.
    ''' </summary>
    Public Function sg_date_subtract(ByVal str_date1 As String, ByVal str_date2 As String) As Integer
        '********************************************************
        'Determins the difference in days between 2 dates
        '********************************************************
        Dim date2_year As Integer = 0
        Dim date2_month As Integer = 0
        Dim date2_day As Integer = 0

        Dim date1_year As Integer = 0
        Dim date1_month As Integer = 0
        Dim date1_day As Integer = 0

        Dim date_total1 As Integer = 0
        Dim date_total2 As Integer = 0

        date1_year = 0
        date1_month = 0
        date1_day = 0

        date2_year = 0
        date2_month = 0
        date2_day = 0

        '************************************************
        'Extract year, month and day from each date
        '************************************************
        date1_year = str_date1.Substring(6, 4)
        date1_month = str_date1.Substring(0, 2)
        date1_day = str_date1.Substring(3, 2)

        date2_year = str_date2.Substring(6, 4)
        date2_month = str_date2.Substring(0, 2)
        date2_day = str_date2.Substring(3, 2)

        '************************************************
        'Convert each date to an approximate day count
        '************************************************
        date_total1 = date1_year * 365
        date_total1 = date_total1 + (date1_month - 1) * 30
        date_total1 = date_total1 + date1_day

        date_total2 = date2_year * 365
        date_total2 = date_total2 + (date2_month - 1) * 30
        date_total2 = date_total2 + date2_day

        Return date_total2 - date_total1
    End Function


    Public Function is_valid_date(ByVal srcdate As String) As Boolean
        '***************************************************************************
        'Checks the date format and numeric validity of a source date (MM/DD/YYYY)
        '***************************************************************************
        Dim date_month As Integer
        Dim date_day As Integer
        Dim date_year As Integer

        If IsDBNull(srcdate) Then Return False
        ' Len of Nothing is 0, so a missing string is rejected here before any Substring call can
        ' fail.
        If Len(srcdate) <> 10 Then Return False
        If srcdate.Substring(2, 1) <> "/" Then Return False
        If srcdate.Substring(5, 1) <> "/" Then Return False
        ' Each character is tested on its own before the two-character fields are converted below.
        If Not IsNumeric(srcdate.Substring(0, 1)) Then Return False
        If Not IsNumeric(srcdate.Substring(1, 1)) Then Return False
        If Not IsNumeric(srcdate.Substring(3, 1)) Then Return False
        If Not IsNumeric(srcdate.Substring(4, 1)) Then Return False
        If Not IsNumeric(srcdate.Substring(6, 1)) Then Return False
        If Not IsNumeric(srcdate.Substring(7, 1)) Then Return False
        If Not IsNumeric(srcdate.Substring(8, 1)) Then Return False
        If Not IsNumeric(srcdate.Substring(9, 1)) Then Return False

        date_month = srcdate.Substring(0, 2)
        If date_month < 1 Then Return False
        If date_month > 12 Then Return False

        date_day = srcdate.Substring(3, 2)
        If date_day < 1 Then Return False
        ' The day is checked only against 31, not against the month, so 02/31/2021 passes.
        If date_day > 31 Then Return False

        date_year = srcdate.Substring(6, 4)

        Return True
    End Function

End Module
