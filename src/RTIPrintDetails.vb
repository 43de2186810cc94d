' Works out each detail row's amount in a DevExpress report and keeps a running total per group in
' the Amount field. The group header resets it, each row adds to it, and the total cell prints it.
Imports DevExpress.XtraReports.UI
Public Class RTIPrintDetails

    Dim Amount As Double = 0
    ' The total starts again with each group, so a report printed again does not add its lines twice.
    Private Sub GroupHeader1_BeforePrint(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles GroupHeader1.BeforePrint
        Amount = 0
    End Sub
    Private Sub cellTotalAmount_BeforePrint(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles cellTotalAmount.BeforePrint
        Try
            ' The "Precision" parameter is used as the format string; any error leaves the cell's
            ' text as it was.
            cellTotalAmount.Text = Format(Amount, Parameters("Precision").Value)
        Catch ex As Exception
        End Try
    End Sub
    Private Sub cellAmount_BeforePrint(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles cellAmount.BeforePrint
        Dim StaleInvoice As Boolean
        Try
            If StaleInvoice = False Then
                If CellMrpcaption.Text = "MRP" Then
                    ' The amount is MRP times quantity divided by unit, e.g. 50 × 4 / 2 = 100.
                    cellAmount.Text = Format(Val(cellMRP.Text) * Val(CellQty.Text) / Val(cellPUnit.Text), Parameters("Precision").Value)
                ElseIf CellMrpcaption.Text = "UnitMRP" Then
                    cellAmount.Text = Format(Val(cellMRP.Text) * Val(CellQty.Text), Parameters("Precision").Value)
                End If
            End If
            ' If the caption is neither "MRP" nor "UnitMRP", the cell's existing text is added
            ' unchanged.
            Amount = Amount + Val(cellAmount.Text)
        Catch ex As Exception
        End Try
    End Sub
End Class
