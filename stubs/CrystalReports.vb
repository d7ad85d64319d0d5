' Stand-in for the Crystal Reports runtime (CrystalDecisions), a report renderer this machine
' lacks. It holds just the members this program calls: a ReportDocument that keeps the data given
' to SetDataSource, and a CrystalReportViewer that shows the rows of its ReportSource's data
' read-only in a grid and reads them again on Refresh. It renders no report layout. It is compiled
' into the program off Windows.
Namespace Global.CrystalDecisions.CrystalReports.Engine

    Public Class ReportDocument
        Friend Data As Global.System.Data.DataSet

        Public Sub SetDataSource(ByVal dataSet As Global.System.Data.DataSet)
            Data = dataSet
        End Sub
    End Class

End Namespace

Namespace Global.CrystalDecisions.Windows.Forms

    Public Class CrystalReportViewer
        Inherits Global.System.Windows.Forms.Control

        Private ReadOnly _grid As New Global.System.Windows.Forms.DataGridView With {
            .Dock = Global.System.Windows.Forms.DockStyle.Fill,
            .ReadOnly = True,
            .AllowUserToAddRows = False,
            .AllowUserToDeleteRows = False,
            .AutoSizeColumnsMode = Global.System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells}
        Private _reportSource As Object

        Public Sub New()
            Controls.Add(_grid)
        End Sub

        Public Property ReportSource As Object
            Get
                Return _reportSource
            End Get
            Set(ByVal value As Object)
                _reportSource = value
                ShowRows()
            End Set
        End Property

        Public Overrides Sub Refresh()
            ShowRows()
            MyBase.Refresh()
        End Sub

        ' The first table of the report's data, bound afresh.
        Private Sub ShowRows()
            Dim report As Global.CrystalDecisions.CrystalReports.Engine.ReportDocument = TryCast(_reportSource, Global.CrystalDecisions.CrystalReports.Engine.ReportDocument)
            _grid.DataSource = Nothing
            If report IsNot Nothing AndAlso report.Data IsNot Nothing AndAlso report.Data.Tables.Count > 0 Then _grid.DataSource = report.Data.Tables(0)
        End Sub
    End Class

End Namespace
