''' <summary>
''' Form that fills the dataset's Scales table from its table adapter when it loads, and closes when
''' the close button is clicked.
''' </summary>
Public Class frmScales

    Private Sub frmScales_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.ScalesTableAdapter.Fill(Me.StaffDetailsDataSet1.Scales)

    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Close()
    End Sub
End Class
