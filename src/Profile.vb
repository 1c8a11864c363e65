''' <summary>
''' Loads the profile table into its data set when the form opens, writes edits back through the
''' table adapter manager on save, and copies the name, height and weight into green labels on form
''' f1.
''' </summary>
Public Class Profile

    Private Sub ProfileBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles ProfileBindingNavigatorSaveItem.Click
        ' Validate and EndEdit push pending control edits into the data set before UpdateAll
        ' writes it.
        Me.Validate()
        Me.ProfileBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.ProfileDataSet)

    End Sub

    Private Sub Profile_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.ProfileTableAdapter.Fill(Me.ProfileDataSet.profile)

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Try
            My.Forms.f1.Label40.Text = Me.Full_NameTextBox.Text
            My.Forms.f1.Label40.ForeColor = Color.Green
            My.Forms.f1.Label41.Text = Me.HeightTextBox.Text
            My.Forms.f1.Label41.ForeColor = Color.Green
            My.Forms.f1.Label42.Text = Me.WeightTextBox.Text
            My.Forms.f1.Label42.ForeColor = Color.Green
            ' If any assignment throws, the exception is caught and ignored, so Close is skipped
            ' and the form stays open.
            Me.Close()
        Catch ex As Exception
        End Try
    End Sub
End Class
