' Declares part of the RPO report class and a handler with no body for the XrPageInfo1 PrintOnPage
' event.
Imports DevExpress.XtraReports.UI


Partial Public Class RPO
    Inherits DevExpress.XtraReports.UI.XtraReport

#Region " Designer generated code "

#End Region

    Private Sub XrPageInfo1_PrintOnPage(ByVal sender As Object, ByVal e As DevExpress.XtraReports.UI.PrintOnPageEventArgs) Handles XrPageInfo1.PrintOnPage


    End Sub
End Class
