' Stands in for the Crystal Reports viewer: shows the report's rendering in a read-only text view.
Imports CrystalDecisions.CrystalReports.Engine

Namespace Windows.Forms

    Public Class CrystalReportViewer
        Inherits Global.System.Windows.Forms.UserControl

        Private ReadOnly view As New Global.System.Windows.Forms.TextBox With {.Multiline = True, .ReadOnly = True, .ScrollBars = Global.System.Windows.Forms.ScrollBars.Both, .WordWrap = False, .TabStop = False, .RightToLeft = Global.System.Windows.Forms.RightToLeft.No, .Dock = Global.System.Windows.Forms.DockStyle.Fill}
        Private source As Object

        Public Sub New()
            Controls.Add(view)
        End Sub

        Public Property ActiveViewIndex As Integer
        Public Property DisplayGroupTree As Boolean
        ''' <summary>
        ''' Setting a selection formula here only stores it, unlike the real viewer, which uses it
        ''' to filter the report's records.
        ''' </summary>
        Public Property SelectionFormula As String
        Public Property ViewTimeSelectionFormula As String

        Public Property ReportSource As Object
            Get
                Return source
            End Get
            Set(ByVal value As Object)
                source = value
                Refresh()
            End Set
        End Property

        Public Overrides Sub Refresh()
            Dim report As ReportDocument = TryCast(source, ReportDocument)
            view.Text = If(report Is Nothing, "", report.Render())
            MyBase.Refresh()
        End Sub

        Protected Overrides Sub OnHandleCreated(ByVal e As Global.System.EventArgs)
            MyBase.OnHandleCreated(e)
            Refresh()
        End Sub
    End Class

End Namespace
