' Stand-in for Microsoft's Report Viewer control, which no registry here serves. It is a plain,
' empty UserControl so that the Fuel Log page can hold ReportViewer1; it renders no reports.
Namespace Microsoft.Reporting.WinForms

    Public Class ReportViewer
        Inherits System.Windows.Forms.UserControl

    End Class

End Namespace
