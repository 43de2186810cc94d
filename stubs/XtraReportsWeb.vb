' Stand-in for the DevExpress XtraReports 8.2 web controls, which no registry serves here. The
' viewer prints its report into the page as plain HTML: bands in order, the detail band once a
' data row, the text of each visible control; no pages, positions or export.
Imports System.Globalization
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports DevExpress.XtraReports.UI

Namespace DevExpress.XtraReports.Web

    Public Class ReportToolbar
        Inherits WebControl
    End Class

    Public Class ReportViewer
        Inherits WebControl

        Public Property Report As XtraReport

        Protected Overrides Sub RenderContents(ByVal writer As HtmlTextWriter)
            If Report Is Nothing OrElse Not Report.Visible Then Return
            Dim rows As DataRowCollection = Report.DataRows()
            Dim all As List(Of DataRow) = If(rows Is Nothing, New List(Of DataRow), rows.Cast(Of DataRow)().ToList())
            Dim first As DataRow = all.FirstOrDefault()
            Dim last As DataRow = all.LastOrDefault()
            PrintBands(Of PageHeaderBand)(writer, first, all)
            PrintBands(Of GroupHeaderBand)(writer, first, all)
            If rows Is Nothing Then
                PrintBands(Of DetailBand)(writer, Nothing, all)
            Else
                For Each row As DataRow In all
                    PrintBands(Of DetailBand)(writer, row, all)
                Next
            End If
            PrintBands(Of GroupFooterBand)(writer, last, all)
            PrintBands(Of ReportFooterBand)(writer, last, all)
            PrintBands(Of PageFooterBand)(writer, last, all)
        End Sub

        Private Sub PrintBands(Of T As Band)(ByVal writer As HtmlTextWriter, ByVal row As DataRow, ByVal all As List(Of DataRow))
            For Each band As Band In Report.Bands
                If TypeOf band Is T Then
                    Bind(band, row, all)
                    RaiseBeforePrint(band)
                    writer.Write("<div class=""" & band.Name & """>")
                    WriteChildren(writer, band)
                    writer.Write("</div>")
                End If
            Next
        End Sub

        ''' <summary>Gives each bound control the row's value, and each running summary the sum of its column.</summary>
        Private Shared Sub Bind(ByVal control As XRControl, ByVal row As DataRow, ByVal all As List(Of DataRow))
            For Each column As String In control.DataBindings.Columns
                Dim label As XRLabel = TryCast(control, XRLabel)
                If label IsNot Nothing AndAlso label.Summary IsNot Nothing AndAlso label.Summary.Running <> SummaryRunning.None Then
                    Dim sum As Double = 0
                    For Each r As DataRow In all
                        sum += Double.Parse(r(column).ToString(), CultureInfo.InvariantCulture)
                    Next
                    control.Text = String.Format(label.Summary.FormatString, sum)
                ElseIf row IsNot Nothing Then
                    control.Text = row(column).ToString()
                End If
            Next
            For Each child As XRControl In control.Children
                Bind(child, row, all)
            Next
        End Sub

        Private Shared Sub RaiseBeforePrint(ByVal control As XRControl)
            control.OnBeforePrint()
            For Each child As XRControl In control.Children
                RaiseBeforePrint(child)
            Next
        End Sub

        ''' <summary>Writes the visible children in reading order: top to bottom, then left to right.</summary>
        Private Shared Sub WriteChildren(ByVal writer As HtmlTextWriter, ByVal control As XRControl)
            For Each child As XRControl In control.Children.OrderBy(Function(c) c.Location.Y).ThenBy(Function(c) c.Location.X)
                If child.Visible Then WriteControl(writer, child)
            Next
        End Sub

        Private Shared Sub WriteControl(ByVal writer As HtmlTextWriter, ByVal control As XRControl)
            Dim tag As String = "div"
            If TypeOf control Is XRTable Then
                tag = "table"
            ElseIf TypeOf control Is XRTableRow Then
                tag = "tr"
            ElseIf TypeOf control Is XRTableCell Then
                tag = "td"
            End If
            writer.Write("<" & tag & ">")
            If control.Children.Any() Then
                WriteChildren(writer, control)
            Else
                writer.Write(HttpUtility.HtmlEncode(control.Text).Replace(vbCrLf, "<br />").Replace(vbLf, "<br />"))
            End If
            writer.Write("</" & tag & ">")
        End Sub

    End Class

End Namespace
