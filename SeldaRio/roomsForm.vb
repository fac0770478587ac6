Public Class roomsForm
    Private Sub roomsForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Rooms is cleared first, so reloading never duplicates rows.
        Me.RoomsTableAdapter.Fill(Me.CottagesDataSet.Rooms)

    End Sub


    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Modal: this form stays blocked until the Rooms SP screen closes.
        roomsSPForm.ShowDialog()
    End Sub
End Class
