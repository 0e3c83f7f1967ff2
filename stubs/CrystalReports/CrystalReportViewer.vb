' Stand-in for the Crystal Reports viewer control, a report renderer that is not rebuilt here. It is a
' plain control with the members that Form1's designer sets, so that the students report window
' opens; it draws no report.
Namespace CrystalDecisions.Windows.Forms

    Public Class CrystalReportViewer
        Inherits System.Windows.Forms.UserControl

        Public Property ActiveViewIndex As Integer
        Public Property DisplayGroupTree As Boolean
        Public Property SelectionFormula As String
        Public Property ViewTimeSelectionFormula As String
    End Class
End Namespace
