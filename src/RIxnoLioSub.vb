' Declares a public class that has no members or behavior of its own.
Imports DevExpress.XtraPrinting
Public Class RIxnoLioSub

End Class
