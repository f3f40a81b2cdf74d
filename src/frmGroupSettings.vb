Public Class frmGroupSettings

    ''' <summary>
    ''' Shared, as frmGroupCtrl's dials are, so that Form1's receive thread selects the drive count
    ''' in the same list that the dialog shows. The counts are Short values, the type Form1 sets.
    ''' </summary>
    Public Shared lstNoOfV As New ListBox

    Shared Sub New()
        lstNoOfV.Items.AddRange(New Object() {1S, 2S, 3S, 4S, 5S, 6S, 7S, 8S})
    End Sub

    ''' <summary>
    ''' frmSetFrequency stores frequencies for the group named in its title, which is the group
    ''' window's title followed by "_Set frequency".
    ''' </summary>
    Private Sub btnSetFrequency_Click(sender As Object, e As EventArgs) Handles btnSetFrequency.Click
        frmSetFrequency.Text = frmGroupCtrl.Text & "_Set frequency"
        frmSetFrequency.ShowDialog()
    End Sub
End Class
