' Stand-in for Crystal Reports' CrystalDecisions.Windows.Forms.CrystalReportViewer. Crystal Reports is
' a report engine and renderer that cannot be had here: this viewer renders no report, it only shows
' plainly which report it holds.

Namespace Global.CrystalDecisions.Windows.Forms

    Public Class CrystalReportViewer
        Inherits Global.System.Windows.Forms.UserControl

        Private ReadOnly _label As New Global.System.Windows.Forms.Label With {.Dock = Global.System.Windows.Forms.DockStyle.Fill}
        Private _reportSource As Object

        Public Sub New()
            Controls.Add(_label)
        End Sub

        Public Property ActiveViewIndex() As Integer

        Public Property ReportSource() As Object
            Get
                Return _reportSource
            End Get
            Set(ByVal value As Object)
                _reportSource = value
                _label.Text = "Rapport: " & value.GetType().Name & " (Crystal Reports finns inte här och visar ingen rapport)"
            End Set
        End Property

    End Class

End Namespace
