''' <summary>
''' GSTR2 Report: FRM_GSTR1Report's screen and rows, shown with the GSTR2 report.
''' </summary>
Public Class FRM_GSTR2Report

    Protected Overrides ReadOnly Property ReportName() As String
        Get
            Return "GSTR2"
        End Get
    End Property
End Class
