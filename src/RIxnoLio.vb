' Report whose XrLabel1 is hidden on the first page and shows a one-based page marker on every
' later page.
Partial Class RIxnoLio
    Inherits DevExpress.XtraReports.UI.XtraReport

#Region " Designer generated code "


#End Region

    Private Sub XrLabel1_PrintOnPage(ByVal sender As Object, ByVal e As DevExpress.XtraReports.UI.PrintOnPageEventArgs) Handles XrLabel1.PrintOnPage
        If e.PageIndex = 0 Then
            XrLabel1.Visible = False
        Else
            XrLabel1.Visible = True
            ' PageIndex counts from zero, so index 1 (the second page) prints "(Page 2) ".
            XrLabel1.Text = "(Page " & CStr(e.PageIndex + 1) & ") "
        End If
    End Sub

End Class
