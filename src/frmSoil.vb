''' <summary>
''' Form that fills the dataset's data table into a grid when loaded, and whose menu closes it or
''' opens an About window.
''' </summary>
Public Class frmSoil

    Private Sub frmSoil_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Detaching the grid first means it is rebound only after Fill has loaded the rows.
        Me.DataGridView1.DataSource = Nothing
        Me.DataTableAdapter.Fill(Me.DbSoilsDataSet.data)
        Me.DataGridView1.DataSource = Me.DataBindingSource

    End Sub

    Private Sub CloseToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CloseToolStripMenuItem.Click

        Me.Close()

    End Sub

    Private Sub AboutToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AboutToolStripMenuItem.Click

        Dim AboutWindow As New About()
        ' Show is modeless, so this form stays usable while the About window is open.
        AboutWindow.Show()

    End Sub
End Class
