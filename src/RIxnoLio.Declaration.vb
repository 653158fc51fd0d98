Imports DevExpress.XtraPrinting.BarCode
Imports System.Windows.Forms
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraReports.Parameters
Imports DevExpress.Data.Filtering
Imports System.Drawing.Printing


Partial Public Class RIxnoLio
    Inherits DevExpress.XtraReports.UI.XtraReport

End Class
