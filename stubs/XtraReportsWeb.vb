' Stand-in for DevExpress.XtraReports.Web: the viewer writes its report as plain HTML, band by band
' in print order, with no layout, styles or paging. The toolbar writes only an empty bar.
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports DevExpress.XtraReports.UI

Namespace XtraReports.Web

    Public Class ReportToolbar
        Inherits WebControl
    End Class

    Public Class ReportViewer
        Inherits WebControl

        Public Property Report As XtraReport

        Protected Overrides Sub RenderContents(ByVal writer As HtmlTextWriter)
            If Report Is Nothing Then
                Return
            End If
            For Each bandType As Type In {GetType(ReportHeaderBand), GetType(PageHeaderBand), GetType(GroupHeaderBand)}
                WriteBands(writer, bandType, Nothing)
            Next
            Dim rows As DataTable = CType(Report.DataSource, DataSet).Tables(Report.DataMember)
            For Each row As DataRow In rows.Rows
                WriteBands(writer, GetType(DetailBand), row)
            Next
            WriteBands(writer, GetType(ReportFooterBand), Nothing)
        End Sub

        Private Sub WriteBands(ByVal writer As HtmlTextWriter, ByVal bandType As Type, ByVal row As DataRow)
            For Each band As Band In Report.Bands
                If band.GetType() Is bandType Then
                    WriteControl(writer, band, row)
                End If
            Next
        End Sub

        ''' <summary>Writes the control's text, or the bound column of the row, then its children.</summary>
        Private Sub WriteControl(ByVal writer As HtmlTextWriter, ByVal control As XRControl, ByVal row As DataRow)
            Dim text As String = control.Text
            For Each binding As XRBinding In control.DataBindings
                If binding.PropertyName = "Text" AndAlso row IsNot Nothing Then
                    text = Convert.ToString(row(binding.DataMember.Substring(binding.DataMember.LastIndexOf("."c) + 1)))
                End If
            Next
            Dim tag As String = If(TypeOf control Is XRTableCell, "span", "div")
            writer.Write("<" & tag & ">")
            If Not String.IsNullOrEmpty(text) Then
                writer.Write(HttpUtility.HtmlEncode(text).Replace(vbCrLf, "<br />") & " ")
            End If
            Dim children As New List(Of XRControl)(control.Controls)
            If TypeOf control Is XRTable Then
                children.AddRange(CType(control, XRTable).Rows)
            ElseIf TypeOf control Is XRTableRow Then
                children.AddRange(CType(control, XRTableRow).Cells)
            End If
            For Each child As XRControl In children
                WriteControl(writer, child, row)
            Next
            writer.Write("</" & tag & ">")
        End Sub
    End Class

End Namespace
