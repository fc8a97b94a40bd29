' Formats a year, month and day as one hyphen-joined string for passing to the database.
Imports System.Data.OleDb

Public Class Common_Functions
    ''' <summary>
    ''' No padding or range check: 12, 3, 7 gives "12-3-7", and month 13 passes through unchanged.
    ''' </summary>
    Function Date_Pass_ToDB(ByVal YEAR As Integer, ByVal MONTH As Integer, ByVal DAY As Integer) As String
        Dim DateString(4) As String

        DateString(0) = YEAR.ToString
        DateString(1) = "-"
        DateString(2) = MONTH.ToString
        DateString(3) = "-"
        DateString(4) = DAY.ToString


        Date_Pass_ToDB = DateString(0) & DateString(1) & DateString(2) & DateString(3) & DateString(4)
    End Function
End Class
