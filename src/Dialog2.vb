Imports System.Windows.Forms

Public Class Dialog2

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub
    
    Private Sub Tab1BindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tab1BindingNavigatorSaveItem.Click
        ' Validate and EndEdit commit any pending grid cell or textbox edit into the dataset
        ' first; otherwise UpdateAll would not write the row still being edited.
        Me.Validate()
        Me.Tab1BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.FaiCaDataSet)

    End Sub

    Private Sub Dialog2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' ClearBeforeFill is True, so loading replaces the rows instead of appending to them.
        Me.Tab1TableAdapter.Fill(Me.FaiCaDataSet.Tab1)

    End Sub
    ' after selecting the sought item from user's favorite food chart, the values of
    ' food name, numeric unit, unit and calories per numeric unit will be sent to the main form
    ' in order to be processed and the results to be displayed
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            ' These textboxes are bound to Tab1BindingSource, so they hold the row currently
            ' selected in the grid.
            f1.TextBox12.Text = Food_nameTextBox.Text 'give food name to the designated textbox for client reference
            f1.la3.Text = Numeric_UnitTextBox.Text 'give the numeric unit value to its correspondent label for calculations
            f1.UnitTextBox.Text = UnitTextBox.Text
            f1.UnitTextBox.Visible = True
            f1.Label51.Text = CaloriesTextBox.Text 'give the calorie amount of one numeric unit to its designated label
            f1.t1.Text = 0  'Set the value of the main form's displaying textbox "t1" to zero

            Me.Close() 'Close current window that is this window
            Form2.Close() 'close Form2 too because on this form (Dialog form) it is displayed too
        Catch ex As Exception
        End Try
    End Sub
End Class
