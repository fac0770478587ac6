''' <summary>
''' Fills the form's StoredProcedure1 table through its table adapter when the form loads.
''' </summary>
Public Class roomsSPForm
    Private Sub roomsSPForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.StoredProcedure1TableAdapter.Fill(Me.CottagesDataSet1.StoredProcedure1)

    End Sub
End Class
