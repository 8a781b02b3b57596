Imports Fennoren
Imports DevExpress.XtraReports.UI
Namespace Jalribex4
Public Class Jalribex4Retail

    Dim i As Integer = 0
    ''' <summary>
    ''' Creates a DevExpress XRLabel captioned for the top margin and gives it a fixed 691-by-40
    ''' size.
    ''' </summary>
    Sub AddMarginBands()
        Dim topMargin As New XRLabel
        topMargin.Text = "TopMargin Band"
        topMargin.Width = 691
        topMargin.Height = 40
    End Sub

End Class
End Namespace
