' Copies the listed darates columns into a DataSet when the form opens and passes it to a report
' document, which the viewer then shows.
Imports System.Data.OleDb
Public Class frmPrintDA
    Dim con As New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Zendatix\Staff Details\StaffDetails.mdb")

    Private Sub frmPrintDA_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        con.Open()
        Dim da As New OleDbDataAdapter("select slno,daold,danew,gpffrom,gpfto,incash,withdraw,orderno from darates", con)
        Dim ds As New DataSet
        da.Fill(ds)
        ' The connection can close here because Fill has already copied every row into the
        ' DataSet.
        con.Close()
        Dim rpt As New CrystalDecisions.CrystalReports.Engine.ReportDocument
        rpt.SetDataSource(ds)
        CrystalReportViewer1.ReportSource = rpt
    End Sub
End Class
