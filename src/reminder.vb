''' <summary>
''' When the form loads, it fills the dataset's namedays table and then its birthdays table through
''' their table adapters.
''' </summary>
Public Class reminder

    Private Sub reminder_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.NamedaysTableAdapter.Fill(Me.Food_cost_xlDataSet.namedays)
        Me.BirthdaysTableAdapter.Fill(Me.Food_cost_xlDataSet.birthdays)

    End Sub

End Class
